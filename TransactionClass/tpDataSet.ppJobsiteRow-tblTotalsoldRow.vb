' Gives typed read and write access to single rows of three tables in tpDataSet: ppJobsite,
' tblNotes and tblTotalsold. Each property reads or writes one cell through the DataRow indexer.
' The indexer is keyed by a DataColumn object taken from the row's typed parent table, and reads
' convert the stored Object with CType. tblNotesRow and tblTotalsoldRow keep that parent table in
' a field that their constructor sets from Me.Table. Where a getter has a Try block, a failed cast
' is rethrown as StrongTypingException naming the table and column. For ppJobsite, Is...Null and
' Set...Null pairs let callers test or clear a cell before reading it. Option Strict Off would
' allow implicit narrowing, but every conversion here is written out as an explicit CType.
Option Strict Off
Option Explicit On

Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ppJobsiteRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns AltID as text. A DBNull cell fails the CType with InvalidCastException, and the
        ''' Catch turns that into StrongTypingException with the original as InnerException. Call
        ''' IsAltIDNull first to read this column without risking the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AltID() As String
            Get
                Try 
                    ' The indexer takes the DataColumn object rather than a column name, so no
                    ' name lookup happens on each read. tableppJobsite must already reference the
                    ' owning ppJobsite table when this runs.
                    Return CType(Me(Me.tableppJobsite.AltIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught, and the message always names DBNull;
                    ' the inner exception carries the actual cast failure. Other errors pass
                    ' through unchanged, such as the library's DeletedRowInaccessibleException for
                    ' a row in the Deleted state.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltID' in table 'ppJobsite' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer stores the value in the row's current version, or in the
                ' proposed version between BeginEdit and EndEdit, and raises the table's
                ' ColumnChanging and ColumnChanged events. A String-typed property cannot carry
                ' DBNull, so clearing the cell goes through SetAltIDNull instead.
                Me(Me.tableppJobsite.AltIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike its neighbours, this getter has no Try block, so a DBNull cell raises a plain
        ''' InvalidCastException rather than StrongTypingException. The Is...Null and Set...Null
        ''' pairs below offer no test for this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GeofenceEnable() As Boolean
            Get
                Return CType(Me(Me.tableppJobsite.GeofenceEnableColumn),Boolean)
            End Get
            Set
                ' The column's own DataType decides whether the boxed Boolean can be stored. A
                ' value the column cannot hold makes the DataRow indexer throw ArgumentException.
                Me(Me.tableppJobsite.GeofenceEnableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads Address under the same DBNull rule as AltID: check IsAddressNull first or be ready
        ''' for StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableppJobsite.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'ppJobsite' is DBNull.", e)
                End Try
            End Get
            Set
                ' An empty string is stored as an empty string, not as DBNull, so after assigning
                ' "" IsAddressNull still returns False and the getter returns "".
                Me(Me.tableppJobsite.AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The result is limited to the Integer range. If the column holds a wider type, an
        ''' out-of-range stored value fails the CType with OverflowException, which this Catch does
        ''' not handle.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Geofence() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableppJobsite.GeofenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Geofence' in table 'ppJobsite' is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer cannot express DBNull, so assigning 0 stores 0 and never empties the
                ' cell; use SetGeofenceNull for that.
                Me(Me.tableppJobsite.GeofenceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The coordinate is held as text. Neither accessor parses the value or checks its range,
        ''' so a caller that needs a number must parse the returned string itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GPSx() As String
            Get
                Try 
                    Return CType(Me(Me.tableppJobsite.GPSxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GPSx' in table 'ppJobsite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableppJobsite.GPSxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mirrors GPSx on GPSyColumn. The two cells are written independently, so nothing here
        ''' stops one being DBNull while the other holds text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GPSy() As String
            Get
                Try 
                    Return CType(Me(Me.tableppJobsite.GPSyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GPSy' in table 'ppJobsite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableppJobsite.GPSyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull compares the current value with DBNull. When it returns True, reading
        ''' AltID would throw StrongTypingException, so callers test here before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAltIDNull() As Boolean
            Return Me.IsNull(Me.tableppJobsite.AltIDColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. After this call IsAltIDNull returns
        ''' True until a non-null value is assigned, and the write raises the same column-change
        ''' events as a normal assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAltIDNull()
            Me(Me.tableppJobsite.AltIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here; an Address holding an empty string reports False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableppJobsite.AddressColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull straight into the cell, bypassing the String-typed Address property, which
        ''' has no way to carry it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAddressNull()
            Me(Me.tableppJobsite.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: when the Geofence cell holds DBNull this returns True, and reading Geofence
        ''' would throw StrongTypingException. When the cell holds 0 it returns False and Geofence
        ''' reads 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGeofenceNull() As Boolean
            Return Me.IsNull(Me.tableppJobsite.GeofenceColumn)
        End Function
        
        ''' <summary>
        ''' Empties the Geofence cell. Afterwards IsGeofenceNull returns True and the Geofence
        ''' getter throws until an Integer is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGeofenceNull()
            Me(Me.tableppJobsite.GeofenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the GPSx cell holds DBNull; any text, including an empty string, gives
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGPSxNull() As Boolean
            Return Me.IsNull(Me.tableppJobsite.GPSxColumn)
        End Function
        
        ''' <summary>
        ''' Clears GPSx alone; GPSy keeps its value unless SetGPSyNull is also called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGPSxNull()
            Me(Me.tableppJobsite.GPSxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the GPSy cell holds DBNull; pair it with IsGPSxNull when both coordinates
        ''' are needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGPSyNull() As Boolean
            Return Me.IsNull(Me.tableppJobsite.GPSyColumn)
        End Function
        
        ''' <summary>
        ''' Clears GPSy alone, leaving GPSx as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGPSyNull()
            Me(Me.tableppJobsite.GPSyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblNotesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed owning table, set once by the constructor so every property reaches its
        ''' DataColumn objects without casting Me.Table again.
        ''' </summary>
        Private tabletblNotes As tblNotesDataTable
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. The DataRowBuilder comes from a
        ''' DataTable as it creates rows, and MyBase.New must run first because it attaches the row
        ''' to the table that the next step reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the builder belongs to a table of any
            ' other type, so these rows can only belong to a tblNotesDataTable.
            Me.tabletblNotes = CType(Me.Table,tblNotesDataTable)
        End Sub
        
        ''' <summary>
        ''' None of the getters in this class wraps its CType in Try. A DBNull cell therefore
        ''' surfaces as a plain InvalidCastException instead of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdxNotes() As Integer
            Get
                Return CType(Me(Me.tabletblNotes.IdxNotesColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNotes.IdxNotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stored DateTime is returned exactly as kept in the row, with no time-zone or
        ''' date-only adjustment. A DBNull cell raises InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoteDate() As Date
            Get
                Return CType(Me(Me.tabletblNotes.NoteDateColumn),Date)
            End Get
            Set
                Me(Me.tabletblNotes.NoteDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 0 is an ordinary stored value here, not a marker for absence; a cell without a value is
        ''' DBNull and makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxID() As Integer
            Get
                Return CType(Me(Me.tabletblNotes.idxIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNotes.idxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read without a null check: a DBNull cell throws InvalidCastException, while an empty
        ''' string reads back as "".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                Return CType(Me(Me.tabletblNotes.NoteColumn),String)
            End Get
            Set
                Me(Me.tabletblNotes.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxNoteType() As Integer
            Get
                Return CType(Me(Me.tabletblNotes.idxNoteTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNotes.idxNoteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxIDFrom() As Integer
            Get
                Return CType(Me(Me.tabletblNotes.idxIDFromColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNotes.idxIDFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' False and DBNull are different states for this flag; only a stored False reads back
        ''' without an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeRequest() As Boolean
            Get
                Return CType(Me(Me.tabletblNotes.TimeRequestColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNotes.TimeRequestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored as given. These accessors do not check that ReqDateFrom is earlier
        ''' than ReqDateTo, so any ordering between the two is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqDateFrom() As Date
            Get
                Return CType(Me(Me.tabletblNotes.ReqDateFromColumn),Date)
            End Get
            Set
                Me(Me.tabletblNotes.ReqDateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of ReqDateFrom: setting one date never changes or validates the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqDateTo() As Date
            Get
                Return CType(Me(Me.tabletblNotes.ReqDateToColumn),Date)
            End Get
            Set
                Me(Me.tabletblNotes.ReqDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read with no DBNull handling, like every getter in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqidxTransType() As Integer
            Get
                Return CType(Me(Me.tabletblNotes.ReqidxTransTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNotes.ReqidxTransTypeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTotalsoldRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same pattern as tblNotesRow: MyBase.New attaches the row to its table, then the typed
        ''' table is cached in tabletblTotalsold for every accessor below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not a tblTotalsoldDataTable, so no
            ' accessor below can run against a table of another type.
            Me.tabletblTotalsold = CType(Me.Table,tblTotalsoldDataTable)
        End Sub
        
        ''' <summary>
        ''' The only getter below without a Try block, so DBNull here gives a raw
        ''' InvalidCastException. The value is a 64-bit Long, so storing it in an Integer must
        ''' narrow it, and values above 2,147,483,647 would overflow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxTotals() As Long
            Get
                Return CType(Me(Me.tabletblTotalsold.idxTotalsColumn),Long)
            End Get
            Set
                Me(Me.tabletblTotalsold.idxTotalsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every getter from here on wraps its CType in Try, so a DBNull cell reports
        ''' StrongTypingException naming tblTotalsold and the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxPayPeriod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.idxPayPeriodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxPayPeriod' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.idxPayPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxID2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.idxID2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxID2' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.idxID2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The square brackets escape the name so the property can be called Exception. Code in
        ''' this class that means the framework type qualifies it, as every Catch clause here does
        ''' with Global.System.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property [Exception]() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.ExceptionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exception' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.ExceptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransTotal, DailyTotal, RegularTotal, RunningTotal and the other totals are stored and
        ''' read independently. None of these accessors derives one total from another, so whoever
        ''' writes them keeps related totals consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.TransTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTotal' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.TransTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DailyTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.DailyTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyTotal' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.DailyTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegularTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.RegularTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTotal' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.RegularTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored number as it is and does no accumulation; a RunningTotal
        ''' only changes when a caller assigns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RunningTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.RunningTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunningTotal' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.RunningTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OT1Total, OT2Total and OT3Total are separate Integer cells with the same DBNull rule;
        ''' none is computed from the others here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OT1Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.OT1TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1Total' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.OT1TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OT2Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.OT2TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2Total' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.OT2TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OT3Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.OT3TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3Total' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.OT3TotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Byte type limits the property to 0 through 255. If the column holds a wider type, a
        ''' stored value such as 300 fails the CType with OverflowException, which the
        ''' InvalidCastException handler does not catch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.StatusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.TransDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PR4Total, PR5Total and PR6Total follow the same Integer pattern with the same
        ''' StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PR4Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.PR4TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR4Total' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.PR4TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PR5Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.PR5TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR5Total' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.PR5TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PR6Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.PR6TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR6Total' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.PR6TotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Coordinate text stored in this table's own GPSx column. These accessors do not link it
        ''' to the GPSx of ppJobsiteRow, so the two can differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GPSx() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.GPSxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GPSx' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.GPSxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GPSy() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.GPSyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GPSy' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.GPSyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another independent total; assigning it does not affect DailyTotal or RunningTotal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeekTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.WeekTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekTotal' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.WeekTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxTransaction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.idxTransactionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxTransaction' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.idxTransactionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from TransDate: the two dates use separate columns, and these accessors never
        ''' copy one into the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcAsTransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.CalcAsTransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcAsTransDate' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTotalsold.CalcAsTransDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte like Status, with the same 0 through 255 range and the same StrongTypingException
        ''' on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OnTimeStatus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblTotalsold.OnTimeStatusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeStatus' in table 'tblTotalsold' is DBNull.", e)
                End Try
            End Get
            Set
                ' Like every setter here, this boxes the value and assigns it through the DataRow
                ' indexer, raising the table's column-change events and throwing ArgumentException
                ' if the column cannot store it.
                Me(Me.tabletblTotalsold.OnTimeStatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
