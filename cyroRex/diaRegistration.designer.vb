<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaRegistration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaRegistration))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblValid = New System.Windows.Forms.Label()
        Me.lblInValid = New System.Windows.Forms.Label()
        Me.txtSN4 = New System.Windows.Forms.TextBox()
        Me.txtSN1 = New System.Windows.Forms.TextBox()
        Me.txtSN2 = New System.Windows.Forms.TextBox()
        Me.txtSN3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.StyleManagerAmbient1 = New DevComponents.DotNetBar.StyleManagerAmbient(Me.components)
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Location = New System.Drawing.Point(348, 144)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(62, 27)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(280, 144)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(62, 27)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblValid
        '
        Me.lblValid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblValid.Font = New System.Drawing.Font("Wingdings 2", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblValid.ForeColor = System.Drawing.Color.Black
        Me.lblValid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblValid.Location = New System.Drawing.Point(380, 81)
        Me.lblValid.Name = "lblValid"
        Me.lblValid.Size = New System.Drawing.Size(30, 31)
        Me.lblValid.TabIndex = 37
        Me.lblValid.Text = "P"
        Me.lblValid.Visible = False
        '
        'lblInValid
        '
        Me.lblInValid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblInValid.Font = New System.Drawing.Font("Wingdings 2", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblInValid.ForeColor = System.Drawing.Color.Black
        Me.lblInValid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInValid.Location = New System.Drawing.Point(380, 80)
        Me.lblInValid.Name = "lblInValid"
        Me.lblInValid.Size = New System.Drawing.Size(30, 31)
        Me.lblInValid.TabIndex = 36
        Me.lblInValid.Text = "O"
        Me.lblInValid.Visible = False
        '
        'txtSN4
        '
        Me.txtSN4.BackColor = System.Drawing.Color.White
        Me.txtSN4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSN4.ForeColor = System.Drawing.Color.Black
        Me.txtSN4.Location = New System.Drawing.Point(304, 81)
        Me.txtSN4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSN4.Name = "txtSN4"
        Me.txtSN4.Size = New System.Drawing.Size(70, 25)
        Me.txtSN4.TabIndex = 38
        Me.txtSN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSN1
        '
        Me.txtSN1.BackColor = System.Drawing.Color.White
        Me.txtSN1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSN1.ForeColor = System.Drawing.Color.Black
        Me.txtSN1.Location = New System.Drawing.Point(59, 80)
        Me.txtSN1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSN1.Name = "txtSN1"
        Me.txtSN1.Size = New System.Drawing.Size(65, 25)
        Me.txtSN1.TabIndex = 39
        Me.txtSN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSN2
        '
        Me.txtSN2.BackColor = System.Drawing.Color.White
        Me.txtSN2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSN2.ForeColor = System.Drawing.Color.Black
        Me.txtSN2.Location = New System.Drawing.Point(144, 80)
        Me.txtSN2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSN2.Name = "txtSN2"
        Me.txtSN2.Size = New System.Drawing.Size(61, 25)
        Me.txtSN2.TabIndex = 40
        Me.txtSN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSN3
        '
        Me.txtSN3.BackColor = System.Drawing.Color.White
        Me.txtSN3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSN3.ForeColor = System.Drawing.Color.Black
        Me.txtSN3.Location = New System.Drawing.Point(222, 80)
        Me.txtSN3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSN3.Name = "txtSN3"
        Me.txtSN3.Size = New System.Drawing.Size(65, 25)
        Me.txtSN3.TabIndex = 41
        Me.txtSN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(14, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(421, 30)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Enter the license number that came with your ZalvaRex software."
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerColorTint = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(199, Byte), Integer)))
        '
        'diaRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(447, 193)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSN3)
        Me.Controls.Add(Me.txtSN2)
        Me.Controls.Add(Me.txtSN1)
        Me.Controls.Add(Me.txtSN4)
        Me.Controls.Add(Me.lblInValid)
        Me.Controls.Add(Me.lblValid)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diaRegistration"
        Me.Text = "Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblValid As System.Windows.Forms.Label
    Friend WithEvents lblInValid As System.Windows.Forms.Label
    Friend WithEvents txtSN4 As System.Windows.Forms.TextBox
    Friend WithEvents txtSN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSN2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSN3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents StyleManagerAmbient1 As DevComponents.DotNetBar.StyleManagerAmbient
End Class
