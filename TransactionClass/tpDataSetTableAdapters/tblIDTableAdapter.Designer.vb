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
    Public Class tblIDTableAdapter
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
            tableMapping.DataSetTable = "tblID"
            tableMapping.ColumnMappings.Add("IdxID", "IdxID")
            tableMapping.ColumnMappings.Add("IdxID2", "IdxID2")
            tableMapping.ColumnMappings.Add("PrimaryProID", "PrimaryProID")
            tableMapping.ColumnMappings.Add("PrimaryJobID", "PrimaryJobID")
            tableMapping.ColumnMappings.Add("idxProfile", "idxProfile")
            tableMapping.ColumnMappings.Add("idxJob", "idxJob")
            tableMapping.ColumnMappings.Add("UserID", "UserID")
            tableMapping.ColumnMappings.Add("IDName", "IDName")
            tableMapping.ColumnMappings.Add("iButton", "iButton")
            tableMapping.ColumnMappings.Add("iButtonFamily", "iButtonFamily")
            tableMapping.ColumnMappings.Add("iButtonCS", "iButtonCS")
            tableMapping.ColumnMappings.Add("iButtonColor", "iButtonColor")
            tableMapping.ColumnMappings.Add("PayrollEnable", "PayrollEnable")
            tableMapping.ColumnMappings.Add("IDEnable", "IDEnable")
            tableMapping.ColumnMappings.Add("PIN", "PIN")
            tableMapping.ColumnMappings.Add("PINEnable", "PINEnable")
            tableMapping.ColumnMappings.Add("AutoLunch", "AutoLunch")
            tableMapping.ColumnMappings.Add("AutoLunchTime", "AutoLunchTime")
            tableMapping.ColumnMappings.Add("SnapToEnable", "SnapToEnable")
            tableMapping.ColumnMappings.Add("OnTimeEnable", "OnTimeEnable")
            tableMapping.ColumnMappings.Add("AltID", "AltID")
            tableMapping.ColumnMappings.Add("Payrate", "Payrate")
            tableMapping.ColumnMappings.Add("idxCompany", "idxCompany")
            tableMapping.ColumnMappings.Add("idxShift", "idxShift")
            tableMapping.ColumnMappings.Add("idxDepartment", "idxDepartment")
            tableMapping.ColumnMappings.Add("idxLocation", "idxLocation")
            tableMapping.ColumnMappings.Add("Active", "Active")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblID] WHERE (([IdxID] = @Original_IdxID) AND ([IdxID2] = @Original_"& _ 
                "IdxID2) AND ([PrimaryProID] = @Original_PrimaryProID) AND ([PrimaryJobID] = @Ori"& _ 
                "ginal_PrimaryJobID) AND ((@IsNull_idxProfile = 1 AND [idxProfile] IS NULL) OR (["& _ 
                "idxProfile] = @Original_idxProfile)) AND ((@IsNull_idxJob = 1 AND [idxJob] IS NUL"& _ 
                "L) OR ([idxJob] = @Original_idxJob)) AND ([UserID] = @Original_UserID) AND ([IDNa"& _ 
                "me] = @Original_IDName) AND ([iButton] = @Original_iButton) AND ([iButtonFamily]"& _ 
                " = @Original_iButtonFamily) AND ([iButtonCS] = @Original_iButtonCS) AND ([iButton"& _ 
                "Color] = @Original_iButtonColor) AND ([PayrollEnable] = @Original_PayrollEnable)"& _ 
                " AND ([IDEnable] = @Original_IDEnable) AND ([PIN] = @Original_PIN) AND ([PINEnab"& _ 
                "le] = @Original_PINEnable) AND ([AutoLunch] = @Original_AutoLunch) AND ([AutoLunc"& _ 
                "hTime] = @Original_AutoLunchTime) AND ([SnapToEnable] = @Original_SnapToEnable) "& _ 
                "AND ([OnTimeEnable] = @Original_OnTimeEnable) AND ((@IsNull_AltID = 1 AND [AltID]"& _ 
                " IS NULL) OR ([AltID] = @Original_AltID)) AND ([Payrate] = @Original_Payrate) AN"& _ 
                "D ([idxCompany] = @Original_idxCompany) AND ([idxShift] = @Original_idxShift) AN"& _ 
                "D ([idxDepartment] = @Original_idxDepartment) AND ([idxLocation] = @Original_idx"& _ 
                "Location) AND ([Active] = @Original_Active))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdxID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdxID2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrimaryProID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrimaryProID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrimaryJobID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrimaryJobID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_idxProfile", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxProfile", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxProfile", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxProfile", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_idxJob", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxJob", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxJob", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxJob", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iButton", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButton", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iButtonFamily", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonFamily", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iButtonCS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonCS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iButtonColor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonColor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayrollEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayrollEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PIN", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PINEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PINEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AutoLunch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoLunch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AutoLunchTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoLunchTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SnapToEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SnapToEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OnTimeEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnTimeEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AltID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AltID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Payrate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payrate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxCompany", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxShift", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShift", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxDepartment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxDepartment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxLocation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Active", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblID] ([IdxID2], [PrimaryProID], [PrimaryJobID], [idxProfile], [idx"& _ 
                "Job], [UserID], [IDName], [iButton], [iButtonFamily], [iButtonCS], [iButtonColor"& _ 
                "], [PayrollEnable], [IDEnable], [PIN], [PINEnable], [AutoLunch], [AutoLunchTime]"& _ 
                ", [SnapToEnable], [OnTimeEnable], [AltID], [Payrate], [idxCompany], [idxShift], "& _ 
                "[idxDepartment], [idxLocation], [Active]) VALUES (@IdxID2, @PrimaryProID, @Prima"& _ 
                "ryJobID, @idxProfile, @idxJob, @UserID, @IDName, @iButton, @iButtonFamily, @iBut"& _ 
                "tonCS, @iButtonColor, @PayrollEnable, @IDEnable, @PIN, @PINEnable, @AutoLunch, @"& _ 
                "AutoLunchTime, @SnapToEnable, @OnTimeEnable, @AltID, @Payrate, @idxCompany, @idx"& _ 
                "Shift, @idxDepartment, @idxLocation, @Active);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT IdxID, IdxID2, PrimaryProID, Pr"& _ 
                "imaryJobID, idxProfile, idxJob, UserID, IDName, iButton, iButtonFamily, iButtonC"& _ 
                "S, iButtonColor, PayrollEnable, IDEnable, PIN, PINEnable, AutoLunch, AutoLunchTi"& _ 
                "me, SnapToEnable, OnTimeEnable, AltID, Payrate, idxCompany, idxShift, idxDepartme"& _ 
                "nt, idxLocation, Active FROM tblID WHERE (IdxID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdxID2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrimaryProID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrimaryProID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrimaryJobID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrimaryJobID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxProfile", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxJob", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxJob", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButton", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButton", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButtonFamily", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonFamily", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButtonCS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonCS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButtonColor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonColor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayrollEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayrollEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PIN", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PINEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PINEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutoLunch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoLunch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutoLunchTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoLunchTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SnapToEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SnapToEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnTimeEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnTimeEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payrate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payrate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxCompany", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShift", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShift", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxDepartment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxLocation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Active", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblID] SET [IdxID2] = @IdxID2, [PrimaryProID] = @PrimaryProID, [PrimaryJo"& _ 
                "bID] = @PrimaryJobID, [idxProfile] = @idxProfile, [idxJob] = @idxJob, [UserID] ="& _ 
                " @UserID, [IDName] = @IDName, [iButton] = @iButton, [iButtonFamily] = @iButtonFa"& _ 
                "mily, [iButtonCS] = @iButtonCS, [iButtonColor] = @iButtonColor, [PayrollEnable] "& _ 
                "= @PayrollEnable, [IDEnable] = @IDEnable, [PIN] = @PIN, [PINEnable] = @PINEnable"& _ 
                ", [AutoLunch] = @AutoLunch, [AutoLunchTime] = @AutoLunchTime, [SnapToEnable] = @S"& _ 
                "napToEnable, [OnTimeEnable] = @OnTimeEnable, [AltID] = @AltID, [Payrate] = @Payr"& _ 
                "ate, [idxCompany] = @idxCompany, [idxShift] = @idxShift, [idxDepartment] = @idxD"& _ 
                "epartment, [idxLocation] = @idxLocation, [Active] = @Active WHERE (([IdxID] = @Or"& _ 
                "iginal_IdxID) AND ([IdxID2] = @Original_IdxID2) AND ([PrimaryProID] = @Original_P"& _ 
                "rimaryProID) AND ([PrimaryJobID] = @Original_PrimaryJobID) AND ((@IsNull_idxProfi"& _ 
                "le = 1 AND [idxProfile] IS NULL) OR ([idxProfile] = @Original_idxProfile)) AND (("& _ 
                "@IsNull_idxJob = 1 AND [idxJob] IS NULL) OR ([idxJob] = @Original_idxJob)) AND (["& _ 
                "UserID] = @Original_UserID) AND ([IDName] = @Original_IDName) AND ([iButton] = @"& _ 
                "Original_iButton) AND ([iButtonFamily] = @Original_iButtonFamily) AND ([iButtonC"& _ 
                "S] = @Original_iButtonCS) AND ([iButtonColor] = @Original_iButtonColor) AND ([Pa"& _ 
                "yrollEnable] = @Original_PayrollEnable) AND ([IDEnable] = @Original_IDEnable) AN"& _ 
                "D ([PIN] = @Original_PIN) AND ([PINEnable] = @Original_PINEnable) AND ([AutoLunc"& _ 
                "h] = @Original_AutoLunch) AND ([AutoLunchTime] = @Original_AutoLunchTime) AND (["& _ 
                "SnapToEnable] = @Original_SnapToEnable) AND ([OnTimeEnable] = @Original_OnTimeEn"& _ 
                "able) AND ((@IsNull_AltID = 1 AND [AltID] IS NULL) OR ([AltID] = @Original_AltID"& _ 
                ")) AND ([Payrate] = @Original_Payrate) AND ([idxCompany] = @Original_idxCompany)"& _ 
                " AND ([idxShift] = @Original_idxShift) AND ([idxDepartment] = @Original_idxDepar"& _ 
                "tment) AND ([idxLocation] = @Original_idxLocation) AND ([Active] = @Original_Act"& _ 
                "ive));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT IdxID, IdxID2, PrimaryProID, PrimaryJobID, idxProfile, idxJob, User"& _ 
                "ID, IDName, iButton, iButtonFamily, iButtonCS, iButtonColor, PayrollEnable, IDEna"& _ 
                "ble, PIN, PINEnable, AutoLunch, AutoLunchTime, SnapToEnable, OnTimeEnable, AltID"& _ 
                ", Payrate, idxCompany, idxShift, idxDepartment, idxLocation, Active FROM tblID W"& _ 
                "HERE (IdxID = @IdxID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdxID2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrimaryProID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrimaryProID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrimaryJobID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrimaryJobID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxProfile", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxJob", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxJob", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButton", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButton", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButtonFamily", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonFamily", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButtonCS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonCS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButtonColor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonColor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayrollEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayrollEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PIN", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PINEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PINEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutoLunch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoLunch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutoLunchTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoLunchTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SnapToEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SnapToEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnTimeEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnTimeEnable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payrate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payrate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxCompany", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxShift", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShift", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxDepartment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxLocation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Active", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdxID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdxID2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrimaryProID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrimaryProID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrimaryJobID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrimaryJobID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_idxProfile", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxProfile", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxProfile", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxProfile", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_idxJob", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxJob", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxJob", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxJob", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iButton", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButton", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iButtonFamily", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonFamily", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iButtonCS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonCS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_iButtonColor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonColor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayrollEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayrollEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PIN", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PIN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PINEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PINEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AutoLunch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoLunch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AutoLunchTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutoLunchTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SnapToEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SnapToEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OnTimeEnable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnTimeEnable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AltID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AltID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AltID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Payrate", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payrate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxCompany", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxCompany", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxShift", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxShift", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxDepartment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxDepartment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idxLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idxLocation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Active", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdxID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        tblID.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        tblID.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (i"& _ 
                "dxID = @idxID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT SnapToEnable FROM tblID WHERE (idxID = @idxID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As tpDataSet.tblIDDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As tpDataSet.tblIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As tpDataSet.tblIDDataTable = New tpDataSet.tblIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByIdxID(ByVal idxID As Integer) As tpDataSet.tblIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxID,Integer)
            Dim dataTable As tpDataSet.tblIDDataTable = New tpDataSet.tblIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As tpDataSet.tblIDDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As tpDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblID")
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
        Public Overloads Overridable Function Delete(ByVal Original_IdxID As Integer, ByVal Original_IdxID2 As Integer, ByVal Original_PrimaryProID As Boolean, ByVal Original_PrimaryJobID As Boolean, ByVal Original_idxProfile As Global.System.Nullable(Of Short), ByVal Original_idxJob As Global.System.Nullable(Of Integer), ByVal Original_UserID As Integer, ByVal Original_IDName As String, ByVal Original_iButton As String, ByVal Original_iButtonFamily As String, ByVal Original_iButtonCS As String, ByVal Original_iButtonColor As String, ByVal Original_PayrollEnable As Boolean, ByVal Original_IDEnable As Boolean, ByVal Original_PIN As Integer, ByVal Original_PINEnable As Boolean, ByVal Original_AutoLunch As Boolean, ByVal Original_AutoLunchTime As Integer, ByVal Original_SnapToEnable As Boolean, ByVal Original_OnTimeEnable As Boolean, ByVal Original_AltID As String, ByVal Original_Payrate As Decimal, ByVal Original_idxCompany As Integer, ByVal Original_idxShift As Integer, ByVal Original_idxDepartment As Integer, ByVal Original_idxLocation As Integer, ByVal Original_Active As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IdxID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_IdxID2,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_PrimaryProID,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PrimaryJobID,Boolean)
            If (Original_idxProfile.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_idxProfile.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_idxJob.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_idxJob.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_UserID,Integer)
            If (Original_IDName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IDName")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_IDName,String)
            End If
            If (Original_iButton Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iButton")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_iButton,String)
            End If
            If (Original_iButtonFamily Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iButtonFamily")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_iButtonFamily,String)
            End If
            If (Original_iButtonCS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iButtonCS")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_iButtonCS,String)
            End If
            If (Original_iButtonColor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iButtonColor")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_iButtonColor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_PayrollEnable,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_IDEnable,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_PIN,Integer)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_PINEnable,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_AutoLunch,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_AutoLunchTime,Integer)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_SnapToEnable,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_OnTimeEnable,Boolean)
            If (Original_AltID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_AltID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Payrate,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_idxCompany,Integer)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_idxShift,Integer)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_idxDepartment,Integer)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_idxLocation,Integer)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Active,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal IdxID2 As Integer, ByVal PrimaryProID As Boolean, ByVal PrimaryJobID As Boolean, ByVal idxProfile As Global.System.Nullable(Of Short), ByVal idxJob As Global.System.Nullable(Of Integer), ByVal UserID As Integer, ByVal IDName As String, ByVal iButton As String, ByVal iButtonFamily As String, ByVal iButtonCS As String, ByVal iButtonColor As String, ByVal PayrollEnable As Boolean, ByVal IDEnable As Boolean, ByVal PIN As Integer, ByVal PINEnable As Boolean, ByVal AutoLunch As Boolean, ByVal AutoLunchTime As Integer, ByVal SnapToEnable As Boolean, ByVal OnTimeEnable As Boolean, ByVal AltID As String, ByVal Payrate As Decimal, ByVal idxCompany As Integer, ByVal idxShift As Integer, ByVal idxDepartment As Integer, ByVal idxLocation As Integer, ByVal Active As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(IdxID2,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(PrimaryProID,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(PrimaryJobID,Boolean)
            If (idxProfile.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(idxProfile.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (idxJob.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(idxJob.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(UserID,Integer)
            If (IDName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IDName")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IDName,String)
            End If
            If (iButton Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButton")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(iButton,String)
            End If
            If (iButtonFamily Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonFamily")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(iButtonFamily,String)
            End If
            If (iButtonCS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonCS")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(iButtonCS,String)
            End If
            If (iButtonColor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonColor")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(iButtonColor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PayrollEnable,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(IDEnable,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(PIN,Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(PINEnable,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(AutoLunch,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(AutoLunchTime,Integer)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(SnapToEnable,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(OnTimeEnable,Boolean)
            If (AltID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AltID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Payrate,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(idxCompany,Integer)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(idxShift,Integer)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(idxDepartment,Integer)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(idxLocation,Integer)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Active,Boolean)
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
        Public Overloads Overridable Function Update(ByVal IdxID2 As Integer, ByVal PrimaryProID As Boolean, ByVal PrimaryJobID As Boolean, ByVal idxProfile As Global.System.Nullable(Of Short), ByVal idxJob As Global.System.Nullable(Of Integer), ByVal UserID As Integer, ByVal IDName As String, ByVal iButton As String, ByVal iButtonFamily As String, ByVal iButtonCS As String, ByVal iButtonColor As String, ByVal PayrollEnable As Boolean, ByVal IDEnable As Boolean, ByVal PIN As Integer, ByVal PINEnable As Boolean, ByVal AutoLunch As Boolean, ByVal AutoLunchTime As Integer, ByVal SnapToEnable As Boolean, ByVal OnTimeEnable As Boolean, ByVal AltID As String, ByVal Payrate As Decimal, ByVal idxCompany As Integer, ByVal idxShift As Integer, ByVal idxDepartment As Integer, ByVal idxLocation As Integer, ByVal Active As Boolean, ByVal Original_IdxID As Integer, ByVal Original_IdxID2 As Integer, ByVal Original_PrimaryProID As Boolean, ByVal Original_PrimaryJobID As Boolean, ByVal Original_idxProfile As Global.System.Nullable(Of Short), ByVal Original_idxJob As Global.System.Nullable(Of Integer), ByVal Original_UserID As Integer, ByVal Original_IDName As String, ByVal Original_iButton As String, ByVal Original_iButtonFamily As String, ByVal Original_iButtonCS As String, ByVal Original_iButtonColor As String, ByVal Original_PayrollEnable As Boolean, ByVal Original_IDEnable As Boolean, ByVal Original_PIN As Integer, ByVal Original_PINEnable As Boolean, ByVal Original_AutoLunch As Boolean, ByVal Original_AutoLunchTime As Integer, ByVal Original_SnapToEnable As Boolean, ByVal Original_OnTimeEnable As Boolean, ByVal Original_AltID As String, ByVal Original_Payrate As Decimal, ByVal Original_idxCompany As Integer, ByVal Original_idxShift As Integer, ByVal Original_idxDepartment As Integer, ByVal Original_idxLocation As Integer, ByVal Original_Active As Boolean, ByVal IdxID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IdxID2,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(PrimaryProID,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PrimaryJobID,Boolean)
            If (idxProfile.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(idxProfile.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (idxJob.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(idxJob.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(UserID,Integer)
            If (IDName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IDName")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IDName,String)
            End If
            If (iButton Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButton")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(iButton,String)
            End If
            If (iButtonFamily Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonFamily")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(iButtonFamily,String)
            End If
            If (iButtonCS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonCS")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(iButtonCS,String)
            End If
            If (iButtonColor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonColor")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(iButtonColor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PayrollEnable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(IDEnable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PIN,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PINEnable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AutoLunch,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(AutoLunchTime,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(SnapToEnable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(OnTimeEnable,Boolean)
            If (AltID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AltID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Payrate,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(idxCompany,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(idxShift,Integer)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(idxDepartment,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(idxLocation,Integer)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Active,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_IdxID,Integer)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_IdxID2,Integer)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_PrimaryProID,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_PrimaryJobID,Boolean)
            If (Original_idxProfile.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_idxProfile.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_idxJob.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_idxJob.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_UserID,Integer)
            If (Original_IDName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IDName")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_IDName,String)
            End If
            If (Original_iButton Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iButton")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_iButton,String)
            End If
            If (Original_iButtonFamily Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iButtonFamily")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_iButtonFamily,String)
            End If
            If (Original_iButtonCS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iButtonCS")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_iButtonCS,String)
            End If
            If (Original_iButtonColor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_iButtonColor")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_iButtonColor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_PayrollEnable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_IDEnable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_PIN,Integer)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_PINEnable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_AutoLunch,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_AutoLunchTime,Integer)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_SnapToEnable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_OnTimeEnable,Boolean)
            If (Original_AltID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_AltID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Payrate,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_idxCompany,Integer)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_idxShift,Integer)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_idxDepartment,Integer)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_idxLocation,Integer)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Active,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(IdxID,Integer)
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
        Public Overloads Overridable Function Update(ByVal IdxID2 As Integer, ByVal PrimaryProID As Boolean, ByVal PrimaryJobID As Boolean, ByVal idxProfile As Global.System.Nullable(Of Short), ByVal idxJob As Global.System.Nullable(Of Integer), ByVal UserID As Integer, ByVal IDName As String, ByVal iButton As String, ByVal iButtonFamily As String, ByVal iButtonCS As String, ByVal iButtonColor As String, ByVal PayrollEnable As Boolean, ByVal IDEnable As Boolean, ByVal PIN As Integer, ByVal PINEnable As Boolean, ByVal AutoLunch As Boolean, ByVal AutoLunchTime As Integer, ByVal SnapToEnable As Boolean, ByVal OnTimeEnable As Boolean, ByVal AltID As String, ByVal Payrate As Decimal, ByVal idxCompany As Integer, ByVal idxShift As Integer, ByVal idxDepartment As Integer, ByVal idxLocation As Integer, ByVal Active As Boolean, ByVal Original_IdxID As Integer, ByVal Original_IdxID2 As Integer, ByVal Original_PrimaryProID As Boolean, ByVal Original_PrimaryJobID As Boolean, ByVal Original_idxProfile As Global.System.Nullable(Of Short), ByVal Original_idxJob As Global.System.Nullable(Of Integer), ByVal Original_UserID As Integer, ByVal Original_IDName As String, ByVal Original_iButton As String, ByVal Original_iButtonFamily As String, ByVal Original_iButtonCS As String, ByVal Original_iButtonColor As String, ByVal Original_PayrollEnable As Boolean, ByVal Original_IDEnable As Boolean, ByVal Original_PIN As Integer, ByVal Original_PINEnable As Boolean, ByVal Original_AutoLunch As Boolean, ByVal Original_AutoLunchTime As Integer, ByVal Original_SnapToEnable As Boolean, ByVal Original_OnTimeEnable As Boolean, ByVal Original_AltID As String, ByVal Original_Payrate As Decimal, ByVal Original_idxCompany As Integer, ByVal Original_idxShift As Integer, ByVal Original_idxDepartment As Integer, ByVal Original_idxLocation As Integer, ByVal Original_Active As Boolean) As Integer
            Return Me.Update(IdxID2, PrimaryProID, PrimaryJobID, idxProfile, idxJob, UserID, IDName, iButton, iButtonFamily, iButtonCS, iButtonColor, PayrollEnable, IDEnable, PIN, PINEnable, AutoLunch, AutoLunchTime, SnapToEnable, OnTimeEnable, AltID, Payrate, idxCompany, idxShift, idxDepartment, idxLocation, Active, Original_IdxID, Original_IdxID2, Original_PrimaryProID, Original_PrimaryJobID, Original_idxProfile, Original_idxJob, Original_UserID, Original_IDName, Original_iButton, Original_iButtonFamily, Original_iButtonCS, Original_iButtonColor, Original_PayrollEnable, Original_IDEnable, Original_PIN, Original_PINEnable, Original_AutoLunch, Original_AutoLunchTime, Original_SnapToEnable, Original_OnTimeEnable, Original_AltID, Original_Payrate, Original_idxCompany, Original_idxShift, Original_idxDepartment, Original_idxLocation, Original_Active, Original_IdxID)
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
