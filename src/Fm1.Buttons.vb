Option Strict Off
Option Explicit On

Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

#Region "__选期号与录入开奖号码"
    ''' <summary>
    ''' Choosing a period names its three predecessors, opens the nine draw boxes and fills the
    ''' draws stored in k3d.mdb, the data window's too. The last item, "期号呢?", is no period.
    ''' </summary>
    Private Sub cbx_qnum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbx_qnum.SelectedIndexChanged
        ' The last item is the placeholder, so choosing it resets the whole form, locks both
        ' filter groups and stops before any label or data is touched.
        If cbx_qnum.SelectedIndex = cbx_qnum.Items.Count - 1 Then
            S_cln_all()
            Gbox3.Enabled = False : Gbox4.Enabled = False
            MsgBox("请先选择一个期号!", MsgBoxStyle.Information, "操作提醒...") : Exit Sub
        End If
        S_dis_input()
        ' Val turns the period text into a number, so the three earlier periods come from plain
        ' subtraction: period 1205 gives 1202, 1203 and 1204 for a, b and c.
        Lb_qsn1.Text = "a.第" & (Val(cbx_qnum.Text) - 3) & "期:"
        Lb_qsn2.Text = "b.第" & (Val(cbx_qnum.Text) - 2) & "期:"
        Lb_qsn3.Text = "c.第" & (Val(cbx_qnum.Text) - 1) & "期:"
        ' The tb table is reloaded before S_get_Awardnum runs, so the draws it reads match the
        ' database as it is now.
        TbTableAdapter1.Fill(K3dDataSet1.tb)
        S_get_Awardnum()
    End Sub
    '-----清除录入与结果，九个开奖号码框重新可录入
    Sub S_dis_input()
        ' S_cln_all leaves all twelve boxes empty and locked grey. Mode 3 below then reopens only
        ' T1 to T9, so the trial boxes stay locked until chk_sj is ticked.
        S_cln_all()
        Gbox3.Enabled = False : Gbox4.Enabled = False
        ' If chk_sj was ticked, unticking it fires chk_sj_CheckedChanged, which runs mode 5 and
        ' clears and locks Tbx10 to Tbx12 again.
        chk_sj.Checked = False
        S_dis_Tbxinput(3)
        chk_sj.Enabled = True : Btn_data_ok.Enabled = True : Btn_data_re.Enabled = True
        T1.Select()
    End Sub
    '-----试机号：勾选时可录入 Tbx10-Tbx12
    Private Sub chk_sj_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_sj.CheckedChanged
        ' Both modes clear the three trial boxes, so switching the tick always throws away a trial
        ' number that was already typed.
        If chk_sj.Checked Then S_dis_Tbxinput(4) Else S_dis_Tbxinput(5)
    End Sub
    Private Sub Btn_data_re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_data_re.Click
        S_dis_input()
    End Sub
    Private Sub Btn_data_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_data_ok.Click
        ' F_chk_input tests the same boxes that F_inputbox returns, so the trial boxes are checked
        ' only while chk_sj is ticked.
        Dim bad As TextBox = F_chk_input()
        If bad IsNot Nothing Then
            MsgBox("每个号码框都要录入1位数字(0-9)!", MsgBoxStyle.Information, "数据确认...")
            bad.Focus() : Exit Sub
        End If
        Dim tb() As TextBox = F_inputbox()
        ' Box k is shown in the picture named pbx(k+1) inside Gbox1. Nine boxes fill pbx1 to pbx9,
        ' and a trial number also fills pbx10 to pbx12.
        For k As Integer = 0 To tb.Length - 1
            tb(k).Enabled = False
            With CType(Gbox1.Controls("pbx" & (k + 1)), PictureBox)
                .Image = F_dis(Val(tb(k).Text)) : .Visible = True
            End With
        Next
        ' chk_sj is locked here so the set of boxes cannot change between confirming and
        ' Btn_kill_Click, which reads chk_sj again.
        chk_sj.Enabled = False : Btn_data_ok.Enabled = False : Btn_kill.Enabled = True
    End Sub
    '-----第一个不是1位数字的号码框；都正确时为 Nothing
    Function F_chk_input() As TextBox
        For Each t As TextBox In F_inputbox()
            ' Like "#" matches exactly one digit character, so empty text, two characters or a
            ' letter all fail.
            If Not t.Text Like "#" Then Return t
        Next
        Return Nothing
    End Function
    '-----T1-T9，勾选试机号时再加 Tbx10-Tbx12
    Private Function F_inputbox() As TextBox()
        If chk_sj.Checked Then Return New TextBox() {T1, T2, T3, T4, T5, T6, T7, T8, T9, Tbx10, Tbx11, Tbx12}
        Return New TextBox() {T1, T2, T3, T4, T5, T6, T7, T8, T9}
    End Function
    Function F_dis(ByVal n As Integer) As Image
        ' The resource name is "dis" followed by the digit, for example dis7 for 7.
        Return CType(My.Resources.ResourceManager.GetObject("dis" & n), Image)
    End Function
#End Region

#Region "__一键算号"
    ''' <summary>
    ''' Works out every prediction of Gbox2 from the last draw (T7-T9), the two before it, and
    ''' the trial number when one is given. Unregistered, only items 10 and 11 are shown.
    ''' </summary>
    Private Sub Btn_kill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_kill.Click
        ' c1 to c3 always come from the last draw. Items 3 to 10 use them, while items 1, 2 and 11
        ' use base, which may be the trial number.
        Dim c1 As Integer = Val(T7.Text), c2 As Integer = Val(T8.Text), c3 As Integer = Val(T9.Text)
        '-----基准号：有试机号用试机号，否则用上期开奖号
        Dim base() As TextBox = IIf(chk_sj.Checked, New TextBox() {Tbx10, Tbx11, Tbx12}, New TextBox() {T7, T8, T9})
        ' Worked example: base digits 4, 8 and 9 sum to 21, so hewei is 1. The 胆码 are then 1, 4
        ' and 8, and the 杀一码 is 6.
        Dim hewei As Integer = (Val(base(0).Text) + Val(base(1).Text) + Val(base(2).Text)) Mod 10
        '1.胆码：基准号和尾及其+3、+7   2.杀一码：基准号和尾+5
        lb_dan1.Text = hewei : lb_dan2.Text = (hewei + 3) Mod 10 : lb_dan3.Text = (hewei + 7) Mod 10
        lb_k1ma.Text = (hewei + 5) Mod 10
        '3-7.杀上期的跨度、和尾、百十合、百个合、十个差
        Lb_kuadu.Text = F_cal_kuadu(c1, c2, c3)
        Lb_hewei.Text = (c1 + c2 + c3) Mod 10
        Lb_khe_bs.Text = (c1 + c2) Mod 10
        Lb_khe_bg.Text = (c1 + c3) Mod 10
        ' No Mod is needed because the absolute difference of two digits is already in the range 0
        ' to 9.
        Lb_kcha.Text = Math.Abs(c2 - c3)
        '8.通杀组选：a 期百十、b 期十个、c 期百个    9.位杀组选：上期百十、十个、百个
        lb_zuxiana1.Text = T1.Text : lb_zuxiana2.Text = T2.Text
        lb_zuxianb1.Text = T5.Text : lb_zuxianb2.Text = T6.Text
        lb_zuxianc1.Text = T7.Text : lb_zuxianc2.Text = T9.Text
        Lb_dw_bs1.Text = T7.Text : Lb_dw_bs2.Text = T8.Text
        Lb_dw_sg1.Text = T8.Text : Lb_dw_sg2.Text = T9.Text
        Lb_dw_bg1.Text = T7.Text : Lb_dw_bg2.Text = T9.Text
        '10.三位不同出：各位取上期该位号码起连续4个号码
        Dim w()() As Label = {New Label() {lb_3wb1, lb_3wb2, lb_3wb3, Lb_3wb4}, New Label() {Lb_3ws1, Lb_3ws2, Lb_3ws3, Lb_3ws4}, _
                              New Label() {Lb_3wg1, Lb_3wg2, lb_3wg3, Lb_3wg4}}
        Dim c() As Integer = {c1, c2, c3}
        For p As Integer = 0 To 2
            For k As Integer = 0 To 3
                ' Each position takes its own digit and the next three, wrapping past 9: a
                ' hundreds digit of 8 gives 8, 9, 0 and 1.
                w(p)(k).Text = (c(p) + k) Mod 10
            Next
        Next
        '11.定位杀号：基准号的百、十、个位
        lb_kbai.Text = base(0).Text : Lb_kshi.Text = base(1).Text : Lb_kge.Text = base(2).Text

        '-----按图片控件 Pbxk1-Pbxk36 的次序显示
        Dim lb() As Label = {lb_dan1, lb_dan2, lb_dan3, lb_k1ma, Lb_khe_bs, Lb_kuadu, Lb_khe_bg, Lb_hewei, Lb_kcha, _
                             lb_zuxiana1, lb_zuxiana2, lb_zuxianb1, lb_zuxianb2, lb_zuxianc1, lb_zuxianc2, _
                             Lb_dw_bs1, Lb_dw_bs2, Lb_dw_sg1, Lb_dw_sg2, Lb_dw_bg1, Lb_dw_bg2}
        ' The array ends with 21 + 12 + 3 = 36 labels, and label k-1 feeds picture Pbxk k.
        lb = lb.Concat(w(0)).Concat(w(1)).Concat(w(2)).Concat(New Label() {lb_kbai, Lb_kshi, Lb_kge}).ToArray()
        S_cln_pbox()
        ' While Tool_key is visible, only pictures 22 to 36 are filled. These are items 10 and 11,
        ' and the rest stay blank after S_cln_pbox.
        For k As Integer = IIf(Tool_key.Visible, 22, 1) To 36
            With CType(Gbox2.Controls("Pbxk" & k), PictureBox)
                .Image = F_dis(Val(lb(k - 1).Text)) : .Visible = True
            End With
        Next
        If Tool_key.Visible Then
            ' S_save_record reads this marker after btn_getnum turns it into "unixlalined" or
            ' "ixlalined". S_cln_result turns it back by replacing "ixlalined" with "killnumed".
            S_dis_lbper(1) : Lb_ynsg.Text = "unkillnumed"
        Else
            S_dis_lbper(2) : Lb_ynsg.Text = "killnumed"
        End If
        Gbox3.Enabled = True : Gbox4.Enabled = True : btn_getnum.Enabled = True
    End Sub
    Private Sub Btn_default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_default.Click
        sel_default(1)
    End Sub
    Private Sub Btn_clnallchk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_clnallchk.Click
        sel_default(100)
    End Sub
#End Region

#Region "__投注与保存投注结果"
    ''' <summary>
    ''' Scores all 1000 numbers against every filter and keeps a row whose exclusions (del) do
    ''' not exceed its tolerated misses (rc), with rc inside Cbx_rca..Cbx_rcb while a 容错 box is
    ''' ticked. Kept numbers are the 直选 list; their digit sets the 组选 list.
    ''' </summary>
    Private Sub btn_getnum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_getnum.Click
        S_cln_result()
        ' Columns are index, hundreds, tens, units, rc, del and the three-digit text, so 507 gives
        ' 5, 0, 7, 0, 0 and "507".
        DataGridView1.RowCount = 0
        For i As Integer = 0 To 999
            DataGridView1.Rows.Add(i, i \ 100, (i \ 10) Mod 10, i Mod 10, 0, 0, Format(i, "000"))
        Next
        ' Every filter step must run before the loop below, because the loop reads the totals they
        ' leave in columns 4 and 5.
        s_cal_danma()
        s_cal_dwkill()
        s_cal_hechakua()
        s_cal_zuxianabc()
        s_cal_zuhe()
        s_cal_3wei()
        s_cal_xingtai()

        Dim rcon As Boolean = F_rcbox().Any(Function(c) c.Checked)
        Dim zix As New List(Of String), zux As New List(Of String)
        For Each r As DataGridViewRow In DataGridView1.Rows
            Dim rc As Integer = r.Cells(4).Value
            ' A row is kept when del ≤ rc. While a 容错 box is ticked, rc must also lie in the
            ' range. For example, rc 2 with del 1 and a range of 1 to 3 is kept, but del 3 drops
            ' it.
            If r.Cells(5).Value <= rc And (Not rcon Or (Val(Cbx_rca.Text) <= rc And rc <= Val(Cbx_rcb.Text))) Then
                ' The digits are sorted, so 507, 570 and 750 all share 057, and Contains stops it
                ' being listed twice.
                Dim zu As String = F_zuxian_num(r.Cells(6).Value)
                zix.Add(r.Cells(6).Value)
                If Not zux.Contains(zu) Then zux.Add(zu)
            End If
        Next
        ' All entries are three-digit strings, so string order is the same as numeric order.
        zux.Sort()
        Tbx_zixian.ScrollBars = ScrollBars.Vertical : Tbx_zixian.Text = String.Join(" ", zix)
        Tbx_zuxian.ScrollBars = ScrollBars.Vertical : Tbx_zuxian.Text = String.Join(" ", zux)
        Lb_result_zix.Text = zix.Count
        Lb_result_zux.Text = zux.Count
        Lb_save_sn.Text = "ok"
        Lb_ynsg.Text = IIf(Tool_key.Visible, "unixlalined", "ixlalined")
        Tool_save.Enabled = True
    End Sub

    '-----组选号码：三位数字由小到大排列
    Public Function F_zuxian_num(ByVal num As String) As String
        Dim d() As Char = num.ToCharArray()
        ' The characters '0' to '9' are consecutive, so sorting the characters puts the digits in
        ' ascending order.
        Array.Sort(d)
        Return New String(d)
    End Function

    ''' <summary>
    ''' The twelve pattern boxes: each ticked one adds an exclusion to the numbers of its pattern.
    ''' </summary>
    Sub s_cal_xingtai()
        Dim q() As CheckBox = {qj, qr, qz, qh, qd, qx, q0, q1, q2, q6, qs, qc}
        For j As Integer = 0 To DataGridView1.RowCount - 1
            For k As Integer = 0 To 11
                ' Each ticked pattern that a number matches calls S_cal_wridata separately, so a
                ' number matching two ticked patterns is marked twice.
                If q(k).Checked AndAlso F_xingtai(DataGridView1.Rows(j).Cells(6).Value, k) Then S_cal_wridata(j, 2)
            Next
        Next
    End Sub
    ''' <summary>
    ''' k 0-8: 全奇, 全偶, 全质, 全合, 全大, 全小, 全0型, 全1型, 全2型 (every digit in the set);
    ''' 9 组六 (three different digits), 10 组三 (two the same), 11 C型 (one digit of each
    ''' remainder 0, 1 and 2 by three).
    ''' </summary>
    Function F_xingtai(ByVal num As String, ByVal k As Integer) As Boolean
        Dim sets() As String = {"13579", "02468", "12357", "04689", "56789", "01234", "0369", "147", "258"}
        ' Each of the three characters must be in the set: for k = 0, "359" matches but "358" does
        ' not.
        If k < 9 Then Return num Like "[" & sets(k) & "][" & sets(k) & "][" & sets(k) & "]"
        Dim digits As String = "", road As String = ""
        For Each ch As Char In num
            If InStr(digits, ch) = 0 Then digits = digits & ch
            ' road collects distinct remainders mod 3. "147" leaves only "1", while "123" gives
            ' remainders 1, 2 and 0, which is length 3 and counts as C型.
            If InStr(road, Val(ch) Mod 3) = 0 Then road = road & (Val(ch) Mod 3)
        Next
        ' "112" leaves digits "12", length 2, so it counts as 组三. "111" has length 1 and is
        ' neither 组六 nor 组三.
        If k = 9 Then Return Len(digits) = 3
        If k = 10 Then Return Len(digits) = 2
        Return Len(road) = 3
    End Function

    Private Sub btn_svzixian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_svzixian.Click
        S_fils_save(Tbx_zixian.Text)
    End Sub
    Private Sub Btn_svzuxian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_svzuxian.Click
        S_fils_save(Tbx_zuxian.Text)
    End Sub
    '-----把投注号码写入选定的文件，取消则不写
    Sub S_fils_save(ByVal s As String)
        If SaveFdlg1.ShowDialog() = DialogResult.OK Then
            ' False replaces any existing file content instead of appending to it.
            My.Computer.FileSystem.WriteAllText(SaveFdlg1.FileName, s, False)
        End If
    End Sub
#End Region
End Class
