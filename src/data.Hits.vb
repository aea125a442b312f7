' Marks each row of K3dDataSet.tb by comparing a three-character result string in column 1 with a
' prediction column, and writes the mark into the column after that prediction. Every checker
' follows the same pattern. An empty prediction clears the mark, and a prediction with no result
' yet gets "?". When both are present, the mark is "×" if the prediction matches the result and
' "√" if it does not. The checkers work on the column pairs 14→15, 16→17, 18→19, 20→21, 22→23 and
' 24→25. s_yn_total then counts the "×" marks across the odd columns 3 to 25 into column 26, so it
' has to run after the other checkers or it tallies stale marks.
Partial Public Class data
    Inherits System.Windows.Forms.Form

#Region "杀首尾合"
    ''' <summary>
    ''' Checks column 14 against the last digit of the sum of the first and third result characters.
    ''' For example, result "718" gives 7 + 8 = 15, which reduces to 5, so a column 14 of "5" marks
    ''' "×" and any other number marks "√".
    ''' </summary>
    Public Sub s_yn_ksouweihe()

        Dim row_i, sum_hz As Integer

        For row_i = 0 To K3dDataSet.tb.Rows.Count - 1

            ' A null cell in a DataRow is DBNull, and its ToString gives "", so a missing value is
            ' treated as empty. The four checks cover every empty and non-empty combination, so
            ' exactly one of them sets the mark for a row.
            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(14).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(15) = ""
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(14).ToString() <> "" Then
                K3dDataSet.tb.Rows(row_i)(15) = "?"
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(14).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(15) = ""
            End If

            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(14).ToString() <> "" Then

                ' Val of a character that is not a digit yields 0. Subtracting Int(sum / 10) * 10
                ' keeps only the ones digit, so sums from 0 to 18 map to 0 to 9 (15 - 1 * 10 = 5).
                sum_hz = Val(Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 1, 1)) + Val(Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 3, 1)) - Int((Val(Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 1, 1)) + Val(Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 3, 1))) / 10) * 10

                ' Val parses the leading number of column 14, so "5" compares as 5 and an empty or
                ' non-numeric value compares as 0.
                If sum_hz = Val(K3dDataSet.tb.Rows(row_i)(14)) Then
                    K3dDataSet.tb.Rows(row_i)(15) = "×"
                ElseIf sum_hz <> Val(K3dDataSet.tb.Rows(row_i)(14)) Then
                    K3dDataSet.tb.Rows(row_i)(15) = "√"
                End If
            End If

        Next

    End Sub
#End Region

#Region "通杀组选码"
    ''' <summary>
    ''' Column 16 is read as three two-character pairs at positions 1-2, 4-5 and 7-8; characters 3
    ''' and 6 are skipped as separators. Each pair that is contained in the result scores 2, and any
    ''' scoring pair marks "×". For example, with result "337", the pair "37" scores because both
    ''' characters occur, and "33" scores because "3" appears twice. The pair "38" scores nothing
    ''' because "8" is absent.
    ''' </summary>
    Public Sub s_yn_kallzuxian()

        Dim row_i, c1, c2, c3, sum_zx1, sum_f1, sum_zx2, sum_f2, sum_zx3, sum_f3, sum_f As Integer

        Dim j_kj1(), j_zx1(), j_zx2(), j_zx3() As String

        For row_i = 0 To K3dDataSet.tb.Rows.Count - 1

            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(16).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(17) = ""
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(16).ToString() <> "" Then
                K3dDataSet.tb.Rows(row_i)(17) = "?"
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(16).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(17) = ""
            End If

            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(16).ToString() <> "" Then

                ' j_kj1 holds the three result characters in position order. Every comparison
                ' below works on single characters, not numbers.
                ReDim j_kj1(2)
                j_kj1(0) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 1, 1)
                j_kj1(1) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 2, 1)
                j_kj1(2) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 3, 1)

                ReDim j_zx1(1)
                j_zx1(0) = Mid(K3dDataSet.tb.Rows(row_i)(16).ToString(), 1, 1)
                j_zx1(1) = Mid(K3dDataSet.tb.Rows(row_i)(16).ToString(), 2, 1)

                ReDim j_zx2(1)
                j_zx2(0) = Mid(K3dDataSet.tb.Rows(row_i)(16).ToString(), 4, 1)
                j_zx2(1) = Mid(K3dDataSet.tb.Rows(row_i)(16).ToString(), 5, 1)

                ReDim j_zx3(1)
                j_zx3(0) = Mid(K3dDataSet.tb.Rows(row_i)(16).ToString(), 7, 1)
                j_zx3(1) = Mid(K3dDataSet.tb.Rows(row_i)(16).ToString(), 8, 1)

                ' Resets all counters so that nothing carries over from the previous row.
                c1 = 0 : c2 = 0 : c3 = 0 : sum_zx1 = 0 : sum_zx2 = 0 : sum_zx3 = 0 : sum_f1 = 0 : sum_f2 = 0 : sum_f3 = 0 : sum_f = 0

                ' For two different characters, position in the result does not matter; both
                ' characters only have to appear somewhere in it.
                If j_zx1(0) <> j_zx1(1) Then
                    If j_zx1(0) = j_kj1(0) Or j_zx1(0) = j_kj1(1) Or j_zx1(0) = j_kj1(2) Then
                        c1 = 1
                    Else
                        c1 = 0
                    End If
                    If j_zx1(1) = j_kj1(0) Or j_zx1(1) = j_kj1(1) Or j_zx1(1) = j_kj1(2) Then
                        c2 = 1
                    Else
                        c2 = 0
                    End If
                    If c1 + c2 = 2 Then
                        sum_zx1 = 2
                    Else
                        sum_zx1 = 0
                    End If
                Else
                    ' A doubled pair such as "33" needs the result to hold that character at least
                    ' twice, at any two positions. "337" matches, but "357" does not.
                    If j_zx1(0) = j_zx1(1) Then
                        If (j_kj1(0) = j_kj1(1) And j_zx1(0) = j_kj1(0)) Or (j_kj1(0) = j_kj1(2) And j_zx1(0) = j_kj1(2)) Or (j_kj1(1) = j_kj1(2) And j_zx1(0) = j_kj1(1)) Then
                            sum_zx1 = 2
                        Else
                            sum_zx1 = 0
                        End If
                    End If
                End If

                If j_zx2(0) <> j_zx2(1) Then
                    If j_zx2(0) = j_kj1(0) Or j_zx2(0) = j_kj1(1) Or j_zx2(0) = j_kj1(2) Then
                        c1 = 1
                    Else
                        c1 = 0
                    End If
                    If j_zx2(1) = j_kj1(0) Or j_zx2(1) = j_kj1(1) Or j_zx2(1) = j_kj1(2) Then
                        c2 = 1
                    Else
                        c2 = 0
                    End If
                    If c1 + c2 = 2 Then
                        sum_zx2 = 2
                    Else
                        sum_zx2 = 0
                    End If
                Else
                    If j_zx2(0) = j_zx2(1) Then
                        If (j_kj1(0) = j_kj1(1) And j_zx2(0) = j_kj1(0)) Or (j_kj1(0) = j_kj1(2) And j_zx2(0) = j_kj1(2)) Or (j_kj1(1) = j_kj1(2) And j_zx2(0) = j_kj1(1)) Then
                            sum_zx2 = 2
                        Else
                            sum_zx2 = 0
                        End If
                    End If
                End If

                If j_zx3(0) <> j_zx3(1) Then
                    If j_zx3(0) = j_kj1(0) Or j_zx3(0) = j_kj1(1) Or j_zx3(0) = j_kj1(2) Then
                        c1 = 1
                    Else
                        c1 = 0
                    End If
                    If j_zx3(1) = j_kj1(0) Or j_zx3(1) = j_kj1(1) Or j_zx3(1) = j_kj1(2) Then
                        c2 = 1
                    Else
                        c2 = 0
                    End If
                    If c1 + c2 = 2 Then
                        sum_zx3 = 2
                    Else
                        sum_zx3 = 0
                    End If
                Else
                    If j_zx3(0) = j_zx3(1) Then
                        If (j_kj1(0) = j_kj1(1) And j_zx3(0) = j_kj1(0)) Or (j_kj1(0) = j_kj1(2) And j_zx3(0) = j_kj1(2)) Or (j_kj1(1) = j_kj1(2) And j_zx3(0) = j_kj1(1)) Then
                            sum_zx3 = 2
                        Else
                            sum_zx3 = 0
                        End If
                    End If
                End If

                ' sum_f can only be 0, 2, 4 or 6, so "greater than 1" means at least one of the
                ' three pairs was found in the result.
                sum_f = sum_zx1 + sum_zx2 + sum_zx3
                If sum_f > 1 Then
                    K3dDataSet.tb.Rows(row_i)(17) = "×"
                Else
                    K3dDataSet.tb.Rows(row_i)(17) = "√"
                End If

            End If

        Next

    End Sub
#End Region

#Region "杀百十组选"
    ''' <summary>
    ''' Column 18 holds two characters, which must equal the first and second result characters in
    ''' either order. For example, result "718" with "17" or "71" marks "×", while "18" marks "√".
    ''' </summary>
    Public Sub s_yn_kdwzuxian_bs()

        Dim row_i As Integer

        Dim j_kj1(), j_zx1() As String

        For row_i = 0 To K3dDataSet.tb.Rows.Count - 1

            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(18).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(19) = ""
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(18).ToString() <> "" Then
                K3dDataSet.tb.Rows(row_i)(19) = "?"
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(18).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(19) = ""
            End If

            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(18).ToString() <> "" Then

                ReDim j_kj1(2)
                j_kj1(0) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 1, 1)
                j_kj1(1) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 2, 1)
                j_kj1(2) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 3, 1)

                ReDim j_zx1(1)
                ' Only the first two characters of column 18 are read; anything after them is
                ' ignored.
                j_zx1(0) = Mid(K3dDataSet.tb.Rows(row_i)(18).ToString(), 1, 1)
                j_zx1(1) = Mid(K3dDataSet.tb.Rows(row_i)(18).ToString(), 2, 1)

                ' Both orderings are tested, so the pair is compared as an unordered pair against
                ' result positions 1 and 2.
                If (j_zx1(0) = j_kj1(0) And j_zx1(1) = j_kj1(1)) Or (j_zx1(0) = j_kj1(1) And j_zx1(1) = j_kj1(0)) Then
                    K3dDataSet.tb.Rows(row_i)(19) = "×"
                Else
                    K3dDataSet.tb.Rows(row_i)(19) = "√"
                End If

            End If

        Next

    End Sub
#End Region

#Region "杀十个组选"
    ''' <summary>
    ''' Works like s_yn_kdwzuxian_bs, but compares column 20 with the second and third result
    ''' characters. For example, result "718" with "81" or "18" marks "×" in column 21.
    ''' </summary>
    Public Sub s_yn_kdwzuxian_sg()

        Dim row_i As Integer

        Dim j_kj1(), j_zx1() As String

        For row_i = 0 To K3dDataSet.tb.Rows.Count - 1

            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(20).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(21) = ""
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(20).ToString() <> "" Then
                K3dDataSet.tb.Rows(row_i)(21) = "?"
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(20).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(21) = ""
            End If

            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(20).ToString() <> "" Then

                ReDim j_kj1(2)
                j_kj1(0) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 1, 1)
                j_kj1(1) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 2, 1)
                j_kj1(2) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 3, 1)

                ReDim j_zx1(1)
                j_zx1(0) = Mid(K3dDataSet.tb.Rows(row_i)(20).ToString(), 1, 1)
                j_zx1(1) = Mid(K3dDataSet.tb.Rows(row_i)(20).ToString(), 2, 1)

                ' j_kj1(0), the first result character, plays no part in this comparison.
                If (j_zx1(0) = j_kj1(1) And j_zx1(1) = j_kj1(2)) Or (j_zx1(0) = j_kj1(2) And j_zx1(1) = j_kj1(1)) Then
                    K3dDataSet.tb.Rows(row_i)(21) = "×"
                Else
                    K3dDataSet.tb.Rows(row_i)(21) = "√"
                End If

            End If

        Next

    End Sub
#End Region

#Region "杀百个组选"
    ''' <summary>
    ''' Works like the other two-position checkers, but compares column 22 with the first and third
    ''' result characters and skips the middle one. For example, result "718" with "78" or "87"
    ''' marks "×" in column 23.
    ''' </summary>
    Public Sub s_yn_kdwzuxian_bg()

        Dim row_i As Integer

        Dim j_kj1(), j_zx1() As String

        For row_i = 0 To K3dDataSet.tb.Rows.Count - 1

            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(22).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(23) = ""
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(22).ToString() <> "" Then
                K3dDataSet.tb.Rows(row_i)(23) = "?"
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(22).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(23) = ""
            End If

            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(22).ToString() <> "" Then

                ReDim j_kj1(2)
                j_kj1(0) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 1, 1)
                j_kj1(1) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 2, 1)
                j_kj1(2) = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 3, 1)

                ReDim j_zx1(1)
                j_zx1(0) = Mid(K3dDataSet.tb.Rows(row_i)(22).ToString(), 1, 1)
                j_zx1(1) = Mid(K3dDataSet.tb.Rows(row_i)(22).ToString(), 2, 1)

                ' Result position 2 is ignored here, so "708" and "798" behave the same against a
                ' prediction of "78".
                If (j_zx1(0) = j_kj1(0) And j_zx1(1) = j_kj1(2)) Or (j_zx1(0) = j_kj1(2) And j_zx1(1) = j_kj1(0)) Then
                    K3dDataSet.tb.Rows(row_i)(23) = "×"
                Else
                    K3dDataSet.tb.Rows(row_i)(23) = "√"
                End If

            End If

        Next

    End Sub
#End Region

#Region "三位不同出"
    ''' <summary>
    ''' Column 24 holds three groups of four characters at positions 1-4, 6-9 and 11-14; characters
    ''' 5 and 10 are skipped. Each group is matched against the result character in the same
    ''' position. The mark is "×" only when all three positions hit. For example, result "718"
    ''' against "0127 1358 2468" finds 7, 1 and 8 in their groups and marks "×".
    ''' </summary>
    Public Sub s_yn_k3wei()
        Dim row_i, i As Integer


        Dim wb_kj1, ws_kj1, wg_kj1 As String
        Dim b_sb(), s_ss(), g_sg() As String
        For row_i = 0 To K3dDataSet.tb.Rows.Count - 1

            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(24).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(25) = ""
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" And K3dDataSet.tb.Rows(row_i)(24).ToString() <> "" Then
                K3dDataSet.tb.Rows(row_i)(25) = "?"
            End If
            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(24).ToString() = "" Then
                K3dDataSet.tb.Rows(row_i)(25) = ""
            End If

            If K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" And K3dDataSet.tb.Rows(row_i)(24).ToString() <> "" Then

                ' The three result characters are taken by position: first, second and third.
                wb_kj1 = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 1, 1)
                ws_kj1 = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 2, 1)
                wg_kj1 = Mid(K3dDataSet.tb.Rows(row_i)(1).ToString(), 3, 1)

                ReDim b_sb(3)
                b_sb(0) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 1, 1)
                b_sb(1) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 2, 1)
                b_sb(2) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 3, 1)
                b_sb(3) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 4, 1)

                ReDim s_ss(3)
                s_ss(0) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 6, 1)
                s_ss(1) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 7, 1)
                s_ss(2) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 8, 1)
                s_ss(3) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 9, 1)

                ReDim g_sg(3)
                g_sg(0) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 11, 1)
                g_sg(1) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 12, 1)
                g_sg(2) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 13, 1)
                g_sg(3) = Mid(K3dDataSet.tb.Rows(row_i)(24).ToString(), 14, 1)

                ' Each count turns into a 0 or 1 flag, so a character that repeats inside a group
                ' still counts as a single hit.
                Dim b_sb_i, s_ss_i, g_sg_i, flag_b_sb, flag_s_ss, flag_g_sg, flag_all As Integer
                b_sb_i = 0 : s_ss_i = 0 : g_sg_i = 0 : flag_b_sb = 0 : flag_s_ss = 0 : flag_g_sg = 0
                ' Counts how often the first result character appears in the first group of four.
                For i = 0 To 3
                    If b_sb(i) = wb_kj1 Then
                        b_sb_i += 1
                    End If
                Next
                If b_sb_i > 0 Then
                    flag_b_sb = 1
                Else
                    flag_b_sb = 0
                End If

                ' Counts the second result character against the second group, the same way as the
                ' first.
                For i = 0 To 3
                    If s_ss(i) = ws_kj1 Then
                        s_ss_i += 1
                    End If
                Next
                If s_ss_i > 0 Then
                    flag_s_ss = 1
                Else
                    flag_s_ss = 0
                End If

                ' Counts the third result character against the third group, the same way as the
                ' first.
                For i = 0 To 3
                    If g_sg(i) = wg_kj1 Then
                        g_sg_i += 1
                    End If
                Next
                If g_sg_i > 0 Then
                    flag_g_sg = 1
                Else
                    flag_g_sg = 0
                End If

                flag_all = 0
                flag_all = flag_b_sb + flag_s_ss + flag_g_sg

                ' flag_all runs from 0 to 3, so the ElseIf covers every case where at least one
                ' position misses.
                If flag_all = 3 Then
                    K3dDataSet.tb.Rows(row_i)(25) = "×"
                ElseIf flag_all < 3 Then
                    K3dDataSet.tb.Rows(row_i)(25) = "√"
                End If

            End If

        Next

    End Sub
#End Region

#Region "本期错项"

    ''' <summary>
    ''' Summarises each row into column 26 from the twelve mark columns 3, 5, ..., 25. Columns 15 to
    ''' 25 are the ones written by the checkers above.
    ''' </summary>
    Public Sub s_yn_total()

        Dim row_i, c1, c2, i As Integer

        Dim w_sz1 As String()

        For row_i = 0 To K3dDataSet.tb.Rows.Count - 1

            ' The array is rebuilt for every row so that it holds exactly that row's twelve marks.
            ReDim w_sz1(11)
            w_sz1(0) = K3dDataSet.tb.Rows(row_i)(3).ToString()
            w_sz1(1) = K3dDataSet.tb.Rows(row_i)(5).ToString()
            w_sz1(2) = K3dDataSet.tb.Rows(row_i)(7).ToString()
            w_sz1(3) = K3dDataSet.tb.Rows(row_i)(9).ToString()
            w_sz1(4) = K3dDataSet.tb.Rows(row_i)(11).ToString()
            w_sz1(5) = K3dDataSet.tb.Rows(row_i)(13).ToString()
            w_sz1(6) = K3dDataSet.tb.Rows(row_i)(15).ToString()
            w_sz1(7) = K3dDataSet.tb.Rows(row_i)(17).ToString()
            w_sz1(8) = K3dDataSet.tb.Rows(row_i)(19).ToString()
            w_sz1(9) = K3dDataSet.tb.Rows(row_i)(21).ToString()
            w_sz1(10) = K3dDataSet.tb.Rows(row_i)(23).ToString()
            w_sz1(11) = K3dDataSet.tb.Rows(row_i)(25).ToString()

            c1 = 0 : c2 = 0
            ' c1 counts empty marks and c2 counts "×" marks. A "?" or "√" adds to neither.
            For i = 0 To 11
                If w_sz1(i) = "" Then
                    c1 = c1 + 1
                End If
                If w_sz1(i) = "×" Then
                    c2 = c2 + 1
                End If
            Next
            ' If any one of the twelve marks is empty, column 26 is cleared, so a partly filled
            ' row shows no total.
            If c1 > 0 Then
                K3dDataSet.tb.Rows(row_i)(26) = ""
            Else
                If c1 = 0 Then
                    ' All twelve marks are present but there is no result yet, so the total shows
                    ' "?" instead of a count.
                    If K3dDataSet.tb.Rows(row_i)(1).ToString() = "" Then
                        K3dDataSet.tb.Rows(row_i)(26) = "?"
                    ElseIf K3dDataSet.tb.Rows(row_i)(1).ToString() <> "" Then
                        ' Writes the number of "×" marks as text. For example, twelve filled marks
                        ' with three "×" give "3", and all "√" gives "0".
                        K3dDataSet.tb.Rows(row_i)(26) = c2.ToString()
                    End If
                End If
            End If

        Next

    End Sub
#End Region

End Class
