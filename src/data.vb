' A form that loads the tb table through the table adapter into a grid, runs a fixed series of
' setup routines, and then puts focus on Cbx_d_qnum. Each of the five buttons calls s_releasbtn
' with its own code, 1 to 5. The combo box, the clear button and the first entry box call
' s_d_tbx_condition with codes 1, 0 and 5.
Partial Public Class data
    Inherits System.Windows.Forms.Form
    Private Sub data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With UserPaint set, AllPaintingInWmPaint has painting done in WM_PAINT and DoubleBuffer
        ' draws it off-screen, which reduces flicker.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.Icon = My.Resources.k3d
        ' The grid's rows come from the query behind FillBy1 and are placed in the dataset's tb
        ' table.
        Me.TbTableAdapter.FillBy1(Me.K3dDataSet.tb)
        ' A null value here makes empty cells draw nothing instead of the grid's default
        ' placeholder.
        Me.TbDataGridView.RowsDefaultCellStyle.NullValue = Nothing
        Call s_dis_lb(1)
        Call s_dis_item(1)
        Call s_yn_danma()
        Call s_yn_k1ma()
        Call s_yn_khewei()
        Call s_yn_kuadu()
        Call s_yn_kshigecha()
        Call s_yn_kbaishihe()
        Call s_yn_ksouweihe()
        Call s_zshi(3)
        Call s_DataGridView_color()
        Me.Cbx_d_qnum.Select()
    End Sub
    '-----没有图标的格子(DBNull)显示为空白：Mono 的图片单元格既不把 DBNull 换成 NullValue，也把空图画成叉
    Private ReadOnly noicon As New Bitmap(1, 1)
    Private Sub TbDataGridView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles TbDataGridView.CellFormatting
        ' Only image-typed cells holding DBNull are changed; all other cells keep their normal
        ' formatting.
        If IsDBNull(e.Value) AndAlso e.DesiredType Is GetType(Image) Then
            ' Setting FormattingApplied tells the grid that the value is already final.
            e.Value = noicon : e.FormattingApplied = True
        End If
    End Sub
    Private Sub Btn_changgui(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_d_changgui.Click
        Call s_releasbtn(1)
    End Sub
    Private Sub Btn_zuhe(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_d_zuhekill.Click
        Call s_releasbtn(2)
    End Sub
    Private Sub Btn_zshi_heks(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_zshi_hek.Click
        Call s_releasbtn(3)
    End Sub
    Private Sub Btn_zshi_dxzh012s(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_zshi_dxzh012.Click
        Call s_releasbtn(4)
    End Sub
    Private Sub Btn_zshi_awards(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_zshi_award.Click
        Call s_releasbtn(5)
    End Sub
    Private Sub Cbx_d_qnums(ByVal sender As Object, ByVal e As EventArgs) Handles Cbx_d_qnum.SelectedIndexChanged
        Call s_d_tbx_condition(1)
    End Sub
    Private Sub Btn_d_cln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_cln.Click
        Call s_d_tbx_condition(0)
        ' The clear button stays disabled until other code enables it again.
        Me.Btn_d_cln.Enabled = False
        Me.Cbx_d_qnum.Select()
    End Sub
    Private Sub Btn_d_sv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_d_sv.Click
        Call s_d_input_verification()
    End Sub
    Private Sub Tbxd1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tbx_d_r1.TextChanged
        ' Once the first box reaches MaxLength, focus jumps to the second box. Any text already
        ' there is selected so that new typing replaces it.
        If Me.Tbx_d_r1.TextLength = Me.Tbx_d_r1.MaxLength Then
            If Me.Tbx_d_r2.Text <> "" Then Me.Tbx_d_r2.SelectAll()
            Me.Tbx_d_r2.Focus()
        End If
        Call s_d_tbx_condition(5)
    End Sub

End Class
