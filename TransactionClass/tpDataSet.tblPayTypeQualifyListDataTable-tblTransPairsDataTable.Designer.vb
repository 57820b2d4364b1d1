Option Strict Off
Option Explicit On

Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPayTypeQualifyListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayTypeQualifyListRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtblPayTypeQualifyListRow(ByVal row As tblPayTypeQualifyListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddtblPayTypeQualifyListRow(ByVal idxTransType As Short, ByVal idxPayClass As Short) As tblPayTypeQualifyListRow
            Dim rowtblPayTypeQualifyListRow As tblPayTypeQualifyListRow = CType(Me.NewRow,tblPayTypeQualifyListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idxTransType, idxPayClass}
            rowtblPayTypeQualifyListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPayTypeQualifyListRow)
            Return rowtblPayTypeQualifyListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByIdxPayTypeQualifyList(ByVal IdxPayTypeQualifyList As Integer) As tblPayTypeQualifyListRow
            Return CType(Me.Rows.Find(New Object() {IdxPayTypeQualifyList}),tblPayTypeQualifyListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPayTypeQualifyListDataTable = CType(MyBase.Clone,tblPayTypeQualifyListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPayTypeQualifyListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIdxPayTypeQualifyList = MyBase.Columns("IdxPayTypeQualifyList")
            Me.columnidxTransType = MyBase.Columns("idxTransType")
            Me.columnidxPayClass = MyBase.Columns("idxPayClass")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdxPayTypeQualifyList = New Global.System.Data.DataColumn("IdxPayTypeQualifyList", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdxPayTypeQualifyList)
            Me.columnidxTransType = New Global.System.Data.DataColumn("idxTransType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxTransType)
            Me.columnidxPayClass = New Global.System.Data.DataColumn("idxPayClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxPayClass)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdxPayTypeQualifyList}, true))
            Me.columnIdxPayTypeQualifyList.AutoIncrement = true
            Me.columnIdxPayTypeQualifyList.AutoIncrementSeed = -1
            Me.columnIdxPayTypeQualifyList.AutoIncrementStep = -1
            Me.columnIdxPayTypeQualifyList.AllowDBNull = false
            Me.columnIdxPayTypeQualifyList.ReadOnly = true
            Me.columnIdxPayTypeQualifyList.Unique = true
            Me.columnidxTransType.AllowDBNull = false
            Me.columnidxPayClass.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewtblPayTypeQualifyListRow() As tblPayTypeQualifyListRow
            Return CType(Me.NewRow,tblPayTypeQualifyListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPayTypeQualifyListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPayTypeQualifyListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPayTypeQualifyListRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPayTypeQualifyListRowChanged(Me, New tblPayTypeQualifyListRowChangeEvent(CType(e.Row,tblPayTypeQualifyListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPayTypeQualifyListRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPayTypeQualifyListRowChanging(Me, New tblPayTypeQualifyListRowChangeEvent(CType(e.Row,tblPayTypeQualifyListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPayTypeQualifyListRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPayTypeQualifyListRowDeleted(Me, New tblPayTypeQualifyListRowChangeEvent(CType(e.Row,tblPayTypeQualifyListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPayTypeQualifyListRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPayTypeQualifyListRowDeleting(Me, New tblPayTypeQualifyListRowChangeEvent(CType(e.Row,tblPayTypeQualifyListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovetblPayTypeQualifyListRow(ByVal row As tblPayTypeQualifyListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As tpDataSet = New tpDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblPayTypeQualifyListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblTransPairsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransPairsRow)
        
        Private columnidxIN As Global.System.Data.DataColumn
        
        Private columnidxPayPeriodIN As Global.System.Data.DataColumn
        
        Private columnStatusIN As Global.System.Data.DataColumn
        
        Private columnSortDate As Global.System.Data.DataColumn
        
        Private columnCalcAsIN As Global.System.Data.DataColumn
        
        Private columnOnTimeStatusIN As Global.System.Data.DataColumn
        
        Private columnTransTotalIN As Global.System.Data.DataColumn
        
        Private columnDailyTotalIN As Global.System.Data.DataColumn
        
        Private columnWeekTotalIN As Global.System.Data.DataColumn
        
        Private columnRunningTotalIN As Global.System.Data.DataColumn
        
        Private columnTimeAmountIN As Global.System.Data.DataColumn
        
        Private columnRegularTotalIN As Global.System.Data.DataColumn
        
        Private columnOT1TotalIN As Global.System.Data.DataColumn
        
        Private columnRegularTimeIN As Global.System.Data.DataColumn
        
        Private columnOT1IN As Global.System.Data.DataColumn
        
        Private columnidxPairIN As Global.System.Data.DataColumn
        
        Private columnOnTimeAmountIN As Global.System.Data.DataColumn
        
        Private columnSnappedIN As Global.System.Data.DataColumn
        
        Private columnTransTypeIN As Global.System.Data.DataColumn
        
        Private columnAutoLunchValueIN As Global.System.Data.DataColumn
        
        Private columnOutTransTotalIN As Global.System.Data.DataColumn
        
        Private columnDollarAmountIN As Global.System.Data.DataColumn
        
        Private columnLeaveUnSnappedIN As Global.System.Data.DataColumn
        
        Private columnidxOUT As Global.System.Data.DataColumn
        
        Private columnidxPayPeriodOUT As Global.System.Data.DataColumn
        
        Private columnStatusOUT As Global.System.Data.DataColumn
        
        Private columnTransDateOUT As Global.System.Data.DataColumn
        
        Private columnCalcAsOUT As Global.System.Data.DataColumn
        
        Private columnOnTimeOUT As Global.System.Data.DataColumn
        
        Private columnTransTotalOUT As Global.System.Data.DataColumn
        
        Private columnDailyTotalOUT As Global.System.Data.DataColumn
        
        Private columnWeekTotalOUT As Global.System.Data.DataColumn
        
        Private columnRunningTotalOUT As Global.System.Data.DataColumn
        
        Private columnTimeAmountOUT As Global.System.Data.DataColumn
        
        Private columnRegularTotalOUT As Global.System.Data.DataColumn
        
        Private columnOT1TotalOUT As Global.System.Data.DataColumn
        
        Private columnRegularTimeOUT As Global.System.Data.DataColumn
        
        Private columnOT1OUT As Global.System.Data.DataColumn
        
        Private columnidxPairOUT As Global.System.Data.DataColumn
        
        Private columnidxIDIN As Global.System.Data.DataColumn
        
        Private columnIDName As Global.System.Data.DataColumn
        
        Private columnidxID2IN As Global.System.Data.DataColumn
        
        Private columniButtonColor As Global.System.Data.DataColumn
        
        Private columnShortDescription As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnidxCompany As Global.System.Data.DataColumn
        
        Private columnidxShift As Global.System.Data.DataColumn
        
        Private columnidxID2OUT As Global.System.Data.DataColumn
        
        Private columnidxIDOUT As Global.System.Data.DataColumn
        
        Private columnTransTypeOUT As Global.System.Data.DataColumn
        
        Private columnOT2IN As Global.System.Data.DataColumn
        
        Private columnOT3IN As Global.System.Data.DataColumn
        
        Private columnOT2TotalIN As Global.System.Data.DataColumn
        
        Private columnOT3TotalIN As Global.System.Data.DataColumn
        
        Private columnOT2OUT As Global.System.Data.DataColumn
        
        Private columnOT3OUT As Global.System.Data.DataColumn
        
        Private columnOT2TotalOUT As Global.System.Data.DataColumn
        
        Private columnOT3TotalOUT As Global.System.Data.DataColumn
        
        Private columnNameClockIN As Global.System.Data.DataColumn
        
        Private columnIgnoreIN As Global.System.Data.DataColumn
        
        Private columnIgnoreOUT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTransPairs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxPayPeriodINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxPayPeriodIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SortDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CalcAsINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcAsIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OnTimeStatusINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnTimeStatusIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransTotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransTotalIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DailyTotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDailyTotalIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeekTotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekTotalIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RunningTotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunningTotalIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeAmountINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeAmountIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegularTotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularTotalIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT1TotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1TotalIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegularTimeINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularTimeIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT1INColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1IN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxPairINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxPairIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OnTimeAmountINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnTimeAmountIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SnappedINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnappedIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransTypeINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransTypeIN
            End Get
        End Property
        
    End Class
    
End Class
