<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaAbout))
        Me.gbPath = New System.Windows.Forms.GroupBox()
        Me.lblDataPathValue = New System.Windows.Forms.Label()
        Me.lblAppPathValue = New System.Windows.Forms.Label()
        Me.lblDataPath = New System.Windows.Forms.Label()
        Me.lblAppPath = New System.Windows.Forms.Label()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.lblBDoor = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.StyleManagerAmbient1 = New DevComponents.DotNetBar.StyleManagerAmbient(Me.components)
        Me.gbPath.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbPath
        '
        Me.gbPath.BackColor = System.Drawing.Color.Transparent
        Me.gbPath.Controls.Add(Me.lblDataPathValue)
        Me.gbPath.Controls.Add(Me.lblAppPathValue)
        Me.gbPath.Controls.Add(Me.lblDataPath)
        Me.gbPath.Controls.Add(Me.lblAppPath)
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me.gbPath, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.gbPath.ForeColor = System.Drawing.Color.Black
        Me.gbPath.Location = New System.Drawing.Point(12, 64)
        Me.gbPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gbPath.Name = "gbPath"
        Me.gbPath.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gbPath.Size = New System.Drawing.Size(458, 73)
        Me.gbPath.TabIndex = 28
        Me.gbPath.TabStop = False
        '
        'lblDataPathValue
        '
        Me.lblDataPathValue.BackColor = System.Drawing.Color.Transparent
        Me.lblDataPathValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPathValue.ForeColor = System.Drawing.Color.Black
        Me.lblDataPathValue.Location = New System.Drawing.Point(135, 43)
        Me.lblDataPathValue.Name = "lblDataPathValue"
        Me.lblDataPathValue.Size = New System.Drawing.Size(312, 21)
        Me.lblDataPathValue.TabIndex = 13
        Me.lblDataPathValue.Text = "Data path"
        '
        'lblAppPathValue
        '
        Me.lblAppPathValue.BackColor = System.Drawing.Color.Transparent
        Me.lblAppPathValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppPathValue.ForeColor = System.Drawing.Color.Black
        Me.lblAppPathValue.Location = New System.Drawing.Point(135, 17)
        Me.lblAppPathValue.Name = "lblAppPathValue"
        Me.lblAppPathValue.Size = New System.Drawing.Size(312, 16)
        Me.lblAppPathValue.TabIndex = 12
        Me.lblAppPathValue.Text = "Application Path"
        '
        'lblDataPath
        '
        Me.lblDataPath.BackColor = System.Drawing.Color.Transparent
        Me.lblDataPath.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPath.ForeColor = System.Drawing.Color.Black
        Me.lblDataPath.Location = New System.Drawing.Point(14, 38)
        Me.lblDataPath.Name = "lblDataPath"
        Me.lblDataPath.Size = New System.Drawing.Size(117, 21)
        Me.lblDataPath.TabIndex = 11
        Me.lblDataPath.Text = "Settings Path:"
        Me.lblDataPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAppPath
        '
        Me.lblAppPath.AutoSize = True
        Me.lblAppPath.BackColor = System.Drawing.Color.Transparent
        Me.lblAppPath.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppPath.ForeColor = System.Drawing.Color.Black
        Me.lblAppPath.Location = New System.Drawing.Point(14, 17)
        Me.lblAppPath.Name = "lblAppPath"
        Me.lblAppPath.Size = New System.Drawing.Size(117, 13)
        Me.lblAppPath.TabIndex = 10
        Me.lblAppPath.Text = "Application Path:"
        Me.lblAppPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWarning
        '
        Me.lblWarning.BackColor = System.Drawing.Color.Transparent
        Me.lblWarning.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.Black
        Me.lblWarning.Location = New System.Drawing.Point(12, 181)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(458, 64)
        Me.lblWarning.TabIndex = 27
        Me.lblWarning.Text = resources.GetString("lblWarning.Text")
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBDoor
        '
        Me.lblBDoor.BackColor = System.Drawing.Color.Transparent
        Me.lblBDoor.ForeColor = System.Drawing.Color.Black
        Me.lblBDoor.Location = New System.Drawing.Point(55, 8)
        Me.lblBDoor.Name = "lblBDoor"
        Me.lblBDoor.Size = New System.Drawing.Size(12, 14)
        Me.lblBDoor.TabIndex = 25
        '
        'lblCopyright
        '
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.Color.Black
        Me.lblCopyright.Location = New System.Drawing.Point(38, 147)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(409, 34)
        Me.lblCopyright.TabIndex = 24
        Me.lblCopyright.Text = "Copyright"
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProductName
        '
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductName.ForeColor = System.Drawing.Color.Black
        Me.lblProductName.Location = New System.Drawing.Point(169, 9)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(147, 24)
        Me.lblProductName.TabIndex = 22
        Me.lblProductName.Text = "Product Name"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(106, 45)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(273, 17)
        Me.lblVersion.TabIndex = 21
        Me.lblVersion.Text = "Version"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Location = New System.Drawing.Point(211, 259)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(60, 23)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerColorTint = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(199, Byte), Integer)))
        '
        'DiaAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(484, 293)
        Me.Controls.Add(Me.gbPath)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.lblBDoor)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.btnOK)
        Me.DoubleBuffered = True
        Me.StyleManagerAmbient1.SetEnableAmbientSettings(Me, DevComponents.DotNetBar.eAmbientSettings.None)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaAbout"
        Me.Text = "About"
        Me.gbPath.ResumeLayout(False)
        Me.gbPath.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbPath As System.Windows.Forms.GroupBox
    Friend WithEvents lblDataPathValue As System.Windows.Forms.Label
    Friend WithEvents lblAppPathValue As System.Windows.Forms.Label
    Friend WithEvents lblDataPath As System.Windows.Forms.Label
    Friend WithEvents lblAppPath As System.Windows.Forms.Label
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents lblBDoor As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StyleManagerAmbient1 As DevComponents.DotNetBar.StyleManagerAmbient
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
End Class
