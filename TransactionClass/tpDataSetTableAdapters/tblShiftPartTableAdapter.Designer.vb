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
    Public Class tblShiftPartTableAdapter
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
            tableMapping.DataSetTable = "tblShiftPart"
            tableMapping.ColumnMappings.Add("idxShiftPart", "idxShiftPart")
            tableMapping.ColumnMappings.Add("InTime", "InTime")
            tableMapping.ColumnMappings.Add("OutTime", "OutTime")
            tableMapping.ColumnMappings.Add("InSnapToBeforeTime", "InSnapToBeforeTime")
            tableMapping.ColumnMappings.Add("InSnapToAfterTime", "InSnapToAfterTime")
            tableMapping.ColumnMappings.Add("OutSnapToBeforeTime", "OutSnapToBeforeTime")
            tableMapping.ColumnMappings.Add("OutSnapToAfterTime", "OutSnapToAfterTime")
            tableMapping.ColumnMappings.Add("InEarlyTime", "InEarlyTime")
            tableMapping.ColumnMappings.Add("InLateTime", "InLateTime")
            tableMapping.ColumnMappings.Add("OutEarlyTime", "OutEarlyTime")
            tableMapping.ColumnMappings.Add("OutLateTime", "OutLateTime")
            tableMapping.ColumnMappings.Add("idxShiftPart2", "idxShiftPart2")
            tableMapping.ColumnMappings.Add("idxShiftDef", "idxShiftDef")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblShiftPart] WHERE (([idxShiftPart] = @Original_idxShiftPart) AND ("& _ 
                "[InTime] = @Original_InTime) AND ([OutTime] = @Original_OutTime) AND ([InSnapToB"& _ 
                "eforeTime] = @Original_InSnapToBeforeTime) AND ([InSnapToAfterTime] = @Original_I"& _ 
                "nSnapToAfterTime) AND ([OutSnapToBeforeTime] = @Original_OutSnapToBeforeTime) AN"& _ 
                "D ([OutSnapToAfterTime] = @Original_OutSnapToAfterTime) AND ([InEarlyTime] = @Or"& _ 
                "iginal_InEarlyTime) AND ([InLateTime] = @Original_InLateTime) AND ([OutEarlyTime"& _ 
                "] = @Original_OutEarlyTime) AND ([OutLateTime] = @Original_OutLateTime) AND ([id"& _ 
                "xShiftPart2] = @Original_idxShiftPart2) AND ([idxShiftDef] = @Original_idxShiftD"& _ 
                "ef))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxShiftPart", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftPart", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InSnapToBeforeTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InSnapToBeforeTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InSnapToAfterTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InSnapToAfterTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutSnapToBeforeTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutSnapToBeforeTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutSnapToAfterTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutSnapToAfterTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InEarlyTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InEarlyTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InLateTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InLateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutEarlyTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutEarlyTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutLateTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutLateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxShiftPart2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftPart2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxShiftDef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftDef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblShiftPart] ([InTime], [OutTime], [InSnapToBeforeTime], [InSnapToA"& _ 
                "fterTime], [OutSnapToBeforeTime], [OutSnapToAfterTime], [InEarlyTime], [InLateTi"& _ 
                "me], [OutEarlyTime], [OutLateTime], [idxShiftPart2], [idxShiftDef]) VALUES (@InT"& _ 
                "ime, @OutTime, @InSnapToBeforeTime, @InSnapToAfterTime, @OutSnapToBeforeTime, @O"& _ 
                "utSnapToAfterTime, @InEarlyTime, @InLateTime, @OutEarlyTime, @OutLateTime, @idxS"& _ 
                "hiftPart2, @idxShiftDef);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT idxS"& _ 
                "hiftPart, InTime, OutTime, InSnapToBeforeTime, InSnapToAfterTime, OutSnapToBefor"& _ 
                "eTime, OutSnapToAfterTime, InEarlyTime, InLateTime, OutEarlyTime, OutLateTime, i"& _ 
                "dxShiftPart2, idxShiftDef FROM tblShiftPart WHERE (idxShiftPart = SCOPE_IDENTITY"& _ 
                "())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InSnapToBeforeTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InSnapToBeforeTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InSnapToAfterTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InSnapToAfterTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutSnapToBeforeTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutSnapToBeforeTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutSnapToAfterTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutSnapToAfterTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InEarlyTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InEarlyTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InLateTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InLateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutEarlyTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutEarlyTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutLateTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutLateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShiftPart2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftPart2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShiftDef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftDef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblShiftPart] SET [InTime] = @InTime, [OutTime] = @OutTime, [InSnapToBefo"& _ 
                "reTime] = @InSnapToBeforeTime, [InSnapToAfterTime] = @InSnapToAfterTime, [OutSna"& _ 
                "pToBeforeTime] = @OutSnapToBeforeTime, [OutSnapToAfterTime] = @OutSnapToAfterTim"& _ 
                "e, [InEarlyTime] = @InEarlyTime, [InLateTime] = @InLateTime, [OutEarlyTime] = @O"& _ 
                "utEarlyTime, [OutLateTime] = @OutLateTime, [idxShiftPart2] = @idxShiftPart2, [id"& _ 
                "xShiftDef] = @idxShiftDef WHERE (([idxShiftPart] = @Original_idxShiftPart) AND (["& _ 
                "InTime] = @Original_InTime) AND ([OutTime] = @Original_OutTime) AND ([InSnapToBe"& _ 
                "foreTime] = @Original_InSnapToBeforeTime) AND ([InSnapToAfterTime] = @Original_I"& _ 
                "nSnapToAfterTime) AND ([OutSnapToBeforeTime] = @Original_OutSnapToBeforeTime) AN"& _ 
                "D ([OutSnapToAfterTime] = @Original_OutSnapToAfterTime) AND ([InEarlyTime] = @Or"& _ 
                "iginal_InEarlyTime) AND ([InLateTime] = @Original_InLateTime) AND ([OutEarlyTime"& _ 
                "] = @Original_OutEarlyTime) AND ([OutLateTime] = @Original_OutLateTime) AND ([id"& _ 
                "xShiftPart2] = @Original_idxShiftPart2) AND ([idxShiftDef] = @Original_idxShiftD"& _ 
                "ef));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT idxShiftPart, InTime, OutTime, InSnapToBeforeTim"& _ 
                "e, InSnapToAfterTime, OutSnapToBeforeTime, OutSnapToAfterTime, InEarlyTime, InLa"& _ 
                "teTime, OutEarlyTime, OutLateTime, idxShiftPart2, idxShiftDef FROM tblShiftPart "& _ 
                "WHERE (idxShiftPart = @idxShiftPart)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InSnapToBeforeTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InSnapToBeforeTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InSnapToAfterTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InSnapToAfterTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutSnapToBeforeTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutSnapToBeforeTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutSnapToAfterTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutSnapToAfterTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InEarlyTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InEarlyTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InLateTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InLateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutEarlyTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutEarlyTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutLateTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutLateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShiftPart2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftPart2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShiftDef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftDef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxShiftPart", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftPart", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InSnapToBeforeTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InSnapToBeforeTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InSnapToAfterTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InSnapToAfterTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutSnapToBeforeTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutSnapToBeforeTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutSnapToAfterTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutSnapToAfterTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InEarlyTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InEarlyTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InLateTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InLateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutEarlyTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutEarlyTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutLateTime", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutLateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxShiftPart2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftPart2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxShiftDef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftDef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShiftPart", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftPart", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        idxShiftPart, InTime, OutTime, InSnapToBeforeTime, InSnapToAfterT"& _ 
                "ime, OutSnapToBeforeTime, OutSnapToAfterTime, InEarlyTime, InLateTime, OutEarlyT"& _ 
                "ime, OutLateTime, idxShiftPart2, idxShiftDef"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblShiftPa"& _ 
                "rt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (idxShiftDef = @idxShiftDef)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShiftDef", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftDef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT InEarlyTime, InLateTime, InSnapToAfterTime, InSnapToBeforeTime, InTime, O"& _ 
                "utEarlyTime, OutLateTime, OutSnapToAfterTime, OutSnapToBeforeTime, OutTime, idxS"& _ 
                "hiftDef, idxShiftPart, idxShiftPart2 FROM tblShiftPart WHERE (idxShiftDef = @idxS"& _ 
                "hiftDef) AND (DATEPART(dw, InTime) = @DOW)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShiftDef", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftDef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOW", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT InEarlyTime, InLateTime, InSnapToAfterTime, InSnapToBeforeTime, InTime, O"& _ 
                "utEarlyTime, OutLateTime, OutSnapToAfterTime, OutSnapToBeforeTime, OutTime, idxS"& _ 
                "hiftDef, idxShiftPart, idxShiftPart2 FROM tblShiftPart WHERE (idxShiftDef = @idxS"& _ 
                "hiftDef) AND (DATEPART(dw, OutTime) = @DOW)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShiftDef", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShiftDef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOW", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As tpDataSet.tblShiftPartDataTable, ByVal idxShiftDef As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxShiftDef,Integer)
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
        Public Overloads Overridable Function GetData(ByVal idxShiftDef As Integer) As tpDataSet.tblShiftPartDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxShiftDef,Integer)
            Dim dataTable As tpDataSet.tblShiftPartDataTable = New tpDataSet.tblShiftPartDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInTimeDOW(ByVal dataTable As tpDataSet.tblShiftPartDataTable, ByVal idxShiftDef As Integer, ByVal DOW As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxShiftDef,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DOW,Decimal)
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
        Public Overloads Overridable Function GetDataByInTimeDOW(ByVal idxShiftDef As Integer, ByVal DOW As Decimal) As tpDataSet.tblShiftPartDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxShiftDef,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DOW,Decimal)
            Dim dataTable As tpDataSet.tblShiftPartDataTable = New tpDataSet.tblShiftPartDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOutTimeDOW(ByVal dataTable As tpDataSet.tblShiftPartDataTable, ByVal idxShiftDef As Integer, ByVal DOW As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxShiftDef,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DOW,Decimal)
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
        Public Overloads Overridable Function GetDataByOutTimeDOW(ByVal idxShiftDef As Integer, ByVal DOW As Decimal) As tpDataSet.tblShiftPartDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxShiftDef,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DOW,Decimal)
            Dim dataTable As tpDataSet.tblShiftPartDataTable = New tpDataSet.tblShiftPartDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As tpDataSet.tblShiftPartDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As tpDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblShiftPart")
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
        Public Overloads Overridable Function Delete(ByVal Original_idxShiftPart As Integer, ByVal Original_InTime As Date, ByVal Original_OutTime As Date, ByVal Original_InSnapToBeforeTime As Short, ByVal Original_InSnapToAfterTime As Short, ByVal Original_OutSnapToBeforeTime As Short, ByVal Original_OutSnapToAfterTime As Short, ByVal Original_InEarlyTime As Short, ByVal Original_InLateTime As Short, ByVal Original_OutEarlyTime As Short, ByVal Original_OutLateTime As Short, ByVal Original_idxShiftPart2 As Integer, ByVal Original_idxShiftDef As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_idxShiftPart,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_InTime,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_OutTime,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_InSnapToBeforeTime,Short)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_InSnapToAfterTime,Short)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_OutSnapToBeforeTime,Short)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_OutSnapToAfterTime,Short)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_InEarlyTime,Short)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_InLateTime,Short)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_OutEarlyTime,Short)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_OutLateTime,Short)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_idxShiftPart2,Integer)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_idxShiftDef,Integer)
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
        Public Overloads Overridable Function Insert(ByVal InTime As Date, ByVal OutTime As Date, ByVal InSnapToBeforeTime As Short, ByVal InSnapToAfterTime As Short, ByVal OutSnapToBeforeTime As Short, ByVal OutSnapToAfterTime As Short, ByVal InEarlyTime As Short, ByVal InLateTime As Short, ByVal OutEarlyTime As Short, ByVal OutLateTime As Short, ByVal idxShiftPart2 As Integer, ByVal idxShiftDef As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(InTime,Date)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(OutTime,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(InSnapToBeforeTime,Short)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(InSnapToAfterTime,Short)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(OutSnapToBeforeTime,Short)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(OutSnapToAfterTime,Short)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(InEarlyTime,Short)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(InLateTime,Short)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(OutEarlyTime,Short)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(OutLateTime,Short)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(idxShiftPart2,Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(idxShiftDef,Integer)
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
                    ByVal InTime As Date,  _
                    ByVal OutTime As Date,  _
                    ByVal InSnapToBeforeTime As Short,  _
                    ByVal InSnapToAfterTime As Short,  _
                    ByVal OutSnapToBeforeTime As Short,  _
                    ByVal OutSnapToAfterTime As Short,  _
                    ByVal InEarlyTime As Short,  _
                    ByVal InLateTime As Short,  _
                    ByVal OutEarlyTime As Short,  _
                    ByVal OutLateTime As Short,  _
                    ByVal idxShiftPart2 As Integer,  _
                    ByVal idxShiftDef As Integer,  _
                    ByVal Original_idxShiftPart As Integer,  _
                    ByVal Original_InTime As Date,  _
                    ByVal Original_OutTime As Date,  _
                    ByVal Original_InSnapToBeforeTime As Short,  _
                    ByVal Original_InSnapToAfterTime As Short,  _
                    ByVal Original_OutSnapToBeforeTime As Short,  _
                    ByVal Original_OutSnapToAfterTime As Short,  _
                    ByVal Original_InEarlyTime As Short,  _
                    ByVal Original_InLateTime As Short,  _
                    ByVal Original_OutEarlyTime As Short,  _
                    ByVal Original_OutLateTime As Short,  _
                    ByVal Original_idxShiftPart2 As Integer,  _
                    ByVal Original_idxShiftDef As Integer,  _
                    ByVal idxShiftPart As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(InTime,Date)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(OutTime,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(InSnapToBeforeTime,Short)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(InSnapToAfterTime,Short)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(OutSnapToBeforeTime,Short)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(OutSnapToAfterTime,Short)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(InEarlyTime,Short)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(InLateTime,Short)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(OutEarlyTime,Short)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(OutLateTime,Short)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(idxShiftPart2,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(idxShiftDef,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_idxShiftPart,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_InTime,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_OutTime,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_InSnapToBeforeTime,Short)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_InSnapToAfterTime,Short)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_OutSnapToBeforeTime,Short)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_OutSnapToAfterTime,Short)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_InEarlyTime,Short)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_InLateTime,Short)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_OutEarlyTime,Short)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_OutLateTime,Short)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_idxShiftPart2,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_idxShiftDef,Integer)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(idxShiftPart,Integer)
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
                    ByVal InTime As Date,  _
                    ByVal OutTime As Date,  _
                    ByVal InSnapToBeforeTime As Short,  _
                    ByVal InSnapToAfterTime As Short,  _
                    ByVal OutSnapToBeforeTime As Short,  _
                    ByVal OutSnapToAfterTime As Short,  _
                    ByVal InEarlyTime As Short,  _
                    ByVal InLateTime As Short,  _
                    ByVal OutEarlyTime As Short,  _
                    ByVal OutLateTime As Short,  _
                    ByVal idxShiftPart2 As Integer,  _
                    ByVal idxShiftDef As Integer,  _
                    ByVal Original_idxShiftPart As Integer,  _
                    ByVal Original_InTime As Date,  _
                    ByVal Original_OutTime As Date,  _
                    ByVal Original_InSnapToBeforeTime As Short,  _
                    ByVal Original_InSnapToAfterTime As Short,  _
                    ByVal Original_OutSnapToBeforeTime As Short,  _
                    ByVal Original_OutSnapToAfterTime As Short,  _
                    ByVal Original_InEarlyTime As Short,  _
                    ByVal Original_InLateTime As Short,  _
                    ByVal Original_OutEarlyTime As Short,  _
                    ByVal Original_OutLateTime As Short,  _
                    ByVal Original_idxShiftPart2 As Integer,  _
                    ByVal Original_idxShiftDef As Integer) As Integer
            Return Me.Update(InTime, OutTime, InSnapToBeforeTime, InSnapToAfterTime, OutSnapToBeforeTime, OutSnapToAfterTime, InEarlyTime, InLateTime, OutEarlyTime, OutLateTime, idxShiftPart2, idxShiftDef, Original_idxShiftPart, Original_InTime, Original_OutTime, Original_InSnapToBeforeTime, Original_InSnapToAfterTime, Original_OutSnapToBeforeTime, Original_OutSnapToAfterTime, Original_InEarlyTime, Original_InLateTime, Original_OutEarlyTime, Original_OutLateTime, Original_idxShiftPart2, Original_idxShiftDef, Original_idxShiftPart)
        End Function
    End Class
    
End Namespace
