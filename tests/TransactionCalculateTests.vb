Imports System.Data.SqlClient
Imports TransactionClass

''' <summary>
''' TransactionCalculate as cyroRex's tpImportTapTrans joins it to Transaction.CreateFromTapString,
''' through the SQL Server stand-in and the seed of TestDatabase (Ann: shift 08:00-17:00 with snap,
''' no auto lunch; Ben: auto lunch of 30 minutes from 300; overtime rate 1 past 8 hours a day or 40
''' a week, rate 2 past 12 hours a day). Each test takes a fresh database, since the totals cover
''' the whole pay period. All punches fall in 1-3 March 2026, before daylight saving time.
''' </summary>
Public Class TransactionCalculateTests

    ''' <summary>
    ''' Tap-style button strings of the seeded employees with IdxID2 11 and 12; CreateFromTapString
    ''' returns their idxID, 1 and 2.
    ''' </summary>
    Private Const Ann As String = "00000ABC123401"
    Private Const Ben As String = "00000DEF567801"
    ''' <summary>
    ''' This is a field initializer rather than a class fixture: xUnit builds a new instance for
    ''' every test, so each test creates and seeds its own numbered database.
    ''' </summary>
    Private ReadOnly db As New TestDatabase()

    ''' <summary>One line as tpImportTapTrans handles it.</summary>
    Private Function Import(ByVal line As String) As Integer
        ' A new TransactionCalculate per line means its table holds only this one punch when it is
        ' written.
        Dim calcData As New TransactionCalculate(db.ConnectionString)
        calcData.CreateTransCalcDataTable()
        Dim tpTrans As New Transaction(db.ConnectionString)
        ' Clock 1 and jobsite 1; location -1 lets the employee's own location apply, as
        ' TransactionTests shows. The result is the employee's idxID, 0 for a duplicate, or a
        ' negative code for an unknown button or kind or an unreadable date.
        Dim result As Integer = tpTrans.CreateFromTapString(line, 1, 1, -1)
        ' Only an accepted, new punch is stored and recalculated; the result is returned in every
        ' case so tests can check it.
        If result > 0 Then
            calcData.AddTransactionToDatatable(tpTrans)
            calcData.UpdateDatabaseWithDatatable()
            ' Recalculates the employee returned above over pay period 0, after the punch has been
            ' written to the database.
            calcData.tpCalcEmployeeTrans(result, 0)
        End If
        Return result
    End Function

    ''' <summary>Imports "day hh:mm-hh:mm" pairs, separated by ";", as an IN and an OUT each.</summary>
    Private Sub ImportPairs(ByVal iButton As String, ByVal pairs As String)
        ' Each pair needs a space before its times and a dash between them, or the indexing below
        ' throws IndexOutOfRangeException. The IN is imported before its OUT.
        For Each pair As String In pairs.Split(";"c)
            Dim parts() As String = pair.Split(" "c)
            Dim times() As String = parts(1).Split("-"c)
            ' Seconds are appended, so "08:00" becomes "08:00:00" after the day.
            Import("IN," & iButton & "," & parts(0) & " " & times(0) & ":00")
            Import("OUT," & iButton & "," & parts(0) & " " & times(1) & ":00")
        Next
    End Sub

    Private Function Query(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(sql, db.ConnectionString)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Function Outs(ByVal idxID2 As Integer) As DataRow()
        ' Only OUT rows (Status 0), oldest first, so Last gives the closing punch of the latest
        ' pair, which carries the totals.
        Return Query("SELECT * FROM tblTransactions WHERE idxID2 = " & idxID2 & " AND Status = 0 ORDER BY TransDate").Rows.Cast(Of DataRow).ToArray
    End Function

    Private Function Totals(ByVal idxID2 As Integer) As DataRow
        Dim dt As DataTable = Query("SELECT * FROM tblTotals WHERE idxPayPeriod = 0 AND idxID2 = " & idxID2)
        ' Exactly one totals row per employee and pay period is expected; none or two fails here.
        Assert.Equal(1, dt.Rows.Count)
        Return dt.Rows(0)
    End Function

    <Fact>
    Public Sub AnInAndAnOutMakeAPairWithItsTotals()
        ImportPairs(Ann, "2026-03-02 08:00-16:00")
        Dim rows As DataTable = Query("SELECT * FROM tblTransactions ORDER BY TransDate")
        Assert.Equal(2, rows.Rows.Count)
        Dim inRow As DataRow = rows.Rows(0)
        Dim outRow As DataRow = rows.Rows(1)
        ' The IN and the OUT point at each other through idxPair.
        Assert.Equal(outRow("idxTransaction"), inRow("idxPair"))
        Assert.Equal(inRow("idxTransaction"), outRow("idxPair"))
        ' The IN row carries no minutes; all 480 minutes of 08:00 to 16:00 land on the OUT row,
        ' all regular and none overtime.
        Assert.Equal({0, 0, 0, 0, 0}, {inRow("TransTotal"), inRow("DailyTotal"), inRow("WeekTotal"), inRow("RunningTotal"), inRow("RegularTime")})
        Assert.Equal({480, 480, 480, 480, 480, 0, 480, 0},
                     {outRow("TransTotal"), outRow("DailyTotal"), outRow("WeekTotal"), outRow("RunningTotal"), outRow("RegularTime"), outRow("OT1"), outRow("RegularTotal"), outRow("OT1Total")})
        Dim t As DataRow = Totals(11)
        Assert.False(CBool(t("Exception")))
        Assert.Equal({480, 480, 480, 480, 0}, {t("TransTotal"), t("DailyTotal"), t("WeekTotal"), t("RunningTotal"), t("OT1Total")})
        ' tblTotals refers to the employee's latest transaction, here the OUT.
        Assert.Equal(outRow("idxTransaction"), t("idxTransaction"))
    End Sub

    ''' <summary>
    ''' Worked cases: 06:00-16:00 is 600 minutes, 480 regular and 120 at rate 1. 05:00-18:30 is 810,
    ''' with 240 (minutes 480 to 720) at rate 1 and 90 past 12 hours at rate 2. Pairs of 360 and 180
    ''' on one day leave the second 120 regular and 60 at rate 1. Pairs on two days stay regular,
    ''' 720 in total.
    ''' </summary>
    <Theory>
    <InlineData("2026-03-02 06:00-16:00", 600, 600, 480, 120, 0, 480, 120, 0)>
    <InlineData("2026-03-02 05:00-18:30", 810, 810, 480, 240, 90, 480, 240, 90)>
    <InlineData("2026-03-02 06:00-12:00;2026-03-02 13:00-16:00", 180, 540, 120, 60, 0, 480, 60, 0)>
    <InlineData("2026-03-02 06:00-12:00;2026-03-03 06:00-12:00", 360, 360, 360, 0, 0, 720, 0, 0)>
    Public Sub MinutesPastTheDailyLimitsGoToOvertime(pairs As String, trans As Integer, daily As Integer, regular As Integer, ot1 As Integer, ot2 As Integer,
                                                     regularTotal As Integer, ot1Total As Integer, ot2Total As Integer)
        ImportPairs(Ann, pairs)
        ' The last OUT holds the running pay-period totals, which tblTotals must repeat.
        Dim last As DataRow = Outs(11).Last
        Assert.Equal({trans, daily, regular, ot1, ot2, regularTotal, ot1Total, ot2Total},
                     {last("TransTotal"), last("DailyTotal"), last("RegularTime"), last("OT1"), last("OT2"), last("RegularTotal"), last("OT1Total"), last("OT2Total")})
        Dim t As DataRow = Totals(11)
        Assert.Equal({regularTotal, ot1Total, ot2Total}, {t("RegularTotal"), t("OT1Total"), t("OT2Total")})
    End Sub

    ''' <summary>
    ''' In minutes, 16 hours is 960. With week definition 1 the three days make 1440, so all 480 of
    ''' Tuesday's minutes lie past 960 and go to rate 1. With 2, only Monday and Tuesday count
    ''' (960), so Tuesday stays regular. RunningTotal is 1440 either way.
    ''' </summary>
    <Theory>
    <InlineData(1, 1440, 0, 480)>
    <InlineData(2, 960, 480, 0)>
    Public Sub RegularMinutesPastTheWeeklyLimitGoToOvertime(weekDefinition As Integer, weekTotal As Integer, regular As Integer, ot1 As Integer)
        ' With a weekly limit of 16 hours, Sunday 1 March to Tuesday at 8 hours a day: 24 hours
        ' from a Sunday week start, 16 from a Monday one.
        db.Scalar("UPDATE tblCompany SET WeekDefinition = " & weekDefinition)
        ' These updates are not undone because the database belongs to this test alone.
        db.Scalar("UPDATE tblOvertime SET Rate1WeekHours = 16")
        ImportPairs(Ann, "2026-03-01 08:00-16:00;2026-03-02 08:00-16:00;2026-03-03 08:00-16:00")
        Dim tuesday As DataRow = Outs(11).Last
        Assert.Equal({weekTotal, 1440, regular, ot1, 1440 - ot1, ot1},
                     {tuesday("WeekTotal"), tuesday("RunningTotal"), tuesday("RegularTime"), tuesday("OT1"), tuesday("RegularTotal"), tuesday("OT1Total")})
        Assert.Equal(weekTotal, Totals(11)("WeekTotal"))
    End Sub

    ''' <summary>
    ''' With a 30-minute lunch and a 300-minute minimum, a 360-minute pair loses 30 (330) and a
    ''' 240-minute pair loses nothing. A second long pair on the same day loses nothing (720 - 30 =
    ''' 690), and each new day takes its own 30.
    ''' </summary>
    <Theory>
    <InlineData("2026-03-02 08:00-14:00", "30", 330)>
    <InlineData("2026-03-02 08:00-12:00", "0", 240)>
    <InlineData("2026-03-02 06:00-12:00;2026-03-02 12:30-18:30", "30,0", 690)>
    <InlineData("2026-03-02 08:00-14:00;2026-03-03 08:00-14:00", "30,30", 330)>
    Public Sub AutoLunchIsTakenOnceADayFromLongEnoughPairs(pairs As String, lunches As String, dailyTotal As Integer)
        ImportPairs(Ben, pairs)
        Dim rows() As DataRow = Outs(12)
        ' The AutoLunchValue of each OUT row, oldest first, joined as "30,0" and so on.
        Assert.Equal(lunches, String.Join(",", rows.Select(Function(r) r("AutoLunchValue").ToString)))
        Assert.Equal(dailyTotal, rows.Last()("DailyTotal"))
    End Sub

    ''' <summary>
    ''' An unpaired IN or OUT, alone or beside a pair, sets Exception; an empty pairs value means no
    ''' row may be paired at all. The punch left over is the earlier of two INs or the later of two
    ''' OUTs.
    ''' </summary>
    <Theory>
    <InlineData("IN 08:00", True, "")>
    <InlineData("IN 08:00;OUT 16:00", False, "paired,paired")>
    <InlineData("OUT 16:00", True, "")>
    <InlineData("IN 07:00;IN 08:00;OUT 16:00", True, ",paired,paired")>
    <InlineData("IN 08:00;OUT 12:00;OUT 16:00", True, "paired,paired,")>
    Public Sub APunchWithoutAPartnerLeavesAnException(punches As String, exception As Boolean, pairs As String)
        For Each punch As String In punches.Split(";"c)
            Dim parts() As String = punch.Split(" "c)
            ' Every import must be accepted and return idxID 1.
            Assert.Equal(1, Import(parts(0) & "," & Ann & ",2026-03-02 " & parts(1) & ":00"))
        Next
        Dim rows As DataTable = Query("SELECT idxTransaction, idxPair FROM tblTransactions ORDER BY TransDate")
        If pairs <> "" Then
            ' Pairing of each row in time order, blank for a row without a partner.
            Assert.Equal(pairs, String.Join(",", rows.Rows.Cast(Of DataRow).Select(Function(r) If(IsDBNull(r("idxPair")), "", "paired"))))
        Else
            Assert.True(rows.Rows.Cast(Of DataRow).All(Function(r) IsDBNull(r("idxPair"))))
        End If
        Dim t As DataRow = Totals(11)
        Assert.Equal(exception, CBool(t("Exception")))
        ' tblTotals refers to the latest punch whether or not it is paired.
        Assert.Equal(rows.Rows(rows.Rows.Count - 1)("idxTransaction"), t("idxTransaction"))
    End Sub

    <Fact>
    Public Sub ADuplicatePunchAddsNoRow()
        ' The first punch returns idxID 2; the identical second one returns 0 and must leave a
        ' single row.
        Assert.Equal(2, Import("IN," & Ben & ",2026-03-02 08:00:00"))
        Assert.Equal(0, Import("IN," & Ben & ",2026-03-02 08:00:00"))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM tblTransactions")))
    End Sub

End Class
