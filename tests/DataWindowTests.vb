'''<summary>保存算号 and the data window: what reaches k3d.mdb, and how the stored periods are scored.</summary>
Public Class DataWindowTests

    ''' <summary>
    ''' Uses the default data instance, so the same window comes back until NewStart clears it.
    ''' DoEvents handles the messages queued by Show before the test reads the grid.
    ''' </summary>
    Private Shared Function Opened() As k3d.data
        Dim d As k3d.data = k3d.My.MyProject.Forms.data
        d.Show()
        Application.DoEvents()
        Return d
    End Function

    '''<summary>Types a draw for a period in 编辑开奖结果 and presses 保存; returns what the window said.</summary>
    Private Shared Function Typed(ByVal d As k3d.data, ByVal period As String, ByVal draw As String, Optional ByVal result As DialogResult = DialogResult.OK) As String
        ' The period is chosen first, then one character per box, so "5a2" puts "a" in the middle
        ' box. Answer presses OK on any confirmation by default, and passing Cancel declines an
        ' overwrite.
        d.Cbx_d_qnum.SelectedItem = period
        d.Tbx_d_r1.Text = Mid(draw, 1, 1) : d.Tbx_d_r2.Text = Mid(draw, 2, 1) : d.Tbx_d_r3.Text = Mid(draw, 3, 1)
        Return Answer(Sub() d.Btn_d_sv.PerformClick(), result)
    End Function

    ''' <summary>
    ''' Killed gives period 2009041 with draws 123/456/789 and trial number 258.
    ''' </summary>
    <Fact>
    Public Sub SaveStoresTheDrawsAndShownPredictionsAndANewStartReadsThemBack()
        Dim f As k3d.Fm1 = MainWindowTests.Killed()
        ' Called directly before btn_getnum has run, the save is refused with a prompt to finish
        ' the calculation.
        Assert.Contains("请先完成算号操作", Answer(Sub() f.S_save_record()))
        f.btn_getnum.PerformClick()
        ' The message names the unregistered edition, yet the checks below show the draws and
        ' predictions are written anyway, and the button stays disabled afterwards.
        Assert.Contains("未注册版", Answer(Sub() f.Tool_save.PerformClick()))
        Assert.False(f.Tool_save.Enabled)
        Assert.Equal({"123", "456", "789"}, {DbValue("SELECT award FROM tb WHERE snID = '2009038'"),
                                            DbValue("SELECT award FROM tb WHERE snID = '2009039'"),
                                            DbValue("SELECT award FROM tb WHERE snID = '2009040'")})
        ' k_3wei holds three comma-separated groups. The first and last match the hundreds and
        ' units labels checked in the main window tests.
        Assert.Equal("7890,8901,9012", DbValue("SELECT k_3wei FROM tb WHERE snID = '2009041'"))
        Assert.Equal("2/5/8", DbValue("SELECT k_dingw FROM tb WHERE snID = '2009041'"))
        ' danma stays null even though the window shows 582 for it.
        Assert.IsType(Of DBNull)(DbValue("SELECT danma FROM tb WHERE snID = '2009041'"))

        ' NewFm1(False) only makes new windows and keeps the file, so the draws read back below
        ' must have come from k3d.mdb.
        Dim g As k3d.Fm1 = NewFm1(False)
        g.cbx_qnum.SelectedItem = "2009041"
        Assert.Equal("123456789", g.T1.Text & g.T2.Text & g.T3.Text & g.T4.Text & g.T5.Text & g.T6.Text & g.T7.Text & g.T8.Text & g.T9.Text)
    End Sub

    <Fact>
    Public Sub SaveStoresTheEarlierDrawsThatHaveAPeriodInTheTable()
        ' The row for 2009039 is removed after the fresh database is built, and Entered is called
        ' with fresh False so it is not rebuilt.
        NewDb()
        DbValue("DELETE FROM tb WHERE snID = '2009039'")
        Dim f As k3d.Fm1 = MainWindowTests.Entered("2009041", "123456789258", False)
        f.Btn_kill.PerformClick()
        f.btn_getnum.PerformClick()
        Answer(Sub() f.Tool_save.PerformClick())
        ' The save skips the missing period without a message. The neighbouring draws and the
        ' prediction are still stored.
        Assert.Equal({"123", "789", "7890,8901,9012"}, {DbValue("SELECT award FROM tb WHERE snID = '2009038'"),
                                                        DbValue("SELECT award FROM tb WHERE snID = '2009040'"),
                                                        DbValue("SELECT k_3wei FROM tb WHERE snID = '2009041'")})
    End Sub

    <Fact>
    Public Sub TheFiveViewsShowTheirMarksAndIcons()
        NewDb()
        ' For 2009041, k_1ma 3 is absent from the draw 582. Period 2009042 gets a prediction but
        ' no draw.
        DbValue("UPDATE tb SET award = '582', danma = '1,5,8', k_1ma = '3', k_3wei = '0145,2468,0789', k_dingw = '5/0/0' WHERE snID = '2009041'")
        DbValue("UPDATE tb SET k_1ma = '4' WHERE snID = '2009042'")
        Dim d As k3d.data = Opened()
        ' The grid shows every one of the 322 rows. Its last row is 2009358.
        Assert.Equal(322, d.TbDataGridView.RowCount)
        Assert.Equal("2009358", d.TbDataGridView.Rows(321).Cells(0).Value)
        ' Rows(4) is 2009041, because Rows(3) is 2009040 in the main window tests. Rows(5) is
        ' 2009042, which has no draw, so its mark is "?".
        Dim r As DataGridViewRow = d.TbDataGridView.Rows(4)
        Assert.Equal({"√", "√", "?"}, {r.Cells(3).Value, r.Cells(5).Value, d.TbDataGridView.Rows(5).Cells(5).Value})
        Assert.Equal(Color.Red, r.Cells(3).Style.ForeColor)
        ' Column 118 holds the raw bytes of an icon.
        Assert.IsType(Of Byte())(r.Cells(118).Value)
        ' The view being shown has its button disabled. Here that is the default view, with column
        ' 3.
        Assert.True(d.TbDataGridView.Columns(3).Visible And Not d.Btn_d_changgui.Enabled)

        ' Switching views hides the previous view's columns and disables the new view's button.
        d.Btn_d_zuhekill.PerformClick()
        Assert.Equal({"√", "×"}, {r.Cells(25).Value, r.Cells(28).Value})
        Assert.True(d.TbDataGridView.Columns(25).Visible And Not d.TbDataGridView.Columns(3).Visible And Not d.Btn_d_zuhekill.Enabled)
        ' Each button is mapped to the column where its icon shows. For row 4 that cell formats as
        ' an Image, while the cell to its left is null.
        Dim icons As New Dictionary(Of Button, Integer) From {{d.Btn_zshi_hek, 29 + 5}, {d.Btn_zshi_dxzh012, 89 + 2}, {d.Btn_zshi_award, 59 + 5}}
        For Each v In icons
            v.Key.PerformClick()
            Assert.True(d.TbDataGridView.Columns(v.Value).Visible And Not v.Key.Enabled)
            Assert.IsAssignableFrom(Of Image)(r.Cells(v.Value).FormattedValue)
            Assert.IsType(Of DBNull)(r.Cells(v.Value - 1).Value)
        Next
    End Sub

    <Fact>
    Public Sub ATypedDrawIsStoredRescoredAndWritten()
        ' A fresh database plus an open main window, so the window can later be seen picking up
        ' the typed draw.
        Dim f As k3d.Fm1 = NewFm1()
        DbValue("UPDATE tb SET k_1ma = '3' WHERE snID = '2009050'")
        Dim d As k3d.data = Opened()
        Assert.Contains("号码应为数字", Typed(d, "2009050", "5a2"))
        ' Emptying any box disables Save. Calling the validation directly then reports empty data.
        d.Tbx_d_r2.Text = ""
        Assert.False(d.Btn_d_sv.Enabled)
        Assert.Contains("数据不能为空", Answer(Sub() d.s_d_input_verification()))
        ' Clearing empties and locks the boxes and blanks the period.
        d.Btn_d_cln.PerformClick()
        Assert.True(d.Tbx_d_r1.Text = "" And Not d.Tbx_d_r1.Enabled And d.Cbx_d_qnum.Text = "")

        ' A valid draw saves with no message box, so the answer text is empty.
        Assert.Equal("", Typed(d, "2009050", "582"))
        Assert.Equal("582", DbValue("SELECT award FROM tb WHERE snID = '2009050'"))
        Assert.Equal("√", DbValue("SELECT yn_k1ma FROM tb WHERE snID = '2009050'"))
        ' Saving a period that already has a draw asks before overwriting, and Cancel leaves 582
        ' in place.
        Assert.Contains("覆盖", Typed(d, "2009050", "123", DialogResult.Cancel))
        Assert.Equal("582", DbValue("SELECT award FROM tb WHERE snID = '2009050'"))
        Typed(d, "2009050", "123")
        Assert.Equal("×", DbValue("SELECT yn_k1ma FROM tb WHERE snID = '2009050'"))

        d.Close()
        ' Row 13 is 2009050 (Rows(3) is 2009040), read again from the file.
        Assert.Equal("123", Opened().TbDataGridView.Rows(13).Cells(1).Value)
        ' For 2009051 the third earlier draw is 2009050, which fills T7 to T9.
        f.cbx_qnum.SelectedItem = "2009051"
        Assert.Equal("123", f.T7.Text & f.T8.Text & f.T9.Text)
    End Sub

    <Fact>
    Public Sub IconsReachTheDatabaseAsBytesAndComeBackAsPictures()
        NewDb()
        Dim d As k3d.data = Opened()
        Typed(d, "2009050", "582")
        Typed(d, "2009051", "111")
        ' SQLite typeof reports the storage class: the icon is stored as a blob. Another icon
        ' column of the same row stays null.
        Assert.Equal("blob", DbValue("SELECT typeof(jrr) FROM tb WHERE snID = '2009050'"))
        Assert.Equal("null", DbValue("SELECT typeof(jrj) FROM tb WHERE snID = '2009050'"))
        d.Close()
        d = Opened()
        ' After reopening, the dataset holds the bytes and grid column 118 turns them into a
        ' picture.
        Assert.IsType(Of Byte())(d.K3dDataSet.tb.Rows(13)("jrr"))
        Assert.IsAssignableFrom(Of Image)(d.TbDataGridView.Rows(13).Cells(118).FormattedValue)
    End Sub
End Class
