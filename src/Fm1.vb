Option Strict Off
Option Explicit On

Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    '-----读入数据库中各期的数据，窗口回到待选期号的初始状态
    Private Sub Fm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every row of the tb table into the dataset before S_cln_all runs, so that call
        ' sees the freshly read data.
        Me.TbTableAdapter1.Fill(Me.K3dDataSet1.tb)
        S_cln_all()
    End Sub

    '-----打开保存过的投注结果文件
    Sub S_fils_open(ByVal n As Integer)
        ' A cancelled dialog returns silently, with no message.
        If OpenF1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The name is checked again so a missing file gets a message rather than being passed to
        ' xdg-open.
        If My.Computer.FileSystem.FileExists(OpenF1.FileName) Then
            S_xdgopen(OpenF1.FileName)
        Else
            MsgBox("文件【" & OpenF1.FileName & "】不存在!" & vbCrLf & "请重新选择投注结果文件.", MsgBoxStyle.Information, "打开投注...")
        End If
    End Sub

    '-----打开随程序安装的帮助文档
    Sub s_help()
        ' The path is resolved from the application base directory, so it does not depend on the
        ' working directory.
        Dim hx As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "help.htm")
        If My.Computer.FileSystem.FileExists(hx) Then
            S_xdgopen(hx)
        Else
            MsgBox("帮助文件不存在!" + vbCrLf + "请重新安装程序后再试！", MsgBoxStyle.Information, "抱歉...")
        End If
    End Sub

    '-----交给桌面的打开程序打开网页或文件：Mono 的 Process.Start 不会把文件与网址交给 xdg-open
    Sub S_xdgopen(ByVal target As String)
        ' Wrapping the target in double quotes keeps a path containing spaces as a single
        ' argument.
        Process.Start("xdg-open", """" & target & """")
    End Sub
End Class
