Option Strict Off
Option Explicit On

Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Span of three digits: the largest minus the smallest, 0 to 9. The data window scores its
    ''' stored draws with it too.
    ''' </summary>
    Public Function F_cal_kuadu(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer) As Integer
        Return Math.Max(Math.Max(a, b), c) - Math.Min(Math.Min(a, b), c)
    End Function

    '-----第 i 行号码的跨度
    Function F_kuadu(ByVal i As Integer) As Integer
        With DataGridView1.Rows(i)
            Return F_cal_kuadu(Val(.Cells(1).Value), Val(.Cells(2).Value), Val(.Cells(3).Value))
        End With
    End Function

    ''' <summary>
    ''' Measures of row j, as the data window scores them: t=1 the sum tail, t=0 the tens/units
    ''' difference, t=2 (hundreds + tens) mod 10, t=3 (hundreds + units) mod 10.
    ''' </summary>
    Function F_hecha(ByVal j As Integer, ByVal t As Integer) As Integer
        Dim b As Integer = Val(DataGridView1.Rows(j).Cells(1).Value)
        Dim s As Integer = Val(DataGridView1.Rows(j).Cells(2).Value)
        Dim g As Integer = Val(DataGridView1.Rows(j).Cells(3).Value)
        Select Case t
            Case 0
                Return Math.Abs(s - g)
            Case 1
                Return (b + s + g) Mod 10
            Case 2
                Return (b + s) Mod 10
            Case Else
                Return (b + g) Mod 10
        End Select
    End Function

    ''' <summary>
    ''' 1 when row i holds the pair a, b in any order, else 0. Taking a out first means a doubled
    ''' pair such as 3, 3 needs that digit twice.
    ''' </summary>
    Function F_zuxian(ByVal a As Integer, ByVal b As Integer, ByVal i As Integer) As Integer
        Dim d As New List(Of Integer)
        For m As Integer = 1 To 3
            d.Add(Val(DataGridView1.Rows(i).Cells(m).Value))
        Next
        If d.Remove(a) AndAlso d.Contains(b) Then Return 1
        Return 0
    End Function

    ''' <summary>
    ''' 1 when the position pair of row i is a, b in either order, else 0. t=1 is hundreds/tens,
    ''' 2 tens/units and 3 hundreds/units.
    ''' </summary>
    Function F_zuhe(ByVal a As Integer, ByVal b As Integer, ByVal i As Integer, ByVal t As Integer) As Integer
        Dim p() As Integer = {1, 2, 1}, q() As Integer = {2, 3, 3}
        Dim x As Integer = Val(DataGridView1.Rows(i).Cells(p(t - 1)).Value)
        Dim y As Integer = Val(DataGridView1.Rows(i).Cells(q(t - 1)).Value)
        If (x = a And y = b) Or (x = b And y = a) Then Return 1
        Return 0
    End Function

    '-----定位杀号：位上的号码 d 正是要杀的号码 v 时为 1
    Function F_cal_dwknum(ByVal v As Integer, ByVal d As Integer, ByVal j As Integer) As Integer
        If v = d Then Return 1
        Return 0
    End Function

    '-----第 j 行含有几个本期胆码(0 即全不中)
    Function F_rc_danma(ByVal j As Integer) As Integer
        Dim n As Integer
        For Each dan As Label In New Label() {lb_dan1, lb_dan2, lb_dan3}
            If F_rc_has(j, Val(dan.Text)) Then n = n + 1
        Next
        Return n
    End Function

    '-----第 j 行含有杀一码时为 1
    Function F_rc_knum(ByVal j As Integer) As Integer
        If F_rc_has(j, Val(lb_k1ma.Text)) Then Return 1
        Return 0
    End Function

    Private Function F_rc_has(ByVal j As Integer, ByVal d As Integer) As Boolean
        For m As Integer = 1 To 3
            If Val(DataGridView1.Rows(j).Cells(m).Value) = d Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' 三位不同出: how many positions of row i hold a digit of their own four-digit group
    ''' (lb_3wb1-Lb_3wb4 hundreds, Lb_3ws1-Lb_3ws4 tens, Lb_3wg1-Lb_3wg4 units). s_cal_3wei keeps
    ''' the rows whose count is the chosen n.
    ''' </summary>
    Function F_3wei_3(ByVal i As Integer) As Integer
        Dim grp() As String = {lb_3wb1.Text & lb_3wb2.Text & lb_3wb3.Text & Lb_3wb4.Text, _
                               Lb_3ws1.Text & Lb_3ws2.Text & Lb_3ws3.Text & Lb_3ws4.Text, _
                               Lb_3wg1.Text & Lb_3wg2.Text & lb_3wg3.Text & Lb_3wg4.Text}
        Dim n As Integer
        For m As Integer = 1 To 3
            If InStr(grp(m - 1), CStr(DataGridView1.Rows(i).Cells(m).Value)) > 0 Then n = n + 1
        Next
        Return n
    End Function
    Function F_3wei_2(ByVal i As Integer) As Integer
        Return F_3wei_3(i)
    End Function
    Function F_3wei_1(ByVal i As Integer) As Integer
        Return F_3wei_3(i)
    End Function
    '-----没有一位落在本位组里时为 1，s_cal_3wei 排除返回 0 的行
    Function F_3wei_0(ByVal i As Integer) As Integer
        If F_3wei_3(i) = 0 Then Return 1
        Return 0
    End Function
End Class
