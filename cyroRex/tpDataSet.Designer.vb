Option Strict Off
Option Explicit On

'''<summary>
'''The program's typed data set: the tblClocks table that tblClocksTableAdapter fills and updates.
'''</summary>
Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet

    Private tabletblClocks As tblClocksDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "tpDataSet"
        Me.tabletblClocks = New tblClocksDataTable()
        MyBase.Tables.Add(Me.tabletblClocks)
    End Sub

    Public ReadOnly Property tblClocks() As tblClocksDataTable
        Get
            Return Me.tabletblClocks
        End Get
    End Property

    '''<summary>
    '''The columns of tblClocks, as the adapter's queries name them.
    '''</summary>
    Partial Public Class tblClocksDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tblClocks")
            Dim columnIdxClock As New Global.System.Data.DataColumn("IdxClock", GetType(Integer))
            columnIdxClock.AutoIncrement = true
            columnIdxClock.AutoIncrementSeed = -1
            columnIdxClock.AutoIncrementStep = -1
            columnIdxClock.AllowDBNull = false
            columnIdxClock.ReadOnly = true
            Me.Columns.Add(columnIdxClock)
            Me.Columns.Add("NameClock", GetType(String)).MaxLength = 30
            Me.Columns.Add("ProductNumber", GetType(String)).MaxLength = 4
            Me.Columns.Add("SerialNumber", GetType(String)).MaxLength = 6
            Me.Columns.Add("MfgDate", GetType(String)).MaxLength = 30
            Me.Columns.Add("FirmwareVersion", GetType(String)).MaxLength = 6
            Me.Columns.Add("LastImportDate", GetType(String)).MaxLength = 30
            Me.Columns.Add("CloudEnabled", GetType(Boolean))
            Me.Columns.Add("idxJobsite", GetType(Integer))
            Me.Columns.Add("Location", GetType(String)).MaxLength = 30
            Me.Columns.Add("LocationEnable", GetType(Boolean))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnIdxClock}
        End Sub
    End Class
End Class
