' Runs a form where the user picks an issue number in Cbx_d_qnum and types three numbers into
' Tbx_d_r1..r3. Those numbers are written as one concatenated string into column 1 of the matching
' row of K3dDataSet.tb, and each prediction column in every row is then re-graded into its paired
' result column. Text-change handlers move focus from box to box and call s_d_tbx_condition, which
' sets the Clear and Save buttons from how many boxes are filled. s_dis_lb and s_dis_item share
' mode numbers 1 to 5 and show one group of labels and one block of grid columns per mode.
' s_update_mdb writes the edited table back through the table adapter.
Partial Public Class data
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When the second box reaches its MaxLength, focus jumps to the third box so typing can
    ''' continue without a click.
    ''' </summary>
    Private Sub Tbxd2(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Tbx_d_r2.TextChanged
        If (Tbx_d_r2.TextLength = Tbx_d_r2.MaxLength) Then
            ' Any existing text is selected first so the next keystroke replaces it rather than
            ' appending to it.
            If Tbx_d_r3.Text <> "" Then
                Tbx_d_r3.SelectAll()
            End If
            Tbx_d_r3.Focus()
        End If
        ' The button state is recounted on every change, not only when the box fills, so deleting
        ' text also disables Save.
        s_d_tbx_condition()
    End Sub

    Private Sub Tbxd3(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Tbx_d_r3.TextChanged
        ' Save is enabled and focused only when the third box is full, an issue number is chosen
        ' and the other two boxes are non-empty; And does not short-circuit, so all three tests
        ' are evaluated.
        If (Tbx_d_r3.TextLength = Tbx_d_r3.MaxLength) _
            AndAlso ((Cbx_d_qnum.Text <> Nothing) _
            And (Tbx_d_r1.Text <> "") _
            And (Tbx_d_r2.Text <> "")) Then
            Btn_d_sv.Enabled = True
            Btn_d_sv.Focus()
        End If
        ' This recount looks only at the text boxes, so it can enable Save when all three are
        ' filled even though no issue number is chosen.
        s_d_tbx_condition()
    End Sub
    
    ''' <summary>
    ''' Shows exactly one group of result labels per mode and hides the rest. Any s outside 1..5
    ''' leaves visibility unchanged.
    ''' </summary>
    Sub s_dis_lb(ByVal s As Integer) '显隐 中奖号码类型 的lable
        ' The upper bound 40 gives 41 slots, and the index order below defines the groups the mode
        ' branches use, so a new label must be placed inside its group's index range.
        Dim lb(40) As Label
        lb(0) = lb_d_danma
        lb(1) = lb_d_k1ma
        lb(2) = lb_d_khewei
        lb(3) = lb_d_kuadu
        lb(4) = lb_d_kshigecha
        lb(5) = lb_d_kbaishihe
        lb(6) = lb_d_ksouweihe
        lb(7) = Lb_d_jr
        lb(8) = Lb_d_alljr
        lb(9) = Lb_jr_b
        lb(10) = Lb_jr_s
        lb(11) = Lb_jr_g
        lb(12) = lb_d_kdw_bs
        lb(13) = lb_d_kdw_sg
        lb(14) = lb_d_kdw_bg
        lb(15) = lb_d_k3wei
        lb(16) = lb_d_kallzuxian
        lb(17) = lb_d_total
        lb(18) = lb_d_kdingweima
        lb(19) = Lb_zshi_hewei
        lb(20) = Lb_zshi_kdu
        lb(21) = Lb_zshi_swh
        lb(22) = lb_zshi_012
        lb(23) = Lb_zshi_dx
        lb(24) = Lb_zshi_zh
        lb(25) = Lb_012_b
        lb(26) = lb_012_s
        lb(27) = Lb_012_g
        lb(28) = Lb_dx_b
        lb(29) = Lb_dx_s
        lb(30) = Lb_dx_g
        lb(31) = Lb_zh_b
        lb(32) = Lb_zh_s
        lb(33) = Lb_zh_g
        lb(34) = Lb_012_all
        lb(35) = Lb_dx_all
        lb(36) = Lb_zh_all
        lb(37) = lb_zshi_award
        lb(38) = Lb_award_b
        lb(39) = Lb_award_s
        lb(40) = Lb_award_g

        Dim i As Integer
        ' Groups by mode: 1 shows 0..11, 2 shows 12..18, 3 shows 19..21, 4 shows 22..36, 5 shows
        ' 37..40.
        If s = 1 Then
            For i = 0 To 11
                lb(i).Visible = True '0~11
            Next
            For i = 12 To 40
                lb(i).Visible = False '12~40
            Next

        ElseIf s = 2 Then
            For i = 0 To 11
                lb(i).Visible = False '0~11
            Next
            For i = 12 To 18
                lb(i).Visible = True '12~18
            Next
            For i = 19 To 40
                lb(i).Visible = False '19~40
            Next

        ElseIf s = 3 Then
            For i = 0 To 18
                lb(i).Visible = False '0~18
            Next
            For i = 19 To 21
                lb(i).Visible = True '19~21
            Next
            For i = 22 To 40
                lb(i).Visible = False '22~40
            Next

        ElseIf s = 4 Then
            For i = 0 To 21
                lb(i).Visible = False '0~21
            Next
            For i = 22 To 36
                lb(i).Visible = True '22~36
            Next
            For i = 37 To 40
                lb(i).Visible = False '37~40
            Next

        ElseIf s = 5 Then
            For i = 0 To 36
                lb(i).Visible = False '0~36
            Next
            For i = 37 To 40
                lb(i).Visible = True '37~40
            Next
        End If
    End Sub

    ''' <summary>
    ''' Shows one block of grid columns per mode, using the same mode numbers as s_dis_lb. Columns 0
    ''' and 1 are never touched, and the grid must have at least 125 columns or the Columns indexer
    ''' throws.
    ''' </summary>
    Sub s_dis_item(ByVal s As Integer) '显隐 datagridview 中项目
        Dim Icol As Integer

        ' Mode 1 shows 2..15 plus 117..124. Mode 2 shows 16..28, mode 3 shows 29..58, mode 4 shows
        ' 89..116 and mode 5 shows 59..88. All other columns from 2 to 124 are hidden.
        If s = 1 Then '基本算号
            For Icol = 2 To 15
                Me.TbDataGridView.Columns(Icol).Visible = True
            Next
            For Icol = 16 To 116
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
            For Icol = 117 To 124
                Me.TbDataGridView.Columns(Icol).Visible = True
            Next
        ElseIf s = 2 Then '组合杀号
            For Icol = 2 To 15
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
            For Icol = 16 To 28
                Me.TbDataGridView.Columns(Icol).Visible = True
            Next
            For Icol = 29 To 124
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
        ElseIf s = 3 Then '合跨走势
            For Icol = 2 To 28
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
            For Icol = 29 To 58
                Me.TbDataGridView.Columns(Icol).Visible = True
            Next
            For Icol = 59 To 124
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
        ElseIf s = 4 Then '常规走势
            For Icol = 2 To 88
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
            For Icol = 89 To 116
                Me.TbDataGridView.Columns(Icol).Visible = True
            Next
            For Icol = 117 To 124
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
        ElseIf s = 5 Then '开奖走势
            For Icol = 2 To 58
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
            For Icol = 59 To 88
                Me.TbDataGridView.Columns(Icol).Visible = True
            Next
            For Icol = 89 To 124
                Me.TbDataGridView.Columns(Icol).Visible = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order: issue number, then empty boxes, then numeric content. Only the
    ''' first failure is reported, and the method stops there.
    ''' </summary>
    Sub s_d_input_verification() '数据预验证
        ' In VB, comparing a string to Nothing treats Nothing as an empty string, so an empty
        ' combo text fails this test.
        If Cbx_d_qnum.Text = Nothing Then
            MsgBox("请先选择一个期号!", MsgBoxStyle.Exclamation, "数据确认...")
            Exit Sub
        Else
            If Tbx_d_r1.Text = "" Or Tbx_d_r2.Text = "" Or Tbx_d_r3.Text = "" Then
                MsgBox("数据不能为空!", MsgBoxStyle.Exclamation, "数据确认...")
                Exit Sub
            Else
                If Not IsNumeric(Tbx_d_r1.Text) Or Not IsNumeric(Tbx_d_r2.Text) Or Not IsNumeric(Tbx_d_r3.Text) Then
                    MsgBox("号码应为数字!", MsgBoxStyle.Exclamation, "数据确认...")
                    Exit Sub
                End If
            End If
        End If
        ' Reached only when every check passes, and mode 1 is the only mode in which
        ' s_update_award writes anything.
        s_update_award(1)
    End Sub

    ''' <summary>
    ''' s = 0 clears and disables the inputs, s = 1 enables them, and the default 5 only recounts.
    ''' </summary>
    Sub s_d_tbx_condition(Optional ByVal s As Integer = 5)
        Dim tbxnum(2) As TextBox
        Dim i_sum, i, i_num As Integer

        tbxnum(0) = Tbx_d_r1
        tbxnum(1) = Tbx_d_r2
        tbxnum(2) = Tbx_d_r3

        i_sum = 0 '统计textbox中非空的textbox 数目
        For i = 0 To 2
            If s = 0 Then
                ' Clearing Tbx_d_r2 and Tbx_d_r3 raises their TextChanged events. Their handlers
                ' call back into this method with the default argument, which recounts without
                ' clearing again.
                Cbx_d_qnum.Text = Nothing
                tbxnum(i).Text = ""
                tbxnum(i).BackColor = Color.Gainsboro
                tbxnum(i).Enabled = False
            ElseIf s = 1 Then
                tbxnum(i).BackColor = Color.White
                tbxnum(i).Enabled = True
            End If
        Next

        ' The buttons are reassigned on each pass, so only the state after the third box counts.
        ' With two filled boxes, Clear ends enabled and Save disabled.
        For i_num = 0 To 2
            If tbxnum(i_num).Text <> "" Then
                i_sum += 1
            End If
            If i_sum > 0 Then
                Btn_d_cln.Enabled = True
            Else
                Btn_d_cln.Enabled = False
            End If

            If i_sum = 3 Then
                Btn_d_sv.Enabled = True
            ElseIf i_sum < 3 Then
                Btn_d_sv.Enabled = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Finds the row whose column 0 equals the selected issue number and stores the entered numbers
    ''' in its column 1. It asks before overwriting an existing value, then resets the inputs and
    ''' calls s_allyn.
    ''' </summary>
    Sub s_update_award(ByVal s As Integer)
        Dim i_row As Integer
        Dim s_t_q_num As String

        s_t_q_num = Cbx_d_qnum.Text
        If s = 1 Then
            ' Rows are matched by their column 0 text, while the write goes through FindBysnID
            ' with the same key, so both must refer to the same row.
            For i_row = 0 To K3dDataSet.tb.Rows.Count - 1
                If K3dDataSet.tb.Rows(i_row).Item(0).ToString = s_t_q_num Then
                    ' A non-empty column 1 means a result is already stored, so the user must
                    ' confirm with OK before it is replaced.
                    If K3dDataSet.tb.FindBysnID(s_t_q_num).Item(1).ToString <> "" Then
                        Dim msg As MsgBoxResult
                        msg = MsgBox("提醒:" & vbCrLf & vbCrLf & _
                                     "相同期号中已有开奖数据," & vbCrLf & _
                                     "如果保存,则原有结果会被覆盖!" & vbCrLf & _
                                     vbCrLf & "保存请按‘确定’,否则请按‘取消’!", _
                                     MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "谨慎操作...")
                        If msg = MsgBoxResult.Ok Then
                            ' Val drops leading zeros and "#0" prints at least one digit. For
                            ' inputs "3", "0" and "8" the stored value is "308", and an input of
                            ' "05" becomes "5".
                            K3dDataSet.tb.FindBysnID(s_t_q_num).Item(1) = _
                                Val(Tbx_d_r1.Text).ToString("#0") & _
                                Val(Tbx_d_r2.Text).ToString("#0") & _
                                Val(Tbx_d_r3.Text).ToString("#0")
                            s_d_tbx_condition(0)
                        End If
                    ElseIf K3dDataSet.tb.FindBysnID(s_t_q_num).Item(1).ToString = "" Then
                        K3dDataSet.tb.FindBysnID(s_t_q_num).Item(1) = _
                        Val(Tbx_d_r1.Text).ToString("#0") & _
                        Val(Tbx_d_r2.Text).ToString("#0") & _
                        Val(Tbx_d_r3.Text).ToString("#0")
                    End If

                End If
            Next
        End If
        ' Runs after every call, including a Cancel and any s other than 1, so the input boxes are
        ' always cleared and disabled afterwards.
        s_d_tbx_condition(0)
        s_allyn()
    End Sub
    ''' <summary>
    ''' The order matters: Validate commits the value in the focused control, EndEdit pushes pending
    ''' binding edits into the row, and only then does Update send the table's changes to the
    ''' database.
    ''' </summary>
    Sub s_update_mdb()
        Me.Validate()
        Me.TbBindingSource.EndEdit()
        Me.TbTableAdapter.Update(Me.K3dDataSet.tb)
    End Sub
    ''' <summary>
    ''' Grades the prediction in column 2 into column 3. √ means at least one predicted digit
    ''' appears in the stored result from column 1.
    ''' </summary>
    Sub s_yn_danma() '判定是否中奖 单码
        Dim irow, i, j, num_y As Integer
        Dim t_kj_h() As String
        Dim t_sj_num() As String

        For irow = 0 To K3dDataSet.tb.Rows.Count - 1
            ' This four-case rule is shared by every grader below. No result and no prediction
            ' gives "", a prediction without a result gives "?", a result without a prediction
            ' gives "", and only when both exist is a mark computed.
            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(2).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(3) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(2).ToString <> "") Then
                K3dDataSet.tb.Rows(irow).Item(3) = "?"
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(2).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(3) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(2).ToString <> "") Then
                ReDim t_kj_h(2)
                ' The predicted digits are read from character positions 1, 3 and 5, every other
                ' character. The result digits below come from positions 1, 2 and 3.
                t_kj_h(0) = Mid(K3dDataSet.tb.Rows(irow).Item(2).ToString, 1, 1)
                t_kj_h(1) = Mid(K3dDataSet.tb.Rows(irow).Item(2).ToString, 3, 1)
                t_kj_h(2) = Mid(K3dDataSet.tb.Rows(irow).Item(2).ToString, 5, 1)

                ReDim t_sj_num(2)
                t_sj_num(0) = Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 1, 1)
                t_sj_num(1) = Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 2, 1)
                t_sj_num(2) = Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 3, 1)

                ' num_y counts matching pairs, so repeated digits can count more than once. Only
                ' zero or non-zero matters. For example, result "308" with predicted characters
                ' "1", "5" and "8" gives num_y = 1 and a √.
                num_y = 0
                For i = 0 To 2
                    For j = 0 To 2
                        If t_kj_h(i) = t_sj_num(j) Then
                            num_y += 1
                        End If
                    Next
                Next
                If num_y < 1 Then
                    K3dDataSet.tb.Rows(irow).Item(3) = "×"
                ElseIf num_y > 0 Then
                    K3dDataSet.tb.Rows(irow).Item(3) = "√"
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Grades the number to exclude in column 4 into column 5. The grading is inverted here: the
    ''' excluded number appearing in the result counts as a miss.
    ''' </summary>
    Sub s_yn_k1ma() '判定是否中奖 去掉1个码
        Dim irow, i, num_y As Integer
        Dim t_kj_1m As String
        Dim t_sj_num() As String

        For irow = 0 To K3dDataSet.tb.Rows.Count - 1
            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(4).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(5) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(4).ToString <> "") Then
                K3dDataSet.tb.Rows(irow).Item(5) = "?"
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(4).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(5) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(4).ToString <> "") Then
                ' The whole cell is compared to single characters, so it can only match when it
                ' holds exactly one character. Anything longer always grades √.
                t_kj_1m = K3dDataSet.tb.Rows(irow).Item(4).ToString

                ReDim t_sj_num(2)
                t_sj_num(0) = Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 1, 1)
                t_sj_num(1) = Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 2, 1)
                t_sj_num(2) = Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 3, 1)

                num_y = 0
                For i = 0 To 2
                    If t_kj_1m = t_sj_num(i) Then
                        num_y += 1
                    End If
                Next
                If num_y > 0 Then
                    K3dDataSet.tb.Rows(irow).Item(5) = "×"
                ElseIf num_y < 1 Then
                    K3dDataSet.tb.Rows(irow).Item(5) = "√"
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Grades the excluded sum tail in column 6 into column 7, where the tail is the digit sum
    ''' modulo 10.
    ''' </summary>
    Sub s_yn_khewei()  '判定是否中奖 去掉和尾码
        Dim irow, sj_hewei As Integer

        For irow = 0 To K3dDataSet.tb.Rows.Count - 1

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(6).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(7) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(6).ToString <> "") Then
                K3dDataSet.tb.Rows(irow).Item(7) = "?"
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(6).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(7) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(6).ToString <> "") Then
                ' Subtracting Int(sum / 10) * 10 leaves the last digit of the sum. For result
                ' "308" the sum is 11, so the tail is 11 - 10 = 1, and a prediction of 1 grades ×.
                sj_hewei = Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 1, 1)) + _
                         Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 2, 1)) + _
                         Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 3, 1)) - Int((Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 1, 1)) + _
                                                                                          Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 2, 1)) + _
                                                                                          Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 3, 1))) / 10) * 10

                If sj_hewei = Val(K3dDataSet.tb.Rows(irow).Item(6)) Then
                    K3dDataSet.tb.Rows(irow).Item(7) = "×"
                ElseIf sj_hewei <> Val(K3dDataSet.tb.Rows(irow).Item(6)) Then
                    K3dDataSet.tb.Rows(irow).Item(7) = "√"
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Grades the prediction in column 8 into column 9 by comparing it with the value
    ''' Fm1.F_cal_kuadu returns for the three result digits. Equal gives ×, otherwise √.
    ''' </summary>
    Sub s_yn_kuadu() '判定是否中奖  去掉跨度
        Dim irow, sj_kuadu As Integer

        For irow = 0 To K3dDataSet.tb.Rows.Count - 1

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(8).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(9) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(8).ToString <> "") Then
                K3dDataSet.tb.Rows(irow).Item(9) = "?"
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(8).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(9) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(8).ToString <> "") Then

                ' The three digits are passed as numbers in hundreds, tens and ones order.
                sj_kuadu = Fm1.F_cal_kuadu(Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 1, 1)), _
                                           Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 2, 1)), _
                                           Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 3, 1)))
                If Val(K3dDataSet.tb.Rows(irow).Item(8).ToString) = sj_kuadu Then
                    K3dDataSet.tb.Rows(irow).Item(9) = "×"
                Else
                    K3dDataSet.tb.Rows(irow).Item(9) = "√"
                End If
            End If

        Next
    End Sub

    ''' <summary>
    ''' Grades the prediction in column 10 into column 11 against the absolute difference of the
    ''' second and third result digits. Equal gives ×.
    ''' </summary>
    Sub s_yn_kshigecha() '判定是否中奖 去掉 十、个差
        Dim irow, sj_shigecha As Integer

        For irow = 0 To K3dDataSet.tb.Rows.Count - 1

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(10).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(11) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(10).ToString <> "") Then
                K3dDataSet.tb.Rows(irow).Item(11) = "?"
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(10).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(11) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(10).ToString <> "") Then
                ' For result "308" this is |0 - 8| = 8, so a prediction of 8 grades × and any
                ' other value grades √.
                sj_shigecha = Math.Abs(Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 2, 1)) - Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 3, 1)))

                If sj_shigecha = Val(K3dDataSet.tb.Rows(irow).Item(10).ToString) Then
                    K3dDataSet.tb.Rows(irow).Item(11) = "×"
                Else
                    K3dDataSet.tb.Rows(irow).Item(11) = "√"
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Grades the prediction in column 12 into column 13 against the last digit of the sum of the
    ''' first two result digits. Equal gives ×.
    ''' </summary>
    Sub s_yn_kbaishihe() '判定是否中奖 去掉  百十和 
        Dim irow, sj_baishihe As Integer
        For irow = 0 To K3dDataSet.tb.Rows.Count - 1

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(12).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(13) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString = "") And (K3dDataSet.tb.Rows(irow).Item(12).ToString <> "") Then
                K3dDataSet.tb.Rows(irow).Item(13) = "?"
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(12).ToString = "") Then
                K3dDataSet.tb.Rows(irow).Item(13) = ""
            End If

            If (K3dDataSet.tb.Rows(irow).Item(1).ToString <> "") And (K3dDataSet.tb.Rows(irow).Item(12).ToString <> "") Then
                ' The same modulo-10 step as the sum tail: "308" gives 3 + 0 = 3, and "79x" gives
                ' 16 - 10 = 6.
                sj_baishihe = Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 1, 1)) + _
                              Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 2, 1)) - Int((Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 1, 1)) + _
                                                                                         Val(Mid(K3dDataSet.tb.Rows(irow).Item(1).ToString, 2, 1))) / 10) * 10

                If sj_baishihe = Val(K3dDataSet.tb.Rows(irow).Item(12).ToString) Then
                    K3dDataSet.tb.Rows(irow).Item(13) = "×"
                Else
                    K3dDataSet.tb.Rows(irow).Item(13) = "√"
                End If
            End If
        Next
    End Sub
End Class
