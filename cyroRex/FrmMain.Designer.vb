<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm
    ' Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.ReadWriteThread = New System.ComponentModel.BackgroundWorker()
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPollTrans = New System.Windows.Forms.Timer(Me.components)
        Me.tmrStartup = New System.Windows.Forms.Timer(Me.components)
        Me.tmrResetDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.fswProperties = New System.IO.FileSystemWatcher()
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsLocation = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsDataLocation = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsUpdates = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsTestMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblMinimize = New System.Windows.Forms.Label()
        Me.lblMenu = New System.Windows.Forms.Label()
        Me.StyleManagerAmbient1 = New DevComponents.DotNetBar.StyleManagerAmbient(Me.components)
        Me.lblConnection = New System.Windows.Forms.Label()
        Me.LblLine1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblClockName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cProg = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.lblJobsite = New System.Windows.Forms.Label()
        Me.lblProgressText = New System.Windows.Forms.Label()
        Me.lblCollectedCount = New System.Windows.Forms.Label()
        Me.lblCollectedHeader = New System.Windows.Forms.Label()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.BackgroundProcessTransactions = New System.ComponentModel.BackgroundWorker()
        Me.fswStartProgress = New System.IO.FileSystemWatcher()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.PicIN = New System.Windows.Forms.PictureBox()
        Me.PicOUT = New System.Windows.Forms.PictureBox()
        Me.pnlClockInfo = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.fswCollectedMessage = New System.IO.FileSystemWatcher()
        Me.sTip = New DevComponents.DotNetBar.SuperTooltip()
        CType(Me.fswProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsMenu.SuspendLayout()
        CType(Me.fswStartProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.PicIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOUT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlClockInfo.SuspendLayout()
        CType(Me.fswCollectedMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReadWriteThread
        '
        Me.ReadWriteThread.WorkerReportsProgress = True
        '
        'tmrClock
        '
        Me.tmrClock.Interval = 1000
        '
        'tmrPollTrans
        '
        Me.tmrPollTrans.Interval = 250
        '
        'tmrStartup
        '
        Me.tmrStartup.Interval = 2500
        '
        'tmrResetDisplay
        '
        Me.tmrResetDisplay.Interval = 2000
        '
        'fswProperties
        '
        Me.fswProperties.EnableRaisingEvents = True
        Me.fswProperties.Filter = "TapTrans.txt"
        Me.fswProperties.NotifyFilter = CType(((((System.IO.NotifyFilters.FileName Or System.IO.NotifyFilters.LastWrite) _
            Or System.IO.NotifyFilters.LastAccess) _
            Or System.IO.NotifyFilters.CreationTime)), System.IO.NotifyFilters)
        Me.fswProperties.SynchronizingObject = Me
        '
        'cmsMenu
        '
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsOptions, Me.ToolStripSeparator3, Me.cmsLocation, Me.ToolStripSeparator2, Me.cmsDataLocation, Me.cmsUpdates, Me.ToolStripSeparator1, Me.cmsAbout, Me.cmsTestMode})
        Me.cmsMenu.Name = "cmsMenu"
        Me.cmsMenu.Size = New System.Drawing.Size(201, 154)
        '
        'cmsOptions
        '
        Me.cmsOptions.Name = "cmsOptions"
        Me.cmsOptions.Size = New System.Drawing.Size(200, 22)
        Me.cmsOptions.Text = "Clock Settings..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(197, 6)
        '
        'cmsLocation
        '
        Me.cmsLocation.Name = "cmsLocation"
        Me.cmsLocation.Size = New System.Drawing.Size(200, 22)
        Me.cmsLocation.Text = "Change Location..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(197, 6)
        '
        'cmsDataLocation
        '
        Me.cmsDataLocation.Name = "cmsDataLocation"
        Me.cmsDataLocation.Size = New System.Drawing.Size(200, 22)
        Me.cmsDataLocation.Text = "Change Data Location..."
        Me.cmsDataLocation.Visible = False
        '
        'cmsUpdates
        '
        Me.cmsUpdates.Name = "cmsUpdates"
        Me.cmsUpdates.Size = New System.Drawing.Size(200, 22)
        Me.cmsUpdates.Text = "Check for Updates..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(197, 6)
        '
        'cmsAbout
        '
        Me.cmsAbout.Name = "cmsAbout"
        Me.cmsAbout.Size = New System.Drawing.Size(200, 22)
        Me.cmsAbout.Text = "About..."
        '
        'cmsTestMode
        '
        Me.cmsTestMode.Name = "cmsTestMode"
        Me.cmsTestMode.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.cmsTestMode.Size = New System.Drawing.Size(200, 22)
        Me.cmsTestMode.Text = "Test Mode"
        Me.cmsTestMode.Visible = False
        '
        'lblMinimize
        '
        Me.lblMinimize.BackColor = System.Drawing.Color.Transparent
        Me.lblMinimize.ForeColor = System.Drawing.Color.Black
        Me.lblMinimize.Location = New System.Drawing.Point(277, 118)
        Me.lblMinimize.Name = "lblMinimize"
        Me.lblMinimize.Size = New System.Drawing.Size(13, 11)
        Me.lblMinimize.TabIndex = 150
        '
        'lblMenu
        '
        Me.lblMenu.BackColor = System.Drawing.Color.Transparent
        Me.lblMenu.ContextMenuStrip = Me.cmsMenu
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblMenu, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblMenu.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenu.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMenu.Location = New System.Drawing.Point(234, -9)
        Me.lblMenu.Name = "lblMenu"
        Me.lblMenu.Size = New System.Drawing.Size(38, 31)
        Me.lblMenu.TabIndex = 152
        Me.lblMenu.Text = "..."
        Me.lblMenu.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblConnection
        '
        Me.lblConnection.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblConnection, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblConnection.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnection.ForeColor = System.Drawing.Color.Yellow
        Me.lblConnection.Location = New System.Drawing.Point(21, 81)
        Me.lblConnection.Name = "lblConnection"
        Me.lblConnection.Size = New System.Drawing.Size(133, 22)
        Me.lblConnection.TabIndex = 157
        Me.lblConnection.Text = "Waiting for Connection"
        Me.lblConnection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLine1
        '
        Me.LblLine1.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.LblLine1, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.LblLine1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLine1.ForeColor = System.Drawing.Color.Black
        Me.LblLine1.Location = New System.Drawing.Point(27, 3)
        Me.LblLine1.Name = "LblLine1"
        Me.LblLine1.Size = New System.Drawing.Size(194, 21)
        Me.LblLine1.TabIndex = 158
        Me.LblLine1.Text = "--------------"
        Me.LblLine1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ContextMenuStrip = Me.cmsMenu
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label2, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(22, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 168
        Me.Label2.Text = "Jobsite:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblClockName
        '
        Me.lblClockName.AutoSize = True
        Me.lblClockName.BackColor = System.Drawing.Color.Transparent
        Me.lblClockName.ContextMenuStrip = Me.cmsMenu
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblClockName, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblClockName.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClockName.ForeColor = System.Drawing.Color.Black
        Me.lblClockName.Location = New System.Drawing.Point(79, 11)
        Me.lblClockName.Name = "lblClockName"
        Me.lblClockName.Size = New System.Drawing.Size(69, 13)
        Me.lblClockName.TabIndex = 163
        Me.lblClockName.Text = "Clock Name"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ContextMenuStrip = Me.cmsMenu
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.Label1, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(31, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "Clock:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cProg
        '
        Me.cProg.BackColor = System.Drawing.Color.Transparent
        Me.cProg.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.cProg, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.cProg.Location = New System.Drawing.Point(40, 56)
        Me.cProg.Name = "cProg"
        Me.cProg.ProgressColor = System.Drawing.Color.SeaGreen
        Me.cProg.Size = New System.Drawing.Size(36, 22)
        Me.cProg.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.cProg.TabIndex = 165
        Me.cProg.Visible = False
        '
        'lblJobsite
        '
        Me.lblJobsite.AutoSize = True
        Me.lblJobsite.BackColor = System.Drawing.Color.Transparent
        Me.lblJobsite.ContextMenuStrip = Me.cmsMenu
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblJobsite, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblJobsite.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobsite.ForeColor = System.Drawing.Color.Black
        Me.lblJobsite.Location = New System.Drawing.Point(79, 36)
        Me.lblJobsite.Name = "lblJobsite"
        Me.lblJobsite.Size = New System.Drawing.Size(44, 13)
        Me.lblJobsite.TabIndex = 164
        Me.lblJobsite.Text = "Jobsite"
        '
        'lblProgressText
        '
        Me.lblProgressText.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblProgressText, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblProgressText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgressText.ForeColor = System.Drawing.Color.SeaGreen
        Me.lblProgressText.Location = New System.Drawing.Point(79, 56)
        Me.lblProgressText.Name = "lblProgressText"
        Me.lblProgressText.Size = New System.Drawing.Size(152, 22)
        Me.lblProgressText.TabIndex = 166
        Me.lblProgressText.Text = "Processing Transactions..."
        Me.lblProgressText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProgressText.Visible = False
        '
        'lblCollectedCount
        '
        Me.lblCollectedCount.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblCollectedCount, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblCollectedCount.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCollectedCount.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblCollectedCount.Location = New System.Drawing.Point(79, 56)
        Me.lblCollectedCount.Name = "lblCollectedCount"
        Me.lblCollectedCount.Size = New System.Drawing.Size(141, 22)
        Me.sTip.SetSuperTooltip(Me.lblCollectedCount, New DevComponents.DotNetBar.SuperTooltipInfo("Collected Transactions", "", "Processed Transactions: 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Duplicate Transactions: 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Orphan Transactions: 0", Nothing, Nothing, CType(2, DevComponents.DotNetBar.eTooltipColor)))
        Me.lblCollectedCount.TabIndex = 169
        Me.lblCollectedCount.Text = "Collected 15 Transactions"
        Me.lblCollectedCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCollectedCount.Visible = False
        '
        'lblCollectedHeader
        '
        Me.lblCollectedHeader.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblCollectedHeader, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblCollectedHeader.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCollectedHeader.ForeColor = System.Drawing.Color.Black
        Me.lblCollectedHeader.Location = New System.Drawing.Point(10, 56)
        Me.lblCollectedHeader.Name = "lblCollectedHeader"
        Me.lblCollectedHeader.Size = New System.Drawing.Size(65, 22)
        Me.sTip.SetSuperTooltip(Me.lblCollectedHeader, New DevComponents.DotNetBar.SuperTooltipInfo("Collected Transactions", "", "Processed Transactions: 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Duplicate Transactions: 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Orphan Transactions: 0", Nothing, Nothing, CType(2, DevComponents.DotNetBar.eTooltipColor)))
        Me.lblCollectedHeader.TabIndex = 170
        Me.lblCollectedHeader.Text = "Collected:"
        Me.lblCollectedHeader.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCollectedHeader.Visible = False
        '
        'lblLocation
        '
        Me.lblLocation.BackColor = System.Drawing.Color.Transparent
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.lblLocation, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.lblLocation.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblLocation.Location = New System.Drawing.Point(12, 3)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(133, 22)
        Me.lblLocation.TabIndex = 165
        Me.lblLocation.Text = "Location"
        Me.lblLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerColorTint = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(199, Byte), Integer)))
        '
        'fswStartProgress
        '
        Me.fswStartProgress.EnableRaisingEvents = True
        Me.fswStartProgress.Filter = "StartProgress.tmp"
        Me.fswStartProgress.NotifyFilter = CType(((((System.IO.NotifyFilters.FileName Or System.IO.NotifyFilters.LastWrite) _
            Or System.IO.NotifyFilters.LastAccess) _
            Or System.IO.NotifyFilters.CreationTime)), System.IO.NotifyFilters)
        Me.fswStartProgress.SynchronizingObject = Me
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel1.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.PicIN)
        Me.GroupPanel1.Controls.Add(Me.PicOUT)
        Me.GroupPanel1.Controls.Add(Me.LblLine1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 28)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(255, 38)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 6
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 163
        '
        'PicIN
        '
        Me.PicIN.BackColor = System.Drawing.Color.Transparent
        Me.PicIN.ForeColor = System.Drawing.Color.Black
        Me.PicIN.Image = My.Resources.Resources.GreenArrow_20x20
        Me.PicIN.Location = New System.Drawing.Point(8, 7)
        Me.PicIN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicIN.Name = "PicIN"
        Me.PicIN.Size = New System.Drawing.Size(18, 15)
        Me.PicIN.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIN.TabIndex = 157
        Me.PicIN.TabStop = False
        Me.PicIN.Visible = False
        '
        'PicOUT
        '
        Me.PicOUT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PicOUT.ForeColor = System.Drawing.Color.Black
        Me.PicOUT.Image = My.Resources.Resources.grayarrow
        Me.PicOUT.Location = New System.Drawing.Point(10, 4)
        Me.PicOUT.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicOUT.Name = "PicOUT"
        Me.PicOUT.Size = New System.Drawing.Size(22, 22)
        Me.PicOUT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicOUT.TabIndex = 159
        Me.PicOUT.TabStop = False
        Me.PicOUT.Visible = False
        '
        'pnlClockInfo
        '
        Me.pnlClockInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlClockInfo.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlClockInfo.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlClockInfo.Controls.Add(Me.lblCollectedHeader)
        Me.pnlClockInfo.Controls.Add(Me.Label2)
        Me.pnlClockInfo.Controls.Add(Me.lblClockName)
        Me.pnlClockInfo.Controls.Add(Me.Label1)
        Me.pnlClockInfo.Controls.Add(Me.cProg)
        Me.pnlClockInfo.Controls.Add(Me.lblJobsite)
        Me.pnlClockInfo.Controls.Add(Me.lblProgressText)
        Me.pnlClockInfo.Controls.Add(Me.lblCollectedCount)
        Me.pnlClockInfo.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlClockInfo.Location = New System.Drawing.Point(12, 115)
        Me.pnlClockInfo.Name = "pnlClockInfo"
        Me.pnlClockInfo.Size = New System.Drawing.Size(251, 100)
        '
        '
        '
        Me.pnlClockInfo.Style.BackColor = System.Drawing.Color.Gainsboro
        Me.pnlClockInfo.Style.BackColor2 = System.Drawing.Color.Gainsboro
        Me.pnlClockInfo.Style.BackColorGradientAngle = 90
        Me.pnlClockInfo.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlClockInfo.Style.BorderBottomWidth = 1
        Me.pnlClockInfo.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnlClockInfo.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlClockInfo.Style.BorderLeftWidth = 1
        Me.pnlClockInfo.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlClockInfo.Style.BorderRightWidth = 1
        Me.pnlClockInfo.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlClockInfo.Style.BorderTopWidth = 1
        Me.pnlClockInfo.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.pnlClockInfo.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.pnlClockInfo.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlClockInfo.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.pnlClockInfo.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.pnlClockInfo.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlClockInfo.TabIndex = 164
        '
        'fswCollectedMessage
        '
        Me.fswCollectedMessage.EnableRaisingEvents = True
        Me.fswCollectedMessage.Filter = "transcount.txt"
        Me.fswCollectedMessage.NotifyFilter = System.IO.NotifyFilters.LastWrite
        Me.fswCollectedMessage.SynchronizingObject = Me
        '
        'sTip
        '
        Me.sTip.DefaultFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, CType(17, DevComponents.DotNetBar.eTooltipColor))
        Me.sTip.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.sTip.ShowTooltipImmediately = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.ClientSize = New System.Drawing.Size(284, 231)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.pnlClockInfo)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.lblConnection)
        Me.Controls.Add(Me.lblMenu)
        Me.Controls.Add(Me.lblMinimize)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tap Manager 5.0"
        CType(Me.fswProperties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMenu.ResumeLayout(False)
        CType(Me.fswStartProgress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        CType(Me.PicIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOUT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlClockInfo.ResumeLayout(False)
        Me.pnlClockInfo.PerformLayout()
        CType(Me.fswCollectedMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents ReadWriteThread As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrClock As System.Windows.Forms.Timer
    Friend WithEvents tmrPollTrans As System.Windows.Forms.Timer
    Friend WithEvents tmrStartup As System.Windows.Forms.Timer
    Friend WithEvents tmrResetDisplay As System.Windows.Forms.Timer
    Friend WithEvents fswProperties As System.IO.FileSystemWatcher
    Friend WithEvents cmsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsTestMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMinimize As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsDataLocation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblMenu As System.Windows.Forms.Label
    Friend WithEvents StyleManagerAmbient1 As DevComponents.DotNetBar.StyleManagerAmbient
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents lblConnection As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsLocation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundProcessTransactions As System.ComponentModel.BackgroundWorker
    Friend WithEvents fswStartProgress As System.IO.FileSystemWatcher
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents PicIN As System.Windows.Forms.PictureBox
    Friend WithEvents PicOUT As System.Windows.Forms.PictureBox
    Friend WithEvents LblLine1 As System.Windows.Forms.Label
    Friend WithEvents pnlClockInfo As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblClockName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cProg As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents lblJobsite As System.Windows.Forms.Label
    Friend WithEvents lblProgressText As System.Windows.Forms.Label
    Friend WithEvents lblCollectedCount As System.Windows.Forms.Label
    Friend WithEvents fswCollectedMessage As System.IO.FileSystemWatcher
    Friend WithEvents sTip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents lblCollectedHeader As Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label

End Class
