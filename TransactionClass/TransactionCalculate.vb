''' <summary>
''' Stores imported transactions and recalculates an employee's pay period: pairs each IN with the
''' next OUT, totals the pairs in minutes by work day, week and pay period, takes the auto lunch,
''' splits overtime, and keeps the employee's tblTotals row.
''' </summary>
Public Class TransactionCalculate
#Region "Declarations"

    Private taTransCalc As New tpDataSetTableAdapters.tblTransCalcTableAdapter
    Private taIDCalc As New tpDataSetTableAdapters.tblIDCalcTableAdapter
    Private taTotals As New tpDataSetTableAdapters.tblTotalsTableAdapter

    Private _transCalcTable As tpDataSet.tblTransCalcDataTable

#End Region


#Region "Methods"


#Region "Initialization"
    ''' <summary>
    ''' Each adapter used below takes the caller's connection string.
    ''' </summary>
    Public Sub New(ByVal cnnString As String)
        taTransCalc.Connection.ConnectionString = cnnString
        taIDCalc.Connection.ConnectionString = cnnString
        taTotals.Connection.ConnectionString = cnnString
    End Sub

#End Region

    ''' <summary>
    ''' Holds an empty tblTransCalc table for the transactions to be added.
    ''' </summary>
    Public Sub CreateTransCalcDataTable()
        _transCalcTable = taTransCalc.GetDataBlankTable()
    End Sub

    Public Sub AddTransactionToDatatable(ByVal trans As Transaction)
        Dim dr As DataRow = _transCalcTable.NewRow()
        trans.PopulateDataRow(dr)
        _transCalcTable.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Inserts the held rows into tblTransactions; once saved they are not inserted again.
    ''' </summary>
    Public Sub UpdateDatabaseWithDatatable()
        taTransCalc.Update(_transCalcTable)
    End Sub

    ''' <summary>
    ''' Recalculates the employee's current, undeleted transactions of the pay period and saves
    ''' them and the employee's tblTotals row. All times are minutes. A work day starts at the
    ''' shift's DayBoundary time of day and a week on the company's WeekDefinition (1 = Sunday).
    ''' The day and week of a pair are those of its IN.
    ''' </summary>
    Public Sub tpCalcEmployeeTrans(ByVal idxID As Int32, ByVal idxPayPeriod As Int32)
        Dim dtID As tpDataSet.tblIDCalcDataTable = taIDCalc.GetDataByIdxID(idxID)
        If dtID.Rows.Count = 0 Then
            Return
        End If
        Dim rules As DataRow = dtID.Rows(0)
        Dim idxID2 As Int32 = CInt(rules("IdxID2"))
        Dim autoLunch As Boolean = CBool(rules("AutoLunch"))
        Dim autoLunchTime As Int32 = CInt(rules("AutoLunchTime"))
        Dim autoLunchMinTime As Int32 = 0
        If Not IsDBNull(rules("AutoLunchMinTime")) Then
            autoLunchMinTime = CInt(rules("AutoLunchMinTime"))
        End If
        Dim dayBoundary As TimeSpan = CDate(rules("DayBoundary")).TimeOfDay
        Dim weekStart As Int32 = 1
        If Not IsDBNull(rules("WeekDefinition")) Then
            weekStart = CInt(rules("WeekDefinition"))
        End If
        ' Overtime limits in minutes, rate 1 to 3; -1 where the rate is not enabled.
        Dim dayLimit(3) As Int32
        Dim weekLimit(3) As Int32
        For n As Int32 = 1 To 3
            dayLimit(n) = -1
            weekLimit(n) = -1
            If CBool(rules("OTQualify")) Then
                If CBool(rules("Rate" & n & "DayEnable")) Then dayLimit(n) = CInt(rules("Rate" & n & "DayHours")) * 60
                If CBool(rules("Rate" & n & "WeekEnable")) Then weekLimit(n) = CInt(rules("Rate" & n & "WeekHours")) * 60
            End If
        Next

        Dim dt As tpDataSet.tblTransCalcDataTable = taTransCalc.GetDataWithINandOUTs(CShort(idxPayPeriod), idxID2)
        Dim totalColumns() As String = {"TransTotal", "OutTransTotal", "DailyTotal", "WeekTotal", "RunningTotal", "RegularTime", "OT1", "OT2", "OT3", "RegularTotal", "OT1Total", "OT2Total", "OT3Total", "AutoLunchValue"}
        For Each dr As DataRow In dt.Rows
            For Each col As String In totalColumns
                dr(col) = 0
            Next
            dr("idxPair") = DBNull.Value
        Next

        Dim hasException As Boolean = False
        Dim inRow As DataRow = Nothing
        Dim lastOut As DataRow = Nothing
        Dim currentDay As DateTime = DateTime.MinValue
        Dim currentWeek As DateTime = DateTime.MinValue
        Dim dayTotal As Int32 = 0
        Dim weekTotal As Int32 = 0
        Dim weekRegular As Int32 = 0
        Dim lunchTaken As Boolean = False
        Dim running(3) As Int32     ' 0 regular, 1 to 3 overtime rates
        Dim runningTotal As Int32 = 0

        For Each dr As DataRow In dt.Rows
            If CInt(dr("Status")) = 1 Then
                ' An IN still waiting for its OUT is left without a partner.
                If inRow IsNot Nothing Then hasException = True
                inRow = dr
                Continue For
            End If
            If inRow Is Nothing Then
                ' An OUT without an IN before it.
                hasException = True
                Continue For
            End If

            inRow("idxPair") = dr("idxTransaction")
            dr("idxPair") = inRow("idxTransaction")
            Dim inTime As DateTime = CDate(inRow("CalcAsTransDate"))
            Dim minutes As Int32 = Math.Max(0, CInt(Math.Floor((CDate(dr("CalcAsTransDate")) - inTime).TotalMinutes)))

            Dim workDay As DateTime = inTime.Subtract(dayBoundary).Date
            Dim workWeek As DateTime = workDay.AddDays(-((CInt(workDay.DayOfWeek) + 1 - weekStart + 7) Mod 7))
            If workDay <> currentDay Then
                currentDay = workDay
                dayTotal = 0
                lunchTaken = False
            End If
            If workWeek <> currentWeek Then
                currentWeek = workWeek
                weekTotal = 0
                weekRegular = 0
            End If

            Dim suppress As Boolean = (Not IsDBNull(inRow("SuppressLunch")) AndAlso CBool(inRow("SuppressLunch"))) OrElse (Not IsDBNull(dr("SuppressLunch")) AndAlso CBool(dr("SuppressLunch")))
            If autoLunch And Not lunchTaken And Not suppress And minutes >= autoLunchMinTime Then
                Dim lunch As Int32 = Math.Min(autoLunchTime, minutes)
                minutes -= lunch
                dr("AutoLunchValue") = lunch
                lunchTaken = True
            End If

            ' Minutes of the day past a limit go to that rate, the higher rate first; the
            ' regular minutes left then do the same against the week's limits.
            Dim split(3) As Int32
            Dim taken As Int32 = 0
            For n As Int32 = 3 To 1 Step -1
                If dayLimit(n) >= 0 Then
                    split(n) = Math.Max(0, Math.Max(0, dayTotal + minutes - Math.Max(dayTotal, dayLimit(n))) - taken)
                    taken += split(n)
                End If
            Next
            Dim regular As Int32 = minutes - taken
            Dim weekRegularBefore As Int32 = weekRegular
            weekRegular += regular
            taken = 0
            For n As Int32 = 3 To 1 Step -1
                If weekLimit(n) >= 0 Then
                    Dim overWeek As Int32 = Math.Max(0, Math.Max(0, weekRegular - Math.Max(weekRegularBefore, weekLimit(n))) - taken)
                    split(n) += overWeek
                    taken += overWeek
                End If
            Next
            regular -= taken
            split(0) = regular

            dayTotal += minutes
            weekTotal += minutes
            runningTotal += minutes
            For n As Int32 = 0 To 3
                running(n) += split(n)
            Next
            dr("TransTotal") = minutes
            dr("DailyTotal") = dayTotal
            dr("WeekTotal") = weekTotal
            dr("RunningTotal") = runningTotal
            dr("RegularTime") = split(0)
            dr("OT1") = split(1)
            dr("OT2") = split(2)
            dr("OT3") = split(3)
            dr("RegularTotal") = running(0)
            dr("OT1Total") = running(1)
            dr("OT2Total") = running(2)
            dr("OT3Total") = running(3)
            lastOut = dr
            inRow = Nothing
        Next
        If inRow IsNot Nothing Then hasException = True

        taTransCalc.Update(dt)

        ' The pay-period totals, the last pair's day and week, and the last transaction.
        Dim lastTrans As Long? = Nothing
        If dt.Rows.Count > 0 Then
            lastTrans = CLng(dt.Rows(dt.Rows.Count - 1)("idxTransaction"))
        End If
        Dim transTotal As Int32 = 0
        If lastOut IsNot Nothing Then
            transTotal = CInt(lastOut("TransTotal"))
        Else
            dayTotal = 0
            weekTotal = 0
        End If
        Dim dtTotals As tpDataSet.tblTotalsDataTable = taTotals.GetDataByidxID2AndPayPeriod(idxID2, idxPayPeriod)
        If dtTotals.Rows.Count = 0 Then
            taTotals.InsertTotals(idxPayPeriod, idxID2, hasException, transTotal, 0, dayTotal, running(0), weekTotal, runningTotal, running(1), running(2), running(3), 0, 0, 0, lastTrans)
        Else
            taTotals.UpdateTotalsByIdxTotals(idxPayPeriod, idxID2, hasException, transTotal, 0, dayTotal, running(0), weekTotal, runningTotal, running(1), running(2), running(3), 0, 0, 0, lastTrans, CLng(dtTotals.Rows(0)("idxTotals")))
        End If
    End Sub

#End Region

End Class
