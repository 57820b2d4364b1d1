Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblIDCalcRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2WeekEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2WeekEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2WeekEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2WeekHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2WeekHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2WeekHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2HolidayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2HolidayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2HolidayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2HolidayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2HolidayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2HolidayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate27thDayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate27thDayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate27thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate27thDayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate27thDayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate27thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate26thDayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate26thDayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate26thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate26thDayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate26thDayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate26thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2SatEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2SatEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2SatEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2SatHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2SatHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2SatHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2SunEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2SunEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2SunEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2SunHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate2SunHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate2SunHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3Multiplier() As Double
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3MultiplierColumn),Double)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3MultiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3DayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3DayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3DayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3DayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3DayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3DayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3WeekEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3WeekEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3WeekEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3WeekHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3WeekHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3WeekHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3HolidayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3HolidayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3HolidayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3HolidayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3HolidayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3HolidayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate37thDayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate37thDayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate37thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate37thDayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate37thDayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate37thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate36thDayEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate36thDayEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate36thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate36thDayHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate36thDayHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate36thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3SatEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3SatEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3SatEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3SatHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3SatHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3SatHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3SunEnable() As Boolean
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3SunEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3SunEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3SunHours() As Short
            Get
                Return CType(Me(Me.tabletblIDCalc.Rate3SunHoursColumn),Short)
            End Get
            Set
                Me(Me.tabletblIDCalc.Rate3SunHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxProfile() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.idxProfileColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxProfile' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.idxProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdxID2() As Integer
            Get
                Return CType(Me(Me.tabletblIDCalc.IdxID2Column),Integer)
            End Get
            Set
                Me(Me.tabletblIDCalc.IdxID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoLunchMinTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.AutoLunchMinTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchMinTime' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.AutoLunchMinTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoLunchMultiple() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblIDCalc.AutoLunchMultipleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchMultiple' in table 'tblIDCalc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblIDCalc.AutoLunchMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeekDefinitionNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.WeekDefinitionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeekDefinitionNull()
            Me(Me.tabletblIDCalc.WeekDefinitionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPayCycleNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.PayCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPayCycleNull()
            Me(Me.tabletblIDCalc.PayCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDayFirstNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.DayFirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDayFirstNull()
            Me(Me.tabletblIDCalc.DayFirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDayLastNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.DayLastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDayLastNull()
            Me(Me.tabletblIDCalc.DayLastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTimePeriodNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.TimePeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTimePeriodNull()
            Me(Me.tabletblIDCalc.TimePeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInBufferNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.InBufferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInBufferNull()
            Me(Me.tabletblIDCalc.InBufferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOutBufferNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.OutBufferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOutBufferNull()
            Me(Me.tabletblIDCalc.OutBufferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRoundingTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.RoundingTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRoundingTypeNull()
            Me(Me.tabletblIDCalc.RoundingTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRoundingMinutesNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.RoundingMinutesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRoundingMinutesNull()
            Me(Me.tabletblIDCalc.RoundingMinutesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidxPayClassNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.idxPayClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidxPayClassNull()
            Me(Me.tabletblIDCalc.idxPayClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSalaryHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.SalaryHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSalaryHoursNull()
            Me(Me.tabletblIDCalc.SalaryHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidxProfileNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.idxProfileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidxProfileNull()
            Me(Me.tabletblIDCalc.idxProfileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoLunchMinTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.AutoLunchMinTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoLunchMinTimeNull()
            Me(Me.tabletblIDCalc.AutoLunchMinTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoLunchMultipleNull() As Boolean
            Return Me.IsNull(Me.tabletblIDCalc.AutoLunchMultipleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoLunchMultipleNull()
            Me(Me.tabletblIDCalc.AutoLunchMultipleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblPayTypeQualifyListRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPayTypeQualifyList As tblPayTypeQualifyListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayTypeQualifyList = CType(Me.Table,tblPayTypeQualifyListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdxPayTypeQualifyList() As Integer
            Get
                Return CType(Me(Me.tabletblPayTypeQualifyList.IdxPayTypeQualifyListColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPayTypeQualifyList.IdxPayTypeQualifyListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxTransType() As Short
            Get
                Return CType(Me(Me.tabletblPayTypeQualifyList.idxTransTypeColumn),Short)
            End Get
            Set
                Me(Me.tabletblPayTypeQualifyList.idxTransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxPayClass() As Short
            Get
                Return CType(Me(Me.tabletblPayTypeQualifyList.idxPayClassColumn),Short)
            End Get
            Set
                Me(Me.tabletblPayTypeQualifyList.idxPayClassColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTransPairsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTransPairs As tblTransPairsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTransPairs = CType(Me.Table,tblTransPairsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxIN() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.idxINColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.idxINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxPayPeriodIN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.idxPayPeriodINColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxPayPeriodIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.idxPayPeriodINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusIN() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.StatusINColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.StatusINColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
