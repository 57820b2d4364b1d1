' Downloads a connection string for the license number in cyroRexMod.tpDataPath and caches it in
' CloudConnectionString.
Imports System.Net
Imports TransactionClass

Module AzureModule



    Public CloudConnectionString As String = ""
    Public Function getCloudConnectionString(ByVal LN As String) As String

        'Should return a valid connection string

        Dim url As String = "https://accounts.example/api/tpAccount?code=YOUR_FUNCTION_KEY"

        url = url & "&LN=" & cyroRexMod.tpDataPath.LicenseNumber


        Dim wc As New WebClient()
        ' A failed request throws here, so CloudConnectionString keeps its previous value.
        Dim response As String = wc.DownloadString(url)


        ' Replace strips every "0+" and "1+" anywhere in the text, not only at the start.
        response = response.Replace("0+", "")
        response = response.Replace("1+", "")


        CloudConnectionString = response


        Return CloudConnectionString
    End Function

End Module
