<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lb_name As System.Windows.Forms.Label
    Friend WithEvents Btn_close As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lb_name = New System.Windows.Forms.Label()
        Me.Btn_close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Lb_name
        '
        Me.Lb_name.Location = New System.Drawing.Point(12, 15)
        Me.Lb_name.Name = "Lb_name"
        Me.Lb_name.Size = New System.Drawing.Size(240, 40)
        Me.Lb_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_close
        '
        Me.Btn_close.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Btn_close.Location = New System.Drawing.Point(95, 62)
        Me.Btn_close.Name = "Btn_close"
        Me.Btn_close.Size = New System.Drawing.Size(75, 25)
        Me.Btn_close.TabIndex = 0
        Me.Btn_close.Text = "关闭"
        '
        'about
        '
        Me.AcceptButton = Me.Btn_close
        Me.ClientSize = New System.Drawing.Size(264, 99)
        Me.Controls.Add(Me.Lb_name)
        Me.Controls.Add(Me.Btn_close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "about"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "关于"
        Me.ResumeLayout(False)
    End Sub
End Class
