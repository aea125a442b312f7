<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class war
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tbx_award As System.Windows.Forms.TextBox
    Friend WithEvents Btn_award As System.Windows.Forms.Button
    Friend WithEvents Lb_zix As System.Windows.Forms.Label
    Friend WithEvents Lb_zux As System.Windows.Forms.Label
    Friend WithEvents Btn_close As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tbx_award = New System.Windows.Forms.TextBox()
        Me.Btn_award = New System.Windows.Forms.Button()
        Me.Lb_zix = New System.Windows.Forms.Label()
        Me.Lb_zux = New System.Windows.Forms.Label()
        Me.Btn_close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "本期开奖号码(三位数字):"
        '
        'Tbx_award
        '
        Me.Tbx_award.Location = New System.Drawing.Point(168, 12)
        Me.Tbx_award.MaxLength = 3
        Me.Tbx_award.Name = "Tbx_award"
        Me.Tbx_award.Size = New System.Drawing.Size(50, 21)
        Me.Tbx_award.TabIndex = 0
        '
        'Btn_award
        '
        Me.Btn_award.Location = New System.Drawing.Point(228, 10)
        Me.Btn_award.Name = "Btn_award"
        Me.Btn_award.Size = New System.Drawing.Size(65, 25)
        Me.Btn_award.TabIndex = 1
        Me.Btn_award.Text = "开奖"
        '
        'Lb_zix
        '
        Me.Lb_zix.AutoSize = True
        Me.Lb_zix.Location = New System.Drawing.Point(12, 48)
        Me.Lb_zix.Name = "Lb_zix"
        Me.Lb_zix.Text = "直选:"
        '
        'Lb_zux
        '
        Me.Lb_zux.AutoSize = True
        Me.Lb_zux.Location = New System.Drawing.Point(12, 72)
        Me.Lb_zux.Name = "Lb_zux"
        Me.Lb_zux.Text = "组选:"
        '
        'Btn_close
        '
        Me.Btn_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_close.Location = New System.Drawing.Point(228, 66)
        Me.Btn_close.Name = "Btn_close"
        Me.Btn_close.Size = New System.Drawing.Size(65, 25)
        Me.Btn_close.TabIndex = 2
        Me.Btn_close.Text = "关闭"
        '
        'war
        '
        Me.AcceptButton = Me.Btn_award
        Me.CancelButton = Me.Btn_close
        Me.ClientSize = New System.Drawing.Size(305, 103)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Tbx_award)
        Me.Controls.Add(Me.Btn_award)
        Me.Controls.Add(Me.Lb_zix)
        Me.Controls.Add(Me.Lb_zux)
        Me.Controls.Add(Me.Btn_close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "war"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "模拟开奖"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
