<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sn_animation_216x288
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sn_animation_216x288))
        Me.tmr_216x288 = New System.Windows.Forms.Timer(Me.components)
        Me.tssl_216x288 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ss_animation_216x288 = New System.Windows.Forms.StatusStrip()
        Me.ss_animation_216x288.SuspendLayout()
        Me.SuspendLayout()
        '
        'tssl_216x288
        '
        Me.tssl_216x288.Name = "tssl_216x288"
        Me.tssl_216x288.Size = New System.Drawing.Size(60, 17)
        Me.tssl_216x288.Text = "Description"
        '
        'ss_animation_216x288
        '
        Me.ss_animation_216x288.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ss_animation_216x288.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssl_216x288})
        Me.ss_animation_216x288.Location = New System.Drawing.Point(0, 288)
        Me.ss_animation_216x288.Name = "ss_animation_216x288"
        Me.ss_animation_216x288.Size = New System.Drawing.Size(216, 22)
        Me.ss_animation_216x288.TabIndex = 4
        Me.ss_animation_216x288.Text = "StatusStrip1"
        '
        'sn_animation_216x288
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(216, 310)
        Me.Controls.Add(Me.ss_animation_216x288)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(224, 344)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(224, 344)
        Me.Name = "sn_animation_216x288"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Animation"
        Me.TopMost = True
        Me.ss_animation_216x288.ResumeLayout(False)
        Me.ss_animation_216x288.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tmr_216x288 As System.Windows.Forms.Timer
    Friend WithEvents tssl_216x288 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ss_animation_216x288 As System.Windows.Forms.StatusStrip
End Class
