' Computes hit marks and trend icons for each draw in K3dDataSet.tb, whose column 1 holds the
' drawn three-character number. TbDataGridView row i is read and written as the display of table
' row i. s_allyn runs every hit check, then s_yn_total, s_update_mdb and s_btnstation.
' s_btnstation looks for the one disabled view button and replays s_releasbtn for it, which reruns
' that view's checks or s_zshi icon columns and then recolours the √/× marks. The disabled button
' set by s_disablebtn is how the current view is recorded and read back, so buttons and view must
' change together.
Partial Public Class data
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills column 28 of every row by comparing the drawn digits in column 1 with column 27, whose
    ''' 1st, 3rd and 5th characters line up with the three drawn digits.
    ''' </summary>
    Public Sub s_yn_kdingweima() '确定码计算
        Dim i As Integer
        Dim s1 As String
        Dim s2 As String
        Dim s3 As String
        For i = 0 To K3dDataSet.tb.Rows.Count - 1
            ' The four Ifs cover every empty/non-empty pairing of columns 1 and 27. With no entry
            ' in column 27 the mark is "" whether or not there is a draw. An entry with no draw
            ' yet gives "?".
            If K3dDataSet.tb.Rows(i).Item(1).ToString = "" And K3dDataSet.tb.Rows(i).Item(27).ToString = "" Then
                K3dDataSet.tb.Rows(i).Item(28) = ""
            End If
            If K3dDataSet.tb.Rows(i).Item(1).ToString = "" And K3dDataSet.tb.Rows(i).Item(27).ToString <> "" Then
                K3dDataSet.tb.Rows(i).Item(28) = "?"
            End If
            If K3dDataSet.tb.Rows(i).Item(1).ToString <> "" And K3dDataSet.tb.Rows(i).Item(27).ToString = "" Then
                K3dDataSet.tb.Rows(i).Item(28) = ""
            End If
            If K3dDataSet.tb.Rows(i).Item(1).ToString <> "" And K3dDataSet.tb.Rows(i).Item(27).ToString <> "" Then
                s1 = Mid(K3dDataSet.tb.Rows(i).Item(1).ToString, 1, 1)
                s2 = Mid(K3dDataSet.tb.Rows(i).Item(1).ToString, 2, 1)
                s3 = Mid(K3dDataSet.tb.Rows(i).Item(1).ToString, 3, 1)
                ' One matching position is enough for "×". "√" is written only when all three
                ' differ. Example: column 1 "384" against column 27 "1,8,0" matches at the second
                ' digit (8 = 8), so "×"; against "1,2,0" nothing matches, so "√". The comparison
                ' is on text, so non-digit characters are compared as they are.
                If s1 = Mid(K3dDataSet.tb.Rows(i).Item(27).ToString, 1, 1) Or s2 = Mid(K3dDataSet.tb.Rows(i).Item(27).ToString, 3, 1) Or s3 = Mid(K3dDataSet.tb.Rows(i).Item(27).ToString, 5, 1) Then
                    K3dDataSet.tb.Rows(i).Item(28) = "×"
                Else
                    K3dDataSet.tb.Rows(i).Item(28) = "√"
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reruns every hit check over all rows in a fixed order, totals them, calls s_update_mdb, and
    ''' finally redraws whichever view is current.
    ''' </summary>
    Public Sub s_allyn() '所有命中情况
        s_yn_danma()
        s_yn_k1ma()
        s_yn_khewei()
        s_yn_kuadu()
        s_yn_kshigecha()
        s_yn_kbaishihe()
        s_yn_ksouweihe()
        s_yn_kallzuxian()
        s_yn_kdwzuxian_bs()
        s_yn_kdwzuxian_sg()
        s_yn_kdwzuxian_bg()
        s_yn_k3wei()
        s_yn_kdingweima()
        ' Placed after the last individual check, so it runs once every column written in this
        ' pass is in place.
        s_yn_total()
        s_update_mdb()
        ' Runs last so that the visible view is rebuilt from the columns just recomputed.
        s_btnstation()
    End Sub

    ''' <summary>
    ''' Draws trend icons into grid cells for every row, and s picks the group of columns: 1
    ''' sum/kuadu/souweihe, 2 mod-3, dx and zh, 3 parity, 4 each digit position. Other values of s
    ''' compute but draw nothing.
    ''' </summary>
    Public Sub s_zshi(ByVal s As Integer)
        Dim a3 As Integer
        Dim a2 As Integer
        Dim a1 As Integer
        Dim a0 As Integer
        Dim a3J As Integer
        Dim a2J As Integer
        Dim a1J As Integer
        Dim a0J As Integer
        Dim b3 As Integer
        Dim b2 As Integer
        Dim b1 As Integer
        Dim b0 As Integer
        Dim dx3 As Integer
        Dim dx2 As Integer
        Dim dx1 As Integer
        Dim dx0 As Integer
        Dim zh3 As Integer
        Dim zh2 As Integer
        Dim zh1 As Integer
        Dim zh0 As Integer

        Dim kuadu As Integer
        Dim souweihe As Integer

        Dim l As Integer
        Dim kdisshow0 As Integer
        Dim kdisshow1 As Integer
        Dim kdisshow2 As Integer
        Dim kdisshow3 As Integer
        Dim kdshow0 As Integer
        Dim kdshow1 As Integer
        Dim kdshow2 As Integer
        Dim kdshow3 As Integer

        Dim kdshow4 As Integer
        Dim kdshow5 As Integer
        Dim kdshow6 As Integer
        Dim kdshow7 As Integer


        ' Index layout the offsets below depend on: 0-9 digit images, 10-11 reached as dx+9, 12-13
        ' as zh+11, 14-15 as parity+14.
        Dim bb(15) As Image
        bb(0) = My.Resources.dis0 '0
        bb(1) = My.Resources.dis1 '1
        bb(2) = My.Resources.dis2 '2
        bb(3) = My.Resources.dis3 '3
        bb(4) = My.Resources.dis4 '4
        bb(5) = My.Resources.dis5 '5
        bb(6) = My.Resources.dis6 '6
        bb(7) = My.Resources.dis7 '7
        bb(8) = My.Resources.dis8 '8
        bb(9) = My.Resources.dis9 '9
        bb(10) = My.Resources.small '小
        bb(11) = My.Resources.big '大
        bb(12) = My.Resources.zi '自
        bb(13) = My.Resources.he '合
        bb(14) = My.Resources.rou '肉
        bb(15) = My.Resources.ji '鸡

        For l = 0 To K3dDataSet.tb.Rows.Count - 1
            ' Val turns each character into a number, and an empty or non-digit character gives 0.
            ' Rows without a draw still get values, but drawing is gated by the empty checks
            ' below.
            a3 = Val(Mid(K3dDataSet.tb.Rows(l).Item(1).ToString, 1, 1))
            a2 = Val(Mid(K3dDataSet.tb.Rows(l).Item(1).ToString, 2, 1))
            a1 = Val(Mid(K3dDataSet.tb.Rows(l).Item(1).ToString, 3, 1))
            ' a0 is the units digit of the digit sum. For "384": a3=3, a2=8, a1=4, sum 15, so
            ' a0=5. souweihe below is likewise (3+4) mod 10 = 7.
            a0 = (a3 + a2 + a1) - Int((a3 + a2 + a1) / 10) * 10

            kuadu = Fm1.F_cal_kuadu(a3, a2, a1)
            souweihe = (a3 + a1) - Int((a3 + a1) / 10) * 10

            ' Mod 3 and Mod 2 choose among three or two cells. For "384" the mod-3 values a3J..a0J
            ' are 0,2,1,2 and the parities b3..b0 are 1,0,0,1.
            a3J = a3 Mod 3
            a2J = a2 Mod 3
            a1J = a1 Mod 3
            a0J = a0 Mod 3

            b3 = a3 Mod 2
            b2 = a2 Mod 2
            b1 = a1 Mod 2
            b0 = a0 Mod 2

            ' dx is 1 for 0-4 and 2 for 5-9. For "384" that gives dx3..dx0 = 1,2,1,2.
            If a3 > 4 Then
                dx3 = 2
            Else
                dx3 = 1
            End If
            If a2 > 4 Then
                dx2 = 2
            Else
                dx2 = 1
            End If
            If a1 > 4 Then
                dx1 = 2
            Else
                dx1 = 1
            End If
            If a0 > 4 Then
                dx0 = 2
            Else
                dx0 = 1
            End If

            ' zh is 1 for 1, 2, 3, 5 and 7, and 2 for 0, 4, 6, 8 and 9. For "384" with a0=5:
            ' zh3=1, zh2=2, zh1=2, zh0=1.
            If a3 = 1 Or a3 = 2 Or a3 = 3 Or a3 = 5 Or a3 = 7 Then
                zh3 = 1
            Else
                zh3 = 2
            End If
            If a2 = 1 Or a2 = 2 Or a2 = 3 Or a2 = 5 Or a2 = 7 Then
                zh2 = 1
            Else
                zh2 = 2
            End If
            If a1 = 1 Or a1 = 2 Or a1 = 3 Or a1 = 5 Or a1 = 7 Then
                zh1 = 1
            Else
                zh1 = 2
            End If
            If a0 = 1 Or a0 = 2 Or a0 = 3 Or a0 = 5 Or a0 = 7 Then
                zh0 = 1
            Else
                zh0 = 2
            End If

            ' Each For covers one block of cells. Only the cell at block start + value gets an
            ' image and the rest are set to Nothing, so an image from an earlier run is removed.
            ' In modes 1-3, rows with an empty column 1 are skipped and keep whatever their cells
            ' held.
            If s = 1 Then
                If K3dDataSet.tb.Rows(l).Item(1).ToString <> "" Then
                    ' Mode 1: cells 29-38 show a0, 39-48 the value from Fm1.F_cal_kuadu, and 49-58
                    ' souweihe. For "384" these are cell 34 for a0 and cell 56 for souweihe.
                    For kdisshow0 = 29 To 29 + 9
                        If kdisshow0 = 29 + a0 Then
                            TbDataGridView.Rows(l).Cells(kdisshow0).Value = bb(a0)
                        Else : TbDataGridView.Rows(l).Cells(kdisshow0).Value = Nothing
                        End If
                    Next
                    For kdshow0 = 39 To 39 + 9
                        If kdshow0 = 39 + kuadu Then
                            TbDataGridView.Rows(l).Cells(kdshow0).Value = bb(kuadu)
                        Else : TbDataGridView.Rows(l).Cells(kdshow0).Value = Nothing
                        End If
                    Next
                    For kdshow4 = 49 To 49 + 9
                        If kdshow4 = 49 + souweihe Then
                            TbDataGridView.Rows(l).Cells(kdshow4).Value = bb(souweihe)
                        Else : TbDataGridView.Rows(l).Cells(kdshow4).Value = Nothing
                        End If
                    Next
                End If
            ElseIf s = 2 Then
                If K3dDataSet.tb.Rows(l).Item(1).ToString <> "" Then
                    ' Mode 2: three-cell blocks at 89, 92, 95 and 98 show the mod-3 remainders
                    ' with digit images 0-2. After them come four dx pairs (101-108) and four zh
                    ' pairs (109-116).
                    For kdisshow1 = 89 To 89 + 2
                        If kdisshow1 = 89 + a3J Then
                            TbDataGridView.Rows(l).Cells(kdisshow1).Value = bb(a3J)
                        Else : TbDataGridView.Rows(l).Cells(kdisshow1).Value = Nothing
                        End If
                    Next
                    For kdshow1 = 92 To 92 + 2
                        If kdshow1 = 92 + a2J Then
                            TbDataGridView.Rows(l).Cells(kdshow1).Value = bb(a2J)
                        Else : TbDataGridView.Rows(l).Cells(kdshow1).Value = Nothing
                        End If
                    Next
                    For kdshow4 = 95 To 95 + 2
                        If kdshow4 = 95 + a1J Then
                            TbDataGridView.Rows(l).Cells(kdshow4).Value = bb(a1J)
                        Else : TbDataGridView.Rows(l).Cells(kdshow4).Value = Nothing
                        End If
                    Next
                    For kdshow6 = 98 To 98 + 2
                        If kdshow6 = 98 + a0J Then
                            TbDataGridView.Rows(l).Cells(kdshow6).Value = bb(a0J)
                        Else : TbDataGridView.Rows(l).Cells(kdshow6).Value = Nothing
                        End If
                    Next
                    For kdshowa3 = 101 To 101 + 1
                        ' The base is one less than the first cell because dx starts at 1. dx3=1
                        ' selects cell 101 and the small image, and dx3=2 selects 102 and the big
                        ' image.
                        If kdshowa3 = 100 + dx3 Then
                            TbDataGridView.Rows(l).Cells(kdshowa3).Value = bb(dx3 + 9)
                        Else : TbDataGridView.Rows(l).Cells(kdshowa3).Value = Nothing
                        End If
                    Next
                    For kdshowa2 = 103 To 103 + 1
                        If kdshowa2 = 102 + dx2 Then
                            TbDataGridView.Rows(l).Cells(kdshowa2).Value = bb(dx2 + 9)
                        Else : TbDataGridView.Rows(l).Cells(kdshowa2).Value = Nothing
                        End If
                    Next
                    For kdshowa1 = 105 To 105 + 1
                        If kdshowa1 = 104 + dx1 Then
                            TbDataGridView.Rows(l).Cells(kdshowa1).Value = bb(dx1 + 9)
                        Else : TbDataGridView.Rows(l).Cells(kdshowa1).Value = Nothing
                        End If
                    Next
                    For kdshowa0 = 107 To 107 + 1
                        If kdshowa0 = 106 + dx0 Then
                            TbDataGridView.Rows(l).Cells(kdshowa0).Value = bb(dx0 + 9)
                        Else : TbDataGridView.Rows(l).Cells(kdshowa0).Value = Nothing
                        End If
                    Next
                    For kdshowa3j = 109 To 109 + 1
                        ' Same offset scheme for zh: zh3=1 selects cell 109 with image 12, and
                        ' zh3=2 selects 110 with image 13.
                        If kdshowa3j = 108 + zh3 Then
                            TbDataGridView.Rows(l).Cells(kdshowa3j).Value = bb(zh3 + 11)
                        Else : TbDataGridView.Rows(l).Cells(kdshowa3j).Value = Nothing
                        End If
                    Next
                    For kdshowa2j = 111 To 111 + 1
                        If kdshowa2j = 110 + zh2 Then
                            TbDataGridView.Rows(l).Cells(kdshowa2j).Value = bb(zh2 + 11)
                        Else : TbDataGridView.Rows(l).Cells(kdshowa2j).Value = Nothing
                        End If
                    Next
                    For kdshowa1j = 113 To 113 + 1
                        If kdshowa1j = 112 + zh1 Then
                            TbDataGridView.Rows(l).Cells(kdshowa1j).Value = bb(zh1 + 11)
                        Else : TbDataGridView.Rows(l).Cells(kdshowa1j).Value = Nothing
                        End If
                    Next
                    For kdshowa0j = 115 To 115 + 1
                        If kdshowa0j = 114 + zh0 Then
                            TbDataGridView.Rows(l).Cells(kdshowa0j).Value = bb(zh0 + 11)
                        Else : TbDataGridView.Rows(l).Cells(kdshowa0j).Value = Nothing
                        End If
                    Next

                End If
            ElseIf s = 3 Then
                If K3dDataSet.tb.Rows(l).Item(1).ToString <> "" Then
                    ' Mode 3: pairs at 117, 119, 121 and 123. Parity 0 selects the first cell and
                    ' image 14, parity 1 the second cell and image 15.
                    For kdisshow2 = 117 To 117 + 1
                        If kdisshow2 = 117 + b3 Then
                            TbDataGridView.Rows(l).Cells(kdisshow2).Value = bb(b3 + 14)
                        Else : TbDataGridView.Rows(l).Cells(kdisshow2).Value = Nothing
                        End If
                    Next
                    For kdshow2 = 119 To 119 + 1
                        If kdshow2 = 119 + b2 Then
                            TbDataGridView.Rows(l).Cells(kdshow2).Value = bb(b2 + 14)
                        Else : TbDataGridView.Rows(l).Cells(kdshow2).Value = Nothing
                        End If
                    Next
                    For kdshow5 = 121 To 121 + 1
                        If kdshow5 = 121 + b1 Then
                            TbDataGridView.Rows(l).Cells(kdshow5).Value = bb(b1 + 14)
                        Else : TbDataGridView.Rows(l).Cells(kdshow5).Value = Nothing
                        End If
                    Next
                    For kdshow7 = 123 To 123 + 1
                        If kdshow7 = 123 + b0 Then
                            TbDataGridView.Rows(l).Cells(kdshow7).Value = bb(b0 + 14)
                        Else : TbDataGridView.Rows(l).Cells(kdshow7).Value = Nothing
                        End If
                    Next
                End If
            ElseIf s = 4 Then
                If K3dDataSet.tb.Rows(l).Item(1).ToString <> "" Then
                    ' Mode 4: cells 59-68, 69-78 and 79-88 show the first, second and third digit.
                    ' For "384" the images land in cells 62, 77 and 83.
                    For kdisshow3 = 59 To 59 + 9
                        If kdisshow3 = 59 + a3 Then
                            TbDataGridView.Rows(l).Cells(kdisshow3).Value = bb(a3)
                        Else : TbDataGridView.Rows(l).Cells(kdisshow3).Value = Nothing
                        End If
                    Next
                    For kdshow3 = 69 To 69 + 9
                        If kdshow3 = 69 + a2 Then
                            TbDataGridView.Rows(l).Cells(kdshow3).Value = bb(a2)
                        Else : TbDataGridView.Rows(l).Cells(kdshow3).Value = Nothing
                        End If
                    Next
                    For kdshow5 = 79 To 79 + 9
                        If kdshow5 = 79 + a1 Then
                            TbDataGridView.Rows(l).Cells(kdshow5).Value = bb(a1)
                        Else : TbDataGridView.Rows(l).Cells(kdshow5).Value = Nothing
                        End If
                    Next
                ElseIf K3dDataSet.tb.Rows(l).Item(1).ToString = "" Then
                    ' Only this mode clears rows with no draw, blanking all 30 cells 59-88.
                    For kdisshow3 = 59 To 59 + 29
                        TbDataGridView.Rows(l).Cells(kdisshow3).Value = Nothing
                    Next
                End If
            End If
        Next l

    End Sub

    ''' <summary>
    ''' Colours the mark columns 3-28: red for "√", black for "×". Any other text, such as "?" or
    ''' "", keeps its current colour.
    ''' </summary>
    Public Sub s_DataGridView_color() '字符变色
        Dim m As Integer
        Dim n As Integer
        ' Loops over grid rows and reads table row m for each one, so it relies on the table
        ' having a row for every grid row index.
        For m = 0 To TbDataGridView.Rows.Count - 1
            For n = 3 To 28
                If K3dDataSet.tb.Rows(m).Item(n).ToString = "√" Then
                    TbDataGridView.Rows(m).Cells(n).Style.ForeColor = Color.Red
                ElseIf K3dDataSet.tb.Rows(m).Item(n).ToString = "×" Then
                    TbDataGridView.Rows(m).Cells(n).Style.ForeColor = Color.Black
                End If

            Next
        Next
        ' Update makes the grid repaint its invalidated areas right away, so the new colours
        ' appear without waiting for the message loop.
        TbDataGridView.Update()
    End Sub

    ''' <summary>
    ''' Switches to view s, from 1 to 5, matching the buttons in s_disablebtn. It reruns the hit
    ''' checks or trend icons that the view shows.
    ''' </summary>
    Public Sub s_releasbtn(ByVal s As Integer)
        ' View numbers do not match s_zshi modes. View 1 uses the parity icons (mode 3), and views
        ' 3, 4 and 5 use modes 1, 2 and 4.
        If s = 1 Then
            s_dis_lb(1)
            s_dis_item(1)
            s_disablebtn(1)


            ' View 1 reruns the seven checks listed here, and view 2 reruns the remaining six plus
            ' s_yn_total.
            s_yn_danma()
            s_yn_k1ma()
            s_yn_khewei()
            s_yn_kuadu()
            s_yn_kshigecha()
            s_yn_kbaishihe()
            s_yn_ksouweihe()


            s_zshi(3)

        ElseIf s = 2 Then
            s_dis_lb(2)
            s_dis_item(2)
            s_disablebtn(2)

            s_yn_kallzuxian()
            s_yn_kdwzuxian_bs()
            s_yn_kdwzuxian_sg()
            s_yn_kdwzuxian_bg()
            s_yn_k3wei()
            s_yn_kdingweima()
            s_yn_total()

        ElseIf s = 3 Then
            s_dis_lb(3)
            s_dis_item(3)
            s_disablebtn(3)

            s_zshi(1)
        ElseIf s = 4 Then
            s_dis_lb(4)
            s_dis_item(4)
            s_disablebtn(4)

            s_zshi(2)

        ElseIf s = 5 Then
            s_dis_lb(5)
            s_dis_item(5)
            s_disablebtn(5)


            s_zshi(4)


        End If
        ' Runs for every s, including values outside 1-5, so the √/× colours always follow the
        ' marks as they now stand.
        s_DataGridView_color()
    End Sub


    ''' <summary>
    ''' Disables the button of view s and enables the other four. da(0) is left unused so that the
    ''' index equals the view number. An s outside 1-5 leaves all five enabled.
    ''' </summary>
    Public Sub s_disablebtn(ByVal s As Integer)
        Dim i As Integer
        Dim da(5) As Button
        da(1) = Btn_d_changgui
        da(2) = Btn_d_zuhekill
        da(3) = Btn_zshi_hek
        da(4) = Btn_zshi_dxzh012
        da(5) = Btn_zshi_award
        For i = 1 To 5
            If i = s Then
                da(i).Enabled = False
            Else
                da(i).Enabled = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads back the current view from the disabled button and replays it, refreshing its checks,
    ''' icons and colours.
    ''' </summary>
    Public Sub s_btnstation()
        Dim i As Integer
        Dim da(5) As Button
        da(1) = Btn_d_changgui
        da(2) = Btn_d_zuhekill
        da(3) = Btn_zshi_hek
        da(4) = Btn_zshi_dxzh012
        da(5) = Btn_zshi_award
        For i = 1 To 5
            ' s_releasbtn re-enables the other four buttons, so later iterations find none
            ' disabled and at most one view is replayed per call. If no button is disabled,
            ' nothing is redrawn.
            If da(i).Enabled = False Then
                s_releasbtn(i)
            End If
        Next i
    End Sub

End Class
