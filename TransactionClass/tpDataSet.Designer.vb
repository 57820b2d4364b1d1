Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("tpDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableppID As ppIDDataTable
    
    Private tabletblTransCalc As tblTransCalcDataTable
    
    Private tabletblShiftPart As tblShiftPartDataTable
    
    Private tabletblIDCalc As tblIDCalcDataTable
    
    Private tabletblPayTypeQualifyList As tblPayTypeQualifyListDataTable
    
    Private tabletblTransPairs As tblTransPairsDataTable
    
    Private tableppJobsite As ppJobsiteDataTable
    
    Private tabletblNotes As tblNotesDataTable
    
    Private tabletblTotalsold As tblTotalsoldDataTable
    
    Private tabletblTotals As tblTotalsDataTable
    
    Private tableppID2 As ppID2DataTable
    
    Private tabletblTransAndID As tblTransAndIDDataTable
    
    Private tableppClocks As ppClocksDataTable
    
    Private tabletblOTPayTypeIncludeList As tblOTPayTypeIncludeListDataTable
    
    Private tabletblPayPeriod As tblPayPeriodDataTable
    
    Private tabletblID As tblIDDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ppID")) Is Nothing) Then
                MyBase.Tables.Add(New ppIDDataTable(ds.Tables("ppID")))
            End If
            If (Not (ds.Tables("tblTransCalc")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransCalcDataTable(ds.Tables("tblTransCalc")))
            End If
            If (Not (ds.Tables("tblShiftPart")) Is Nothing) Then
                MyBase.Tables.Add(New tblShiftPartDataTable(ds.Tables("tblShiftPart")))
            End If
            If (Not (ds.Tables("tblIDCalc")) Is Nothing) Then
                MyBase.Tables.Add(New tblIDCalcDataTable(ds.Tables("tblIDCalc")))
            End If
            If (Not (ds.Tables("tblPayTypeQualifyList")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayTypeQualifyListDataTable(ds.Tables("tblPayTypeQualifyList")))
            End If
            If (Not (ds.Tables("tblTransPairs")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransPairsDataTable(ds.Tables("tblTransPairs")))
            End If
            If (Not (ds.Tables("ppJobsite")) Is Nothing) Then
                MyBase.Tables.Add(New ppJobsiteDataTable(ds.Tables("ppJobsite")))
            End If
            If (Not (ds.Tables("tblNotes")) Is Nothing) Then
                MyBase.Tables.Add(New tblNotesDataTable(ds.Tables("tblNotes")))
            End If
            If (Not (ds.Tables("tblTotalsold")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsoldDataTable(ds.Tables("tblTotalsold")))
            End If
            If (Not (ds.Tables("tblTotals")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsDataTable(ds.Tables("tblTotals")))
            End If
            If (Not (ds.Tables("ppID2")) Is Nothing) Then
                MyBase.Tables.Add(New ppID2DataTable(ds.Tables("ppID2")))
            End If
            If (Not (ds.Tables("tblTransAndID")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransAndIDDataTable(ds.Tables("tblTransAndID")))
            End If
            If (Not (ds.Tables("ppClocks")) Is Nothing) Then
                MyBase.Tables.Add(New ppClocksDataTable(ds.Tables("ppClocks")))
            End If
            If (Not (ds.Tables("tblOTPayTypeIncludeList")) Is Nothing) Then
                MyBase.Tables.Add(New tblOTPayTypeIncludeListDataTable(ds.Tables("tblOTPayTypeIncludeList")))
            End If
            If (Not (ds.Tables("tblPayPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayPeriodDataTable(ds.Tables("tblPayPeriod")))
            End If
            If (Not (ds.Tables("tblID")) Is Nothing) Then
                MyBase.Tables.Add(New tblIDDataTable(ds.Tables("tblID")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ppID As ppIDDataTable
        Get
            Return Me.tableppID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTransCalc As tblTransCalcDataTable
        Get
            Return Me.tabletblTransCalc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblShiftPart As tblShiftPartDataTable
        Get
            Return Me.tabletblShiftPart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblIDCalc As tblIDCalcDataTable
        Get
            Return Me.tabletblIDCalc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPayTypeQualifyList As tblPayTypeQualifyListDataTable
        Get
            Return Me.tabletblPayTypeQualifyList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTransPairs As tblTransPairsDataTable
        Get
            Return Me.tabletblTransPairs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ppJobsite As ppJobsiteDataTable
        Get
            Return Me.tableppJobsite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNotes As tblNotesDataTable
        Get
            Return Me.tabletblNotes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTotalsold As tblTotalsoldDataTable
        Get
            Return Me.tabletblTotalsold
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTotals As tblTotalsDataTable
        Get
            Return Me.tabletblTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ppID2 As ppID2DataTable
        Get
            Return Me.tableppID2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTransAndID As tblTransAndIDDataTable
        Get
            Return Me.tabletblTransAndID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ppClocks As ppClocksDataTable
        Get
            Return Me.tableppClocks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOTPayTypeIncludeList As tblOTPayTypeIncludeListDataTable
        Get
            Return Me.tabletblOTPayTypeIncludeList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPayPeriod As tblPayPeriodDataTable
        Get
            Return Me.tabletblPayPeriod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblID As tblIDDataTable
        Get
            Return Me.tabletblID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As tpDataSet = CType(MyBase.Clone,tpDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ppID")) Is Nothing) Then
                MyBase.Tables.Add(New ppIDDataTable(ds.Tables("ppID")))
            End If
            If (Not (ds.Tables("tblTransCalc")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransCalcDataTable(ds.Tables("tblTransCalc")))
            End If
            If (Not (ds.Tables("tblShiftPart")) Is Nothing) Then
                MyBase.Tables.Add(New tblShiftPartDataTable(ds.Tables("tblShiftPart")))
            End If
            If (Not (ds.Tables("tblIDCalc")) Is Nothing) Then
                MyBase.Tables.Add(New tblIDCalcDataTable(ds.Tables("tblIDCalc")))
            End If
            If (Not (ds.Tables("tblPayTypeQualifyList")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayTypeQualifyListDataTable(ds.Tables("tblPayTypeQualifyList")))
            End If
            If (Not (ds.Tables("tblTransPairs")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransPairsDataTable(ds.Tables("tblTransPairs")))
            End If
            If (Not (ds.Tables("ppJobsite")) Is Nothing) Then
                MyBase.Tables.Add(New ppJobsiteDataTable(ds.Tables("ppJobsite")))
            End If
            If (Not (ds.Tables("tblNotes")) Is Nothing) Then
                MyBase.Tables.Add(New tblNotesDataTable(ds.Tables("tblNotes")))
            End If
            If (Not (ds.Tables("tblTotalsold")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsoldDataTable(ds.Tables("tblTotalsold")))
            End If
            If (Not (ds.Tables("tblTotals")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsDataTable(ds.Tables("tblTotals")))
            End If
            If (Not (ds.Tables("ppID2")) Is Nothing) Then
                MyBase.Tables.Add(New ppID2DataTable(ds.Tables("ppID2")))
            End If
            If (Not (ds.Tables("tblTransAndID")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransAndIDDataTable(ds.Tables("tblTransAndID")))
            End If
            If (Not (ds.Tables("ppClocks")) Is Nothing) Then
                MyBase.Tables.Add(New ppClocksDataTable(ds.Tables("ppClocks")))
            End If
            If (Not (ds.Tables("tblOTPayTypeIncludeList")) Is Nothing) Then
                MyBase.Tables.Add(New tblOTPayTypeIncludeListDataTable(ds.Tables("tblOTPayTypeIncludeList")))
            End If
            If (Not (ds.Tables("tblPayPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayPeriodDataTable(ds.Tables("tblPayPeriod")))
            End If
            If (Not (ds.Tables("tblID")) Is Nothing) Then
                MyBase.Tables.Add(New tblIDDataTable(ds.Tables("tblID")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableppID = CType(MyBase.Tables("ppID"),ppIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableppID) Is Nothing) Then
                Me.tableppID.InitVars
            End If
        End If
        Me.tabletblTransCalc = CType(MyBase.Tables("tblTransCalc"),tblTransCalcDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransCalc) Is Nothing) Then
                Me.tabletblTransCalc.InitVars
            End If
        End If
        Me.tabletblShiftPart = CType(MyBase.Tables("tblShiftPart"),tblShiftPartDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblShiftPart) Is Nothing) Then
                Me.tabletblShiftPart.InitVars
            End If
        End If
        Me.tabletblIDCalc = CType(MyBase.Tables("tblIDCalc"),tblIDCalcDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblIDCalc) Is Nothing) Then
                Me.tabletblIDCalc.InitVars
            End If
        End If
        Me.tabletblPayTypeQualifyList = CType(MyBase.Tables("tblPayTypeQualifyList"),tblPayTypeQualifyListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayTypeQualifyList) Is Nothing) Then
                Me.tabletblPayTypeQualifyList.InitVars
            End If
        End If
        Me.tabletblTransPairs = CType(MyBase.Tables("tblTransPairs"),tblTransPairsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransPairs) Is Nothing) Then
                Me.tabletblTransPairs.InitVars
            End If
        End If
        Me.tableppJobsite = CType(MyBase.Tables("ppJobsite"),ppJobsiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableppJobsite) Is Nothing) Then
                Me.tableppJobsite.InitVars
            End If
        End If
        Me.tabletblNotes = CType(MyBase.Tables("tblNotes"),tblNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNotes) Is Nothing) Then
                Me.tabletblNotes.InitVars
            End If
        End If
        Me.tabletblTotalsold = CType(MyBase.Tables("tblTotalsold"),tblTotalsoldDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTotalsold) Is Nothing) Then
                Me.tabletblTotalsold.InitVars
            End If
        End If
        Me.tabletblTotals = CType(MyBase.Tables("tblTotals"),tblTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTotals) Is Nothing) Then
                Me.tabletblTotals.InitVars
            End If
        End If
        Me.tableppID2 = CType(MyBase.Tables("ppID2"),ppID2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableppID2) Is Nothing) Then
                Me.tableppID2.InitVars
            End If
        End If
        Me.tabletblTransAndID = CType(MyBase.Tables("tblTransAndID"),tblTransAndIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransAndID) Is Nothing) Then
                Me.tabletblTransAndID.InitVars
            End If
        End If
        Me.tableppClocks = CType(MyBase.Tables("ppClocks"),ppClocksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableppClocks) Is Nothing) Then
                Me.tableppClocks.InitVars
            End If
        End If
        Me.tabletblOTPayTypeIncludeList = CType(MyBase.Tables("tblOTPayTypeIncludeList"),tblOTPayTypeIncludeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOTPayTypeIncludeList) Is Nothing) Then
                Me.tabletblOTPayTypeIncludeList.InitVars
            End If
        End If
        Me.tabletblPayPeriod = CType(MyBase.Tables("tblPayPeriod"),tblPayPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayPeriod) Is Nothing) Then
                Me.tabletblPayPeriod.InitVars
            End If
        End If
        Me.tabletblID = CType(MyBase.Tables("tblID"),tblIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblID) Is Nothing) Then
                Me.tabletblID.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "tpDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/tpDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableppID = New ppIDDataTable()
        MyBase.Tables.Add(Me.tableppID)
        Me.tabletblTransCalc = New tblTransCalcDataTable()
        MyBase.Tables.Add(Me.tabletblTransCalc)
        Me.tabletblShiftPart = New tblShiftPartDataTable()
        MyBase.Tables.Add(Me.tabletblShiftPart)
        Me.tabletblIDCalc = New tblIDCalcDataTable()
        MyBase.Tables.Add(Me.tabletblIDCalc)
        Me.tabletblPayTypeQualifyList = New tblPayTypeQualifyListDataTable()
        MyBase.Tables.Add(Me.tabletblPayTypeQualifyList)
        Me.tabletblTransPairs = New tblTransPairsDataTable()
        MyBase.Tables.Add(Me.tabletblTransPairs)
        Me.tableppJobsite = New ppJobsiteDataTable()
        MyBase.Tables.Add(Me.tableppJobsite)
        Me.tabletblNotes = New tblNotesDataTable()
        MyBase.Tables.Add(Me.tabletblNotes)
        Me.tabletblTotalsold = New tblTotalsoldDataTable()
        MyBase.Tables.Add(Me.tabletblTotalsold)
        Me.tabletblTotals = New tblTotalsDataTable()
        MyBase.Tables.Add(Me.tabletblTotals)
        Me.tableppID2 = New ppID2DataTable()
        MyBase.Tables.Add(Me.tableppID2)
        Me.tabletblTransAndID = New tblTransAndIDDataTable()
        MyBase.Tables.Add(Me.tabletblTransAndID)
        Me.tableppClocks = New ppClocksDataTable()
        MyBase.Tables.Add(Me.tableppClocks)
        Me.tabletblOTPayTypeIncludeList = New tblOTPayTypeIncludeListDataTable()
        MyBase.Tables.Add(Me.tabletblOTPayTypeIncludeList)
        Me.tabletblPayPeriod = New tblPayPeriodDataTable()
        MyBase.Tables.Add(Me.tabletblPayPeriod)
        Me.tabletblID = New tblIDDataTable()
        MyBase.Tables.Add(Me.tabletblID)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeppID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblTransCalc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblShiftPart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblIDCalc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblPayTypeQualifyList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblTransPairs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeppJobsite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblNotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblTotalsold() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblTotals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeppID2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetblTransAndID() As Boolean
        Return false
    End Function
    
End Class
