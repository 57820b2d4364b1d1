Option Strict Off
Option Explicit On

Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblIDCalcDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblIDCalcRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtblIDCalcRow(ByVal row As tblIDCalcRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddtblIDCalcRow( _
                    ByVal AutoLunch As Boolean,  _
                    ByVal AutoLunchTime As Integer,  _
                    ByVal SnapToEnable As Boolean,  _
                    ByVal OnTimeEnable As Boolean,  _
                    ByVal Payrate As Decimal,  _
                    ByVal PayrollEnable As Boolean,  _
                    ByVal WeekDefinition As Integer,  _
                    ByVal PayCycle As String,  _
                    ByVal DayFirst As Integer,  _
                    ByVal DayLast As Integer,  _
                    ByVal TimePeriod As Date,  _
                    ByVal InBuffer As Short,  _
                    ByVal OutBuffer As Short,  _
                    ByVal RoundingType As Byte,  _
                    ByVal RoundingMinutes As Integer,  _
                    ByVal DayBoundary As Date,  _
                    ByVal EnablePenalty As Boolean,  _
                    ByVal BreakTime As Short,  _
                    ByVal ExcessPenaltyTime As Short,  _
                    ByVal idxPayClass As Short,  _
                    ByVal Hourly As Boolean,  _
                    ByVal SalaryFixed As Boolean,  _
                    ByVal SalaryHours As Double,  _
                    ByVal OTQualify As Boolean,  _
                    ByVal Rate1Multiplier As Double,  _
                    ByVal Rate1DayEnable As Boolean,  _
                    ByVal Rate1DayHours As Short,  _
                    ByVal Rate1WeekEnable As Boolean,  _
                    ByVal Rate1WeekHours As Short,  _
                    ByVal Rate1HolidayEnable As Boolean,  _
                    ByVal Rate1HolidayHours As Short,  _
                    ByVal Rate17thDayEnable As Boolean,  _
                    ByVal Rate17thDayHours As Short,  _
                    ByVal Rate16thDayEnable As Boolean,  _
                    ByVal Rate16thDayHours As Short,  _
                    ByVal Rate1SatEnable As Boolean,  _
                    ByVal Rate1SatHours As Short,  _
                    ByVal Rate1SunEnable As Boolean,  _
                    ByVal Rate1SunHours As Short,  _
                    ByVal Rate2Multiplier As Double,  _
                    ByVal Rate2DayEnable As Boolean,  _
                    ByVal Rate2DayHours As Short,  _
                    ByVal Rate2WeekEnable As Boolean,  _
                    ByVal Rate2WeekHours As Short,  _
                    ByVal Rate2HolidayEnable As Boolean,  _
                    ByVal Rate2HolidayHours As Short,  _
                    ByVal Rate27thDayEnable As Boolean,  _
                    ByVal Rate27thDayHours As Short,  _
                    ByVal Rate26thDayEnable As Boolean,  _
                    ByVal Rate26thDayHours As Short,  _
                    ByVal Rate2SatEnable As Boolean,  _
                    ByVal Rate2SatHours As Short,  _
                    ByVal Rate2SunEnable As Boolean,  _
                    ByVal Rate2SunHours As Short,  _
                    ByVal Rate3Multiplier As Double,  _
                    ByVal Rate3DayEnable As Boolean,  _
                    ByVal Rate3DayHours As Short,  _
                    ByVal Rate3WeekEnable As Boolean,  _
                    ByVal Rate3WeekHours As Short,  _
                    ByVal Rate3HolidayEnable As Boolean,  _
                    ByVal Rate3HolidayHours As Short,  _
                    ByVal Rate37thDayEnable As Boolean,  _
                    ByVal Rate37thDayHours As Short,  _
                    ByVal Rate36thDayEnable As Boolean,  _
                    ByVal Rate36thDayHours As Short,  _
                    ByVal Rate3SatEnable As Boolean,  _
                    ByVal Rate3SatHours As Short,  _
                    ByVal Rate3SunEnable As Boolean,  _
                    ByVal Rate3SunHours As Short,  _
                    ByVal idxProfile As Short,  _
                    ByVal IdxID2 As Integer,  _
                    ByVal AutoLunchMinTime As Integer,  _
                    ByVal AutoLunchMultiple As Boolean) As tblIDCalcRow
            Dim rowtblIDCalcRow As tblIDCalcRow = CType(Me.NewRow,tblIDCalcRow)
            Dim columnValuesArray() As Object = New Object() {AutoLunch, AutoLunchTime, SnapToEnable, OnTimeEnable, Payrate, PayrollEnable, WeekDefinition, PayCycle, DayFirst, DayLast, TimePeriod, InBuffer, OutBuffer, RoundingType, RoundingMinutes, DayBoundary, EnablePenalty, BreakTime, ExcessPenaltyTime, idxPayClass, Hourly, SalaryFixed, SalaryHours, OTQualify, Rate1Multiplier, Rate1DayEnable, Rate1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHours, Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, Rate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours, Rate2Multiplier, Rate2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable, Rate2HolidayHours, Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rate26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours, Rate3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Rate3HolidayEnable, Rate3HolidayHours, Rate37thDayEnable, Rate37thDayHours, Rate36thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Rate3SunHours, idxProfile, IdxID2, AutoLunchMinTime, AutoLunchMultiple}
            rowtblIDCalcRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblIDCalcRow)
            Return rowtblIDCalcRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblIDCalcDataTable = CType(MyBase.Clone,tblIDCalcDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblIDCalcDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAutoLunch = MyBase.Columns("AutoLunch")
            Me.columnAutoLunchTime = MyBase.Columns("AutoLunchTime")
            Me.columnSnapToEnable = MyBase.Columns("SnapToEnable")
            Me.columnOnTimeEnable = MyBase.Columns("OnTimeEnable")
            Me.columnPayrate = MyBase.Columns("Payrate")
            Me.columnPayrollEnable = MyBase.Columns("PayrollEnable")
            Me.columnWeekDefinition = MyBase.Columns("WeekDefinition")
            Me.columnPayCycle = MyBase.Columns("PayCycle")
            Me.columnDayFirst = MyBase.Columns("DayFirst")
            Me.columnDayLast = MyBase.Columns("DayLast")
            Me.columnTimePeriod = MyBase.Columns("TimePeriod")
            Me.columnInBuffer = MyBase.Columns("InBuffer")
            Me.columnOutBuffer = MyBase.Columns("OutBuffer")
            Me.columnRoundingType = MyBase.Columns("RoundingType")
            Me.columnRoundingMinutes = MyBase.Columns("RoundingMinutes")
            Me.columnDayBoundary = MyBase.Columns("DayBoundary")
            Me.columnEnablePenalty = MyBase.Columns("EnablePenalty")
            Me.columnBreakTime = MyBase.Columns("BreakTime")
            Me.columnExcessPenaltyTime = MyBase.Columns("ExcessPenaltyTime")
            Me.columnidxPayClass = MyBase.Columns("idxPayClass")
            Me.columnHourly = MyBase.Columns("Hourly")
            Me.columnSalaryFixed = MyBase.Columns("SalaryFixed")
            Me.columnSalaryHours = MyBase.Columns("SalaryHours")
            Me.columnOTQualify = MyBase.Columns("OTQualify")
            Me.columnRate1Multiplier = MyBase.Columns("Rate1Multiplier")
            Me.columnRate1DayEnable = MyBase.Columns("Rate1DayEnable")
            Me.columnRate1DayHours = MyBase.Columns("Rate1DayHours")
            Me.columnRate1WeekEnable = MyBase.Columns("Rate1WeekEnable")
            Me.columnRate1WeekHours = MyBase.Columns("Rate1WeekHours")
            Me.columnRate1HolidayEnable = MyBase.Columns("Rate1HolidayEnable")
            Me.columnRate1HolidayHours = MyBase.Columns("Rate1HolidayHours")
            Me.columnRate17thDayEnable = MyBase.Columns("Rate17thDayEnable")
            Me.columnRate17thDayHours = MyBase.Columns("Rate17thDayHours")
            Me.columnRate16thDayEnable = MyBase.Columns("Rate16thDayEnable")
            Me.columnRate16thDayHours = MyBase.Columns("Rate16thDayHours")
            Me.columnRate1SatEnable = MyBase.Columns("Rate1SatEnable")
            Me.columnRate1SatHours = MyBase.Columns("Rate1SatHours")
            Me.columnRate1SunEnable = MyBase.Columns("Rate1SunEnable")
            Me.columnRate1SunHours = MyBase.Columns("Rate1SunHours")
            Me.columnRate2Multiplier = MyBase.Columns("Rate2Multiplier")
            Me.columnRate2DayEnable = MyBase.Columns("Rate2DayEnable")
            Me.columnRate2DayHours = MyBase.Columns("Rate2DayHours")
            Me.columnRate2WeekEnable = MyBase.Columns("Rate2WeekEnable")
            Me.columnRate2WeekHours = MyBase.Columns("Rate2WeekHours")
            Me.columnRate2HolidayEnable = MyBase.Columns("Rate2HolidayEnable")
            Me.columnRate2HolidayHours = MyBase.Columns("Rate2HolidayHours")
            Me.columnRate27thDayEnable = MyBase.Columns("Rate27thDayEnable")
            Me.columnRate27thDayHours = MyBase.Columns("Rate27thDayHours")
            Me.columnRate26thDayEnable = MyBase.Columns("Rate26thDayEnable")
            Me.columnRate26thDayHours = MyBase.Columns("Rate26thDayHours")
            Me.columnRate2SatEnable = MyBase.Columns("Rate2SatEnable")
            Me.columnRate2SatHours = MyBase.Columns("Rate2SatHours")
            Me.columnRate2SunEnable = MyBase.Columns("Rate2SunEnable")
            Me.columnRate2SunHours = MyBase.Columns("Rate2SunHours")
            Me.columnRate3Multiplier = MyBase.Columns("Rate3Multiplier")
            Me.columnRate3DayEnable = MyBase.Columns("Rate3DayEnable")
            Me.columnRate3DayHours = MyBase.Columns("Rate3DayHours")
            Me.columnRate3WeekEnable = MyBase.Columns("Rate3WeekEnable")
            Me.columnRate3WeekHours = MyBase.Columns("Rate3WeekHours")
            Me.columnRate3HolidayEnable = MyBase.Columns("Rate3HolidayEnable")
            Me.columnRate3HolidayHours = MyBase.Columns("Rate3HolidayHours")
            Me.columnRate37thDayEnable = MyBase.Columns("Rate37thDayEnable")
            Me.columnRate37thDayHours = MyBase.Columns("Rate37thDayHours")
            Me.columnRate36thDayEnable = MyBase.Columns("Rate36thDayEnable")
            Me.columnRate36thDayHours = MyBase.Columns("Rate36thDayHours")
            Me.columnRate3SatEnable = MyBase.Columns("Rate3SatEnable")
            Me.columnRate3SatHours = MyBase.Columns("Rate3SatHours")
            Me.columnRate3SunEnable = MyBase.Columns("Rate3SunEnable")
            Me.columnRate3SunHours = MyBase.Columns("Rate3SunHours")
            Me.columnidxProfile = MyBase.Columns("idxProfile")
            Me.columnIdxID2 = MyBase.Columns("IdxID2")
            Me.columnAutoLunchMinTime = MyBase.Columns("AutoLunchMinTime")
            Me.columnAutoLunchMultiple = MyBase.Columns("AutoLunchMultiple")
        End Sub
        
    End Class
    
End Class
