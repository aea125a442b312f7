Option Strict Off
Option Explicit On

Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    '-----一组号码不能全部杀掉，至少要保留1个
    Sub S_msg_baoliu(ByVal item As String)
        MsgBox("提醒:" & vbCrLf & vbCrLf & "【" & item & "】不能全部杀掉," & vbCrLf & "至少要保留1个号码!", _
               MsgBoxStyle.Information, "谨慎选择...")
    End Sub

    ''' <summary>
    ''' A 确认 box enables its 容错 box; unticking it unticks and disables that box. The range
    ''' Cbx_rca to Cbx_rcb is open while any 容错 box is ticked. Any change clears shown results.
    ''' </summary>
    Sub sel_rclink(ByVal sn As CheckBox)
        Dim rc() As CheckBox = F_rcbox()
        Dim k As Integer = Array.IndexOf(F_qrbox(), sn)
        If k >= 0 Then
            rc(k).Enabled = sn.Checked
            If sn.Checked = False Then rc(k).Checked = False
        End If
        Dim rcon As Boolean = rc.Any(Function(c) c.Checked)
        Cbx_rca.Enabled = rcon : Cbx_rcb.Enabled = rcon
        S_cln_result()
    End Sub

    '-----Gbox3 的 13 个确认框，次序与 sel_rclink 中的容错框一一对应
    Private Function F_qrbox() As CheckBox()
        Return New CheckBox() {Chk_rcdanma, Chk_rck1ma, Chk_rchewei, Chk_rckuadu, Chk_rccha, chk_rchebaishi, chk_rchebaige, _
                               Chk_rczuxiana, Chk_rczuxianb, Chk_rczuxianc, Chk_rcdwzhbaishi, Chk_rcdwzhshige, Chk_rcdwzhbaige}
    End Function

    '-----14 个容错框：前 13 个依次属于 F_qrbox 的确认框，最后一个属于三位不同出
    Private Function F_rcbox() As CheckBox()
        Return New CheckBox() {Chk_rc_dan, Chk_rc_k1, Chk_rc_hwei, Chk_rc_kdu, Chk_rc_ca, Chk_rc_bshe, Chk_rc_bghe, _
                               Chk_rc_zxa, Chk_rc_zxb, Chk_rc_zxc, Chk_rc_zuhebs, Chk_rc_zuhesg, Chk_rc_zuhebg, chk_rc_sanwei}
    End Function

    '-----选定“仅杀出n位”后，三位不同出的容错框才可用
    Sub sel_rad()
        chk_rc_sanwei.Enabled = Rad_0.Checked Or Rad_1.Checked Or Rad_2.Checked Or Rad_3.Checked
    End Sub

    ''' <summary>
    ''' n=100 unticks every filter box of Gbox4 and Gbox3 and clears the radios and the 容错
    ''' range. Any other n ticks the 确认 boxes of Gbox3, the program's own predictions.
    ''' </summary>
    Sub sel_default(ByVal n As Integer)
        If n = 100 Then
            For Each g As GroupBox In New GroupBox() {Gbox3, Gbox4}
                For Each c As Control In g.Controls
                    If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = False
                    If TypeOf c Is RadioButton Then CType(c, RadioButton).Checked = False
                Next
            Next
            Cbx_rca.SelectedIndex = -1
            Cbx_rcb.SelectedIndex = -1
        Else
            For Each c As CheckBox In F_qrbox()
                c.Checked = True
            Next
        End If
    End Sub
End Class
