' Keeps the shared state for driving a tap clock and reading its transactions. The state includes
' the pending-command flags in CmdStatus, the chosen command code in tapCmd, and the values read
' from or written to the clock. InitializeCmdStatus clears every command flag. Callers then raise
' the flags they want, and GetNextCommand turns the raised flag with the highest priority into
' tapCmd. The temp-file helpers create, delete or test small per-machine files in a "Tap"
' subfolder of tpDataPath.DataFolder, so other code can see the handshake state.
Option Strict On
Option Explicit On
Option Infer Off

Imports System
Imports System.Object
Imports System.IO
Imports System.Data.OleDb
Imports System.StringComparer
Imports System.Windows.Forms
Imports System.Reflection


Module cyroRexMod
Public cyroRexClock As TapClockClass = New TapClockClass
Public tpDataPath As DataPath = New DataPath

    Public HeadValue As Integer
    Public TailValue As Integer

    Public tpLocation As String
    Public tpidxLocation2 As String
    Public tpidxLocation As Integer
    Public tpSetiButton_F As Boolean

    ''' <summary>
    ''' Members take the default numbering from 0, so ClockOut is 0 and IgnoreOUT is 11; inserting a
    ''' member shifts the number of every later one.
    ''' </summary>
    Public Enum TPStatus
        ClockOut        'Clocked Off
        ClockIn         'Clocked In
        PlusTime        'Plus Time
        MinusTime       'Minus Time
        PlusPay         'Plus Pay
        MinusPay        'Minus Pay
        OnSite         'On site
        OffSite ' off site
        BreakIN ' Goto Break
        BreakOUT ' Return From Break
        IgnoreIn ' Ignore this scan, so Clock In
        IgnoreOUT ' Ignore this scan, so Clock Out
    End Enum

    Public Structure ProRec
        Public Status As String 'TPStatus em
        Public Exception As String
        Public DisplayName As String
        Public UserID As String
        Public TransDate As Date
        Public Reg As String
        Public OT1 As String
        Public OT2 As String
        Public OT3 As String
        Public CompanyName As String
        Public LocationName As String
        Public DeptName As String
        Public ShiftName As String
        Public PayTypeName As String
        Public iButton As String
    End Structure

    ''' <summary>
    ''' The bound is the upper index, so this holds 2001 records (0 to 2000), each starting with
    ''' Nothing strings and Date.MinValue.
    ''' </summary>
    Public Profiles(2000) As ProRec

    Public tpSystem As SystemClass = New SystemClass  'Load iniform File

    ''' <summary>
    ''' Clears all 23 flags that GetNextCommand tests, so tapCmd resolves to DoNothing until some
    ''' flag is raised again.
    ''' </summary>
    Public Sub InitializeCmdStatus()
        With CmdStatus
            .Set_PN_F = False
            .Set_SN_F = False
            .Set_Mfg_Date_F = False
            .Set_ClockName_F = False
            .Set_idxJobsite2_F = False
            .Set_TransHead_F = False
            .Set_TransTail_F = False
            .Set_DateTime_F = False
            .Get_PN_F = False
            .Get_SN_F = False
            .Get_Mfg_Date_F = False
            .Get_ClockName_F = False
            .Get_idxJobsite2_F = False
            .Get_TransHead_F = False
            .Get_TransTail_F = False
            .Get_DateTime_F = False
            .Get_Firmware_Version_F = False
            .Get_TransCount_F = False
            .Get_NextTrans_F = False
            .Inc_Tail_F = False
            .Inc_Head_F = False
            .GotoSleep_F = False
            .Reset_Factory_Defaults_F = False
        End With
    End Sub

    Public Answer As Integer

    Public tapCmd As Integer

    Public Rx_Flag As Boolean
    Public RxCmd As Integer
    Public RxText As String
    ''' <summary>
    ''' CmdRec is a structure held in this module field, so the With blocks here change the shared
    ''' flags in place rather than a copy.
    ''' </summary>
    Public CmdStatus As CmdRec

    Public tpAllTrans_F As Boolean     'Get All Transactions flag
    Public tpTransCount As Integer    'Current Transaction pointer
Public tpClock_F As Boolean       'Set fresh clocks
    Public cyroRexDate As String

    Public tpTransText As String      'Transaction Currently being processed

    Public tpSN As String             'Serial Number of the Tapclock
    Public tpClockName As String
    Public tpHeadValue As Integer
    Public tpTailValue As Integer
    Public tpDecTailValue As Integer
    Public tpCollectedTransCount As Integer 'Collected Transactions Count
    Public Sum_Valid_Count As Integer
    Public Sum_Orphan_Count As Integer
    Public Sum_Duplicate_Count As Integer
    Public Action_F As Boolean

Public AttachedState As Boolean = False
Public AttachedButBroken As Boolean = False

''' <summary>
''' Set commands sit at 1 to 8, queries and pointer moves at 101 to 114, and the factory reset at
''' 200; tapCmd holds one of these codes.
''' </summary>
Public Enum USBCommands
        DoNothing = 0
        Set_PN = 1
        Set_SN = 2
        Set_Mfg_Date = 3
        Set_ClockName = 4
        Set_idxJobsite2 = 5
        Set_TransHead = 6
        Set_TransTail = 7
        Set_DateTime = 8

        Get_PN = 101
        Get_SN = 102
        Get_Mfg_Date = 103
        Get_ClockName = 104
        Get_idxJobsite2 = 105
        Get_TransHead = 106
        Get_TransTail = 107
        Get_DateTime = 108
        Get_Firmware_Version = 109
        Get_TransCount = 110
        Get_NextTrans = 111
        Inc_Tail = 112
        Inc_Head = 113
        GotoSleep = 114
        Reset_Factory_Defaults = 200
    End Enum

    ''' <summary>
    ''' One flag per pending command; several can be True at once, and GetNextCommand serves them
    ''' one per call.
    ''' </summary>
    Public Structure CmdRec
        Public Set_PN_F As Boolean
        Public Set_SN_F As Boolean
        Public Set_Mfg_Date_F As Boolean
        Public Set_ClockName_F As Boolean
        Public Set_idxJobsite2_F As Boolean
        Public Set_TransHead_F As Boolean
        Public Set_TransTail_F As Boolean
        Public Set_DateTime_F As Boolean

        Public Get_PN_F As Boolean
        Public Get_SN_F As Boolean
        Public Get_Mfg_Date_F As Boolean
        Public Get_ClockName_F As Boolean
        Public Get_idxJobsite2_F As Boolean
        Public Get_TransHead_F As Boolean
        Public Get_TransTail_F As Boolean
        Public Get_DateTime_F As Boolean
        Public Get_Firmware_Version_F As Boolean
        Public Get_TransCount_F As Boolean
        Public Get_NextTrans_F As Boolean
        Public Inc_Tail_F As Boolean
        Public Inc_Head_F As Boolean
        Public GotoSleep_F As Boolean
        Public Reset_Factory_Defaults_F As Boolean
        Public Set_TailBack_F As Boolean
    End Structure

    ''' <summary>
    ''' The first True flag in this fixed chain wins, and the flag is not cleared here. Whoever
    ''' performs the command must reset its flag, or the next call returns the same command again.
    ''' The order differs from the enum numbering: Get_TransTail is checked before Set_TransTail,
    ''' and Get_ClockName is checked only after Inc_Head. For example, if Set_SN_F and Get_SN_F are
    ''' both True, tapCmd becomes Set_SN (2).
    ''' </summary>
    Public Sub GetNextCommand()
        'Find the first command True and set tapCmd
        tapCmd = USBCommands.DoNothing   'Reset command
        With CmdStatus
            If .Set_PN_F Then
                tapCmd = USBCommands.Set_PN
            ElseIf .Set_SN_F Then
                tapCmd = USBCommands.Set_SN
            ElseIf .Set_Mfg_Date_F Then
                tapCmd = USBCommands.Set_Mfg_Date
            ElseIf .Set_idxJobsite2_F Then
                tapCmd = USBCommands.Set_idxJobsite2
            ElseIf .Set_ClockName_F Then
                tapCmd = USBCommands.Set_ClockName
            ElseIf .Set_TransHead_F Then
                tapCmd = USBCommands.Set_TransHead
            ElseIf .Get_TransTail_F Then
                tapCmd = USBCommands.Get_TransTail
            ElseIf .Set_TransTail_F Then
                tapCmd = USBCommands.Set_TransTail
            ElseIf .Set_DateTime_F Then
                tapCmd = USBCommands.Set_DateTime
            ElseIf .Get_SN_F Then
                tapCmd = USBCommands.Get_SN
            ElseIf .Get_PN_F Then
                tapCmd = USBCommands.Get_PN
            ElseIf .Get_Mfg_Date_F Then
                tapCmd = USBCommands.Get_Mfg_Date
            ElseIf .Get_idxJobsite2_F Then
                tapCmd = USBCommands.Get_idxJobsite2
            ElseIf .Get_TransHead_F Then
                tapCmd = USBCommands.Get_TransHead
            ElseIf .Get_DateTime_F Then
                tapCmd = USBCommands.Get_DateTime
            ElseIf .Get_Firmware_Version_F Then
                tapCmd = USBCommands.Get_Firmware_Version
            ElseIf .Get_TransCount_F Then
                tapCmd = USBCommands.Get_TransCount
            ElseIf .Get_NextTrans_F Then
                tapCmd = USBCommands.Get_NextTrans
            ElseIf .Inc_Tail_F Then
                tapCmd = USBCommands.Inc_Tail
            ElseIf .Inc_Head_F Then
                tapCmd = USBCommands.Inc_Head
            ElseIf .Get_ClockName_F Then
                tapCmd = USBCommands.Get_ClockName
            ElseIf .GotoSleep_F Then
                tapCmd = USBCommands.GotoSleep
            ElseIf .Reset_Factory_Defaults_F Then
                tapCmd = USBCommands.Reset_Factory_Defaults
            Else
            End If
        End With
    End Sub

    ''' <summary>
    ''' Writes S as the whole content of TapMgr-&lt;machine name&gt;.tmp, replacing any earlier
    ''' content. The machine name in the file name keeps machines that share one data folder apart.
    ''' Any I/O failure is swallowed, so the caller gets no signal that the file was not written.
    ''' </summary>
    Public Sub tpCreateTapMgrTempFile(ByVal S As String)
        Dim atS As String = tpDataPath.DataFolder
        Dim ts As String

        Try
            ' DataFolder is joined to "Tap" with no separator, so DataFolder has to end in a path
            ' separator for the folder to land inside it.
            ts = atS & "Tap"
            If System.IO.Directory.Exists(ts) = False Then
                System.IO.Directory.CreateDirectory(ts)
            End If

            atS = atS & "Tap\"

            atS = atS & "\" & "TapMgr-" & System.Environment.MachineName & ".tmp"
            System.IO.File.WriteAllText(atS, S)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the Tap folder is absent, since there is nothing to delete. It also
    ''' returns True after File.Delete, which does not fail when the file itself is missing. It
    ''' returns False only if an exception is raised, such as the file being locked or access being
    ''' denied.
    ''' </summary>
    Public Function tpDeleteTapMgrTempFile() As Boolean
        Dim atS As String = tpDataPath.DataFolder

        Try
            If System.IO.Directory.Exists(atS & "\" & "Tap") = False Then
                Return True
            End If

            atS = atS & "Tap\"
            atS = atS & "\" & "TapMgr-" & System.Environment.MachineName & ".tmp"

            System.IO.File.Delete(atS)

            Return True
        Catch

            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same pattern as tpCreateTapMgrTempFile, storing the clock name in TapClock-&lt;machine
    ''' name&gt;.tmp; errors are swallowed.
    ''' </summary>
    Public Sub tpCreateTapClockTempFile(ByVal clockname As String)
        Dim atS As String = tpDataPath.DataFolder
        Dim ts As String

        Try
            ts = atS & "Tap"
            If System.IO.Directory.Exists(ts) = False Then
                System.IO.Directory.CreateDirectory(ts)
            End If

            atS = atS & "Tap\"

            atS = atS & "\" & "TapClock-" & System.Environment.MachineName & ".tmp"
            System.IO.File.WriteAllText(atS, clockname)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Builds the file name with Path.Combine instead of string concatenation. It returns True when
    ''' the Tap folder is missing or the delete succeeds, and False on an exception.
    ''' </summary>
    Public Function tpDeleteTapClkTempFile() As Boolean
        Dim atS As String = tpDataPath.DataFolder

        Try
            If System.IO.Directory.Exists(atS & "\" & "Tap") = False Then
                Return True
            End If

            atS = atS & "Tap\"

            atS = System.IO.Path.Combine(atS, "TapClock-" & System.Environment.MachineName & ".tmp")

            System.IO.File.Delete(atS)

            Return True
        Catch

            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when both the Tap folder and TapiBGet-&lt;machine name&gt;.tmp exist; any
    ''' exception is reported as False.
    ''' </summary>
    Public Function tpDoesiBGetFileExist() As Boolean
        Dim atS As String = tpDataPath.DataFolder

        Try
            If System.IO.Directory.Exists(atS & "\" & "Tap") = False Then
                Return False
            End If


            atS = atS & "Tap\"

            atS = atS & "\" & "TapiBGet-" & System.Environment.MachineName & ".tmp"
            If System.IO.File.Exists(atS) = True Then
                Return True
            End If

            Return False
        Catch

            Return False
        End Try

    End Function

    ''' <summary>
    ''' Writes the iB text to TapiBSet-&lt;machine name&gt;.tmp, creating the Tap folder first;
    ''' failures are ignored.
    ''' </summary>
    Public Sub tpCreateTapiBSetTempFile(ByVal iB As String)
        Dim atS As String = tpDataPath.DataFolder
        Dim ts As String

        Try
            ts = atS & "Tap"
            If System.IO.Directory.Exists(ts) = False Then
                System.IO.Directory.CreateDirectory(ts)
            End If

            atS = atS & "Tap\"

            atS = atS & "\" & "TapiBSet-" & System.Environment.MachineName & ".tmp"
            System.IO.File.WriteAllText(atS, iB)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Returns True if the folder is absent or the delete completes, and False if the delete
    ''' throws.
    ''' </summary>
    Public Function tpDeleteTapiBSetTempFile() As Boolean
        Dim atS As String = tpDataPath.DataFolder

        Try
            If System.IO.Directory.Exists(atS & "\" & "Tap") = False Then
                Return True
            End If

            atS = atS & "Tap\"

            atS = atS & "\" & "TapiBSet-" & System.Environment.MachineName & ".tmp"

            System.IO.File.Delete(atS)

            Return True
        Catch

            Return False
        End Try

    End Function

    ''' <summary>
    ''' Removes the file that tpDoesiBGetFileExist tests for, so afterwards that check returns False
    ''' unless the file is written again.
    ''' </summary>
    Public Function tpDeleteTapiBGetTempFile() As Boolean
        Dim atS As String = tpDataPath.DataFolder

        Try
            If System.IO.Directory.Exists(atS & "\" & "Tap") = False Then
                Return True
            End If

            atS = atS & "Tap\"

            atS = atS & "\" & "TapiBGet-" & System.Environment.MachineName & ".tmp"

            System.IO.File.Delete(atS)

            Return True
        Catch

            Return False
        End Try

    End Function

End Module
