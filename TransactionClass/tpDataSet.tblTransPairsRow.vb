' Gives strongly typed access to the cells of one tblTransPairs row, nested inside the tpDataSet
' DataSet subclass. Every property reads or writes its cell through the DataRow indexer, keyed by
' a DataColumn taken from the tabletblTransPairs reference, so that table's column objects must
' exist before any property is used. Getters convert the stored Object with CType. They turn the
' InvalidCastException raised for a DBNull cell into a StrongTypingException that names the column
' and table. Setters hand the value straight to the indexer, which converts and validates it
' against the column. Many OUT-suffixed names repeat an IN-suffixed one, such as CalcAs and
' TransTotal, but each is a separate column and nothing here keeps the two groups in step.
Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTransPairsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' SortDate reads a Date cell. If the cell is DBNull, for example in a row from NewRow
        ''' whose column has no DefaultValue, the read throws instead of returning Date.MinValue, so
        ''' code that may meet empty cells should test DataRow.IsNull on the column first. The
        ''' DebuggerNonUserCode attribute makes the debugger step over these accessors when Just My
        ''' Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SortDate() As Date
            Get
                ' The Try wraps only the read and conversion. CType on an Object goes through the
                ' VB runtime conversion, which throws InvalidCastException for DBNull.Value. Only
                ' that exception type is caught, so others from the indexer, such as reading a
                ' deleted row, pass through unchanged.
                Try 
                    ' The indexer returns the row's default version: the proposed value while an
                    ' edit is open, otherwise the current value.
                    Return CType(Me(Me.tabletblTransPairs.SortDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes the InnerException, so the original conversion
                    ' error stays visible in a debugger or log.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortDate' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter boxes the Date and passes it to the indexer. The indexer converts it
                ' to the column's DataType, checks constraints such as uniqueness, and raises
                ' ColumnChanging and ColumnChanged. Because Date is a value type, this setter can
                ' never store DBNull.
                Me(Me.tabletblTransPairs.SortDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CalcAsIN reads a Date the same way. If the cell held text, the VB conversion would parse
        ''' it with the current culture, so a string such as "3/4" could read as a different date
        ''' under different regional settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcAsIN() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.CalcAsINColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcAsIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                ' Outside BeginEdit/EndEdit the assignment takes effect at once and moves an
                ' Unchanged row to Modified, which a later adapter update uses to select the row.
                ' Inside an edit, the value waits as the proposed version.
                Me(Me.tabletblTransPairs.CalcAsINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Byte conversion is checked. A stored integer outside 0 to 255, such as 256, raises
        ''' OverflowException, which the Catch does not handle, so it reaches the caller unwrapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OnTimeStatusIN() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.OnTimeStatusINColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeStatusIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is already limited to 0 to 255, so range errors happen in the
                ' caller's own conversion. For example, CByte(300) fails before this line runs.
                Me(Me.tabletblTransPairs.OnTimeStatusINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A cell holding a smaller whole-number type widens to Integer without loss. A Double cell
        ''' such as 2.5 would be rounded by the VB conversion to the nearest even integer, giving 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransTotalIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.TransTotalINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTotalIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.TransTotalINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter and setter do not coordinate with TransTotalIN, WeekTotalIN or
        ''' RunningTotalIN. Each figure is stored as written, so any relation between these totals
        ''' is kept by the code that assigns them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DailyTotalIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.DailyTotalINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyTotalIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.DailyTotalINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell is read fresh on every access, with no caching, so a value changed through the
        ''' untyped indexer or by a Merge shows up on the next read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeekTotalIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.WeekTotalINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekTotalIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.WeekTotalINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' During BeginEdit a read returns the proposed value, so a total assigned earlier in the
        ''' same edit is visible before EndEdit. CancelEdit discards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RunningTotalIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.RunningTotalINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunningTotalIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.RunningTotalINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds -32,768 to 32,767. A caller that has computed 40000 cannot pass it here,
        ''' because CShort(40000) throws OverflowException before the setter is reached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeAmountIN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.TimeAmountINColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeAmountIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.TimeAmountINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty cell throws rather than yielding 0. Summing RegularTotalIN across many rows
        ''' therefore stops at the first DBNull cell unless each row is checked with IsNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegularTotalIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.RegularTotalINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTotalIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.RegularTotalINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OT1TotalIN is Integer like RegularTotalIN, so adding the two in a caller is Integer
        ''' arithmetic. Unless the project turns off overflow checks, VB throws past 2,147,483,647
        ''' instead of wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OT1TotalIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.OT1TotalINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1TotalIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.OT1TotalINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RegularTimeIN is a different column from RegularTotalIN and reads RegularTimeINColumn.
        ''' Both are Integer, so using one in place of the other compiles and runs without any error
        ''' to flag it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegularTimeIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.RegularTimeINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTimeIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.RegularTimeINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OT1IN and OT1TotalIN are likewise two independent columns. This property touches only
        ''' OT1INColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OT1IN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.OT1INColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1IN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.OT1INColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' idxPairIN is a 64-bit read. A cell holding an Integer widens without loss, for example
        ''' 42 becomes 42L, so no 32-bit or smaller value can overflow here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxPairIN() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.idxPairINColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxPairIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                ' If this column belongs to a unique constraint or primary key, assigning a value
                ' already used by another row makes the indexer throw ConstraintException. Inside
                ' BeginEdit the check waits until EndEdit.
                Me(Me.tabletblTransPairs.idxPairINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OnTimeAmountIN uses the same Short conversion as TimeAmountIN. A Decimal cell such as
        ''' 12.5 would round to 12, while 13.5 would round to 14, because the VB conversion rounds
        ''' halves to even.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OnTimeAmountIN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.OnTimeAmountINColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeAmountIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.OnTimeAmountINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The VB conversion to Boolean maps any nonzero number to True and zero to False, so
        ''' numeric cells holding 1 or -1 both read as True. Text other than "True" or "False" fails
        ''' with InvalidCastException and surfaces here as the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SnappedIN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.SnappedINColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnappedIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.SnappedINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransTypeIN is returned as a raw Short. Nothing here restricts it to particular codes,
        ''' so the setter accepts and the getter returns any value in the Short range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransTypeIN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.TransTypeINColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTypeIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.TransTypeINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AutoLunchValueIN is its own Short cell. Setting it does not adjust TimeAmountIN or
        ''' OnTimeAmountIN, and reading it does not consult them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoLunchValueIN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.AutoLunchValueINColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchValueIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.AutoLunchValueINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite the Out prefix, OutTransTotalIN reads OutTransTotalINColumn, not
        ''' TransTotalOUTColumn. The two are not interchangeable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OutTransTotalIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.OutTransTotalINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutTransTotalIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.OutTransTotalINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-10 digits exactly, so 0.10 added ten times gives exactly 1.00. A
        ''' Double cell read here would instead be converted to the nearest Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarAmountIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.DollarAmountINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarAmountIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.DollarAmountINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeaveUnSnappedIN is independent of SnappedIN. Neither accessor reads or writes the
        ''' other's column, so both can be True, or both False, at the same time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeaveUnSnappedIN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.LeaveUnSnappedINColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveUnSnappedIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.LeaveUnSnappedINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' idxOUT is a Long read like idxPairIN and throws StrongTypingException, rather than
        ''' returning 0, when its cell is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxOUT() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.idxOUTColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.idxOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' idxPayPeriodOUT is Short, unlike the Long idx columns. A caller holding an Integer or
        ''' Long must narrow it with CShort, which throws OverflowException above 32,767 before the
        ''' setter runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxPayPeriodOUT() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.idxPayPeriodOUTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxPayPeriodOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.idxPayPeriodOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StatusOUT is Byte-typed like OnTimeStatusIN. An Integer cell holding 7 reads back as 7,
        ''' while -1 or 256 overflow in the conversion and escape the Catch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusOUT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.StatusOUTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.StatusOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date read keeps any time of day that is stored. Comparisons with another Date work
        ''' down to the tick, so two values on the same day at different times are not equal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransDateOUT() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.TransDateOUTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDateOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.TransDateOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing TransDateOUT does not update CalcAsOUT, and writing CalcAsOUT does not update
        ''' TransDateOUT. Each setter touches only its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcAsOUT() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.CalcAsOUTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcAsOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.CalcAsOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OnTimeOUT lacks the Status word found in OnTimeStatusIN, yet both are Byte columns read
        ''' the same way. Code pairing IN and OUT values must use these exact names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OnTimeOUT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.OnTimeOUTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.OnTimeOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransTotalOUT has the same Integer type as TransTotalIN, so the two can be compared or
        ''' subtracted directly. For example, 480 minus 450 gives 30 with no conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransTotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.TransTotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTotalOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.TransTotalOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lookup goes through the DataColumn object rather than a name string. No name search
        ''' happens at run time, and the property still works if the column's ColumnName is changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DailyTotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.DailyTotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyTotalOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.DailyTotalOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a row that has been deleted makes the indexer throw before the cast happens.
        ''' That exception is not converted to StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeekTotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.WeekTotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekTotalOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.WeekTotalOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcceptChanges or RejectChanges on the row decides whether an assigned value survives.
        ''' After RejectChanges, the next read returns the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RunningTotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.RunningTotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunningTotalOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.RunningTotalOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TimeAmountOUT has the same -32,768 to 32,767 limit as TimeAmountIN. Adding two Short
        ''' values in Short arithmetic, such as 20000 + 20000, overflows sooner than the Integer
        ''' totals do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeAmountOUT() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.TimeAmountOUTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeAmountOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.TimeAmountOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each column is checked on its own, so a row can have readable IN-suffixed totals while
        ''' this read throws because only this cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegularTotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.RegularTotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTotalOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.RegularTotalOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any Integer, negatives included. Neither the property nor the indexer
        ''' imposes a range, so the column's own constraints are the only check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OT1TotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.OT1TotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1TotalOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.OT1TotalOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RegularTimeOUT is distinct from RegularTotalOUT, just as the IN-suffixed pair is. Both
        ''' are Integer, so swapping them raises no error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegularTimeOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.RegularTimeOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTimeOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.RegularTimeOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OT1OUT reads only OT1OUTColumn. The row keeps no derived link between it and
        ''' OT1TotalOUT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OT1OUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.OT1OUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1OUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.OT1OUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' idxPairOUT is a Long column like idxPairIN. Nothing in this row class requires the two
        ''' to match or to differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxPairOUT() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.idxPairOUTColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxPairOUT' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.idxPairOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' idxIDIN is Integer, not Long like idxPairIN, idxOUT and idxPairOUT. A caller holding a
        ''' Long value must narrow it with CInt, which throws OverflowException beyond 2,147,483,647
        ''' before the setter runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idxIDIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransPairs.idxIDINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxIDIN' in table 'tblTransPairs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransPairs.idxIDINColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
