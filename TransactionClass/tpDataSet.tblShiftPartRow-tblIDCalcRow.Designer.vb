Option Strict Off
Option Explicit On

Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShiftPartRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblShiftPart = CType(Me.Table,tblShiftPartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxShiftPart() As Integer
            Get
                Return CType(Me(Me.tabletblShiftPart.idxShiftPartColumn),Integer)
            End Get
            Set
                Me(Me.tabletblShiftPart.idxShiftPartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InTime() As Date
            Get
                Return CType(Me(Me.tabletblShiftPart.InTimeColumn),Date)
            End Get
            Set
                Me(Me.tabletblShiftPart.InTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutTime() As Date
            Get
                Return CType(Me(Me.tabletblShiftPart.OutTimeColumn),Date)
            End Get
            Set
                Me(Me.tabletblShiftPart.OutTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InSnapToBeforeTime() As Short
            Get
                Return CType(Me(Me.tabletblShiftPart.InSnapToBeforeTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblShiftPart.InSnapToBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InSnapToAfterTime() As Short
            Get
                Return CType(Me(Me.tabletblShiftPart.InSnapToAfterTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblShiftPart.InSnapToAfterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutSnapToBeforeTime() As Short
            Get
                Return CType(Me(Me.tabletblShiftPart.OutSnapToBeforeTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblShiftPart.OutSnapToBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutSnapToAfterTime() As Short
            Get
                Return CType(Me(Me.tabletblShiftPart.OutSnapToAfterTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblShiftPart.OutSnapToAfterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InEarlyTime() As Short
            Get
                Return CType(Me(Me.tabletblShiftPart.InEarlyTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblShiftPart.InEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InLateTime() As Short
            Get
                Return CType(Me(Me.tabletblShiftPart.InLateTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblShiftPart.InLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutEarlyTime() As Short
            Get
                Return CType(Me(Me.tabletblShiftPart.OutEarlyTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblShiftPart.OutEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutLateTime() As Short
            Get
                Return CType(Me(Me.tabletblShiftPart.OutLateTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblShiftPart.OutLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxShiftPart2() As Integer
            Get
                Return CType(Me(Me.tabletblShiftPart.idxShiftPart2Column),Integer)
            End Get
            Set
                Me(Me.tabletblShiftPart.idxShiftPart2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxShiftDef() As Integer
            Get
                Return CType(Me(Me.tabletblShiftPart.idxShiftDefColumn),Integer)
            End Get
            Set
                Me(Me.tabletblShiftPart.idxShiftDefColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblIDCalcRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblIDCalc As tblIDCalcDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblIDCalc = CType(Me.Table,tblIDCalcDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoLunch() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.AutoLunchColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.AutoLunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoLunchTime() As Integer
            Get
                Return CType(Me(Me.tabletblIDCalc.AutoLunchTimeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblIDCalc.AutoLunchTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SnapToEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.SnapToEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.SnapToEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OnTimeEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.OnTimeEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.OnTimeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payrate() As Decimal
            Get
                Return CType(Me(Me.tabletblIDCalc.PayrateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblIDCalc.PayrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayrollEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.PayrollEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.PayrollEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeekDefinition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.WeekDefinitionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekDefinition' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.WeekDefinitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCycle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.PayCycleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayCycle' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.PayCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayFirst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.DayFirstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayFirst' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.DayFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayLast() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.DayLastColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayLast' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.DayLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimePeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.TimePeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimePeriod' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.TimePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InBuffer() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.InBufferColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InBuffer' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.InBufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutBuffer() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.OutBufferColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutBuffer' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.OutBufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundingType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.RoundingTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingType' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.RoundingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundingMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.RoundingMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingMinutes' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.RoundingMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayBoundary() As Date
            Get
                Return CType(Me(Me.tabletblIDCalc.DayBoundaryColumn),Date)
            End Get
            Set
                Me(Me.tabletblIDCalc.DayBoundaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnablePenalty() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.EnablePenaltyColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.EnablePenaltyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreakTime() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.BreakTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.BreakTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcessPenaltyTime() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.ExcessPenaltyTimeColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.ExcessPenaltyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxPayClass() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.idxPayClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxPayClass' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.idxPayClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hourly() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.HourlyColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.HourlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalaryFixed() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.SalaryFixedColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.SalaryFixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalaryHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.SalaryHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryHours' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.SalaryHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTQualify() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.OTQualifyColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.OTQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1Multiplier() As Double
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1MultiplierColumn),Double)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1MultiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1DayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1DayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1DayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1DayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1DayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1DayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1WeekEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1WeekEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1WeekEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1WeekHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1WeekHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1WeekHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1HolidayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1HolidayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1HolidayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1HolidayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1HolidayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1HolidayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate17thDayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate17thDayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate17thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate17thDayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate17thDayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate17thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate16thDayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate16thDayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate16thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate16thDayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate16thDayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate16thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1SatEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1SatEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1SatEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1SatHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1SatHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1SatHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1SunEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1SunEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1SunEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1SunHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate1SunHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate1SunHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2Multiplier() As Double
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2MultiplierColumn),Double)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2MultiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2DayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2DayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2DayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2DayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2DayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2DayHoursColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
