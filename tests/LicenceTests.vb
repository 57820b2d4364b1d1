Imports cyroRex

''' <summary>
''' Only numbers that must be refused: no valid licence number is written here.
''' </summary>
Public Class LicenceTests

    ''' <summary>
    ''' Each case either drops the last part of a four-part number or changes exactly one of its
    ''' parts. Valid and Evaluation must both stay false.
    ''' </summary>
    <Theory>
    <InlineData("5020-12345-C1524")>
    <InlineData("9999-12345-C1524-T000")>
    <InlineData("5020-12345-Z1524-T000")>
    <InlineData("5020-12345-B3024-T000")>
    <InlineData("5020-12345-C1524-X000")>
    Public Sub MalformedOrWrongNumberIsNotValid(number As String)
        Dim licence As New SystemClass()
        licence.LicenseNumber = number
        Assert.False(licence.Valid)
        Assert.False(licence.Evaluation)
    End Sub

    <Fact>
    Public Sub EvaluationNumberIsNeverValid()
        Dim licence As New SystemClass()
        ' Eval in the second part sets Evaluation but still leaves Valid false.
        licence.LicenseNumber = "5020-Eval-C1524-T000"
        Assert.False(licence.Valid)
        Assert.True(licence.Evaluation)
    End Sub

End Class
