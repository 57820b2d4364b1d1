Imports cyroRex

Public Class TapClockTests

    ''' <summary>
    ''' A nine-character value, or one with a dash, yields its first four digits as part number; a
    ''' short or non-numeric value leaves 2880. The serial is left-padded with zeros to five digits,
    ''' and a non-numeric serial becomes 00000.
    ''' </summary>
    <Theory>
    <InlineData("2880-00519", "2880", "00519")>
    <InlineData("288100519", "2881", "00519")>
    <InlineData("519", "2880", "00519")>
    <InlineData("12AB", "2880", "00000")>
    Public Sub SerialSplitsOffThePartNumberAndPadsToFiveDigits(sent As String, partNumber As String, serial As String)
        Dim clock As New TapClockClass()
        clock.SerialNumber = sent
        Assert.Equal(partNumber, clock.ProductNumber)
        Assert.Equal(serial, clock.SerialNumber)
        Assert.Equal(partNumber & "-" & serial, clock.SerialNumberStr)
    End Sub

    ''' <summary>
    ''' Eight digits gain dashes, while a dashed value is only trimmed. Anything unreadable, even 0,
    ''' falls back to the fixed default shown.
    ''' </summary>
    <Theory>
    <InlineData("20160315", "2016-03-15")>
    <InlineData(" 2019-07-04 10:30 ", "2019-07-04 10:30")>
    <InlineData("????????????????", "2016-01-01")>
    <InlineData("0", "2016-01-01")>
    Public Sub ManufactureDateBecomesADashedDate(sent As String, expected As String)
        Dim clock As New TapClockClass()
        clock.MfgDate = sent
        Assert.Equal(expected, clock.MfgDate)
    End Sub

    ''' <summary>
    ''' Four digits, once trimmed, get a dot after the second. A dotted value stays as it is, and
    ''' unreadable or single-digit input gives 0.00.
    ''' </summary>
    <Theory>
    <InlineData("0105 ", "01.05")>
    <InlineData("1.20", "1.20")>
    <InlineData("?????", "0.00")>
    <InlineData("5", "0.00")>
    Public Sub FirmwareGetsItsDot(sent As String, expected As String)
        Dim clock As New TapClockClass()
        clock.FirmwareVersion = sent
        Assert.Equal(expected, clock.FirmwareVersion)
    End Sub

    ''' <summary>
    ''' Twelve digits add hh:mm after the dashed date; unreadable input takes the same default as
    ''' MfgDate.
    ''' </summary>
    <Theory>
    <InlineData("20160315", "2016-03-15")>
    <InlineData("201603151425", "2016-03-15 14:25")>
    <InlineData("never", "2016-01-01")>
    Public Sub ImportDateBecomesADashedDateAndTime(sent As String, expected As String)
        Dim clock As New TapClockClass()
        clock.LastImportDate = sent
        Assert.Equal(expected, clock.LastImportDate)
    End Sub

End Class
