Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged is raised for any change to Checked, whether from a click or from code.
    ''' Setting one of these boxes elsewhere in the program therefore runs its handler too. Each
    ''' handler passes its own field rather than sender; since the Handles clause names exactly one
    ''' box, both refer to the same object and no cast is needed.
    ''' </summary>
    Private Sub bs7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs7.CheckedChanged
        ' bs7 sits at Chk(37) in s_cal_hechakua. When checked, it adds an exclusion to each row
        ' whose (hundreds + tens) mod 10 equals Val of its text. With text 7, row 4-3-8 gives (4 +
        ' 3) mod 10 = 7 and is excluded.
        Call Sel_check(bs7)
    End Sub

    Private Sub bs8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs8.CheckedChanged
        ' bs8 and bs9 follow the same rule at Chk(38) and Chk(39) of s_cal_hechakua.
        Call Sel_check(bs8)
    End Sub

    Private Sub bs9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs9.CheckedChanged
        Call Sel_check(bs9)
    End Sub

    Private Sub sw0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw0.CheckedChanged
        ' sw0 to sw9 fill Chk(40) to Chk(49) in s_cal_hechakua and match (hundreds + units) mod 10
        ' instead. Row 4-3-8 gives 12 mod 10 = 2, so only a checked sw box whose text value is 2
        ' excludes it.
        Call Sel_check(sw0)
    End Sub

    Private Sub sw1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw1.CheckedChanged
        Call Sel_check(sw1)
    End Sub

    Private Sub sw2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw2.CheckedChanged
        Call Sel_check(sw2)
    End Sub

    Private Sub sw3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw3.CheckedChanged
        Call Sel_check(sw3)
    End Sub

    Private Sub sw4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw4.CheckedChanged
        Call Sel_check(sw4)
    End Sub

    Private Sub sw5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw5.CheckedChanged
        Call Sel_check(sw5)
    End Sub

    Private Sub sw6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw6.CheckedChanged
        Call Sel_check(sw6)
    End Sub

    Private Sub sw7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw7.CheckedChanged
        Call Sel_check(sw7)
    End Sub

    Private Sub sw8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw8.CheckedChanged
        Call Sel_check(sw8)
    End Sub

    Private Sub sw9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sw9.CheckedChanged
        Call Sel_check(sw9)
    End Sub

    Private Sub q6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles q6.CheckedChanged
        ' None of the q boxes is in F_qrbox or F_rcbox, and their handlers call Sel_check alone,
        ' never sel_rclink, so no 容错 box changes Enabled through them.
        Call Sel_check(q6)
    End Sub

    Private Sub qs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qs.CheckedChanged
        Call Sel_check(qs)
    End Sub

    Private Sub qc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qc.CheckedChanged
        Call Sel_check(qc)
    End Sub

    Private Sub qj_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qj.CheckedChanged
        Call Sel_check(qj)
    End Sub

    Private Sub qr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qr.CheckedChanged
        Call Sel_check(qr)
    End Sub

    Private Sub qz_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qz.CheckedChanged
        Call Sel_check(qz)
    End Sub

    Private Sub qh_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qh.CheckedChanged
        Call Sel_check(qh)
    End Sub

    Private Sub qd_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qd.CheckedChanged
        Call Sel_check(qd)
    End Sub

    Private Sub qx_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qx.CheckedChanged
        Call Sel_check(qx)
    End Sub

    Private Sub q0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles q0.CheckedChanged
        Call Sel_check(q0)
    End Sub

    Private Sub q1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles q1.CheckedChanged
        Call Sel_check(q1)
    End Sub

    Private Sub q2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles q2.CheckedChanged
        Call Sel_check(q2)
    End Sub

    ''' <summary>
    ''' Each Chk_rc box without an underscore after rc runs Sel_check first and sel_rclink second.
    ''' All thirteen of these handlers use the same order.
    ''' </summary>
    Private Sub Chk_rcdanma_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rcdanma.CheckedChanged
        ' Chk_rcdanma is index 0 of F_qrbox, so sel_rclink sets Chk_rc_dan, index 0 of F_rcbox,
        ' Enabled to this box's state. Unticking this box also unticks Chk_rc_dan.
        Call Sel_check(Chk_rcdanma)
        ' If sel_rclink changes Checked on another box, that box's own CheckedChanged handler runs
        ' before this call returns.
        Call sel_rclink(Chk_rcdanma)
    End Sub

    ''' <summary>
    ''' sel_default with any n other than 100 ticks all thirteen F_qrbox boxes one after another, so
    ''' this Sel_check and sel_rclink pair runs once per box. Each tick enables its 容错 partner.
    ''' </summary>
    Private Sub Chk_rck1ma_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rck1ma.CheckedChanged
        Call Sel_check(Chk_rck1ma)
        ' Chk_rck1ma pairs with Chk_rc_k1 at index 1. While checked, it also lets s_cal_dwkill
        ' lower a row's exclusion count by 1 or 2 when the row repeats lb_k1ma.
        Call sel_rclink(Chk_rck1ma)
    End Sub

    Private Sub Chk_rchewei_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rchewei.CheckedChanged
        ' Indexes 2 to 4 pair Chk_rchewei with Chk_rc_hwei, Chk_rckuadu with Chk_rc_kdu, and
        ' Chk_rccha with Chk_rc_ca.
        Call Sel_check(Chk_rchewei)
        Call sel_rclink(Chk_rchewei)
    End Sub

    Private Sub Chk_rckuadu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rckuadu.CheckedChanged
        Call Sel_check(Chk_rckuadu)
        Call sel_rclink(Chk_rckuadu)
    End Sub

    Private Sub Chk_rccha_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rccha.CheckedChanged
        Call Sel_check(Chk_rccha)
        Call sel_rclink(Chk_rccha)
    End Sub

    Private Sub chk_rchebaishi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_rchebaishi.CheckedChanged
        ' chk_rchebaishi, index 5, pairs with Chk_rc_bshe, and chk_rchebaige, index 6, pairs with
        ' Chk_rc_bghe.
        Call Sel_check(chk_rchebaishi)
        Call sel_rclink(chk_rchebaishi)
    End Sub

    Private Sub chk_rchebaige_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_rchebaige.CheckedChanged
        Call Sel_check(chk_rchebaige)
        Call sel_rclink(chk_rchebaige)
    End Sub

    Private Sub Chk_rczuxiana_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rczuxiana.CheckedChanged
        ' Indexes 7 to 9 pair the zuxian a, b and c boxes with Chk_rc_zxa, zxb and zxc. In
        ' s_cal_zuxianabc a ticked 确认 box alone gives flag 2. Ticking its enabled partner raises
        ' that to 3.
        Call Sel_check(Chk_rczuxiana)
        Call sel_rclink(Chk_rczuxiana)
    End Sub

    Private Sub Chk_rczuxianb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rczuxianb.CheckedChanged
        Call Sel_check(Chk_rczuxianb)
        Call sel_rclink(Chk_rczuxianb)
    End Sub

    Private Sub Chk_rczuxianc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rczuxianc.CheckedChanged
        Call Sel_check(Chk_rczuxianc)
        Call sel_rclink(Chk_rczuxianc)
    End Sub

    Private Sub Chk_rcdwzhbaishi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rcdwzhbaishi.CheckedChanged
        ' Indexes 10 to 12 pair the dwzh boxes with Chk_rc_zuhebs, zuhesg and zuhebg, which
        ' s_cal_zuhe turns into flags 2 or 3 the same way.
        Call Sel_check(Chk_rcdwzhbaishi)
        Call sel_rclink(Chk_rcdwzhbaishi)
    End Sub

    Private Sub Chk_rcdwzhshige_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rcdwzhshige.CheckedChanged
        Call Sel_check(Chk_rcdwzhshige)
        Call sel_rclink(Chk_rcdwzhshige)
    End Sub

    Private Sub Chk_rcdwzhbaige_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rcdwzhbaige.CheckedChanged
        Call Sel_check(Chk_rcdwzhbaige)
        Call sel_rclink(Chk_rcdwzhbaige)
    End Sub

    ''' <summary>
    ''' The Chk_rc_ boxes run only sel_rclink and never Sel_check, so toggling one of them skips
    ''' whatever Sel_check does for the other boxes.
    ''' </summary>
    Private Sub Chk_rc_bghe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_bghe.CheckedChanged
        ' Chk_rc_bghe is in F_rcbox but not in F_qrbox, so sel_rclink gets k = -1 and skips the
        ' enable step. It still enables Cbx_rca and Cbx_rcb only while at least one of the 14 容错
        ' boxes is ticked, and it calls S_cln_result. If this is the only ticked box, unticking it
        ' disables both.
        Call sel_rclink(Chk_rc_bghe)
    End Sub

    Private Sub Chk_rc_bshe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_bshe.CheckedChanged
        Call sel_rclink(Chk_rc_bshe)
    End Sub

    Private Sub Chk_rc_ca_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_ca.CheckedChanged
        Call sel_rclink(Chk_rc_ca)
    End Sub

    Private Sub Chk_rc_dan_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_dan.CheckedChanged
        ' When unticking Chk_rcdanma unticks this box, this handler runs inside that sel_rclink
        ' call. Here k = -1, so only the range and results are refreshed, and results are cleared
        ' twice.
        Call sel_rclink(Chk_rc_dan)
    End Sub

    Private Sub Chk_rc_hwei_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_hwei.CheckedChanged
        Call sel_rclink(Chk_rc_hwei)
    End Sub

    Private Sub Chk_rc_k1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_k1.CheckedChanged
        ' When ticked, this box gives s_cal_dwkill flag 1, adding a hit to each row that holds
        ' lb_k1ma's digit anywhere.
        Call sel_rclink(Chk_rc_k1)
    End Sub

    Private Sub Chk_rc_kdu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_kdu.CheckedChanged
        ' When ticked, this box makes s_cal_hechakua add a hit to rows whose span equals Lb_kuadu.
        ' For row 2-9-5 the span is 9 - 2 = 7.
        Call sel_rclink(Chk_rc_kdu)
    End Sub

    Private Sub Chk_rc_zuhebg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_zuhebg.CheckedChanged
        Call sel_rclink(Chk_rc_zuhebg)
    End Sub

    Private Sub Chk_rc_zuhebs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_zuhebs.CheckedChanged
        Call sel_rclink(Chk_rc_zuhebs)
    End Sub

    Private Sub Chk_rc_zuhesg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_zuhesg.CheckedChanged
        Call sel_rclink(Chk_rc_zuhesg)
    End Sub

    Private Sub Chk_rc_zxa_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_zxa.CheckedChanged
        ' s_cal_zuxianabc checks Chk_rc_zxa before Chk_rczuxiana, so this box decides the flag for
        ' pair a whenever it is ticked.
        Call sel_rclink(Chk_rc_zxa)
    End Sub

    Private Sub Chk_rc_zxb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_zxb.CheckedChanged
        Call sel_rclink(Chk_rc_zxb)
    End Sub

    Private Sub Chk_rc_zxc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chk_rc_zxc.CheckedChanged
        Call sel_rclink(Chk_rc_zxc)
    End Sub

    Private Sub chk_rc_sanwei_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_rc_sanwei.CheckedChanged
        ' chk_rc_sanwei is index 13 and has no 确认 partner. sel_rad enables it only while one of
        ' Rad_0 to Rad_3 is checked. When ticked, it makes s_cal_3wei score flag 3 instead of 2.
        Call sel_rclink(chk_rc_sanwei)
    End Sub

End Class
