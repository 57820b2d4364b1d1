' Finds one USB device by hardware ID through SetupAPI, keeps a write handle and a read handle to
' it, and talks to it from a background worker with 65-byte reports whose second byte is the
' command code in tapCmd. Arrival and removal notices reach WndProc, which reopens or closes the
' handles and updates AttachedState and AttachedButBroken. Timers react to that state: tmrStartup
' flags the identity reads, tmrPollTrans asks for the transaction count, and tmrClock pushes the
' PC time each new minute. A command is requested by setting a CmdStatus flag and calling
' GetNextCommand, and the worker clears the flag when the device answers. Collected transactions,
' counts and progress pass between the threads as files named with the machine name in the Tap
' folder under the data folder; FileSystemWatchers pick them up, and a second worker imports the
' transactions into the database.
Imports System.Runtime.InteropServices 'Needed for SetupDi calls
Imports Microsoft.Win32.SafeHandles
Imports System.ComponentModel
Imports Microsoft.VisualBasic.ApplicationServices
Imports TransactionClass
Imports System.Security
Imports DevComponents.DotNetBar

Public Class FrmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    Dim DeviceIDToFind As String = "Vid_04d8&Pid_003f" 'NOTE: You will probably want to change the Product ID when writing device drivers!
    ''' <summary>
    ''' Win32 flag and message values passed to SetupAPI, CreateFile and RegisterDeviceNotification,
    ''' or compared with the WParam of WM_DEVICECHANGE in WndProc.
    ''' </summary>
    Const DIGCF_PRESENT As UInt32 = &H2
    Const DIGCF_DEVICEINTERFACE As UInt32 = &H10
    Const FILE_ATTRIBUTE_NORMAL As Int16 = &H80
    Const INVALID_HANDLE_VALUE As Int16 = -1
    Const GENERIC_READ As UInt32 = &H80000000UI
    Const GENERIC_WRITE As UInt32 = &H40000000
    Const CREATE_NEW As UInt32 = 1
    Const CREATE_ALWAYS As UInt32 = 2
    Const OPEN_EXISTING As UInt32 = 3
    Const FILE_SHARE_READ As UInt32 = 1
    Const FILE_SHARE_WRITE As UInt32 = 2
    Const WM_DEVICECHANGE As UInt32 = &H219
    Const DBT_DEVICEARRIVAL As UInt32 = &H8000
    Const DBT_DEVICEREMOVEPENDING As UInt32 = &H8003
    Const DBT_DEVICEREMOVECOMPLETE As UInt32 = &H8004
    Const DBT_CONFIGCHANGED As UInt32 = &H18
    Const DBT_DEVTYP_DEVICEINTERFACE As UInt32 = &H5
    Const DEVICE_NOTIFY_WINDOW_HANDLE As UInt32 = &H0
    Const ERROR_SUCCESS As UInt32 = 0
    Const ERROR_NO_MORE_ITEMS As UInt32 = &H103
    Const SPDRP_HARDWAREID As UInt32 = &H1

    ''' <summary>
    ''' Filled by SetupDiEnumDeviceInterfaces for one interface in the device list. cbSize must hold
    ''' the marshalled size of the structure before every call, and the filled value is passed on to
    ''' SetupDiGetDeviceInterfaceDetail to name that interface.
    ''' </summary>
    Public Structure SP_DEVICE_INTERFACE_DATA
        Public cbSize As UInt32
        Public InterfaceClassGuid As System.Guid
        Public Flags As UInt32
        Public Reserved As IntPtr

    End Structure
    ''' <summary>
    ''' The one interface class used both to build the device list in
    ''' CheckIfPresentAndGetUSBDevicePath and as the class in the notification filter, so notices
    ''' arrive only for interfaces that the probe would also see.
    ''' </summary>
    Dim InterfaceClassGuid As New Guid("4D1E55B2-F16F-11CF-88CB-001111000030")

    '''<summary>Now defines WinUser.h"DEV_BROADCAST_DEVICEINTERFACE structure"
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure DEV_BROADCAST_DEVICEINTERFACE
        Public dbcc_size As UInt32
        Public dbcc_devicetype As UInt32
        Public dbcc_reserved As UInt32
        Public dbcc_classguid As Guid
        Public dbcc_name As Char()

    End Structure

    ''' <summary>
    ''' Receives the device entry for a list index from SetupDiEnumDeviceInfo, so that
    ''' SetupDiGetDeviceRegistryProperty can read that device's hardware ID.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Structure SP_DEVINFO_DATA
        Public cbSize As UInt32
        Public ClassGuid As Guid
        Public DevInst As UInt32
        Public Reserved As IntPtr
    End Structure

    ''' <summary>
    ''' Only cbSize is copied into the unmanaged detail buffer. The device path is read back from
    ''' the buffer at offset 4 and never through the DevicePath field here.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> Structure SP_DEVICE_INTERFACE_DETAIL_DATA
        Public cbSize As UInt32
        Public DevicePath As Char()
    End Structure

    Dim DetailedInterfaceDataStructure As New SP_DEVICE_INTERFACE_DETAIL_DATA

    ''' <summary>
    ''' Two handles on the same DevicePath, one opened for writing and one for reading. They are
    ''' replaced on every successful attach and closed on removal, and the worker uses them whenever
    ''' AttachedState is True.
    ''' </summary>
    Dim ReadHandleToUSBDevice As SafeFileHandle
    Dim WriteHandleToUSBDevice As SafeFileHandle
    Dim DevicePath As String

    ''' <summary>
    ''' Table adapters kept as fields and reused across calls. The clock adapters are used from the
    ''' worker thread in cases 102 and 104, and tappID from displayTransaction.
    ''' </summary>
    Private tappClocks As New tpDataSetTableAdapters.ppClocksTableAdapter
    Private taClocks As New tpDataSetTableAdapters.tblClocksTableAdapter
    Private taClkTap As New tpDataSetTableAdapters.tblClkTapTableAdapter
    Private tappID As New tpDataSetTableAdapters.ppIDTableAdapter
    Private ClickedPoint As Point 'Coord where user clicks on the form
    Private IsDragging As Boolean = False 'Used with MouseMove Sub
    ''' <summary>
    ''' Carries a result from the serial-number reply (case 102) to the clock-name reply (case 104)
    ''' across passes of the worker loop. In the shown code it is read and written only on the
    ''' worker thread.
    ''' </summary>
    Private NewClock_F As Boolean = False

#Region "iButton Admin Variables"
    ''' <summary>
    ''' Lines of the transaction file, read in fswProperties_Changed and then used and reassigned by
    ''' BackgroundProcessTransactions. The IsBusy check there keeps a new read from replacing the
    ''' array while an import runs.
    ''' </summary>
    Private filerecords() As String

#End Region


    Public Sub New()
        ' Diese Methode ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        ' Mono takes a shortcut (Alt+F10) only from an item added with it.
        cmsMenu.Items.Remove(cmsTestMode)
        cmsMenu.Items.Add(cmsTestMode)

    End Sub

#Region "USB Function Declarations"

    ''' <summary>
    ''' With Declare Unicode, String arguments such as the device path marshal as UTF-16 and the
    ''' wide-character entry points are bound. Declare statements also record the Win32 last error,
    ''' which is what lets GetLastWin32Error report the result of each CreateFile further down.
    ''' </summary>
    Declare Unicode Function SetupDiGetClassDevs Lib "setupapi.dll" Alias "SetupDiGetClassDevs" (ByRef ClassGuid As System.Guid, ByVal Enumerator As IntPtr, ByVal hwndParent As IntPtr, ByVal Flags As UInt32) As IntPtr
    Declare Unicode Function SetupDiEnumDeviceInterfaces Lib "setupapi.dll" Alias "SetupDiEnumDeviceInterfaces" (ByVal DeviceInfoSet As IntPtr, ByVal DeviceInfoData As IntPtr, ByRef InterfaceClassGuid As System.Guid, ByVal MemberIndex As UInt32, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA) As Boolean
    Declare Unicode Function SetupDiDestroyDeviceInfoList Lib "setupapi.dll" Alias "SetupDiDestroyDeviceInfoList" (ByVal DeviceInfoSet As IntPtr) As Boolean
    Declare Unicode Function SetupDiEnumDeviceInfo Lib "setupapi.dll" Alias "SetupDiEnumDeviceInfo" (ByVal DeviceInfoSet As IntPtr, ByVal MemberIndex As UInt32, ByRef DeviceInterfaceData As SP_DEVINFO_DATA) As Boolean
    Declare Unicode Function SetupDiGetDeviceRegistryProperty Lib "setupapi.dll" Alias "SetupDiGetDeviceRegistryProperty" (ByVal DeviceInfoSet As IntPtr,
ByRef DeviceInfoData As SP_DEVINFO_DATA, ByVal dwProperty As UInt32, ByRef PropertyRegDataType As UInt32, ByVal PropertyBuffer As IntPtr, ByVal PropertyBufferSize As UInt32, ByRef RequiredSize As UInt32) As Boolean
    ''' <summary>
    ''' This overload returns the required buffer size through RequiredSize. It serves the first
    ''' detail call, which passes no buffer and only measures.
    ''' </summary>
    Declare Unicode Function SetupDiGetDeviceInterfaceDetail Lib "setupapi.dll" Alias "SetupDiGetDeviceInterfaceDetail" (ByVal DeviceInfoSet As IntPtr, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, ByVal DeviceInterfaceDetailData As IntPtr, ByVal DeviceInterfaceDetailDataSize As UInt32, ByRef RequiredSize As UInt32, ByVal DeviceInfoData As IntPtr) As Boolean
    ''' <summary>
    ''' Same entry point, but RequiredSize is an IntPtr so that IntPtr.Zero can be passed when the
    ''' size is not wanted, as in the second detail call that fills the buffer.
    ''' </summary>
    Declare Unicode Function SetupDiGetDeviceInterfaceDetail Lib "setupapi.dll" Alias "SetupDiGetDeviceInterfaceDetail" (ByVal DeviceInfoSet As IntPtr, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, ByVal DeviceInterfaceDetailData As IntPtr, ByVal DeviceInterfaceDetailDataSize As UInt32, ByVal RequiredSize As IntPtr, ByVal DeviceInfoData As IntPtr) As Boolean
    Declare Unicode Function RegisterDeviceNotification Lib "user32.dll" Alias "RegisterDeviceNotification" (ByVal hRecipient As IntPtr, ByVal NotificationFilter As IntPtr, ByVal Flags As UInt32) As IntPtr
    ''' <summary>
    ''' The native handle comes back wrapped in a SafeFileHandle, which can be passed straight to
    ''' ReadFile and WriteFile and closed with Close.
    ''' </summary>
    Declare Unicode Function CreateFile Lib "kernel32.dll" Alias "CreateFile" (ByVal FileName As String, ByVal dwDesiredAccess As UInt32, ByVal dwShareMode As UInt32, ByVal lpSecurityAttributes As IntPtr, ByVal dwCreationDisposition As UInt32, ByVal dwFlagsAndAttributes As UInt32, ByVal hTemplateFile As IntPtr) As SafeFileHandle
    Declare Unicode Function WriteFile Lib "kernel32.dll" Alias "WriteFile" (ByVal hFile As SafeFileHandle, ByVal Buffer As Byte(), ByVal nNumberOfBytesToWrite As UInt32, ByRef lpNumberOfBytesWritten As UInt32, ByVal lpOverlapped As IntPtr) As Boolean
    ''' <summary>
    ''' This ReadFile writes into unmanaged memory through an IntPtr. The worker reaches it only
    ''' through ReadFileManagedBuffer, which copies the result into a managed array.
    ''' </summary>
    Declare Unicode Function ReadFile Lib "kernel32.dll" Alias "ReadFile" (ByVal hFile As SafeFileHandle, ByVal lpBuffer As IntPtr, ByVal nNumberOfBytesToWrite As UInt32, ByRef lpNumberOfBytesRead As UInt32, ByVal lpOverlapped As IntPtr) As Boolean

#End Region


    ''' <summary>
    ''' The order of startup matters. Device notification and the first probe come first. The data
    ''' folder, the config file and the connection string must be settled before any table adapter
    ''' is queried. The location must be known before PerformStartupTasks and the worker start.
    ''' Cancelling the data path dialog, a registration that does not end in OK, or a failed
    ''' connection ends the process at once with End.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Counts processes that carry this process's name. A second copy shows a message and ends
        ' before it touches the device or the data folder.
        If CheckforExistingInstance() Then
            MsgBox("An instance of Tap Manager is already running.", MsgBoxStyle.Information, "ZalvaRex 5")
            End
        End If

        ' Runs before the rest of startup, so AttachedState is already known when
        ' PerformStartupTasks chooses the connection text and when tmrStartup first compares it.
        Call setupUSBHandlersandDetermineIfPresent()

        Call InitializeCmdStatus()
        tpGetAppPath()

        ' An empty registry value means no data folder was ever chosen. DiaDataPath is then shown,
        ' and closing it with Cancel ends the program; otherwise the stored folder is used.
        If tpRegistry.GetDataPath() = "" Then
            Dim DialogDataPath As New DiaDataPath
            DialogDataPath.ShowDialog()
            If DialogDataPath.DialogResult = Windows.Forms.DialogResult.Cancel Then End 'Check for User pressing X
        Else
            tpDataPath.DataFolder = tpRegistry.GetDataPath() 'Retrieve Data Path Key from the Registry
        End If

        ' If the config file cannot be read, registration is required. On OK the license number
        ' taken from tpSystem is stored and the config file is written again; any other result
        ' ends the program.
        If Not tpDataPath.ReadConfigurationFile() Then 'Retrieve the config xml - place current database
            Dim DialogRegistration As New diaRegistration
            DialogRegistration.ShowDialog()
            If DialogRegistration.DialogResult = Windows.Forms.DialogResult.OK Then
                tpDataPath.LicenseNumber = tpSystem.LicenseNumber
                tpDataPath.WriteConfigurationFile() 'Write the Config XML
            Else 'Display the dialog for the user to enter their new license number and to check for multiple dbs.
                End
            End If
        End If

        Try
            ' For cloud setups the connection string is fetched by license number. Either way it
            ' is copied into the tpDataConnStr setting before any table adapter here runs a query,
            ' and a failure ends the program after the message.
            If tpDataPath.Cloud Then
                tpDataPath.ConnectionString = AzureModule.getCloudConnectionString(tpDataPath.LicenseNumber)
            End If
            My.Settings.Item("tpDataConnStr") = tpDataPath.ConnectionString
        Catch ex As Exception
            MsgBox("The database you are attempting to connect to is not accessible" & vbNewLine & vbNewLine &
                   "Check you internet connection and try again.", MsgBoxStyle.Information)
            End
        End Try

        ' Makes sure the per-user key exists before idxLocation2 is read from it below.
        If Not tpRegistry.tpDoesRegistryKeyExist("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance 5\Tap\") Then
            tpRegistry.CreateRegistryPath("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance 5\Tap\")
        End If

        Me.lblLocation.Text = ""
        tpidxLocation2 = tpRegistry.tpGetRegEntryString("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance 5\Tap\", "idxLocation2")
        ' An empty value means no location has been stored. The index falls back to 1 and
        ' DiaNewLocation is shown so a location can be chosen.
        If tpidxLocation2 = "" Then
            tpidxLocation2 = 1
            Dim DiaLocation As New DiaNewLocation
            DiaLocation.ShowDialog()
        End If

        Dim Location As New tpDataSetTableAdapters.ppLocationTableAdapter
        ' If either lookup throws, the index falls back to 1 and the location dialog is shown
        ' again. tpLocation then keeps whatever value it already held, and that value is what the
        ' label shows.
        Try
            tpLocation = Location.GetLocationNameByidxLocation2(tpidxLocation2)
            tpidxLocation = Location.GetidxLocationByidxLocation2(tpidxLocation2).Value 'Set the global tpidxLocation for later use.
        Catch ex As Exception
            tpidxLocation2 = 1
            Dim DiaLocation As New DiaNewLocation
            DiaLocation.ShowDialog()
        End Try

        Me.lblLocation.Text = tpLocation

        'Do the start up tasks needed
        Call PerformStartupTasks()

        'Start Read/Write Thread
        ReadWriteThread.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Registers this window for arrival and removal notices of InterfaceClassGuid and then probes
    ''' once for a device that is already plugged in. The notices only report later changes, so
    ''' without this probe a device present at startup would never be opened.
    ''' </summary>
    Public Sub setupUSBHandlersandDetermineIfPresent()

        Dim DeviceNotificationFilter As New DEV_BROADCAST_DEVICEINTERFACE

        DeviceNotificationFilter.dbcc_devicetype = DBT_DEVTYP_DEVICEINTERFACE
        ' The size field must describe the whole marshalled structure, so it is taken from
        ' Marshal.SizeOf of the same value.
        DeviceNotificationFilter.dbcc_size = Marshal.SizeOf(DeviceNotificationFilter)
        DeviceNotificationFilter.dbcc_reserved = 0
        DeviceNotificationFilter.dbcc_classguid = InterfaceClassGuid

        Dim DeviceNotificationFilterIntPtr As IntPtr = Nothing
        ' The filter is copied into unmanaged memory just for the call and freed right after it;
        ' RegisterDeviceNotification reads the filter only during the call.
        DeviceNotificationFilterIntPtr = Marshal.AllocHGlobal(Marshal.SizeOf(DeviceNotificationFilter))

        Marshal.StructureToPtr(DeviceNotificationFilter, DeviceNotificationFilterIntPtr, False)

        Dim DeviceNotificationHandle As IntPtr = RegisterDeviceNotification(Me.Handle, DeviceNotificationFilterIntPtr, DEVICE_NOTIFY_WINDOW_HANDLE)

        Marshal.FreeHGlobal(DeviceNotificationFilterIntPtr)

        If CheckIfPresentAndGetUSBDevicePath() Then 'If a device having the correct VID and PID is connected to the USB...
            ' Both opens share read and write access so that neither blocks the other.
            ' GetLastWin32Error is read straight after each CreateFile, before another call can
            ' overwrite it.
            WriteHandleToUSBDevice = CreateFile(DevicePath, GENERIC_WRITE, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, 0, IntPtr.Zero)
            Dim LastError1 As UInt32 = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
            ReadHandleToUSBDevice = CreateFile(DevicePath, GENERIC_READ, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, 0, IntPtr.Zero)
            Dim LastError2 As UInt32 = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
            ' Both opens must report error 0 to count as attached. If either fails, the state
            ' becomes AttachedButBroken, the window shrinks, the clock and tpSetiButton_F temp
            ' files are removed, and only a handle that did open is closed.
            If LastError1 = 0 And LastError2 = 0 Then
                AttachedState = True
                AttachedButBroken = False
                Call setWindowSize()
            Else
                AttachedState = False
                AttachedButBroken = True
                If LastError1 = 0 Then WriteHandleToUSBDevice.Close()
                Call setWindowSize()
                Call tpDeleteTapClkTempFile()
                Call tpDeleteTapiBGetTempFile()
                Call tpDeleteTapiBSetTempFile()
                If LastError2 = 0 Then ReadHandleToUSBDevice.Close()
            End If
        Else 'Else the device is not connected (or at least not configured).
            ' No matching device: both flags are cleared and the temp files removed, so nothing
            ' left in the Tap folder describes a clock that is not present.
            AttachedState = False
            AttachedButBroken = False
            Call tpDeleteTapClkTempFile()
            Call tpDeleteTapiBGetTempFile()
            Call tpDeleteTapiBSetTempFile()
            Call setWindowSize()
        End If

    End Sub

    ''' <summary>
    ''' Called after every change of AttachedState, so that the clock panel and the taller window
    ''' appear only while a device is attached.
    ''' </summary>
    Public Sub setWindowSize()

        If AttachedState = True Then
            Me.Size = New Size(300, 270)
            pnlClockInfo.Visible = True
        Else
            Me.Size = New Size(300, 165)
            pnlClockInfo.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Prepares the Tap folder and its three watchers, marks this manager as running with a temp
    ''' file, starts tmrStartup and sets up the idle display. tmrStartup is what later starts
    ''' polling once a device attaches.
    ''' </summary>
    Public Sub PerformStartupTasks()

        ' Seeds the display date, so that tmrResetDisplay finds a valid date before the device
        ' reports its own time.
        cyroRexDate = Now

        Me.lblClockName.Text = ""   '013 12/05/2011 release note issue 30
        Me.lblJobsite.Text = "" '013 12/05/2011

        ' The path is built with backslashes and then converted to the platform's separator, so
        ' the same code works where the separator is '/'.
        Dim tempDir As String = (tpDataPath.DataFolder & "Tap\").Replace("\"c, IO.Path.DirectorySeparatorChar)
        If Not IO.Directory.Exists(tempDir) Then
            IO.Directory.CreateDirectory(tempDir)
        End If

        ' Each watcher is limited to a single file name that includes this machine's name. Files
        ' written into a shared data folder by another machine do not raise these handlers.
        Me.fswProperties.Path = tempDir
        Me.fswProperties.Filter = "TapTrans-" & Environment.MachineName & ".txt"
        Me.fswStartProgress.Path = tempDir
        Me.fswStartProgress.Filter = "StartProgress-" & Environment.MachineName & ".tmp"
        Me.fswCollectedMessage.Path = tempDir
        Me.fswCollectedMessage.Filter = "transcount-" & Environment.MachineName & ".txt"
        ' Mono starts a watcher that was enabled before its Path was set only when it is re-enabled.
        For Each w As IO.FileSystemWatcher In {fswProperties, fswStartProgress, fswCollectedMessage}
            w.EnableRaisingEvents = False
            w.EnableRaisingEvents = True
        Next

        ' Paired with tpDeleteTapMgrTempFile, which FormClosing and cmsExit_Click call on the way
        ' out.
        Call tpCreateTapMgrTempFile("Running")

        ' tmrStartup compares AttachedState with a remembered False, so if a device is already
        ' attached its first tick starts the session.
        tmrStartup.Enabled = True

        If AttachedState = True Then
            Me.LblLine1.Text = ""
            Me.LblLine1.TextAlign = ContentAlignment.MiddleCenter
            Me.lblConnection.Text = "Connected To:"
            Me.lblConnection.ForeColor = Color.WhiteSmoke
        Else 'Not Attached
            Me.LblLine1.TextAlign = ContentAlignment.MiddleCenter
            Me.lblConnection.Text = "Waiting for Connection"
            Me.lblConnection.ForeColor = Color.Yellow
            Call tpDeleteTapClkTempFile()
            Call tpDeleteTapiBGetTempFile()
            Call tpDeleteTapiBSetTempFile()
        End If

        Me.PicIN.Visible = False
        Me.PicOUT.Visible = False

        Action_F = False

        ' tmrClock is enabled later by tmrStartup when a device attaches; only its interval is set
        ' here. tmrResetDisplay starts at 500 ms to paint the date line.
        tmrClock.Interval = 1000
        tmrResetDisplay.Interval = 500
        tmrResetDisplay.Enabled = True

    End Sub

    ''' <summary>
    ''' Each message is passed on to the base class at the end, whether or not it was a device
    ''' change. Only the four listed WParam values cause a new probe. The probe result is checked
    ''' against AttachedState and AttachedButBroken, so a repeated notice for a device that is
    ''' already open changes nothing.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        If (m.Msg = WM_DEVICECHANGE) Then 'The WM_DEVICECHANGE message indicates some type of hardware change, could be a device added, removed, etc.
            If m.WParam = DBT_DEVICEARRIVAL Or m.WParam = DBT_DEVICEREMOVEPENDING Or _
                m.WParam = DBT_DEVICEREMOVECOMPLETE Or m.WParam = DBT_CONFIGCHANGED Then 'Filter just arrival or removal messages.

                If CheckIfPresentAndGetUSBDevicePath() Then 'If a device having the correct VID and PID is connected to the USB...
                    ' A broken attachment is tried again on every later notice while the device is
                    ' still present, not only after it has been removed.
                    If AttachedState = False Or AttachedButBroken = True Then 'And if the correct device was not previously attached or broken...
                        ' A short interval, so the date line is redrawn soon after the change.
                        tmrResetDisplay.Interval = 250
                        tmrResetDisplay.Enabled = True
                        WriteHandleToUSBDevice = CreateFile(DevicePath, GENERIC_WRITE, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, 0, IntPtr.Zero)
                        Dim LastError1 As UInt32 = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
                        ReadHandleToUSBDevice = CreateFile(DevicePath, GENERIC_READ, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, 0, IntPtr.Zero)
                        Dim LastError2 As UInt32 = System.Runtime.InteropServices.Marshal.GetLastWin32Error()

                        If LastError1 = 0 And LastError2 = 0 Then 'if the device was freshly attached, and a new ReadHandleToUSBDevice was just retrieved...
                            AttachedState = True
                            Call setWindowSize()
                            AttachedButBroken = False 'Set the state of AttachedButBroken back to False
                            ' On a good open, the window is restored, any command in progress is
                            ' dropped by setting tapCmd to 0, polling stops and CmdStatus is
                            ' reset. tmrStartup then sees the new AttachedState and restarts
                            ' polling and the identity reads.
                            Me.WindowState = FormWindowState.Normal
                            tapCmd = 0
                            tmrPollTrans.Enabled = False
                            InitializeCmdStatus()

                        Else 'couldn't get a good handle - don't try to continue...
                            AttachedState = False
                            AttachedButBroken = True 'Set the state of AttachedButBroken to True
                            Call setWindowSize()
                            Call tpDeleteTapClkTempFile()
                            Call tpDeleteTapiBGetTempFile()
                            Call tpDeleteTapiBSetTempFile()
                            If LastError1 = 0 Then WriteHandleToUSBDevice.Close()
                            If LastError2 = 0 Then ReadHandleToUSBDevice.Close()
                        End If
                    End If
                Else 'And Not CheckIfPresentAndGetUSBDevicePath = True (Tap+ Clock was removed from the USB)
                    If AttachedState = True Then 'If the device was one we were using and it's now gone, let's make sure we close our handles and allow re-enumeration if it comes back.
                        AttachedState = False
                        Call setWindowSize()
                        Call tpDeleteTapClkTempFile()
                        Call tpDeleteTapiBGetTempFile()
                        Call tpDeleteTapiBSetTempFile()
                        tmrResetDisplay.Interval = 250
                        tmrResetDisplay.Enabled = True
                        ' The worker issues commands only while AttachedState is True and tapCmd
                        ' is nonzero, so clearing both here before and after the handles close
                        ' sends it back to its idle sleep.
                        WriteHandleToUSBDevice.Close()
                        ReadHandleToUSBDevice.Close()
                        tapCmd = 0
                        tmrPollTrans.Enabled = False
                        InitializeCmdStatus()
                    End If

                    ' Both flags end up cleared whenever no device is found, which includes a
                    ' broken attachment whose device has since gone.
                    AttachedState = False
                    AttachedButBroken = False
                End If
            End If

        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Walks every present interface of InterfaceClassGuid, reads the hardware ID of each device,
    ''' and returns True for the first one whose ID contains MatchString, after saving that
    ''' interface's path in DevicePath. The comparison is a case-insensitive substring search, so
    ''' extra text before or after the pair in the ID does not matter. Any exception makes the
    ''' result False.
    ''' </summary>
    Private Function CheckIfPresentAndGetUSBDevicePath() As Boolean
        Try
            Dim DeviceInfoTable As IntPtr = IntPtr.Zero

            Dim InterfaceDataStructure As New SP_DEVICE_INTERFACE_DATA
            Dim DetailedInterfaceDataStructure As New SP_DEVICE_INTERFACE_DETAIL_DATA
            Dim DevInfoData As New SP_DEVINFO_DATA

            Dim MemberIndex As UInt32 = 0
            Dim PropertyRegDataType As UInt32 = 0
            Dim Length As UInt32 = 0
            Dim RequiredLength As UInt32 = 0
            Dim DetailedLength As UInt32 = 0

            Dim DeviceInfoProperty As IntPtr = IntPtr.Zero

            Dim MatchFound As Boolean = False
            Dim LastError As UInt32 = 0
            Dim failcounter As UInt32 = 0
            Dim MatchString As String

            MatchString = "Vid_04d8&Pid_f898" 'Used by K40 - 3.16.2012

            'First populate a list of plugged in devices (by specifying "DIGCF_PRESENT"), which are of the specified class GUID. 
            DeviceInfoTable = SetupDiGetClassDevs(InterfaceClassGuid, IntPtr.Zero, IntPtr.Zero, DIGCF_PRESENT Or DIGCF_DEVICEINTERFACE)

            ' The list is walked only when SetupDiGetClassDevs returned a nonzero handle;
            ' otherwise the function falls through to False.
            If DeviceInfoTable <> IntPtr.Zero Then
                'Now look through the list we just populated.  We are trying to see if any of them match our device. 
                While True
                    ' SetupAPI checks cbSize on every call, so it is set again before each
                    ' enumeration.
                    InterfaceDataStructure.cbSize = CType(Marshal.SizeOf(InterfaceDataStructure), UInt32)
                    ' MemberIndex selects the interface to read. The call returns False once the
                    ' index passes the last interface, and that branch ends the walk.
                    If SetupDiEnumDeviceInterfaces(DeviceInfoTable, IntPtr.Zero, InterfaceClassGuid, MemberIndex, InterfaceDataStructure) = True Then
                        LastError = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
                        If LastError = ERROR_NO_MORE_ITEMS Then 'Did we reach the end of the list of matching devices in the DeviceInfoTable?
                            SetupDiDestroyDeviceInfoList(DeviceInfoTable) 'Clean up the old structure we no longer need.
                            Return False 'Cound not find the device!
                        End If
                        'Else some other kind of unknown error ocurred...

                        DevInfoData.cbSize = CUInt(Marshal.SizeOf(DevInfoData))
                        ' The device entry read at the same MemberIndex supplies the hardware ID
                        ' that is tested for this interface.
                        SetupDiEnumDeviceInfo(DeviceInfoTable, MemberIndex, DevInfoData)

                        SetupDiGetDeviceRegistryProperty(DeviceInfoTable, _
                            DevInfoData, SPDRP_HARDWAREID, PropertyRegDataType, _
                                     IntPtr.Zero, 0, Length)

                        'Obtain the length of the "Hardware ID" property, which is needed to create a buffer of sufficient size (if we created a buffer by guess work instead, the property query could fail due to insufficient buffer length).
                        DeviceInfoProperty = Marshal.AllocHGlobal(CInt(Length))
                        SetupDiGetDeviceRegistryProperty(DeviceInfoTable, _
                            DevInfoData, SPDRP_HARDWAREID, PropertyRegDataType, _
                                     DeviceInfoProperty, Length, RequiredLength)

                        LastError = System.Runtime.InteropServices.Marshal.GetLastWin32Error()

                        ' The hardware ID property is a list of null-terminated strings, and
                        ' PtrToStringUni stops at the first null, so only the first ID in the list
                        ' is compared.
                        Dim marshalledString As String = Marshal.PtrToStringUni(DeviceInfoProperty) 'This is the property string we need...
                        Marshal.FreeHGlobal(DeviceInfoProperty)

                        ' Both sides are lowered with the invariant culture, so an ID reported in
                        ' upper case still matches.
                        marshalledString = marshalledString.ToLowerInvariant()
                        MatchString = MatchString.ToLowerInvariant()
                        MatchFound = marshalledString.Contains(MatchString)

                        If MatchFound = True Then 'if the PID and VID numbers are in it...

                            DetailedInterfaceDataStructure.cbSize = CType(Marshal.SizeOf(DetailedInterfaceDataStructure), UInt32)
                            ' The first detail call passes no buffer. It only fills DetailedLength
                            ' with the size the interface path needs, and its own result is not
                            ' checked.
                            SetupDiGetDeviceInterfaceDetail(DeviceInfoTable, InterfaceDataStructure, IntPtr.Zero, 0, DetailedLength, IntPtr.Zero)

                            Dim DetailedDataBuffer As IntPtr = IntPtr.Zero
                            DetailedDataBuffer = Marshal.AllocHGlobal(CInt(DetailedLength))

                            DetailedInterfaceDataStructure.cbSize = 6

                            Marshal.StructureToPtr(DetailedInterfaceDataStructure, DetailedDataBuffer, False) 'Copy the DetailedInterfaceDataStructure into the memory location pointed to by "DetailedDataBuffer".

                            ' The second call fills the buffer sized by the first.
                            ' InterfaceDataStructure from this pass picks which interface's path
                            ' comes back.
                            If SetupDiGetDeviceInterfaceDetail(DeviceInfoTable, InterfaceDataStructure, DetailedDataBuffer, DetailedLength, IntPtr.Zero, IntPtr.Zero) = True Then
                                Dim pdevicePathIntPtr As IntPtr
                                ' The 4 bytes skipped are the UInt32 cbSize at the start of the
                                ' buffer. ToInt64 keeps the pointer sum from being cut to 32 bits
                                ' in a 64-bit process.
                                pdevicePathIntPtr = New IntPtr(DetailedDataBuffer.ToInt64() + 4) 'The path string starts at DetailedDataBuffer + 4 bytes

                                DevicePath = Marshal.PtrToStringUni(pdevicePathIntPtr) 'Now the devicePathStringBuilder contains something like "\\?\usb#vid_04d8&pid_000a#9&2764b1ee&0&3#{a5dcbf10-6530-11d2-901f-00c04fb951ed}" 'Save the device path string, which is needed when you later try and open the entry point to talk to the USB device.
                                SetupDiDestroyDeviceInfoList(DeviceInfoTable) 'Clean up the old structure we no longer need.
                                Marshal.FreeHGlobal(DetailedDataBuffer) 'No longer need this temporary buffer.  We already extracted and saved the information we needed from it in the above code.
                                Return True 'Found it and we got the path string saved.

                            Else 'Else some other random unknown error or something...
                                Dim ErrorCode As UInt32 = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
                                SetupDiDestroyDeviceInfoList(DeviceInfoTable) 'Clean up the old structure we no longer need.
                                Marshal.FreeHGlobal(DetailedDataBuffer) 'No longer need this temporary buffer, even though we weren't successful in getting the device path (this should never occur unless maybe there was some kind of error etc.)
                                Return False 'Couldn't access the device, even though the PID and VID appear to be a match...
                            End If
                        End If

                        ' A non-matching interface moves the index on. failcounter stops the walk
                        ' after &H989680 (10,000,000) entries, even if enumeration never reports
                        ' an end.
                        MemberIndex = MemberIndex + 1 'Keep looping until we either find a device with matching VID and PID numbers, or something goes wrong (ex: until we have checked every device in the list).
                        failcounter = failcounter + 1
                        If failcounter = &H989680 Then
                            Return False 'Device is not connected to the USB (or is not configured correctly).
                        End If
                    Else
                        'Else SetupDiEnumDeviceInterfaces() returned false, indicating some kind of error ocurred....
                        LastError = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
                        ' The usual end of the walk when no interface matched: the list is
                        ' destroyed and False is returned.
                        SetupDiDestroyDeviceInfoList(DeviceInfoTable) 'Clean up the old structure we no longer need.
                        Return False 'Something went wrong if we get here...
                    End If
                End While
            End If
            Return False

        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Runs for the life of the program on a BackgroundWorker thread, and is the only code here
    ''' that writes to or reads from the device. Each pass checks AttachedState and tapCmd. A
    ''' command sends one report built by InitOutBuffer, reads one reply, decodes it, clears the
    ''' matching CmdStatus flag and calls GetNextCommand. If the write or read fails, the flag stays
    ''' set and tapCmd is unchanged, so the same command goes out again on the next pass unless
    ''' tapCmd changes elsewhere. Exceptions are swallowed, so the loop never ends.
    ''' </summary>
    Private Sub ReadWriteThread_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ReadWriteThread.DoWork
        Dim encoding As New System.Text.ASCIIEncoding 'Declare our encoding that we will use to translate the byte arrays into something humans can read

        ' Bounds of 65 give 66 bytes, one more than the 65 sent or read each time. Byte 0 stays 0,
        ' byte 1 carries the command code, and data starts at byte 2 in both directions.
        Dim OutputReportBuffer(65) As Byte
        Dim InputReportBuffer(65) As Byte

        Dim BytesWritten As UInt32 = 0
        Dim BytesRead As UInt32 = 0


        While True
            Try
                If AttachedState = True And tapCmd <> 0 Then
                    Select Case tapCmd

                        ' The layout shared by every text read: GetString decodes the whole
                        ' buffer, and Substring(2, n) takes n characters starting after the two
                        ' header bytes. Here 4 characters become the product number.
                        Case 101
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As String = System.Text.Encoding.ASCII.GetString(InputReportBuffer)
                                    x = x.Substring(2, 4)
                                    cyroRexClock.ProductNumber = x
                                    CmdStatus.Get_PN_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        Case 102
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As String = System.Text.Encoding.ASCII.GetString(InputReportBuffer)
                                    ' Six characters of serial. For example, "000123" is numeric
                                    ' and nonzero, so it is stored and looked up, while "000000"
                                    ' leaves the serial and Get_SN_F as they were.
                                    x = x.Substring(2, 6)

                                    ' Only a numeric, nonzero serial is accepted. Any other reply
                                    ' leaves Get_SN_F set, and so does a failed lookup below.
                                    If IsNumeric(x) Then
                                        If Convert.ToInt32(x) <> 0 Then
                                            cyroRexClock.SerialNumber = x

                                            '       Get the clock index based on the serial number
                                            With cyroRexClock
                                                Try
                                                    NewClock_F = False
                                                    ' A result of 0 or less marks a clock that is not in
                                                    ' the database. NewClock_F is consumed only by case
                                                    ' 104, which creates the records once the name is
                                                    ' known. If the lookup throws, NewClock_F stays
                                                    ' False and cyroRexClock.Idx keeps its old value.
                                                    Dim clockIdx As Double = tappClocks.GetIdxClockBySNPN("2880", .SerialNumber)
                                                    If clockIdx <= 0 Then NewClock_F = True
                                                    cyroRexClock.Idx = clockIdx
                                                    CmdStatus.Get_SN_F = False
                                                Catch ex As Exception
                                                End Try
                                            End With
                                        End If
                                    End If

                                    ' GetNextCommand is called even when the serial was rejected,
                                    ' and in that case Get_SN_F is still set.
                                    Call GetNextCommand()
                                End If
                            End If
                        ' 16 characters, the same length as the yyyy-MM-dd HH:mm text that case 3
                        ' writes.
                        Case 103
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As String = System.Text.Encoding.ASCII.GetString(InputReportBuffer)
                                    x = x.Substring(2, 16)
                                    cyroRexClock.MfgDate = x
                                    CmdStatus.Get_Mfg_Date_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' Five characters of firmware version, taken with the same header offset
                        ' of 2.
                        Case 109
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As String = System.Text.Encoding.ASCII.GetString(InputReportBuffer)
                                    x = x.Substring(2, 5)
                                    cyroRexClock.FirmwareVersion = x
                                    CmdStatus.Get_Firmware_Version_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' The clock name is the 20 characters written by case 4 with PadRight(20),
                        ' so its trailing spaces stay in ClockName and in the labels.
                        Case 104
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then

                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As String = System.Text.Encoding.ASCII.GetString(InputReportBuffer)
                                    x = x.Substring(2, 20)
                                    cyroRexClock.ClockName = x
                                    ' A new clock is inserted only here, once the name is known.
                                    ' The row is built from whatever identity fields cyroRexClock
                                    ' holds at this point, so fields from replies not yet received
                                    ' go in with their old values.
                                    If NewClock_F Then
                                        NewClock_F = False
                                        With cyroRexClock
                                            Dim newClockIdx As Double = taClocks.InsertNewClock(.ClockName, .ProductNumber, .SerialNumber, .MfgDate,
                                                                        .FirmwareVersion, .LastImportDate, .Cloud, .IdxJobsite,
                                                                        .ClockLocation, .LocationEnabled)
                                            ' The new index goes into ppClocks, into tblClkTap,
                                            ' and into cyroRexClock.Idx, which later imports pass to
                                            ' CreateFromTapString.
                                            tappClocks.InsertNewppClock(newClockIdx, 0, True)
                                            cyroRexClock.Idx = newClockIdx
                                            taClkTap.InsertNewTap(.SecureTransactions, .SyncTime, .PasswordEnable, newClockIdx)
                                        End With
                                    End If
                                    ' Written after every name reply, whether or not the clock is
                                    ' new, with the serial number as its content.
                                    tpCreateTapClockTempFile(cyroRexClock.SerialNumber)
                                    CmdStatus.Get_ClockName_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' The reply holds the jobsite index as 20 characters of text. A
                        ' non-numeric reply falls back to index 1, and so does an index for which
                        ' the name lookup returns Nothing, before the name and idxJobsite are
                        ' stored. For example, "7" followed by spaces gives 7, and becomes 1 if no
                        ' jobsite 7 exists.
                        Case 105
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As String = System.Text.Encoding.ASCII.GetString(InputReportBuffer)
                                    x = x.Substring(2, 20)
                                    Dim Jobsite As New tpDataSetTableAdapters.ppJobSiteTableAdapter
                                    Dim idxJobsite2 As Int16 = 1
                                    If IsNumeric(x) = True Then idxJobsite2 = Convert.ToInt32(x)
                                    x = Jobsite.GetJobSiteNameByidxJobsite2(idxJobsite2) 'Verify the data in the input buffer is a valid index to the Jobsite table.
                                    If IsNothing(x) Then idxJobsite2 = 1
                                    cyroRexClock.IdxJobsite2 = idxJobsite2
                                    cyroRexClock.JobsiteName = Jobsite.GetJobSiteNameByidxJobsite2(cyroRexClock.IdxJobsite2)
                                    cyroRexClock.IdxJobsite = Jobsite.GetIdxJobSiteByIdxJobSite2(cyroRexClock.IdxJobsite2).Value
                                    CmdStatus.Get_idxJobsite2_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' Six bytes, 2 to 7, hold year, month, day, hour, minute and second with
                        ' two decimal digits per byte, so Hex prints them as those digits: a byte
                        ' of &H45 becomes "45". "20" is added in front of the two-digit year.
                        Case 108
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x5 As String = System.Text.Encoding.ASCII.GetString(InputReportBuffer)
                                    x5 = "20" & Hex(InputReportBuffer(2)).PadLeft(2, "0"c) 'Create string in the form of yyyy-mm-dd hh:mm:ss
                                    x5 &= "-" & Hex(InputReportBuffer(3)).PadLeft(2, "0"c)
                                    x5 &= "-" & Hex(InputReportBuffer(4)).PadLeft(2, "0"c)
                                    x5 &= " " & Hex(InputReportBuffer(5)).PadLeft(2, "0"c)
                                    x5 &= ":" & Hex(InputReportBuffer(6)).PadLeft(2, "0"c)
                                    x5 &= ":" & Hex(InputReportBuffer(7)).PadLeft(2, "0"c)
                                    ' If the bytes do not form a valid date, the raw yyyy-mm-dd
                                    ' text goes into cyroRexDate unchanged.
                                    If IsDate(x5) Then
                                        Dim DateTimeString As Date = CDate(x5)
                                        x5 = Format(DateTimeString, "MMM d, yyyy  h:mm:ss tt") 'Mar 18, 2013  11:20:53 AM
                                    End If
                                    cyroRexDate = x5
                                    CmdStatus.Get_DateTime_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' One transaction per reply. Bytes 2 and 3 are the remaining count with
                        ' the high byte first, byte 4 is the type (1 means IN, any other value
                        ' OUT), bytes 5 to 11 are a seven-byte ID, and bytes 12 to 14 are a packed
                        ' time stamp.
                        Case 111
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As String = CStr(InputReportBuffer(2) * 256 + InputReportBuffer(3))  'nxt trans count

                                    x = ""
                                    Dim TransactionString As String
                                    If InputReportBuffer(2) * 256 + InputReportBuffer(3) > 0 Then 'always display the next transaction - handle gets incremented automatically...
                                        If InputReportBuffer(4) = 1 Then 'transaction type...
                                            x = "IN,"
                                        Else
                                            x = "OUT,"
                                        End If
                                        Dim temp As String = ""
                                        ' The seven ID bytes become 14 hex digits, two per byte
                                        ' with a leading zero, so &H0A gives "0A".
                                        ' displayTransaction later splits these into 12 ID digits
                                        ' and a 2-digit family.
                                        For index As Integer = 5 To 11 Step 1
                                            TransactionString = Hex(InputReportBuffer(index))
                                            TransactionString = TransactionString.PadLeft(2, "0"c)
                                            temp &= TransactionString
                                        Next
                                        ' During normal collection a line of type, ID and time is
                                        ' built. When tpSetiButton_F is set (case 110 found
                                        ' exactly one transaction while the get file existed),
                                        ' only the ID goes to tpCreateTapiBSetTempFile and
                                        ' tpTransText is left unchanged.
                                        If tpSetiButton_F = False Then
                                            x &= temp
                                            ' The device keeps only the last digit of the year, so
                                            ' the first three digits come from the PC's current
                                            ' year.
                                            temp = Format(Now, "yyyy")
                                            temp = temp.Substring(0, 3)
                                            ' Bit layout: byte 12 holds the year digit in its high
                                            ' nibble and the month in its low nibble; byte 13
                                            ' holds the day in its top five bits and the hour's
                                            ' upper three bits; byte 14 holds the hour's lower two
                                            ' bits and the minutes in its low six. Example: &H37,
                                            ' &H4A, &H5E give digit 3, month 07, day 09, hour (2
                                            ' << 2) Or 1 = 9 and minute 30.
                                            Dim transYear As Integer = (InputReportBuffer(12) And &HF0) >> 4
                                            temp &= transYear.ToString
                                            Dim transMonth As Integer = (InputReportBuffer(12) And &HF)
                                            temp &= "-" & transMonth.ToString.PadLeft(2, "0"c)
                                            Dim transDay As Integer = (InputReportBuffer(13) And &HF8) >> 3
                                            temp &= "-" & transDay.ToString.PadLeft(2, "0"c)
                                            Dim transHour As Integer = (InputReportBuffer(13) And &H7) << 2
                                            transHour = transHour Or ((InputReportBuffer(14) And &HC0) >> 6)
                                            temp &= " " & transHour.ToString.PadLeft(2, "0"c)
                                            Dim transMinutes As Integer = (InputReportBuffer(14) And &H3F)
                                            temp &= ":" & transMinutes.ToString.PadLeft(2, "0"c)

                                            ' CDate only normalises a value that already parses.
                                            ' An impossible value, such as month 13 from the
                                            ' four-bit field, stays exactly as it was built.
                                            If IsDate(temp) Then
                                                Dim DateTimeString As Date = CDate(temp)
                                                temp = Format(DateTimeString, "yyyy-MM-dd HH:mm") '2015-12-11 15:35
                                            End If
                                            x &= "," & temp

                                            ' Lines collect in memory and are written to the
                                            ' transaction file only by case 112, once the count
                                            ' reaches zero.
                                            tpTransText &= x & vbCrLf
                                        Else
                                            tpCreateTapiBSetTempFile(temp)
                                        End If
                                        ' Inc_Tail_F asks for case 112, which clears it and counts
                                        ' the transaction off tpTransCount.
                                        CmdStatus.Get_NextTrans_F = False
                                        CmdStatus.Inc_Tail_F = True
                                        Call GetNextCommand()
                                    Else 'When this is the last transaction...
                                        CmdStatus.Get_NextTrans_F = False
                                        tapCmd = 0
                                    End If
                                End If
                            End If
                        ' The count is bytes 2 and 3 with the high byte first, so bytes 1 and 4
                        ' give 260. One pending transaction while the get file exists switches on
                        ' tpSetiButton_F. Any other positive count is kept in
                        ' tpCollectedTransCount, and the StartProgress file is written, which
                        ' fswStartProgress turns into the spinner. A positive count flags the next
                        ' transaction read; zero flags nothing more.
                        Case 110
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As Int32 = CInt(InputReportBuffer(2) * 256 + InputReportBuffer(3))  'nxt trans count
                                    tpTransCount = CInt(x)
                                    If tpTransCount > 0 Then
                                        Dim tpiBGetFileExist As Boolean = tpDoesiBGetFileExist()
                                        If tpiBGetFileExist And tpTransCount = 1 Then
                                            tpSetiButton_F = True
                                        Else
                                            tpSetiButton_F = False
                                            tpCollectedTransCount = tpTransCount
                                        End If
                                        If tpSetiButton_F = False Then
                                            Dim StartProgressFile As String = tpDataPath.DataFolder & "Tap\StartProgress-" & Environment.MachineName & ".tmp"
                                            IO.File.WriteAllText(StartProgressFile, "Start")
                                        End If
                                        CmdStatus.Get_NextTrans_F = True
                                    End If
                                    CmdStatus.Get_TransCount_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' The head position comes as a 24-bit value in bytes 3 to 5, high byte
                        ' first, and is stored as text in HeadValue.
                        Case 106 'Get_TransHead
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then

                                    Dim x As Integer = CInt(InputReportBuffer(3) * 65536)
                                    x = CInt(x + (InputReportBuffer(4) * 256))
                                    x = CInt(x + InputReportBuffer(5))
                                    HeadValue = x.ToString
                                    CmdStatus.Get_TransHead_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' Turns the device's tail position into an index. Example: a position of
                        ' 1228 gives (1228 - 128) / 11 = 100, and tpDecTailValue is then
                        ' subtracted; a negative result wraps by adding 11903. Positions above
                        ' 65413 use 5936 + (position - 65536) / 11. '/' divides as Double, and
                        ' CInt rounds to the nearest integer.
                        Case 107 'Get_TransTail
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    Dim x As Integer = CInt(InputReportBuffer(3) * 65536)
                                    x = CInt(x + (InputReportBuffer(4) * 256))
                                    x = CInt(x + InputReportBuffer(5))
                                    TailValue = x.ToString
                                    Dim tempTailValue As Integer = 0
                                    If TailValue <= 65413 Then
                                        tempTailValue = CInt((TailValue - 128) / 11)
                                        tempTailValue = CInt(tempTailValue - tpDecTailValue)
                                        If tempTailValue < 0 Then tempTailValue = 11903 + tempTailValue
                                    Else 'If between 5946 and 11903
                                        tempTailValue = CInt(5936 + ((TailValue - 65536) / 11))
                                        tempTailValue = CInt(tempTailValue - tpDecTailValue)
                                    End If
                                    tpTailValue = tempTailValue
                                    CmdStatus.Get_TransTail_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        Case 114 'Set_TransHlds
                        ' Only the acknowledgement matters here; the reply bytes are not read.
                        Case 113 'Inc_avHead
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Inc_Head_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' Each acknowledged tail step takes one off tpTransCount. At zero,
                        ' tpTransText is added to the end of the transaction file that
                        ' fswProperties watches, and a file holding only whitespace is deleted
                        ' instead. Otherwise Get_NextTrans_F is set again, so reading goes on with
                        ' case 111 until the count runs out.
                        Case 112 'Inc_avTail
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    tpTransCount -= 1
                                    If tpTransCount = 0 Then
                                        Dim tapTransFile As String = tpDataPath.DataFolder & "Tap\TapTrans-" & Environment.MachineName & ".txt"
                                        Dim transFileString As String = ""
                                        If IO.File.Exists(tapTransFile) Then transFileString = IO.File.ReadAllText(tapTransFile)
                                        transFileString &= tpTransText
                                        If transFileString.Trim = "" Then
                                            IO.File.Delete(tapTransFile)
                                        Else
                                            IO.File.WriteAllText(tapTransFile, transFileString)
                                        End If
                                        tpTransText = ""
                                        CmdStatus.Get_NextTrans_F = False
                                    Else
                                        CmdStatus.Get_NextTrans_F = True
                                    End If
                                    CmdStatus.Inc_Tail_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' Only the acknowledgement is needed; the reply content is ignored.
                        Case 200 'Reset_Factory_Defaults
                            Call InitOutBuffer(OutputReportBuffer)
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Reset_Factory_Defaults_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' The jobsite index goes out as text padded to 20 characters in bytes 2 to
                        ' 21, the same layout that case 105 reads back.
                        Case 5 'Set_idxJobsite2
                            Call InitOutBuffer(OutputReportBuffer) 'Zero out and initialize the OUT buffer
                            Dim Temp() As Byte = (encoding.GetBytes(cyroRexClock.IdxJobsite2.ToString.PadRight(20)))
                            For i As Integer = 2 To 21 'We loop through the Temp byte array and place each element in the OutBuffer()
                                OutputReportBuffer(i) = Temp(i - 2)
                            Next
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Set_idxJobsite2_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        Case 8 'Set_DateTime
                            Call InitOutBuffer(OutputReportBuffer)
                            ' Take Daylight Savings Time into account.  If Now = 4/20/2011 4:14 PM and we are in DST, then 
                            ' set the Tap to 4/20/2011 3:14 PM.  This way the date comes out correct in Tap Setup.
                            Dim dt As DateTime = Now
                            Dim tzi As TimeZone = TimeZone.CurrentTimeZone
                            If tzi.IsDaylightSavingTime(dt) Then dt = dt.AddHours(-1)
                            Dim dateString As String = Format(dt, "yyMMddHHmmss") '090423115632  
                            ' Each of the 12 digits is sent in its own byte as a value from 0 to 9
                            ' (its character code minus 48, so '7' becomes 7), filling bytes 2 to
                            ' 13.
                            OutputReportBuffer(2) = Asc((dateString.Substring(0, 1))) - 48
                            OutputReportBuffer(3) = Asc((dateString.Substring(1, 1))) - 48
                            OutputReportBuffer(4) = Asc((dateString.Substring(2, 1))) - 48
                            OutputReportBuffer(5) = Asc((dateString.Substring(3, 1))) - 48
                            OutputReportBuffer(6) = Asc((dateString.Substring(4, 1))) - 48
                            OutputReportBuffer(7) = Asc((dateString.Substring(5, 1))) - 48
                            OutputReportBuffer(8) = Asc((dateString.Substring(6, 1))) - 48
                            OutputReportBuffer(9) = Asc((dateString.Substring(7, 1))) - 48
                            OutputReportBuffer(10) = Asc((dateString.Substring(8, 1))) - 48
                            OutputReportBuffer(11) = Asc((dateString.Substring(9, 1))) - 48
                            OutputReportBuffer(12) = Asc((dateString.Substring(10, 1))) - 48
                            OutputReportBuffer(13) = Asc((dateString.Substring(11, 1))) - 48
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Set_DateTime_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' tpClockName is written, not cyroRexClock.ClockName. It is padded to 20
                        ' characters, and only its first 20 bytes are copied if it is longer.
                        Case 4 'Set_ClockName
                            Call InitOutBuffer(OutputReportBuffer) 'Zero out and initialize the OUT buffer
                            Dim Temp() As Byte = (encoding.GetBytes(tpClockName.PadRight(20)))
                            For i As Integer = 2 To 21 'We loop through the Temp byte array and 
                                OutputReportBuffer(i) = Temp(i - 2)
                            Next
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Set_ClockName_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' The PC's current time as 16 characters in bytes 2 to 17, which is the
                        ' length case 103 reads back.
                        Case 3 'Set_Mfg_Date
                            Call InitOutBuffer(OutputReportBuffer) 'Zero out and initialize the OUT buffer
                            Dim temp1 As String = Format(Now, "yyyy-MM-dd HH:mm")
                            Dim Temp() As Byte = (encoding.GetBytes(temp1))
                            For i As Integer = 2 To 17 'We loop through the Temp byte array and 
                                OutputReportBuffer(i) = Temp(i - 2)
                            Next
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Set_Mfg_Date_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' Four ASCII bytes in bytes 2 to 5; this is the same text that case 102
                        ' uses for its database lookup.
                        Case 1 'Set_PN
                            Call InitOutBuffer(OutputReportBuffer) 'Zero out and initialize the OUT buffer
                            Dim temp1 As String = "2880"
                            Dim Temp() As Byte = (encoding.GetBytes(temp1))
                            For i As Integer = 2 To 5 'We loop through the Temp byte array and 
                                OutputReportBuffer(i) = Temp(i - 2)
                            Next
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Set_PN_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' tpSN is zero-padded on the left to six characters, so "123" becomes
                        ' "000123", and only its first six bytes are copied.
                        Case 2 'set_SN
                            Call InitOutBuffer(OutputReportBuffer) 'Zero out and initialize the OUT buffer
                            Dim Temp() As Byte = (encoding.GetBytes(tpSN.PadLeft(6, "0"c)))
                            For i As Integer = 2 To 7 'We loop through the Temp byte array and 
                                OutputReportBuffer(i) = Temp(i - 2)
                            Next

                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Set_SN_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' An index up to 5945 becomes the position index * 11 + 128, split into
                        ' byte 4 (high) and byte 5 (low) with byte 3 set to 0. For example, 100
                        ' gives 1228 = &H04CC, so byte 4 = &H04 and byte 5 = &HCC. Higher indexes
                        ' start again at (index - 5946) * 11 with byte 3 set to 1.
                        Case 6 'Set_TransHead
                            Call InitOutBuffer(OutputReportBuffer)
                            Dim temp As Int32
                            If tpHeadValue <= 5945 Then
                                temp = CInt(tpHeadValue * 11) + 128
                                OutputReportBuffer(5) = CByte(temp And &HFF)
                                OutputReportBuffer(4) = CByte((temp And &HFF00) >> 8)
                                OutputReportBuffer(3) = 0
                                OutputReportBuffer(2) = 0
                            Else
                                temp = CInt(tpHeadValue - 5946) * 11
                                OutputReportBuffer(5) = CByte(temp And &HFF)
                                OutputReportBuffer(4) = CByte((temp And &HFF00) >> 8)
                                OutputReportBuffer(3) = 1
                                OutputReportBuffer(2) = 0
                            End If
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Set_TransHead_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        ' The same encoding as case 6, applied to tpTailValue as derived by case
                        ' 107.
                        Case 7 'Set_TransTail
                            Call InitOutBuffer(OutputReportBuffer)
                            Dim temp As Int32
                            If tpTailValue <= 5945 Then
                                temp = CInt(tpTailValue * 11) + 128
                                OutputReportBuffer(5) = CByte(temp And &HFF)
                                OutputReportBuffer(4) = CByte((temp And &HFF00) >> 8)
                                OutputReportBuffer(3) = 0
                                OutputReportBuffer(2) = 0
                            Else
                                temp = CInt((tpTailValue - 5946)) * 11
                                OutputReportBuffer(5) = CByte(temp And &HFF)
                                OutputReportBuffer(4) = CByte((temp And &HFF00) >> 8)
                                OutputReportBuffer(3) = 1
                                OutputReportBuffer(2) = 0
                            End If
                            If WriteFile(WriteHandleToUSBDevice, OutputReportBuffer, 65, BytesWritten, IntPtr.Zero) Then
                                If ReadFileManagedBuffer(ReadHandleToUSBDevice, InputReportBuffer, 65, BytesRead, IntPtr.Zero) Then
                                    CmdStatus.Set_TransTail_F = False
                                    Call GetNextCommand()
                                End If
                            End If
                        Case Else
                    End Select
                Else
                    ' Keeps the idle loop from spinning a CPU core at full speed while it waits
                    ' for a command.
                    System.Threading.Thread.Sleep(2)
                End If
            Catch ex As Exception
            End Try
        End While

    End Sub

    ''' <summary>
    ''' Builds the report for the current tapCmd: byte 0 is 0, byte 1 is the command code, and bytes
    ''' 2 to 65 are &amp;HFF until a set command overwrites the bytes it uses. Arrays are reference
    ''' types, so the caller's buffer is filled even though it is passed ByVal.
    ''' </summary>
    Public Sub InitOutBuffer(ByVal Outbuffer() As Byte)
        Outbuffer(0) = 0
        Outbuffer(1) = tapCmd
        For i As Integer = 2 To 65
            Outbuffer(i) = 255
        Next
    End Sub

    ''' <summary>
    ''' Reads into a temporary unmanaged buffer and copies only the bytes actually read into
    ''' INBuffer, freeing the buffer on every path. Bytes past lpNumberOfBytesRead keep their
    ''' contents from the previous reply.
    ''' </summary>
    Private Function ReadFileManagedBuffer(ByVal hFile As SafeFileHandle, ByRef INBuffer() As Byte, _
      ByVal nNumberOfBytesToRead As UInt32, _
      ByRef lpNumberOfBytesRead As UInt32, _
      ByVal lpOverlapped As IntPtr) As Boolean

        Dim Buffer As IntPtr
        Buffer = IntPtr.Zero
        Try
            Buffer = Marshal.AllocHGlobal(CInt(nNumberOfBytesToRead))
            If ReadFile(hFile, Buffer, nNumberOfBytesToRead, lpNumberOfBytesRead, lpOverlapped) Then
                Marshal.Copy(Buffer, INBuffer, 0, lpNumberOfBytesRead)
                Marshal.FreeHGlobal(Buffer)
                Return True
            Else
                Marshal.FreeHGlobal(Buffer)
                Return False
            End If
        Catch e As Exception
            ' If the allocation itself failed, nothing is freed and the function falls through to
            ' its default return value, False.
            If Buffer <> IntPtr.Zero Then
                Marshal.FreeHGlobal(Buffer)
                Return False
            End If
        End Try
    End Function

    ''' <summary>
    ''' Runs every second while a device is attached. The static holds the time of the previous
    ''' tick; when the minute differs, Set_DateTime_F asks for case 8, so the device is set once a
    ''' minute, and the display timer restarts. The static starts at minute 0, so the first tick
    ''' sends the time unless Now's minute is also 0.
    ''' </summary>
    Private Sub tmrClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClock.Tick
        Static Dim1DateTime As Date = "Jan 1, 2000"

        Dim Dim1 As Integer = Dim1DateTime.Minute
        Dim Dim2 As Integer = Now.Minute
        If Dim1 <> Dim2 Then
            CmdStatus.Set_DateTime_F = True
            Call GetNextCommand()
            tmrResetDisplay.Enabled = True  'Set the transaction display timer.
        End If

        ' The display date follows the PC clock every second, replacing the device time stored by
        ' case 108.
        cyroRexDate = Now

        'Fill static for next time
        Dim1DateTime = Now
    End Sub

    ''' <summary>
    ''' Every 200 ms while attached, asks for the transaction count, but only when no command flag
    ''' is pending, so a sequence in progress is never interrupted. A serial that is non-numeric or
    ''' zero means the identity reads have not finished, and nothing is queued. The worker fills
    ''' cyroRexClock, and the labels are copied from it here on the UI thread.
    ''' </summary>
    Private Sub tmrPollTrans_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPollTrans.Tick
        If AnyCommandsInPending() = False Then 'Check to see if something is currently being processed before we add something new
            If IsNumeric(cyroRexClock.SerialNumber.Trim) Then
                If CDbl(cyroRexClock.SerialNumber.Trim) <> 0 Then 'If a clock is connected...
                    'If the tap has a clock connected
                    CmdStatus.Get_TransCount_F = True
                    Call GetNextCommand()
                    If Me.lblClockName.Text <> cyroRexClock.ClockName Then Me.lblClockName.Text = cyroRexClock.ClockName  '013 12/05/2011 release note issue 30
                    If Me.lblJobsite.Text <> cyroRexClock.JobsiteName Then Me.lblJobsite.Text = cyroRexClock.JobsiteName  '013 12/05/2011
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' True when any of the 23 CmdStatus flags is set. tmrPollTrans uses it to hold back new polls.
    ''' </summary>
    Public Function AnyCommandsInPending() As Boolean
        With cyroRex.CmdStatus
            If .Set_PN_F Then Return True
            If .Set_SN_F Then Return True
            If .Set_Mfg_Date_F Then Return True
            If .Set_ClockName_F Then Return True
            If .Set_idxJobsite2_F Then Return True
            If .Set_TransHead_F Then Return True
            If .Set_TransTail_F Then Return True
            If .Set_DateTime_F Then Return True
            If .Get_SN_F Then Return True
            If .Get_PN_F Then Return True
            If .Get_Mfg_Date_F Then Return True
            If .Get_idxJobsite2_F Then Return True
            If .Get_TransHead_F Then Return True
            If .Get_TransTail_F Then Return True
            If .Get_Firmware_Version_F Then Return True
            If .Get_TransCount_F Then Return True
            If .Get_NextTrans_F Then Return True
            If .Inc_Tail_F Then Return True
            If .Inc_Head_F Then Return True
            If .Get_ClockName_F Then Return True
            If .Get_DateTime_F Then Return True
            If .GotoSleep_F Then Return True
            If .Reset_Factory_Defaults_F Then Return True
            Return False
        End With
    End Function

    ''' <summary>
    ''' Imports one line of type, ID and time, tied to the clock, jobsite and location current at
    ''' import time. The result of CreateFromTapString picks the counter to raise. It returns True
    ''' whenever no exception occurred, so duplicates and orphans also count as handled and leave
    ''' the file.
    ''' </summary>
    Public Function tpImportTapTrans(ByVal S As String) As Boolean
        Dim CalcData As New TransactionClass.TransactionCalculate(tpDataPath.ConnectionString)

        CalcData.CreateTransCalcDataTable()

        Dim tpTrans As New TransactionClass.Transaction(tpDataPath.ConnectionString)
        Dim TransAdded As Boolean = False

        Try
            S = Trim_CRLF(S) 'Remove any trailing 0Dh and 0Ah 'Maybe not needed since this is coming from me directly...
            Dim Result As Double = tpTrans.CreateFromTapString(S, cyroRexClock.Idx, cyroRexClock.IdxJobsite, tpidxLocation)
            ' A result of -1 counts as an orphan and 0 as a duplicate. Only a positive result is
            ' added to the data table and saved. Errors are swallowed here and False is returned,
            ' so the worker keeps the line and goes on to the next one.
            Select Case Result 'examine result of CreateFromTapString
                Case -1
                    Sum_Orphan_Count += 1
                Case 0
                    Sum_Duplicate_Count += 1
                Case Is > 0
                    Sum_Valid_Count += 1
                    CalcData.AddTransactionToDatatable(tpTrans)
                    TransAdded = True
            End Select

            ' Only a positive result is saved, and the employee recalculation is then run with
            ' that same result value.
            If TransAdded Then
                CalcData.UpdateDatabaseWithDatatable()
                'Temporary way to recalculate employees day when loading from clock.  08/09/2013 speed issue temporary workaround.
                CalcData.tpCalcEmployeeTrans(Result, 0)
            End If
            tpImportTapTrans = True
        Catch eError As Exception
        End Try

    End Function

#Region "iButton Admin Code"

#Region "Display Processing"

    ''' <summary>
    ''' Shows the running spinner and hides the collected count; stopProgress undoes each of these
    ''' changes. The StartProgress file triggers this one, and deletion of the transaction file
    ''' triggers stopProgress.
    ''' </summary>
    Public Sub startProgress()
        cProg.Visible = True
        cProg.Enabled = True
        cProg.IsRunning = True
        lblProgressText.Visible = True
        lblCollectedCount.Visible = False
        lblCollectedHeader.Visible = False
    End Sub

    Public Sub stopProgress()
        cProg.Visible = False
        cProg.Enabled = False
        cProg.IsRunning = False
        lblProgressText.Visible = False
        lblCollectedCount.Visible = True
        lblCollectedHeader.Visible = True
    End Sub


#End Region


#End Region

    ''' <summary>
    ''' Acts only when AttachedState changes, comparing it with the value remembered in the static.
    ''' On attach, polling starts, seven identity reads are flagged, the minute clock timer starts,
    ''' and the counters reset, so collected totals count from this connection. On detach, polling
    ''' and the clock timer stop and the display resets.
    ''' </summary>
    Private Sub tmrStartup_Tick(sender As Object, e As EventArgs) Handles tmrStartup.Tick

        Static ConnectStatusStartup As Boolean = False
        ' Enable this tick and timer when connected.
        If ConnectStatusStartup <> AttachedState Then
            ConnectStatusStartup = AttachedState
            If AttachedState Then
                ' Polling starts at once, but tmrPollTrans_Tick waits until these identity flags
                ' have all cleared before it queues anything.
                tmrPollTrans.Interval = 200
                tmrPollTrans.Enabled = True
                CmdStatus.Get_idxJobsite2_F = True
                CmdStatus.Get_ClockName_F = True
                CmdStatus.Get_Mfg_Date_F = True
                CmdStatus.Get_Firmware_Version_F = True
                CmdStatus.Get_PN_F = True
                CmdStatus.Get_SN_F = True
                CmdStatus.Get_DateTime_F = True
                Call GetNextCommand()
                Me.lblConnection.Text = "Connected To:"
                Me.lblConnection.ForeColor = Color.WhiteSmoke
                Me.tmrClock.Enabled = True
                Me.tmrClock.Interval = 1000
                Sum_Duplicate_Count = 0
                Sum_Valid_Count = 0
                Sum_Orphan_Count = 0
                Me.lblCollectedCount.Visible = False
                Me.lblCollectedHeader.Visible = False
            Else
                tmrPollTrans.Enabled = False
                Me.tmrClock.Enabled = False
                Me.LblLine1.TextAlign = ContentAlignment.MiddleCenter
                Me.lblConnection.Text = "Waiting for Connection"
                Me.lblConnection.ForeColor = Color.Yellow
                tmrResetDisplay.Interval = 250
                tmrResetDisplay.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Restores the idle display once cyroRexDate holds a valid date: the date line, both pictures
    ''' hidden, and the timer stopped. While cyroRexDate is not a date, for example a device time
    ''' from case 108 that did not parse, the timer keeps firing and the display stays as it is.
    ''' </summary>
    Private Sub tmrResetDisplay_Tick(sender As Object, e As EventArgs) Handles tmrResetDisplay.Tick

        ' When finished, set the display to the default.
        If IsDate(cyroRexDate) Then
            Dim dt As Date = CDate(cyroRexDate)
            Me.LblLine1.Text = Format(dt, "MMM d     h:mm tt")
            Me.LblLine1.TextAlign = ContentAlignment.MiddleCenter
            Me.PicIN.Visible = False
            Me.PicOUT.Visible = False
            Me.tmrResetDisplay.Enabled = False
            Action_F = False
        End If

    End Sub

    ''' <summary>
    ''' Removes every temp file this manager creates, so that nothing in the Tap folder still
    ''' reports a running manager or an attached clock.
    ''' </summary>
    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Call tpDeleteTapMgrTempFile()
        Call tpDeleteTapClkTempFile()
        Call tpDeleteTapiBGetTempFile()
        Call tpDeleteTapiBSetTempFile()
    End Sub

    ''' <summary>
    ''' A file with one line shows that transaction before the import starts; with more lines only
    ''' the import runs. While an import is running, changes are ignored here, because the running
    ''' worker rereads the file itself.
    ''' </summary>
    Private Sub fswProperties_Changed(sender As Object, e As IO.FileSystemEventArgs) Handles fswProperties.Changed

        Dim TheFileName As String = tpDataPath.DataFolder & "Tap\TapTrans-" & Environment.MachineName & ".txt"
        If Not BackgroundProcessTransactions.IsBusy Then ' Run this process only if it is not processing an import.
            If IO.File.Exists(TheFileName) Then
                filerecords = Nothing
                filerecords = IO.File.ReadAllLines(TheFileName) 'contains new device information file names.
                If filerecords.Length = 1 Then Call displayTransaction(filerecords(0))
                BackgroundProcessTransactions.RunWorkerAsync()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The transaction file is deleted by the import worker when every line went in, or by case 112
    ''' when only whitespace was left; either way the progress display ends.
    ''' </summary>
    Private Sub fswProperties_Deleted(sender As Object, e As IO.FileSystemEventArgs) Handles fswProperties.Deleted

        Call stopProgress()

    End Sub

    Private Sub BackgroundProcessTransactions_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundProcessTransactions.DoWork

        Dim TheFileName As String = tpDataPath.DataFolder & "Tap\TapTrans-" & Environment.MachineName & ".txt"
        ' Lines appended by the reader thread while the import runs are read back and imported
        ' too. Lines that could not be imported are kept in the file.
        Dim FailedRecords As New List(Of String)
        Dim ImportedCount As Integer = 0
        Do
            For i As Integer = ImportedCount To filerecords.Length - 1
                If Not tpImportTapTrans(filerecords(i)) Then FailedRecords.Add(filerecords(i))
            Next
            ImportedCount = filerecords.Length
            filerecords = IO.File.ReadAllLines(TheFileName)
        Loop While filerecords.Length > ImportedCount

        Dim TheCollectedFileName As String = tpDataPath.DataFolder & "Tap\transcount-" & Environment.MachineName & ".txt"
        ' Totals since the last attach, because tmrStartup resets them, written as valid,
        ' duplicate and orphan for fswCollectedMessage to read.
        Dim TheTransCount As String = Sum_Valid_Count.ToString & "," & Sum_Duplicate_Count & "," & Sum_Orphan_Count
        IO.File.WriteAllText(TheCollectedFileName, TheTransCount)

        If FailedRecords.Count = 0 Then
            IO.File.Delete(TheFileName)
        Else
            IO.File.WriteAllLines(TheFileName, FailedRecords)
        End If

    End Sub

    ''' <summary>
    ''' Expects a type, a 14-digit hex ID and a time separated by commas; any type other than OUT
    ''' counts as IN. A known ID shows its name with the IN or OUT picture for one second through
    ''' tmrResetDisplay, and an unknown one shows a message for the same time.
    ''' </summary>
    Public Sub displayTransaction(ByVal s As String)

        Dim Values As String() = s.Split(",")
        Dim iType As Integer
        Dim dateTime1 As Date
        Dim bDisplayError As Boolean = False
        Dim RFIDString As String
        Select Case Values(0)
            Case "OUT"
                iType = 0
            Case "IN"
                iType = 1
            Case Else
                iType = 1
        End Select
        If IsDate(Values(2)) Then
            dateTime1 = CDate(Values(2))
        Else
            bDisplayError = True
        End If

        RFIDString = Values(1)
        RFIDString = RFIDString.Trim
        ' An ID of any other length changes nothing on the display.
        If RFIDString.Length = 14 Then
            ' For example, "0123456789AB01" gives the ID "0123456789AB" and the family "01" for
            ' the name lookup.
            Dim Family As String = RFIDString.Substring(12, 2)
            RFIDString = RFIDString.Substring(0, 12)
            Dim iButtonIDName As String = CStr(tappID.GetIDName(RFIDString, Family))
            If iButtonIDName = "" Then
                Me.LblLine1.Text = "Unrecognized iButton"
                Me.LblLine1.TextAlign = ContentAlignment.MiddleCenter
                Me.tmrResetDisplay.Interval = 1000
                Me.tmrResetDisplay.Enabled = True
                bDisplayError = True
            Else
                Me.LblLine1.Text = iButtonIDName
                Me.LblLine1.TextAlign = ContentAlignment.MiddleLeft
                Me.tmrResetDisplay.Interval = 1000
                Me.tmrResetDisplay.Enabled = True
                If iType = 1 Then Me.PicIN.Visible = True
                If iType = 0 Then Me.PicOUT.Visible = True
            End If
        Else
            bDisplayError = True
        End If

    End Sub

    ''' <summary>
    ''' The file only serves as a signal. It is deleted right after the spinner starts, so the next
    ''' collection's write raises Changed again.
    ''' </summary>
    Private Sub fswStartProgress_Changed(sender As Object, e As IO.FileSystemEventArgs) Handles fswStartProgress.Changed

        Call startProgress()
        Dim StartProgressFile As String = tpDataPath.DataFolder & "Tap\StartProgress-" & Environment.MachineName & ".tmp"
        IO.File.Delete(StartProgressFile)

    End Sub

    ''' <summary>
    ''' Reads the valid, duplicate and orphan counts, puts them in the tooltip, and shows their sum
    ''' as the count, so 5,1,0 shows "6 Transactions". The file is then deleted so the next write
    ''' fires again.
    ''' </summary>
    Private Sub fswCollectedMessage_Changed(sender As Object, e As IO.FileSystemEventArgs) Handles fswCollectedMessage.Changed

        Dim CollectedFileName As String = tpDataPath.DataFolder & "Tap\transcount-" & Environment.MachineName & ".txt"
        If IO.File.Exists(CollectedFileName) Then
            Dim Contents As String = IO.File.ReadAllText(CollectedFileName)
            Dim s As String() = Contents.Split(",")
            ' Format string appropriately for a tooltip
            Dim SuperTooltipClients As SuperTooltipInfo = Me.sTip.GetSuperTooltip(lblCollectedCount)
            SuperTooltipClients.HeaderText = "Collected Transactions"
            SuperTooltipClients.BodyText = "Processed: ".PadRight(19) & s(0) & vbNewLine & "Duplicate: ".PadRight(20) & s(1) & vbNewLine & "Orphan: ".PadRight(20) & s(2)
            SuperTooltipClients.Color = CType(2, eTooltipColor)
            Dim TransCount As Integer = Convert.ToInt32(s(0)) + Convert.ToInt32(s(1)) + Convert.ToInt32(s(2))
            Me.lblCollectedCount.Text = TransCount.ToString & " Transactions"
            IO.File.Delete(CollectedFileName)
        End If

    End Sub

    ''' <summary>
    ''' The count includes this process, so more than one process with this name means another copy
    ''' is already running.
    ''' </summary>
    Function CheckforExistingInstance() As Boolean
        Dim bReturn As Boolean = False
        Dim strModuleName As String = System.Diagnostics.Process.GetCurrentProcess().ProcessName
        Dim tapMgrInstances As Integer = System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess().ProcessName).Length
        If tapMgrInstances > 1 Then
            bReturn = True
        Else
            'Simply start the application
        End If
        Return bReturn
    End Function

    ''' <summary>
    ''' Converts the screen mouse position into a point relative to the form, shifted by a fixed 5
    ''' and 23 pixels, and opens the menu there.
    ''' </summary>
    Private Sub lblMenu_Click(sender As Object, e As EventArgs) Handles lblMenu.Click

        Dim pX As Integer = Windows.Forms.Control.MousePosition.X - Me.Location.X - 5
        Dim pY As Integer = Windows.Forms.Control.MousePosition.Y - Me.Location.Y - 23
        Dim pp As Point = New Point(pX, pY)
        Me.cmsMenu.Show(Me, pp)

    End Sub

    ''' <summary>
    ''' After the dialog, the location name is read again for tpidxLocation2, so the label shows the
    ''' index the dialog left.
    ''' </summary>
    Private Sub cmsLocation_Click(sender As Object, e As EventArgs) Handles cmsLocation.Click

        Dim DiaLocation As New DiaNewLocation
        DiaLocation.ShowDialog()
        Dim Location As New tpDataSetTableAdapters.ppLocationTableAdapter
        tpLocation = Location.GetLocationNameByidxLocation2(tpidxLocation2)
        Me.lblLocation.Text = tpLocation

    End Sub

    Private Sub cmsAbout_Click(sender As Object, e As EventArgs) Handles cmsAbout.Click

        Dim dialog As New DiaAbout
        dialog.ShowDialog()

    End Sub

    ''' <summary>
    ''' Available only while the attachment works. On OK, both set flags are raised and tapCmd is
    ''' set to 4 directly, so the worker sends the clock name (case 4) next without waiting for a
    ''' poll.
    ''' </summary>
    Private Sub cmsOptions_Click(sender As Object, e As EventArgs) Handles cmsOptions.Click

        If Not AttachedState Or AttachedButBroken Then
            MsgBox("'Clock Settings' are only available when a Tap+ Clock is connected to this PC", MsgBoxStyle.Information)
        Else
            Dim idxClock As Double = cyroRexClock.Idx
            Dim DiaSettings As New DiaSettings
            DiaSettings.ShowDialog()
            If DiaSettings.DialogResult = Windows.Forms.DialogResult.OK Then
                'if the results are "OK", Write idxJobsite2 and ClockName to the clock here once
                CmdStatus.Set_idxJobsite2_F = True
                CmdStatus.Set_ClockName_F = True
                tapCmd = 4
            End If
            DiaSettings.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' End does not raise FormClosing, so the same four temp files are deleted here before the
    ''' process ends.
    ''' </summary>
    Private Sub cmsExit_Click(sender As Object, e As EventArgs)

        Call tpDeleteTapMgrTempFile()
        Call tpDeleteTapClkTempFile()

        Call tpDeleteTapiBGetTempFile()
        Call tpDeleteTapiBSetTempFile()

        End

    End Sub

    Private Sub cmsTestMode_Click(sender As Object, e As EventArgs) Handles cmsTestMode.Click

        Dim dialog As New DiaTestScreen
        dialog.ShowDialog()
        ' Mono hands the keyboard to no window when a dialog closes: Alt+F10 reaches this form again once it has the focus.
        Me.Focus()

    End Sub

    Private Sub cmsUpdates_Click(sender As Object, e As EventArgs) Handles cmsUpdates.Click

        Call tpCheckForUpdates()

    End Sub

    ''' <summary>
    ''' If an updater process is already running, the first process with that name is brought to the
    ''' front instead of starting another. Otherwise the updater is launched from the program
    ''' folder, and a launch failure is reported. No value is assigned to the result, so callers get
    ''' False.
    ''' </summary>
    Function tpCheckForUpdates() As Boolean

        Try

            Dim startInfo As New ProcessStartInfo
            Dim processes() As Process
            Dim path As String = Application.StartupPath

            startInfo.FileName = path & "\Check for ZalvaRex Tap Manager 5 Updates.exe"

            Dim appProcess As Process

            If Process.GetProcessesByName("Check for ZalvaRex Tap Manager 5 Updates").Length > 0 Then

                Dim ProcessPID As Integer

                ' Walks all processes to find the PID of the first one with the updater's name,
                ' which AppActivate needs.
                processes = Process.GetProcesses()

                For intCounter As Integer = 0 To processes.GetUpperBound(0)

                    If processes(intCounter).ProcessName = "Check for ZalvaRex Tap Manager 5 Updates" Then
                        ProcessPID = processes(intCounter).Id
                        Exit For
                    End If

                Next

                AppActivate(ProcessPID)

            Else

                Try
                    appProcess = Process.Start(startInfo)

                Catch ex As Exception

                    MsgBox("Failed to launch ZalvaRex Tap 5 Update." & vbNewLine & vbNewLine & "Check to make sure that 'Check for ZalvaRex Tap Manager 5 Updates' is installed on this computer.", MsgBoxStyle.Exclamation)

                End Try


            End If

        Catch ex As Exception

        End Try

    End Function

End Class
