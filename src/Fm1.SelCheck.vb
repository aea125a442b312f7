Option Strict Off
Option Explicit On

Partial Public Class Fm1
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Handles a change of one box, sn, and keeps linked boxes consistent. In "killnumed" mode with
    ''' Tool_key hidden it links the Chk_rc boxes to their groups, asks before conflicting choices
    ''' and enforces the limits. In "unkillnumed" mode with Tool_key visible it only enforces the
    ''' limits. In every case it then applies the q6/qs pairing, the colours and the clear-all
    ''' state. Any tick may be undone here.
    ''' </summary>
    Sub Sel_check(ByVal sn As CheckBox)

        ' One counter per group, each filled by a loop that counts the whole group after the
        ' user's change: nor for favourites 0 to 9, nor1, nor2 and norf for the three position
        ' groups, nork, nork1, noras1, norbs and norbg for the groups from 40 to 89, and norx for
        ' the twelve pattern boxes. nork, nor1 and nor2 are reused for other counts near the end.
        Dim nor, nork, nor1, nor2, norf, nork1, noras1, norbs, norx As Integer
        Dim norbg, k As Integer
        ' Bounds are inclusive, so this holds 115 boxes, 0 to 114. The groups of ten start at 0,
        ' 10, 20 and so on up to 80, so digit n of a group sits at base + n. Slots 90 to 101 are
        ' the twelve pattern boxes and 102 to 114 the Chk_rc and chk_rc boxes.
        Dim Chck(114) As CheckBox
        ' Filled from index 1; slot 0 stays Nothing and is never read.
        Dim rads(4) As RadioButton


        ' The table is rebuilt on every call, so slot k always refers to the live control. Adding
        ' or moving a box means changing this table and the bounds of every loop and Is-test that
        ' uses it.
        Chck(0) = Chk_d0 : Chck(1) = Chk_d1 : Chck(2) = Chk_d2 : Chck(3) = Chk_d3 : Chck(4) = Chk_d4 : Chck(5) = Chk_d5 : Chck(6) = Chk_d6 : Chck(7) = Chk_d7 : Chck(8) = Chk_d8 : Chck(9) = Chk_d9
        Chck(10) = bb0 : Chck(11) = bb1 : Chck(12) = bb2 : Chck(13) = bb3 : Chck(14) = bb4 : Chck(15) = bb5 : Chck(16) = bb6 : Chck(17) = bb7 : Chck(18) = bb8 : Chck(19) = bb9
        Chck(20) = s0 : Chck(21) = s1 : Chck(22) = s2 : Chck(23) = s3 : Chck(24) = s4 : Chck(25) = s5 : Chck(26) = s6 : Chck(27) = s7 : Chck(28) = s8 : Chck(29) = s9
        Chck(30) = g0 : Chck(31) = g1 : Chck(32) = g2 : Chck(33) = g3 : Chck(34) = g4 : Chck(35) = g5 : Chck(36) = g6 : Chck(37) = g7 : Chck(38) = g8 : Chck(39) = g9
        Chck(40) = h0 : Chck(41) = h1 : Chck(42) = h2 : Chck(43) = h3 : Chck(44) = h4 : Chck(45) = h5 : Chck(46) = h6 : Chck(47) = h7 : Chck(48) = h8 : Chck(49) = h9
        Chck(50) = k0 : Chck(51) = k1 : Chck(52) = k2 : Chck(53) = k3 : Chck(54) = k4 : Chck(55) = k5 : Chck(56) = k6 : Chck(57) = k7 : Chck(58) = k8 : Chck(59) = k9
        Chck(60) = Chk_c0 : Chck(61) = Chk_c1 : Chck(62) = Chk_c2 : Chck(63) = Chk_c3 : Chck(64) = Chk_c4 : Chck(65) = Chk_c5 : Chck(66) = Chk_c6 : Chck(67) = Chk_c7 : Chck(68) = Chk_c8 : Chck(69) = Chk_c9
        Chck(70) = bs0 : Chck(71) = bs1 : Chck(72) = bs2 : Chck(73) = bs3 : Chck(74) = bs4 : Chck(75) = bs5 : Chck(76) = bs6 : Chck(77) = bs7 : Chck(78) = bs8 : Chck(79) = bs9
        Chck(80) = sw0 : Chck(81) = sw1 : Chck(82) = sw2 : Chck(83) = sw3 : Chck(84) = sw4 : Chck(85) = sw5 : Chck(86) = sw6 : Chck(87) = sw7 : Chck(88) = sw8 : Chck(89) = sw9
        Chck(90) = q6 : Chck(91) = qs : Chck(92) = qj : Chck(93) = qr : Chck(94) = qz : Chck(95) = qh : Chck(96) = qd : Chck(97) = qx : Chck(98) = q0 : Chck(99) = q1 : Chck(100) = q2 : Chck(101) = qc
        Chck(102) = Chk_rcdanma : Chck(103) = Chk_rck1ma : Chck(104) = Chk_rchewei : Chck(105) = Chk_rckuadu : Chck(106) = Chk_rccha
        Chck(107) = chk_rchebaishi : Chck(108) = chk_rchebaige : Chck(109) = Chk_rczuxiana : Chck(110) = Chk_rczuxianb : Chck(111) = Chk_rczuxianc
        Chck(112) = Chk_rcdwzhbaishi : Chck(113) = Chk_rcdwzhshige : Chck(114) = Chk_rcdwzhbaige

        ' The radio buttons are only read at the end, to decide whether clear-all stays enabled.
        rads(1) = Rad_0 : rads(2) = Rad_1 : rads(3) = Rad_2 : rads(4) = Rad_3

        ' Each counting loop below only adds, so each counter must start from zero on every call.
        nork = 0
        nor1 = 0
        nor2 = 0
        norf = 0
        noras1 = 0
        norbs = 0
        nor = 0
        norbg = 0
        S_cln_result()
        ' Every call turns both save buttons off; nothing in this method turns them back on.
        btn_svzixian.Enabled = False
        Btn_svzuxian.Enabled = False

        '--------------------杀号并检查胆号，保证杀、胆不同时出现在同个位置.
        '---------------------------------------------选择杀号时---------------------------------------------

        If Tool_key.Visible = False And Lb_ynsg.Text = "killnumed" Then
            '------------------------------------胆码区--------开始
            '                 胆码检查
            If sn Is Chck(0) Or sn Is Chck(1) Or sn Is Chck(2) Or sn Is Chck(3) Or sn Is Chck(4) Or sn Is Chck(5) Or sn Is Chck(6) Or sn Is Chck(7) Or sn Is Chck(8) Or sn Is Chck(9) Then
                ' Chk_rcdanma shows whether all three digits named in lb_dan1 to lb_dan3 are
                ' ticked favourites. Those labels must hold 0 to 9: Val gives 0 for text that is
                ' not a number, and any other value indexes a different group or passes 114 and
                ' throws.
                If Chck(Val(lb_dan1.Text)).Checked And Chck(Val(lb_dan2.Text)).Checked And Chck(Val(lb_dan3.Text)).Checked Then
                    ' For example, with the labels reading 1, 4 and 7, ticking Chk_d7 while Chk_d1
                    ' and Chk_d4 are ticked sets Chk_rcdanma. Unticking any one of the three
                    ' clears it. The ElseIf is the exact complement of the If.
                    Chk_rcdanma.Checked = True
                ElseIf Chck(Val(lb_dan1.Text)).Checked = False Or Chck(Val(lb_dan2.Text)).Checked = False Or Chck(Val(lb_dan3.Text)).Checked = False Then
                    Chk_rcdanma.Checked = False
                End If
            End If
            ' Counts all ten favourite boxes whatever box changed. The limit below only acts when
            ' sn is one of them.
            For k = 0 To 9

                If Chck(k).Checked = True Then

                    nor = nor + 1
                End If
            Next
            If sn Is Chck(0) Or sn Is Chck(1) Or sn Is Chck(2) Or sn Is Chck(3) Or sn Is Chck(4) Or sn Is Chck(5) Or sn Is Chck(6) Or sn Is Chck(7) Or sn Is Chck(8) Or sn Is Chck(9) Then
                ' The count is taken after the user's tick, so a fifth favourite counts 5 and is
                ' undone. Only a tick on a favourite box itself is undone here.
                If nor > 4 Then
                    ' The message is modal, so the untick happens only after it is dismissed.
                    MsgBox("最多允许选定4个胆号!", MsgBoxStyle.Information, "胆太多会坏事的...")
                    sn.Checked = False

                End If
            End If
            '--------------------------------------------------------------------胆码区--------结束
            ' '--------------------------------------杀1码区--------开始
            If sn Is Chk_rck1ma Then
                ' Killing digit d means ticking it in all three position groups. With lb_k1ma
                ' reading "3" that is boxes 13, 23 and 33. If d is also ticked as a favourite the
                ' user must choose. Cancel unticks Chk_rck1ma and all three position boxes.
                If Chk_rck1ma.Checked = True And Chck(Val(lb_k1ma.Text)).Checked = True Then
                    ' The prompt shows the digit from lb_k1ma and waits for OK or Cancel before
                    ' anything changes.
                    Dim Rst As MsgBoxResult = MsgBox("提醒:" & vbCrLf & vbCrLf & "您如果决定杀掉号码【" & Val(lb_k1ma.Text) & "】," & vbCrLf & "那么对胆码【" & Val(lb_k1ma.Text) & "】的选择将会被清除!" & vbCrLf & "您确定选择【" & Val(lb_k1ma.Text) & "】作为杀号吗?" & vbCrLf & vbCrLf & "杀掉请按‘确定’,否则请按‘取消’!", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "谨慎操作...")
                    If Rst = MsgBoxResult.Ok Then
                        ' On OK the favourite for digit d is unticked before its three position
                        ' boxes are ticked, so the digit is never both favoured and killed once
                        ' this branch ends.
                        Chk_rck1ma.Checked = True
                        Chck(Val(lb_k1ma.Text)).Checked = False
                        Chck((Val(lb_k1ma.Text) + 10)).Checked = True
                        Chck((Val(lb_k1ma.Text) + 20)).Checked = True
                        Chck((Val(lb_k1ma.Text) + 30)).Checked = True
                    Else
                        ' On Cancel, Chk_rck1ma is reverted along with the three position boxes,
                        ' for example 13, 23 and 33 when lb_k1ma reads 3.
                        Chk_rck1ma.Checked = False
                        Chck((Val(lb_k1ma.Text) + 10)).Checked = False
                        Chck((Val(lb_k1ma.Text) + 20)).Checked = False
                        Chck((Val(lb_k1ma.Text) + 30)).Checked = False
                    End If
                ElseIf Chk_rck1ma.Checked = True And Chck(Val(lb_k1ma.Text)).Checked = False Then
                    ' There is no conflicting favourite here, so the three boxes are ticked
                    ' without a prompt. For example, a digit of 5 ticks 15, 25 and 35.
                    Chck((Val(lb_k1ma.Text) + 10)).Checked = True
                    Chck((Val(lb_k1ma.Text) + 20)).Checked = True
                    Chck((Val(lb_k1ma.Text) + 30)).Checked = True
                ElseIf Chk_rck1ma.Checked = False Then
                    ' All three must be ticked before any is cleared. A digit killed by hand in
                    ' only one or two positions keeps those ticks when Chk_rck1ma is unticked.
                    If Chck((Val(lb_k1ma.Text) + 10)).Checked = True And Chck((Val(lb_k1ma.Text) + 20)).Checked = True And Chck((Val(lb_k1ma.Text) + 30)).Checked = True Then
                        Chck((Val(lb_k1ma.Text) + 10)).Checked = False
                        Chck((Val(lb_k1ma.Text) + 20)).Checked = False
                        Chck((Val(lb_k1ma.Text) + 30)).Checked = False
                    End If
                End If
            End If

            '--------------------------------------百位码-----------开始
            For k = 10 To 19
                ' nor1 reaches 10 only when every box from 10 to 19 is ticked, counting the tick
                ' just made.
                If Chck(k).Checked = True Then
                    nor1 = nor1 + 1
                End If
            Next

            ' Ticking all ten boxes of a group is refused: the tenth tick is undone after the
            ' message. The same rule is repeated for every group of ten below, in both modes.
            If nor1 > 9 And (sn Is Chck(10) Or sn Is Chck(11) Or sn Is Chck(12) Or sn Is Chck(13) Or sn Is Chck(14) Or sn Is Chck(15) Or sn Is Chck(16) Or sn Is Chck(17) Or sn Is Chck(18) Or sn Is Chck(19)) Then
                S_msg_baoliu("百位号码")
                sn.Checked = False
            End If
            '-------------------------------------百位码--------结束
            '-------------------------------------十位码----------开始

            For k = 20 To 29
                If Chck(k).Checked = True Then
                    nor2 = nor2 + 1
                End If
            Next


            If nor2 > 9 And (sn Is Chck(20) Or sn Is Chck(21) Or sn Is Chck(22) Or sn Is Chck(23) Or sn Is Chck(24) Or sn Is Chck(25) Or sn Is Chck(26) Or sn Is Chck(27) Or sn Is Chck(28) Or sn Is Chck(29)) Then
                S_msg_baoliu("十位号码")
                sn.Checked = False

            End If
            '-------------------------------------十位码--------结束
            '------------------------------------个位码----------开始

            For k = 30 To 39
                If Chck(k).Checked = True Then
                    norf = norf + 1
                End If
            Next

            If norf > 9 And (sn Is Chck(30) Or sn Is Chck(31) Or sn Is Chck(32) Or sn Is Chck(33) Or sn Is Chck(34) Or sn Is Chck(35) Or sn Is Chck(36) Or sn Is Chck(37) Or sn Is Chck(38) Or sn Is Chck(39)) Then
                S_msg_baoliu("个位号码")
                sn.Checked = False

            End If


            '----------------------------------------------个位码--------结束
            '----------------------------------------------杀1行1码检查 时-----------开始
            If sn Is Chck(10) Or sn Is Chck(11) Or sn Is Chck(12) Or sn Is Chck(13) Or sn Is Chck(14) Or sn Is Chck(15) Or sn Is Chck(16) Or sn Is Chck(17) Or sn Is Chck(18) Or sn Is Chck(19) Or sn Is Chck(20) Or sn Is Chck(21) Or sn Is Chck(22) Or sn Is Chck(23) Or sn Is Chck(24) Or sn Is Chck(25) Or sn Is Chck(26) Or sn Is Chck(27) Or sn Is Chck(28) Or sn Is Chck(29) Or sn Is Chck(30) Or sn Is Chck(31) Or sn Is Chck(32) Or sn Is Chck(33) Or sn Is Chck(34) Or sn Is Chck(35) Or sn Is Chck(36) Or sn Is Chck(37) Or sn Is Chck(38) Or sn Is Chck(39) Then

                ' Relies on each position box's text being its digit, so s7 reads 7 and the check
                ' covers boxes 17, 27 and 37. The prompt appears only when that digit is now
                ' excluded in all three positions and is also a favoured digit. OK drops the
                ' favourite; Cancel undoes this tick.
                If Chck(10 + Val(sn.Text)).Checked = True And Chck(20 + Val(sn.Text)).Checked = True And Chck(30 + Val(sn.Text)).Checked = True Then
                    ' A digit killed in all three positions but not favoured passes with no
                    ' prompt. Only the overlap with a favourite asks.
                    If Chck(Val(sn.Text)).Checked = True Then
                        Dim Rst2 As MsgBoxResult = MsgBox("提醒:" & vbCrLf & vbCrLf & "您如果决定杀掉号码【" & Val(sn.Text) & "】," & vbCrLf & "那么对胆码【" & Val(sn.Text) & "】的选择将会被清除!" & vbCrLf & "您确定选择【" & Val(sn.Text) & "】作为杀号吗?" & vbCrLf & vbCrLf & "杀掉请按‘确定’,否则请按‘取消’!", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "谨慎操作...")
                        If Rst2 = MsgBoxResult.Ok Then
                            ' OK keeps the position tick and drops the favourite at index
                            ' Val(sn.Text). For example, s7 clears Chk_d7.
                            Chck(Val(sn.Text)).Checked = False
                        Else
                            ' Cancel reverts only the box just ticked. The other two position
                            ' boxes for that digit stay ticked.
                            sn.Checked = False
                        End If
                    End If
                End If
            End If

            ' Runs after any position change, including a tick just undone above. Chk_rck1ma ends
            ' up ticked exactly when the lb_k1ma digit is ticked in all three position groups.
            If sn Is Chck(10) Or sn Is Chck(11) Or sn Is Chck(12) Or sn Is Chck(13) Or sn Is Chck(14) Or sn Is Chck(15) Or sn Is Chck(16) Or sn Is Chck(17) Or sn Is Chck(18) Or sn Is Chck(19) Or sn Is Chck(20) Or sn Is Chck(21) Or sn Is Chck(22) Or sn Is Chck(23) Or sn Is Chck(24) Or sn Is Chck(25) Or sn Is Chck(26) Or sn Is Chck(27) Or sn Is Chck(28) Or sn Is Chck(29) Or sn Is Chck(30) Or sn Is Chck(31) Or sn Is Chck(32) Or sn Is Chck(33) Or sn Is Chck(34) Or sn Is Chck(35) Or sn Is Chck(36) Or sn Is Chck(37) Or sn Is Chck(38) Or sn Is Chck(39) Then
                ' The two branches are complements. With lb_k1ma reading 3, unticking g3 clears
                ' Chk_rck1ma even when Chk_rck1ma set the three boxes itself.
                If Chck((Val(lb_k1ma.Text) + 10)).Checked = False Or Chck((Val(lb_k1ma.Text) + 20)).Checked = False Or Chck((Val(lb_k1ma.Text) + 30)).Checked = False Then
                    Chk_rck1ma.Checked = False
                ElseIf Chck((Val(lb_k1ma.Text) + 10)).Checked = True And Chck((Val(lb_k1ma.Text) + 20)).Checked = True And Chck((Val(lb_k1ma.Text) + 30)).Checked = True Then
                    Chk_rck1ma.Checked = True
                End If
            End If

            '--------------------------------------杀1码-------------结束  

            '------------------------------------和尾码 ---------开始
            If sn Is Chk_rchewei Then
                ' Chk_rchewei mirrors one box of the 40 to 49 group, chosen by Lb_hewei. A label
                ' reading 6 gives box 46 (h6). As with every Lb_ label used this way, the value
                ' must be 0 to 9, or another group's box or an out-of-range index is used.
                If Chk_rchewei.Checked = True Then
                    Chck(40 + Val(Lb_hewei.Text)).Checked = True
                ElseIf Chk_rchewei.Checked = False Then
                    ' Unticking Chk_rchewei unticks that box, whether it was ticked through
                    ' Chk_rchewei or by hand.
                    Chck(40 + Val(Lb_hewei.Text)).Checked = False
                End If

            End If
            '--------------- 如果手工杀掉相应号码，则对应复选框不选:
            If sn Is Chck(40) Or sn Is Chck(41) Or sn Is Chck(42) Or sn Is Chck(43) Or sn Is Chck(44) Or sn Is Chck(45) Or sn Is Chck(46) Or sn Is Chck(47) Or sn Is Chck(48) Or sn Is Chck(49) Then


                ' This is the reverse link. Any change in 40 to 49 recomputes Chk_rchewei from box
                ' 40 + Lb_hewei alone, so ticking another box of the group leaves Chk_rchewei as
                ' it was.
                If Chck(40 + Val(Lb_hewei.Text)).Checked = True Then
                    Chk_rchewei.Checked = True

                ElseIf Chck(40 + Val(Lb_hewei.Text)).Checked = False Then
                    Chk_rchewei.Checked = False
                End If
            End If
            '------------------------------------------------------------
            For k = 40 To 49

                ' The count is taken after both links have run, so it includes a box ticked
                ' through Chk_rchewei.
                If Chck(k).Checked = True Then
                    nork = nork + 1
                End If
            Next

            If nork > 9 And (sn Is Chck(40) Or sn Is Chck(41) Or sn Is Chck(42) Or sn Is Chck(43) Or sn Is Chck(44) Or sn Is Chck(45) Or sn Is Chck(46) Or sn Is Chck(47) Or sn Is Chck(48) Or sn Is Chck(49)) Then
                S_msg_baoliu("和尾值")
                sn.Checked = False
            End If


            '--------------------------------------------跨度码--------开始
            If sn Is Chk_rckuadu Then
                ' Same two-way link as Chk_rchewei, using Lb_kuadu and the 50 to 59 group. A label
                ' reading 2 drives box 52 (k2).
                If Chk_rckuadu.Checked = True Then
                    Chck(50 + Val(Lb_kuadu.Text)).Checked = True
                ElseIf Chk_rckuadu.Checked = False Then
                    Chck(50 + Val(Lb_kuadu.Text)).Checked = False
                End If
            End If

            '--------------- 如果手工杀掉相应号码，则对应复选框不选:
            If sn Is Chck(50) Or sn Is Chck(51) Or sn Is Chck(52) Or sn Is Chck(53) Or sn Is Chck(54) Or sn Is Chck(55) Or sn Is Chck(56) Or sn Is Chck(57) Or sn Is Chck(58) Or sn Is Chck(59) Then


                ' Recomputed from box 50 + Lb_kuadu only. Changes to the other boxes in 50 to 59
                ' leave Chk_rckuadu matching that one box.
                If Chck(50 + Val(Lb_kuadu.Text)).Checked = True Then
                    Chk_rckuadu.Checked = True

                ElseIf Chck(50 + Val(Lb_kuadu.Text)).Checked = False Then
                    Chk_rckuadu.Checked = False
                End If
            End If
            '---------------------------------------------------------------------------------

            For k = 50 To 59

                ' This counts the 50 to 59 group for the same ten-box limit.
                If Chck(k).Checked = True Then
                    nork1 = nork1 + 1
                End If
            Next

            If nork1 > 9 And (sn Is Chck(50) Or sn Is Chck(51) Or sn Is Chck(52) Or sn Is Chck(53) Or sn Is Chck(54) Or sn Is Chck(55) Or sn Is Chck(56) Or sn Is Chck(57) Or sn Is Chck(58) Or sn Is Chck(59)) Then
                S_msg_baoliu("跨度值")
                sn.Checked = False

            End If
            '------------------------------------十十差码------------------------------
            If sn Is Chk_rccha Then
                ' Same pattern for Lb_kcha and the Chk_c boxes 60 to 69. A label reading 4 drives
                ' box 64.
                If Chk_rccha.Checked = True Then
                    Chck(60 + Val(Lb_kcha.Text)).Checked = True
                ElseIf Chk_rccha.Checked = False Then
                    Chck(60 + Val(Lb_kcha.Text)).Checked = False
                End If

            End If

            If sn Is Chck(60) Or sn Is Chck(61) Or sn Is Chck(62) Or sn Is Chck(63) Or sn Is Chck(64) Or sn Is Chck(65) Or sn Is Chck(66) Or sn Is Chck(67) Or sn Is Chck(68) Or sn Is Chck(69) Then
                ' This keeps Chk_rccha equal to the state of box 60 + Lb_kcha after any change in
                ' 60 to 69.
                If Chck(60 + Val(Lb_kcha.Text)).Checked = True Then
                    Chk_rccha.Checked = True
                ElseIf Chck(60 + Val(Lb_kcha.Text)).Checked = False Then
                    Chk_rccha.Checked = False
                End If
            End If

            For k = 60 To 69

                ' Counted after the Chk_rccha link, like the groups above.
                If Chck(k).Checked = True Then
                    noras1 = noras1 + 1
                End If
            Next

            If noras1 > 9 And (sn Is Chck(60) Or sn Is Chck(61) Or sn Is Chck(62) Or sn Is Chck(63) Or sn Is Chck(64) Or sn Is Chck(65) Or sn Is Chck(66) Or sn Is Chck(67) Or sn Is Chck(68) Or sn Is Chck(69)) Then
                S_msg_baoliu("十/个差")
                sn.Checked = False
            End If

            '------------------------------------十十差码---------------------------------
            '------------------------------------百十合---------------------------------

            If sn Is chk_rchebaishi Then
                ' Same pattern for Lb_khe_bs and the bs boxes 70 to 79. A label reading 9 drives
                ' box 79.
                If chk_rchebaishi.Checked = True Then
                    Chck(70 + Val(Lb_khe_bs.Text)).Checked = True
                ElseIf chk_rchebaishi.Checked = False Then
                    Chck(70 + Val(Lb_khe_bs.Text)).Checked = False
                End If

            End If

            If sn Is Chck(70) Or sn Is Chck(71) Or sn Is Chck(72) Or sn Is Chck(73) Or sn Is Chck(74) Or sn Is Chck(75) Or sn Is Chck(76) Or sn Is Chck(77) Or sn Is Chck(78) Or sn Is Chck(79) Then

                ' This keeps chk_rchebaishi equal to box 70 + Lb_khe_bs after any change in the bs
                ' group.
                If Chck(70 + Val(Lb_khe_bs.Text)).Checked = True Then
                    chk_rchebaishi.Checked = True
                ElseIf Chck(70 + Val(Lb_khe_bs.Text)).Checked = False Then
                    chk_rchebaishi.Checked = False
                End If
            End If

            For k = 70 To 79

                ' This counts the bs group for the ten-box limit.
                If Chck(k).Checked = True Then
                    norbs = norbs + 1
                End If
            Next

            If norbs > 9 And (sn Is Chck(70) Or sn Is Chck(71) Or sn Is Chck(72) Or sn Is Chck(73) Or sn Is Chck(74) Or sn Is Chck(75) Or sn Is Chck(76) Or sn Is Chck(77) Or sn Is Chck(78) Or sn Is Chck(79)) Then
                S_msg_baoliu("百/十合")
                sn.Checked = False

            End If

            '------------------------------------百/个-----------

            If sn Is chk_rchebaige Then
                ' Same pattern for Lb_khe_bg and the sw boxes 80 to 89. A label reading 0 drives
                ' box 80.
                If chk_rchebaige.Checked = True Then
                    Chck(80 + Val(Lb_khe_bg.Text)).Checked = True
                ElseIf chk_rchebaige.Checked = False Then
                    Chck(80 + Val(Lb_khe_bg.Text)).Checked = False
                End If
            End If


            If sn Is Chck(80) Or sn Is Chck(81) Or sn Is Chck(82) Or sn Is Chck(83) Or sn Is Chck(84) Or sn Is Chck(85) Or sn Is Chck(86) Or sn Is Chck(87) Or sn Is Chck(88) Or sn Is Chck(89) Then

                ' This keeps chk_rchebaige equal to box 80 + Lb_khe_bg after any change in the sw
                ' group.
                If Chck(80 + Val(Lb_khe_bg.Text)).Checked = True Then
                    chk_rchebaige.Checked = True
                ElseIf Chck(80 + Val(Lb_khe_bg.Text)).Checked = False Then
                    chk_rchebaige.Checked = False
                End If
            End If

            For k = 80 To 89

                ' This counts the sw group for the ten-box limit.
                If Chck(k).Checked = True Then
                    norbg = norbg + 1

                End If
            Next

            If norbg > 9 And (sn Is Chck(80) Or sn Is Chck(81) Or sn Is Chck(82) Or sn Is Chck(83) Or sn Is Chck(84) Or sn Is Chck(85) Or sn Is Chck(86) Or sn Is Chck(87) Or sn Is Chck(88) Or sn Is Chck(89)) Then
                S_msg_baoliu("百/个合")
                sn.Checked = False
            End If

            '--------------形快码---------------
            For k = 90 To 101

                ' norx covers the twelve pattern boxes, q6 through qc.
                If Chck(k).Checked = True Then
                    norx = norx + 1
                End If
            Next

            ' Pattern boxes have no hard limit. Ticking 11 or all 12 only shows a warning, and the
            ' tick stays.
            If norx > 10 And (sn Is Chck(90) Or sn Is Chck(91) Or sn Is Chck(92) Or sn Is Chck(93) Or sn Is Chck(94) Or sn Is Chck(95) Or sn Is Chck(96) Or sn Is Chck(97) Or sn Is Chck(98) Or sn Is Chck(99) Or sn Is Chck(100) Or sn Is Chck(101)) Then
                MsgBox("提醒:" & vbCrLf & "杀形态项目一般不要全选." & vbCrLf & "如果全选,虽然过滤效率很高,但风险极大!" & vbCrLf & "建议投注时至少有1-3项不要选择.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "谨慎选择...")
            End If


            ' Ticking Chk_rcdanma ticks the three digits named by lb_dan1 to lb_dan3 as
            ' favourites.
            If sn Is Chk_rcdanma Then
                If Chk_rcdanma.Checked = True Then
                    ' The four-favourite check above runs only when sn is itself a favourite box,
                    ' so it does not count these three ticks in this call.
                    Chck(Val(lb_dan1.Text)).Checked = True
                    Chck(Val(lb_dan2.Text)).Checked = True
                    Chck(Val(lb_dan3.Text)).Checked = True
                ElseIf Chk_rcdanma.Checked = False Then
                    ' Unticking Chk_rcdanma clears the three digits only when all three are
                    ' ticked, so a partial set made by hand is kept.
                    If Chck(Val(lb_dan1.Text)).Checked = True And Chck(Val(lb_dan2.Text)).Checked = True And Chck(Val(lb_dan3.Text)).Checked = True Then
                        Chck(Val(lb_dan1.Text)).Checked = False
                        Chck(Val(lb_dan2.Text)).Checked = False
                        Chck(Val(lb_dan3.Text)).Checked = False
                    ElseIf Chck(Val(lb_dan1.Text)).Checked = False Or Chck(Val(lb_dan2.Text)).Checked = False Or Chck(Val(lb_dan3.Text)).Checked = False Then
                    End If
                End If
            End If
            '------------------------------------------------------------------------------
            '-----杀一行一码的优先级高-----
            For k = 0 To 9
                If Chck(k).Checked = True Then
                    nor2 = nor2 + 1
                End If
            Next

            ' A favoured digit already ticked in all three position groups needs confirmation. OK
            ' keeps the favourite and unticks the three position boxes; Cancel undoes the tick.
            ' This runs after the four-favourite limit, so a tick undone there never reaches the
            ' prompt.
            If sn Is Chck(0) Or sn Is Chck(1) Or sn Is Chck(2) Or sn Is Chck(3) Or sn Is Chck(4) Or sn Is Chck(5) Or sn Is Chck(6) Or sn Is Chck(7) Or sn Is Chck(8) Or sn Is Chck(9) Then
                ' CDbl throws on text that is not a number, where Val would give 0, so the
                ' favoured boxes' text must be numeric.
                If Chck(Val(sn.Text)).Checked = True And Chck(10 + CDbl(sn.Text)).Checked = True And Chck(20 + CDbl(sn.Text)).Checked = True And Chck(30 + CDbl(sn.Text)).Checked = True Then
                    ' The digit is rebuilt from sn.Text for each index. Chk_d4 with text 4 tests
                    ' boxes 4, 14, 24 and 34.
                    Dim Rst3 As MsgBoxResult = MsgBox("提醒:" & vbCrLf & vbCrLf & "[百十个]位已全杀【" & Val(sn.Text) & "】,您如果又想选择该号为胆," & vbCrLf & "则[百十个]杀号位上对【" & Val(sn.Text) & "】!" & vbCrLf & "您确定选择【" & Val(sn.Text) & "】为胆号吗?" & vbCrLf & vbCrLf & "选择该号为胆请按‘确定’,否则请按‘取消’!", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "谨慎操作...")
                    If Rst3 = MsgBoxResult.Ok Then
                        ' Setting sn back to ticked leaves it unchanged, since the condition above
                        ' already required it to be ticked. The OK path only clears the three
                        ' position boxes.
                        sn.Checked = True
                        Chck(10 + Val(sn.Text)).Checked = False
                        Chck(20 + Val(sn.Text)).Checked = False
                        Chck(30 + Val(sn.Text)).Checked = False
                    Else
                        sn.Checked = False
                    End If

                End If

            End If

            '---------------------------------------------------------------------------------------------
            '-----------------------------------------非选择杀号时---------------------------------------------
        ElseIf Tool_key.Visible And Lb_ynsg.Text = "unkillnumed" Then

            '--------------胆码区-------------------------开始
            For k = 0 To 9

                ' In this mode no Chk_rc box is linked to its group and no favourite-versus-kill
                ' prompt appears. Only the same limits as above are applied. If neither mode
                ' matches, for example Tool_key visible while Lb_ynsg reads killnumed, no checks
                ' run at all and only the steps after this block take effect.
                If Chck(k).Checked = True Then

                    nor = nor + 1
                End If
            Next
            If sn Is Chck(0) Or sn Is Chck(1) Or sn Is Chck(2) Or sn Is Chck(3) Or sn Is Chck(4) Or sn Is Chck(5) Or sn Is Chck(6) Or sn Is Chck(7) Or sn Is Chck(8) Or sn Is Chck(9) Then
                ' This is the same four-favourite rule as the other mode: the fifth tick on a
                ' favourite box is undone.
                If nor > 4 Then
                    MsgBox("最多允许选定4个胆号!", MsgBoxStyle.Information, "胆太多会坏事的...")
                    sn.Checked = False

                End If
            End If
            '-----------------------------------------------------胆码区--------结束
            '-----------------------------------百位码-----------开始
            For k = 10 To 19
                ' Ticking a position box in this mode leaves Chk_rck1ma as it is, because the link
                ' for it lives only in the killnumed branch.
                If Chck(k).Checked = True Then
                    nor1 = nor1 + 1
                End If
            Next

            If nor1 > 9 And (sn Is Chck(10) Or sn Is Chck(11) Or sn Is Chck(12) Or sn Is Chck(13) Or sn Is Chck(14) Or sn Is Chck(15) Or sn Is Chck(16) Or sn Is Chck(17) Or sn Is Chck(18) Or sn Is Chck(19)) Then
                S_msg_baoliu("百位号码")
                sn.Checked = False
            End If
            '-----------------------------------百位码--------结束
            '-----------------------------------十位码----------开始
            For k = 20 To 29
                ' Same count-then-undo pattern, for the tens group 20 to 29.
                If Chck(k).Checked = True Then
                    nor2 = nor2 + 1
                End If
            Next


            If nor2 > 9 And (sn Is Chck(20) Or sn Is Chck(21) Or sn Is Chck(22) Or sn Is Chck(23) Or sn Is Chck(24) Or sn Is Chck(25) Or sn Is Chck(26) Or sn Is Chck(27) Or sn Is Chck(28) Or sn Is Chck(29)) Then
                S_msg_baoliu("十位号码")
                sn.Checked = False

            End If
            '-------------------------------------十位码--------结束
            '------------------------------------个位码----------开始
            For k = 30 To 39
                ' Same count-then-undo pattern, for the units group 30 to 39.
                If Chck(k).Checked = True Then
                    norf = norf + 1
                End If
            Next

            If norf > 9 And (sn Is Chck(30) Or sn Is Chck(31) Or sn Is Chck(32) Or sn Is Chck(33) Or sn Is Chck(34) Or sn Is Chck(35) Or sn Is Chck(36) Or sn Is Chck(37) Or sn Is Chck(38) Or sn Is Chck(39)) Then
                S_msg_baoliu("个位号码")
                sn.Checked = False

            End If
            '----------------------------------个位码--------结束
            '---------------------------------和尾码 ---------开始
            For k = 40 To 49

                ' The 40 to 49 group is limited here too, but Chk_rchewei is not updated.
                If Chck(k).Checked = True Then
                    nork = nork + 1
                End If
            Next

            If nork > 9 And (sn Is Chck(40) Or sn Is Chck(41) Or sn Is Chck(42) Or sn Is Chck(43) Or sn Is Chck(44) Or sn Is Chck(45) Or sn Is Chck(46) Or sn Is Chck(47) Or sn Is Chck(48) Or sn Is Chck(49)) Then
                S_msg_baoliu("和尾值")
                sn.Checked = False

            End If
            '-----------------------------------跨度码---------
            For k = 50 To 59

                ' The 50 to 59 group is limited without touching Chk_rckuadu.
                If Chck(k).Checked = True Then
                    nork1 = nork1 + 1
                End If
            Next

            If nork1 > 9 And (sn Is Chck(50) Or sn Is Chck(51) Or sn Is Chck(52) Or sn Is Chck(53) Or sn Is Chck(54) Or sn Is Chck(55) Or sn Is Chck(56) Or sn Is Chck(57) Or sn Is Chck(58) Or sn Is Chck(59)) Then
                S_msg_baoliu("跨度值")
                sn.Checked = False

            End If
            '------------------------------------十十差码------------------------------
            For k = 60 To 69

                ' The 60 to 69 group is limited without touching Chk_rccha.
                If Chck(k).Checked = True Then
                    noras1 = noras1 + 1
                End If
            Next

            If noras1 > 9 And (sn Is Chck(60) Or sn Is Chck(61) Or sn Is Chck(62) Or sn Is Chck(63) Or sn Is Chck(64) Or sn Is Chck(65) Or sn Is Chck(66) Or sn Is Chck(67) Or sn Is Chck(68) Or sn Is Chck(69)) Then
                S_msg_baoliu("十/个差")
                sn.Checked = False
            End If

            '------------------------------------十十差码---------------------------------
            '------------------------------------百十合---------------------------------

            For k = 70 To 79

                ' The 70 to 79 group is limited without touching chk_rchebaishi.
                If Chck(k).Checked = True Then
                    norbs = norbs + 1
                End If
            Next

            If norbs > 9 And (sn Is Chck(70) Or sn Is Chck(71) Or sn Is Chck(72) Or sn Is Chck(73) Or sn Is Chck(74) Or sn Is Chck(75) Or sn Is Chck(76) Or sn Is Chck(77) Or sn Is Chck(78) Or sn Is Chck(79)) Then
                S_msg_baoliu("百/十合")
                sn.Checked = False

            End If

            '------------------------------------百/个-----------
            For k = 80 To 89

                ' The 80 to 89 group is limited without touching chk_rchebaige.
                If Chck(k).Checked = True Then
                    norbg = norbg + 1

                End If
            Next

            If norbg > 9 And (sn Is Chck(80) Or sn Is Chck(81) Or sn Is Chck(82) Or sn Is Chck(83) Or sn Is Chck(84) Or sn Is Chck(85) Or sn Is Chck(86) Or sn Is Chck(87) Or sn Is Chck(88) Or sn Is Chck(89)) Then
                S_msg_baoliu("百/个合")
                sn.Checked = False
            End If

            '--------------------------------------------------------
            '--------------形快码---------------
            For k = 90 To 101

                ' As in the other mode, eleven or twelve pattern ticks only warn and never undo.
                If Chck(k).Checked = True Then
                    norx = norx + 1
                End If
            Next

            If norx > 10 And (sn Is Chck(90) Or sn Is Chck(91) Or sn Is Chck(92) Or sn Is Chck(93) Or sn Is Chck(94) Or sn Is Chck(95) Or sn Is Chck(96) Or sn Is Chck(97) Or sn Is Chck(98) Or sn Is Chck(99) Or sn Is Chck(100) Or sn Is Chck(101)) Then
                MsgBox("提醒:" & vbCrLf & "杀形态项目一般不要全选." & vbCrLf & "如果全选,虽然过滤效率很高,但风险极大!" & vbCrLf & "建议投注时至少有1-3项不要选择.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "谨慎选择...")
            End If

        End If


        '------------------------------------------定位区-形态-------------------
        If sn Is q6 And q6.Checked = True Then
            ' This runs in every mode, after the limits, so it sees q6 as the user left it.
            qs.Checked = False
            If q6.Checked = False Then
                qs.Checked = True
            End If

        End If

        ' This is the mirror of the q6 rule: ticking qs clears q6.
        If sn Is qs And qs.Checked = True Then
            q6.Checked = False
            If qs.Checked = False Then
                q6.Checked = True
            End If

        End If
        '----------------------------------------------------------------------------------
        '-------- 结果显示  ------------
        '返回结果数字的显示颜色  开始
        For k = 0 To 9
            If Chck(k).Checked = True Then
                Chck(k).ForeColor = Color.Red
            Else
                Chck(k).ForeColor = Color.Black
            End If
        Next
        ' Each unticked box is set back to black, so a box unticked by a limit or a link loses its
        ' highlight here.
        For k = 10 To 101
            If Chck(k).Checked = True Then
                Chck(k).ForeColor = Color.Magenta
            Else
                Chck(k).ForeColor = Color.Black
            End If
        Next
        '---------------------------------
        '返回结果数字的显示颜色  结束
        nork = 0 : nor2 = 0
        ' nork counts the ticked boxes out of all 115. The radio-button loop sits inside the box
        ' loop, so each checked radio adds 115 to nor2. For example, with only Rad_2 checked and
        ' no boxes ticked, nork is 0 and nor2 is 115. Only whether the sum is above zero is used.
        For k = 0 To 114
            If Chck(k).Checked = True Then
                nork = nork + 1
            End If
            For nor1 = 1 To 4
                If rads(nor1).Checked = True Then
                    nor2 = nor2 + 1
                End If
            Next
        Next

        ' Clear-all stays enabled while any of the 115 boxes or any of the four radio buttons is
        ' checked.
        If nork + nor2 > 0 Then
            ' Enabled as soon as one box or one radio button is checked, including boxes ticked
            ' only through a Chk_rc link.
            Btn_clnallchk.Enabled = True
        Else
            ' This is reached only when every box and all four radio buttons are clear.
            Btn_clnallchk.Enabled = False
        End If

    End Sub

End Class
