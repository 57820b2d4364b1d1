Namespace tpDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblTransPairsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblTransPairs"
            tableMapping.ColumnMappings.Add("idxIN", "idxIN")
            tableMapping.ColumnMappings.Add("idxPayPeriodIN", "idxPayPeriodIN")
            tableMapping.ColumnMappings.Add("StatusIN", "StatusIN")
            tableMapping.ColumnMappings.Add("SortDate", "SortDate")
            tableMapping.ColumnMappings.Add("CalcAsIN", "CalcAsIN")
            tableMapping.ColumnMappings.Add("OnTimeStatusIN", "OnTimeStatusIN")
            tableMapping.ColumnMappings.Add("TransTotalIN", "TransTotalIN")
            tableMapping.ColumnMappings.Add("DailyTotalIN", "DailyTotalIN")
            tableMapping.ColumnMappings.Add("WeekTotalIN", "WeekTotalIN")
            tableMapping.ColumnMappings.Add("RunningTotalIN", "RunningTotalIN")
            tableMapping.ColumnMappings.Add("TimeAmountIN", "TimeAmountIN")
            tableMapping.ColumnMappings.Add("RegularTotalIN", "RegularTotalIN")
            tableMapping.ColumnMappings.Add("OT1TotalIN", "OT1TotalIN")
            tableMapping.ColumnMappings.Add("RegularTimeIN", "RegularTimeIN")
            tableMapping.ColumnMappings.Add("OT1IN", "OT1IN")
            tableMapping.ColumnMappings.Add("idxPairIN", "idxPairIN")
            tableMapping.ColumnMappings.Add("OnTimeAmountIN", "OnTimeAmountIN")
            tableMapping.ColumnMappings.Add("SnappedIN", "SnappedIN")
            tableMapping.ColumnMappings.Add("TransTypeIN", "TransTypeIN")
            tableMapping.ColumnMappings.Add("AutoLunchValueIN", "AutoLunchValueIN")
            tableMapping.ColumnMappings.Add("OutTransTotalIN", "OutTransTotalIN")
            tableMapping.ColumnMappings.Add("DollarAmountIN", "DollarAmountIN")
            tableMapping.ColumnMappings.Add("LeaveUnSnappedIN", "LeaveUnSnappedIN")
            tableMapping.ColumnMappings.Add("idxOUT", "idxOUT")
            tableMapping.ColumnMappings.Add("idxPayPeriodOUT", "idxPayPeriodOUT")
            tableMapping.ColumnMappings.Add("StatusOUT", "StatusOUT")
            tableMapping.ColumnMappings.Add("TransDateOUT", "TransDateOUT")
            tableMapping.ColumnMappings.Add("CalcAsOUT", "CalcAsOUT")
            tableMapping.ColumnMappings.Add("OnTimeOUT", "OnTimeOUT")
            tableMapping.ColumnMappings.Add("TransTotalOUT", "TransTotalOUT")
            tableMapping.ColumnMappings.Add("DailyTotalOUT", "DailyTotalOUT")
            tableMapping.ColumnMappings.Add("WeekTotalOUT", "WeekTotalOUT")
            tableMapping.ColumnMappings.Add("RunningTotalOUT", "RunningTotalOUT")
            tableMapping.ColumnMappings.Add("TimeAmountOUT", "TimeAmountOUT")
            tableMapping.ColumnMappings.Add("RegularTotalOUT", "RegularTotalOUT")
            tableMapping.ColumnMappings.Add("OT1TotalOUT", "OT1TotalOUT")
            tableMapping.ColumnMappings.Add("RegularTimeOUT", "RegularTimeOUT")
            tableMapping.ColumnMappings.Add("OT1OUT", "OT1OUT")
            tableMapping.ColumnMappings.Add("idxPairOUT", "idxPairOUT")
            tableMapping.ColumnMappings.Add("idxIDIN", "idxIDIN")
            tableMapping.ColumnMappings.Add("IDName", "IDName")
            tableMapping.ColumnMappings.Add("idxID2IN", "idxID2IN")
            tableMapping.ColumnMappings.Add("iButtonColor", "iButtonColor")
            tableMapping.ColumnMappings.Add("ShortDescription", "ShortDescription")
            tableMapping.ColumnMappings.Add("Color", "Color")
            tableMapping.ColumnMappings.Add("idxCompany", "idxCompany")
            tableMapping.ColumnMappings.Add("idxShift", "idxShift")
            tableMapping.ColumnMappings.Add("idxID2OUT", "idxID2OUT")
            tableMapping.ColumnMappings.Add("idxIDOUT", "idxIDOUT")
            tableMapping.ColumnMappings.Add("TransTypeOUT", "TransTypeOUT")
            tableMapping.ColumnMappings.Add("OT2IN", "OT2IN")
            tableMapping.ColumnMappings.Add("OT3IN", "OT3IN")
            tableMapping.ColumnMappings.Add("OT2TotalIN", "OT2TotalIN")
            tableMapping.ColumnMappings.Add("OT3TotalIN", "OT3TotalIN")
            tableMapping.ColumnMappings.Add("OT2OUT", "OT2OUT")
            tableMapping.ColumnMappings.Add("OT3OUT", "OT3OUT")
            tableMapping.ColumnMappings.Add("OT2TotalOUT", "OT2TotalOUT")
            tableMapping.ColumnMappings.Add("OT3TotalOUT", "OT3TotalOUT")
            tableMapping.ColumnMappings.Add("NameClockIN", "NameClockIN")
            tableMapping.ColumnMappings.Add("IgnoreIN", "IgnoreIN")
            tableMapping.ColumnMappings.Add("IgnoreOUT", "IgnoreOUT")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.tpDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblIN.idxTransaction AS idxIN, tblIN.idxPayPeriod AS idxPayPeriodIN, t"& _ 
                "blIN.Status AS StatusIN, CASE WHEN tblIN.TransDate IS NULL THEN tblOUT.TransDate"& _ 
                " ELSE tblIN.TransDate END AS SortDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblIN.Calc"& _ 
                "AsTransDate AS CalcAsIN, tblIN.OnTimeStatus AS OnTimeStatusIN, tblIN.TransTotal "& _ 
                "AS TransTotalIN, tblIN.DailyTotal AS DailyTotalIN, tblIN.WeekTotal AS WeekTotalIN"& _ 
                ", tblIN.RunningTotal AS RunningTotalIN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblIN.TimeAmount AS TimeAm"& _ 
                "ountIN, tblIN.RegularTotal AS RegularTotalIN, tblIN.OT1Total AS OT1TotalIN, tblIN"& _ 
                ".RegularTime AS RegularTimeIN, tblIN.OT1 AS OT1IN, tblIN.idxPair AS idxPairIN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         t"& _ 
                "blIN.OnTimeAmount AS OnTimeAmountIN, tblIN.Snapped AS SnappedIN, tblIN.idxTransTy"& _ 
                "pe AS TransTypeIN, tblIN.AutoLunchValue AS AutoLunchValueIN, tblIN.OutTransTotal "& _ 
                "AS OutTransTotalIN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblIN.DollarAmount AS DollarAmountIN, tblIN.Leav"& _ 
                "eUnSnapped AS LeaveUnSnappedIN, tblOUT.idxTransaction AS idxOUT, tblOUT.idxPayPer"& _ 
                "iod AS idxPayPeriodOUT, tblOUT.Status AS StatusOUT, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOUT.Tran"& _ 
                "sDate AS TransDateOUT, tblOUT.CalcAsTransDate AS CalcAsOUT, tblOUT.OnTimeStatus A"& _ 
                "S OnTimeOUT, tblOUT.TransTotal AS TransTotalOUT, tblOUT.DailyTotal AS DailyTotalO"& _ 
                "UT, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOUT.WeekTotal AS WeekTotalOUT, tblOUT.RunningT"& _ 
                "otal AS RunningTotalOUT, tblOUT.TimeAmount AS TimeAmountOUT, tblOUT.RegularTotal "& _ 
                "AS RegularTotalOUT, tblOUT.OT1Total AS OT1TotalOUT, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOUT.RegularTime A"& _ 
                "S RegularTimeOUT, tblOUT.OT1 AS OT1OUT, tblOUT.idxPair AS idxPairOUT, tblIN.idxID"& _ 
                " AS idxIDIN, tblID.IDName, tblIN.idxID2 AS idxID2IN, tblID.iButtonColor, tblTrans"& _ 
                "Types.ShortDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransTypes.Color, tblID.idxCompany, t"& _ 
                "blID.idxShift, tblOUT.idxID2 AS idxID2OUT, tblOUT.idxID AS idxIDOUT, tblOUT.idxTr"& _ 
                "ansType AS TransTypeOUT, tblIN.OT2 AS OT2IN, tblIN.OT3 AS OT3IN, tblIN.OT2Total "& _ 
                "AS OT2TotalIN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblIN.OT3Total AS OT3TotalIN, tblOUT.OT2 AS OT"& _ 
                "2OUT, tblOUT.OT3 AS OT3OUT, tblOUT.OT2Total AS OT2TotalOUT, tblOUT.OT3Total AS OT"& _ 
                "3TotalOUT, tblClocks.NameClock AS NameClockIN, tblIN.Ignore AS IgnoreIN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblOUT.Ignore AS IgnoreOUT"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblTransactions "& _ 
                "AS tblIN INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblID ON tblIN.idxID = tblID.IdxID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "              tblClocks ON tblIN.idxClock = tblClocks.IdxClock LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransTypes ON t"& _ 
                "blIN.idxTransType = tblTransTypes.IdxTransType FULL OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransa"& _ 
                "ctions AS tblOUT ON tblIN.idxPair = tblOUT.idxTransaction"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblIN.Status"& _ 
                " = 1) AND (tblOUT.Status = 0) AND (tblIN.idxPayPeriod = @idxPayPeriod) AND (tblIN."& _ 
                "NotCurrent = 0) AND (tblOUT.NotCurrent = 0) AND (tblIN.Deleted = 0) AND (tblOUT.D"& _ 
                "eleted = 0) AND (tblIN.idxID2 = @idxID2) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (tblIN.Ignore = "& _ 
                "0) AND (tblOUT.Ignore = 0) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (tblIN.Status = 1) AND (tblIN.idxPayPeri"& _ 
                "od = @idxPayPeriod) AND (tblIN.NotCurrent = 0) AND (tblIN.Deleted = 0) AND (tblIN"& _ 
                ".idxID2 = @idxID2) AND (tblIN.Ignore = 0) AND (tblIN.idxPair IS NULL) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (tblO"& _ 
                "UT.Status = 0) AND (tblOUT.NotCurrent = 0) AND (tblOUT.Deleted = 0) AND (tblOUT.I"& _ 
                "gnore = 0) AND (tblOUT.idxPayPeriod = @idxPayPeriod) AND (tblOUT.idxPair IS NULL)"& _ 
                " AND (tblOUT.idxID2 = @idxID2) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (tblIN.Status >= 2) AND (tblIN.idxPayPeriod"& _ 
                " = @idxPayPeriod) AND (tblIN.NotCurrent = 0) AND (tblIN.Deleted = 0) AND (tblIN.i"& _ 
                "dxID2 = @idxID2) AND (tblIN.Ignore = 0) AND (tblIN.idxPair IS NULL)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Sort"& _ 
                "Date"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxPayPeriod", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriodIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxID2", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxID2IN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByPairs(ByVal dataTable As tpDataSet.tblTransPairsDataTable, ByVal idxPayPeriod As Short, ByVal idxID2 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxPayPeriod,Short)
            If (idxID2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(idxID2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByPairs(ByVal idxPayPeriod As Short, ByVal idxID2 As Global.System.Nullable(Of Integer)) As tpDataSet.tblTransPairsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxPayPeriod,Short)
            If (idxID2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(idxID2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As tpDataSet.tblTransPairsDataTable = New tpDataSet.tblTransPairsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ppJobsiteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ppJobsite"
            tableMapping.ColumnMappings.Add("Active", "Active")
            tableMapping.ColumnMappings.Add("IdxJobSite", "IdxJobSite")
            tableMapping.ColumnMappings.Add("IdxJobSite2", "IdxJobSite2")
            tableMapping.ColumnMappings.Add("NameJobSite", "NameJobSite")
            tableMapping.ColumnMappings.Add("AltID", "AltID")
            tableMapping.ColumnMappings.Add("GeofenceEnable", "GeofenceEnable")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("Geofence", "Geofence")
            tableMapping.ColumnMappings.Add("GPSx", "GPSx")
            tableMapping.ColumnMappings.Add("GPSy", "GPSy")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.tpDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ppJobSite.Active, tblJobSite.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ppJobSite INNER JOIN"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblJobSite ON ppJobSite.idxJobSite = tblJobSite.IdxJobSite"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        ISNULL(tblJobSite.IdxJobSite, 1) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ppJobSite INNER JOIN"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblJobSite ON ppJobSite.idxJobSite = tblJobSite.IdxJobSit"& _ 
                "e"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblJobSite.NameJobSite = @NameJobSite)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NameJobSite", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "NameJobSite", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As tpDataSet.ppJobsiteDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As tpDataSet.ppJobsiteDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As tpDataSet.ppJobsiteDataTable = New tpDataSet.ppJobsiteDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetidxJobsiteByName(ByVal NameJobSite As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (NameJobSite Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NameJobSite")
            Else
                command.Parameters(0).Value = CType(NameJobSite,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
