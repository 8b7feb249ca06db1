<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sn_registration
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sn_registration))
        Me.txt_email = New System.Windows.Forms.TextBox()
        Me.lbl_email = New System.Windows.Forms.Label()
        Me.lbl_register = New System.Windows.Forms.Label()
        Me.btn_register = New System.Windows.Forms.Button()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.lbl_code = New System.Windows.Forms.Label()
        Me.lbl_description = New System.Windows.Forms.Label()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.lbl_trail = New System.Windows.Forms.Label()
        Me.pnl_registration = New System.Windows.Forms.Panel()
        Me.btn_code = New System.Windows.Forms.Button()
        Me.txt_code = New System.Windows.Forms.TextBox()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_registration.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_email
        '
        Me.txt_email.Location = New System.Drawing.Point(181, 32)
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New System.Drawing.Size(212, 21)
        Me.txt_email.TabIndex = 1
        '
        'lbl_email
        '
        Me.lbl_email.AutoSize = True
        Me.lbl_email.Location = New System.Drawing.Point(140, 35)
        Me.lbl_email.Name = "lbl_email"
        Me.lbl_email.Size = New System.Drawing.Size(22, 13)
        Me.lbl_email.TabIndex = 5
        Me.lbl_email.Text = "ID:"
        '
        'lbl_register
        '
        Me.lbl_register.AutoSize = True
        Me.lbl_register.Location = New System.Drawing.Point(140, 10)
        Me.lbl_register.Name = "lbl_register"
        Me.lbl_register.Size = New System.Drawing.Size(234, 13)
        Me.lbl_register.TabIndex = 4
        Me.lbl_register.Text = "Your product registration details are as follows:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btn_register
        '
        Me.btn_register.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_register.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_register.Location = New System.Drawing.Point(230, 237)
        Me.btn_register.Name = "btn_register"
        Me.btn_register.Size = New System.Drawing.Size(75, 23)
        Me.btn_register.TabIndex = 4
        Me.btn_register.Text = "Register"
        '
        'btn_ok
        '
        Me.btn_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_ok.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_ok.Location = New System.Drawing.Point(318, 237)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 5
        Me.btn_ok.Text = "OK"
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackColor = System.Drawing.Color.Black
        Me.LogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(10, 10)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(124, 252)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 1
        Me.LogoPictureBox.TabStop = False
        '
        'lbl_code
        '
        Me.lbl_code.AutoSize = True
        Me.lbl_code.Location = New System.Drawing.Point(140, 61)
        Me.lbl_code.Name = "lbl_code"
        Me.lbl_code.Size = New System.Drawing.Size(36, 13)
        Me.lbl_code.TabIndex = 7
        Me.lbl_code.Text = "Code:"
        '
        'lbl_description
        '
        Me.lbl_description.AutoSize = True
        Me.lbl_description.Location = New System.Drawing.Point(140, 186)
        Me.lbl_description.Name = "lbl_description"
        Me.lbl_description.Size = New System.Drawing.Size(268, 39)
        Me.lbl_description.TabIndex = 10
        Me.lbl_description.Text = "Buy now for $4.95 and gain access to one of the best " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sources of Stretch && Nutrition information yo" & _
            "u can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "find.  It couldn't be easier!"
        '
        'btn_exit
        '
        Me.btn_exit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_exit.Location = New System.Drawing.Point(318, 237)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(75, 23)
        Me.btn_exit.TabIndex = 9
        Me.btn_exit.Text = "Exit"
        '
        'lbl_trail
        '
        Me.lbl_trail.AutoSize = True
        Me.lbl_trail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_trail.Location = New System.Drawing.Point(178, 151)
        Me.lbl_trail.Name = "lbl_trail"
        Me.lbl_trail.Size = New System.Drawing.Size(89, 13)
        Me.lbl_trail.TabIndex = 8
        Me.lbl_trail.Text = "Trail message."
        Me.lbl_trail.Visible = False
        '
        'pnl_registration
        '
        Me.pnl_registration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_registration.Controls.Add(Me.lbl_description)
        Me.pnl_registration.Controls.Add(Me.btn_exit)
        Me.pnl_registration.Controls.Add(Me.lbl_trail)
        Me.pnl_registration.Controls.Add(Me.btn_code)
        Me.pnl_registration.Controls.Add(Me.txt_code)
        Me.pnl_registration.Controls.Add(Me.lbl_code)
        Me.pnl_registration.Controls.Add(Me.txt_email)
        Me.pnl_registration.Controls.Add(Me.lbl_email)
        Me.pnl_registration.Controls.Add(Me.lbl_register)
        Me.pnl_registration.Controls.Add(Me.btn_register)
        Me.pnl_registration.Controls.Add(Me.btn_ok)
        Me.pnl_registration.Controls.Add(Me.LogoPictureBox)
        Me.pnl_registration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_registration.Location = New System.Drawing.Point(0, 0)
        Me.pnl_registration.Name = "pnl_registration"
        Me.pnl_registration.Size = New System.Drawing.Size(412, 272)
        Me.pnl_registration.TabIndex = 1
        '
        'btn_code
        '
        Me.btn_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_code.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_code.Location = New System.Drawing.Point(143, 237)
        Me.btn_code.Name = "btn_code"
        Me.btn_code.Size = New System.Drawing.Size(75, 23)
        Me.btn_code.TabIndex = 3
        Me.btn_code.Text = "Buy Code"
        '
        'txt_code
        '
        Me.txt_code.Location = New System.Drawing.Point(181, 58)
        Me.txt_code.Multiline = True
        Me.txt_code.Name = "txt_code"
        Me.txt_code.Size = New System.Drawing.Size(212, 80)
        Me.txt_code.TabIndex = 2
        '
        'sn_registration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(412, 272)
        Me.Controls.Add(Me.pnl_registration)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(420, 306)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(420, 306)
        Me.Name = "sn_registration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registration Information"
        Me.TopMost = True
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_registration.ResumeLayout(False)
        Me.pnl_registration.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt_email As System.Windows.Forms.TextBox
    Friend WithEvents lbl_email As System.Windows.Forms.Label
    Friend WithEvents lbl_register As System.Windows.Forms.Label
    Friend WithEvents btn_register As System.Windows.Forms.Button
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_code As System.Windows.Forms.Label
    Friend WithEvents lbl_description As System.Windows.Forms.Label
    Friend WithEvents btn_exit As System.Windows.Forms.Button
    Friend WithEvents lbl_trail As System.Windows.Forms.Label
    Friend WithEvents pnl_registration As System.Windows.Forms.Panel
    Friend WithEvents btn_code As System.Windows.Forms.Button
    Friend WithEvents txt_code As System.Windows.Forms.TextBox
End Class
