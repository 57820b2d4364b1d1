' Defines a strongly typed DataTable of transaction pairs whose columns come in parallel IN and
' OUT groups, followed by further ID, text and OT2/OT3 columns. Each ...Column property returns a
' DataColumn field that InitVars fills by looking the column up by name, so the accessors only
' mean something once InitVars has run on that instance, and Clone reruns it on the copy for this
' reason. Rows are added either as ready-made rows or from 59 typed arguments that
' AddtblTransPairsRow packs by position into a 61-slot value array, with placeholders for idxIN
' and idxOUT. Count and the default Item property give indexed, typed access to Rows.
Option Strict Off
Option Explicit On

Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTransPairsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransPairsRow)
        
        ''' <summary>
        ''' Like every ...Column accessor here, this returns a cached field rather than searching
        ''' Columns, so it costs nothing per call but reflects only the last InitVars run. It is
        ''' Nothing if InitVars has not run or found no column named AutoLunchValueIN. The
        ''' AutoLunchValueIN argument of AddtblTransPairsRow lands in slot 19 of the value array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoLunchValueINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLunchValueIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutTransTotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutTransTotalIN
            End Get
        End Property
        
        ''' <summary>
        ''' The DollarAmountIN argument is the only Decimal in AddtblTransPairsRow and fills slot
        ''' 21. ItemArray converts each element to its column's data type, so a mismatch fails when
        ''' the row's values are set, before the row is ever added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarAmountINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarAmountIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeaveUnSnappedINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaveUnSnappedIN
            End Get
        End Property
        
        ''' <summary>
        ''' No AddtblTransPairsRow argument feeds this column. Slot 23 of the value array is
        ''' Nothing, and ItemArray leaves a column untouched for a Nothing element, so a row built
        ''' that way keeps whatever value the column assigns on NewRow. The same holds for idxIN at
        ''' slot 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxPayPeriodOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxPayPeriodOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusOUT
            End Get
        End Property
        
        ''' <summary>
        ''' The TransDateOUT argument sits in slot 26, three places after the idxOUT placeholder at
        ''' 23 (24 is idxPayPeriodOUT, 25 is StatusOUT). At the mirrored IN position, slot 3, the
        ''' argument is SortDate, so the two groups line up by position, not name for name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransDateOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransDateOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CalcAsOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcAsOUT
            End Get
        End Property
        
        ''' <summary>
        ''' OnTimeOUT (slot 28) lines up by position with OnTimeStatusIN (slot 5), 23 slots apart
        ''' like every mirrored pair; both arguments are Byte.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OnTimeOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnTimeOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransTotalOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransTotalOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DailyTotalOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDailyTotalOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeekTotalOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekTotalOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RunningTotalOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunningTotalOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeAmountOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeAmountOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegularTotalOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularTotalOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT1TotalOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1TotalOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegularTimeOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularTimeOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT1OUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1OUT
            End Get
        End Property
        
        ''' <summary>
        ''' idxPairOUT fills slot 38, the last of the OUT group that runs from 24 to 38 and mirrors
        ''' slots 1 to 15 of the IN group. The IN group carries seven more values past its mirror
        ''' (slots 16 to 22, OnTimeAmountIN to LeaveUnSnappedIN) that have no counterpart inside the
        ''' OUT group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxPairOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxPairOUT
            End Get
        End Property
        
        ''' <summary>
        ''' From slot 39 onward the value array leaves the IN/OUT groups. idxIDIN opens a run of
        ''' columns (slots 39 to 49) that mixes IN and OUT names and holds four of the five String
        ''' arguments: IDName, iButtonColor, ShortDescription and Color.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxIDINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxIDIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxID2INColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxID2IN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iButtonColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniButtonColor
            End Get
        End Property
        
        ''' <summary>
        ''' Passing Nothing for a String argument such as ShortDescription puts a null element in
        ''' the value array, so ItemArray skips that slot and the column keeps its default.
        ''' Value-type arguments cannot do this, because Nothing becomes 0, False or the zero Date
        ''' before it reaches the array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxShift
            End Get
        End Property
        
        ''' <summary>
        ''' idxID2OUT (slot 47) and idxIDOUT (slot 48) follow idxShift, while idxIDIN and idxID2IN
        ''' sit at slots 39 and 41. The IN pair runs ID then ID2 but the OUT pair runs ID2 then ID,
        ''' and since all four are Integer, swapped arguments compile and store without complaint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxID2OUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxID2OUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxIDOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxIDOUT
            End Get
        End Property
        
        ''' <summary>
        ''' TransTypeOUT is a Short at slot 49, well away from TransTypeIN at slot 18, and it closes
        ''' the mixed run that started at slot 39.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransTypeOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransTypeOUT
            End Get
        End Property
        
        ''' <summary>
        ''' The OT2/OT3 columns come late in the value array, slots 50 to 57, ordered as IN values,
        ''' IN totals, OUT values, OUT totals. OT1IN and OT1TotalIN sit inside the IN group instead,
        ''' at slots 14 and 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT2INColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2IN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT3INColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3IN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT2TotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2TotalIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT3TotalINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3TotalIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT2OUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2OUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT3OUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3OUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT2TotalOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2TotalOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OT3TotalOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3TotalOUT
            End Get
        End Property
        
        ''' <summary>
        ''' NameClockIN, IgnoreIN and IgnoreOUT fill the final slots 58, 59 and 60. That makes the
        ''' array 61 long: 59 arguments plus the two placeholders. Any added column needs its own
        ''' argument placed at the slot equal to its ordinal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NameClockINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameClockIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IgnoreINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIgnoreIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IgnoreOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIgnoreOUT
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which includes rows marked Deleted until changes are accepted, so
        ''' this is not a count of live rows. Browsable(false) keeps it out of designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) returns the row at position i in Rows, cast to the typed
        ''' row. An index outside 0 to Count - 1 makes the Rows indexer throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblTransPairsRow
            Get
                Return CType(Me.Rows(index),tblTransPairsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events can be raised only by code inside this class, because Visual Basic
        ''' allows RaiseEvent only in the declaring type. Handlers use
        ''' tblTransPairsRowChangeEventHandler rather than the base table's untyped row-change
        ''' handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblTransPairsRowChanging As tblTransPairsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblTransPairsRowChanged As tblTransPairsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblTransPairsRowDeleting As tblTransPairsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblTransPairsRowDeleted As tblTransPairsRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller built, normally with NewRow on this table. Rows.Add throws if the
        ''' row belongs to another table or is already in this one, and it checks constraints at
        ''' this point rather than while values were being set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtblTransPairsRow(ByVal row As tblTransPairsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Every column except idxIN and idxOUT receives an
        ''' argument, by position, so the parameter order is tied to the table's column order. Many
        ''' neighbouring parameters share a type (Integer, Short, Byte), so arguments passed in the
        ''' wrong order still compile and land in the wrong columns. The added row is returned so
        ''' the caller can read values the table filled in, such as the two placeholder columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddtblTransPairsRow( _
                    ByVal idxPayPeriodIN As Short,  _
                    ByVal StatusIN As Byte,  _
                    ByVal SortDate As Date,  _
                    ByVal CalcAsIN As Date,  _
                    ByVal OnTimeStatusIN As Byte,  _
                    ByVal TransTotalIN As Integer,  _
                    ByVal DailyTotalIN As Integer,  _
                    ByVal WeekTotalIN As Integer,  _
                    ByVal RunningTotalIN As Integer,  _
                    ByVal TimeAmountIN As Short,  _
                    ByVal RegularTotalIN As Integer,  _
                    ByVal OT1TotalIN As Integer,  _
                    ByVal RegularTimeIN As Integer,  _
                    ByVal OT1IN As Integer,  _
                    ByVal idxPairIN As Long,  _
                    ByVal OnTimeAmountIN As Short,  _
                    ByVal SnappedIN As Boolean,  _
                    ByVal TransTypeIN As Short,  _
                    ByVal AutoLunchValueIN As Short,  _
                    ByVal OutTransTotalIN As Integer,  _
                    ByVal DollarAmountIN As Decimal,  _
                    ByVal LeaveUnSnappedIN As Boolean,  _
                    ByVal idxPayPeriodOUT As Short,  _
                    ByVal StatusOUT As Byte,  _
                    ByVal TransDateOUT As Date,  _
                    ByVal CalcAsOUT As Date,  _
                    ByVal OnTimeOUT As Byte,  _
                    ByVal TransTotalOUT As Integer,  _
                    ByVal DailyTotalOUT As Integer,  _
                    ByVal WeekTotalOUT As Integer,  _
                    ByVal RunningTotalOUT As Integer,  _
                    ByVal TimeAmountOUT As Short,  _
                    ByVal RegularTotalOUT As Integer,  _
                    ByVal OT1TotalOUT As Integer,  _
                    ByVal RegularTimeOUT As Integer,  _
                    ByVal OT1OUT As Integer,  _
                    ByVal idxPairOUT As Long,  _
                    ByVal idxIDIN As Integer,  _
                    ByVal IDName As String,  _
                    ByVal idxID2IN As Integer,  _
                    ByVal iButtonColor As String,  _
                    ByVal ShortDescription As String,  _
                    ByVal Color As String,  _
                    ByVal idxCompany As Integer,  _
                    ByVal idxShift As Integer,  _
                    ByVal idxID2OUT As Integer,  _
                    ByVal idxIDOUT As Integer,  _
                    ByVal TransTypeOUT As Short,  _
                    ByVal OT2IN As Integer,  _
                    ByVal OT3IN As Integer,  _
                    ByVal OT2TotalIN As Integer,  _
                    ByVal OT3TotalIN As Integer,  _
                    ByVal OT2OUT As Integer,  _
                    ByVal OT3OUT As Integer,  _
                    ByVal OT2TotalOUT As Integer,  _
                    ByVal OT3TotalOUT As Integer,  _
                    ByVal NameClockIN As String,  _
                    ByVal IgnoreIN As Boolean,  _
                    ByVal IgnoreOUT As Boolean) As tblTransPairsRow
            ' NewRow returns a detached row that already carries the column defaults. The CType
            ' succeeds only because this table produces tblTransPairsRow instances. Because the
            ' row is not yet in Rows, no event fires and no constraint is checked until Rows.Add
            ' below.
            Dim rowtblTransPairsRow As tblTransPairsRow = CType(Me.NewRow,tblTransPairsRow)
            ' Slot i is written to the column with ordinal i. Slot 0 is Nothing for idxIN, slots 1
            ' to 22 hold idxPayPeriodIN through LeaveUnSnappedIN, slot 23 is Nothing for idxOUT,
            ' and slots 24 to 60 hold the remaining 37 arguments in parameter order, for 61
            ' elements in all.
            Dim columnValuesArray() As Object = New Object() {Nothing, idxPayPeriodIN, StatusIN, SortDate, CalcAsIN, OnTimeStatusIN, TransTotalIN, DailyTotalIN, WeekTotalIN, RunningTotalIN, TimeAmountIN, RegularTotalIN, OT1TotalIN, RegularTimeIN, OT1IN, idxPairIN, OnTimeAmountIN, SnappedIN, TransTypeIN, AutoLunchValueIN, OutTransTotalIN, DollarAmountIN, LeaveUnSnappedIN, Nothing, idxPayPeriodOUT, StatusOUT, TransDateOUT, CalcAsOUT, OnTimeOUT, TransTotalOUT, DailyTotalOUT, WeekTotalOUT, RunningTotalOUT, TimeAmountOUT, RegularTotalOUT, OT1TotalOUT, RegularTimeOUT, OT1OUT, idxPairOUT, idxIDIN, IDName, idxID2IN, iButtonColor, ShortDescription, Color, idxCompany, idxShift, idxID2OUT, idxIDOUT, TransTypeOUT, OT2IN, OT3IN, OT2TotalIN, OT3TotalIN, OT2OUT, OT3OUT, OT2TotalOUT, OT3TotalOUT, NameClockIN, IgnoreIN, IgnoreOUT}
            ' ItemArray assigns slot by slot. A Nothing element leaves its column as NewRow set
            ' it, other elements are converted to the column type, and a value that cannot convert
            ' throws. An array longer than the column count is rejected; a shorter one leaves the
            ' trailing columns unset.
            rowtblTransPairsRow.ItemArray = columnValuesArray
            ' Adding attaches the row, lets the table raise its row-change events and enforces
            ' constraints such as non-null and uniqueness. If it throws, the fully populated row
            ' stays detached and is not in the table.
            Me.Rows.Add(rowtblTransPairsRow)
            Return rowtblTransPairsRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, without rows, into an instance obtained from
        ''' CreateInstance. InitVars then runs on the copy so its ...Column accessors return the
        ''' copy's own DataColumn objects, found by name, rather than this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTransPairsDataTable = CType(MyBase.Clone,tblTransPairsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and other DataTable copy operations call this to get a fresh instance.
        ''' Returning tblTransPairsDataTable rather than a plain DataTable is what lets Clone cast
        ''' its result to this type without an InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransPairsDataTable()
        End Function
        
        ''' <summary>
        ''' Refreshes every cached column field by name from Columns. It must run after the columns
        ''' exist and again whenever the column objects are replaced, as on Clone. Columns(name)
        ''' yields Nothing for a name it cannot find, so a renamed or removed column leaves its
        ''' field Nothing and the accessor returns Nothing instead of this method failing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' idxIN is looked up like every other column even though AddtblTransPairsRow never
            ' supplies its value. String lookup in Columns falls back to a case-insensitive match
            ' when no exact-case name exists.
            Me.columnidxIN = MyBase.Columns("idxIN")
            Me.columnidxPayPeriodIN = MyBase.Columns("idxPayPeriodIN")
            Me.columnStatusIN = MyBase.Columns("StatusIN")
            Me.columnSortDate = MyBase.Columns("SortDate")
            Me.columnCalcAsIN = MyBase.Columns("CalcAsIN")
            Me.columnOnTimeStatusIN = MyBase.Columns("OnTimeStatusIN")
            Me.columnTransTotalIN = MyBase.Columns("TransTotalIN")
            Me.columnDailyTotalIN = MyBase.Columns("DailyTotalIN")
            Me.columnWeekTotalIN = MyBase.Columns("WeekTotalIN")
            Me.columnRunningTotalIN = MyBase.Columns("RunningTotalIN")
            Me.columnTimeAmountIN = MyBase.Columns("TimeAmountIN")
            Me.columnRegularTotalIN = MyBase.Columns("RegularTotalIN")
            Me.columnOT1TotalIN = MyBase.Columns("OT1TotalIN")
            Me.columnRegularTimeIN = MyBase.Columns("RegularTimeIN")
            Me.columnOT1IN = MyBase.Columns("OT1IN")
            Me.columnidxPairIN = MyBase.Columns("idxPairIN")
            Me.columnOnTimeAmountIN = MyBase.Columns("OnTimeAmountIN")
            Me.columnSnappedIN = MyBase.Columns("SnappedIN")
            Me.columnTransTypeIN = MyBase.Columns("TransTypeIN")
            Me.columnAutoLunchValueIN = MyBase.Columns("AutoLunchValueIN")
            Me.columnOutTransTotalIN = MyBase.Columns("OutTransTotalIN")
            Me.columnDollarAmountIN = MyBase.Columns("DollarAmountIN")
            Me.columnLeaveUnSnappedIN = MyBase.Columns("LeaveUnSnappedIN")
            ' idxOUT is the second placeholder column and marks the switch from IN fields to OUT
            ' fields. These lookups follow the same sequence as the value array, but they only
            ' read columns by name and do not set ordinals, so reordering these lines changes
            ' nothing.
            Me.columnidxOUT = MyBase.Columns("idxOUT")
            Me.columnidxPayPeriodOUT = MyBase.Columns("idxPayPeriodOUT")
            Me.columnStatusOUT = MyBase.Columns("StatusOUT")
            Me.columnTransDateOUT = MyBase.Columns("TransDateOUT")
            Me.columnCalcAsOUT = MyBase.Columns("CalcAsOUT")
            Me.columnOnTimeOUT = MyBase.Columns("OnTimeOUT")
            Me.columnTransTotalOUT = MyBase.Columns("TransTotalOUT")
            Me.columnDailyTotalOUT = MyBase.Columns("DailyTotalOUT")
            Me.columnWeekTotalOUT = MyBase.Columns("WeekTotalOUT")
            Me.columnRunningTotalOUT = MyBase.Columns("RunningTotalOUT")
            Me.columnTimeAmountOUT = MyBase.Columns("TimeAmountOUT")
            Me.columnRegularTotalOUT = MyBase.Columns("RegularTotalOUT")
            Me.columnOT1TotalOUT = MyBase.Columns("OT1TotalOUT")
            Me.columnRegularTimeOUT = MyBase.Columns("RegularTimeOUT")
            Me.columnOT1OUT = MyBase.Columns("OT1OUT")
            Me.columnidxPairOUT = MyBase.Columns("idxPairOUT")
            ' The remaining lookups cover the mixed run, then the OT2/OT3 group and the final
            ' three columns, the same order as slots 39 to 60 of the value array.
            Me.columnidxIDIN = MyBase.Columns("idxIDIN")
            Me.columnIDName = MyBase.Columns("IDName")
            Me.columnidxID2IN = MyBase.Columns("idxID2IN")
            Me.columniButtonColor = MyBase.Columns("iButtonColor")
            Me.columnShortDescription = MyBase.Columns("ShortDescription")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnidxCompany = MyBase.Columns("idxCompany")
            Me.columnidxShift = MyBase.Columns("idxShift")
            Me.columnidxID2OUT = MyBase.Columns("idxID2OUT")
            Me.columnidxIDOUT = MyBase.Columns("idxIDOUT")
            Me.columnTransTypeOUT = MyBase.Columns("TransTypeOUT")
            Me.columnOT2IN = MyBase.Columns("OT2IN")
            Me.columnOT3IN = MyBase.Columns("OT3IN")
            Me.columnOT2TotalIN = MyBase.Columns("OT2TotalIN")
            Me.columnOT3TotalIN = MyBase.Columns("OT3TotalIN")
            Me.columnOT2OUT = MyBase.Columns("OT2OUT")
            Me.columnOT3OUT = MyBase.Columns("OT3OUT")
            Me.columnOT2TotalOUT = MyBase.Columns("OT2TotalOUT")
            Me.columnOT3TotalOUT = MyBase.Columns("OT3TotalOUT")
            Me.columnNameClockIN = MyBase.Columns("NameClockIN")
            Me.columnIgnoreIN = MyBase.Columns("IgnoreIN")
            ' IgnoreOUT is the last of 61 lookups, one per slot of the value array. A new column
            ' needs a field, a lookup line here and an accessor; without the lookup, its field and
            ' accessor stay Nothing.
            Me.columnIgnoreOUT = MyBase.Columns("IgnoreOUT")
        End Sub
        
    End Class
    
End Class
