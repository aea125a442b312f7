Option Strict Off
Option Explicit On

'''<summary>
'''k3d.mdb 的类型化数据集：表 tb，每期一行。
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class k3dDataSet
    Inherits Global.System.Data.DataSet

    Private tabletb As tbDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "k3dDataSet"
        Me.tabletb = New tbDataTable()
        MyBase.Tables.Add(Me.tabletb)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property tb() As tbDataTable
        Get
            Return Me.tabletb
        End Get
    End Property

    '''<summary>
    '''列的顺序即代码中 Item(0) 到 Item(124) 的下标：0 期号，1 开奖号，2-28 预测与命中，29-124 走势图标。
    '''</summary>
    Partial Public Class tbDataTable
        Inherits Global.System.Data.DataTable

        Public ReadOnly Property snIDColumn As Global.System.Data.DataColumn = Me.Columns.Add("snID", GetType(String))
        Public ReadOnly Property awardColumn As Global.System.Data.DataColumn = Me.Columns.Add("award", GetType(String))
        Public ReadOnly Property danmaColumn As Global.System.Data.DataColumn = Me.Columns.Add("danma", GetType(String))
        Public ReadOnly Property yn_kdanmaColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_kdanma", GetType(String))
        Public ReadOnly Property k_1maColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_1ma", GetType(String))
        Public ReadOnly Property yn_k1maColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_k1ma", GetType(String))
        Public ReadOnly Property k_heweiColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_hewei", GetType(String))
        Public ReadOnly Property yn_kheweiColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_khewei", GetType(String))
        Public ReadOnly Property k_kuaduColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_kuadu", GetType(String))
        Public ReadOnly Property yn_kuaduColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_kuadu", GetType(String))
        Public ReadOnly Property k_shigechaColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_shigecha", GetType(String))
        Public ReadOnly Property yn_kshigechaColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_kshigecha", GetType(String))
        Public ReadOnly Property k_baishiheColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_baishihe", GetType(String))
        Public ReadOnly Property yn_kbaishiheColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_kbaishihe", GetType(String))
        Public ReadOnly Property k_souweiheColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_souweihe", GetType(String))
        Public ReadOnly Property yn_ksouweiheColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_ksouweihe", GetType(String))
        Public ReadOnly Property k_allzuxianColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_allzuxian", GetType(String))
        Public ReadOnly Property yn_allzuxianColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_allzuxian", GetType(String))
        Public ReadOnly Property k_dwzuxian_bsColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_dwzuxian_bs", GetType(String))
        Public ReadOnly Property yn_kdwzuxian_bsColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_kdwzuxian_bs", GetType(String))
        Public ReadOnly Property k_dwzuxian_sgColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_dwzuxian_sg", GetType(String))
        Public ReadOnly Property yn_kdwzuxian_sgColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_kdwzuxian_sg", GetType(String))
        Public ReadOnly Property k_dwzuxian_bgColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_dwzuxian_bg", GetType(String))
        Public ReadOnly Property yn_kdwzuxian_bgColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_kdwzuxian_bg", GetType(String))
        Public ReadOnly Property k_3weiColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_3wei", GetType(String))
        Public ReadOnly Property yn_k3weiColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_k3wei", GetType(String))
        Public ReadOnly Property k_totalColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_total", GetType(String))
        Public ReadOnly Property k_dingwColumn As Global.System.Data.DataColumn = Me.Columns.Add("k_dingw", GetType(String))
        Public ReadOnly Property yn_dingwColumn As Global.System.Data.DataColumn = Me.Columns.Add("yn_dingw", GetType(String))
        Public ReadOnly Property h0Column As Global.System.Data.DataColumn = Me.Columns.Add("h0", GetType(Byte()))
        Public ReadOnly Property h1Column As Global.System.Data.DataColumn = Me.Columns.Add("h1", GetType(Byte()))
        Public ReadOnly Property h2Column As Global.System.Data.DataColumn = Me.Columns.Add("h2", GetType(Byte()))
        Public ReadOnly Property h3Column As Global.System.Data.DataColumn = Me.Columns.Add("h3", GetType(Byte()))
        Public ReadOnly Property h4Column As Global.System.Data.DataColumn = Me.Columns.Add("h4", GetType(Byte()))
        Public ReadOnly Property h5Column As Global.System.Data.DataColumn = Me.Columns.Add("h5", GetType(Byte()))
        Public ReadOnly Property h6Column As Global.System.Data.DataColumn = Me.Columns.Add("h6", GetType(Byte()))
        Public ReadOnly Property h7Column As Global.System.Data.DataColumn = Me.Columns.Add("h7", GetType(Byte()))
        Public ReadOnly Property h8Column As Global.System.Data.DataColumn = Me.Columns.Add("h8", GetType(Byte()))
        Public ReadOnly Property h9Column As Global.System.Data.DataColumn = Me.Columns.Add("h9", GetType(Byte()))
        Public ReadOnly Property k0Column As Global.System.Data.DataColumn = Me.Columns.Add("k0", GetType(Byte()))
        Public ReadOnly Property k1Column As Global.System.Data.DataColumn = Me.Columns.Add("k1", GetType(Byte()))
        Public ReadOnly Property k2Column As Global.System.Data.DataColumn = Me.Columns.Add("k2", GetType(Byte()))
        Public ReadOnly Property k3Column As Global.System.Data.DataColumn = Me.Columns.Add("k3", GetType(Byte()))
        Public ReadOnly Property k4Column As Global.System.Data.DataColumn = Me.Columns.Add("k4", GetType(Byte()))
        Public ReadOnly Property k5Column As Global.System.Data.DataColumn = Me.Columns.Add("k5", GetType(Byte()))
        Public ReadOnly Property k6Column As Global.System.Data.DataColumn = Me.Columns.Add("k6", GetType(Byte()))
        Public ReadOnly Property k7Column As Global.System.Data.DataColumn = Me.Columns.Add("k7", GetType(Byte()))
        Public ReadOnly Property k8Column As Global.System.Data.DataColumn = Me.Columns.Add("k8", GetType(Byte()))
        Public ReadOnly Property k9Column As Global.System.Data.DataColumn = Me.Columns.Add("k9", GetType(Byte()))
        Public ReadOnly Property s0Column As Global.System.Data.DataColumn = Me.Columns.Add("s0", GetType(Byte()))
        Public ReadOnly Property s1Column As Global.System.Data.DataColumn = Me.Columns.Add("s1", GetType(Byte()))
        Public ReadOnly Property s2Column As Global.System.Data.DataColumn = Me.Columns.Add("s2", GetType(Byte()))
        Public ReadOnly Property s3Column As Global.System.Data.DataColumn = Me.Columns.Add("s3", GetType(Byte()))
        Public ReadOnly Property s4Column As Global.System.Data.DataColumn = Me.Columns.Add("s4", GetType(Byte()))
        Public ReadOnly Property s5Column As Global.System.Data.DataColumn = Me.Columns.Add("s5", GetType(Byte()))
        Public ReadOnly Property s6Column As Global.System.Data.DataColumn = Me.Columns.Add("s6", GetType(Byte()))
        Public ReadOnly Property s7Column As Global.System.Data.DataColumn = Me.Columns.Add("s7", GetType(Byte()))
        Public ReadOnly Property s8Column As Global.System.Data.DataColumn = Me.Columns.Add("s8", GetType(Byte()))
        Public ReadOnly Property s9Column As Global.System.Data.DataColumn = Me.Columns.Add("s9", GetType(Byte()))
        Public ReadOnly Property zb0Column As Global.System.Data.DataColumn = Me.Columns.Add("zb0", GetType(Byte()))
        Public ReadOnly Property zb1Column As Global.System.Data.DataColumn = Me.Columns.Add("zb1", GetType(Byte()))
        Public ReadOnly Property zb2Column As Global.System.Data.DataColumn = Me.Columns.Add("zb2", GetType(Byte()))
        Public ReadOnly Property zb3Column As Global.System.Data.DataColumn = Me.Columns.Add("zb3", GetType(Byte()))
        Public ReadOnly Property zb4Column As Global.System.Data.DataColumn = Me.Columns.Add("zb4", GetType(Byte()))
        Public ReadOnly Property zb5Column As Global.System.Data.DataColumn = Me.Columns.Add("zb5", GetType(Byte()))
        Public ReadOnly Property zb6Column As Global.System.Data.DataColumn = Me.Columns.Add("zb6", GetType(Byte()))
        Public ReadOnly Property zb7Column As Global.System.Data.DataColumn = Me.Columns.Add("zb7", GetType(Byte()))
        Public ReadOnly Property zb8Column As Global.System.Data.DataColumn = Me.Columns.Add("zb8", GetType(Byte()))
        Public ReadOnly Property zb9Column As Global.System.Data.DataColumn = Me.Columns.Add("zb9", GetType(Byte()))
        Public ReadOnly Property zs0Column As Global.System.Data.DataColumn = Me.Columns.Add("zs0", GetType(Byte()))
        Public ReadOnly Property zs1Column As Global.System.Data.DataColumn = Me.Columns.Add("zs1", GetType(Byte()))
        Public ReadOnly Property zs2Column As Global.System.Data.DataColumn = Me.Columns.Add("zs2", GetType(Byte()))
        Public ReadOnly Property zs3Column As Global.System.Data.DataColumn = Me.Columns.Add("zs3", GetType(Byte()))
        Public ReadOnly Property zs4Column As Global.System.Data.DataColumn = Me.Columns.Add("zs4", GetType(Byte()))
        Public ReadOnly Property zs5Column As Global.System.Data.DataColumn = Me.Columns.Add("zs5", GetType(Byte()))
        Public ReadOnly Property zs6Column As Global.System.Data.DataColumn = Me.Columns.Add("zs6", GetType(Byte()))
        Public ReadOnly Property zs7Column As Global.System.Data.DataColumn = Me.Columns.Add("zs7", GetType(Byte()))
        Public ReadOnly Property zs8Column As Global.System.Data.DataColumn = Me.Columns.Add("zs8", GetType(Byte()))
        Public ReadOnly Property zs9Column As Global.System.Data.DataColumn = Me.Columns.Add("zs9", GetType(Byte()))
        Public ReadOnly Property zg0Column As Global.System.Data.DataColumn = Me.Columns.Add("zg0", GetType(Byte()))
        Public ReadOnly Property zg1Column As Global.System.Data.DataColumn = Me.Columns.Add("zg1", GetType(Byte()))
        Public ReadOnly Property zg2Column As Global.System.Data.DataColumn = Me.Columns.Add("zg2", GetType(Byte()))
        Public ReadOnly Property zg3Column As Global.System.Data.DataColumn = Me.Columns.Add("zg3", GetType(Byte()))
        Public ReadOnly Property zg4Column As Global.System.Data.DataColumn = Me.Columns.Add("zg4", GetType(Byte()))
        Public ReadOnly Property zg5Column As Global.System.Data.DataColumn = Me.Columns.Add("zg5", GetType(Byte()))
        Public ReadOnly Property zg6Column As Global.System.Data.DataColumn = Me.Columns.Add("zg6", GetType(Byte()))
        Public ReadOnly Property zg7Column As Global.System.Data.DataColumn = Me.Columns.Add("zg7", GetType(Byte()))
        Public ReadOnly Property zg8Column As Global.System.Data.DataColumn = Me.Columns.Add("zg8", GetType(Byte()))
        Public ReadOnly Property zg9Column As Global.System.Data.DataColumn = Me.Columns.Add("zg9", GetType(Byte()))
        Public ReadOnly Property u0Column As Global.System.Data.DataColumn = Me.Columns.Add("u0", GetType(Byte()))
        Public ReadOnly Property u1Column As Global.System.Data.DataColumn = Me.Columns.Add("u1", GetType(Byte()))
        Public ReadOnly Property u2Column As Global.System.Data.DataColumn = Me.Columns.Add("u2", GetType(Byte()))
        Public ReadOnly Property u00Column As Global.System.Data.DataColumn = Me.Columns.Add("u00", GetType(Byte()))
        Public ReadOnly Property u01Column As Global.System.Data.DataColumn = Me.Columns.Add("u01", GetType(Byte()))
        Public ReadOnly Property u02Column As Global.System.Data.DataColumn = Me.Columns.Add("u02", GetType(Byte()))
        Public ReadOnly Property u000Column As Global.System.Data.DataColumn = Me.Columns.Add("u000", GetType(Byte()))
        Public ReadOnly Property u001Column As Global.System.Data.DataColumn = Me.Columns.Add("u001", GetType(Byte()))
        Public ReadOnly Property u002Column As Global.System.Data.DataColumn = Me.Columns.Add("u002", GetType(Byte()))
        Public ReadOnly Property u_all_bColumn As Global.System.Data.DataColumn = Me.Columns.Add("u_all_b", GetType(Byte()))
        Public ReadOnly Property u_all_sColumn As Global.System.Data.DataColumn = Me.Columns.Add("u_all_s", GetType(Byte()))
        Public ReadOnly Property u_all_gColumn As Global.System.Data.DataColumn = Me.Columns.Add("u_all_g", GetType(Byte()))
        Public ReadOnly Property dx0dColumn As Global.System.Data.DataColumn = Me.Columns.Add("dx0d", GetType(Byte()))
        Public ReadOnly Property dx0xColumn As Global.System.Data.DataColumn = Me.Columns.Add("dx0x", GetType(Byte()))
        Public ReadOnly Property dx00dColumn As Global.System.Data.DataColumn = Me.Columns.Add("dx00d", GetType(Byte()))
        Public ReadOnly Property dx00xColumn As Global.System.Data.DataColumn = Me.Columns.Add("dx00x", GetType(Byte()))
        Public ReadOnly Property dx000dColumn As Global.System.Data.DataColumn = Me.Columns.Add("dx000d", GetType(Byte()))
        Public ReadOnly Property dx000xColumn As Global.System.Data.DataColumn = Me.Columns.Add("dx000x", GetType(Byte()))
        Public ReadOnly Property dx_all_dColumn As Global.System.Data.DataColumn = Me.Columns.Add("dx_all_d", GetType(Byte()))
        Public ReadOnly Property dx_all_xColumn As Global.System.Data.DataColumn = Me.Columns.Add("dx_all_x", GetType(Byte()))
        Public ReadOnly Property zh0zColumn As Global.System.Data.DataColumn = Me.Columns.Add("zh0z", GetType(Byte()))
        Public ReadOnly Property zh0hColumn As Global.System.Data.DataColumn = Me.Columns.Add("zh0h", GetType(Byte()))
        Public ReadOnly Property zh00zColumn As Global.System.Data.DataColumn = Me.Columns.Add("zh00z", GetType(Byte()))
        Public ReadOnly Property zh00hColumn As Global.System.Data.DataColumn = Me.Columns.Add("zh00h", GetType(Byte()))
        Public ReadOnly Property zh000zColumn As Global.System.Data.DataColumn = Me.Columns.Add("zh000z", GetType(Byte()))
        Public ReadOnly Property zh000hColumn As Global.System.Data.DataColumn = Me.Columns.Add("zh000h", GetType(Byte()))
        Public ReadOnly Property zh_all_zColumn As Global.System.Data.DataColumn = Me.Columns.Add("zh_all_z", GetType(Byte()))
        Public ReadOnly Property zh_all_hColumn As Global.System.Data.DataColumn = Me.Columns.Add("zh_all_h", GetType(Byte()))
        Public ReadOnly Property jrjColumn As Global.System.Data.DataColumn = Me.Columns.Add("jrj", GetType(Byte()))
        Public ReadOnly Property jrrColumn As Global.System.Data.DataColumn = Me.Columns.Add("jrr", GetType(Byte()))
        Public ReadOnly Property jr0jColumn As Global.System.Data.DataColumn = Me.Columns.Add("jr0j", GetType(Byte()))
        Public ReadOnly Property jr0rColumn As Global.System.Data.DataColumn = Me.Columns.Add("jr0r", GetType(Byte()))
        Public ReadOnly Property jr00jColumn As Global.System.Data.DataColumn = Me.Columns.Add("jr00j", GetType(Byte()))
        Public ReadOnly Property jr00rColumn As Global.System.Data.DataColumn = Me.Columns.Add("jr00r", GetType(Byte()))
        Public ReadOnly Property jr_all_jColumn As Global.System.Data.DataColumn = Me.Columns.Add("jr_all_j", GetType(Byte()))
        Public ReadOnly Property jr_all_rColumn As Global.System.Data.DataColumn = Me.Columns.Add("jr_all_r", GetType(Byte()))

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tb"
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.snIDColumn}
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBysnID(ByVal snID As String) As tbRow
            Return CType(Me.Rows.Find(New Object() {snID}), tbRow)
        End Function

        '''<summary>
        '''The data window puts trend icons into the grid as pictures; the icon columns hold them as bytes.
        '''</summary>
        Protected Overrides Sub OnColumnChanging(ByVal e As Global.System.Data.DataColumnChangeEventArgs)
            If TypeOf e.ProposedValue Is Global.System.Drawing.Image Then
                e.ProposedValue = New Global.System.Drawing.ImageConverter().ConvertTo(e.ProposedValue, GetType(Byte()))
            End If
            MyBase.OnColumnChanging(e)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbRow)
        End Function
    End Class

    Partial Public Class tbRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletb = CType(Me.Table, tbDataTable)
        End Sub
    End Class
End Class

Namespace k3dDataSetTableAdapters

    '''<summary>
    '''表 tb 的数据适配器。Jet 在此不可用，k3d.mdb 是程序目录(|DataDirectory|)下的 SQLite 文件，经 Mono.Data.Sqlite 读写。
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class tbTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Public Property ClearBeforeFill() As Boolean

        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM tb ORDER BY snID", _
                        "Data Source=|DataDirectory|k3d.mdb;FailIfMissing=True")
                    Dim builder As New Global.Mono.Data.Sqlite.SqliteCommandBuilder(Me._adapter)
                    builder.ConflictOption = Global.System.Data.ConflictOption.OverwriteChanges
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As k3dDataSet.tbDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        '''<summary>按期号顺序取出全部行：两个窗口都从第 4 行（首个列出期号的前三期之后）开始查找。</summary>
        Public Overridable Function FillBy1(ByVal dataTable As k3dDataSet.tbDataTable) As Integer
            Return Me.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As k3dDataSet.tbDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
