'''<summary>
'''The rules the filters rest on, read off the work grid that 投注 fills (row i is the number i).
'''</summary>
Public Class RuleTests
    Private ReadOnly f As k3d.Fm1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from its own form with the
    ''' grid already generated by this click.
    ''' </summary>
    Public Sub New()
        f = MainWindowTests.Killed()
        f.btn_getnum.PerformClick()
    End Sub

    <Fact>
    Public Sub SpanAndSumMeasures()
        ' Span is the largest digit minus the smallest, so 7,2,9 gives 9−2=7 and three equal
        ' digits give 0.
        Assert.Equal(7, f.F_cal_kuadu(7, 2, 9))
        Assert.Equal(0, f.F_cal_kuadu(4, 4, 4))
        Assert.Equal(7, f.F_kuadu(729))
        ' Mode 0 matches the span and mode 1 matches the digit sum mod 10: 7+2+9=18 gives 8, and
        ' 5+5=10 gives 0.
        Assert.Equal({7, 8, 9, 6}, {f.F_hecha(729, 0), f.F_hecha(729, 1), f.F_hecha(729, 2), f.F_hecha(729, 3)})
        Assert.Equal({5, 0, 0, 5}, {f.F_hecha(550, 0), f.F_hecha(550, 1), f.F_hecha(550, 2), f.F_hecha(550, 3)})
    End Sub

    <Fact>
    Public Sub PairsMatchInAnyOrderAndADoubledPairNeedsTheDigitTwice()
        Assert.Equal({1, 1, 0}, {f.F_zuxian(3, 5, 531), f.F_zuxian(5, 3, 135), f.F_zuxian(3, 5, 312)})
        ' A doubled pair needs the digit twice, so 313 matches and 351 does not.
        Assert.Equal({1, 0}, {f.F_zuxian(3, 3, 313), f.F_zuxian(3, 3, 351)})
        ' The last argument picks the positions of 582: 1 is 5 and 8, 2 is 8 and 2, 3 is 5 and 2,
        ' in either order.
        Assert.Equal({1, 1, 0}, {f.F_zuhe(5, 8, 582, 1), f.F_zuhe(8, 5, 582, 1), f.F_zuhe(5, 2, 582, 1)})
        Assert.Equal({1, 1, 0}, {f.F_zuhe(2, 8, 582, 2), f.F_zuhe(2, 5, 582, 3), f.F_zuhe(5, 8, 582, 3)})
    End Sub

    <Fact>
    Public Sub FavouriteAndKilledDigitsAreCountedInTheRow()
        f.lb_dan1.Text = "1" : f.lb_dan2.Text = "4" : f.lb_dan3.Text = "8"
        ' Each favourite digit counts once, so 110 scores 1, not 2.
        Assert.Equal({3, 1, 0}, {f.F_rc_danma(148), f.F_rc_danma(110), f.F_rc_danma(235)})
        f.lb_k1ma.Text = "6"
        Assert.Equal({1, 0}, {f.F_rc_knum(606), f.F_rc_knum(123)})
        Assert.Equal({1, 0}, {f.F_cal_dwknum(5, 5, 0), f.F_cal_dwknum(5, 4, 0)})
    End Sub

    <Fact>
    Public Sub ThreeGroupsCountThePositionsHoldingTheirDigits()
        Dim g() As Label = {f.lb_3wb1, f.lb_3wb2, f.lb_3wb3, f.Lb_3wb4, f.Lb_3ws1, f.Lb_3ws2, f.Lb_3ws3, f.Lb_3ws4, f.Lb_3wg1, f.Lb_3wg2, f.lb_3wg3, f.Lb_3wg4}
        For k As Integer = 0 To 11
            ' The string fills the labels four at a time, giving the groups 0145, 2468 and 0789.
            g(k).Text = Mid("014524680789", k + 1, 1)
        Next
        ' 407 has 4 in 0145 and 7 in 0789, but 0 is not in 2468, so two positions hit.
        Assert.Equal({2, 2, 0}, {f.F_3wei_1(407), f.F_3wei_2(407), f.F_3wei_0(407)})
        Assert.Equal({3, 0, 1}, {f.F_3wei_3(429), f.F_3wei_3(333), f.F_3wei_0(333)})
        f.Rad_2.Checked = True
        f.btn_getnum.PerformClick()
        ' The output list is split on single spaces so that numbers compare as three-digit
        ' strings.
        Dim zix() As String = f.Tbx_zixian.Text.Split(" "c)
        Assert.Contains("407", zix)
        Assert.DoesNotContain("429", zix) : Assert.DoesNotContain("333", zix)
    End Sub

    <Fact>
    Public Sub PatternsOfTheTwelveBoxes()
        Dim k() As Integer = {0, 1, 2, 3, 4, 5, 6, 7, 8}
        Assert.Equal({True, False, True, False, False, False, False, False, False}, k.Select(Function(i) f.F_xingtai("357", i)))
        Assert.Equal({False, True, False, True, True, False, False, False, False}, k.Select(Function(i) f.F_xingtai("868", i)))
        ' Each of these has all its digits in one class mod 3: 0,3,6; 1,4,7; and 2,5,8.
        Assert.Equal({True, True, True}, {f.F_xingtai("036", 6), f.F_xingtai("147", 7), f.F_xingtai("258", 8)})
        Assert.Equal({True, False, False}, {f.F_xingtai("012", 9), f.F_xingtai("112", 9), f.F_xingtai("111", 9)})
        Assert.Equal({True, False, False}, {f.F_xingtai("112", 10), f.F_xingtai("111", 10), f.F_xingtai("123", 10)})
        Assert.False(f.F_xingtai("036", 11))
        ' Sorted, 012 and 345 are runs of consecutive digits, while 036 is not.
        Assert.Equal({True, True}, {f.F_xingtai("012", 11), f.F_xingtai("534", 11)})
    End Sub
End Class
