Option Strict Off
Option Explicit On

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
    Public Class tblPayPeriodTableAdapter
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
            tableMapping.DataSetTable = "tblPayPeriod"
            tableMapping.ColumnMappings.Add("idxPayPeriod", "idxPayPeriod")
            tableMapping.ColumnMappings.Add("StartDate", "StartDate")
            tableMapping.ColumnMappings.Add("EndDate", "EndDate")
            tableMapping.ColumnMappings.Add("InBuffer", "InBuffer")
            tableMapping.ColumnMappings.Add("OutBuffer", "OutBuffer")
            tableMapping.ColumnMappings.Add("AMPM", "AMPM")
            tableMapping.ColumnMappings.Add("NeedsToBeCalculated", "NeedsToBeCalculated")
            tableMapping.ColumnMappings.Add("SuppressSalaryInsert", "SuppressSalaryInsert")
            tableMapping.ColumnMappings.Add("AllowMultipleAutoLunch", "AllowMultipleAutoLunch")
            tableMapping.ColumnMappings.Add("TimeBeforeAutoLunch", "TimeBeforeAutoLunch")
            tableMapping.ColumnMappings.Add("EnableFixedPayRateAmount", "EnableFixedPayRateAmount")
            tableMapping.ColumnMappings.Add("idxCompany", "idxCompany")
            tableMapping.ColumnMappings.Add("idxCompany2", "idxCompany2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblPayPeriod] WHERE (([idxPayPeriod] = @Original_idxPayPeriod) AND ("& _ 
                "[StartDate] = @Original_StartDate) AND ([EndDate] = @Original_EndDate) AND ([InB"& _ 
                "uffer] = @Original_InBuffer) AND ([OutBuffer] = @Original_OutBuffer) AND ([AMPM]"& _ 
                " = @Original_AMPM) AND ([NeedsToBeCalculated] = @Original_NeedsToBeCalculated) A"& _ 
                "ND ([SuppressSalaryInsert] = @Original_SuppressSalaryInsert) AND ([AllowMultiple"& _ 
                "AutoLunch] = @Original_AllowMultipleAutoLunch) AND ([TimeBeforeAutoLunch] = @Ori"& _ 
                "ginal_TimeBeforeAutoLunch) AND ([EnableFixedPayRateAmount] = @Original_EnableFix"& _ 
                "edPayRateAmount) AND ([idxCompany] = @Original_idxCompany) AND ([idxCompany2] = "& _ 
                "@Original_idxCompany2))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxPayPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EndDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InBuffer", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InBuffer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutBuffer", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutBuffer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AMPM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AMPM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NeedsToBeCalculated", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NeedsToBeCalculated", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SuppressSalaryInsert", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuppressSalaryInsert", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AllowMultipleAutoLunch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowMultipleAutoLunch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeBeforeAutoLunch", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeBeforeAutoLunch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnableFixedPayRateAmount", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableFixedPayRateAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxCompany", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxCompany2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblPayPeriod] ([idxPayPeriod], [StartDate], [EndDate], [InBuffer], ["& _ 
                "OutBuffer], [AMPM], [NeedsToBeCalculated], [SuppressSalaryInsert], [AllowMultipl"& _ 
                "eAutoLunch], [TimeBeforeAutoLunch], [EnableFixedPayRateAmount], [idxCompany], [i"& _ 
                "dxCompany2]) VALUES (@idxPayPeriod, @StartDate, @EndDate, @InBuffer, @OutBuffer,"& _ 
                " @AMPM, @NeedsToBeCalculated, @SuppressSalaryInsert, @AllowMultipleAutoLunch, @T"& _ 
                "imeBeforeAutoLunch, @EnableFixedPayRateAmount, @idxCompany, @idxCompany2);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT idxPayPeriod, "& _ 
                "StartDate, EndDate, InBuffer, OutBuffer, AMPM, NeedsToBeCalculated, SuppressSala"& _ 
                "ryInsert, AllowMultipleAutoLunch, TimeBeforeAutoLunch, EnableFixedPayRateAmount,"& _ 
                " idxCompany, idxCompany2 FROM tblPayPeriod WHERE (idxPayPeriod = @idxPayPeriod)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxPayPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InBuffer", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InBuffer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutBuffer", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutBuffer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AMPM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AMPM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NeedsToBeCalculated", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NeedsToBeCalculated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SuppressSalaryInsert", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuppressSalaryInsert", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowMultipleAutoLunch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowMultipleAutoLunch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeBeforeAutoLunch", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeBeforeAutoLunch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableFixedPayRateAmount", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableFixedPayRateAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxCompany", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxCompany2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblPayPeriod] SET [idxPayPeriod] = @idxPayPeriod, [StartDate] = @StartDat"& _ 
                "e, [EndDate] = @EndDate, [InBuffer] = @InBuffer, [OutBuffer] = @OutBuffer, [AMPM"& _ 
                "] = @AMPM, [NeedsToBeCalculated] = @NeedsToBeCalculated, [SuppressSalaryInsert] "& _ 
                "= @SuppressSalaryInsert, [AllowMultipleAutoLunch] = @AllowMultipleAutoLunch, [Ti"& _ 
                "meBeforeAutoLunch] = @TimeBeforeAutoLunch, [EnableFixedPayRateAmount] = @EnableF"& _ 
                "ixedPayRateAmount, [idxCompany] = @idxCompany, [idxCompany2] = @idxCompany2 WHER"& _ 
                "E (([idxPayPeriod] = @Original_idxPayPeriod) AND ([StartDate] = @Original_StartD"& _ 
                "ate) AND ([EndDate] = @Original_EndDate) AND ([InBuffer] = @Original_InBuffer) A"& _ 
                "ND ([OutBuffer] = @Original_OutBuffer) AND ([AMPM] = @Original_AMPM) AND ([Needs"& _ 
                "ToBeCalculated] = @Original_NeedsToBeCalculated) AND ([SuppressSalaryInsert] = @"& _ 
                "Original_SuppressSalaryInsert) AND ([AllowMultipleAutoLunch] = @Original_AllowMu"& _ 
                "ltipleAutoLunch) AND ([TimeBeforeAutoLunch] = @Original_TimeBeforeAutoLunch) AND"& _ 
                " ([EnableFixedPayRateAmount] = @Original_EnableFixedPayRateAmount) AND ([idxComp"& _ 
                "any] = @Original_idxCompany) AND ([idxCompany2] = @Original_idxCompany2));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT idxPayPeriod, StartDate, EndDate, InBuffer, OutBuffer, AMPM, NeedsToBeCalcula"& _ 
                "ted, SuppressSalaryInsert, AllowMultipleAutoLunch, TimeBeforeAutoLunch, EnableFi"& _ 
                "xedPayRateAmount, idxCompany, idxCompany2 FROM tblPayPeriod WHERE (idxPayPeriod = "& _ 
                "@idxPayPeriod)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxPayPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InBuffer", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InBuffer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutBuffer", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutBuffer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AMPM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AMPM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NeedsToBeCalculated", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NeedsToBeCalculated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SuppressSalaryInsert", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuppressSalaryInsert", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowMultipleAutoLunch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowMultipleAutoLunch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeBeforeAutoLunch", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeBeforeAutoLunch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnableFixedPayRateAmount", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableFixedPayRateAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxCompany", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxCompany2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxPayPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EndDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InBuffer", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InBuffer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutBuffer", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutBuffer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AMPM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AMPM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NeedsToBeCalculated", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NeedsToBeCalculated", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SuppressSalaryInsert", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuppressSalaryInsert", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AllowMultipleAutoLunch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowMultipleAutoLunch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeBeforeAutoLunch", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeBeforeAutoLunch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnableFixedPayRateAmount", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnableFixedPayRateAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxCompany", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxCompany2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblPayPeriod.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblPayPeriod"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        tblPayPeriod.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblPayPeriod"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE idxPayPeriod = @id"& _ 
                "xPayPeriod"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxPayPeriod", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As tpDataSet.tblPayPeriodDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As tpDataSet.tblPayPeriodDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As tpDataSet.tblPayPeriodDataTable = New tpDataSet.tblPayPeriodDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPayPeriod(ByVal dataTable As tpDataSet.tblPayPeriodDataTable, ByVal idxPayPeriod As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxPayPeriod,Short)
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
        Public Overloads Overridable Function GetDataByPayPeriod(ByVal idxPayPeriod As Short) As tpDataSet.tblPayPeriodDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxPayPeriod,Short)
            Dim dataTable As tpDataSet.tblPayPeriodDataTable = New tpDataSet.tblPayPeriodDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As tpDataSet.tblPayPeriodDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As tpDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblPayPeriod")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_idxPayPeriod As Short,  _
                    ByVal Original_StartDate As Date,  _
                    ByVal Original_EndDate As Date,  _
                    ByVal Original_InBuffer As Short,  _
                    ByVal Original_OutBuffer As Short,  _
                    ByVal Original_AMPM As Boolean,  _
                    ByVal Original_NeedsToBeCalculated As Boolean,  _
                    ByVal Original_SuppressSalaryInsert As Boolean,  _
                    ByVal Original_AllowMultipleAutoLunch As Boolean,  _
                    ByVal Original_TimeBeforeAutoLunch As Short,  _
                    ByVal Original_EnableFixedPayRateAmount As Boolean,  _
                    ByVal Original_idxCompany As Short,  _
                    ByVal Original_idxCompany2 As Short) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_idxPayPeriod,Short)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_StartDate,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_EndDate,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_InBuffer,Short)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_OutBuffer,Short)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AMPM,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_NeedsToBeCalculated,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_SuppressSalaryInsert,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_AllowMultipleAutoLunch,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_TimeBeforeAutoLunch,Short)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_EnableFixedPayRateAmount,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_idxCompany,Short)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_idxCompany2,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal idxPayPeriod As Short,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal InBuffer As Short,  _
                    ByVal OutBuffer As Short,  _
                    ByVal AMPM As Boolean,  _
                    ByVal NeedsToBeCalculated As Boolean,  _
                    ByVal SuppressSalaryInsert As Boolean,  _
                    ByVal AllowMultipleAutoLunch As Boolean,  _
                    ByVal TimeBeforeAutoLunch As Short,  _
                    ByVal EnableFixedPayRateAmount As Boolean,  _
                    ByVal idxCompany As Short,  _
                    ByVal idxCompany2 As Short) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(idxPayPeriod,Short)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(StartDate,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(EndDate,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(InBuffer,Short)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(OutBuffer,Short)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(AMPM,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(NeedsToBeCalculated,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(SuppressSalaryInsert,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(AllowMultipleAutoLunch,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(TimeBeforeAutoLunch,Short)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(EnableFixedPayRateAmount,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(idxCompany,Short)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(idxCompany2,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal idxPayPeriod As Short,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal InBuffer As Short,  _
                    ByVal OutBuffer As Short,  _
                    ByVal AMPM As Boolean,  _
                    ByVal NeedsToBeCalculated As Boolean,  _
                    ByVal SuppressSalaryInsert As Boolean,  _
                    ByVal AllowMultipleAutoLunch As Boolean,  _
                    ByVal TimeBeforeAutoLunch As Short,  _
                    ByVal EnableFixedPayRateAmount As Boolean,  _
                    ByVal idxCompany As Short,  _
                    ByVal idxCompany2 As Short,  _
                    ByVal Original_idxPayPeriod As Short,  _
                    ByVal Original_StartDate As Date,  _
                    ByVal Original_EndDate As Date,  _
                    ByVal Original_InBuffer As Short,  _
                    ByVal Original_OutBuffer As Short,  _
                    ByVal Original_AMPM As Boolean,  _
                    ByVal Original_NeedsToBeCalculated As Boolean,  _
                    ByVal Original_SuppressSalaryInsert As Boolean,  _
                    ByVal Original_AllowMultipleAutoLunch As Boolean,  _
                    ByVal Original_TimeBeforeAutoLunch As Short,  _
                    ByVal Original_EnableFixedPayRateAmount As Boolean,  _
                    ByVal Original_idxCompany As Short,  _
                    ByVal Original_idxCompany2 As Short) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idxPayPeriod,Short)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(StartDate,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(EndDate,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(InBuffer,Short)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(OutBuffer,Short)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AMPM,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(NeedsToBeCalculated,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SuppressSalaryInsert,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AllowMultipleAutoLunch,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TimeBeforeAutoLunch,Short)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(EnableFixedPayRateAmount,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(idxCompany,Short)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(idxCompany2,Short)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_idxPayPeriod,Short)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_StartDate,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_EndDate,Date)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_InBuffer,Short)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_OutBuffer,Short)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_AMPM,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_NeedsToBeCalculated,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_SuppressSalaryInsert,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_AllowMultipleAutoLunch,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_TimeBeforeAutoLunch,Short)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_EnableFixedPayRateAmount,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_idxCompany,Short)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_idxCompany2,Short)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal InBuffer As Short,  _
                    ByVal OutBuffer As Short,  _
                    ByVal AMPM As Boolean,  _
                    ByVal NeedsToBeCalculated As Boolean,  _
                    ByVal SuppressSalaryInsert As Boolean,  _
                    ByVal AllowMultipleAutoLunch As Boolean,  _
                    ByVal TimeBeforeAutoLunch As Short,  _
                    ByVal EnableFixedPayRateAmount As Boolean,  _
                    ByVal idxCompany As Short,  _
                    ByVal idxCompany2 As Short,  _
                    ByVal Original_idxPayPeriod As Short,  _
                    ByVal Original_StartDate As Date,  _
                    ByVal Original_EndDate As Date,  _
                    ByVal Original_InBuffer As Short,  _
                    ByVal Original_OutBuffer As Short,  _
                    ByVal Original_AMPM As Boolean,  _
                    ByVal Original_NeedsToBeCalculated As Boolean,  _
                    ByVal Original_SuppressSalaryInsert As Boolean,  _
                    ByVal Original_AllowMultipleAutoLunch As Boolean,  _
                    ByVal Original_TimeBeforeAutoLunch As Short,  _
                    ByVal Original_EnableFixedPayRateAmount As Boolean,  _
                    ByVal Original_idxCompany As Short,  _
                    ByVal Original_idxCompany2 As Short) As Integer
            Return Me.Update(Original_idxPayPeriod, StartDate, EndDate, InBuffer, OutBuffer, AMPM, NeedsToBeCalculated, SuppressSalaryInsert, AllowMultipleAutoLunch, TimeBeforeAutoLunch, EnableFixedPayRateAmount, idxCompany, idxCompany2, Original_idxPayPeriod, Original_StartDate, Original_EndDate, Original_InBuffer, Original_OutBuffer, Original_AMPM, Original_NeedsToBeCalculated, Original_SuppressSalaryInsert, Original_AllowMultipleAutoLunch, Original_TimeBeforeAutoLunch, Original_EnableFixedPayRateAmount, Original_idxCompany, Original_idxCompany2)
        End Function
    End Class
    
End Namespace
