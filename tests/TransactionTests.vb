Imports TransactionClass

''' <summary>
''' Transaction's punch methods through the SQL Server stand-in and the seed of TestDatabase.
''' Punches fall on weekdays of early March 2026, outside daylight saving time in UTC and northern
''' zones (the Tap and Extreme paths move a punch inside it by an hour). Each test that can find a
''' punch uses a day of its own, since the database is shared within the class.
''' </summary>
Public Class TransactionTests
    Implements IClassFixture(Of TestDatabase)

    ''' <summary>
    ''' Every test in this class shares this database, so tests that store rows or change settings
    ''' use their own punch day or put the settings back.
    ''' </summary>
    Private ReadOnly db As TestDatabase
    Private ReadOnly cnn As String

    Public Sub New(ByVal db As TestDatabase)
        Me.db = db
        ' Only the connection string is needed; each Transaction is built from it.
        cnn = db.ConnectionString
    End Sub

    ''' <summary>
    ''' The arguments are kind and time, the location passed in and the one expected, Status, CalcAs
    ''' time and the OnTime results. Clock 4 and jobsite 6 are passed in every case and copied
    ''' unchanged.
    ''' </summary>
    <Theory>
    <InlineData("IN", "08:03", -1, 1, 1, "08:00", 0, 0)>
    <InlineData("OUT", "17:08", 3, 3, 0, "17:00", 4, -8)>
    Public Sub TapStringFillsTheEmployeesPunch(kind As String, time As String, location As Integer, expectedLocation As Integer,
                                               status As Integer, calcAs As String, onTimeStatus As Integer, onTimeAmount As Integer)
        Dim day As New DateTime(2026, 3, 2)
        Dim t As New Transaction(cnn)
        ' The return value is the employee's idxID, 1 for this button and family. Location -1
        ' falls back to the employee's location 1, while 3 is kept.
        Assert.Equal(1, t.CreateFromTapString(kind & ",00000ABC123401,2026-03-02 " & time & ":00", 4, 6, location))
        ' IdxID2, department, shift and company come from the seeded employee; 31 is the
        ' IdxGeneratedBy value a Tap string gives.
        Assert.Equal({status, 11, 31, 1, 1, 1, expectedLocation, 6, 4, onTimeStatus, onTimeAmount},
                     {t.Status, t.IdxID2, t.IdxGeneratedBy, t.IdxDept, t.IdxShift, t.IdxCompany, t.IdxLocation, t.IdxJobSite, t.IdxClock, t.OnTimeStatus, t.OnTimeAmount})
        Assert.Equal("Ann Able", t.IDName)
        Assert.Equal(day.Add(TimeSpan.Parse(time)), t.TransDate)
        ' 08:03 is within 5 minutes after InTime and snaps to 08:00; 17:08 is within 10 after
        ' OutTime and snaps to 17:00. OnTime rates 08:03 as 0 with 0 minutes inside the grace, and
        ' 17:08 as status 4 with -8.
        Assert.Equal(day.Add(TimeSpan.Parse(calcAs)), t.CalcAsTransDate)
        Assert.True(t.Snapped)
    End Sub

    <Fact>
    Public Sub ThePunchAlreadyStoredIsADuplicate()
        ' A stored IN of employee 2 at exactly 07:55:00.
        db.Scalar("INSERT INTO tblTransactions (idxPayPeriod, idxID, idxID2, Status, TransDate, Deleted, NotCurrent) VALUES (0, 2, 12, 1, '2026-03-03 07:55:00.000', 0, 0)")
        ' The same employee, kind and time returns 0; one second later is not a duplicate and
        ' returns idxID 2.
        Assert.Equal(0, New Transaction(cnn).CreateFromTapString("IN,00000DEF567801,2026-03-03 07:55:00", 1, 1, -1))
        Assert.Equal(2, New Transaction(cnn).CreateFromTapString("IN,00000DEF567801,2026-03-03 07:55:01", 1, 1, -1))
    End Sub

    ''' <summary>
    ''' An unknown button and an unknown kind both return -1; a date that will not parse returns -2.
    ''' </summary>
    <Theory>
    <InlineData("IN,00000FFF999901,2026-03-02 08:00:00", -1)>
    <InlineData("BREAK,00000ABC123401,2026-03-02 08:00:00", -1)>
    <InlineData("IN,00000ABC123401,not a date", -2)>
    Public Sub TapStringRefusesUnknownButtonsKindsAndDates(line As String, expected As Integer)
        Assert.Equal(expected, New Transaction(cnn).CreateFromTapString(line, 1, 1, -1))
    End Sub

    ''' <summary>
    ''' Employee 1 snaps within 10 before to 5 after 08:00 and within 5 before to 10 after 17:00. So
    ''' 07:52 and 08:05 go to 08:00 while 08:06 stays, and 16:55 and 17:10 go to 17:00 while 17:11
    ''' stays. Employee 2 has snapping off, so 07:55 stays.
    ''' </summary>
    <Theory>
    <InlineData(1, 1, "07:52", "08:00")>
    <InlineData(1, 1, "08:05", "08:00")>
    <InlineData(1, 1, "08:06", "08:06")>
    <InlineData(0, 1, "16:55", "17:00")>
    <InlineData(0, 1, "17:10", "17:00")>
    <InlineData(0, 1, "17:11", "17:11")>
    <InlineData(1, 2, "07:55", "07:55")>
    Public Sub SnapToTimeMovesPunchesInsideTheShiftWindow(status As Integer, idxID As Integer, punch As String, expected As String)
        Dim day As New DateTime(2026, 3, 2)
        Assert.Equal(day.Add(TimeSpan.Parse(expected)), New Transaction(cnn).SnapToTime(status, day.Add(TimeSpan.Parse(punch)), idxID, 1))
    End Sub

    ''' <summary>
    ''' Minutes are positive before the shift time and negative after it. At IN, 10 early gives
    ''' status 1 with 10 and 20 late gives 2 with -20; at OUT, 10 early gives 3 with 10 and 20 late
    ''' gives 4 with -20. Inside the 5-minute grace both are 0. Ninety minutes off either way gives
    ''' 5 with no minutes, while 60 early still counts.
    ''' </summary>
    <Theory>
    <InlineData(1, "07:57", 0, 0)>
    <InlineData(1, "07:50", 1, 10)>
    <InlineData(1, "07:00", 1, 60)>
    <InlineData(1, "06:30", 5, 0)>
    <InlineData(1, "08:03", 0, 0)>
    <InlineData(1, "08:20", 2, -20)>
    <InlineData(1, "09:30", 5, 0)>
    <InlineData(0, "16:50", 3, 10)>
    <InlineData(0, "17:20", 4, -20)>
    Public Sub OnTimeCalcRatesPunchesAgainstTheShift(status As Integer, punch As String, expectedStatus As Integer, expectedMinutes As Integer)
        Dim onTimeStatus As Integer
        ' OnTimeCalc writes the status into its first argument and returns the minutes.
        Dim minutes As Integer = New Transaction(cnn).OnTimeCalc(onTimeStatus, status, New DateTime(2026, 3, 2).Add(TimeSpan.Parse(punch)), 1)
        Assert.Equal({expectedStatus, expectedMinutes}, {onTimeStatus, minutes})
    End Sub

    <Fact>
    Public Sub VetroUSBStringFindsTheEmployeeByUserID()
        Dim t As New Transaction(cnn)
        ' The fields are kind, UserID, date and time; UserID 1001 finds idxID 1, and kind 3 gives
        ' Status 1.
        Assert.Equal(1, t.CreateFromVetroUSBString("3,1001,2026-03-04,08:02", 4, 6))
        ' 2 is the IdxGeneratedBy value this path sets; clock 4 and jobsite 6 are copied from the
        ' arguments.
        Assert.Equal({1, 2, 4, 6, 11}, {t.Status, t.IdxGeneratedBy, t.IdxClock, t.IdxJobSite, t.IdxID2})
        ' 08:02 snaps back to InTime 08:00 for this employee.
        Assert.Equal(New DateTime(2026, 3, 4, 8, 0, 0), t.CalcAsTransDate)
    End Sub

    ''' <summary>
    ''' A missing time field gives -200, a non-numeric kind -400, an unreadable user or time 0, and
    ''' an unknown UserID -1.
    ''' </summary>
    <Theory>
    <InlineData("1,1001,2026-03-04", -200)>
    <InlineData("x,1001,2026-03-04,08:00", -400)>
    <InlineData("1,abc,2026-03-04,08:00", 0)>
    <InlineData("1,1001,2026-03-04,25:99", 0)>
    <InlineData("1,9999,2026-03-04,08:00", -1)>
    Public Sub VetroUSBStringErrorCodes(line As String, expected As Integer)
        Assert.Equal(expected, New Transaction(cnn).CreateFromVetroUSBString(line, 1, 1))
    End Sub

    <Fact>
    Public Sub VetroNetworkPacketFindsTheEmployeeByUserID()
        Dim t As New Transaction(cnn)
        ' Kind 0 gives Status 0; UserID 1002 returns idxID 2.
        Assert.Equal(2, t.CreateFromVetroNetworkPacket("P,0,1002,2026-03-05,17:04", 4))
        Assert.Equal({0, 1, 4, 12}, {t.Status, t.IdxGeneratedBy, t.IdxClock, t.IdxID2})
        ' 17:04 is not moved because this employee has SnapToEnable off.
        Assert.Equal(New DateTime(2026, 3, 5, 17, 4, 0), t.CalcAsTransDate)
    End Sub

    ''' <summary>
    ''' The same codes as the USB string for kind, user, time and unknown user; a packet of only two
    ''' fields gives -155.
    ''' </summary>
    <Theory>
    <InlineData("P,x,1001,2026-03-05,08:00", -400)>
    <InlineData("P,1,abc,2026-03-05,08:00", 0)>
    <InlineData("P,1,1001,2026-03-05,25:99", 0)>
    <InlineData("P,1,9999,2026-03-05,08:00", -1)>
    <InlineData("P,1", -155)>
    Public Sub VetroNetworkPacketErrorCodes(packet As String, expected As Integer)
        Assert.Equal(expected, New Transaction(cnn).CreateFromVetroNetworkPacket(packet, 1))
    End Sub

    <Fact>
    Public Sub ExtremeUSBStringFindsTheEmployeeByIButton()
        Dim t As New Transaction(cnn)
        ' The fields are kind, button and date-time; no jobsite argument is taken here.
        Assert.Equal(1, t.CreateFromExtremeUSBString("1,00000ABC123401,2026-03-06 07:51:00", 4))
        Assert.Equal({1, 27, 4, 11}, {t.Status, t.IdxGeneratedBy, t.IdxClock, t.IdxID2})
        ' 07:51 is 9 minutes before 08:00, inside the 10-minute snap window.
        Assert.Equal(New DateTime(2026, 3, 6, 8, 0, 0), t.CalcAsTransDate)
    End Sub

    ''' <summary>
    ''' Unlike the Tap string, an unreadable date gives 0 and kind 2 gives -2; a bad kind or an
    ''' unknown button gives -1.
    ''' </summary>
    <Theory>
    <InlineData("x,00000ABC123401,2026-03-06 08:00:00", -1)>
    <InlineData("2,00000ABC123401,2026-03-06 08:00:00", -2)>
    <InlineData("1,00000ABC123401,not a date", 0)>
    <InlineData("1,00000FFF999901,2026-03-06 08:00:00", -1)>
    Public Sub ExtremeUSBStringErrorCodes(line As String, expected As Integer)
        Assert.Equal(expected, New Transaction(cnn).CreateFromExtremeUSBString(line, 1))
    End Sub

    ''' <summary>
    ''' The CS 7F matches the first employee, while 3A with the same button matches nobody and
    ''' returns -1. A refused number leaves IdxClock at the -1 it was given, and the unregistered
    ''' serial 99999 still ends with clock 1.
    ''' </summary>
    <Theory>
    <InlineData("7F00000ABC123401", "99999", 1, 1)>
    <InlineData("3A00000ABC123401", "12345", -1, -1)>
    Public Sub GetUserIDFromiButtonNumberFindsEmployeeJobsiteAndClock(iButton As String, serial As String, expected As Integer, expectedClock As Integer)
        Dim t As New Transaction(cnn) With {.Status = 1, .TransDate = New DateTime(2026, 3, 9, 8, 7, 0), .IdxClock = -1}
        Assert.Equal(expected, t.GetUserIDFromiButtonNumber(iButton, "North Site", "2880", serial, 0))
        Assert.Equal(expectedClock, t.IdxClock)
        ' The jobsite name resolves to idxJobSite 1.
        If expected > 0 Then Assert.Equal({1, 11, 0}, {t.IdxJobSite, t.IdxID2, t.IdxGeneratedBy})
    End Sub

    <Fact>
    Public Sub GetUserIDFromiButtonNumberTakesTheRegisteredClock()
        ' A second clock with serial 54321 takes identity 2, and its ppClocks row makes it active
        ' in pay period 0. Only this test adds clocks to this class's database.
        db.Scalar("INSERT INTO tblClocks (NameClock, ProductNumber, SerialNumber, MfgDate, FirmwareVersion, LastImportDate, CloudEnabled, idxJobsite, Location, LocationEnable) VALUES (N'Back Door', N'2880', N'54321', N'2025-01-15', N'1.0', N'', 0, 1, N'Main Office', 0)")
        db.Scalar("INSERT INTO ppClocks (idxClock, idxPayPeriod, Active) VALUES (2, 0, 1)")
        Dim t As New Transaction(cnn) With {.Status = 1, .TransDate = New DateTime(2026, 3, 11, 8, 7, 0)}
        Assert.Equal(1, t.GetUserIDFromiButtonNumber("7F00000ABC123401", "North Site", "2880", "54321", 0))
        ' The registered serial selects clock 2 rather than 1.
        Assert.Equal(2, t.IdxClock)
    End Sub

    ''' <summary>
    ''' UserID is passed as a string. Serial 012345 matches clock 1's 12345 despite the leading
    ''' zero, and an unregistered one gives clock 0. An unknown user returns -1 and leaves IdxClock
    ''' at -1.
    ''' </summary>
    <Theory>
    <InlineData("1002", "012345", 2, 1)>
    <InlineData("1002", "099999", 2, 0)>
    <InlineData("9999", "012345", -1, -1)>
    Public Sub CreateFromEmployeeAppDataFindsEmployeeJobsiteAndClock(uid As String, serial As String, expected As Integer, expectedClock As Integer)
        Dim t As New Transaction(cnn) With {.Status = 0, .TransDate = New DateTime(2026, 3, 10, 17, 3, 0), .IdxClock = -1}
        Assert.Equal(expected, t.CreateFromEmployeeAppData(uid, "North Site", "2880", serial, 0))
        Assert.Equal(expectedClock, t.IdxClock)
        If expected > 0 Then Assert.Equal({1, 12}, {t.IdxJobSite, t.IdxID2})
    End Sub

    <Fact>
    Public Sub AnOutPunchFromTheAppIsRoundedUpInTheEmployeesFavor()
        ' RoundingType 4 moves an OUT forward to the next 15 minutes, so 17:03 becomes 17:15.
        db.Scalar("UPDATE tblCompany SET RoundingType = 4")
        Try
            Dim t As New Transaction(cnn) With {.Status = 0, .TransDate = New DateTime(2026, 3, 12, 17, 3, 0)}
            Assert.Equal(2, t.CreateFromEmployeeAppData("1002", "North Site", "2880", "012345", 0))
            Assert.Equal(New DateTime(2026, 3, 12, 17, 15, 0), t.CalcAsTransDate)
        Finally
            db.Scalar("UPDATE tblCompany SET RoundingType = 0")
        End Try
    End Sub

End Class
