' Drives the main form's input and result area. It clears result displays, shows or locks the
' twelve digit boxes, moves focus along them, writes entered draws and computed values into the tb
' table, and opens the other windows from menu items. Changing a combo box or radio button runs
' S_cln_result, so any new choice discards the shown results and the right to save them. Saving
' runs S_save_record, which requires Lb_save_sn to read "ok" and picks a mode from Tool_key's
' visibility and the Lb_ynsg marker. S_data_save then edits rows found by period number, and
' s_data_update pushes the table to the database. Option Strict Off matters here because
' S_data_save assigns Double results to String variables by implicit conversion.
Option Strict Off
Option Explicit On

Partial Public Class Fm1
    Inherits System.Windows.Forms.Form
#Region "__相关控件（鼠标单/双击,控件选定或控件内容,输入改变等事件触发）"
    Public Sub sel_Cbx_rca(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbx_rca.SelectedIndexChanged
        ' Both combo boxes share one rule: a new selection makes any displayed result stale, so it
        ' is cleared at once rather than left beside inputs it no longer matches.
        S_cln_result()
    End Sub
    Public Sub sel_Cbx_rcb(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbx_rcb.SelectedIndexChanged
        S_cln_result()
    End Sub
#End Region

#Region "__相关函数过程（包括函数,过程,方法等）"
    '-----加载期号图片，图片控件有12个,循环清空 
    Sub S_cln_tpbx()
        ' The twelve picture boxes are named controls rather than a control array, so they are
        ' gathered into a local array that the loop below can index.
        Dim bx(11) As PictureBox, X As Integer
        bx(0) = pbx1 : bx(1) = pbx2 : bx(2) = pbx3 : bx(3) = pbx4 : bx(4) = pbx5 : bx(5) = pbx6
        bx(6) = pbx7 : bx(7) = pbx8 : bx(8) = pbx9 : bx(9) = pbx10 : bx(10) = pbx11 : bx(11) = pbx12

        ' Each box is both hidden and emptied. Whatever loads the period images later must set
        ' Image and Visible again, or the boxes stay blank.
        For X = 0 To 11
            bx(X).Visible = False
            bx(X).Image = Nothing
        Next
    End Sub
    '-----清除分析结果残留，包括直选、组选 ,36个图片控件，循环清空 
    Sub S_cln_pbox()
        ' Same pattern as S_cln_tpbx, but over the thirty-six result picture boxes Pbxk1 to
        ' Pbxk36, indexed 0 to 35.
        Dim cx(35) As PictureBox, X As Integer
        cx(0) = Pbxk1 : cx(1) = Pbxk2 : cx(2) = Pbxk3 : cx(3) = Pbxk4 : cx(4) = Pbxk5 : cx(5) = Pbxk6
        cx(6) = Pbxk7 : cx(7) = Pbxk8 : cx(8) = Pbxk9 : cx(9) = Pbxk10 : cx(10) = Pbxk11 : cx(11) = Pbxk12
        cx(12) = Pbxk13 : cx(13) = Pbxk14 : cx(14) = Pbxk15 : cx(15) = Pbxk16 : cx(16) = Pbxk17 : cx(17) = Pbxk18
        cx(18) = Pbxk19 : cx(19) = Pbxk20 : cx(20) = Pbxk21 : cx(21) = Pbxk22 : cx(22) = Pbxk23 : cx(23) = Pbxk24
        cx(24) = Pbxk25 : cx(25) = Pbxk26 : cx(26) = Pbxk27 : cx(27) = Pbxk28 : cx(28) = Pbxk29 : cx(29) = Pbxk30
        cx(30) = Pbxk31 : cx(31) = Pbxk32 : cx(32) = Pbxk33 : cx(33) = Pbxk34 : cx(34) = Pbxk35 : cx(35) = Pbxk36

        For X = 0 To 35
            cx(X).Visible = False
            cx(X).Image = Nothing
        Next
    End Sub
    '-----禁用菜单及工具栏按钮
    Public Sub s_cln_btn()
        ' Only disables these controls. Nothing in this file turns them back on except the
        ' Tbx_zixian and Tbx_zuxian text handlers, which re-enable their own save buttons when
        ' text appears.
        btn_getnum.Enabled = False
        btn_svzixian.Enabled = False
        Btn_svzuxian.Enabled = False
        Btn_data_ok.Enabled = False
        Btn_data_re.Enabled = False
        Btn_kill.Enabled = False
        Tool_save.Enabled = False
        chk_sj.Enabled = False
    End Sub

    ''' <summary>
    ''' Full reset, in this order: defaults, results (which also drops the save state), both picture
    ''' sets, all labels hidden through mode 0, buttons locked, then the twelve digit boxes shown
    ''' empty and locked through mode 2.
    ''' </summary>
    Sub S_cln_all()
        sel_default(100)
        S_cln_result()
        S_cln_tpbx()
        S_cln_pbox()
        S_dis_lbper(0)
        s_cln_btn()
        S_dis_Tbxinput(2)
    End Sub
    Sub S_cln_result()
        ' A grid holding exactly one row is left as it is. Only a grid with two or more rows is
        ' emptied.
        If DataGridView1.RowCount > 1 Then DataGridView1.RowCount = 0
        Tbx_zixian.Text = ""
        Tbx_zuxian.Text = ""
        Lb_result_zix.Text = "0"
        Lb_result_zux.Text = "0"
        ' Shown results are gone, so the "ok" of a finished calculation and the save state are
        ' taken back: saving waits for the next 投注.
        Lb_save_sn.Text = "" : Tool_save.Enabled = False
        ' Replace works on substrings, so "ixlalined" becomes "killnumed" and "unixlalined"
        ' becomes "unkillnumed". After this, neither exact comparison in S_save_record matches
        ' until something else restores the marker, and saving falls to the error branch.
        Lb_ynsg.Text = Replace(Lb_ynsg.Text, "ixlalined", "killnumed")
    End Sub
    ''' <summary>
    ''' f selects a layout for the digit boxes T1 to T9 (indices 0 to 8) and Tbx10 to Tbx12 (indices
    ''' 9 to 11). Any f outside 0 to 5 changes nothing.
    ''' </summary>
    Sub S_dis_Tbxinput(ByVal f As Integer)
        Dim j As Integer
        Dim a(11) As TextBox
        a(0) = T1 : a(1) = T2 : a(2) = T3 : a(3) = T4 : a(4) = T5 : a(5) = T6
        a(6) = T7 : a(7) = T8 : a(8) = T9 : a(9) = Tbx10 : a(10) = Tbx11 : a(11) = Tbx12

        If f = 0 Then
            For j = 0 To 11
                ' Mode 0 only hides the boxes and leaves their text in place. It also disables
                ' chk_sj, which no other mode re-enables.
                a(j).Visible = False : chk_sj.Enabled = False
            Next
        ElseIf f = 1 Then
            For j = 0 To 11
                ' Mode 1 empties, shows and unlocks all twelve boxes on a white background. Mode 2
                ' below does the same but locks them on grey.
                a(j).Text = "" : a(j).Visible = True
                a(j).Enabled = True : a(j).BackColor = Color.White
            Next
        ElseIf f = 2 Then
            For j = 0 To 11
                a(j).Text = "" : a(j).Visible = True
                a(j).Enabled = False : a(j).BackColor = Color.Gainsboro
            Next
        ElseIf f = 3 Then
            ' Mode 3 prepares only the first nine boxes. The last three keep their text, state and
            ' visibility.
            For j = 0 To 8
                a(j).Text = "" : a(j).Enabled = True
                a(j).Visible = True : a(j).BackColor = Color.White
            Next
        ElseIf f = 4 Then
            ' Modes 4 and 5 change only the enabled state, colour and text of the last three
            ' boxes. Their visibility is not touched, so they must already be shown.
            For j = 9 To 11
                a(j).Text = "" : a(j).Enabled = True
                a(j).BackColor = Color.White
            Next
        ElseIf f = 5 Then
            For j = 9 To 11
                a(j).Text = "" : a(j).Enabled = False
                a(j).BackColor = Color.Gainsboro
            Next
        End If
    End Sub
    Sub S_dis_lbper(ByVal f As Integer)
        Dim j As Integer
        ' Index 0 is never filled, so the array runs from 1 to 26: eleven Lb_per labels, fourteen
        ' x labels, then Lb_look1 at 26.
        Dim A(26) As Label
        A(1) = Lb_per1 : A(2) = Lb_per2 : A(3) = Lb_per3 : A(4) = Lb_per4 : A(5) = Lb_per5
        A(6) = Lb_per6 : A(7) = Lb_per7 : A(8) = Lb_per8 : A(9) = Lb_per9 : A(10) = Lb_per10
        A(11) = Lb_per11 : A(12) = lb_x1 : A(13) = lb_x2 : A(14) = lb_x3 : A(15) = lb_x4
        A(16) = lb_x5 : A(17) = lb_x6 : A(18) = lb_x7 : A(19) = lb_x8 : A(20) = lb_x9
        A(21) = Lb_x10 : A(22) = Lb_x11 : A(23) = Lb_x12 : A(24) = Lb_x13 : A(25) = lb_x14
        A(26) = Lb_look1
        ' f = 0 hides all 26 labels and f = 1 shows all 26. Any other value except 2 does nothing.
        If f = 0 Then
            For j = 1 To 26
                A(j).Visible = False
            Next
        ElseIf f = 1 Then
            For j = 1 To 26
                A(j).Visible = True
            Next
        ElseIf f = 2 Then
            ' f = 2 shows only indices 1 to 25. Lb_look1 at index 26 keeps whatever visibility it
            ' had.
            For j = 1 To 25
                A(j).Visible = True
            Next
        End If
    End Sub
#End Region

#Region "__相关控件按钮事件（鼠标单/双击,控件选定或控件内容,输入改变等事件触发）"
    Private Sub Rad_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_0.CheckedChanged
        ' The four radio buttons share this handler body. Results are cleared before sel_rad runs.
        ' The event fires for the button being unchecked as well as the one being checked, so a
        ' single switch runs it twice.
        S_cln_result() : sel_rad()
    End Sub
    Private Sub Rad_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_1.CheckedChanged
        S_cln_result() : sel_rad()
    End Sub
    Private Sub Rad_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_2.CheckedChanged
        S_cln_result() : sel_rad()
    End Sub
    Private Sub Rad_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_3.CheckedChanged
        S_cln_result() : sel_rad()
    End Sub

    '-----跳光标到下一个文本框
    Private Sub T1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.TextChanged
        ' Auto-advance: once a box reaches its MaxLength, focus moves to the next box. If that box
        ' already has text, it is selected first so that typing replaces it. The same pattern
        ' repeats through T8.
        If T1.TextLength = T1.MaxLength Then
            If T2.Text <> "" Then T2.SelectAll()
            T2.Focus()
        End If
    End Sub
    Private Sub T2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2.TextChanged
        If T2.TextLength = T2.MaxLength Then
            If T3.Text <> "" Then T3.SelectAll()
            T3.Focus()
        End If
    End Sub
    Private Sub T3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3.TextChanged
        If T3.TextLength = T3.MaxLength Then
            If T4.Text <> "" Then T4.SelectAll()
            T4.Focus()
        End If
    End Sub
    Private Sub T4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4.TextChanged
        If T4.TextLength = T4.MaxLength Then
            If T5.Text <> "" Then T5.SelectAll()
            T5.Focus()
        End If
    End Sub
    Private Sub T5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T5.TextChanged
        If T5.TextLength = T5.MaxLength Then
            If T6.Text <> "" Then T6.SelectAll()
            T6.Focus()
        End If
    End Sub
    Private Sub T6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6.TextChanged
        If T6.TextLength = T6.MaxLength Then
            If T7.Text <> "" Then T7.SelectAll()
            T7.Focus()
        End If
    End Sub
    Private Sub T7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T7.TextChanged
        If T7.TextLength = T7.MaxLength Then
            If T8.Text <> "" Then T8.SelectAll()
            T8.Focus()
        End If
    End Sub
    Private Sub T8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8.TextChanged
        If T8.TextLength = T8.MaxLength Then
            If T9.Text <> "" Then T9.SelectAll()
            T9.Focus()
        End If
    End Sub
    Private Sub T9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9.TextChanged
        If T9.TextLength = T9.MaxLength Then
            ' T9 ends the chain of nine boxes by moving focus to the confirm button instead of
            ' another box.
            Btn_data_ok.Focus()
        End If
    End Sub

    Private Sub Tbx10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx10.TextChanged
        ' Tbx10 to Tbx12 form a separate chain from T1 to T9. They can be enabled or disabled on
        ' their own through modes 4 and 5 of S_dis_Tbxinput.
        If Tbx10.TextLength = Tbx10.MaxLength Then
            If Tbx11.Text <> "" Then Tbx11.SelectAll()
            Tbx11.Focus()
        End If
    End Sub
    Private Sub Tbx11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx11.TextChanged
        If Tbx11.TextLength = Tbx11.MaxLength Then
            If Tbx12.Text <> "" Then Tbx12.SelectAll()
            Tbx12.Focus()
        End If
    End Sub
    Private Sub Tbx12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx12.TextChanged
        If Tbx12.TextLength = Tbx12.MaxLength Then
            ' The last box wraps focus back to T1, without selecting T1's text.
            T1.Focus()
        End If
    End Sub

    Private Sub Tbx_zixian_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_zixian.TextChanged
        ' An empty box removes its scroll bars and disables its save button. Text appearing only
        ' re-enables the button. Scroll bars are not restored here, so whatever fills the box must
        ' set them.
        If Tbx_zixian.Text = vbNullString Then
            Tbx_zixian.ScrollBars = ScrollBars.None : btn_svzixian.Enabled = False
        ElseIf Tbx_zixian.Text <> vbNullString Then
            btn_svzixian.Enabled = True
        End If
    End Sub
    Private Sub Tbx_zuxian_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbx_zuxian.TextChanged
        ' Same rule as Tbx_zixian, applied to the second result box and its own save button.
        If Tbx_zuxian.Text = vbNullString Then
            Tbx_zuxian.ScrollBars = ScrollBars.None : Btn_svzuxian.Enabled = False
        ElseIf Tbx_zuxian.Text <> vbNullString Then
            Btn_svzuxian.Enabled = True
        End If
    End Sub

#End Region

#Region "__相关菜单工具及弹出菜单事件（如菜单单击,工具鼠标经过等事件触发）"
    '-----保存录入数据,数值预测...
    Sub S_save_record()
        ' Saving is refused until Lb_save_sn reads "ok", which S_cln_result blanks. Any change to
        ' the choices therefore forces a new calculation before saving.
        If Not Lb_save_sn.Text = "ok" Then
            MsgBox("请先完成算号操作!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "操作提醒...") : Exit Sub
        ElseIf Tool_key.Visible = True And Lb_ynsg.Text = "unixlalined" Then
            Dim bx As MsgBoxResult
            bx = MsgBox("提醒:" + vbCrLf + vbCrLf + "1.未注册版只能保存已显示的有限数据;" + _
                  vbCrLf + "2.录入的近期开奖结果会写入数据库!" + vbCrLf + vbCrLf + _
                  "请慎重确认:" + vbCrLf + "期号与录入的开奖数据是否一致而且正确?" + vbCrLf + vbCrLf + _
                  "如果正确,请按‘确定’保存数据," + vbCrLf + "否则,请按‘取消’,然后重新录入!", _
                  MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, _
                  "谨慎操作...")
            ' If the user cancels, the method simply ends, and Tool_save stays enabled so the user
            ' can try again after correcting the input.
            If bx = MsgBoxResult.Ok Then
                ' Tool_save is disabled before writing. Lb_save_sn still reads "ok", so this
                ' disabled button is what prevents a second save of the same result.
                Tool_save.Enabled = False : S_data_save(0) : Exit Sub
            End If
        ElseIf Tool_key.Visible = False And Lb_ynsg.Text = "ixlalined" Then
            Dim by As MsgBoxResult
            by = MsgBox("提醒:" + vbCrLf + vbCrLf + "此操作会保存录入的数据与算号结果!" + vbCrLf + vbCrLf + _
                  "请慎重确认:" + vbCrLf + "期号与录入的开奖数据是否一致而且正确?" + vbCrLf + vbCrLf + _
                  "如果正确,请按‘确定’保存数据," + vbCrLf + "否则,请按‘取消’,然后重新录入!", _
                  MsgBoxStyle.ApplicationModal + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, _
                  "谨慎操作...")
            If by = MsgBoxResult.Ok Then
                ' Mode 1 also writes every computed column, not just the two that mode 0 writes.
                Tool_save.Enabled = False : S_data_save(1) : Exit Sub
            End If
        Else : MsgBox("程序注册信息异常！" + vbCrLf + "请重新运行或重装程序后再试！" + vbCrLf + _
                "如自己无法解决此问题，请与作者联系！", MsgBoxStyle.Information, "注册信息异常...") : Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Takes the period chosen in cbx_qnum as qha and derives the three periods before it. It
    ''' stores the nine entered digits as those three draws, writes computed label texts into qha's
    ''' own row (columns chosen by s), then saves to the database.
    ''' </summary>
    Sub S_data_save(ByVal s As Integer)
        Dim i As Integer
        ' qhb, qhc and qhd all end up as String. In VB a declaration list ending in As String
        ' types every name in it.
        Dim qha As String = cbx_qnum.Text, qhb, qhc, qhd As String

        ' The first three period numbers of a year are listed explicitly. Subtracting 1 to 3 from
        ' them would not reach the previous year's numbering, so their predecessors are spelled
        ' out.
        If qha = "2009001" Then
            qhb = "2008359" : qhc = "2008358" : qhd = "2008357"
        ElseIf qha = "2009002" Then
            qhb = "2009001" : qhc = "2008359" : qhd = "2008358"
        ElseIf qha = "2009003" Then
            qhb = "2009002" : qhc = "2009001" : qhd = "2008359"
        Else
            ' Val gives a Double and Option Strict Off converts it back to a String. A period
            ' whose last three digits are 150 gives qhb, qhc and qhd ending in 149, 148 and 147. A
            ' non-numeric text gives Val 0, which produces "-1", "-2" and "-3".
            qhb = Val(cbx_qnum.Text) - 1
            qhc = Val(cbx_qnum.Text) - 2
            qhd = Val(cbx_qnum.Text) - 3
        End If

        '-----判断期号相符值赋值保存开奖结果
        For i = 3 To K3dDataSet1.tb.Rows.Count - 1
            ' The scan begins at row index 3, so a qha stored in the first three rows is never
            ' matched and nothing is written for it. The draw cells are written once for each row
            ' whose first column equals qha.
            If K3dDataSet1.tb.Rows(i).Item(0).ToString = qha Then
                ' The nine digit boxes hold three draws, oldest first. T1 to T3 go to the third
                ' period back, T4 to T6 to the second and T7 to T9 to the one just before qha.
                ' FindBysnID gives no row when a period is missing from the table, and that draw
                ' is not stored.
                If K3dDataSet1.tb.FindBysnID(qhd) IsNot Nothing Then K3dDataSet1.tb.FindBysnID(qhd)(1) = T1.Text + T2.Text + T3.Text
                If K3dDataSet1.tb.FindBysnID(qhc) IsNot Nothing Then K3dDataSet1.tb.FindBysnID(qhc)(1) = T4.Text + T5.Text + T6.Text
                If K3dDataSet1.tb.FindBysnID(qhb) IsNot Nothing Then K3dDataSet1.tb.FindBysnID(qhb)(1) = T7.Text + T8.Text + T9.Text

            End If
        Next      '勿删，确保完成循环后退出

        ' s = 0 fills only columns 24 and 27 of qha's row. s = 1 also fills the even columns from
        ' 2 to 22. Any other s writes no computed values, but the draws above are still written
        ' and still saved.
        If s = 0 Then
            For i = 3 To K3dDataSet1.tb.Rows.Count - 1
                If K3dDataSet1.tb.Rows(i).Item(0).ToString = qha Then
                    ' Column 24 holds three groups of four label texts separated by commas. For
                    ' example, labels reading 1,2,3,4 / 5,6,7,8 / 9,0,1,2 store "1234,5678,9012".
                    K3dDataSet1.tb.FindBysnID(qha)(24) = lb_3wb1.Text + lb_3wb2.Text + lb_3wb3.Text + Lb_3wb4.Text + "," + _
                    Lb_3ws1.Text + Lb_3ws2.Text + Lb_3ws3.Text + Lb_3ws4.Text + "," + Lb_3wg1.Text + _
                    Lb_3wg2.Text + lb_3wg3.Text + Lb_3wg4.Text
                    ' Column 27 joins the three k labels with "/", so texts 3, 5 and 8 are stored
                    ' as "3/5/8".
                    K3dDataSet1.tb.FindBysnID(qha)(27) = lb_kbai.Text + "/" + Lb_kshi.Text + "/" + Lb_kge.Text
                End If
            Next
        ElseIf s = 1 Then
            For i = 3 To K3dDataSet1.tb.Rows.Count - 1
                If K3dDataSet1.tb.Rows(i).Item(0).ToString = qha Then
                    ' The three dan labels are comma-separated, while the single-label columns 4
                    ' to 14 store a label's text unchanged.
                    K3dDataSet1.tb.FindBysnID(qha)(2) = lb_dan1.Text + "," + lb_dan2.Text + "," + lb_dan3.Text
                    K3dDataSet1.tb.FindBysnID(qha)(4) = lb_k1ma.Text
                    K3dDataSet1.tb.FindBysnID(qha)(6) = Lb_hewei.Text
                    K3dDataSet1.tb.FindBysnID(qha)(8) = Lb_kuadu.Text
                    K3dDataSet1.tb.FindBysnID(qha)(10) = Lb_kcha.Text
                    K3dDataSet1.tb.FindBysnID(qha)(12) = Lb_khe_bs.Text
                    K3dDataSet1.tb.FindBysnID(qha)(14) = Lb_khe_bg.Text
                    ' Column 16 holds three pairs of digits separated by spaces. Label texts 1,2 /
                    ' 3,4 / 5,6 are stored as "12 34 56".
                    K3dDataSet1.tb.FindBysnID(qha)(16) = lb_zuxiana1.Text + lb_zuxiana2.Text + " " + _
                    lb_zuxianb1.Text + lb_zuxianb2.Text + " " + lb_zuxianc1.Text + lb_zuxianc2.Text
                    K3dDataSet1.tb.FindBysnID(qha)(18) = Lb_dw_bs1.Text + Lb_dw_bs2.Text
                    K3dDataSet1.tb.FindBysnID(qha)(20) = Lb_dw_sg1.Text + Lb_dw_sg2.Text
                    K3dDataSet1.tb.FindBysnID(qha)(22) = Lb_dw_bg1.Text + Lb_dw_bg2.Text
                    K3dDataSet1.tb.FindBysnID(qha)(24) = lb_3wb1.Text + lb_3wb2.Text + lb_3wb3.Text + Lb_3wb4.Text + "," + _
                    Lb_3ws1.Text + Lb_3ws2.Text + Lb_3ws3.Text + Lb_3ws4.Text + "," + Lb_3wg1.Text + _
                    Lb_3wg2.Text + lb_3wg3.Text + Lb_3wg4.Text
                    K3dDataSet1.tb.FindBysnID(qha)(27) = lb_kbai.Text + "/" + Lb_kshi.Text + "/" + Lb_kge.Text
                End If
            Next
        End If
        ' Runs even when no row matched qha, so the database receives whatever other pending
        ' changes the tb table holds.
        s_data_update()
    End Sub
    ''' <summary>
    ''' Commits pending edits in order: validating the form fires any pending control validation,
    ''' EndEdit pushes the current binding source edit into K3dDataSet1, and only then does the
    ''' table adapter send the changed rows of tb to the database. Calling Update before EndEdit
    ''' would leave the last edit unsaved.
    ''' </summary>
    Sub s_data_update()
        Me.Validate()               '确保数据在结束之前有效
        TbBindingSource1.EndEdit()              '确保最后一个编辑写入 DataSet
        TbTableAdapter1.Update(K3dDataSet1.tb)  '将 DataSet 更改调用此方法保存到数据库
    End Sub
    Private Sub Tool_opendata(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_dataopen.Click
        ' The data window is opened only when k3d.mdb sits beside the executable. It is shown,
        ' brought to the front and restored if it was minimised.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\k3d.mdb") Then
            data.Show() : data.Activate() : data.WindowState = FormWindowState.Normal
        Else
            MsgBox("数据库损坏或不存在!" + vbCrLf + "请重新安装程序后再试！", MsgBoxStyle.ApplicationModal + _
               MsgBoxStyle.Critical, "抱歉...") : Exit Sub
        End If
    End Sub
    Private Sub Tool_savedata(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_save.Click
        ' The data window is closed before the save checks run, so it closes even when
        ' S_save_record then refuses to save.
        data.Close() : S_save_record()
    End Sub
    Private Sub Tool_openfiles(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_openfile.Click
        S_fils_open(1)
    End Sub
    Private Sub Tool_award(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ward.Click
        ' Uses the same "ok" gate as saving, so the dialog opens only after a calculation whose
        ' result has not since been cleared.
        If Not Lb_save_sn.Text = "ok" Then
            MsgBox("请先完成算号操作!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "操作提醒...") : Exit Sub
        Else
            ' ShowDialog blocks this form until the dialog closes. The same applies to the about
            ' and registration dialogs below.
            war.ShowDialog() : Exit Sub
        End If
    End Sub

    Private Sub Tool_webhomepage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_web.Click
        S_xdgopen("http://www.homepage.example")
    End Sub
    '-----显示帮助文件及关于本软件信息及软件注册信息
    Private Sub Tool_helps(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_help.Click
        s_help()
    End Sub
    Private Sub Tool_aboutprog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_about.Click
        about.ShowDialog()
    End Sub
    Private Sub Tool_keyreg(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_key.Click
        reg.ShowDialog()
    End Sub

#End Region

#Region "__相关控件按钮事件（鼠标单/双击,控件选定或控件内容,输入改变等事件触发）"
    '-----选定的号码，地区控件的属性改变事件,十等分实现加深迷惑目的
    Private Sub Chk_d0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d0.CheckedChanged
        ' Every check box handler in this region passes its own control by name rather than the
        ' sender, so each handler is bound to exactly one control. Groups d, bb, s, g, h, k and c
        ' each cover digits 0 to 9.
        Sel_check(Chk_d0)
    End Sub
    Private Sub Chk_d1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d1.CheckedChanged
        Sel_check(Chk_d1)
    End Sub
    Private Sub Chk_d2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d2.CheckedChanged
        Sel_check(Chk_d2)
    End Sub
    Private Sub Chk_d3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d3.CheckedChanged
        Sel_check(Chk_d3)
    End Sub
    Private Sub Chk_d4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d4.CheckedChanged
        Sel_check(Chk_d4)
    End Sub
    Private Sub Chk_d5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d5.CheckedChanged
        Sel_check(Chk_d5)
    End Sub
    Private Sub Chk_d6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d6.CheckedChanged
        Sel_check(Chk_d6)
    End Sub
    Private Sub Chk_d7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d7.CheckedChanged
        Sel_check(Chk_d7)
    End Sub
    Private Sub Chk_d8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d8.CheckedChanged
        Sel_check(Chk_d8)
    End Sub
    Private Sub Chk_d9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_d9.CheckedChanged
        Sel_check(Chk_d9)
    End Sub

    Private Sub bb0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb0.CheckedChanged
        Sel_check(bb0)
    End Sub
    Private Sub bb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb1.CheckedChanged
        Sel_check(bb1)
    End Sub
    Private Sub bb2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb2.CheckedChanged
        Sel_check(bb2)
    End Sub
    Private Sub bb3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb3.CheckedChanged
        Sel_check(bb3)
    End Sub
    Private Sub bb4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb4.CheckedChanged
        Sel_check(bb4)
    End Sub
    Private Sub bb5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb5.CheckedChanged
        Sel_check(bb5)
    End Sub
    Private Sub bb6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb6.CheckedChanged
        Sel_check(bb6)
    End Sub
    Private Sub bb7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb7.CheckedChanged
        Sel_check(bb7)
    End Sub
    Private Sub bb8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb8.CheckedChanged
        Sel_check(bb8)
    End Sub
    Private Sub bb9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bb9.CheckedChanged
        Sel_check(bb9)
    End Sub

    Private Sub s0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s0.CheckedChanged
        Sel_check(s0)
    End Sub
    Private Sub s1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s1.CheckedChanged
        Sel_check(s1)
    End Sub
    Private Sub s2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s2.CheckedChanged
        Sel_check(s2)
    End Sub
    Private Sub s3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s3.CheckedChanged
        Sel_check(s3)
    End Sub
    Private Sub s4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s4.CheckedChanged
        Sel_check(s4)
    End Sub
    Private Sub s5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s5.CheckedChanged
        Sel_check(s5)
    End Sub
    Private Sub s6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s6.CheckedChanged
        Sel_check(s6)
    End Sub
    Private Sub s7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s7.CheckedChanged
        Sel_check(s7)
    End Sub
    Private Sub s8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s8.CheckedChanged
        Sel_check(s8)
    End Sub
    Private Sub s9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s9.CheckedChanged
        Sel_check(s9)
    End Sub

    Private Sub g0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g0.CheckedChanged
        Sel_check(g0)
    End Sub
    Private Sub g1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g1.CheckedChanged
        Sel_check(g1)
    End Sub
    Private Sub g2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g2.CheckedChanged
        Sel_check(g2)
    End Sub
    Private Sub g3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g3.CheckedChanged
        Sel_check(g3)
    End Sub
    Private Sub g4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g4.CheckedChanged
        Sel_check(g4)
    End Sub
    Private Sub g5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g5.CheckedChanged
        Sel_check(g5)
    End Sub
    Private Sub g6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g6.CheckedChanged
        Sel_check(g6)
    End Sub
    Private Sub g7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g7.CheckedChanged
        Sel_check(g7)
    End Sub
    Private Sub g8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g8.CheckedChanged
        Sel_check(g8)
    End Sub
    Private Sub g9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g9.CheckedChanged
        Sel_check(g9)
    End Sub

    Private Sub h0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h0.CheckedChanged
        Sel_check(h0)
    End Sub
    Private Sub h1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h1.CheckedChanged
        Sel_check(h1)
    End Sub
    Private Sub h2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h2.CheckedChanged
        Sel_check(h2)
    End Sub
    Private Sub h3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h3.CheckedChanged
        Sel_check(h3)
    End Sub
    Private Sub h4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h4.CheckedChanged
        Sel_check(h4)
    End Sub
    Private Sub h5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h5.CheckedChanged
        Sel_check(h5)
    End Sub
    Private Sub h6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h6.CheckedChanged
        Sel_check(h6)
    End Sub
    Private Sub h7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h7.CheckedChanged
        Sel_check(h7)
    End Sub
    Private Sub h8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h8.CheckedChanged
        Sel_check(h8)
    End Sub
    Private Sub h9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h9.CheckedChanged
        Sel_check(h9)
    End Sub

    Private Sub k0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k0.CheckedChanged
        Sel_check(k0)
    End Sub
    Private Sub k1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.CheckedChanged
        Sel_check(k1)
    End Sub
    Private Sub k2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.CheckedChanged
        Sel_check(k2)
    End Sub
    Private Sub k3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.CheckedChanged
        Sel_check(k3)
    End Sub
    Private Sub k4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.CheckedChanged
        Sel_check(k4)
    End Sub
    Private Sub k5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.CheckedChanged
        Sel_check(k5)
    End Sub
    Private Sub k6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.CheckedChanged
        Sel_check(k6)
    End Sub
    Private Sub k7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k7.CheckedChanged
        Sel_check(k7)
    End Sub
    Private Sub k8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k8.CheckedChanged
        Sel_check(k8)
    End Sub
    Private Sub k9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k9.CheckedChanged
        Sel_check(k9)
    End Sub

    Private Sub Chk_c0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c0.CheckedChanged
        Sel_check(Chk_c0)
    End Sub
    Private Sub Chk_c1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c1.CheckedChanged
        Sel_check(Chk_c1)
    End Sub
    Private Sub Chk_c2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c2.CheckedChanged
        Sel_check(Chk_c2)
    End Sub
    Private Sub Chk_c3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c3.CheckedChanged
        Sel_check(Chk_c3)
    End Sub
    Private Sub Chk_c4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c4.CheckedChanged
        Sel_check(Chk_c4)
    End Sub
    Private Sub Chk_c5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c5.CheckedChanged
        Sel_check(Chk_c5)
    End Sub
    Private Sub Chk_c6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c6.CheckedChanged
        Sel_check(Chk_c6)
    End Sub
    Private Sub Chk_c7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c7.CheckedChanged
        Sel_check(Chk_c7)
    End Sub
    Private Sub Chk_c8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c8.CheckedChanged
        Sel_check(Chk_c8)
    End Sub
    Private Sub Chk_c9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_c9.CheckedChanged
        Sel_check(Chk_c9)
    End Sub

    Private Sub bs0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs0.CheckedChanged
        ' The bs group has only seven handlers, bs0 to bs6, unlike the ten in each group above.
        Sel_check(bs0)
    End Sub
    Private Sub bs1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs1.CheckedChanged
        Sel_check(bs1)
    End Sub
    Private Sub bs2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs2.CheckedChanged
        Sel_check(bs2)
    End Sub
    Private Sub bs3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs3.CheckedChanged
        Sel_check(bs3)
    End Sub
    Private Sub bs4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs4.CheckedChanged
        Sel_check(bs4)
    End Sub
    Private Sub bs5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs5.CheckedChanged
        Sel_check(bs5)
    End Sub
    Private Sub bs6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs6.CheckedChanged
        Sel_check(bs6)
    End Sub
#End Region

End Class
