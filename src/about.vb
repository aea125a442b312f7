''' <summary>
''' Copies Fm1's text into the name label each time this form loads.
''' </summary>
Public Class about

    '-----程序名称与版本即主窗口的标题
    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Lb_name.Text = Fm1.Text
    End Sub
End Class
