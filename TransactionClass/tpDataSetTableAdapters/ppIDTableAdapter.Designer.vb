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
    Public Class ppIDTableAdapter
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
            tableMapping.DataSetTable = "ppID"
            tableMapping.ColumnMappings.Add("IdxPPID", "IdxPPID")
            tableMapping.ColumnMappings.Add("idxPayPeriod", "idxPayPeriod")
            tableMapping.ColumnMappings.Add("Active", "Active")
            tableMapping.ColumnMappings.Add("IDidxID", "IDidxID")
            tableMapping.ColumnMappings.Add("ppIDActive", "ppIDActive")
            tableMapping.ColumnMappings.Add("IdxID", "IdxID")
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            tableMapping.ColumnMappings.Add("idxJob", "idxJob")
            tableMapping.ColumnMappings.Add("IDUserID", "IDUserID")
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
            tableMapping.ColumnMappings.Add("IDAlt", "IDAlt")
            tableMapping.ColumnMappings.Add("Payrate", "Payrate")
            tableMapping.ColumnMappings.Add("idxCompany", "idxCompany")
            tableMapping.ColumnMappings.Add("idxShift", "idxShift")
            tableMapping.ColumnMappings.Add("idxDepartment", "idxDepartment")
            tableMapping.ColumnMappings.Add("idxLocation", "idxLocation")
            tableMapping.ColumnMappings.Add("IDActive", "IDActive")
            tableMapping.ColumnMappings.Add("NameCompany", "NameCompany")
            tableMapping.ColumnMappings.Add("NameDepartment", "NameDepartment")
            tableMapping.ColumnMappings.Add("NameLocation", "NameLocation")
            tableMapping.ColumnMappings.Add("NameHoliday", "NameHoliday")
            tableMapping.ColumnMappings.Add("NamePayClass", "NamePayClass")
            tableMapping.ColumnMappings.Add("NameShift", "NameShift")
            tableMapping.ColumnMappings.Add("JobidxJob", "JobidxJob")
            tableMapping.ColumnMappings.Add("JobID", "JobID")
            tableMapping.ColumnMappings.Add("JobName", "JobName")
            tableMapping.ColumnMappings.Add("JobDescription", "JobDescription")
            tableMapping.ColumnMappings.Add("JobActive", "JobActive")
            tableMapping.ColumnMappings.Add("idxProfile", "idxProfile")
            tableMapping.ColumnMappings.Add("idxProfile2", "idxProfile2")
            tableMapping.ColumnMappings.Add("UserID", "UserID")
            tableMapping.ColumnMappings.Add("ProfileName", "ProfileName")
            tableMapping.ColumnMappings.Add("AltID", "AltID")
            tableMapping.ColumnMappings.Add("Title", "Title")
            tableMapping.ColumnMappings.Add("idxPayClass", "idxPayClass")
            tableMapping.ColumnMappings.Add("idxHoliday", "idxHoliday")
            tableMapping.ColumnMappings.Add("Exception", "Exception")
            tableMapping.ColumnMappings.Add("NameLast", "NameLast")
            tableMapping.ColumnMappings.Add("NameFirst", "NameFirst")
            tableMapping.ColumnMappings.Add("NameMiddle", "NameMiddle")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("SSN", "SSN")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("DateBirth", "DateBirth")
            tableMapping.ColumnMappings.Add("DateStart", "DateStart")
            tableMapping.ColumnMappings.Add("DateEnd", "DateEnd")
            tableMapping.ColumnMappings.Add("PrimaryProID", "PrimaryProID")
            tableMapping.ColumnMappings.Add("IdxID2", "IdxID2")
            tableMapping.ColumnMappings.Add("idxJob2", "idxJob2")
            tableMapping.ColumnMappings.Add("PrimaryJobID", "PrimaryJobID")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ppID.IdxPPID, ppID.idxID AS IDidxID, ppID.idxPayPeriod, ppID.Active AS "& _ 
                "ppIDActive, tblID.IdxID, tblID.idxProfile AS Expr1, tblID.idxJob, tblID.UserID AS"& _ 
                " IDUserID, tblID.IDName, tblID.iButton, tblID.iButtonFamily, tblID.iButtonCS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.iButtonColor, tblID.PayrollEnable, tblID.IDEnable, tb"& _ 
                "lID.PIN, tblID.PINEnable, tblID.AutoLunch, tblID.AutoLunchTime, tblID.SnapToEnabl"& _ 
                "e, tblID.OnTimeEnable, tblID.AltID AS IDAlt, tblID.Payrate, tblID.idxCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.idxShift, tblID.idxDepartment, tblID.idxLocation, tb"& _ 
                "lID.Active AS IDActive, tblCompany.NameCompany, tblDepartment.NameDepartment, tblL"& _ 
                "ocation.NameLocation, tblHolidaySchedule.NameHoliday, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblPayClass.NamePayClass, tblShiftDef.NameShift, tblJob."& _ 
                "idxJob AS JobidxJob, tblJob.JobID, tblJob.JobName, tblJob.JobDescription, tblJob."& _ 
                "Active AS JobActive, tblProfile.idxProfile, tblProfile.idxProfile2, tblProfile.U"& _ 
                "serID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.ProfileName, tblProfile.AltID, tblProfile.Title,"& _ 
                " tblProfile.idxPayClass, tblProfile.idxHoliday, tblProfile.Exception, tblProfile"& _ 
                ".NameLast, tblProfile.NameFirst, tblProfile.NameMiddle, tblProfile.Address, tblPr"& _ 
                "ofile.SSN, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.Phone, tblProfile.DateBirth, tblProfile.DateSta"& _ 
                "rt, tblProfile.DateEnd, tblProfile.Active, tblID.PrimaryProID, tblID.IdxID2, tblJ"& _ 
                "ob.idxJob2, tblID.PrimaryJobID, tblCompany.AutoLunchMinTime, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblCompany.AutoLunchMultiple"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblJob RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ppID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblID ON ppID.idxID = tb"& _ 
                "lID.IdxID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblID.idxComp"& _ 
                "any = tblCompany.idxCompany INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocatio"& _ 
                "n ON tblID.idxLocation = tblLocation.idxLocation INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "             tblDepartment ON tblID.idxDepartment = tblDepartment.idxDept INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShiftDef ON tblID.idxShift = tblShiftDef"& _ 
                ".IdxShiftDef ON tblJob.idxJob = tblID.idxJob LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    tblPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile ON tblPayCla"& _ 
                "ss.idxPayClass = tblProfile.idxPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     tblHolidaySchedule ON tblProfile.idxHoliday = tblHolidaySchedule.IdxHoliday"& _ 
                "Schedule ON tblID.idxProfile = tblProfile.idxProfile"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        ppID.IdxPPID, ppID.idxID AS IDidxID, ppID.idxPayPeriod, ppID.Active AS "& _ 
                "ppIDActive, tblID.IdxID, tblID.idxProfile AS Expr1, tblID.idxJob, tblID.UserID AS"& _ 
                " IDUserID, tblID.IDName, tblID.iButton, tblID.iButtonFamily, tblID.iButtonCS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.iButtonColor, tblID.PayrollEnable, tblID.IDEnable, tb"& _ 
                "lID.PIN, tblID.PINEnable, tblID.AutoLunch, tblID.AutoLunchTime, tblID.SnapToEnabl"& _ 
                "e, tblID.OnTimeEnable, tblID.AltID AS IDAlt, tblID.Payrate, tblID.idxCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.idxShift, tblID.idxDepartment, tblID.idxLocation, tb"& _ 
                "lID.Active AS IDActive, tblCompany.NameCompany, tblDepartment.NameDepartment, tblL"& _ 
                "ocation.NameLocation, tblHolidaySchedule.NameHoliday, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblPayClass.NamePayClass, tblShiftDef.NameShift, tblJob."& _ 
                "idxJob AS JobidxJob, tblJob.JobID, tblJob.JobName, tblJob.JobDescription, tblJob."& _ 
                "Active AS JobActive, tblProfile.idxProfile, tblProfile.idxProfile2, tblProfile.U"& _ 
                "serID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.ProfileName, tblProfile.AltID, tblProfile.Title,"& _ 
                " tblProfile.idxPayClass, tblProfile.idxHoliday, tblProfile.Exception, tblProfile"& _ 
                ".NameLast, tblProfile.NameFirst, tblProfile.NameMiddle, tblProfile.Address, tblPr"& _ 
                "ofile.SSN, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.Phone, tblProfile.DateBirth, tblProfile.DateSta"& _ 
                "rt, tblProfile.DateEnd, tblProfile.Active, tblID.PrimaryProID, tblID.IdxID2, tblJ"& _ 
                "ob.idxJob2, tblID.PrimaryJobID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblJob RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ppID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblID ON ppID.idxID = tb"& _ 
                "lID.IdxID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblID.idxComp"& _ 
                "any = tblCompany.idxCompany INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocatio"& _ 
                "n ON tblID.idxLocation = tblLocation.idxLocation INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "             tblDepartment ON tblID.idxDepartment = tblDepartment.idxDept INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShiftDef ON tblID.idxShift = tblShiftDef"& _ 
                ".IdxShiftDef ON tblJob.idxJob = tblID.idxJob LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    tblPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile ON tblPayCla"& _ 
                "ss.idxPayClass = tblProfile.idxPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     tblHolidaySchedule ON tblProfile.idxHoliday = tblHolidaySchedule.IdxHoliday"& _ 
                "Schedule ON tblID.idxProfile = tblProfile.idxProfile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ppID.Act"& _ 
                "ive = 1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        ppID.IdxPPID, ppID.idxID AS IDidxID, ppID.idxPayPeriod, ppID.Active AS "& _ 
                "ppIDActive, tblID.IdxID, tblID.idxProfile AS Expr1, tblID.idxJob, tblID.UserID AS"& _ 
                " IDUserID, tblID.IDName, tblID.iButton, tblID.iButtonFamily, tblID.iButtonCS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.iButtonColor, tblID.PayrollEnable, tblID.IDEnable, tb"& _ 
                "lID.PIN, tblID.PINEnable, tblID.AutoLunch, tblID.AutoLunchTime, tblID.SnapToEnabl"& _ 
                "e, tblID.OnTimeEnable, tblID.AltID AS IDAlt, tblID.Payrate, tblID.idxCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.idxShift, tblID.idxDepartment, tblID.idxLocation, tb"& _ 
                "lID.Active AS IDActive, tblCompany.NameCompany, tblDepartment.NameDepartment, tblL"& _ 
                "ocation.NameLocation, tblHolidaySchedule.NameHoliday, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblPayClass.NamePayClass, tblShiftDef.NameShift, tblJob."& _ 
                "idxJob AS JobidxJob, tblJob.JobID, tblJob.JobName, tblJob.JobDescription, tblJob."& _ 
                "Active AS JobActive, tblProfile.idxProfile, tblProfile.idxProfile2, tblProfile.U"& _ 
                "serID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.ProfileName, tblProfile.AltID, tblProfile.Title,"& _ 
                " tblProfile.idxPayClass, tblProfile.idxHoliday, tblProfile.Exception, tblProfile"& _ 
                ".NameLast, tblProfile.NameFirst, tblProfile.NameMiddle, tblProfile.Address, tblPr"& _ 
                "ofile.SSN, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.Phone, tblProfile.DateBirth, tblProfile.DateSta"& _ 
                "rt, tblProfile.DateEnd, tblProfile.Active, tblID.PrimaryProID, tblID.IdxID2, tblJ"& _ 
                "ob.idxJob2, tblID.PrimaryJobID, tblCompany.RoundingMinutes, tblCompany.RoundingTy"& _ 
                "pe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblJob RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ppID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblID ON ppID.idxID = tb"& _ 
                "lID.IdxID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblID.idxComp"& _ 
                "any = tblCompany.idxCompany INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocatio"& _ 
                "n ON tblID.idxLocation = tblLocation.idxLocation INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "             tblDepartment ON tblID.idxDepartment = tblDepartment.idxDept INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShiftDef ON tblID.idxShift = tblShiftDef"& _ 
                ".IdxShiftDef ON tblJob.idxJob = tblID.idxJob LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    tblPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile ON tblPayCla"& _ 
                "ss.idxPayClass = tblProfile.idxPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     tblHolidaySchedule ON tblProfile.idxHoliday = tblHolidaySchedule.IdxHoliday"& _ 
                "Schedule ON tblID.idxProfile = tblProfile.idxProfile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ppID.idx"& _ 
                "PayPeriod = @PayPeriod) AND (ppID.Active = 1) AND (tblID.iButtonCS = @iButtonCS)"& _ 
                " AND (tblID.iButton = @iButton) AND (tblID.iButtonFamily = @iButtonFamily)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayPeriod", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButtonCS", Global.System.Data.SqlDbType.NVarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonCS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButton", Global.System.Data.SqlDbType.NVarChar, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "iButton", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButtonFamily", Global.System.Data.SqlDbType.NVarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "iButtonFamily", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        ppID.IdxPPID, ppID.idxID AS IDidxID, ppID.idxPayPeriod, ppID.Active AS "& _ 
                "ppIDActive, tblID.IdxID, tblID.idxProfile AS Expr1, tblID.idxJob, tblID.UserID AS"& _ 
                " IDUserID, tblID.IDName, tblID.iButton, tblID.iButtonFamily, tblID.iButtonCS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.iButtonColor, tblID.PayrollEnable, tblID.IDEnable, tb"& _ 
                "lID.PIN, tblID.PINEnable, tblID.AutoLunch, tblID.AutoLunchTime, tblID.SnapToEnabl"& _ 
                "e, tblID.OnTimeEnable, tblID.AltID AS IDAlt, tblID.Payrate, tblID.idxCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.idxShift, tblID.idxDepartment, tblID.idxLocation, tb"& _ 
                "lID.Active AS IDActive, tblCompany.NameCompany, tblDepartment.NameDepartment, tblL"& _ 
                "ocation.NameLocation, tblHolidaySchedule.NameHoliday, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblPayClass.NamePayClass, tblShiftDef.NameShift, tblJob."& _ 
                "idxJob AS JobidxJob, tblJob.JobID, tblJob.JobName, tblJob.JobDescription, tblJob."& _ 
                "Active AS JobActive, tblProfile.idxProfile, tblProfile.idxProfile2, tblProfile.U"& _ 
                "serID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.ProfileName, tblProfile.AltID, tblProfile.Title,"& _ 
                " tblProfile.idxPayClass, tblProfile.idxHoliday, tblProfile.Exception, tblProfile"& _ 
                ".NameLast, tblProfile.NameFirst, tblProfile.NameMiddle, tblProfile.Address, tblPr"& _ 
                "ofile.SSN, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.Phone, tblProfile.DateBirth, tblProfile.DateSta"& _ 
                "rt, tblProfile.DateEnd, tblProfile.Active, tblID.PrimaryProID, tblID.IdxID2, tblJ"& _ 
                "ob.idxJob2, tblID.PrimaryJobID, tblCompany.RoundingMinutes, tblCompany.RoundingTy"& _ 
                "pe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblJob RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ppID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblID ON ppID.idxID = tb"& _ 
                "lID.IdxID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblID.idxComp"& _ 
                "any = tblCompany.idxCompany INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocatio"& _ 
                "n ON tblID.idxLocation = tblLocation.idxLocation INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "             tblDepartment ON tblID.idxDepartment = tblDepartment.idxDept INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShiftDef ON tblID.idxShift = tblShiftDef"& _ 
                ".IdxShiftDef ON tblJob.idxJob = tblID.idxJob LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    tblPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile ON tblPayCla"& _ 
                "ss.idxPayClass = tblProfile.idxPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     tblHolidaySchedule ON tblProfile.idxHoliday = tblHolidaySchedule.IdxHoliday"& _ 
                "Schedule ON tblID.idxProfile = tblProfile.idxProfile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ppID.idx"& _ 
                "PayPeriod = @PayPeriod) AND (ppID.Active = 1) AND (tblID.iButton = @iButton)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayPeriod", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@iButton", Global.System.Data.SqlDbType.NVarChar, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "iButton", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        ppID.IdxPPID, ppID.idxID AS IDidxID, ppID.idxPayPeriod, ppID.Active AS "& _ 
                "ppIDActive, tblID.IdxID, tblID.idxProfile AS Expr1, tblID.idxJob, tblID.UserID AS"& _ 
                " IDUserID, tblID.IDName, tblID.iButton, tblID.iButtonFamily, tblID.iButtonCS, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.iButtonColor, tblID.PayrollEnable, tblID.IDEnable, tb"& _ 
                "lID.PIN, tblID.PINEnable, tblID.AutoLunch, tblID.AutoLunchTime, tblID.SnapToEnabl"& _ 
                "e, tblID.OnTimeEnable, tblID.AltID AS IDAlt, tblID.Payrate, tblID.idxCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.idxShift, tblID.idxDepartment, tblID.idxLocation, tb"& _ 
                "lID.Active AS IDActive, tblID.PrimaryProID, tblID.IdxID2, tblID.PrimaryJobID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ppID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblID ON ppID.idxID = tblID.IdxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblID.IdxID ="& _ 
                " @idxID)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IdxID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT DISTINCT tblID.IdxID2, tblID.IdxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ppID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblID ON ppID.idxID = tblID.IdxID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ppID.idx"& _ 
                "PayPeriod = @idxPayperiod) AND (ppID.Active = 1)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idxPayperiod", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT        ppID.IdxPPID, ppID.idxID AS IDidxID, ppID.idxPayPeriod, ppID.Active AS "& _ 
                "ppIDActive, tblID.IdxID, tblID.idxProfile AS Expr1, tblID.idxJob, tblID.UserID AS"& _ 
                " IDUserID, tblID.IDName, tblID.iButton, tblID.iButtonFamily, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.iButtonCS, tblID.iButtonColor, tblID.PayrollEnable, t"& _ 
                "blID.IDEnable, tblID.PIN, tblID.PINEnable, tblID.AutoLunch, tblID.AutoLunchTime, t"& _ 
                "blID.SnapToEnable, tblID.OnTimeEnable, tblID.AltID AS IDAlt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblID.Payrate, tblID.idxCompany, tblID.idxShift, tblID.idx"& _ 
                "Department, tblID.idxLocation, tblID.Active AS IDActive, tblCompany.NameCompany, "& _ 
                "tblDepartment.NameDepartment, tblLocation.NameLocation, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblHolidaySchedule.NameHoliday, tblPayClass.NamePayClass, t"& _ 
                "blShiftDef.NameShift, tblJob.idxJob AS JobidxJob, tblJob.JobID, tblJob.JobName, tb"& _ 
                "lJob.JobDescription, tblJob.Active AS JobActive, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.idxProfile, tblProfile.idxProfile2, tblProfile"& _ 
                ".UserID, tblProfile.ProfileName, tblProfile.AltID, tblProfile.Title, tblProfile.i"& _ 
                "dxPayClass, tblProfile.idxHoliday, tblProfile.Exception, tblProfile.NameLast, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblProfile.NameFirst, tblProfile.NameMiddle, tblProfile.Add"& _ 
                "ress, tblProfile.SSN, tblProfile.Phone, tblProfile.DateBirth, tblProfile.DateStar"& _ 
                "t, tblProfile.DateEnd, tblProfile.Active, tblID.PrimaryProID, tblID.IdxID2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         tblJob.idxJob2, tblID.PrimaryJobID, tblCompany.RoundingMinu"& _ 
                "tes, tblCompany.RoundingType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblJob RIGHT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ppID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblID ON ppID.idxID = tb"& _ 
                "lID.IdxID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblID.idxComp"& _ 
                "any = tblCompany.idxCompany INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocatio"& _ 
                "n ON tblID.idxLocation = tblLocation.idxLocation INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "             tblDepartment ON tblID.idxDepartment = tblDepartment.idxDept INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShiftDef ON tblID.idxShift = tblShiftDef"& _ 
                ".IdxShiftDef ON tblJob.idxJob = tblID.idxJob LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    tblPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile ON tblPayCla"& _ 
                "ss.idxPayClass = tblProfile.idxPayClass INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     tblHolidaySchedule ON tblProfile.idxHoliday = tblHolidaySchedule.IdxHoliday"& _ 
                "Schedule ON tblID.idxProfile = tblProfile.idxProfile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblID.User"& _ 
                "ID = @UserID) AND (ppID.idxPayPeriod = @PayPeriod) AND (ppID.Active = 1)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IDUserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayPeriod", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idxPayPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As tpDataSet.ppIDDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As tpDataSet.ppIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As tpDataSet.ppIDDataTable = New tpDataSet.ppIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByActiveID(ByVal dataTable As tpDataSet.ppIDDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
        Public Overloads Overridable Function GetDataByActiveID() As tpDataSet.ppIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As tpDataSet.ppIDDataTable = New tpDataSet.ppIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFulliButton(ByVal dataTable As tpDataSet.ppIDDataTable, ByVal PayPeriod As Integer, ByVal iButtonCS As String, ByVal iButton As String, ByVal iButtonFamily As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PayPeriod,Integer)
            If (iButtonCS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonCS")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(iButtonCS,String)
            End If
            If (iButton Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButton")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(iButton,String)
            End If
            If (iButtonFamily Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonFamily")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(iButtonFamily,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByFulliButton(ByVal PayPeriod As Integer, ByVal iButtonCS As String, ByVal iButton As String, ByVal iButtonFamily As String) As tpDataSet.ppIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PayPeriod,Integer)
            If (iButtonCS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonCS")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(iButtonCS,String)
            End If
            If (iButton Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButton")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(iButton,String)
            End If
            If (iButtonFamily Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButtonFamily")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(iButtonFamily,String)
            End If
            Dim dataTable As tpDataSet.ppIDDataTable = New tpDataSet.ppIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByiButton(ByVal dataTable As tpDataSet.ppIDDataTable, ByVal PayPeriod As Integer, ByVal iButton As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PayPeriod,Integer)
            If (iButton Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButton")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(iButton,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByiButton(ByVal PayPeriod As Integer, ByVal iButton As String) As tpDataSet.ppIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(PayPeriod,Integer)
            If (iButton Is Nothing) Then
                Throw New Global.System.ArgumentNullException("iButton")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(iButton,String)
            End If
            Dim dataTable As tpDataSet.ppIDDataTable = New tpDataSet.ppIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByidxID(ByVal dataTable As tpDataSet.ppIDDataTable, ByVal idxID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByidxID(ByVal idxID As Integer) As tpDataSet.ppIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxID,Integer)
            Dim dataTable As tpDataSet.ppIDDataTable = New tpDataSet.ppIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPayPeriod(ByVal dataTable As tpDataSet.ppIDDataTable, ByVal idxPayperiod As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxPayperiod,Integer)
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
        Public Overloads Overridable Function GetDataPayPeriod(ByVal idxPayperiod As Integer) As tpDataSet.ppIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxPayperiod,Integer)
            Dim dataTable As tpDataSet.ppIDDataTable = New tpDataSet.ppIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByUserID(ByVal dataTable As tpDataSet.ppIDDataTable, ByVal UserID As Integer, ByVal PayPeriod As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(UserID,Integer)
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
        Public Overloads Overridable Function GetDataByUserID(ByVal UserID As Integer, ByVal PayPeriod As Integer) As tpDataSet.ppIDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(UserID,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(PayPeriod,Integer)
            Dim dataTable As tpDataSet.ppIDDataTable = New tpDataSet.ppIDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
