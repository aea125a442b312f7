' Scores every row of DataGridView1 against the filter settings on this form. S_get_Awardnum first
' loads nine text boxes with the characters of three earlier entries from K3dDataSet1.tb. Each
' s_cal_ routine then walks all grid rows, tests each row with an F_ helper or against a label
' value or checked boxes, and passes the result to S_cal_wridata. S_cal_wridata adds one to column
' 4, column 5 or both. Columns 1 to 3 are read with Val as the row's three positions, and columns
' 4 and 5 are running tallies. Nothing in these routines resets the tallies, so each call adds to
' whatever earlier calls left there.
Option Explicit On
Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    Sub S_get_Awardnum()
        ' The text of cbx_qnum is the key for everything below. It is matched as a string against
        ' column 0 and turned into numbers with Val for the subtraction.
        Dim Qnum As String = cbx_qnum.Text
        Dim prevnum, prevnum2, prevnum3 As String

        ' For the three listed values, the predecessors are written out explicitly because plain
        ' subtraction would not give them. Every other value subtracts 1, 2 and 3. For example,
        ' "2009010" gives "2009009", "2009008" and "2009007". A non-numeric Qnum gives Val 0, so
        ' the lookups use "-1", "-2" and "-3".
        Select Case Qnum
            Case "2009001"
                prevnum = "2008359"
                prevnum2 = "2008358"
                prevnum3 = "2008357"
            Case "2009002"
                prevnum = "2009001"
                prevnum2 = "2008359"
                prevnum3 = "2008358"
            Case "2009003"
                prevnum = "2009002"
                prevnum2 = "2009001"
                prevnum3 = "2008359"
            Case Else
                prevnum = (Val(Qnum) - 1).ToString
                prevnum2 = (Val(Qnum) - 2).ToString
                prevnum3 = (Val(Qnum) - 3).ToString
        End Select

        ' The scan starts at row index 3, so a Qnum held in rows 0–2 never fills the boxes. A draw
        ' whose period is missing from the table or whose column is DBNull leaves its three boxes
        ' unchanged.
        For j As Integer = 3 To K3dDataSet1.tb.Rows.Count - 1
            ' If Qnum appears in several rows, the same lookups run again and write the same
            ' characters, so the result is unchanged.
            If K3dDataSet1.tb.Rows(j).Item(0).ToString = Qnum Then
                ' FindBysnID returns Nothing when the key is absent, which the IsNot test guards
                ' against. The oldest entry (prevnum3) fills T1–T3, prevnum2 fills T4–T6 and the
                ' newest fills T7–T9. Mid returns an empty string for positions past the end of a
                ' shorter value.
                If K3dDataSet1.tb.FindBysnID(prevnum3) IsNot Nothing AndAlso Not IsDBNull(K3dDataSet1.tb.FindBysnID(prevnum3).Item(1)) Then
                    T1.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum3).Item(1)), 1, 1)
                    T2.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum3).Item(1)), 2, 1)
                    T3.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum3).Item(1)), 3, 1)
                End If
                If K3dDataSet1.tb.FindBysnID(prevnum2) IsNot Nothing AndAlso Not IsDBNull(K3dDataSet1.tb.FindBysnID(prevnum2).Item(1)) Then
                    T4.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum2).Item(1)), 1, 1)
                    T5.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum2).Item(1)), 2, 1)
                    T6.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum2).Item(1)), 3, 1)
                End If
                If K3dDataSet1.tb.FindBysnID(prevnum) IsNot Nothing AndAlso Not IsDBNull(K3dDataSet1.tb.FindBysnID(prevnum).Item(1)) Then
                    T7.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum).Item(1)), 1, 1)
                    T8.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum).Item(1)), 2, 1)
                    T9.Text = Mid(CStr(K3dDataSet1.tb.FindBysnID(prevnum).Item(1)), 3, 1)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds to the tallies of row k: t=1 adds to column 4, t=2 to column 5, and t=3 to both. Any
    ''' other t, including the 0 that callers leave when a checkbox is unchecked, changes nothing.
    ''' Callers use this to make a checkbox either enable or disable a tally.
    ''' </summary>
    Sub S_cal_wridata(ByVal k As Integer, ByVal t As Integer)
        If t = 1 Then
            Me.DataGridView1.Rows(k).Cells(4).Value = Me.DataGridView1.Rows(k).Cells(4).Value + 1
        ElseIf t = 2 Then
            Me.DataGridView1.Rows(k).Cells(5).Value = Me.DataGridView1.Rows(k).Cells(5).Value + 1
        ElseIf t = 3 Then
            Me.DataGridView1.Rows(k).Cells(4).Value = Me.DataGridView1.Rows(k).Cells(4).Value + 1
            Me.DataGridView1.Rows(k).Cells(5).Value = Me.DataGridView1.Rows(k).Cells(5).Value + 1
        End If
    End Sub
    ''' <summary>
    ''' Runs two passes. The first tallies rows for which F_rc_danma returns 0. The second adds to
    ''' column 5 for each row in which none of the three positions matches any checked digit box.
    ''' </summary>
    Sub s_cal_danma()
        Dim ss As Integer
        ' ss stays 0 when the box is unchecked, which makes the first pass a no-op.
        If Me.Chk_rc_dan.Checked = True Then
            ss = 1
        End If
        For j As Integer = 0 To Me.DataGridView1.RowCount - 1
            If F_rc_danma(j) = 0 Then
                S_cal_wridata(j, ss)
            End If
        Next

        Dim i As Integer = 0
        Dim chk As System.Windows.Forms.CheckBox()
        ReDim chk(10)
        chk(0) = Me.Chk_d0
        chk(1) = Me.Chk_d1
        chk(2) = Me.Chk_d2
        chk(3) = Me.Chk_d3
        chk(4) = Me.Chk_d4
        chk(5) = Me.Chk_d5
        chk(6) = Me.Chk_d6
        chk(7) = Me.Chk_d7
        chk(8) = Me.Chk_d8
        chk(9) = Me.Chk_d9
        ' The Collection holds the Val of each checked box's text and is 1-based, hence the 1 To
        ' col.Count loop below.
        Dim col As New Collection
        For k As Integer = 0 To 9
            If chk(k).Checked = True Then
                i = i + 1
                col.Add(Val(chk(k).Text))
            End If
        Next
        ' With no digit boxes checked, the method returns before the second pass, so no row gains
        ' a column 5 point from it.
        If i = 0 Then
            Return
        ElseIf i > 0 Then
            For j As Integer = 0 To Me.DataGridView1.RowCount - 1
                Dim num As Integer = 0
                For m As Integer = 1 To 3
                    For n As Integer = 1 To col.Count
                        ' num counts every pairing of a position with a checked value. For
                        ' example, with 3 and 7 checked, the row 1,2,5 gives num 0 and gains a
                        ' point. The row 3,3,9 gives num 2 and gains nothing.
                        If Val(Me.DataGridView1.Rows(j).Cells(m).Value) = Val(col.Item(n)) Then
                            num = num + 1
                        End If
                    Next
                Next
                If num = 0 Then
                    S_cal_wridata(j, 2)
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Runs several passes in order. It tallies rows where F_rc_knum returns 1. It then adds column
    ''' 5 points from three groups of ten position boxes. Finally it can deduct column 5 points for
    ''' rows that repeat the lb_k1ma value.
    ''' </summary>
    Sub s_cal_dwkill()
        Dim ss As Integer
        If Me.Chk_rc_k1.Checked = True Then
            ss = 1
        End If
        For j As Integer = 0 To Me.DataGridView1.RowCount - 1
            If F_rc_knum(j) = 1 Then
                S_cal_wridata(j, ss)
            End If
        Next

        Dim Chk As System.Windows.Forms.CheckBox()
        ' Indices 0–9 (bb) test column 1, 10–19 (s) test column 2 and 20–29 (g) test column 3.
        ReDim Chk(30)
        Chk(0) = Me.bb0
        Chk(1) = Me.bb1
        Chk(2) = Me.bb2
        Chk(3) = Me.bb3
        Chk(4) = Me.bb4
        Chk(5) = Me.bb5
        Chk(6) = Me.bb6
        Chk(7) = Me.bb7
        Chk(8) = Me.bb8
        Chk(9) = Me.bb9
        Chk(10) = Me.s0
        Chk(11) = Me.s1
        Chk(12) = Me.s2
        Chk(13) = Me.s3
        Chk(14) = Me.s4
        Chk(15) = Me.s5
        Chk(16) = Me.s6
        Chk(17) = Me.s7
        Chk(18) = Me.s8
        Chk(19) = Me.s9
        Chk(20) = Me.g0
        Chk(21) = Me.g1
        Chk(22) = Me.g2
        Chk(23) = Me.g3
        Chk(24) = Me.g4
        Chk(25) = Me.g5
        Chk(26) = Me.g6
        Chk(27) = Me.g7
        Chk(28) = Me.g8
        Chk(29) = Me.g9

        For j As Integer = 0 To DataGridView1.RowCount - 1
            For k As Integer = 0 To 9
                ' The operator is And, not AndAlso, so F_cal_dwknum is evaluated for every box and
                ' row even when the box is unchecked. Only a checked box with a result of 1 adds a
                ' point.
                If Chk(k).Checked = True And F_cal_dwknum(Val(Chk(k).Text), Val(Me.DataGridView1.Rows(j).Cells(1).Value), j) = 1 Then
                    S_cal_wridata(j, 2)

                End If
            Next
            For k As Integer = 10 To 19
                If Chk(k).Checked = True And F_cal_dwknum(Val(Chk(k).Text), Val(Me.DataGridView1.Rows(j).Cells(2).Value), j) = 1 Then
                    S_cal_wridata(j, 2)
                End If
            Next
            For k As Integer = 20 To 29
                If Chk(k).Checked = True And F_cal_dwknum(Val(Chk(k).Text), Val(Me.DataGridView1.Rows(j).Cells(3).Value), j) = 1 Then
                    S_cal_wridata(j, 2)
                End If
            Next
            ' When exactly two of the three positions equal lb_k1ma, column 5 drops by 1. When all
            ' three are equal, none of the first three clauses holds, the inner test succeeds and
            ' column 5 drops by 2. For example, with lb_k1ma 4, the row 4,4,7 loses 1 and 4,4,4
            ' loses 2.
            If Me.Chk_rck1ma.Checked = True Then
                If (Val(Me.DataGridView1.Rows(j).Cells(1).Value) = Val(Me.lb_k1ma.Text) And Val(Me.DataGridView1.Rows(j).Cells(2).Value) = Val(Me.lb_k1ma.Text) And Val(Me.DataGridView1.Rows(j).Cells(3).Value) <> Val(Me.lb_k1ma.Text)) Or _
                    (Val(Me.DataGridView1.Rows(j).Cells(1).Value) = Val(Me.lb_k1ma.Text) And Val(Me.DataGridView1.Rows(j).Cells(3).Value) = Val(Me.lb_k1ma.Text) And Val(Me.DataGridView1.Rows(j).Cells(2).Value) <> Val(Me.lb_k1ma.Text)) Or _
                    (Val(Me.DataGridView1.Rows(j).Cells(2).Value) = Val(Me.lb_k1ma.Text) And Val(Me.DataGridView1.Rows(j).Cells(3).Value) = Val(Me.lb_k1ma.Text) And Val(Me.DataGridView1.Rows(j).Cells(1).Value) <> Val(Me.lb_k1ma.Text)) Then

                    ' Val treats an empty cell as 0 here, so the tally can go negative.
                    Me.DataGridView1.Rows(j).Cells(5).Value = Val(Me.DataGridView1.Rows(j).Cells(5).Value) - 1

                ElseIf Chk_rck1ma.Checked = True Then
                    If (Val(Me.DataGridView1.Rows(j).Cells(1).Value) = Val(Me.lb_k1ma.Text) And Val(Me.DataGridView1.Rows(j).Cells(2).Value) = Val(Me.lb_k1ma.Text) And Val(Me.DataGridView1.Rows(j).Cells(3).Value) = Val(Me.lb_k1ma.Text)) Then
                        Me.DataGridView1.Rows(j).Cells(5).Value = Val(Me.DataGridView1.Rows(j).Cells(5).Value) - 2
                    End If
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Applies five measures of each row: F_hecha with selectors 1, 0, 2 and 3, and F_kuadu. First,
    ''' each measure is compared with its label, and the matching Chk_rc_ box decides whether a
    ''' match adds to column 4. Then each measure is compared with its ten checked boxes, adding to
    ''' column 5.
    ''' </summary>
    Sub s_cal_hechakua()
        Dim ss As Integer
        ' The array has 51 slots, and only 0–49 are filled and read. Each group of ten lines up
        ' with one measure: h with F_hecha(,1), k with F_kuadu, Chk_c with F_hecha(,0), bs with
        ' F_hecha(,2) and sw with F_hecha(,3).
        Dim Chk(50) As System.Windows.Forms.CheckBox
        Chk(0) = Me.h0
        Chk(1) = Me.h1
        Chk(2) = Me.h2
        Chk(3) = Me.h3
        Chk(4) = Me.h4
        Chk(5) = Me.h5
        Chk(6) = Me.h6
        Chk(7) = Me.h7
        Chk(8) = Me.h8
        Chk(9) = Me.h9
        Chk(10) = Me.k0
        Chk(11) = Me.k1
        Chk(12) = Me.k2
        Chk(13) = Me.k3
        Chk(14) = Me.k4
        Chk(15) = Me.k5
        Chk(16) = Me.k6
        Chk(17) = Me.k7
        Chk(18) = Me.k8
        Chk(19) = Me.k9
        Chk(20) = Me.Chk_c0
        Chk(21) = Me.Chk_c1
        Chk(22) = Me.Chk_c2
        Chk(23) = Me.Chk_c3
        Chk(24) = Me.Chk_c4
        Chk(25) = Me.Chk_c5
        Chk(26) = Me.Chk_c6
        Chk(27) = Me.Chk_c7
        Chk(28) = Me.Chk_c8
        Chk(29) = Me.Chk_c9
        Chk(30) = Me.bs0
        Chk(31) = Me.bs1
        Chk(32) = Me.bs2
        Chk(33) = Me.bs3
        Chk(34) = Me.bs4
        Chk(35) = Me.bs5
        Chk(36) = Me.bs6
        Chk(37) = Me.bs7
        Chk(38) = Me.bs8
        Chk(39) = Me.bs9
        Chk(40) = Me.sw0
        Chk(41) = Me.sw1
        Chk(42) = Me.sw2
        Chk(43) = Me.sw3
        Chk(44) = Me.sw4
        Chk(45) = Me.sw5
        Chk(46) = Me.sw6
        Chk(47) = Me.sw7
        Chk(48) = Me.sw8
        Chk(49) = Me.sw9

        Dim j As Integer
        Dim kdk As Integer
        Dim cak As Integer
        If Chk_rc_hwei.Checked = True Then
            ss = 1
        End If
        For j = 0 To Me.DataGridView1.RowCount - 1
            ' Lb_hewei and the h boxes below both compare against F_hecha(…, 1). When Chk_rc_hwei
            ' is unchecked, ss is 0 and a match changes nothing.
            If Val(Me.Lb_hewei.Text) = F_hecha(j, 1) Then
                S_cal_wridata(j, ss)
            End If
        Next
        'cal jdthkuad: Zhixuanhwei:
        Dim i As Integer
        Dim kuadu As Integer
        kuadu = Val(Me.Lb_kuadu.Text)
        If Chk_rc_kdu.Checked = True Then
            kdk = 1
        End If
        For i = 0 To Me.DataGridView1.RowCount - 1
            If kuadu = F_kuadu(i) Then
                S_cal_wridata(i, kdk)
            End If
        Next
        'cal zhixuan jdthecha
        Dim hcha As Integer
        hcha = Val(Me.Lb_kcha.Text)
        If Chk_rc_ca.Checked = True Then
            cak = 1
        End If
        For i = 0 To Me.DataGridView1.RowCount - 1
            If hcha = F_hecha(i, 0) Then
                S_cal_wridata(i, cak)
            End If
        Next
        'cal zhixuan jdthhubaishi bshe
        Dim bshe As Integer
        Dim bsk As Integer
        bshe = Val(Me.Lb_khe_bs.Text)
        If Chk_rc_bshe.Checked = True Then
            bsk = 1
        End If
        For i = 0 To Me.DataGridView1.RowCount - 1
            If bshe = F_hecha(i, 2) Then
                S_cal_wridata(i, bsk)
            End If
        Next
        'cal_jdthbaiga
        Dim bghe As Integer
        Dim bgk As Integer
        bghe = Val(Me.Lb_khe_bg.Text)
        If Chk_rc_bghe.Checked = True Then
            bgk = 1
        End If
        For i = 0 To Me.DataGridView1.RowCount - 1
            If bghe = F_hecha(i, 3) Then
                S_cal_wridata(i, bgk)
            End If
        Next

        ' Within one group, each checked box whose value equals the row's measure adds a separate
        ' point. A row can therefore gain up to one point per group here, or more if two checked
        ' boxes carry the same text.
        For r As Integer = 0 To Me.DataGridView1.RowCount - 1
            ''cal jdth.hewei
            For i = 0 To 9
                If Chk(i).Checked = True Then
                    If Val(Chk(i).Text) = F_hecha(r, 1) Then
                        S_cal_wridata(r, 2)
                    End If
                End If
            Next
            ''cal jdth.kuadu
            For i = 10 To 19
                If Chk(i).Checked = True Then
                    If Val(Chk(i).Text) = F_kuadu(r) Then
                        S_cal_wridata(r, 2)
                    End If
                End If
            Next
            ''cal jdth.hecha
            For i = 20 To 29
                If Chk(i).Checked = True Then
                    If Val(Chk(i).Text) = F_hecha(r, 0) Then
                        S_cal_wridata(r, 2)
                    End If
                End If
            Next
            ''cal jsth.baishi
            For i = 30 To 39
                If Chk(i).Checked = True Then
                    If Val(Chk(i).Text) = F_hecha(r, 2) Then
                        S_cal_wridata(r, 2)
                    End If
                End If
            Next
            ''cal jsth.baiga
            For i = 40 To 49
                If Chk(i).Checked = True Then
                    If Val(Chk(i).Text) = F_hecha(r, 3) Then
                        S_cal_wridata(r, 2)
                    End If
                End If
            Next

        Next

    End Sub

    ''' <summary>
    ''' Tests every row against three label pairs (a, b, c) through F_zuxian. A pair that returns 1
    ''' tallies with its own mode.
    ''' </summary>
    Sub s_cal_zuxianabc()
        Dim zua1 As Integer = Val(Me.lb_zuxiana1.Text)
        Dim zua2 As Integer = Val(Me.lb_zuxiana2.Text)
        Dim zub1 As Integer = Val(Me.lb_zuxianb1.Text)
        Dim zub2 As Integer = Val(Me.lb_zuxianb2.Text)
        Dim zuc1 As Integer = Val(Me.lb_zuxianc1.Text)
        Dim zuc2 As Integer = Val(Me.lb_zuxianc2.Text)
        Dim ak As Integer
        ' The mode is 3 (both columns) when the Chk_rc_zx box is checked. Otherwise it is 2
        ' (column 5) when the Chk_rczuxian box alone is checked, and otherwise it stays 0, so a
        ' match adds nothing.
        If Me.Chk_rc_zxa.Checked = True Then
            ak = 3
        ElseIf Me.Chk_rczuxiana.Checked = True And Me.Chk_rc_zxa.Checked = False Then
            ak = 2
        End If
        Dim bk As Integer
        If Me.Chk_rc_zxb.Checked = True Then
            bk = 3
        ElseIf Me.Chk_rczuxianb.Checked = True And Me.Chk_rc_zxb.Checked = False Then
            bk = 2
        End If
        Dim ck As Integer
        If Me.Chk_rc_zxc.Checked = True Then
            ck = 3
        ElseIf Me.Chk_rczuxianc.Checked = True And Me.Chk_rc_zxc.Checked = False Then
            ck = 2
        End If

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            If F_zuxian(zua1, zua2, i) = 1 Then
                S_cal_wridata(i, ak)
            End If
            If F_zuxian(zub1, zub2, i) = 1 Then
                S_cal_wridata(i, bk)
            End If
            If F_zuxian(zuc1, zuc2, i) = 1 Then
                S_cal_wridata(i, ck)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Follows the same pattern as s_cal_zuxianabc, using F_zuhe and three label pairs. The fourth
    ''' argument, 1, 2 or 3, distinguishes the pairs, and each pair has its own mode.
    ''' </summary>
    Sub s_cal_zuhe()
        Dim zuhebs1 As Integer = Val(Me.Lb_dw_bs1.Text)
        Dim zuhebs2 As Integer = Val(Me.Lb_dw_bs2.Text)
        Dim zuhesg1 As Integer = Val(Me.Lb_dw_sg1.Text)
        Dim zuhesg2 As Integer = Val(Me.Lb_dw_sg2.Text)
        Dim zuhebg1 As Integer = Val(Me.Lb_dw_bg1.Text)
        Dim zuhebg2 As Integer = Val(Me.Lb_dw_bg2.Text)
        Dim zhhebs As Integer
        Dim zhhesg As Integer
        Dim zhhebg As Integer
        ' Mode 3 wins when the Chk_rc_zuhe box is checked, and mode 2 applies when only the
        ' Chk_rcdwzh box is checked. Otherwise the mode is 0 and the pair never changes the
        ' tallies.
        If Me.Chk_rc_zuhebs.Checked = True Then
            zhhebs = 3
        ElseIf Me.Chk_rcdwzhbaishi.Checked = True And Me.Chk_rc_zuhebs.Checked = False Then
            zhhebs = 2
        End If

        If Me.Chk_rc_zuhesg.Checked = True Then
            zhhesg = 3
        ElseIf Me.Chk_rcdwzhshige.Checked = True And Me.Chk_rc_zuhesg.Checked = False Then
            zhhesg = 2
        End If

        If Me.Chk_rc_zuhebg.Checked = True Then
            zhhebg = 3
        ElseIf Me.Chk_rcdwzhbaige.Checked = True And Me.Chk_rc_zuhebg.Checked = False Then
            zhhebg = 2
        End If

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            If F_zuhe(zuhebs1, zuhebs2, i, 1) = 1 Then
                S_cal_wridata(i, zhhebs)
            End If
            If F_zuhe(zuhesg1, zuhesg2, i, 2) = 1 Then
                S_cal_wridata(i, zhhesg)
            End If
            If F_zuhe(zuhebg1, zuhebg2, i, 3) = 1 Then
                S_cal_wridata(i, zhhebg)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The first checked radio button, in the order Rad_0 to Rad_3, picks which F_3wei_ helper is
    ''' tested. When none is checked, pt is 4.
    ''' </summary>
    Sub s_cal_3wei()
        Dim pt As Integer
        If Me.Rad_0.Checked = True Then
            pt = 0
        ElseIf Me.Rad_1.Checked = True Then
            pt = 1
        ElseIf Me.Rad_2.Checked = True Then
            pt = 2
        ElseIf Me.Rad_3.Checked = True Then
            pt = 3
        ElseIf Me.Rad_0.Checked = False And Me.Rad_1.Checked = False And Me.Rad_2.Checked = False And Me.Rad_3.Checked = False Then
            pt = 4
        End If

        Dim zssk As Integer
        ' With a radio button chosen, chk_rc_sanwei switches between column 5 only (2) and both
        ' columns (3). With none chosen, zssk is 0.
        If (Me.Rad_0.Checked = True Or Me.Rad_1.Checked = True Or Me.Rad_2.Checked = True Or Me.Rad_3.Checked = True) And Me.chk_rc_sanwei.Checked = False Then
            zssk = 2
        ElseIf (Me.Rad_0.Checked = True Or Me.Rad_1.Checked = True Or Me.Rad_2.Checked = True Or Me.Rad_3.Checked = True) And Me.chk_rc_sanwei.Checked = True Then
            zssk = 3
        Else
            zssk = 0
        End If
        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            ' Rad_0 tallies rows where F_3wei_0 returns 0, and Rad_n for n from 1 to 3 tallies
            ' rows where F_3wei_n returns anything other than n.
            If pt = 0 And F_3wei_0(i) = 0 Then
                S_cal_wridata(i, zssk)
            ElseIf pt = 1 And F_3wei_1(i) <> 1 Then
                S_cal_wridata(i, zssk)
            ElseIf pt = 2 And F_3wei_2(i) <> 2 Then
                S_cal_wridata(i, zssk)
            ElseIf pt = 3 And F_3wei_3(i) <> 3 Then
                S_cal_wridata(i, zssk)
            ElseIf pt = 4 Then
                Exit For
            End If
        Next
    End Sub
End Class
