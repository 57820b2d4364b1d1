<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaSettings
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaSettings))
        Me.btnSave = New System.Windows.Forms.Button()
        Me.txtClockName = New System.Windows.Forms.TextBox()
        Me.lblClockName = New System.Windows.Forms.Label()
        Me.lblSNTitle = New System.Windows.Forms.Label()
        Me.lblVerTitle = New System.Windows.Forms.Label()
        Me.lblSN = New System.Windows.Forms.Label()
        Me.lblFirmwareVer = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnAdvanced = New System.Windows.Forms.Button()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.cboxJobsite = New System.Windows.Forms.ComboBox()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.StyleManagerAmbient1 = New DevComponents.DotNetBar.StyleManagerAmbient(Me.components)
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Location = New System.Drawing.Point(185, 166)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(66, 25)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'txtClockName
        '
        Me.txtClockName.BackColor = System.Drawing.Color.White
        Me.txtClockName.ForeColor = System.Drawing.Color.Black
        Me.txtClockName.Location = New System.Drawing.Point(132, 73)
        Me.txtClockName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtClockName.MaxLength = 20
        Me.txtClockName.Name = "txtClockName"
        Me.txtClockName.Size = New System.Drawing.Size(112, 22)
        Me.txtClockName.TabIndex = 84
        '
        'lblClockName
        '
        Me.lblClockName.AutoSize = True
        Me.lblClockName.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClockName.ForeColor = System.Drawing.Color.Black
        Me.lblClockName.Location = New System.Drawing.Point(54, 73)
        Me.lblClockName.Name = "lblClockName"
        Me.lblClockName.Size = New System.Drawing.Size(69, 16)
        Me.lblClockName.TabIndex = 85
        Me.lblClockName.Text = "Clock Name:"
        '
        'lblSNTitle
        '
        Me.lblSNTitle.AutoSize = True
        Me.lblSNTitle.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSNTitle.ForeColor = System.Drawing.Color.Black
        Me.lblSNTitle.Location = New System.Drawing.Point(43, 26)
        Me.lblSNTitle.Name = "lblSNTitle"
        Me.lblSNTitle.Size = New System.Drawing.Size(80, 16)
        Me.lblSNTitle.TabIndex = 87
        Me.lblSNTitle.Text = "Serial Number:"
        '
        'lblVerTitle
        '
        Me.lblVerTitle.AutoSize = True
        Me.lblVerTitle.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerTitle.ForeColor = System.Drawing.Color.Black
        Me.lblVerTitle.Location = New System.Drawing.Point(23, 49)
        Me.lblVerTitle.Name = "lblVerTitle"
        Me.lblVerTitle.Size = New System.Drawing.Size(99, 16)
        Me.lblVerTitle.TabIndex = 88
        Me.lblVerTitle.Text = "Firmware Version:"
        '
        'lblSN
        '
        Me.lblSN.AutoSize = True
        Me.lblSN.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSN.ForeColor = System.Drawing.Color.Black
        Me.lblSN.Location = New System.Drawing.Point(129, 26)
        Me.lblSN.Name = "lblSN"
        Me.lblSN.Size = New System.Drawing.Size(36, 16)
        Me.lblSN.TabIndex = 89
        Me.lblSN.Text = "-------"
        '
        'lblFirmwareVer
        '
        Me.lblFirmwareVer.AutoSize = True
        Me.lblFirmwareVer.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirmwareVer.ForeColor = System.Drawing.Color.Black
        Me.lblFirmwareVer.Location = New System.Drawing.Point(129, 49)
        Me.lblFirmwareVer.Name = "lblFirmwareVer"
        Me.lblFirmwareVer.Size = New System.Drawing.Size(30, 16)
        Me.lblFirmwareVer.TabIndex = 90
        Me.lblFirmwareVer.Text = "0.00"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(257, 166)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(66, 25)
        Me.btnCancel.TabIndex = 91
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnAdvanced
        '
        Me.btnAdvanced.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdvanced.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.btnAdvanced, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.btnAdvanced.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvanced.ForeColor = System.Drawing.Color.Black
        Me.btnAdvanced.Location = New System.Drawing.Point(12, 166)
        Me.btnAdvanced.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnAdvanced.Name = "btnAdvanced"
        Me.btnAdvanced.Size = New System.Drawing.Size(81, 25)
        Me.btnAdvanced.TabIndex = 103
        Me.btnAdvanced.Text = "Advanced..."
        Me.btnAdvanced.UseVisualStyleBackColor = False
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.ForeColor = System.Drawing.Color.Black
        Me.lblLocation.Location = New System.Drawing.Point(54, 106)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(44, 16)
        Me.lblLocation.TabIndex = 92
        Me.lblLocation.Text = "Jobsite"
        '
        'cboxJobsite
        '
        Me.cboxJobsite.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cboxJobsite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxJobsite.ForeColor = System.Drawing.Color.Black
        Me.cboxJobsite.FormattingEnabled = True
        Me.cboxJobsite.Location = New System.Drawing.Point(132, 104)
        Me.cboxJobsite.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cboxJobsite.Name = "cboxJobsite"
        Me.cboxJobsite.Size = New System.Drawing.Size(172, 21)
        Me.cboxJobsite.TabIndex = 91
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerColorTint = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(199, Byte), Integer)))
        '
        'DiaSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(344, 206)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.cboxJobsite)
        Me.Controls.Add(Me.btnAdvanced)
        Me.Controls.Add(Me.lblFirmwareVer)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblSN)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblSNTitle)
        Me.Controls.Add(Me.lblVerTitle)
        Me.Controls.Add(Me.lblClockName)
        Me.Controls.Add(Me.txtClockName)
        Me.DoubleBuffered = True
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tap Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtClockName As System.Windows.Forms.TextBox
    Friend WithEvents lblClockName As System.Windows.Forms.Label
    Friend WithEvents lblSNTitle As System.Windows.Forms.Label
    Friend WithEvents lblVerTitle As System.Windows.Forms.Label
    Friend WithEvents lblSN As System.Windows.Forms.Label
    Friend WithEvents lblFirmwareVer As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdvanced As System.Windows.Forms.Button
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents cboxJobsite As System.Windows.Forms.ComboBox
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents StyleManagerAmbient1 As DevComponents.DotNetBar.StyleManagerAmbient
End Class
