<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reg
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tbx_key As System.Windows.Forms.TextBox
    Friend WithEvents Btn_reg As System.Windows.Forms.Button
    Friend WithEvents Btn_close As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tbx_key = New System.Windows.Forms.TextBox()
        Me.Btn_reg = New System.Windows.Forms.Button()
        Me.Btn_close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "注册码:"
        '
        'Tbx_key
        '
        Me.Tbx_key.Location = New System.Drawing.Point(66, 12)
        Me.Tbx_key.Name = "Tbx_key"
        Me.Tbx_key.Size = New System.Drawing.Size(210, 21)
        Me.Tbx_key.TabIndex = 0
        '
        'Btn_reg
        '
        Me.Btn_reg.Location = New System.Drawing.Point(120, 45)
        Me.Btn_reg.Name = "Btn_reg"
        Me.Btn_reg.Size = New System.Drawing.Size(75, 25)
        Me.Btn_reg.TabIndex = 1
        Me.Btn_reg.Text = "注册"
        '
        'Btn_close
        '
        Me.Btn_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_close.Location = New System.Drawing.Point(201, 45)
        Me.Btn_close.Name = "Btn_close"
        Me.Btn_close.Size = New System.Drawing.Size(75, 25)
        Me.Btn_close.TabIndex = 2
        Me.Btn_close.Text = "关闭"
        '
        'reg
        '
        Me.AcceptButton = Me.Btn_reg
        Me.CancelButton = Me.Btn_close
        Me.ClientSize = New System.Drawing.Size(288, 82)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Tbx_key)
        Me.Controls.Add(Me.Btn_reg)
        Me.Controls.Add(Me.Btn_close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "reg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "程序注册"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
