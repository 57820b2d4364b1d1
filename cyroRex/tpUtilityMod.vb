' Small string, path, key and date helpers used across the program. tpGetAppPath fills the
' module-level tpAppPath record from the running assembly, and the other routines are standalone
' conversions.
Option Strict On
Option Explicit On 
Option Infer Off

Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Reflection


Module tpUtilityMod
    Public tpAppPath As tpAppPath_Rec

    ''' <summary>
    ''' Strips every CR and LF, including interior ones, so "a" &amp; vbCrLf &amp; "b" becomes "ab".
    ''' A Nothing input equals "" in VB comparison, so it skips the replaces and comes back
    ''' unchanged.
    ''' </summary>
    Public Function Trim_CRLF(ByVal strIn As String) As String
        If strIn <> "" Then
            strIn = strIn.Replace(vbLf, "")
            strIn = strIn.Replace(vbCr, "")
        End If
        Trim_CRLF = strIn
    End Function

    Public Function tpGetAppPath() As Boolean
        Dim asm As Assembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim name As AssemblyName = asm.GetName

        tpAppPath.AppName = name.Name
        tpAppPath.AppVersion = name.Version.Major & "." & name.Version.Minor & "." & name.Version.Revision & "  Build: " & name.Version.Build
        tpAppPath.Root = Path.GetDirectoryName(asm.Location)
        tpGetAppPath = True

    End Function
    Public Structure tpAppPath_Rec
        Public Root As String
        Public AppName As String
        Public AppVersion As String
    End Structure

    Public Enum TP_TotalValues
        Dash = -1000000
        RedX = -1000001
    End Enum

    ''' <summary>
    ''' Trims spaces before removing line breaks, so spaces that sat before a trailing break
    ''' survive: " a " &amp; vbCrLf becomes "a ".
    ''' </summary>
    Public Function tpTrimNull(ByVal InStr As String) As String
        InStr = Trim(InStr)

        'make sure no CrLf's are in this string.
        InStr = InStr.Replace(vbCrLf, "")
        InStr = InStr.Replace(vbCr, "")
        InStr = InStr.Replace(vbLf, "")

        tpTrimNull = InStr

    End Function

    Public Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String
        TPChangeDatabaseDataSource = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ChrW(34) & newdatapath & ChrW(34) & ";" & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    End Function

    ''' <summary>
    ''' Joins 12 timestamp digits with 3 zero-padded millisecond digits (7 ms becomes "007") into a
    ''' 15-digit number. It then adds a static counter that grows on every call, so two calls in the
    ''' same millisecond still differ.
    ''' </summary>
    Public Function TPGenPrimaryKey() As Long
        Static Index As Integer
        Index = Index + 1
        Dim t As Date = Now
        TPGenPrimaryKey = CLng(Val(Format(t, "yyMMddHHmmss") & t.Millisecond.ToString.PadLeft(3, "0"c)) + Index)
    End Function

    ''' <summary>
    ''' Needs at least 8 elements (indices 0 to 7), and Reverse walks them from 7 down to 0. Values
    ''' of 15 or less get a leading zero, so 10 with "[" and "]" gives "[0A]".
    ''' </summary>
    Public Function FormatROMID(ByVal ROM() As Short, ByVal EncapOpen As String, ByVal EnCapClose As String, ByVal Reverse As Boolean) As String
        Dim i As Integer
        FormatROMID = ""
        If Reverse = True Then
            For i = 7 To 0 Step -1
                FormatROMID = FormatROMID & EncapOpen
                If ROM(i) <= 15 Then FormatROMID = FormatROMID & "0"
                FormatROMID = FormatROMID & Hex(ROM(i))
                FormatROMID = FormatROMID & EnCapClose
            Next i
        Else
            For i = 0 To 7
                FormatROMID = FormatROMID & EncapOpen
                If ROM(i) <= 15 Then FormatROMID = FormatROMID & "0"
                FormatROMID = FormatROMID & Hex(ROM(i))
                FormatROMID = FormatROMID & EnCapClose
            Next i
        End If
    End Function

    ''' <summary>
    ''' Parses V as hex, so "1F" gives 31. Text that is not hex, or a value above FF, throws.
    ''' </summary>
    Public Function HexVal(ByVal V As String) As Byte
        HexVal = CByte("&H" & V)
    End Function

    'Help function to reduce overcrowding
    Public Function TPDateBetween(ByVal bDate As Date, ByVal D As Date, ByVal eDate As Date) As Boolean
        ' Compares in minutes and includes both ends, so a D inside the same minute as bDate or
        ' eDate counts as between.
        If (DateDiff("n", bDate, D) >= 0) And (DateDiff("n", D, eDate) >= 0) Then
            Return True
        Else
            Return False
        End If
    End Function
End Module
