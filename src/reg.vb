''' <summary>
''' Rejects any key: the click only echoes the typed text in an error box, then selects all of it
''' and refocuses so retyping replaces it.
''' </summary>
Public Class reg

    '-----本程序不发放注册码：任何注册码都不被接受，程序保持未注册
    Private Sub Btn_reg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_reg.Click
        MsgBox("注册码【" & Tbx_key.Text & "】无效，注册失败!", MsgBoxStyle.Critical, "程序注册...")
        Tbx_key.SelectAll() : Tbx_key.Focus()
    End Sub
End Class
