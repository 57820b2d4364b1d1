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
    Public Class tblIDCalcTableAdapter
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
            tableMapping.DataSetTable = "tblIDCalc"
            tableMapping.ColumnMappings.Add("AutoLunch", "AutoLunch")
            tableMapping.ColumnMappings.Add("AutoLunchTime", "AutoLunchTime")
            tableMapping.ColumnMappings.Add("SnapToEnable", "SnapToEnable")
            tableMapping.ColumnMappings.Add("OnTimeEnable", "OnTimeEnable")
            tableMapping.ColumnMappings.Add("Payrate", "Payrate")
            tableMapping.ColumnMappings.Add("PayrollEnable", "PayrollEnable")
            tableMapping.ColumnMappings.Add("WeekDefinition", "WeekDefinition")
            tableMapping.ColumnMappings.Add("PayCycle", "PayCycle")
            tableMapping.ColumnMappings.Add("DayFirst", "DayFirst")
            tableMapping.ColumnMappings.Add("DayLast", "DayLast")
            tableMapping.ColumnMappings.Add("TimePeriod", "TimePeriod")
            tableMapping.ColumnMappings.Add("InBuffer", "InBuffer")
            tableMapping.ColumnMappings.Add("OutBuffer", "OutBuffer")
            tableMapping.ColumnMappings.Add("RoundingType", "RoundingType")
            tableMapping.ColumnMappings.Add("RoundingMinutes", "RoundingMinutes")
            tableMapping.ColumnMappings.Add("DayBoundary", "DayBoundary")
            tableMapping.ColumnMappings.Add("EnablePenalty", "EnablePenalty")
            tableMapping.ColumnMappings.Add("BreakTime", "BreakTime")
            tableMapping.ColumnMappings.Add("ExcessPenaltyTime", "ExcessPenaltyTime")
            tableMapping.ColumnMappings.Add("idxPayClass", "idxPayClass")
            tableMapping.ColumnMappings.Add("Hourly", "Hourly")
            tableMapping.ColumnMappings.Add("SalaryFixed", "SalaryFixed")
            tableMapping.ColumnMappings.Add("SalaryHours", "SalaryHours")
            tableMapping.ColumnMappings.Add("OTQualify", "OTQualify")
            tableMapping.ColumnMappings.Add("Rate1Multiplier", "Rate1Multiplier")
            tableMapping.ColumnMappings.Add("Rate1DayEnable", "Rate1DayEnable")
            tableMapping.ColumnMappings.Add("Rate1DayHours", "Rate1DayHours")
            tableMapping.ColumnMappings.Add("Rate1WeekEnable", "Rate1WeekEnable")
            tableMapping.ColumnMappings.Add("Rate1WeekHours", "Rate1WeekHours")
            tableMapping.ColumnMappings.Add("Rate1HolidayEnable", "Rate1HolidayEnable")
            tableMapping.ColumnMappings.Add("Rate1HolidayHours", "Rate1HolidayHours")
            tableMapping.ColumnMappings.Add("Rate17thDayEnable", "Rate17thDayEnable")
            tableMapping.ColumnMappings.Add("Rate17thDayHours", "Rate17thDayHours")
            tableMapping.ColumnMappings.Add("Rate16thDayEnable", "Rate16thDayEnable")
            tableMapping.ColumnMappings.Add("Rate16thDayHours", "Rate16thDayHours")
            tableMapping.ColumnMappings.Add("Rate1SatEnable", "Rate1SatEnable")
            tableMapping.ColumnMappings.Add("Rate1SatHours", "Rate1SatHours")
            tableMapping.ColumnMappings.Add("Rate1SunEnable", "Rate1SunEnable")
            tableMapping.ColumnMappings.Add("Rate1SunHours", "Rate1SunHours")
            tableMapping.ColumnMappings.Add("Rate2Multiplier", "Rate2Multiplier")
            tableMapping.ColumnMappings.Add("Rate2DayEnable", "Rate2DayEnable")
            tableMapping.ColumnMappings.Add("Rate2DayHours", "Rate2DayHours")
            tableMapping.ColumnMappings.Add("Rate2WeekEnable", "Rate2WeekEnable")
            tableMapping.ColumnMappings.Add("Rate2WeekHours", "Rate2WeekHours")
            tableMapping.ColumnMappings.Add("Rate2HolidayEnable", "Rate2HolidayEnable")
            tableMapping.ColumnMappings.Add("Rate2HolidayHours", "Rate2HolidayHours")
            tableMapping.ColumnMappings.Add("Rate27thDayEnable", "Rate27thDayEnable")
            tableMapping.ColumnMappings.Add("Rate27thDayHours", "Rate27thDayHours")
            tableMapping.ColumnMappings.Add("Rate26thDayEnable", "Rate26thDayEnable")
            tableMapping.ColumnMappings.Add("Rate26thDayHours", "Rate26thDayHours")
            tableMapping.ColumnMappings.Add("Rate2SatEnable", "Rate2SatEnable")
            tableMapping.ColumnMappings.Add("Rate2SatHours", "Rate2SatHours")
            tableMapping.ColumnMappings.Add("Rate2SunEnable", "Rate2SunEnable")
            tableMapping.ColumnMappings.Add("Rate2SunHours", "Rate2SunHours")
            tableMapping.ColumnMappings.Add("Rate3Multiplier", "Rate3Multiplier")
            tableMapping.ColumnMappings.Add("Rate3DayEnable", "Rate3DayEnable")
            tableMapping.ColumnMappings.Add("Rate3DayHours", "Rate3DayHours")
            tableMapping.ColumnMappings.Add("Rate3WeekEnable", "Rate3WeekEnable")
            tableMapping.ColumnMappings.Add("Rate3WeekHours", "Rate3WeekHours")
            tableMapping.ColumnMappings.Add("Rate3HolidayEnable", "Rate3HolidayEnable")
            tableMapping.ColumnMappings.Add("Rate3HolidayHours", "Rate3HolidayHours")
            tableMapping.ColumnMappings.Add("Rate37thDayEnable", "Rate37thDayEnable")
            tableMapping.ColumnMappings.Add("Rate37thDayHours", "Rate37thDayHours")
            tableMapping.ColumnMappings.Add("Rate36thDayEnable", "Rate36thDayEnable")
            tableMapping.ColumnMappings.Add("Rate36thDayHours", "Rate36thDayHours")
            tableMapping.ColumnMappings.Add("Rate3SatEnable", "Rate3SatEnable")
            tableMapping.ColumnMappings.Add("Rate3SatHours", "Rate3SatHours")
            tableMapping.ColumnMappings.Add("Rate3SunEnable", "Rate3SunEnable")
            tableMapping.ColumnMappings.Add("Rate3SunHours", "Rate3SunHours")
            tableMapping.ColumnMappings.Add("idxProfile", "idxProfile")
            tableMapping.ColumnMappings.Add("IdxID2", "IdxID2")
            tableMapping.ColumnMappings.Add("AutoLunchMinTime", "AutoLunchMinTime")
            tableMapping.ColumnMappings.Add("AutoLunchMultiple", "AutoLunchMultiple")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.TransactionClass.My.MySettings.Default.tpDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblID.AutoLunch, tblID.AutoLunchTime, tblID.SnapToEnable, tblID.On"& _ 
                "TimeEnable, tblID.Payrate, tblID.PayrollEnable, tblCompany.WeekDefinition, tblCom"& _ 
                "pany.PayCycle, tblCompany.DayFirst, tblCompany.DayLast, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany.TimePeriod, t"& _ 
                "blCompany.InBuffer, tblCompany.OutBuffer, tblCompany.RoundingType, tblCompany.Rou"& _ 
                "ndingMinutes, tblShiftDef.DayBoundary, tblShiftDef.EnablePenalty, tblShiftDef.Bre"& _ 
                "akTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShiftDef.ExcessPenaltyTime, tblProfile.idxPayClass, tblPayClass.Hou"& _ 
                "rly, tblPayClass.SalaryFixed, tblPayClass.SalaryHours, tblPayClass.OTQualify, tb"& _ 
                "lOvertime.Rate1Multiplier, tblOvertime.Rate1DayEnable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate1DayHours, tblOvert"& _ 
                "ime.Rate1WeekEnable, tblOvertime.Rate1WeekHours, tblOvertime.Rate1HolidayEnable, "& _ 
                "tblOvertime.Rate1HolidayHours, tblOvertime.Rate17thDayEnable, tblOvertime.Rate17t"& _ 
                "hDayHours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate16thDayEnable, tblOvertime.Rate16thDayHours, tblOverti"& _ 
                "me.Rate1SatEnable, tblOvertime.Rate1SatHours, tblOvertime.Rate1SunEnable, tblOver"& _ 
                "time.Rate1SunHours, tblOvertime.Rate2Multiplier, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate2DayEnab"& _ 
                "le, tblOvertime.Rate2DayHours, tblOvertime.Rate2WeekEnable, tblOvertime.Rate2Week"& _ 
                "Hours, tblOvertime.Rate2HolidayEnable, tblOvertime.Rate2HolidayHours, tblOvertime"& _ 
                ".Rate27thDayEnable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate27thDayHours, tblOvertime.Rate26thDayEnable, tblOve"& _ 
                "rtime.Rate26thDayHours, tblOvertime.Rate2SatEnable, tblOvertime.Rate2SatHours, tb"& _ 
                "lOvertime.Rate2SunEnable, tblOvertime.Rate2SunHours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOverti"& _ 
                "me.Rate3Multiplier, tblOvertime.Rate3DayEnable, tblOvertime.Rate3DayHours, tblOve"& _ 
                "rtime.Rate3WeekEnable, tblOvertime.Rate3WeekHours, tblOvertime.Rate3HolidayEnable"& _ 
                ", tblOvertime.Rate3HolidayHours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate37thDayEnable, tblOverti"& _ 
                "me.Rate37thDayHours, tblOvertime.Rate36thDayEnable, tblOvertime.Rate36thDayHours,"& _ 
                " tblOvertime.Rate3SatEnable, tblOvertime.Rate3SatHours, tblOvertime.Rate3SunEnabl"& _ 
                "e, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate3SunHours, tblID.idxProfile, tblID.IdxID2, tblCompany.Aut"& _ 
                "oLunchMinTime, tblCompany.AutoLunchMultiple"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON "& _ 
                "tblID.idxCompany = tblCompany.idxCompany INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         t"& _ 
                "blShiftDef ON tblID.idxShift = tblShiftDef.IdxShiftDef INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "   tblProfile ON tblID.idxProfile = tblProfile.idxProfile INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "                tblPayClass ON tblProfile.idxPayClass = tblPayClass.idxPayClass "& _ 
                "INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime ON tblPayClass.idxOvertime = tblOv"& _ 
                "ertime.idxOvertime"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblID.IdxID = @idxID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        tblID.AutoLunch, tblID.AutoLunchTime, tblID.SnapToEnable, tblID.On"& _ 
                "TimeEnable, tblID.Payrate, tblID.PayrollEnable, tblCompany.WeekDefinition, tblCom"& _ 
                "pany.PayCycle, tblCompany.DayFirst, tblCompany.DayLast, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany.TimePeriod, t"& _ 
                "blCompany.InBuffer, tblCompany.OutBuffer, tblCompany.RoundingType, tblCompany.Rou"& _ 
                "ndingMinutes, tblShiftDef.DayBoundary, tblShiftDef.EnablePenalty, tblShiftDef.Bre"& _ 
                "akTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShiftDef.ExcessPenaltyTime, tblProfile.idxPayClass, tblPayClass.Hou"& _ 
                "rly, tblPayClass.SalaryFixed, tblPayClass.SalaryHours, tblPayClass.OTQualify, tb"& _ 
                "lOvertime.Rate1Multiplier, tblOvertime.Rate1DayEnable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate1DayHours, tblOvert"& _ 
                "ime.Rate1WeekEnable, tblOvertime.Rate1WeekHours, tblOvertime.Rate1HolidayEnable, "& _ 
                "tblOvertime.Rate1HolidayHours, tblOvertime.Rate17thDayEnable, tblOvertime.Rate17t"& _ 
                "hDayHours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate16thDayEnable, tblOvertime.Rate16thDayHours, tblOverti"& _ 
                "me.Rate1SatEnable, tblOvertime.Rate1SatHours, tblOvertime.Rate1SunEnable, tblOver"& _ 
                "time.Rate1SunHours, tblOvertime.Rate2Multiplier, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate2DayEnab"& _ 
                "le, tblOvertime.Rate2DayHours, tblOvertime.Rate2WeekEnable, tblOvertime.Rate2Week"& _ 
                "Hours, tblOvertime.Rate2HolidayEnable, tblOvertime.Rate2HolidayHours, tblOvertime"& _ 
                ".Rate27thDayEnable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate27thDayHours, tblOvertime.Rate26thDayEnable, tblOve"& _ 
                "rtime.Rate26thDayHours, tblOvertime.Rate2SatEnable, tblOvertime.Rate2SatHours, tb"& _ 
                "lOvertime.Rate2SunEnable, tblOvertime.Rate2SunHours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOverti"& _ 
                "me.Rate3Multiplier, tblOvertime.Rate3DayEnable, tblOvertime.Rate3DayHours, tblOve"& _ 
                "rtime.Rate3WeekEnable, tblOvertime.Rate3WeekHours, tblOvertime.Rate3HolidayEnable"& _ 
                ", tblOvertime.Rate3HolidayHours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate37thDayEnable, tblOverti"& _ 
                "me.Rate37thDayHours, tblOvertime.Rate36thDayEnable, tblOvertime.Rate36thDayHours,"& _ 
                " tblOvertime.Rate3SatEnable, tblOvertime.Rate3SatHours, tblOvertime.Rate3SunEnabl"& _ 
                "e, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime.Rate3SunHours, tblID.idxProfile, tblID.IdxID2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON "& _ 
                "tblID.idxCompany = tblCompany.idxCompany INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         t"& _ 
                "blShiftDef ON tblID.idxShift = tblShiftDef.IdxShiftDef INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "   tblProfile ON tblID.idxProfile = tblProfile.idxProfile INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "                tblPayClass ON tblProfile.idxPayClass = tblPayClass.idxPayClass "& _ 
                "INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime ON tblPayClass.idxOvertime = tblOv"& _ 
                "ertime.idxOvertime INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ppID ON tblID.IdxID = ppID.idxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblID"& _ 
                ".idxProfile = @idxProfile) AND (tblID.PayrollEnable = 1)  AND (ppID.idxPayPeriod "& _ 
                "= @PayPeriod)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxProfile", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayPeriod", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        SnapToEnable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IdxID = @idxID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByIdxID(ByVal dataTable As tpDataSet.tblIDCalcDataTable, ByVal idxID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxID,Integer)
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
        Public Overloads Overridable Function GetDataByIdxID(ByVal idxID As Integer) As tpDataSet.tblIDCalcDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxID,Integer)
            Dim dataTable As tpDataSet.tblIDCalcDataTable = New tpDataSet.tblIDCalcDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPayrollEnabledIDs(ByVal dataTable As tpDataSet.tblIDCalcDataTable, ByVal idxProfile As Global.System.Nullable(Of Short), ByVal PayPeriod As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (idxProfile.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxProfile.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(PayPeriod,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByPayrollEnabledIDs(ByVal idxProfile As Global.System.Nullable(Of Short), ByVal PayPeriod As Integer) As tpDataSet.tblIDCalcDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (idxProfile.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxProfile.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(PayPeriod,Integer)
            Dim dataTable As tpDataSet.tblIDCalcDataTable = New tpDataSet.tblIDCalcDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetSnapToEnable(ByVal idxID As Integer) As Global.System.Nullable(Of Boolean)
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(idxID,Integer)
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
                Return New Global.System.Nullable(Of Boolean)()
            Else
                Return New Global.System.Nullable(Of Boolean)(CBool(returnValue))
            End If
        End Function
    End Class
    
End Namespace
