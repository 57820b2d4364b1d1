Option Strict Off
Option Explicit On

Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ppIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of ppIDRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ppIDRowChanged As ppIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ppIDRowDeleting As ppIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ppIDRowDeleted As ppIDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddppIDRow(ByVal row As ppIDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddppIDRow( _
                    ByVal idxPayPeriod As Integer,  _
                    ByVal Active As Boolean,  _
                    ByVal IDidxID As Integer,  _
                    ByVal ppIDActive As Boolean,  _
                    ByVal Expr1 As Short,  _
                    ByVal idxJob As Integer,  _
                    ByVal IDUserID As Integer,  _
                    ByVal IDName As String,  _
                    ByVal iButton As String,  _
                    ByVal iButtonFamily As String,  _
                    ByVal iButtonCS As String,  _
                    ByVal iButtonColor As String,  _
                    ByVal PayrollEnable As Boolean,  _
                    ByVal IDEnable As Boolean,  _
                    ByVal PIN As Integer,  _
                    ByVal PINEnable As Boolean,  _
                    ByVal AutoLunch As Boolean,  _
                    ByVal AutoLunchTime As Integer,  _
                    ByVal SnapToEnable As Boolean,  _
                    ByVal OnTimeEnable As Boolean,  _
                    ByVal IDAlt As String,  _
                    ByVal Payrate As Decimal,  _
                    ByVal idxCompany As Integer,  _
                    ByVal idxShift As Integer,  _
                    ByVal idxDepartment As Integer,  _
                    ByVal idxLocation As Integer,  _
                    ByVal IDActive As Boolean,  _
                    ByVal NameCompany As String,  _
                    ByVal NameDepartment As String,  _
                    ByVal NameLocation As String,  _
                    ByVal NameHoliday As String,  _
                    ByVal NamePayClass As String,  _
                    ByVal NameShift As String,  _
                    ByVal JobID As Integer,  _
                    ByVal JobName As String,  _
                    ByVal JobDescription As String,  _
                    ByVal JobActive As Boolean,  _
                    ByVal idxProfile2 As Short,  _
                    ByVal UserID As Integer,  _
                    ByVal ProfileName As String,  _
                    ByVal AltID As String,  _
                    ByVal Title As String,  _
                    ByVal idxPayClass As Short,  _
                    ByVal idxHoliday As Short,  _
                    ByVal Exception As Boolean,  _
                    ByVal NameLast As String,  _
                    ByVal NameFirst As String,  _
                    ByVal NameMiddle As String,  _
                    ByVal Address As String,  _
                    ByVal SSN As String,  _
                    ByVal Phone As String,  _
                    ByVal DateBirth As Date,  _
                    ByVal DateStart As Date,  _
                    ByVal DateEnd As Date,  _
                    ByVal PrimaryProID As Boolean,  _
                    ByVal IdxID2 As Integer,  _
                    ByVal idxJob2 As Long,  _
                    ByVal PrimaryJobID As Boolean,  _
                    ByVal AutoLunchMinTime As Integer,  _
                    ByVal AutoLunchMultiple As Boolean) As ppIDRow
            Dim rowppIDRow As ppIDRow = CType(Me.NewRow,ppIDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idxPayPeriod, Active, IDidxID, ppIDActive, Nothing, Expr1, idxJob, IDUserID, IDName, iButton, iButtonFamily, iButtonCS, iButtonColor, PayrollEnable, IDEnable, PIN, PINEnable, AutoLunch, AutoLunchTime, SnapToEnable, OnTimeEnable, IDAlt, Payrate, idxCompany, idxShift, idxDepartment, idxLocation, IDActive, NameCompany, NameDepartment, NameLocation, NameHoliday, NamePayClass, NameShift, Nothing, JobID, JobName, JobDescription, JobActive, Nothing, idxProfile2, UserID, ProfileName, AltID, Title, idxPayClass, idxHoliday, Exception, NameLast, NameFirst, NameMiddle, Address, SSN, Phone, DateBirth, DateStart, DateEnd, PrimaryProID, IdxID2, idxJob2, PrimaryJobID, AutoLunchMinTime, AutoLunchMultiple}
            rowppIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowppIDRow)
            Return rowppIDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByIdxPPID(ByVal IdxPPID As Long) As ppIDRow
            Return CType(Me.Rows.Find(New Object() {IdxPPID}),ppIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ppIDDataTable = CType(MyBase.Clone,ppIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ppIDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIdxPPID = MyBase.Columns("IdxPPID")
            Me.columnidxPayPeriod = MyBase.Columns("idxPayPeriod")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnIDidxID = MyBase.Columns("IDidxID")
            Me.columnppIDActive = MyBase.Columns("ppIDActive")
            Me.columnIdxID = MyBase.Columns("IdxID")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnidxJob = MyBase.Columns("idxJob")
            Me.columnIDUserID = MyBase.Columns("IDUserID")
            Me.columnIDName = MyBase.Columns("IDName")
            Me.columniButton = MyBase.Columns("iButton")
            Me.columniButtonFamily = MyBase.Columns("iButtonFamily")
            Me.columniButtonCS = MyBase.Columns("iButtonCS")
            Me.columniButtonColor = MyBase.Columns("iButtonColor")
            Me.columnPayrollEnable = MyBase.Columns("PayrollEnable")
            Me.columnIDEnable = MyBase.Columns("IDEnable")
            Me.columnPIN = MyBase.Columns("PIN")
            Me.columnPINEnable = MyBase.Columns("PINEnable")
            Me.columnAutoLunch = MyBase.Columns("AutoLunch")
            Me.columnAutoLunchTime = MyBase.Columns("AutoLunchTime")
            Me.columnSnapToEnable = MyBase.Columns("SnapToEnable")
            Me.columnOnTimeEnable = MyBase.Columns("OnTimeEnable")
            Me.columnIDAlt = MyBase.Columns("IDAlt")
            Me.columnPayrate = MyBase.Columns("Payrate")
            Me.columnidxCompany = MyBase.Columns("idxCompany")
            Me.columnidxShift = MyBase.Columns("idxShift")
            Me.columnidxDepartment = MyBase.Columns("idxDepartment")
            Me.columnidxLocation = MyBase.Columns("idxLocation")
            Me.columnIDActive = MyBase.Columns("IDActive")
            Me.columnNameCompany = MyBase.Columns("NameCompany")
            Me.columnNameDepartment = MyBase.Columns("NameDepartment")
            Me.columnNameLocation = MyBase.Columns("NameLocation")
            Me.columnNameHoliday = MyBase.Columns("NameHoliday")
            Me.columnNamePayClass = MyBase.Columns("NamePayClass")
            Me.columnNameShift = MyBase.Columns("NameShift")
            Me.columnJobidxJob = MyBase.Columns("JobidxJob")
            Me.columnJobID = MyBase.Columns("JobID")
            Me.columnJobName = MyBase.Columns("JobName")
            Me.columnJobDescription = MyBase.Columns("JobDescription")
            Me.columnJobActive = MyBase.Columns("JobActive")
            Me.columnidxProfile = MyBase.Columns("idxProfile")
            Me.columnidxProfile2 = MyBase.Columns("idxProfile2")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnProfileName = MyBase.Columns("ProfileName")
            Me.columnAltID = MyBase.Columns("AltID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnidxPayClass = MyBase.Columns("idxPayClass")
            Me.columnidxHoliday = MyBase.Columns("idxHoliday")
            Me.columnException = MyBase.Columns("Exception")
            Me.columnNameLast = MyBase.Columns("NameLast")
            Me.columnNameFirst = MyBase.Columns("NameFirst")
            Me.columnNameMiddle = MyBase.Columns("NameMiddle")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnSSN = MyBase.Columns("SSN")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnDateBirth = MyBase.Columns("DateBirth")
            Me.columnDateStart = MyBase.Columns("DateStart")
            Me.columnDateEnd = MyBase.Columns("DateEnd")
            Me.columnPrimaryProID = MyBase.Columns("PrimaryProID")
            Me.columnIdxID2 = MyBase.Columns("IdxID2")
            Me.columnidxJob2 = MyBase.Columns("idxJob2")
            Me.columnPrimaryJobID = MyBase.Columns("PrimaryJobID")
            Me.columnAutoLunchMinTime = MyBase.Columns("AutoLunchMinTime")
            Me.columnAutoLunchMultiple = MyBase.Columns("AutoLunchMultiple")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdxPPID = New Global.System.Data.DataColumn("IdxPPID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdxPPID)
            Me.columnidxPayPeriod = New Global.System.Data.DataColumn("idxPayPeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxPayPeriod)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnIDidxID = New Global.System.Data.DataColumn("IDidxID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDidxID)
            Me.columnppIDActive = New Global.System.Data.DataColumn("ppIDActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppIDActive)
            Me.columnIdxID = New Global.System.Data.DataColumn("IdxID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdxID)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnidxJob = New Global.System.Data.DataColumn("idxJob", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxJob)
            Me.columnIDUserID = New Global.System.Data.DataColumn("IDUserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDUserID)
            Me.columnIDName = New Global.System.Data.DataColumn("IDName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDName)
            Me.columniButton = New Global.System.Data.DataColumn("iButton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButton)
            Me.columniButtonFamily = New Global.System.Data.DataColumn("iButtonFamily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonFamily)
            Me.columniButtonCS = New Global.System.Data.DataColumn("iButtonCS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonCS)
            Me.columniButtonColor = New Global.System.Data.DataColumn("iButtonColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonColor)
            Me.columnPayrollEnable = New Global.System.Data.DataColumn("PayrollEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollEnable)
            Me.columnIDEnable = New Global.System.Data.DataColumn("IDEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEnable)
            Me.columnPIN = New Global.System.Data.DataColumn("PIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIN)
            Me.columnPINEnable = New Global.System.Data.DataColumn("PINEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPINEnable)
            Me.columnAutoLunch = New Global.System.Data.DataColumn("AutoLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunch)
            Me.columnAutoLunchTime = New Global.System.Data.DataColumn("AutoLunchTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchTime)
            Me.columnSnapToEnable = New Global.System.Data.DataColumn("SnapToEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapToEnable)
            Me.columnOnTimeEnable = New Global.System.Data.DataColumn("OnTimeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeEnable)
            Me.columnIDAlt = New Global.System.Data.DataColumn("IDAlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAlt)
            Me.columnPayrate = New Global.System.Data.DataColumn("Payrate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrate)
            Me.columnidxCompany = New Global.System.Data.DataColumn("idxCompany", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxCompany)
            Me.columnidxShift = New Global.System.Data.DataColumn("idxShift", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxShift)
            Me.columnidxDepartment = New Global.System.Data.DataColumn("idxDepartment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxDepartment)
            Me.columnidxLocation = New Global.System.Data.DataColumn("idxLocation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxLocation)
            Me.columnIDActive = New Global.System.Data.DataColumn("IDActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDActive)
            Me.columnNameCompany = New Global.System.Data.DataColumn("NameCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameCompany)
            Me.columnNameDepartment = New Global.System.Data.DataColumn("NameDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDepartment)
            Me.columnNameLocation = New Global.System.Data.DataColumn("NameLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLocation)
            Me.columnNameHoliday = New Global.System.Data.DataColumn("NameHoliday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameHoliday)
            Me.columnNamePayClass = New Global.System.Data.DataColumn("NamePayClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamePayClass)
            Me.columnNameShift = New Global.System.Data.DataColumn("NameShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameShift)
            Me.columnJobidxJob = New Global.System.Data.DataColumn("JobidxJob", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobidxJob)
            Me.columnJobID = New Global.System.Data.DataColumn("JobID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobID)
            Me.columnJobName = New Global.System.Data.DataColumn("JobName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobName)
            Me.columnJobDescription = New Global.System.Data.DataColumn("JobDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobDescription)
            Me.columnJobActive = New Global.System.Data.DataColumn("JobActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobActive)
            Me.columnidxProfile = New Global.System.Data.DataColumn("idxProfile", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxProfile)
            Me.columnidxProfile2 = New Global.System.Data.DataColumn("idxProfile2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxProfile2)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnProfileName = New Global.System.Data.DataColumn("ProfileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileName)
            Me.columnAltID = New Global.System.Data.DataColumn("AltID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnidxPayClass = New Global.System.Data.DataColumn("idxPayClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxPayClass)
            Me.columnidxHoliday = New Global.System.Data.DataColumn("idxHoliday", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxHoliday)
            Me.columnException = New Global.System.Data.DataColumn("Exception", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnException)
            Me.columnNameLast = New Global.System.Data.DataColumn("NameLast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLast)
            Me.columnNameFirst = New Global.System.Data.DataColumn("NameFirst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameFirst)
            Me.columnNameMiddle = New Global.System.Data.DataColumn("NameMiddle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMiddle)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnSSN = New Global.System.Data.DataColumn("SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSN)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnDateBirth = New Global.System.Data.DataColumn("DateBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateBirth)
            Me.columnDateStart = New Global.System.Data.DataColumn("DateStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateStart)
            Me.columnDateEnd = New Global.System.Data.DataColumn("DateEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEnd)
            Me.columnPrimaryProID = New Global.System.Data.DataColumn("PrimaryProID", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryProID)
            Me.columnIdxID2 = New Global.System.Data.DataColumn("IdxID2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdxID2)
            Me.columnidxJob2 = New Global.System.Data.DataColumn("idxJob2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxJob2)
            Me.columnPrimaryJobID = New Global.System.Data.DataColumn("PrimaryJobID", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryJobID)
            Me.columnAutoLunchMinTime = New Global.System.Data.DataColumn("AutoLunchMinTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchMinTime)
            Me.columnAutoLunchMultiple = New Global.System.Data.DataColumn("AutoLunchMultiple", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchMultiple)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdxPPID}, true))
            Me.columnIdxPPID.AutoIncrement = true
            Me.columnIdxPPID.AutoIncrementSeed = -1
            Me.columnIdxPPID.AutoIncrementStep = -1
            Me.columnIdxPPID.AllowDBNull = false
            Me.columnIdxPPID.ReadOnly = true
            Me.columnIdxPPID.Unique = true
            Me.columnidxPayPeriod.AllowDBNull = false
            Me.columnIDidxID.AllowDBNull = false
            Me.columnppIDActive.AllowDBNull = false
            Me.columnIdxID.AutoIncrement = true
            Me.columnIdxID.AutoIncrementSeed = -1
            Me.columnIdxID.AutoIncrementStep = -1
            Me.columnIdxID.AllowDBNull = false
            Me.columnIdxID.ReadOnly = true
            Me.columnIDUserID.AllowDBNull = false
            Me.columnIDName.AllowDBNull = false
            Me.columnIDName.MaxLength = 32
            Me.columniButton.AllowDBNull = false
            Me.columniButton.MaxLength = 16
            Me.columniButtonFamily.AllowDBNull = false
            Me.columniButtonFamily.MaxLength = 2
            Me.columniButtonCS.AllowDBNull = false
            Me.columniButtonCS.MaxLength = 2
            Me.columniButtonColor.AllowDBNull = false
            Me.columniButtonColor.MaxLength = 16
            Me.columnPayrollEnable.AllowDBNull = false
            Me.columnIDEnable.AllowDBNull = false
            Me.columnPIN.AllowDBNull = false
            Me.columnPINEnable.AllowDBNull = false
            Me.columnAutoLunch.AllowDBNull = false
            Me.columnAutoLunchTime.AllowDBNull = false
            Me.columnSnapToEnable.AllowDBNull = false
            Me.columnOnTimeEnable.AllowDBNull = false
            Me.columnIDAlt.MaxLength = 50
            Me.columnPayrate.AllowDBNull = false
            Me.columnidxCompany.AllowDBNull = false
            Me.columnidxShift.AllowDBNull = false
            Me.columnidxDepartment.AllowDBNull = false
            Me.columnidxLocation.AllowDBNull = false
            Me.columnIDActive.AllowDBNull = false
            Me.columnNameCompany.MaxLength = 30
            Me.columnNameDepartment.AllowDBNull = false
            Me.columnNameDepartment.MaxLength = 30
            Me.columnNameLocation.AllowDBNull = false
            Me.columnNameLocation.MaxLength = 30
            Me.columnNameHoliday.MaxLength = 50
            Me.columnNamePayClass.MaxLength = 30
            Me.columnNameShift.AllowDBNull = false
            Me.columnNameShift.MaxLength = 50
            Me.columnJobidxJob.AutoIncrement = true
            Me.columnJobidxJob.AutoIncrementSeed = -1
            Me.columnJobidxJob.AutoIncrementStep = -1
            Me.columnJobidxJob.ReadOnly = true
            Me.columnJobName.MaxLength = 25
            Me.columnJobDescription.MaxLength = 50
            Me.columnidxProfile.AutoIncrement = true
            Me.columnidxProfile.AutoIncrementSeed = -1
            Me.columnidxProfile.AutoIncrementStep = -1
            Me.columnidxProfile.ReadOnly = true
            Me.columnProfileName.MaxLength = 75
            Me.columnAltID.MaxLength = 20
            Me.columnTitle.MaxLength = 20
            Me.columnNameLast.MaxLength = 25
            Me.columnNameFirst.MaxLength = 25
            Me.columnNameMiddle.MaxLength = 25
            Me.columnAddress.MaxLength = 100
            Me.columnSSN.MaxLength = 15
            Me.columnPhone.MaxLength = 15
            Me.columnPrimaryProID.AllowDBNull = false
            Me.columnIdxID2.AllowDBNull = false
            Me.columnPrimaryJobID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewppIDRow() As ppIDRow
            Return CType(Me.NewRow,ppIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ppIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ppIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ppIDRowChangedEvent) Is Nothing) Then
                RaiseEvent ppIDRowChanged(Me, New ppIDRowChangeEvent(CType(e.Row,ppIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ppIDRowChangingEvent) Is Nothing) Then
                RaiseEvent ppIDRowChanging(Me, New ppIDRowChangeEvent(CType(e.Row,ppIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ppIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent ppIDRowDeleted(Me, New ppIDRowChangeEvent(CType(e.Row,ppIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ppIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent ppIDRowDeleting(Me, New ppIDRowChangeEvent(CType(e.Row,ppIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveppIDRow(ByVal row As ppIDRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
