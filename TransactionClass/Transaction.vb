' Turns one raw clock punch into a transaction record. Each Create method, and
' GetUserIDFromiButtonNumber, parses its own source format, looks up the employee, refuses a punch
' already stored for the same employee and status within a one-second window, then fills in shift,
' department, location, company, job, clock and jobsite. Most paths snap the time to a nearby
' shift boundary and then round it into CalcAsTransDate, while TransDate keeps the punch as read;
' OnTimeCalc grades the punch against shift parts. The constructor must run first so the adapters
' have a connection, and CreateFromDataRow and PopulateDataRow copy the fields to and from a
' stored row.
#Region "Imports"
Imports System.Data.SqlClient
Imports iButtonClass

#End Region

Public Class Transaction
#Region "Declarations"

    ''' <summary>
    ''' Typed-dataset table adapters used for the employee lookup (tappID), the duplicate check
    ''' (taTransCalc), shift parts for snapping and grading, jobsite and clock lookups, and the
    ''' snap-to flag (taID).
    ''' </summary>
    Private tappID As New tpDataSetTableAdapters.ppIDTableAdapter
    Private taTransCalc As New tpDataSetTableAdapters.tblTransCalcTableAdapter
    Private taShiftPart As New tpDataSetTableAdapters.tblShiftPartTableAdapter
    Private taJobSite As New tpDataSetTableAdapters.ppJobsiteTableAdapter
    Private taClocks As New tpDataSetTableAdapters.ppClocksTableAdapter
    Private taNotes As New tpDataSetTableAdapters.tblNotesTableAdapter
    Private taID As New tpDataSetTableAdapters.tblIDTableAdapter

    ''' <summary>
    ''' Stays -1 until CreateFromDataRow loads a stored row; PopulateDataRow never writes it back,
    ''' so a row's own idxTransaction column is left as it was.
    ''' </summary>
    Private _idxTransaction As Int32 = -1
    Private _idxPayPeriod As Int32 = 0
    Private _idxID As Int32 = -1
    Private _idxID2 As Int32 = -1
    Private _idName As String = ""
    Private _status As Int32 = 0
    ''' <summary>
    ''' Defaults to the construction time. GetUserIDFromiButtonNumber and CreateFromEmployeeAppData
    ''' read TransDate and Status as already set, so the caller must assign both before calling
    ''' either of them.
    ''' </summary>
    Private _transDate As DateTime = Now
    Private _CalcAsTransDate As DateTime = Now
    ''' <summary>
    ''' Holds the grade written by OnTimeCalc: 0 on time, 1 early, 2 late, 3 early leaving, 4 late
    ''' leaving, 5 not checked; on a new object it stays 0 when OnTimeEnable is off and OnTimeCalc
    ''' never runs.
    ''' </summary>
    Private _onTimeStatus As Int32 = 0
    ''' <summary>
    ''' Signed whole minutes from OnTimeCalc: positive when the punch came before the shift-part
    ''' time, negative when after it.
    ''' </summary>
    Private _onTimeAmount As Int32 = 0
    ''' <summary>
    ''' Set True only when SnapToTime actually moved the time; nothing in this class sets it back to
    ''' False.
    ''' </summary>
    Private _snapped As Boolean = False
    Private _idxTransType As Int32 = 1
    Private _idxGeneratedBy As Int32 = 0
    Private _autoLunchValue As Integer = 0
    Private _idxDept As Int32 = -1
    Private _idxShift As Int32 = -1
    Private _idxLocation As Int32 = -1
    Private _idxCompany As Int32 = -1
    ''' <summary>
    ''' Clock and jobsite start at 1, and paths that never assign them keep that value on a fresh
    ''' object.
    ''' </summary>
    Private _idxClock As Int32 = 1
    Private _idxJobSite As Int32 = 1
    ''' <summary>
    ''' -10000 is the same marker SetNotCurrent writes into every total; TransTotal, DailyTotal,
    ''' WeekTotal and RunningTotal start with it, while OutTransTotal starts at 0.
    ''' </summary>
    Private _transTotal As Int32 = -10000
    Private _outTransTotal As Int32 = 0
    Private _dailyTotal As Int32 = -10000
    Private _weekTotal As Int32 = -10000
    Private _runningTotal As Int32 = -10000
    Private _deleted As Boolean = False
    Private _modified As Boolean = False
    Private _inserted As Boolean = False
    Private _idxAccessUser As Int32 = 1
    Private _note As Int32 = 0
    ''' <summary>
    ''' Starts at -1, but every create path and CreateFromDataRow store 0 when the employee's or
    ''' row's idxJob is DBNull.
    ''' </summary>
    Private _idxJob As Int32 = -1
    Private _idxPrevTrans As Int32 = -1
    Private _idxModified As Int32 = -1
    Private _dollarAmount As Integer = 0
    Private _notCurrent As Boolean = False
    Private _timeAmount As Int32 = 0
    Private _modifiedDate As DateTime = Now
    Private _leaveUnSnapped As Boolean = False
    Private _regularTotal As Integer = 0
    Private _ot1Total As Integer = 0
    Private _ot2Total As Integer = 0
    Private _ot3Total As Integer = 0
    Private _regularTime As Integer = 0
    Private _ot1 As Integer = 0
    Private _ot2 As Integer = 0
    Private _ot3 As Integer = 0
    Private _ignore As Boolean = False
    Private _approved As Boolean = False
    Private _approvedBy As Integer = -1
    Private _suppressLunch As Boolean = False
    Private _pr4Total As Integer = 0
    Private _pr5Total As Integer = 0
    Private _pr6Total As Integer = 0
    Private _pr4 As Integer = 0
    Private _pr5 As Integer = 0
    Private _pr6 As Integer = 0
    ''' <summary>
    ''' Starts at -1 on a new object, while a DBNull idxPair loaded by CreateFromDataRow becomes 0.
    ''' </summary>
    Private _idxPair As Integer = -1
    Private _gpsx As String = ""
    Private _gpsy As String = ""

#End Region


#Region "Properties"
    Public Property IdxTransaction As Int32
        Get
            Return _idxTransaction
        End Get
        Set(value As Int32)
            _idxTransaction = value
        End Set
    End Property

    Public Property IdxPayPeriod As Int32
        Get
            Return _idxPayPeriod
        End Get
        Set(value As Int32)
            _idxPayPeriod = value
        End Set
    End Property

    Public Property IdxID As Int32
        Get
            Return _idxID
        End Get
        Set(value As Int32)
            _idxID = value
        End Set
    End Property

    Public Property IDName As String
        Get
            Return _idName
        End Get
        Set(value As String)
            _idName = value
        End Set
    End Property

    Public Property IdxID2 As Int32
        Get
            Return _idxID2
        End Get
        Set(value As Int32)
            _idxID2 = value
        End Set
    End Property

    Public Property Status As Int32
        Get
            Return _status
        End Get
        Set(value As Int32)
            _status = value
        End Set
    End Property

    Public Property TransDate As DateTime
        Get
            Return _transDate
        End Get
        Set(value As DateTime)
            _transDate = value
            ' Every TransDate assignment also overwrites CalcAsTransDate, so the create methods
            ' set the snapped and rounded CalcAsTransDate only after their last change to
            ' TransDate.
            CalcAsTransDate = value
        End Set
    End Property

    Public Property CalcAsTransDate() As DateTime
        Get
            Return _CalcAsTransDate
        End Get
        Set(ByVal value As DateTime)
            _CalcAsTransDate = value
        End Set
    End Property

    Public Property OnTimeStatus As Int32
        Get
            Return _onTimeStatus
        End Get
        Set(value As Int32)
            _onTimeStatus = value
        End Set
    End Property

    Public Property OnTimeAmount As Int32
        Get
            Return _onTimeAmount
        End Get
        Set(value As Int32)
            _onTimeAmount = value
        End Set
    End Property

    Public Property Snapped As Boolean
        Get
            Return _snapped
        End Get
        Set(value As Boolean)
            _snapped = value
        End Set
    End Property

    Public Property IdxTransType As Int32
        Get
            Return _idxTransType
        End Get
        Set(value As Int32)
            _idxTransType = value
        End Set
    End Property

    Public Property IdxGeneratedBy As Int32
        Get
            Return _idxGeneratedBy
        End Get
        Set(value As Int32)
            _idxGeneratedBy = value
        End Set
    End Property

    Public Property AutoLunchValue() As Integer
        Get
            Return _autoLunchValue
        End Get
        Set(ByVal value As Integer)
            _autoLunchValue = value
        End Set
    End Property

    Public Property IdxDept As Int32
        Get
            Return _idxDept
        End Get
        Set(value As Int32)
            _idxDept = value
        End Set
    End Property

    Public Property IdxShift As Int32
        Get
            Return _idxShift
        End Get
        Set(value As Int32)
            _idxShift = value
        End Set
    End Property

    Public Property IdxLocation As Int32
        Get
            Return _idxLocation
        End Get
        Set(value As Int32)
            _idxLocation = value
        End Set
    End Property

    Public Property IdxCompany As Int32
        Get
            Return _idxCompany
        End Get
        Set(value As Int32)
            _idxCompany = value
        End Set
    End Property

    Public Property IdxClock As Int32
        Get
            Return _idxClock
        End Get
        Set(value As Int32)
            _idxClock = value
        End Set
    End Property

    Public Property IdxJobSite As Int32
        Get
            Return _idxJobSite
        End Get
        Set(value As Int32)
            _idxJobSite = value
        End Set
    End Property

    Public Property TransTotal As Int32
        Get
            Return _transTotal
        End Get
        Set(value As Int32)
            _transTotal = value
        End Set
    End Property

    Public Property OutTransTotal As Int32
        Get
            Return _outTransTotal
        End Get
        Set(value As Int32)
            _outTransTotal = value
        End Set
    End Property

    Public Property DailyTotal As Int32
        Get
            Return _dailyTotal
        End Get
        Set(value As Int32)
            _dailyTotal = value
        End Set
    End Property

    Public Property WeekTotal As Int32
        Get
            Return _weekTotal
        End Get
        Set(value As Int32)
            _weekTotal = value
        End Set
    End Property

    Public Property RunningTotal As Int32
        Get
            Return _runningTotal
        End Get
        Set(value As Int32)
            _runningTotal = value
        End Set
    End Property

    Public Property Deleted() As Boolean
        Get
            Return _deleted
        End Get
        Set(ByVal value As Boolean)
            _deleted = value
        End Set
    End Property

    Public Property Modified() As Boolean
        Get
            Return _modified
        End Get
        Set(ByVal value As Boolean)
            _modified = value
        End Set
    End Property

    Public Property Inserted() As Boolean
        Get
            Return _inserted
        End Get
        Set(ByVal value As Boolean)
            _inserted = value
        End Set
    End Property

    Public Property IdxAccessUser() As Int32
        Get
            Return _idxAccessUser
        End Get
        Set(ByVal value As Int32)
            _idxAccessUser = value
        End Set
    End Property

    Public Property idxNotes As Int32
        Get
            Return _note
        End Get
        Set(value As Int32)
            _note = value
        End Set
    End Property

    Public Property IdxJob As Int32
        Get
            Return _idxJob
        End Get
        Set(ByVal value As Int32)
            _idxJob = value
        End Set
    End Property

    Public Property IdxPrevTrans As Int32
        Get
            Return _idxPrevTrans
        End Get
        Set(value As Int32)
            _idxPrevTrans = value
        End Set
    End Property

    Public Property IdxModified As Int32
        Get
            Return _idxModified
        End Get
        Set(value As Int32)
            _idxModified = value
        End Set
    End Property

    Public Property DollarAmount() As Integer
        Get
            Return _dollarAmount
        End Get
        Set(ByVal value As Integer)
            _dollarAmount = value
        End Set
    End Property

    Public Property NotCurrent() As Boolean
        Get
            Return _notCurrent
        End Get
        Set(ByVal value As Boolean)
            _notCurrent = value
        End Set
    End Property

    Public Property TimeAmount() As Int32
        Get
            Return _timeAmount
        End Get
        Set(ByVal value As Int32)
            _timeAmount = value
        End Set
    End Property

    Public Property ModifiedDate() As DateTime
        Get
            Return _modifiedDate
        End Get
        Set(ByVal value As DateTime)
            _modifiedDate = value
        End Set
    End Property


    Public Property LeaveUnSnapped() As Boolean
        Get
            Return _leaveUnSnapped
        End Get
        Set(ByVal value As Boolean)
            _leaveUnSnapped = value
        End Set
    End Property

    Public Property RegularTotal() As Integer
        Get
            Return _regularTotal
        End Get
        Set(ByVal value As Integer)
            _regularTotal = value
        End Set
    End Property

    Public Property OT1Total() As Integer
        Get
            Return _ot1Total
        End Get
        Set(ByVal value As Integer)
            _ot1Total = value
        End Set
    End Property

    Public Property OT2Total() As Integer
        Get
            Return _ot2Total
        End Get
        Set(ByVal value As Integer)
            _ot2Total = value
        End Set
    End Property

    Public Property OT3Total As Integer
        Get
            Return _ot3Total
        End Get
        Set(value As Integer)
            _ot3Total = value
        End Set
    End Property

    Public Property RegularTime As Integer
        Get
            Return _regularTime
        End Get
        Set(value As Integer)
            _regularTime = value
        End Set
    End Property

    Public Property OT1 As Integer
        Get
            Return _ot1
        End Get
        Set(value As Integer)
            _ot1 = value
        End Set
    End Property

    Public Property OT2 As Integer
        Get
            Return _ot2
        End Get
        Set(value As Integer)
            _ot2 = value
        End Set
    End Property

    Public Property OT3 As Integer
        Get
            Return _ot3
        End Get
        Set(value As Integer)
            _ot3 = value
        End Set
    End Property

    Public Property Ignore() As Boolean
        Get
            Return _ignore
        End Get
        Set(ByVal value As Boolean)
            _ignore = value
        End Set
    End Property

    Public Property Approved As Boolean
        Get
            Return _approved
        End Get
        Set(value As Boolean)
            _approved = value
        End Set
    End Property

    Public Property ApprovedBy As Integer
        Get
            Return _approvedBy
        End Get
        Set(value As Integer)
            _approvedBy = value
        End Set
    End Property

    Public Property SuppressLunch() As Boolean
        Get
            Return _suppressLunch
        End Get
        Set(ByVal value As Boolean)
            _suppressLunch = value
        End Set
    End Property

    Public Property PR4Total As Integer
        Get
            Return _pr4Total
        End Get
        Set(value As Integer)
            _pr4Total = value
        End Set
    End Property

    Public Property PR5Total As Integer
        Get
            Return _pr5Total
        End Get
        Set(value As Integer)
            _pr5Total = value
        End Set
    End Property

    Public Property PR6Total As Integer
        Get
            Return _pr6Total
        End Get
        Set(value As Integer)
            _pr6Total = value
        End Set
    End Property

    Public Property PR4 As Integer
        Get
            Return _pr4
        End Get
        Set(value As Integer)
            _pr4 = value
        End Set
    End Property

    Public Property PR5 As Integer
        Get
            Return _pr5
        End Get
        Set(value As Integer)
            _pr5 = value
        End Set
    End Property

    Public Property PR6 As Integer
        Get
            Return _pr6
        End Get
        Set(value As Integer)
            _pr6 = value
        End Set
    End Property

    Public Property IdxPair As Integer
        Get
            Return _idxPair
        End Get
        Set(ByVal value As Integer)
            _idxPair = value
        End Set
    End Property

    Public Property GPSx() As String
        Get
            Return _gpsx
        End Get
        Set(ByVal value As String)
            _gpsx = value
        End Set
    End Property

    Public Property GPSy() As String
        Get
            Return _gpsy
        End Get
        Set(ByVal value As String)
            _gpsy = value
        End Set
    End Property

#End Region


#Region "Methods"


#Region "Initialization"
    ''' <summary>
    ''' Must run before any lookup: it gives each adapter that the methods query the supplied
    ''' connection string.
    ''' </summary>
    Public Sub New(ByVal cnnString As String)
        tappID.Connection.ConnectionString = cnnString
        taTransCalc.Connection.ConnectionString = cnnString
        taShiftPart.Connection.ConnectionString = cnnString
        taJobSite.Connection.ConnectionString = cnnString
        taClocks.Connection.ConnectionString = cnnString
        taID.Connection.ConnectionString = cnnString
    End Sub

#End Region

    ''' <summary>
    ''' Parses a four-field USB punch: status code, user ID, date, time. Returns IdxID on success; 0
    ''' for a non-numeric user ID, an unreadable date and time, or a duplicate; -1 when no employee
    ''' matches; -400 for a non-numeric status; -200 when the field count is not four; other
    ''' negatives for failures at each stage. Numeric status text that Convert.ToInt16 cannot read,
    ''' such as 1.5, throws and ends as -155.
    ''' </summary>
    Public Function CreateFromVetroUSBString(ByVal trans As String, ByVal idxClk As Int32, ByVal idxJS As Int32) As Int32
        Try
            Dim result As Int32
            Dim StringParts() As String = trans.Split(CChar(","))
            If StringParts.Count = 4 Then
                If Not IsNumeric(StringParts(0)) Then
                    Return -400
                End If
                Dim statusNumber As Int16 = Convert.ToInt16(StringParts(0))
                ' Codes 0 and 2 mean out (Status 0) and 1 and 3 mean in (Status 1); the upper pair
                ' sets IdxGeneratedBy to 2 instead of 1. Any other number falls back to an out
                ' punch generated by 1.
                Select Case statusNumber
                    Case 0
                        Status = 0
                        IdxGeneratedBy = 1
                    Case 1
                        Status = 1
                        IdxGeneratedBy = 1
                    Case 2
                        Status = 0
                        IdxGeneratedBy = 2
                    Case 3
                        Status = 1
                        IdxGeneratedBy = 2
                    Case Else
                        Status = 0
                        IdxGeneratedBy = 1
                End Select
                ' IdxTransType copies Status because RoundTime later receives IdxTransType as its
                ' direction, where 0 means out.
                IdxTransType = CInt(Status)
                If Not IsNumeric(StringParts(1)) Then
                    Return 0
                End If
                Dim userID As Int32 = CInt(StringParts(1))
                ' Date and time come in separate fields and are joined with a space before IsDate,
                ' so the two must parse together as one value.
                If Not IsDate(StringParts(2) & " " & StringParts(3)) Then
                    Return 0
                End If
                Dim dtTime As DateTime = Convert.ToDateTime(StringParts(2) & " " & StringParts(3))
                TransDate = dtTime

                'set the transdate
                TransDate = dtTime
                ' Each nested handler returns its own code: -199 if the employee query throws,
                ' -189 on reading its row count, -104 on reading idxID or idxID2, -334 on building
                ' the duplicate window, -337 if the duplicate query throws, and -333 for anything
                ' from there to the end, such as a DBNull in a rounding or index column.
                Try
                    Dim dt As DataTable = tappID.GetDataByUserID(userID, 0)
                    Try
                        If dt.Rows.Count > 0 Then
                            Try
                                IdxID = CInt(dt.Rows(0)("idxID"))
                                IdxID2 = CInt(dt.Rows(0)("idxID2"))

                                Try
                                    'check for existing same min same status same ID
                                    Dim myDate As New DateTime(dtTime.Year, dtTime.Month, dtTime.Day, dtTime.Hour, dtTime.Minute, dtTime.Second)
                                    ' The window passed to the duplicate query runs from the punch
                                    ' time to one second later, for the same status and employee.
                                    Dim myDate2 As DateTime = dtTime.AddSeconds(1)
                                    Try
                                        Dim exists As Boolean
                                        Try
                                            exists = CBool(taTransCalc.CheckForDuplicates(CByte(Status), IdxID, dtTime, myDate2))
                                        Catch ex As Exception
                                            Return -337
                                        End Try

                                        If Not exists Then
                                            ' Grading runs only for employees with OnTimeEnable
                                            ' set; OnTimeStatus is passed ByRef and receives the
                                            ' grade along with the returned amount.
                                            If CBool(dt.Rows(0)("OnTimeEnable")) = True Then
                                                OnTimeAmount = OnTimeCalc(OnTimeStatus, Status, dtTime, CInt(dt.Rows(0)("idxShift")))
                                            End If
                                            Dim roundMinutes As Int32 = CInt(dt.Rows(0)("RoundingMinutes"))
                                            Dim roundType As Int32 = CInt(dt.Rows(0)("RoundingType"))
                                            Dim snapDate As DateTime = CDate(dtTime)
                                            ' Snapping comes before rounding, so rounding works on
                                            ' the shift time whenever a snap window matched.
                                            ' Example: a 07:56 in-punch snapped to an 08:00 shift
                                            ' start stays 08:00 under 15-minute round-down, since
                                            ' 480 / 15 is exactly 32.
                                            Dim snapDate2 As DateTime = SnapToTime(Status, snapDate, IdxID, CInt(dt.Rows(0)("idxShift")))
                                            If snapDate <> snapDate2 Then
                                                Snapped = True
                                            End If
                                            snapDate = snapDate2
                                            snapDate = RoundTime(snapDate, CShort(IdxTransType), CShort(roundMinutes), CShort(roundType))
                                            Me.CalcAsTransDate = snapDate

                                            IdxDept = CInt(dt.Rows(0)("idxDepartment"))
                                            IdxShift = CInt(dt.Rows(0)("idxShift"))
                                            IdxLocation = CInt(dt.Rows(0)("idxLocation"))
                                            IdxCompany = CInt(dt.Rows(0)("idxCompany"))
                                            IdxJobSite = idxJS
                                            If IsDBNull(dt.Rows(0)("idxJob")) Then
                                                IdxJob = 0
                                            Else
                                                IdxJob = CInt(dt.Rows(0)("idxJob"))
                                            End If
                                            IdxClock = idxClk
                                            Return IdxID
                                        Else
                                            Return 0
                                        End If
                                    Catch ex As Exception
                                        Return -333
                                    End Try
                                Catch ex As Exception
                                    Return -334
                                End Try
                            Catch ex As Exception
                                Return -104
                            End Try
                        Else
                            result = -1
                            Return result
                        End If

                    Catch ex As Exception
                        Return -189
                    End Try
                Catch ex As Exception
                    Return -199
                End Try

            Else
                Return -200
            End If
        Catch ex As Exception
            Return -155
        End Try
    End Function

    ''' <summary>
    ''' Marks the record as not current and puts the -10000 marker into every total and pay bucket,
    ''' the same value the main totals hold before any calculation.
    ''' </summary>
    Public Sub SetNotCurrent()
        NotCurrent = True
        TransTotal = -10000
        OutTransTotal = -10000
        DailyTotal = -10000
        WeekTotal = -10000
        RunningTotal = -10000
        RegularTotal = -10000
        OT1Total = -10000
        OT2Total = -10000
        OT3Total = -10000
        RegularTime = -10000
        RegularTotal = -10000
        OT1 = -10000
        OT2 = -10000
        OT3 = -10000
        PR4 = -10000
        PR5 = -10000
        PR6 = -10000
        PR4Total = -10000
        PR5Total = -10000
        PR6Total = -10000
    End Sub

    ''' <summary>
    ''' Finds the employee by an iButton string of at least 16 characters: characters 0-1 go as
    ''' code, 2-13 as serial, 14-15 as crc. A shorter string makes Substring throw, and with no
    ''' outer handler the exception reaches the caller. Status and TransDate must already be set.
    ''' Returns IdxID; -1 for no employee; 0 for a duplicate; -337, -33 or -44 when the duplicate,
    ''' jobsite or clock query throws.
    ''' </summary>
    Public Function GetUserIDFromiButtonNumber(ByVal iB As String, ByVal jobsiteName As String, ByVal PN As String, ByVal SN As String, ByVal NotesIdx As Int32) As Int32
        IdxGeneratedBy = 0
        Dim code As String = iB.Substring(0, 2)
        Dim serial As String = iB.Substring(2, 12)
        Dim crc As String = iB.Substring(14, 2)
        Dim dt As DataTable = tappID.GetDataByFulliButton(0, code, serial, crc)
        Dim result As Int32
        Dim dupsError As Int32 = 0
        Dim createNewTransaction As Int32 = 1
        If dt.Rows.Count = 0 Then
            Return -1
        Else
            Dim dr As DataRow = dt.Rows(0)
            IdxID = CType(dr("idxID"), Int32)
            IdxID2 = CType(dr("idxID2"), Int32)
            IDName = CType(dr("IDName"), String)

            'check for existing same min same status same ID
            Dim dd As DateTime = TransDate
            Dim exists As Boolean = False
            ' Only an exception from the duplicate query itself returns -337; any other exception
            ' in this block is swallowed and leaves exists False, so the punch goes on to be
            ' filled.
            Try
                Dim myDate As New DateTime(dd.Year, dd.Month, dd.Day, dd.Hour, dd.Minute, dd.Second)
                Dim myDate2 As DateTime = dd.AddSeconds(1)
                Try
                    Try
                        exists = CBool(taTransCalc.CheckForDuplicates(CByte(Status), IdxID, dd, myDate2))
                    Catch ex As Exception
                        Return -337
                    End Try
                    Dim myreturn As Int32 = 0
                Catch ex As Exception

                End Try
            Catch ex As Exception

            End Try

            If Not exists Then
                ' The notes index is stored only for a punch that is not a duplicate.
                idxNotes = NotesIdx
                If CBool(dr("OnTimeEnable")) = True Then
                    OnTimeAmount = OnTimeCalc(OnTimeStatus, Status, dd, CInt(dr("idxShift")))
                End If
                Dim roundMinutes As Int32 = CInt(dr("RoundingMinutes"))
                Dim roundType As Int32 = CInt(dr("RoundingType"))
                ' No snapping on this path: CalcAsTransDate is TransDate rounded only, and Status,
                ' not IdxTransType, gives the rounding direction. IdxTransType is not assigned
                ' here.
                Dim snapDate3 As DateTime = RoundTime(dd, CShort(Status), CShort(roundMinutes), CShort(roundType))
                Me.CalcAsTransDate = snapDate3
                IdxDept = CInt(dr("idxDepartment"))
                IdxShift = CInt(dr("idxShift"))
                IdxLocation = CInt(dr("idxLocation"))
                IdxCompany = CInt(dr("idxCompany"))
                If IsDBNull(dr("idxJob")) Then
                    IdxJob = 0
                Else
                    IdxJob = CType(dr("idxJob"), Int32)
                End If
                Try
                    ' The jobsite is resolved by name; if that query throws, -33 is returned after
                    ' the other fields have already been filled.
                    IdxJobSite = CType(taJobSite.GetidxJobsiteByName(jobsiteName), Int32)
                Catch ex As Exception
                    Return -33
                End Try
                Try
                    ' A clock matched by PN and SN sets IdxClock; no match falls back to clock 1,
                    ' and an exception returns -44.
                    Dim clockIdx As Integer? = taClocks.GetidxClockByPNandSN(PN, SN)
                    If clockIdx.HasValue Then
                        'Clocks found
                        IdxClock = clockIdx.Value
                    Else
                        IdxClock = 1
                    End If
                Catch ex As Exception
                    Return -44
                End Try

                Return IdxID
            Else
                Return 0
            End If
        End If
    End Function

    ''' <summary>
    ''' Same flow as GetUserIDFromiButtonNumber, but the employee is found by a numeric user ID
    ''' string, and SnapToTime runs before rounding. CInt on a non-numeric uid throws, and nothing
    ''' here catches it. The caller sets Status and TransDate first. Returns IdxID; -1 for no
    ''' employee; 0 for a duplicate; -337 or -33 when the duplicate or jobsite query throws.
    ''' </summary>
    Public Function CreateFromEmployeeAppData(ByVal uid As String, ByVal jobsiteName As String, ByVal PN As String, ByVal SN As String, ByVal NotesIdx As Int32) As Int32
        IdxGeneratedBy = 0
        Dim dt As DataTable = tappID.GetDataByUserID(CInt(uid), 0)
        Dim result As Int32
        Dim dupsError As Int32 = 0
        Dim createNewTransaction As Int32 = 1
        If dt.Rows.Count = 0 Then
            Return -1
        Else
            Dim dr As DataRow = dt.Rows(0)
            IdxID = CType(dr("idxID"), Int32)
            IdxID2 = CType(dr("idxID2"), Int32)
            IDName = CType(dr("IDName"), String)

            'check for existing same min same status same ID
            Dim dd As DateTime = TransDate
            Dim exists As Boolean = False
            Try
                Dim myDate As New DateTime(dd.Year, dd.Month, dd.Day, dd.Hour, dd.Minute, dd.Second)
                Dim myDate2 As DateTime = dd.AddSeconds(1)
                Try
                    Try
                        exists = CBool(taTransCalc.CheckForDuplicates(CByte(Status), IdxID, dd, myDate2))
                    Catch ex As Exception
                        Return -337
                    End Try
                    Dim myreturn As Int32 = 0
                Catch ex As Exception

                End Try
            Catch ex As Exception

            End Try

            If Not exists Then
                idxNotes = NotesIdx

                If CBool(dr("OnTimeEnable")) = True Then
                    OnTimeAmount = OnTimeCalc(OnTimeStatus, Status, dd, CInt(dr("idxShift")))
                End If

                Dim roundMinutes As Int32 = CInt(dr("RoundingMinutes"))
                Dim roundType As Int32 = CInt(dr("RoundingType"))
                Dim snapDate As DateTime = CDate(dd)
                Dim snapDate2 As DateTime = SnapToTime(Status, snapDate, IdxID, CInt(dr("idxShift")))
                If snapDate <> snapDate2 Then
                    Snapped = True
                End If
                snapDate = snapDate2
                ' Status gives the rounding direction here; this path never assigns IdxTransType.
                snapDate = RoundTime(snapDate, CShort(Status), CShort(roundMinutes), CShort(roundType))
                Me.CalcAsTransDate = snapDate

                IdxDept = CInt(dr("idxDepartment"))
                IdxShift = CInt(dr("idxShift"))
                IdxLocation = CInt(dr("idxLocation"))
                IdxCompany = CInt(dr("idxCompany"))
                If IsDBNull(dr("idxJob")) Then
                    IdxJob = 0
                Else
                    IdxJob = CType(dr("idxJob"), Int32)
                End If
                Try
                    IdxJobSite = CType(taJobSite.GetidxJobsiteByName(jobsiteName), Int32)
                Catch ex As Exception
                    Return -33
                End Try
                Try
                    ' A six-character SN loses its first character before the clock lookup, so
                    ' 012345 becomes 12345; other lengths pass unchanged.
                    If SN.Length = 6 Then
                        SN = SN.Substring(1, 5)
                    End If
                    ' Any exception from the clock lookup or its conversion sets IdxClock to 0
                    ' instead of returning an error code, unlike the -44 on the iButton path.
                    IdxClock = CInt(taClocks.GetidxClockByPNandSN(PN, SN))
                Catch ex As Exception
                    IdxClock = 0
                End Try

                Return IdxID
            Else
                Return 0
            End If
        End If
    End Function


    ''' <summary>
    ''' Reads a network packet where field 1 is the status code, field 2 the user ID, and fields 3
    ''' and 4 the date and time; field 0 is not read. With no field-count check, a packet of fewer
    ''' than five fields throws and ends as -155. Returns IdxID; 0 for a bad date, a bad user ID or
    ''' a duplicate; -1 for no employee; -400 for a non-numeric status; -254 if the employee query
    ''' throws; -337 if the duplicate query throws.
    ''' </summary>
    Public Function CreateFromVetroNetworkPacket(ByVal Packet As String, ByVal idxClk As Int32) As Int32
        Try
            Dim result As Int32
            Dim StringParts() As String = Packet.Split(CChar(","))
            If Not IsNumeric(StringParts(1)) Then
                Return -400
            End If
            ' The status text is compared numerically with the integer cases, so 01 still matches
            ' 1; the mapping matches the USB parser, but IdxTransType is set explicitly for each
            ' case.
            Select Case StringParts(1)
                Case 0
                    IdxTransType = 0
                    Status = 0
                    IdxGeneratedBy = 1
                Case 1
                    IdxTransType = 1
                    Status = 1
                    IdxGeneratedBy = 1
                Case 2
                    IdxTransType = 0
                    Status = 0
                    IdxGeneratedBy = 2
                Case 3
                    IdxTransType = 1
                    Status = 1
                    IdxGeneratedBy = 2
                Case Else
                    IdxTransType = 0
                    Status = 0
                    IdxGeneratedBy = 1
            End Select
            If Not IsDate(StringParts(3) & " " & StringParts(4)) Then
                Return 0
            End If
            ' TransDate is set before the user ID is checked, so an early return of 0 still leaves
            ' the object holding the packet's time.
            Dim dtTime As DateTime = Convert.ToDateTime(StringParts(3) & " " & StringParts(4))
            'set the transdate
            TransDate = dtTime
            Dim userID As Int32 = 0
            If Not IsNumeric(StringParts(2)) Then
                Return 0
            Else
                userID = CInt(StringParts(2))
            End If
            Dim dt As DataTable
            Try
                dt = tappID.GetDataByUserID(userID, 0)
            Catch ex As Exception
                Return -254
            End Try
            Dim dupsError As Int32 = 0
            Dim createNewTransaction As Int32 = 1
            If dt.Rows.Count = 0 Then
                Return -1
            Else
                Dim dr As DataRow = dt.Rows(0)
                IdxID = CType(dr("idxID"), Int32)
                IdxID2 = CType(dr("idxID2"), Int32)

                'check for existing same min same status same ID

                Dim exists As Boolean = False
                ' As on the iButton path, only a failing duplicate query returns -337; other
                ' exceptions here are swallowed and the punch proceeds as not a duplicate.
                Try
                    Dim myDate As New DateTime(dtTime.Year, dtTime.Month, dtTime.Day, dtTime.Hour, dtTime.Minute, dtTime.Second)
                    Dim myDate2 As DateTime = dtTime.AddSeconds(1)
                    Try
                        Try
                            exists = CBool(taTransCalc.CheckForDuplicates(CByte(Status), IdxID, dtTime, myDate2))
                        Catch ex As Exception
                            Return -337
                        End Try
                        Dim myreturn As Int32 = 0
                    Catch ex As Exception

                    End Try
                Catch ex As Exception

                End Try

                If Not exists Then
                    If CBool(dr("OnTimeEnable")) = True Then
                        OnTimeAmount = OnTimeCalc(OnTimeStatus, Status, dtTime, CInt(dr("idxShift")))
                    End If

                    Dim roundMinutes As Int32 = CInt(dr("RoundingMinutes"))
                    Dim roundType As Int32 = CInt(dr("RoundingType"))
                    Dim snapDate As DateTime = CDate(dtTime)
                    Dim snapDate2 As DateTime = SnapToTime(Status, snapDate, IdxID, CInt(dr("idxShift")))
                    If snapDate <> snapDate2 Then
                        Snapped = True
                    End If
                    snapDate = snapDate2
                    snapDate = RoundTime(snapDate, CShort(IdxTransType), CShort(roundMinutes), CShort(roundType))
                    Me.CalcAsTransDate = snapDate
                    IdxDept = CInt(dr("idxDepartment"))
                    IdxShift = CInt(dr("idxShift"))
                    IdxLocation = CInt(dr("idxLocation"))
                    IdxCompany = CInt(dr("idxCompany"))
                    If IsDBNull(dr("idxJob")) Then
                        IdxJob = 0
                    Else
                        IdxJob = CType(dr("idxJob"), Int32)
                    End If
                    ' IdxJobSite is not assigned on this path, so it keeps its existing value,
                    ' which is 1 on a fresh object.
                    IdxClock = idxClk
                    Return IdxID
                Else
                    Return 0
                End If
            End If

        Catch ex As Exception
            Return -155
        End Try
    End Function

    ''' <summary>
    ''' Parses an IN/OUT tap string made of a direction word, iButton text and a single date-time
    ''' field. Returns IdxID; -1 for an unknown direction or no employee; -2 for an unreadable date;
    ''' 0 for a duplicate. On any exception it shows the message in a message box and returns -300.
    ''' Marks the punch IdxGeneratedBy 31.
    ''' </summary>
    Public Function CreateFromTapString(ByVal trans As String, ByVal idxClk As Int32, ByVal idxJobsiteP As Int32, ByVal idxLocationP As Int32) As Int32
        Try
            Dim StringParts() As String = trans.Split(CChar(","))
            Status = 0
            ' The direction word is trimmed and upper-cased, so in or In with surrounding spaces
            ' both count as IN.
            Select Case StringParts(0).Trim.ToUpper
                Case "IN"
                    Status = 1
                Case "OUT"
                    Status = 0
                Case Else
                    Return -1
            End Select
            IdxTransType = Status
            If Status = 0 Or Status = 1 Then
                Dim myiButton As New iButtonClass.iButtonClass
                ' Only element 1 of the tpSplitiButton result is used, as the key for the employee
                ' lookup.
                Dim myIdentifier() As String = myiButton.tpSplitiButton(StringParts(1))
                If Not IsDate(StringParts(2)) Then
                    Return -2
                End If
                TransDate = Convert.ToDateTime(StringParts(2))

                ' When the parsed time falls in daylight saving time for the machine's local zone,
                ' one hour is added, so 08:00 read during that period becomes 09:00. The TransDate
                ' setter carries the shift into CalcAsTransDate, which is replaced once snapping
                ' and rounding finish.
                Dim tz As TimeZone = TimeZone.CurrentTimeZone
                If tz.IsDaylightSavingTime(TransDate) Then
                    TransDate = TransDate.AddHours(1)
                End If
                Dim dt As DataTable = tappID.GetDataByiButton(0, myIdentifier(1))
                If dt.Rows.Count > 0 Then
                    'Employee found
                    IdxID = CType(dt.Rows(0)("idxID"), Int32)
                    IdxID2 = CType(dt.Rows(0)("idxID2"), Int32)
                    IDName = CType(dt.Rows(0)("IDName"), String)
                    'check for existing same min same status same ID
                    Dim myDate As New DateTime(TransDate.Year, TransDate.Month, TransDate.Day, TransDate.Hour, TransDate.Minute, TransDate.Second)
                    Dim myDate2 As DateTime = TransDate.AddSeconds(1)
                    ' The duplicate query has no handler of its own here; if it throws, the outer
                    ' handler shows the message and returns -300.
                    Dim exists As Boolean = CBool(taTransCalc.CheckForDuplicates(CByte(Status), IdxID, TransDate, myDate2))
                    If Not exists Then
                        If CBool(dt.Rows(0)("OnTimeEnable")) = True Then
                            OnTimeAmount = OnTimeCalc(OnTimeStatus, Status, TransDate, CInt(dt.Rows(0)("idxShift")))
                        End If
                        Dim roundMinutes As Int32 = CInt(dt.Rows(0)("RoundingMinutes"))
                        Dim roundType As Int32 = CInt(dt.Rows(0)("RoundingType"))
                        Dim snapDate As DateTime = CDate(TransDate)
                        Dim snapDate2 As DateTime = SnapToTime(Status, snapDate, IdxID, CInt(dt.Rows(0)("idxShift")))
                        If snapDate <> snapDate2 Then
                            Snapped = True
                        End If
                        snapDate = snapDate2
                        snapDate = RoundTime(snapDate, CShort(IdxTransType), CShort(roundMinutes), CShort(roundType))
                        Me.CalcAsTransDate = snapDate
                        IdxGeneratedBy = 31
                        IdxDept = CInt(dt.Rows(0)("idxDepartment"))
                        IdxShift = CInt(dt.Rows(0)("idxShift"))
                        ' A caller location of -1 means the employee's own location from the
                        ' lookup row is used.
                        IdxLocation = idxLocationP
                        If IdxLocation = -1 Then
                            IdxLocation = CInt(dt.Rows(0)("idxLocation"))
                        End If
                        IdxJobSite = idxJobsiteP
                        IdxCompany = CInt(dt.Rows(0)("idxCompany"))
                        IdxClock = idxClk
                        If IsDBNull(dt.Rows(0)("idxJob")) Then
                            IdxJob = 0
                        Else
                            IdxJob = CType(dt.Rows(0)("idxJob"), Int32)
                        End If
                        Return IdxID
                    Else
                        Dim msg As String = ""
                        Return 0
                    End If
                Else
                    Return -1
                End If

            Else
                Return -2
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return -300
        End Try


    End Function

    ''' <summary>
    ''' Parses a string of numeric status, iButton text and one date-time field. A non-numeric
    ''' status returns -1, as does no matching employee; only status 0 or 1 continues, others return
    ''' -2; an unreadable date or a duplicate returns 0. Marks the punch IdxGeneratedBy 27 and
    ''' leaves IdxJobSite unassigned. Exceptions show a message box and return -300.
    ''' </summary>
    Public Function CreateFromExtremeUSBString(ByVal trans As String, ByVal idxClk As Int32) As Int32
        Try
            Dim StringParts() As String = trans.Split(CChar(","))
            Dim test As Int32 = 0
            If IsNumeric(StringParts(0)) Then
                ' Convert.ToInt16 rejects numeric text with a fraction such as 1.5, and that
                ' exception reaches the outer handler.
                test = Convert.ToInt16(StringParts(0))
                Status = test
                IdxTransType = test
            Else
                Return -1
            End If
            If Status = 0 Or Status = 1 Then
                Dim myiButton As New iButtonClass.iButtonClass
                Dim myIdentifier() As String = myiButton.tpSplitiButton(StringParts(1))
                If Not IsDate(StringParts(2)) Then
                    Return 0
                End If
                TransDate = Convert.ToDateTime(StringParts(2))

                ' The same one-hour daylight-saving shift as in CreateFromTapString, applied
                ' before the employee lookup.
                Dim tz As TimeZone = TimeZone.CurrentTimeZone
                If tz.IsDaylightSavingTime(TransDate) Then
                    TransDate = TransDate.AddHours(1)
                End If
                Dim dt As DataTable = tappID.GetDataByiButton(0, myIdentifier(1))
                If dt.Rows.Count > 0 Then
                    'Employee found
                    IdxID = CType(dt.Rows(0)("idxID"), Int32)
                    IdxID2 = CType(dt.Rows(0)("idxID2"), Int32)
                    'check for existing same min same status same ID
                    Dim myDate As New DateTime(TransDate.Year, TransDate.Month, TransDate.Day, TransDate.Hour, TransDate.Minute, TransDate.Second)
                    Dim myDate2 As DateTime = TransDate.AddSeconds(1)
                    ' test holds the same value as Status, so the duplicate check and the grading
                    ' both see the parsed code.
                    Dim exists As Boolean = CBool(taTransCalc.CheckForDuplicates(CByte(test), IdxID, TransDate, myDate2))
                    If Not exists Then
                        If CBool(dt.Rows(0)("OnTimeEnable")) = True Then
                            OnTimeAmount = OnTimeCalc(OnTimeStatus, test, TransDate, CInt(dt.Rows(0)("idxShift")))
                        End If
                        Dim roundMinutes As Int32 = CInt(dt.Rows(0)("RoundingMinutes"))
                        Dim roundType As Int32 = CInt(dt.Rows(0)("RoundingType"))
                        Dim snapDate As DateTime = CDate(TransDate)
                        Dim snapDate2 As DateTime = SnapToTime(Status, snapDate, IdxID, CInt(dt.Rows(0)("idxShift")))
                        If snapDate <> snapDate2 Then
                            Snapped = True
                        End If
                        snapDate = snapDate2
                        snapDate = RoundTime(snapDate, CShort(IdxTransType), CShort(roundMinutes), CShort(roundType))
                        Me.CalcAsTransDate = snapDate
                        IdxGeneratedBy = 27
                        IdxDept = CInt(dt.Rows(0)("idxDepartment"))
                        IdxShift = CInt(dt.Rows(0)("idxShift"))
                        ' Location comes from the employee row, since this parser takes no
                        ' location argument.
                        IdxLocation = CInt(dt.Rows(0)("idxLocation"))
                        IdxCompany = CInt(dt.Rows(0)("idxCompany"))
                        IdxClock = idxClk
                        If IsDBNull(dt.Rows(0)("idxJob")) Then
                            IdxJob = 0
                        Else
                            IdxJob = CType(dt.Rows(0)("idxJob"), Int32)
                        End If
                        Return IdxID
                    Else
                        Dim msg As String = ""
                        Return 0
                    End If
                Else
                    Return -1
                End If

            Else
                Return -2
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return -300
        End Try


    End Function

    ''' <summary>
    ''' Rounds the time of day to multiples of rnd minutes according to rndtype: 0 and any unknown
    ''' type return dt unchanged, 1 rounds to nearest, 2 down, 3 up, and 4 in the employee's favour,
    ''' where status 0 (out) rounds up and any other status rounds down. Types 1-4 land on whole
    ''' multiples of rnd, and a zero rnd makes TimeSpan.FromMinutes throw because the division gives
    ''' NaN.
    ''' </summary>
    Public Function RoundTime(ByVal dt As DateTime, ByVal status As Int16, ByVal rnd As Int16, ByVal rndtype As Int16) As DateTime
        Dim dtDate As DateTime = dt.Date
        Dim dtTime As TimeSpan = dt.TimeOfDay

        Select Case rndtype
            Case 0
                'no rounding performed
                Return dt
            ' Adding half a step before flooring rounds halves up. With rnd 15, 08:07:30 is 487.5
            ' + 7.5 = 495 minutes, and 495 / 15 = 33 gives 08:15; 08:07:00 gives 494.5 / 15 =
            ' 32.97, floored to 32, so 08:00.
            Case 1
                'Nearest Rounding
                dtTime = TimeSpan.FromMinutes(Math.Floor((dtTime.TotalMinutes + (CDbl(rnd) / 2)) / rnd) * rnd)
                Return dtDate.Add(dtTime)
            Case 2
                'round down
                Return RoundDown(dt, rnd)
            Case 3
                'round up
                Return RoundUp(dt, rnd)
            Case 4
                'rounded in employees favor
                If status = 0 Then  'out transaction round up
                    Return RoundUp(dt, rnd)
                Else                'in transaction round down
                    Return RoundDown(dt, rnd)
                End If

            Case Else
                Return dt
        End Select
    End Function

    ''' <summary>
    ''' Takes the ceiling of minutes over rnd, so a time past a boundary, even by seconds, moves to
    ''' the next one: with rnd 15, 08:15:20 is 495.33 minutes, or 33.02 steps, ceiling 34, so 08:30.
    ''' Late in the day this can cross midnight: 23:55 becomes 1440 minutes, which Date.Add turns
    ''' into midnight of the next day.
    ''' </summary>
    Public Function RoundUp(ByVal dt As DateTime, ByVal rnd As Int16) As DateTime
        Dim dtDate As DateTime = dt.Date
        Dim dtTime As TimeSpan = dt.TimeOfDay

        dtTime = TimeSpan.FromMinutes(Math.Ceiling(dtTime.TotalMinutes / rnd) * rnd)
        Return dtDate.Add(dtTime)
    End Function

    ''' <summary>
    ''' Takes the floor of minutes over rnd: with rnd 15, 08:14:59 is 494.98 minutes, or 32.99
    ''' steps, floored to 32, so 08:00; a time already on a boundary stays where it is.
    ''' </summary>
    Public Function RoundDown(ByVal dt As DateTime, ByVal rnd As Int16) As DateTime
        Dim dtDate As DateTime = dt.Date
        Dim dtTime As TimeSpan = dt.TimeOfDay

        dtTime = TimeSpan.FromMinutes(Math.Floor(dtTime.TotalMinutes / rnd) * rnd)
        Return dtDate.Add(dtTime)
    End Function

    ''' <summary>
    ''' When the employee's snap-to flag is on, moves a punch onto a shift-part time for its weekday
    ''' if it falls inside that part's before or after window; otherwise, and on any exception,
    ''' returns dt unchanged. Status 1 uses in times and any other status uses out times. Rows are
    ''' tried in the order the query returns them, the first match wins, and the result keeps the
    ''' punch's own date with the shift-part time of day.
    ''' </summary>
    Public Function SnapToTime(ByVal status As Integer, ByVal dt As DateTime, ByVal idxID As Long, ByVal IdxShift As Integer) As DateTime
        Try
            If taID.GetSnapToEnable(idxID) Then

                ' dow runs from 1 for Sunday to 7 for Saturday for the shift-part query. The
                ' punch's time of day is placed on a fixed reference date shifted by its weekday
                ' index, so the tick comparisons can only match shift-part times stored on that
                ' same reference week.
                Dim dow As Int32 = CInt(dt.DayOfWeek) + 1
                Dim tsTime As TimeSpan = dt.TimeOfDay
                Dim myDate As New DateTime(2012, 1, 1)
                myDate = myDate.AddDays(CInt(dt.DayOfWeek))
                myDate = myDate.Add(tsTime)
                If status = 1 Then
                    'Get resultset
                    Dim dt2 As DataTable = taShiftPart.GetDataByInTimeDOW(IdxShift, dow)
                    For i As Int32 = 0 To dt2.Rows.Count - 1
                        Dim currentShiftPartTime As DateTime = CDate(dt2.Rows(i)("InTime"))
                        Dim timeMinutes As Int32 = CInt(dt2.Rows(i)("InSnapToBeforeTime"))
                        'test first start
                        Dim currentShiftPartTimeEarly As DateTime = currentShiftPartTime.AddMinutes(-timeMinutes)
                        ' Example with InTime 08:00, InSnapToBeforeTime 10 and InSnapToAfterTime
                        ' 5: 07:52 falls in the before window and becomes 08:00, 08:04 falls in
                        ' the after window and becomes 08:00, and 08:07 matches neither, so the
                        ' next row is tried.
                        If currentShiftPartTimeEarly.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartTime.Ticks Then
                            'change transDate to the shiftPartDate
                            currentShiftPartTime = dt.Date.Add(currentShiftPartTime.TimeOfDay)
                            Return currentShiftPartTime
                        End If

                        Dim currentShiftPartTimeLate As DateTime = currentShiftPartTime.AddMinutes(CDbl(dt2.Rows(i)("InSnapToAfterTime")))
                        If currentShiftPartTime.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartTimeLate.Ticks Then
                            'change transDate to the shiftPartDate
                            currentShiftPartTime = dt.Date.Add(currentShiftPartTime.TimeOfDay)
                            Return currentShiftPartTime
                        End If

                    Next
                    Return dt
                Else
                    ' Out punches use the same two windows, built from OutTime,
                    ' OutSnapToBeforeTime and OutSnapToAfterTime.
                    Dim dt2 As DataTable = taShiftPart.GetDataByOutTimeDOW(IdxShift, dow)
                    For i As Int32 = 0 To dt2.Rows.Count - 1
                        Dim currentShiftPartTime As DateTime = CDate(dt2.Rows(i)("OutTime"))
                        'test first start
                        Dim currentShiftPartTimeEarly As DateTime = currentShiftPartTime.AddMinutes(CDbl(-dt2.Rows(i)("OutSnapToBeforeTime")))
                        If currentShiftPartTimeEarly.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartTime.Ticks Then
                            'change transDate to the shiftPartDate
                            currentShiftPartTime = dt.Date.Add(currentShiftPartTime.TimeOfDay)
                            Return currentShiftPartTime
                        End If

                        Dim currentShiftPartTimeLate As DateTime = currentShiftPartTime.AddMinutes(CDbl(dt2.Rows(i)("OutSnapToAfterTime")))
                        If currentShiftPartTime.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartTimeLate.Ticks Then
                            'change transDate to the shiftPartDate
                            currentShiftPartTime = dt.Date.Add(currentShiftPartTime.TimeOfDay)
                            Return currentShiftPartTime
                        End If
                    Next
                End If
                Return dt
            Else
                Return dt
            End If
        Catch ex As Exception
            ' Any failure, including one in the snap-to flag query, leaves the punch time as it
            ' was; the message is only kept in a local.
            Dim errorMessage As String = ex.Message
            Return dt
        End Try

    End Function

    ''' <summary>
    ''' Grades a punch against the shift parts for its weekday, returning signed whole minutes and
    ''' writing the grade into ontimestatus. Before the shift time, a punch inside the early grace
    ''' is on time, and one within 60 minutes is early (in) or early leaving (out) with a positive
    ''' amount; at or after it, the late grace gives on time, and up to 60 minutes gives late or
    ''' late leaving with a negative amount. The first row that grades returns.
    ''' </summary>
    Public Function OnTimeCalc(ByRef ontimestatus As Int32, ByVal status As Int32, ByVal dt As DateTime, ByVal IdxShift As Int32) As Int32
        'not checked=5, early=1, on_time=0, late=2, early leaving=3, late leaving=4
        ontimestatus = 5   'default is not checked
        ' Uses the same weekday number and reference-week placement as SnapToTime, so grading and
        ' snapping read the same shift parts for a punch.
        Dim dow As Int32 = CInt(dt.DayOfWeek) + 1
        Dim result As Int32 = 0
        Dim tsTime As TimeSpan = dt.TimeOfDay
        Dim myDate As New DateTime(2012, 1, 1)
        myDate = myDate.AddDays(CInt(dt.DayOfWeek))
        myDate = myDate.Add(tsTime)
        If status = 1 Then
            'get resultSet
            Dim dt2 As DataTable = taShiftPart.GetDataByInTimeDOW(IdxShift, dow)
            For i As Int32 = 0 To dt2.Rows.Count - 1
                'Check for on time
                Dim currentShiftPartInTime As DateTime = CDate(dt2.Rows(i)("InTime"))
                If myDate < currentShiftPartInTime Then
                    Dim early As Int32 = CInt(dt2.Rows(i)("InEarlyTime"))
                    ' When InEarlyTime is 0 the early side is never graded, so even a punch a few
                    ' minutes early leaves this row without setting any status.
                    If early > 0 Then
                        Dim currentShiftPartInTimeEarly As DateTime = currentShiftPartInTime.AddMinutes(-early)
                        If currentShiftPartInTimeEarly.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartInTime.Ticks Then
                            ontimestatus = 0   'on time
                            Return 0
                        End If
                        'check for border early one hour
                        Dim earlyMax As DateTime = currentShiftPartInTime.AddMinutes(-60)
                        ' Example with InTime 08:00 and InEarlyTime 5: 07:57 is on time and
                        ' returns 0; 07:40:30 is 19.5 minutes early, truncated to 19 with status
                        ' 1; 06:50 is over an hour early, so the row sets status 5 and the loop
                        ' moves on.
                        If myDate.Ticks >= earlyMax.Ticks And myDate.Ticks <= currentShiftPartInTime.Ticks Then
                            'too early within the hour
                            result = CInt(Math.Truncate((currentShiftPartInTime - myDate).TotalMinutes))
                            ontimestatus = 1    'early
                            ' The span is cut to whole minutes, so seconds are dropped.
                            Return result
                        Else
                            'too early more than an hour
                            ontimestatus = 5   'not checked
                            result = 0
                        End If
                    End If
                Else
                    Dim late As Int32 = CInt(dt2.Rows(i)("InLateTime"))
                    If late > 0 Then
                        Dim currentShiftPartInTimeLate As DateTime = currentShiftPartInTime.AddMinutes(late)
                        If currentShiftPartInTime.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartInTimeLate.Ticks Then
                            'late but on time
                            ontimestatus = 0    'On time
                            Return 0
                        End If
                        'check for border late one hour
                        Dim lateMax As DateTime = currentShiftPartInTime.AddMinutes(60)
                        ' The span here is shift time minus punch, so late amounts come out
                        ' negative: InTime 08:00, InLateTime 5 and a punch at 08:12:40 give
                        ' -12.67, truncated toward zero to -12 with status 2.
                        If myDate.Ticks >= currentShiftPartInTime.Ticks And myDate.Ticks <= lateMax.Ticks Then
                            'too late within the hour
                            result = CInt(Math.Truncate((currentShiftPartInTime - myDate).TotalMinutes))
                            ontimestatus = 2    'late
                            Return result
                        Else
                            'too late more than an hour
                            ontimestatus = 5   'not checked
                            result = 0
                        End If
                    End If

                End If

            Next
            ' Reached only when no row returned, so result is 0 and ontimestatus is 5 at this
            ' point.
            Return result
        Else
            'get resultSet
            Dim dt2 As DataTable = taShiftPart.GetDataByOutTimeDOW(IdxShift, dow)
            For i As Int32 = 0 To dt2.Rows.Count - 1
                'Check for on time
                Dim currentShiftPartOutTime As DateTime = CDate(dt2.Rows(i)("OutTime"))
                ' Out punches mirror the in branch: leaving within the hour before OutTime but
                ' outside the grace returns a positive count with status 3, and leaving within the
                ' hour after it, past the late grace, returns a negative count with status 4.
                If myDate < currentShiftPartOutTime Then
                    Dim early As Int32 = CInt(dt2.Rows(i)("OutEarlyTime"))
                    If early > 0 Then
                        Dim currentShiftPartOutTimeEarly As DateTime = currentShiftPartOutTime.AddMinutes(-early)
                        If currentShiftPartOutTimeEarly.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartOutTime.Ticks Then
                            ontimestatus = 0   'on time
                            Return 0
                        End If
                        'check for border early one hour
                        Dim earlyMax As DateTime = currentShiftPartOutTime.AddMinutes(-60)
                        If earlyMax.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartOutTime.Ticks Then
                            'too early within the hour
                            ontimestatus = 3    'early leaving

                            result = CInt(Math.Truncate((currentShiftPartOutTime - myDate).TotalMinutes))
                            Return result
                        Else
                            'too early more than an hour
                            ontimestatus = 5   'not checked
                            result = 0
                        End If
                    End If
                Else
                    Dim late As Int32 = CInt(dt2.Rows(i)("OutLateTime"))
                    If late > 0 Then
                        Dim currentShiftPartOutTimeLate As DateTime = currentShiftPartOutTime.AddMinutes(late)
                        If currentShiftPartOutTime.Ticks <= myDate.Ticks And myDate.Ticks <= currentShiftPartOutTimeLate.Ticks Then
                            'late but on time
                            ontimestatus = 0    'On time
                            Return 0
                        End If
                        'check for border late one hour
                        Dim lateMax As DateTime = currentShiftPartOutTime.AddMinutes(60)
                        If myDate.Ticks >= currentShiftPartOutTime.Ticks And myDate.Ticks <= lateMax.Ticks Then
                            'too late within the hour
                            ontimestatus = 4    'Late Leaving
                            ' Example with OutTime 17:00 and OutLateTime 10: a punch at 17:25
                            ' gives -25 with status 4, while one at 17:08 is within the grace and
                            ' returns 0.
                            result = CInt(Math.Truncate((currentShiftPartOutTime - myDate).TotalMinutes))
                            Return result
                        Else
                            'too late more than an hour
                            ontimestatus = 5   'not checked
                            result = 0
                        End If
                    End If

                End If

            Next
            ' As in the in branch, falling out of the loop means no row graded the punch: the
            ' amount is 0 and the status is 5.
            Return result
        End If

    End Function


    ''' <summary>
    ''' Loads every field from a stored row. idxJob, idxPrevTrans and idxPair read as 0 when DBNull,
    ''' and a DBNull idxNotes leaves the current value, which is 0 on a fresh object; a DBNull in
    ''' any other column makes its conversion throw to the caller.
    ''' </summary>
    Public Sub CreateFromDataRow(ByVal dr As DataRow)
        With dr
            IdxTransaction = CInt(.Item("idxTransaction"))
            IdxPayPeriod = CInt(.Item("idxPayPeriod"))
            IdxID = CInt(.Item("idxID"))
            IdxID2 = CInt(.Item("idxID2"))
            Status = CInt(.Item("Status"))
            ' TransDate goes first because its setter overwrites CalcAsTransDate, which the next
            ' line then restores from the row.
            TransDate = CType(.Item("TransDate"), DateTime)
            CalcAsTransDate = CType(.Item("CalcAsTransDate"), DateTime)
            OnTimeStatus = CInt(.Item("OnTimeStatus"))
            OnTimeAmount = CInt(.Item("OnTimeAmount"))
            Snapped = CBool(.Item("Snapped"))
            IdxTransType = CInt(.Item("idxTransType"))
            IdxGeneratedBy = CInt(.Item("idxGeneratedBy"))
            AutoLunchValue = CInt(.Item("AutoLunchValue"))
            IdxDept = CInt(.Item("idxDept"))
            IdxShift = CInt(.Item("idxShift"))
            IdxLocation = CInt(.Item("idxLocation"))
            IdxCompany = CInt(.Item("idxCompany"))
            IdxClock = CInt(.Item("idxClock"))
            IdxJobSite = CInt(.Item("idxJobSite"))
            TransTotal = CInt(.Item("TransTotal"))
            OutTransTotal = CInt(.Item("OutTransTotal"))
            DailyTotal = CInt(.Item("DailyTotal"))
            WeekTotal = CInt(.Item("WeekTotal"))
            RunningTotal = CInt(.Item("RunningTotal"))
            Deleted = CBool(.Item("Deleted"))
            Modified = CBool(.Item("Modified"))
            Inserted = CBool(.Item("Inserted"))
            IdxAccessUser = CInt(.Item("idxAccessUser"))
            If Not IsDBNull(.Item("idxNotes")) Then
                idxNotes = CInt(.Item("idxNotes"))
            End If
            If IsDBNull(.Item("idxJob")) Then
                IdxJob = 0
            Else
                IdxJob = CType(.Item("idxJob"), Int32)
            End If

            If IsDBNull(.Item("idxPrevTrans")) Then
                IdxPrevTrans = 0
            Else
                IdxPrevTrans = CInt(.Item("idxPrevTrans"))
            End If

            IdxModified = CInt(.Item("idxModified"))
            DollarAmount = CInt(.Item("DollarAmount"))
            NotCurrent = CBool(.Item("NotCurrent"))

            TimeAmount = CType(.Item("TimeAmount"), Int32)
            ModifiedDate = CType(.Item("ModifiedDate"), DateTime)
            LeaveUnSnapped = CBool(.Item("LeaveUnSnapped"))
            RegularTotal = CInt(.Item("RegularTotal"))
            OT1Total = CInt(.Item("OT1Total"))
            OT2Total = CInt(.Item("OT2Total"))
            OT3Total = CInt(.Item("OT3Total"))
            RegularTime = CInt(.Item("RegularTime"))
            OT1 = CInt(.Item("OT1"))
            OT2 = CInt(.Item("OT2"))
            OT3 = CInt(.Item("OT3"))
            Ignore = CBool(.Item("Ignore"))
            Approved = CBool(.Item("Approved"))
            ApprovedBy = CInt(.Item("ApprovedBy"))
            SuppressLunch = CBool(.Item("SuppressLunch"))
            PR4Total = CInt(.Item("PR4Total"))
            PR5Total = CInt(.Item("PR5Total"))
            PR6Total = CInt(.Item("PR6Total"))
            PR4 = CInt(.Item("PR4"))
            PR5 = CInt(.Item("PR5"))
            PR6 = CInt(.Item("PR6"))
            If IsDBNull(.Item("idxPair")) Then
                IdxPair = 0
            Else
                IdxPair = CInt(.Item("idxPair"))
            End If

            ' GPSx and GPSy use CStr, so a DBNull in either column throws instead of becoming an
            ' empty string.
            GPSx = CStr(.Item("GPSx"))
            GPSy = CStr(.Item("GPSy"))

        End With

    End Sub

    ''' <summary>
    ''' Writes every field except IdxTransaction into the row, so the row keeps its own
    ''' idxTransaction while all other columns take this object's values.
    ''' </summary>
    Public Sub PopulateDataRow(ByRef dr As DataRow)

        With dr

            .Item("idxPayPeriod") = IdxPayPeriod
            .Item("idxID") = IdxID
            .Item("idxID2") = IdxID2
            .Item("Status") = Status
            .Item("TransDate") = TransDate
            .Item("CalcAsTransDate") = CalcAsTransDate
            .Item("OnTimeStatus") = OnTimeStatus
            .Item("OnTimeAmount") = OnTimeAmount
            .Item("Snapped") = Snapped
            .Item("idxTransType") = IdxTransType
            .Item("idxGeneratedBy") = IdxGeneratedBy
            .Item("AutoLunchValue") = AutoLunchValue
            .Item("idxDept") = IdxDept
            .Item("idxShift") = IdxShift
            .Item("idxLocation") = IdxLocation
            .Item("idxCompany") = IdxCompany
            .Item("idxClock") = IdxClock
            .Item("idxJobSite") = IdxJobSite
            .Item("TransTotal") = TransTotal
            .Item("OutTransTotal") = OutTransTotal
            .Item("DailyTotal") = DailyTotal
            .Item("WeekTotal") = WeekTotal
            .Item("RunningTotal") = RunningTotal
            .Item("Deleted") = Deleted
            .Item("Modified") = Modified
            .Item("Inserted") = Inserted
            .Item("idxAccessUser") = IdxAccessUser
            .Item("idxNotes") = idxNotes
            If IsNothing(IdxJob) Then
                .Item("idxJob") = DBNull.Value
            Else
                .Item("idxJob") = IdxJob
            End If

            ' idxPrevTrans and idxPair are written as numbers, so a value that was DBNull when
            ' CreateFromDataRow loaded it goes back as 0.
            .Item("idxPrevTrans") = IdxPrevTrans
            .Item("idxModified") = IdxModified
            .Item("DollarAmount") = DollarAmount
            .Item("NotCurrent") = NotCurrent

            .Item("TimeAmount") = TimeAmount
            .Item("ModifiedDate") = ModifiedDate
            .Item("LeaveUnSnapped") = LeaveUnSnapped
            .Item("RegularTotal") = RegularTotal
            .Item("OT1Total") = OT1Total
            .Item("OT2Total") = OT2Total
            .Item("OT3Total") = OT3Total
            .Item("RegularTime") = RegularTime
            .Item("OT1") = OT1
            .Item("OT2") = OT2
            .Item("OT3") = OT3
            .Item("Ignore") = Ignore
            .Item("Approved") = Approved
            .Item("ApprovedBy") = ApprovedBy
            .Item("SuppressLunch") = SuppressLunch
            .Item("PR4Total") = PR4Total
            .Item("PR5Total") = PR5Total
            .Item("PR6Total") = PR6Total
            .Item("PR4") = PR4
            .Item("PR5") = PR5
            .Item("PR6") = PR6
            .Item("idxPair") = IdxPair
            .Item("GPSx") = GPSx
            .Item("GPSy") = GPSy

        End With
    End Sub

#End Region

End Class
