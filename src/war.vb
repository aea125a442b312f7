''' <summary>
''' Checks a number against the bet lists on the default Fm1 instance, so those lists must already
''' be filled. Input must match Like "###", exactly three digit characters. A direct hit is an exact
''' entry in Fm1.Tbx_zixian split on spaces. A group hit is F_zuxian_num's result found in
''' Fm1.Tbx_zuxian.
''' </summary>
Public Class war

    '-----模拟本期开奖：输入的号码是否在投注结果的直选与组选号码中
    Private Sub Btn_award_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_award.Click
        If Not Tbx_award.Text Like "###" Then
            MsgBox("请输入三位数字的开奖号码!", MsgBoxStyle.Information, "数据确认...")
            Tbx_award.Focus() : Exit Sub
        End If
        Lb_zix.Text = "直选: " & IIf(Array.IndexOf(Fm1.Tbx_zixian.Text.Split(" "c), Tbx_award.Text) >= 0, "中奖!", "未中")
        Lb_zux.Text = "组选: " & IIf(Array.IndexOf(Fm1.Tbx_zuxian.Text.Split(" "c), Fm1.F_zuxian_num(Tbx_award.Text)) >= 0, "中奖!", "未中")
    End Sub
End Class
