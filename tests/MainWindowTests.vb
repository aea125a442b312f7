'''<summary>The main window Fm1 as a user drives it: period, draws, 一键算号, filters, 投注, files, dialogs.</summary>
Public Class MainWindowTests

    '''<summary>Chooses a period and types its three draws (and a trial number), then 录入完成.</summary>
    Friend Shared Function Entered(ByVal period As String, ByVal digits As String, Optional ByVal fresh As Boolean = True) As k3d.Fm1
        ' fresh is passed through to NewFm1. False keeps any rows a test has changed.
        Dim f As k3d.Fm1 = NewFm1(fresh)
        f.cbx_qnum.SelectedItem = period
        ' More than nine digits means a trial number, so chk_sj is ticked first to enable Tbx10 to
        ' Tbx12.
        If Len(digits) > 9 Then f.chk_sj.Checked = True
        ' The digits fill the boxes in this order, so "123456789258" gives draws 123, 456 and 789
        ' and the trial number 2, 5, 8.
        Dim boxes() As TextBox = {f.T1, f.T2, f.T3, f.T4, f.T5, f.T6, f.T7, f.T8, f.T9, f.Tbx10, f.Tbx11, f.Tbx12}
        For k As Integer = 0 To Len(digits) - 1
            boxes(k).Text = Mid(digits, k + 1, 1)
        Next
        f.Btn_data_ok.PerformClick()
        Return f
    End Function

    '''<summary>Draws 123, 456, 789 and trial number 258 for 2009041, then 一键算号.</summary>
    Friend Shared Function Killed() As k3d.Fm1
        Dim f As k3d.Fm1 = Entered("2009041", "123456789258")
        f.Btn_kill.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub StartsIdleAndUnregisteredWithThePeriodList()
        Dim f As k3d.Fm1 = NewFm1()
        ' 70 entries, the last being the placeholder "期号呢?".
        Assert.Equal(70, f.cbx_qnum.Items.Count)
        Assert.Equal("期号呢?", f.cbx_qnum.Items(69))
        ' All 322 rows are loaded. Rows(3) being 2009040 fixes the row positions used in the data
        ' window tests.
        Assert.Equal(322, f.K3dDataSet1.tb.Rows.Count)
        Assert.Equal("2009040", f.K3dDataSet1.tb.Rows(3)(0))
        Assert.True(f.T1.Visible And Not f.T1.Enabled And f.T1.Text = "")
        Assert.False(f.Btn_data_ok.Enabled Or f.Btn_kill.Enabled Or f.btn_getnum.Enabled Or f.Tool_save.Enabled)
        Assert.True(f.Tool_key.Visible)
    End Sub

    <Fact>
    Public Sub ChoosingAPeriodNamesAndFillsItsThreeDraws()
        NewDb()
        ' 2009039 is left without a draw, so the middle boxes for 2009041 stay empty.
        DbValue("UPDATE tb SET award = '305' WHERE snID = '2009038'; UPDATE tb SET award = '771' WHERE snID = '2009040'")
        Dim f As k3d.Fm1 = NewFm1(False)
        f.cbx_qnum.SelectedItem = "2009041"
        Assert.Equal({"a.第2009038期:", "b.第2009039期:", "c.第2009040期:"}, {f.Lb_qsn1.Text, f.Lb_qsn2.Text, f.Lb_qsn3.Text})
        Assert.Equal("305" & "" & "771", f.T1.Text & f.T2.Text & f.T3.Text & f.T4.Text & f.T7.Text & f.T8.Text & f.T9.Text)
        Assert.True(f.T4.Enabled And f.chk_sj.Enabled And f.Btn_data_ok.Enabled And f.Btn_data_re.Enabled)
        ' After the row for 2009039 is deleted, 2009042 reads 2009039 to 2009041. T1 is empty
        ' because the row is gone, T4 to T6 show 771, and T7 is empty because 2009041 has no draw.
        DbValue("DELETE FROM tb WHERE snID = '2009039'")
        f.cbx_qnum.SelectedItem = "2009042"
        Assert.Equal("" & "771" & "", f.T1.Text & f.T4.Text & f.T5.Text & f.T6.Text & f.T7.Text)

        ' Choosing the placeholder shows a message and locks the entry again.
        Dim said As String = Answer(Sub() f.cbx_qnum.SelectedItem = "期号呢?")
        Assert.Contains("选择一个期号", said)
        Assert.False(f.T1.Enabled Or f.Btn_data_ok.Enabled)
    End Sub

    <Fact>
    Public Sub TrialNumberBoxesOpenWhileTicked()
        Dim f As k3d.Fm1 = NewFm1()
        f.cbx_qnum.SelectedItem = "2009050"
        f.chk_sj.Checked = True
        Assert.True(f.Tbx10.Enabled)
        f.chk_sj.Checked = False
        Assert.False(f.Tbx10.Enabled)
    End Sub

    <Fact>
    Public Sub EntryNeedsADigitInEveryBoxAndShowsThemAsPictures()
        Dim f As k3d.Fm1 = NewFm1()
        f.cbx_qnum.SelectedItem = "2009041"
        ' All nine draw boxes need one digit each, so both an empty box and "x" are refused and
        ' Kill stays disabled.
        Assert.Contains("1位数字", Answer(Sub() f.Btn_data_ok.PerformClick()))
        For Each t As TextBox In {f.T1, f.T2, f.T3, f.T4, f.T5, f.T6, f.T7, f.T8}
            t.Text = "1"
        Next
        f.T9.Text = "x"
        Assert.Contains("1位数字", Answer(Sub() f.Btn_data_ok.PerformClick()))
        Assert.False(f.Btn_kill.Enabled)

        f.T9.Text = "9"
        f.Btn_data_ok.PerformClick()
        ' Once accepted, the boxes lock and each digit is shown as a picture. pbx10 stays hidden
        ' because no trial number was entered.
        Assert.True(f.Btn_kill.Enabled And Not f.T9.Enabled And f.pbx9.Visible And Not f.pbx10.Visible)
        Assert.NotNull(f.pbx9.Image)
        Assert.Equal("9", f.T9.Text)
    End Sub

    <Fact>
    Public Sub RedoClearsTheEntry()
        Dim f As k3d.Fm1 = Killed()
        ' Redo unlocks and empties the boxes, hides the pictures and the prediction icons, and
        ' disables every later step.
        f.Btn_data_re.PerformClick()
        Assert.True(f.T1.Enabled And f.T1.Text = "" And Not f.pbx1.Visible And Not f.Pbxk22.Visible)
        Assert.False(f.Btn_kill.Enabled Or f.btn_getnum.Enabled Or f.Gbox4.Enabled)
    End Sub

    <Fact>
    Public Sub KillWorksOutThePredictionsAndShowsItems10And11Unregistered()
        Dim f As k3d.Fm1 = Killed()
        ' These values follow from draws 123/456/789 with trial number 258.
        Assert.Equal("582", f.lb_dan1.Text & f.lb_dan2.Text & f.lb_dan3.Text)
        Assert.Equal("0", f.lb_k1ma.Text)
        Assert.Equal("24561", f.Lb_kuadu.Text & f.Lb_hewei.Text & f.Lb_khe_bs.Text & f.Lb_khe_bg.Text & f.Lb_kcha.Text)
        Assert.Equal("125679", f.lb_zuxiana1.Text & f.lb_zuxiana2.Text & f.lb_zuxianb1.Text & f.lb_zuxianb2.Text & f.lb_zuxianc1.Text & f.lb_zuxianc2.Text)
        Assert.Equal("788979", f.Lb_dw_bs1.Text & f.Lb_dw_bs2.Text & f.Lb_dw_sg1.Text & f.Lb_dw_sg2.Text & f.Lb_dw_bg1.Text & f.Lb_dw_bg2.Text)
        Assert.Equal("7890", f.lb_3wb1.Text & f.lb_3wb2.Text & f.lb_3wb3.Text & f.Lb_3wb4.Text)
        Assert.Equal("9012", f.Lb_3wg1.Text & f.Lb_3wg2.Text & f.lb_3wg3.Text & f.Lb_3wg4.Text)
        Assert.Equal("258", f.lb_kbai.Text & f.Lb_kshi.Text & f.Lb_kge.Text)

        ' Pbxk1 and Pbxk21 are hidden, while Pbxk22, Pbxk36 and Lb_look1 are shown. Lb_ynsg holds
        ' the state marker that a kill has run but no bet yet.
        Assert.False(f.Pbxk1.Visible Or f.Pbxk21.Visible)
        Assert.True(f.Pbxk22.Visible And f.Pbxk36.Visible And f.Lb_look1.Visible)
        Assert.True(f.Gbox3.Enabled And f.Gbox4.Enabled And f.btn_getnum.Enabled)
        Assert.Equal("unkillnumed", f.Lb_ynsg.Text)
    End Sub

    <Fact>
    Public Sub DefaultTicksTheConfirmBoxesAndClearAllUnticksEveryFilter()
        Dim f As k3d.Fm1 = Killed()
        ' Default ticks confirm boxes across the groups. Clear all must also untick the kill boxes
        ' and the radio buttons.
        f.Btn_default.PerformClick()
        Assert.True(f.Chk_rcdanma.Checked And f.Chk_rczuxianc.Checked And f.Chk_rcdwzhbaige.Checked)
        f.Chk_d3.Checked = True
        f.Rad_1.Checked = True
        f.Btn_clnallchk.PerformClick()
        Assert.False(f.Chk_rcdanma.Checked Or f.Chk_rcdwzhbaige.Checked Or f.Chk_d3.Checked Or f.Rad_1.Checked)
    End Sub

    <Fact>
    Public Sub ConfirmBoxOpensItsToleranceBoxAndTheRange()
        Dim f As k3d.Fm1 = Killed()
        ' A confirm box enables its tolerance box. Ticking the tolerance enables the range lists.
        ' Unticking the confirm box unticks and disables both.
        f.Chk_rck1ma.Checked = True
        Assert.True(f.Chk_rc_k1.Enabled And Not f.Cbx_rca.Enabled)
        f.Chk_rc_k1.Checked = True
        Assert.True(f.Cbx_rca.Enabled And f.Cbx_rcb.Enabled)
        f.Chk_rck1ma.Checked = False
        Assert.False(f.Chk_rc_k1.Checked Or f.Chk_rc_k1.Enabled Or f.Cbx_rca.Enabled)
        ' chk_rc_sanwei opens only when Rad_2 is chosen.
        Assert.False(f.chk_rc_sanwei.Enabled)
        f.Rad_2.Checked = True
        Assert.True(f.chk_rc_sanwei.Enabled)
    End Sub

    <Fact>
    Public Sub AGroupMustKeepOneNumber()
        Dim f As k3d.Fm1 = Killed()
        ' Ticking all ten hundreds boxes is refused at the tenth: a message names 百位号码 and bb9 is
        ' unticked again, while bb8 stays ticked.
        Dim said As String = Answer(Sub()
                                        For Each c As CheckBox In {f.bb0, f.bb1, f.bb2, f.bb3, f.bb4, f.bb5, f.bb6, f.bb7, f.bb8, f.bb9}
                                            c.Checked = True
                                        Next
                                    End Sub)
        Assert.Contains("百位号码", said)
        Assert.False(f.bb9.Checked)
        Assert.True(f.bb8.Checked)
    End Sub

    <Fact>
    Public Sub BetKeepsTheNumbersThatPassTheFiltersAndAChangeTakesTheResultBack()
        Dim f As k3d.Fm1 = Killed()
        ' Example: 271 of 000 to 999 contain a 0. The 54 with exactly two distinct digits (6 for
        ' each of the pairs 0 and 1 to 9) are dropped, which leaves 217. So 000 is kept and 001 is
        ' not.
        f.Chk_d0.Checked = True
        f.qs.Checked = True
        f.btn_getnum.PerformClick()
        Dim zix() As String = f.Tbx_zixian.Text.Split(" "c)
        Assert.Equal(217, zix.Length)
        Assert.Equal(zix.Length.ToString(), f.Lb_result_zix.Text)
        Assert.All(zix, Sub(n) Assert.True(n.Contains("0") And n.Distinct().Count() <> 2))
        Assert.Contains("019", zix) : Assert.Contains("000", zix) : Assert.DoesNotContain("001", zix)
        Dim zux() As String = f.Tbx_zuxian.Text.Split(" "c)
        Assert.Equal(zux.Length.ToString(), f.Lb_result_zux.Text)
        ' The group list keeps one ordering per set of digits, so 019 appears and 091 does not.
        Assert.Contains("019", zux) : Assert.DoesNotContain("091", zux)
        ' After a bet, Lb_save_sn becomes "ok", saving is enabled and Lb_ynsg changes marker.
        Assert.True(f.Lb_save_sn.Text = "ok" And f.Tool_save.Enabled And f.btn_svzixian.Enabled)
        Assert.Equal("unixlalined", f.Lb_ynsg.Text)

        ' Any filter change clears the result, disables saving and puts the marker back to its
        ' state after kill.
        f.Chk_d1.Checked = True
        Assert.Equal("", f.Tbx_zixian.Text)
        Assert.False(f.Lb_save_sn.Text = "ok" Or f.Tool_save.Enabled)
        Assert.Equal("unkillnumed", f.Lb_ynsg.Text)
    End Sub

    <Fact>
    Public Sub ToleranceForgivesTheMissesInsideTheRange()
        Dim f As k3d.Fm1 = Killed()
        f.Chk_rczuxiana.Checked = True
        f.btn_getnum.PerformClick()
        ' Without tolerance the confirm filter removes 213. With the range 1 to 1 it comes back,
        ' and every kept number still holds both 1 and 2.
        Assert.DoesNotContain("213", f.Tbx_zixian.Text.Split(" "c))
        f.Chk_rc_zxa.Checked = True
        f.Cbx_rca.SelectedItem = "1"
        f.Cbx_rcb.SelectedItem = "1"
        f.btn_getnum.PerformClick()
        Dim zix() As String = f.Tbx_zixian.Text.Split(" "c)
        Assert.Contains("213", zix)
        Assert.All(zix, Sub(n) Assert.True(n.Contains("1") And n.Contains("2")))
    End Sub

    <Fact>
    Public Sub BothListsSaveToFilesThatOpenAgain()
        Dim f As k3d.Fm1 = Killed()
        f.Chk_d0.Checked = True
        f.btn_getnum.PerformClick()
        ' A unique temporary folder, so runs do not see each other's files.
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "k3d " & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        ' The dialog's FileName is set in advance, and the accept button then saves to it.
        f.SaveFdlg1.FileName = IO.Path.Combine(dir, "直选.txt")
        Answer(Sub() f.btn_svzixian.PerformClick())
        f.SaveFdlg1.FileName = IO.Path.Combine(dir, "组选.txt")
        ' Cancelling the dialog writes no file.
        Answer(Sub() f.Btn_svzuxian.PerformClick(), DialogResult.Cancel)
        Assert.Equal(f.Tbx_zixian.Text, IO.File.ReadAllText(IO.Path.Combine(dir, "直选.txt")))
        Assert.False(IO.File.Exists(IO.Path.Combine(dir, "组选.txt")))
        Answer(Sub() f.Btn_svzuxian.PerformClick())
        Assert.Equal(f.Tbx_zuxian.Text, IO.File.ReadAllText(IO.Path.Combine(dir, "组选.txt")))

        f.OpenF1.FileName = IO.Path.Combine(dir, "直选.txt")
        ' Opening an existing list shows no message. A missing path reports 不存在.
        Assert.Equal("", Answer(Sub() f.Tool_openfile.PerformClick()))
        f.OpenF1.FileName = IO.Path.Combine(dir, "none.txt")
        Assert.Contains("不存在", Answer(Sub() f.Tool_openfile.PerformClick()))
        IO.Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub PrizeWindowAnswersForAListedAndAnUnlistedNumber()
        Dim f As k3d.Fm1 = Killed()
        ' The prize window needs a finished bet first.
        Assert.Contains("请先完成算号操作", Answer(Sub() f.Tool_ward.PerformClick()))
        f.Chk_d0.Checked = True
        f.btn_getnum.PerformClick()
        Dim shown As New List(Of String)
        Dim said As String = Answer(Sub() f.Tool_ward.PerformClick(),
                                    onForm:=Sub(d)
                                                ' Message boxes raised inside the window are
                                                ' answered OK here, while Answer still collects
                                                ' their texts.
                                                If TypeOf d IsNot k3d.war Then d.DialogResult = DialogResult.OK : Exit Sub
                                                Dim w As k3d.war = d
                                                ' "" fails the ### pattern and only raises the
                                                ' message. The first label check after it is not
                                                ' asserted.
                                                For Each n As String In {"", "109", "901", "123"}
                                                    w.Tbx_award.Text = n
                                                    w.Btn_award.PerformClick()
                                                    shown.Add(w.Lb_zix.Text & " " & w.Lb_zux.Text)
                                                Next
                                                w.Close()
                                            End Sub)
        Assert.Contains("三位数字", said)
        ' 109 and 901 each contain a 0 and three distinct digits, so both lists hold them. 123 has
        ' no 0 and is in neither list.
        Assert.Equal("直选: 中奖! 组选: 中奖!", shown(1))
        Assert.Equal("直选: 中奖! 组选: 中奖!", shown(2))
        Assert.Equal("直选: 未中 组选: 未中", shown(3))
    End Sub

    <Fact>
    Public Sub RegistrationRefusesEveryKey()
        Dim f As k3d.Fm1 = NewFm1()
        Dim said As String = Answer(Sub() f.Tool_key.PerformClick(),
                                    onForm:=Sub(d)
                                                If TypeOf d IsNot k3d.reg Then d.DialogResult = DialogResult.OK : Exit Sub
                                                Dim r As k3d.reg = d
                                                ' Any key text is refused. The menu item stays
                                                ' visible because the program remains unregistered.
                                                r.Tbx_key.Text = "K3D-2009-0001"
                                                r.Btn_reg.PerformClick()
                                                r.Close()
                                            End Sub)
        Assert.Contains("无效", said)
        Assert.True(f.Tool_key.Visible)
    End Sub

    <Fact>
    Public Sub HelpAndAboutOpen()
        Dim f As k3d.Fm1 = NewFm1()
        ' Help opens without any message box. About shows the main window's title as its name.
        Assert.Equal("", Answer(Sub() f.Tool_help.PerformClick()))
        Dim title As String = Nothing
        Answer(Sub() f.Tool_about.PerformClick(), onForm:=Sub(d)
                                                              title = CType(d, k3d.about).Lb_name.Text
                                                              d.Close()
                                                          End Sub)
        Assert.Equal(f.Text, title)
    End Sub
End Class
