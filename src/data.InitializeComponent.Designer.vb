Partial Class data
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle184 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle186 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle187 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(data))
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TbDataGridView = New System.Windows.Forms.DataGridView()
        Me.SnIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwardDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DanmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkdanmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K1maDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ynk1maDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KheweiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkheweiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KkuaduDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkuaduDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KshigechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkshigechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KbaishiheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkbaishiheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KsouweiheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnksouweiheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KallzuxianDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnallzuxianDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdwzuxianbsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdwzuxiansgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdwzuxianbgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K3weiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ynk3weiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KtotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdingwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YndingwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H0DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H1DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H2DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H3DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H4DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H5DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H6DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H7DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H8DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.H9DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K0DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K1DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K2DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K3DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K4DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K5DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K6DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K7DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K8DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K9DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S0DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S1DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S2DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S3DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S4DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S5DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S6DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S7DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S8DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.S9DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb0DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb1DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb2DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb3DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb4DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb5DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb6DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb7DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb8DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zb9DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs0DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs1DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs2DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs3DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs4DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs5DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs6DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs7DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs8DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zs9DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg0DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg1DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg2DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg3DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg4DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg5DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg6DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg7DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg8DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zg9DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U0DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U1DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U2DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U00DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U01DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U02DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U000DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U001DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.U002DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.u_all_b = New System.Windows.Forms.DataGridViewImageColumn()
        Me.u_all_s = New System.Windows.Forms.DataGridViewImageColumn()
        Me.u_all_g = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Dx0dDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Dx0xDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Dx00dDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Dx00xDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Dx000dDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Dx000xDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.dx_all_d = New System.Windows.Forms.DataGridViewImageColumn()
        Me.dx_all_x = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zh0zDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zh0hDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zh00zDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zh00hDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zh000zDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Zh000hDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.zh_all_z = New System.Windows.Forms.DataGridViewImageColumn()
        Me.zh_all_h = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jrj = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jrr = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jr0j = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jr0r = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jr00j = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jr00r = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jr_all_j = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jr_all_r = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TbBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.K3dDataSet = New k3d.k3dDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lb_d_danma = New System.Windows.Forms.Label()
        Me.lb_d_k1ma = New System.Windows.Forms.Label()
        Me.lb_d_khewei = New System.Windows.Forms.Label()
        Me.lb_d_kuadu = New System.Windows.Forms.Label()
        Me.lb_d_kshigecha = New System.Windows.Forms.Label()
        Me.lb_d_kbaishihe = New System.Windows.Forms.Label()
        Me.lb_d_ksouweihe = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lb_d_kdingweima = New System.Windows.Forms.Label()
        Me.lb_d_kdw_bs = New System.Windows.Forms.Label()
        Me.lb_d_kdw_sg = New System.Windows.Forms.Label()
        Me.lb_d_kdw_bg = New System.Windows.Forms.Label()
        Me.lb_d_k3wei = New System.Windows.Forms.Label()
        Me.lb_d_kallzuxian = New System.Windows.Forms.Label()
        Me.lb_d_total = New System.Windows.Forms.Label()
        Me.Btn_d_changgui = New System.Windows.Forms.Button()
        Me.Btn_d_zuhekill = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_zshi_award = New System.Windows.Forms.Button()
        Me.Btn_zshi_dxzh012 = New System.Windows.Forms.Button()
        Me.Btn_zshi_hek = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Btn_d_cln = New System.Windows.Forms.Button()
        Me.Btn_d_sv = New System.Windows.Forms.Button()
        Me.Cbx_d_qnum = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tbx_d_r1 = New System.Windows.Forms.TextBox()
        Me.Tbx_d_r2 = New System.Windows.Forms.TextBox()
        Me.Tbx_d_r3 = New System.Windows.Forms.TextBox()
        Me.Lb_zshi_hewei = New System.Windows.Forms.Label()
        Me.Lb_zshi_kdu = New System.Windows.Forms.Label()
        Me.Lb_zshi_swh = New System.Windows.Forms.Label()
        Me.lb_zshi_012 = New System.Windows.Forms.Label()
        Me.Lb_012_b = New System.Windows.Forms.Label()
        Me.lb_012_s = New System.Windows.Forms.Label()
        Me.Lb_012_g = New System.Windows.Forms.Label()
        Me.Lb_012_all = New System.Windows.Forms.Label()
        Me.Lb_zshi_dx = New System.Windows.Forms.Label()
        Me.Lb_dx_b = New System.Windows.Forms.Label()
        Me.Lb_dx_s = New System.Windows.Forms.Label()
        Me.Lb_dx_g = New System.Windows.Forms.Label()
        Me.Lb_dx_all = New System.Windows.Forms.Label()
        Me.Lb_zshi_zh = New System.Windows.Forms.Label()
        Me.Lb_zh_b = New System.Windows.Forms.Label()
        Me.Lb_zh_s = New System.Windows.Forms.Label()
        Me.Lb_zh_g = New System.Windows.Forms.Label()
        Me.Lb_zh_all = New System.Windows.Forms.Label()
        Me.lb_zshi_award = New System.Windows.Forms.Label()
        Me.Lb_award_b = New System.Windows.Forms.Label()
        Me.Lb_award_s = New System.Windows.Forms.Label()
        Me.Lb_award_g = New System.Windows.Forms.Label()
        Me.TbTableAdapter = New k3d.k3dDataSetTableAdapters.tbTableAdapter()
        Me.Lb_d_jr = New System.Windows.Forms.Label()
        Me.Lb_d_alljr = New System.Windows.Forms.Label()
        Me.Lb_jr_b = New System.Windows.Forms.Label()
        Me.Lb_jr_s = New System.Windows.Forms.Label()
        Me.Lb_jr_g = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        CType(Me.TbDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3dDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbDataGridView
        '
        Me.TbDataGridView.AllowUserToAddRows = False
        Me.TbDataGridView.AllowUserToDeleteRows = False
        Me.TbDataGridView.AllowUserToResizeColumns = False
        Me.TbDataGridView.AllowUserToResizeRows = False
        Me.TbDataGridView.AutoGenerateColumns = False
        Me.TbDataGridView.BackgroundColor = System.Drawing.Color.LightSkyBlue
        Me.TbDataGridView.ColumnHeadersVisible = False
        Me.TbDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SnIDDataGridViewTextBoxColumn, Me.AwardDataGridViewTextBoxColumn, Me.DanmaDataGridViewTextBoxColumn, Me.YnkdanmaDataGridViewTextBoxColumn, Me.K1maDataGridViewTextBoxColumn, Me.Ynk1maDataGridViewTextBoxColumn, Me.KheweiDataGridViewTextBoxColumn, Me.YnkheweiDataGridViewTextBoxColumn, Me.KkuaduDataGridViewTextBoxColumn, Me.YnkuaduDataGridViewTextBoxColumn, Me.KshigechaDataGridViewTextBoxColumn, Me.YnkshigechaDataGridViewTextBoxColumn, Me.KbaishiheDataGridViewTextBoxColumn, Me.YnkbaishiheDataGridViewTextBoxColumn, Me.KsouweiheDataGridViewTextBoxColumn, Me.YnksouweiheDataGridViewTextBoxColumn, Me.KallzuxianDataGridViewTextBoxColumn, Me.YnallzuxianDataGridViewTextBoxColumn, Me.KdwzuxianbsDataGridViewTextBoxColumn, Me.YnkdwzuxianbsDataGridViewTextBoxColumn, Me.KdwzuxiansgDataGridViewTextBoxColumn, Me.YnkdwzuxiansgDataGridViewTextBoxColumn, Me.KdwzuxianbgDataGridViewTextBoxColumn, Me.YnkdwzuxianbgDataGridViewTextBoxColumn, Me.K3weiDataGridViewTextBoxColumn, Me.Ynk3weiDataGridViewTextBoxColumn, Me.KtotalDataGridViewTextBoxColumn, Me.KdingwDataGridViewTextBoxColumn, Me.YndingwDataGridViewTextBoxColumn, Me.H0DataGridViewImageColumn, Me.H1DataGridViewImageColumn, Me.H2DataGridViewImageColumn, Me.H3DataGridViewImageColumn, Me.H4DataGridViewImageColumn, Me.H5DataGridViewImageColumn, Me.H6DataGridViewImageColumn, Me.H7DataGridViewImageColumn, Me.H8DataGridViewImageColumn, Me.H9DataGridViewImageColumn, Me.K0DataGridViewImageColumn, Me.K1DataGridViewImageColumn, Me.K2DataGridViewImageColumn, Me.K3DataGridViewImageColumn, Me.K4DataGridViewImageColumn, Me.K5DataGridViewImageColumn, Me.K6DataGridViewImageColumn, Me.K7DataGridViewImageColumn, Me.K8DataGridViewImageColumn, Me.K9DataGridViewImageColumn, Me.S0DataGridViewImageColumn, Me.S1DataGridViewImageColumn, Me.S2DataGridViewImageColumn, Me.S3DataGridViewImageColumn, Me.S4DataGridViewImageColumn, Me.S5DataGridViewImageColumn, Me.S6DataGridViewImageColumn, Me.S7DataGridViewImageColumn, Me.S8DataGridViewImageColumn, Me.S9DataGridViewImageColumn, Me.Zb0DataGridViewImageColumn, Me.Zb1DataGridViewImageColumn, Me.Zb2DataGridViewImageColumn, Me.Zb3DataGridViewImageColumn, Me.Zb4DataGridViewImageColumn, Me.Zb5DataGridViewImageColumn, Me.Zb6DataGridViewImageColumn, Me.Zb7DataGridViewImageColumn, Me.Zb8DataGridViewImageColumn, Me.Zb9DataGridViewImageColumn, Me.Zs0DataGridViewImageColumn, Me.Zs1DataGridViewImageColumn, Me.Zs2DataGridViewImageColumn, Me.Zs3DataGridViewImageColumn, Me.Zs4DataGridViewImageColumn, Me.Zs5DataGridViewImageColumn, Me.Zs6DataGridViewImageColumn, Me.Zs7DataGridViewImageColumn, Me.Zs8DataGridViewImageColumn, Me.Zs9DataGridViewImageColumn, Me.Zg0DataGridViewImageColumn, Me.Zg1DataGridViewImageColumn, Me.Zg2DataGridViewImageColumn, Me.Zg3DataGridViewImageColumn, Me.Zg4DataGridViewImageColumn, Me.Zg5DataGridViewImageColumn, Me.Zg6DataGridViewImageColumn, Me.Zg7DataGridViewImageColumn, Me.Zg8DataGridViewImageColumn, Me.Zg9DataGridViewImageColumn, Me.U0DataGridViewImageColumn, Me.U1DataGridViewImageColumn, Me.U2DataGridViewImageColumn, Me.U00DataGridViewImageColumn, Me.U01DataGridViewImageColumn, Me.U02DataGridViewImageColumn, Me.U000DataGridViewImageColumn, Me.U001DataGridViewImageColumn, Me.U002DataGridViewImageColumn, Me.u_all_b, Me.u_all_s, Me.u_all_g, Me.Dx0dDataGridViewImageColumn, Me.Dx0xDataGridViewImageColumn, Me.Dx00dDataGridViewImageColumn, Me.Dx00xDataGridViewImageColumn, Me.Dx000dDataGridViewImageColumn, Me.Dx000xDataGridViewImageColumn, Me.dx_all_d, Me.dx_all_x, Me.Zh0zDataGridViewImageColumn, Me.Zh0hDataGridViewImageColumn, Me.Zh00zDataGridViewImageColumn, Me.Zh00hDataGridViewImageColumn, Me.Zh000zDataGridViewImageColumn, Me.Zh000hDataGridViewImageColumn, Me.zh_all_z, Me.zh_all_h, Me.jrj, Me.jrr, Me.jr0j, Me.jr0r, Me.jr00j, Me.jr00r, Me.jr_all_j, Me.jr_all_r})
        Me.TbDataGridView.DataSource = Me.TbBindingSource
        DataGridViewCellStyle184.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle184.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle184.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle184.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle184.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle184.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle184.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TbDataGridView.DefaultCellStyle = DataGridViewCellStyle184
        Me.TbDataGridView.GridColor = System.Drawing.Color.Gray
        Me.TbDataGridView.Location = New System.Drawing.Point(15, 42)
        Me.TbDataGridView.Name = "TbDataGridView"
        Me.TbDataGridView.ReadOnly = True
        DataGridViewCellStyle186.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle186.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle186.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle186.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle186.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle186.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TbDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle186
        Me.TbDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle187.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TbDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle187
        Me.TbDataGridView.RowTemplate.Height = 23
        Me.TbDataGridView.Size = New System.Drawing.Size(718, 462)
        Me.TbDataGridView.TabIndex = 1
        '
        'SnIDDataGridViewTextBoxColumn
        '
        Me.SnIDDataGridViewTextBoxColumn.DataPropertyName = "snID"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SnIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.SnIDDataGridViewTextBoxColumn.HeaderText = "snID"
        Me.SnIDDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.SnIDDataGridViewTextBoxColumn.Name = "SnIDDataGridViewTextBoxColumn"
        Me.SnIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.SnIDDataGridViewTextBoxColumn.Width = 60
        '
        'AwardDataGridViewTextBoxColumn
        '
        Me.AwardDataGridViewTextBoxColumn.DataPropertyName = "award"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Red
        Me.AwardDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.AwardDataGridViewTextBoxColumn.HeaderText = "award"
        Me.AwardDataGridViewTextBoxColumn.MinimumWidth = 35
        Me.AwardDataGridViewTextBoxColumn.Name = "AwardDataGridViewTextBoxColumn"
        Me.AwardDataGridViewTextBoxColumn.ReadOnly = True
        Me.AwardDataGridViewTextBoxColumn.Width = 35
        '
        'DanmaDataGridViewTextBoxColumn
        '
        Me.DanmaDataGridViewTextBoxColumn.DataPropertyName = "danma"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Fuchsia
        Me.DanmaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.DanmaDataGridViewTextBoxColumn.HeaderText = "danma"
        Me.DanmaDataGridViewTextBoxColumn.MinimumWidth = 50
        Me.DanmaDataGridViewTextBoxColumn.Name = "DanmaDataGridViewTextBoxColumn"
        Me.DanmaDataGridViewTextBoxColumn.ReadOnly = True
        Me.DanmaDataGridViewTextBoxColumn.Width = 50
        '
        'YnkdanmaDataGridViewTextBoxColumn
        '
        Me.YnkdanmaDataGridViewTextBoxColumn.DataPropertyName = "yn_kdanma"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnkdanmaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.YnkdanmaDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnkdanmaDataGridViewTextBoxColumn.HeaderText = "yn_kdanma"
        Me.YnkdanmaDataGridViewTextBoxColumn.MinimumWidth = 25
        Me.YnkdanmaDataGridViewTextBoxColumn.Name = "YnkdanmaDataGridViewTextBoxColumn"
        Me.YnkdanmaDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnkdanmaDataGridViewTextBoxColumn.Width = 25
        '
        'K1maDataGridViewTextBoxColumn
        '
        Me.K1maDataGridViewTextBoxColumn.DataPropertyName = "k_1ma"
        Me.K1maDataGridViewTextBoxColumn.HeaderText = "k_1ma"
        Me.K1maDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.K1maDataGridViewTextBoxColumn.Name = "K1maDataGridViewTextBoxColumn"
        Me.K1maDataGridViewTextBoxColumn.ReadOnly = True
        Me.K1maDataGridViewTextBoxColumn.Width = 30
        '
        'Ynk1maDataGridViewTextBoxColumn
        '
        Me.Ynk1maDataGridViewTextBoxColumn.DataPropertyName = "yn_k1ma"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Ynk1maDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.Ynk1maDataGridViewTextBoxColumn.DividerWidth = 1
        Me.Ynk1maDataGridViewTextBoxColumn.HeaderText = "yn_k1ma"
        Me.Ynk1maDataGridViewTextBoxColumn.MinimumWidth = 25
        Me.Ynk1maDataGridViewTextBoxColumn.Name = "Ynk1maDataGridViewTextBoxColumn"
        Me.Ynk1maDataGridViewTextBoxColumn.ReadOnly = True
        Me.Ynk1maDataGridViewTextBoxColumn.Width = 25
        '
        'KheweiDataGridViewTextBoxColumn
        '
        Me.KheweiDataGridViewTextBoxColumn.DataPropertyName = "k_hewei"
        Me.KheweiDataGridViewTextBoxColumn.HeaderText = "k_hewei"
        Me.KheweiDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.KheweiDataGridViewTextBoxColumn.Name = "KheweiDataGridViewTextBoxColumn"
        Me.KheweiDataGridViewTextBoxColumn.ReadOnly = True
        Me.KheweiDataGridViewTextBoxColumn.Width = 30
        '
        'YnkheweiDataGridViewTextBoxColumn
        '
        Me.YnkheweiDataGridViewTextBoxColumn.DataPropertyName = "yn_khewei"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnkheweiDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.YnkheweiDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnkheweiDataGridViewTextBoxColumn.HeaderText = "yn_khewei"
        Me.YnkheweiDataGridViewTextBoxColumn.MinimumWidth = 25
        Me.YnkheweiDataGridViewTextBoxColumn.Name = "YnkheweiDataGridViewTextBoxColumn"
        Me.YnkheweiDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnkheweiDataGridViewTextBoxColumn.Width = 25
        '
        'KkuaduDataGridViewTextBoxColumn
        '
        Me.KkuaduDataGridViewTextBoxColumn.DataPropertyName = "k_kuadu"
        Me.KkuaduDataGridViewTextBoxColumn.HeaderText = "k_kuadu"
        Me.KkuaduDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.KkuaduDataGridViewTextBoxColumn.Name = "KkuaduDataGridViewTextBoxColumn"
        Me.KkuaduDataGridViewTextBoxColumn.ReadOnly = True
        Me.KkuaduDataGridViewTextBoxColumn.Width = 30
        '
        'YnkuaduDataGridViewTextBoxColumn
        '
        Me.YnkuaduDataGridViewTextBoxColumn.DataPropertyName = "yn_kuadu"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnkuaduDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.YnkuaduDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnkuaduDataGridViewTextBoxColumn.HeaderText = "yn_kuadu"
        Me.YnkuaduDataGridViewTextBoxColumn.MinimumWidth = 25
        Me.YnkuaduDataGridViewTextBoxColumn.Name = "YnkuaduDataGridViewTextBoxColumn"
        Me.YnkuaduDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnkuaduDataGridViewTextBoxColumn.Width = 25
        '
        'KshigechaDataGridViewTextBoxColumn
        '
        Me.KshigechaDataGridViewTextBoxColumn.DataPropertyName = "k_shigecha"
        Me.KshigechaDataGridViewTextBoxColumn.HeaderText = "k_shigecha"
        Me.KshigechaDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.KshigechaDataGridViewTextBoxColumn.Name = "KshigechaDataGridViewTextBoxColumn"
        Me.KshigechaDataGridViewTextBoxColumn.ReadOnly = True
        Me.KshigechaDataGridViewTextBoxColumn.Width = 30
        '
        'YnkshigechaDataGridViewTextBoxColumn
        '
        Me.YnkshigechaDataGridViewTextBoxColumn.DataPropertyName = "yn_kshigecha"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnkshigechaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.YnkshigechaDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnkshigechaDataGridViewTextBoxColumn.HeaderText = "yn_kshigecha"
        Me.YnkshigechaDataGridViewTextBoxColumn.MinimumWidth = 25
        Me.YnkshigechaDataGridViewTextBoxColumn.Name = "YnkshigechaDataGridViewTextBoxColumn"
        Me.YnkshigechaDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnkshigechaDataGridViewTextBoxColumn.Width = 25
        '
        'KbaishiheDataGridViewTextBoxColumn
        '
        Me.KbaishiheDataGridViewTextBoxColumn.DataPropertyName = "k_baishihe"
        Me.KbaishiheDataGridViewTextBoxColumn.HeaderText = "k_baishihe"
        Me.KbaishiheDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.KbaishiheDataGridViewTextBoxColumn.Name = "KbaishiheDataGridViewTextBoxColumn"
        Me.KbaishiheDataGridViewTextBoxColumn.ReadOnly = True
        Me.KbaishiheDataGridViewTextBoxColumn.Width = 30
        '
        'YnkbaishiheDataGridViewTextBoxColumn
        '
        Me.YnkbaishiheDataGridViewTextBoxColumn.DataPropertyName = "yn_kbaishihe"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnkbaishiheDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.YnkbaishiheDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnkbaishiheDataGridViewTextBoxColumn.HeaderText = "yn_kbaishihe"
        Me.YnkbaishiheDataGridViewTextBoxColumn.MinimumWidth = 25
        Me.YnkbaishiheDataGridViewTextBoxColumn.Name = "YnkbaishiheDataGridViewTextBoxColumn"
        Me.YnkbaishiheDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnkbaishiheDataGridViewTextBoxColumn.Width = 25
        '
        'KsouweiheDataGridViewTextBoxColumn
        '
        Me.KsouweiheDataGridViewTextBoxColumn.DataPropertyName = "k_souweihe"
        Me.KsouweiheDataGridViewTextBoxColumn.HeaderText = "k_souweihe"
        Me.KsouweiheDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.KsouweiheDataGridViewTextBoxColumn.Name = "KsouweiheDataGridViewTextBoxColumn"
        Me.KsouweiheDataGridViewTextBoxColumn.ReadOnly = True
        Me.KsouweiheDataGridViewTextBoxColumn.Width = 30
        '
        'YnksouweiheDataGridViewTextBoxColumn
        '
        Me.YnksouweiheDataGridViewTextBoxColumn.DataPropertyName = "yn_ksouweihe"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnksouweiheDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.YnksouweiheDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnksouweiheDataGridViewTextBoxColumn.HeaderText = "yn_ksouweihe"
        Me.YnksouweiheDataGridViewTextBoxColumn.MinimumWidth = 25
        Me.YnksouweiheDataGridViewTextBoxColumn.Name = "YnksouweiheDataGridViewTextBoxColumn"
        Me.YnksouweiheDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnksouweiheDataGridViewTextBoxColumn.Width = 25
        '
        'KallzuxianDataGridViewTextBoxColumn
        '
        Me.KallzuxianDataGridViewTextBoxColumn.DataPropertyName = "k_allzuxian"
        Me.KallzuxianDataGridViewTextBoxColumn.HeaderText = "k_allzuxian"
        Me.KallzuxianDataGridViewTextBoxColumn.MinimumWidth = 70
        Me.KallzuxianDataGridViewTextBoxColumn.Name = "KallzuxianDataGridViewTextBoxColumn"
        Me.KallzuxianDataGridViewTextBoxColumn.ReadOnly = True
        Me.KallzuxianDataGridViewTextBoxColumn.Width = 70
        '
        'YnallzuxianDataGridViewTextBoxColumn
        '
        Me.YnallzuxianDataGridViewTextBoxColumn.DataPropertyName = "yn_allzuxian"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnallzuxianDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.YnallzuxianDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnallzuxianDataGridViewTextBoxColumn.HeaderText = "yn_allzuxian"
        Me.YnallzuxianDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.YnallzuxianDataGridViewTextBoxColumn.Name = "YnallzuxianDataGridViewTextBoxColumn"
        Me.YnallzuxianDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnallzuxianDataGridViewTextBoxColumn.Width = 30
        '
        'KdwzuxianbsDataGridViewTextBoxColumn
        '
        Me.KdwzuxianbsDataGridViewTextBoxColumn.DataPropertyName = "k_dwzuxian_bs"
        Me.KdwzuxianbsDataGridViewTextBoxColumn.HeaderText = "k_dwzuxian_bs"
        Me.KdwzuxianbsDataGridViewTextBoxColumn.MinimumWidth = 40
        Me.KdwzuxianbsDataGridViewTextBoxColumn.Name = "KdwzuxianbsDataGridViewTextBoxColumn"
        Me.KdwzuxianbsDataGridViewTextBoxColumn.ReadOnly = True
        Me.KdwzuxianbsDataGridViewTextBoxColumn.Width = 40
        '
        'YnkdwzuxianbsDataGridViewTextBoxColumn
        '
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn.DataPropertyName = "yn_kdwzuxian_bs"
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn.HeaderText = "yn_kdwzuxian_bs"
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn.Name = "YnkdwzuxianbsDataGridViewTextBoxColumn"
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnkdwzuxianbsDataGridViewTextBoxColumn.Width = 30
        '
        'KdwzuxiansgDataGridViewTextBoxColumn
        '
        Me.KdwzuxiansgDataGridViewTextBoxColumn.DataPropertyName = "k_dwzuxian_sg"
        Me.KdwzuxiansgDataGridViewTextBoxColumn.HeaderText = "k_dwzuxian_sg"
        Me.KdwzuxiansgDataGridViewTextBoxColumn.MinimumWidth = 40
        Me.KdwzuxiansgDataGridViewTextBoxColumn.Name = "KdwzuxiansgDataGridViewTextBoxColumn"
        Me.KdwzuxiansgDataGridViewTextBoxColumn.ReadOnly = True
        Me.KdwzuxiansgDataGridViewTextBoxColumn.Width = 40
        '
        'YnkdwzuxiansgDataGridViewTextBoxColumn
        '
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn.DataPropertyName = "yn_kdwzuxian_sg"
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn.HeaderText = "yn_kdwzuxian_sg"
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn.Name = "YnkdwzuxiansgDataGridViewTextBoxColumn"
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnkdwzuxiansgDataGridViewTextBoxColumn.Width = 30
        '
        'KdwzuxianbgDataGridViewTextBoxColumn
        '
        Me.KdwzuxianbgDataGridViewTextBoxColumn.DataPropertyName = "k_dwzuxian_bg"
        Me.KdwzuxianbgDataGridViewTextBoxColumn.HeaderText = "k_dwzuxian_bg"
        Me.KdwzuxianbgDataGridViewTextBoxColumn.MinimumWidth = 40
        Me.KdwzuxianbgDataGridViewTextBoxColumn.Name = "KdwzuxianbgDataGridViewTextBoxColumn"
        Me.KdwzuxianbgDataGridViewTextBoxColumn.ReadOnly = True
        Me.KdwzuxianbgDataGridViewTextBoxColumn.Width = 40
        '
        'YnkdwzuxianbgDataGridViewTextBoxColumn
        '
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn.DataPropertyName = "yn_kdwzuxian_bg"
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn.DividerWidth = 1
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn.HeaderText = "yn_kdwzuxian_bg"
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn.Name = "YnkdwzuxianbgDataGridViewTextBoxColumn"
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn.ReadOnly = True
        Me.YnkdwzuxianbgDataGridViewTextBoxColumn.Width = 30
        '
        'K3weiDataGridViewTextBoxColumn
        '
        Me.K3weiDataGridViewTextBoxColumn.DataPropertyName = "k_3wei"
        Me.K3weiDataGridViewTextBoxColumn.HeaderText = "k_3wei"
        Me.K3weiDataGridViewTextBoxColumn.MinimumWidth = 115
        Me.K3weiDataGridViewTextBoxColumn.Name = "K3weiDataGridViewTextBoxColumn"
        Me.K3weiDataGridViewTextBoxColumn.ReadOnly = True
        Me.K3weiDataGridViewTextBoxColumn.Width = 115
        '
        'Ynk3weiDataGridViewTextBoxColumn
        '
        Me.Ynk3weiDataGridViewTextBoxColumn.DataPropertyName = "yn_k3wei"
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Ynk3weiDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.Ynk3weiDataGridViewTextBoxColumn.DividerWidth = 1
        Me.Ynk3weiDataGridViewTextBoxColumn.HeaderText = "yn_k3wei"
        Me.Ynk3weiDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.Ynk3weiDataGridViewTextBoxColumn.Name = "Ynk3weiDataGridViewTextBoxColumn"
        Me.Ynk3weiDataGridViewTextBoxColumn.ReadOnly = True
        Me.Ynk3weiDataGridViewTextBoxColumn.Width = 30
        '
        'KtotalDataGridViewTextBoxColumn
        '
        Me.KtotalDataGridViewTextBoxColumn.DataPropertyName = "k_total"
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.PeachPuff
        Me.KtotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.KtotalDataGridViewTextBoxColumn.DividerWidth = 1
        Me.KtotalDataGridViewTextBoxColumn.HeaderText = "k_total"
        Me.KtotalDataGridViewTextBoxColumn.MinimumWidth = 45
        Me.KtotalDataGridViewTextBoxColumn.Name = "KtotalDataGridViewTextBoxColumn"
        Me.KtotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.KtotalDataGridViewTextBoxColumn.Width = 45
        '
        'KdingwDataGridViewTextBoxColumn
        '
        Me.KdingwDataGridViewTextBoxColumn.DataPropertyName = "k_dingw"
        Me.KdingwDataGridViewTextBoxColumn.HeaderText = "k_dingw"
        Me.KdingwDataGridViewTextBoxColumn.MinimumWidth = 65
        Me.KdingwDataGridViewTextBoxColumn.Name = "KdingwDataGridViewTextBoxColumn"
        Me.KdingwDataGridViewTextBoxColumn.ReadOnly = True
        Me.KdingwDataGridViewTextBoxColumn.Width = 65
        '
        'YndingwDataGridViewTextBoxColumn
        '
        Me.YndingwDataGridViewTextBoxColumn.DataPropertyName = "yn_dingw"
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.YndingwDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.YndingwDataGridViewTextBoxColumn.DividerWidth = 2
        Me.YndingwDataGridViewTextBoxColumn.HeaderText = "yn_dingw"
        Me.YndingwDataGridViewTextBoxColumn.MinimumWidth = 35
        Me.YndingwDataGridViewTextBoxColumn.Name = "YndingwDataGridViewTextBoxColumn"
        Me.YndingwDataGridViewTextBoxColumn.ReadOnly = True
        Me.YndingwDataGridViewTextBoxColumn.Width = 35
        '
        'H0DataGridViewImageColumn
        '
        Me.H0DataGridViewImageColumn.DataPropertyName = "h0"
        Me.H0DataGridViewImageColumn.HeaderText = "h0"
        Me.H0DataGridViewImageColumn.MinimumWidth = 20
        Me.H0DataGridViewImageColumn.Name = "H0DataGridViewImageColumn"
        Me.H0DataGridViewImageColumn.ReadOnly = True
        Me.H0DataGridViewImageColumn.Width = 20
        '
        'H1DataGridViewImageColumn
        '
        Me.H1DataGridViewImageColumn.DataPropertyName = "h1"
        Me.H1DataGridViewImageColumn.HeaderText = "h1"
        Me.H1DataGridViewImageColumn.MinimumWidth = 20
        Me.H1DataGridViewImageColumn.Name = "H1DataGridViewImageColumn"
        Me.H1DataGridViewImageColumn.ReadOnly = True
        Me.H1DataGridViewImageColumn.Width = 20
        '
        'H2DataGridViewImageColumn
        '
        Me.H2DataGridViewImageColumn.DataPropertyName = "h2"
        Me.H2DataGridViewImageColumn.HeaderText = "h2"
        Me.H2DataGridViewImageColumn.MinimumWidth = 20
        Me.H2DataGridViewImageColumn.Name = "H2DataGridViewImageColumn"
        Me.H2DataGridViewImageColumn.ReadOnly = True
        Me.H2DataGridViewImageColumn.Width = 20
        '
        'H3DataGridViewImageColumn
        '
        Me.H3DataGridViewImageColumn.DataPropertyName = "h3"
        Me.H3DataGridViewImageColumn.HeaderText = "h3"
        Me.H3DataGridViewImageColumn.MinimumWidth = 20
        Me.H3DataGridViewImageColumn.Name = "H3DataGridViewImageColumn"
        Me.H3DataGridViewImageColumn.ReadOnly = True
        Me.H3DataGridViewImageColumn.Width = 20
        '
        'H4DataGridViewImageColumn
        '
        Me.H4DataGridViewImageColumn.DataPropertyName = "h4"
        Me.H4DataGridViewImageColumn.HeaderText = "h4"
        Me.H4DataGridViewImageColumn.MinimumWidth = 20
        Me.H4DataGridViewImageColumn.Name = "H4DataGridViewImageColumn"
        Me.H4DataGridViewImageColumn.ReadOnly = True
        Me.H4DataGridViewImageColumn.Width = 20
        '
        'H5DataGridViewImageColumn
        '
        Me.H5DataGridViewImageColumn.DataPropertyName = "h5"
        Me.H5DataGridViewImageColumn.HeaderText = "h5"
        Me.H5DataGridViewImageColumn.MinimumWidth = 20
        Me.H5DataGridViewImageColumn.Name = "H5DataGridViewImageColumn"
        Me.H5DataGridViewImageColumn.ReadOnly = True
        Me.H5DataGridViewImageColumn.Width = 20
        '
        'H6DataGridViewImageColumn
        '
        Me.H6DataGridViewImageColumn.DataPropertyName = "h6"
        Me.H6DataGridViewImageColumn.HeaderText = "h6"
        Me.H6DataGridViewImageColumn.MinimumWidth = 20
        Me.H6DataGridViewImageColumn.Name = "H6DataGridViewImageColumn"
        Me.H6DataGridViewImageColumn.ReadOnly = True
        Me.H6DataGridViewImageColumn.Width = 20
        '
        'H7DataGridViewImageColumn
        '
        Me.H7DataGridViewImageColumn.DataPropertyName = "h7"
        Me.H7DataGridViewImageColumn.HeaderText = "h7"
        Me.H7DataGridViewImageColumn.MinimumWidth = 20
        Me.H7DataGridViewImageColumn.Name = "H7DataGridViewImageColumn"
        Me.H7DataGridViewImageColumn.ReadOnly = True
        Me.H7DataGridViewImageColumn.Width = 20
        '
        'H8DataGridViewImageColumn
        '
        Me.H8DataGridViewImageColumn.DataPropertyName = "h8"
        Me.H8DataGridViewImageColumn.HeaderText = "h8"
        Me.H8DataGridViewImageColumn.MinimumWidth = 20
        Me.H8DataGridViewImageColumn.Name = "H8DataGridViewImageColumn"
        Me.H8DataGridViewImageColumn.ReadOnly = True
        Me.H8DataGridViewImageColumn.Width = 20
        '
        'H9DataGridViewImageColumn
        '
        Me.H9DataGridViewImageColumn.DataPropertyName = "h9"
        Me.H9DataGridViewImageColumn.DividerWidth = 2
        Me.H9DataGridViewImageColumn.HeaderText = "h9"
        Me.H9DataGridViewImageColumn.MinimumWidth = 20
        Me.H9DataGridViewImageColumn.Name = "H9DataGridViewImageColumn"
        Me.H9DataGridViewImageColumn.ReadOnly = True
        Me.H9DataGridViewImageColumn.Width = 20
        '
        'K0DataGridViewImageColumn
        '
        Me.K0DataGridViewImageColumn.DataPropertyName = "k0"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle21.NullValue = CType(resources.GetObject("DataGridViewCellStyle18.NullValue"), Object)
        Me.K0DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.K0DataGridViewImageColumn.HeaderText = "k0"
        Me.K0DataGridViewImageColumn.MinimumWidth = 20
        Me.K0DataGridViewImageColumn.Name = "K0DataGridViewImageColumn"
        Me.K0DataGridViewImageColumn.ReadOnly = True
        Me.K0DataGridViewImageColumn.Width = 20
        '
        'K1DataGridViewImageColumn
        '
        Me.K1DataGridViewImageColumn.DataPropertyName = "k1"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle22.NullValue = CType(resources.GetObject("DataGridViewCellStyle19.NullValue"), Object)
        Me.K1DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.K1DataGridViewImageColumn.HeaderText = "k1"
        Me.K1DataGridViewImageColumn.MinimumWidth = 20
        Me.K1DataGridViewImageColumn.Name = "K1DataGridViewImageColumn"
        Me.K1DataGridViewImageColumn.ReadOnly = True
        Me.K1DataGridViewImageColumn.Width = 20
        '
        'K2DataGridViewImageColumn
        '
        Me.K2DataGridViewImageColumn.DataPropertyName = "k2"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle23.NullValue = CType(resources.GetObject("DataGridViewCellStyle20.NullValue"), Object)
        Me.K2DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.K2DataGridViewImageColumn.HeaderText = "k2"
        Me.K2DataGridViewImageColumn.MinimumWidth = 20
        Me.K2DataGridViewImageColumn.Name = "K2DataGridViewImageColumn"
        Me.K2DataGridViewImageColumn.ReadOnly = True
        Me.K2DataGridViewImageColumn.Width = 20
        '
        'K3DataGridViewImageColumn
        '
        Me.K3DataGridViewImageColumn.DataPropertyName = "k3"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle24.NullValue = CType(resources.GetObject("DataGridViewCellStyle21.NullValue"), Object)
        Me.K3DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.K3DataGridViewImageColumn.HeaderText = "k3"
        Me.K3DataGridViewImageColumn.MinimumWidth = 20
        Me.K3DataGridViewImageColumn.Name = "K3DataGridViewImageColumn"
        Me.K3DataGridViewImageColumn.ReadOnly = True
        Me.K3DataGridViewImageColumn.Width = 20
        '
        'K4DataGridViewImageColumn
        '
        Me.K4DataGridViewImageColumn.DataPropertyName = "k4"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle25.NullValue = CType(resources.GetObject("DataGridViewCellStyle22.NullValue"), Object)
        Me.K4DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.K4DataGridViewImageColumn.HeaderText = "k4"
        Me.K4DataGridViewImageColumn.MinimumWidth = 20
        Me.K4DataGridViewImageColumn.Name = "K4DataGridViewImageColumn"
        Me.K4DataGridViewImageColumn.ReadOnly = True
        Me.K4DataGridViewImageColumn.Width = 20
        '
        'K5DataGridViewImageColumn
        '
        Me.K5DataGridViewImageColumn.DataPropertyName = "k5"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle26.NullValue = CType(resources.GetObject("DataGridViewCellStyle23.NullValue"), Object)
        Me.K5DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.K5DataGridViewImageColumn.HeaderText = "k5"
        Me.K5DataGridViewImageColumn.MinimumWidth = 20
        Me.K5DataGridViewImageColumn.Name = "K5DataGridViewImageColumn"
        Me.K5DataGridViewImageColumn.ReadOnly = True
        Me.K5DataGridViewImageColumn.Width = 20
        '
        'K6DataGridViewImageColumn
        '
        Me.K6DataGridViewImageColumn.DataPropertyName = "k6"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle27.NullValue = CType(resources.GetObject("DataGridViewCellStyle24.NullValue"), Object)
        Me.K6DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.K6DataGridViewImageColumn.HeaderText = "k6"
        Me.K6DataGridViewImageColumn.MinimumWidth = 20
        Me.K6DataGridViewImageColumn.Name = "K6DataGridViewImageColumn"
        Me.K6DataGridViewImageColumn.ReadOnly = True
        Me.K6DataGridViewImageColumn.Width = 20
        '
        'K7DataGridViewImageColumn
        '
        Me.K7DataGridViewImageColumn.DataPropertyName = "k7"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle28.NullValue = CType(resources.GetObject("DataGridViewCellStyle25.NullValue"), Object)
        Me.K7DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle28
        Me.K7DataGridViewImageColumn.HeaderText = "k7"
        Me.K7DataGridViewImageColumn.MinimumWidth = 20
        Me.K7DataGridViewImageColumn.Name = "K7DataGridViewImageColumn"
        Me.K7DataGridViewImageColumn.ReadOnly = True
        Me.K7DataGridViewImageColumn.Width = 20
        '
        'K8DataGridViewImageColumn
        '
        Me.K8DataGridViewImageColumn.DataPropertyName = "k8"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle29.NullValue = CType(resources.GetObject("DataGridViewCellStyle26.NullValue"), Object)
        Me.K8DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.K8DataGridViewImageColumn.HeaderText = "k8"
        Me.K8DataGridViewImageColumn.MinimumWidth = 20
        Me.K8DataGridViewImageColumn.Name = "K8DataGridViewImageColumn"
        Me.K8DataGridViewImageColumn.ReadOnly = True
        Me.K8DataGridViewImageColumn.Width = 20
        '
        'K9DataGridViewImageColumn
        '
        Me.K9DataGridViewImageColumn.DataPropertyName = "k9"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle30.NullValue = CType(resources.GetObject("DataGridViewCellStyle27.NullValue"), Object)
        Me.K9DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle30
        Me.K9DataGridViewImageColumn.DividerWidth = 2
        Me.K9DataGridViewImageColumn.HeaderText = "k9"
        Me.K9DataGridViewImageColumn.MinimumWidth = 20
        Me.K9DataGridViewImageColumn.Name = "K9DataGridViewImageColumn"
        Me.K9DataGridViewImageColumn.ReadOnly = True
        Me.K9DataGridViewImageColumn.Width = 20
        '
        'S0DataGridViewImageColumn
        '
        Me.S0DataGridViewImageColumn.DataPropertyName = "s0"
        Me.S0DataGridViewImageColumn.HeaderText = "s0"
        Me.S0DataGridViewImageColumn.MinimumWidth = 20
        Me.S0DataGridViewImageColumn.Name = "S0DataGridViewImageColumn"
        Me.S0DataGridViewImageColumn.ReadOnly = True
        Me.S0DataGridViewImageColumn.Width = 20
        '
        'S1DataGridViewImageColumn
        '
        Me.S1DataGridViewImageColumn.DataPropertyName = "s1"
        Me.S1DataGridViewImageColumn.HeaderText = "s1"
        Me.S1DataGridViewImageColumn.MinimumWidth = 20
        Me.S1DataGridViewImageColumn.Name = "S1DataGridViewImageColumn"
        Me.S1DataGridViewImageColumn.ReadOnly = True
        Me.S1DataGridViewImageColumn.Width = 20
        '
        'S2DataGridViewImageColumn
        '
        Me.S2DataGridViewImageColumn.DataPropertyName = "s2"
        Me.S2DataGridViewImageColumn.HeaderText = "s2"
        Me.S2DataGridViewImageColumn.MinimumWidth = 20
        Me.S2DataGridViewImageColumn.Name = "S2DataGridViewImageColumn"
        Me.S2DataGridViewImageColumn.ReadOnly = True
        Me.S2DataGridViewImageColumn.Width = 20
        '
        'S3DataGridViewImageColumn
        '
        Me.S3DataGridViewImageColumn.DataPropertyName = "s3"
        Me.S3DataGridViewImageColumn.HeaderText = "s3"
        Me.S3DataGridViewImageColumn.MinimumWidth = 20
        Me.S3DataGridViewImageColumn.Name = "S3DataGridViewImageColumn"
        Me.S3DataGridViewImageColumn.ReadOnly = True
        Me.S3DataGridViewImageColumn.Width = 20
        '
        'S4DataGridViewImageColumn
        '
        Me.S4DataGridViewImageColumn.DataPropertyName = "s4"
        Me.S4DataGridViewImageColumn.HeaderText = "s4"
        Me.S4DataGridViewImageColumn.MinimumWidth = 20
        Me.S4DataGridViewImageColumn.Name = "S4DataGridViewImageColumn"
        Me.S4DataGridViewImageColumn.ReadOnly = True
        Me.S4DataGridViewImageColumn.Width = 20
        '
        'S5DataGridViewImageColumn
        '
        Me.S5DataGridViewImageColumn.DataPropertyName = "s5"
        Me.S5DataGridViewImageColumn.HeaderText = "s5"
        Me.S5DataGridViewImageColumn.MinimumWidth = 20
        Me.S5DataGridViewImageColumn.Name = "S5DataGridViewImageColumn"
        Me.S5DataGridViewImageColumn.ReadOnly = True
        Me.S5DataGridViewImageColumn.Width = 20
        '
        'S6DataGridViewImageColumn
        '
        Me.S6DataGridViewImageColumn.DataPropertyName = "s6"
        Me.S6DataGridViewImageColumn.HeaderText = "s6"
        Me.S6DataGridViewImageColumn.MinimumWidth = 20
        Me.S6DataGridViewImageColumn.Name = "S6DataGridViewImageColumn"
        Me.S6DataGridViewImageColumn.ReadOnly = True
        Me.S6DataGridViewImageColumn.Width = 20
        '
        'S7DataGridViewImageColumn
        '
        Me.S7DataGridViewImageColumn.DataPropertyName = "s7"
        Me.S7DataGridViewImageColumn.HeaderText = "s7"
        Me.S7DataGridViewImageColumn.MinimumWidth = 20
        Me.S7DataGridViewImageColumn.Name = "S7DataGridViewImageColumn"
        Me.S7DataGridViewImageColumn.ReadOnly = True
        Me.S7DataGridViewImageColumn.Width = 20
        '
        'S8DataGridViewImageColumn
        '
        Me.S8DataGridViewImageColumn.DataPropertyName = "s8"
        Me.S8DataGridViewImageColumn.HeaderText = "s8"
        Me.S8DataGridViewImageColumn.MinimumWidth = 20
        Me.S8DataGridViewImageColumn.Name = "S8DataGridViewImageColumn"
        Me.S8DataGridViewImageColumn.ReadOnly = True
        Me.S8DataGridViewImageColumn.Width = 20
        '
        'S9DataGridViewImageColumn
        '
        Me.S9DataGridViewImageColumn.DataPropertyName = "s9"
        Me.S9DataGridViewImageColumn.DividerWidth = 2
        Me.S9DataGridViewImageColumn.HeaderText = "s9"
        Me.S9DataGridViewImageColumn.MinimumWidth = 20
        Me.S9DataGridViewImageColumn.Name = "S9DataGridViewImageColumn"
        Me.S9DataGridViewImageColumn.ReadOnly = True
        Me.S9DataGridViewImageColumn.Width = 20
        '
        'Zb0DataGridViewImageColumn
        '
        Me.Zb0DataGridViewImageColumn.DataPropertyName = "zb0"
        Me.Zb0DataGridViewImageColumn.HeaderText = "zb0"
        Me.Zb0DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb0DataGridViewImageColumn.Name = "Zb0DataGridViewImageColumn"
        Me.Zb0DataGridViewImageColumn.ReadOnly = True
        Me.Zb0DataGridViewImageColumn.Width = 20
        '
        'Zb1DataGridViewImageColumn
        '
        Me.Zb1DataGridViewImageColumn.DataPropertyName = "zb1"
        Me.Zb1DataGridViewImageColumn.HeaderText = "zb1"
        Me.Zb1DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb1DataGridViewImageColumn.Name = "Zb1DataGridViewImageColumn"
        Me.Zb1DataGridViewImageColumn.ReadOnly = True
        Me.Zb1DataGridViewImageColumn.Width = 20
        '
        'Zb2DataGridViewImageColumn
        '
        Me.Zb2DataGridViewImageColumn.DataPropertyName = "zb2"
        Me.Zb2DataGridViewImageColumn.HeaderText = "zb2"
        Me.Zb2DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb2DataGridViewImageColumn.Name = "Zb2DataGridViewImageColumn"
        Me.Zb2DataGridViewImageColumn.ReadOnly = True
        Me.Zb2DataGridViewImageColumn.Width = 20
        '
        'Zb3DataGridViewImageColumn
        '
        Me.Zb3DataGridViewImageColumn.DataPropertyName = "zb3"
        Me.Zb3DataGridViewImageColumn.HeaderText = "zb3"
        Me.Zb3DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb3DataGridViewImageColumn.Name = "Zb3DataGridViewImageColumn"
        Me.Zb3DataGridViewImageColumn.ReadOnly = True
        Me.Zb3DataGridViewImageColumn.Width = 20
        '
        'Zb4DataGridViewImageColumn
        '
        Me.Zb4DataGridViewImageColumn.DataPropertyName = "zb4"
        Me.Zb4DataGridViewImageColumn.HeaderText = "zb4"
        Me.Zb4DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb4DataGridViewImageColumn.Name = "Zb4DataGridViewImageColumn"
        Me.Zb4DataGridViewImageColumn.ReadOnly = True
        Me.Zb4DataGridViewImageColumn.Width = 20
        '
        'Zb5DataGridViewImageColumn
        '
        Me.Zb5DataGridViewImageColumn.DataPropertyName = "zb5"
        Me.Zb5DataGridViewImageColumn.HeaderText = "zb5"
        Me.Zb5DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb5DataGridViewImageColumn.Name = "Zb5DataGridViewImageColumn"
        Me.Zb5DataGridViewImageColumn.ReadOnly = True
        Me.Zb5DataGridViewImageColumn.Width = 20
        '
        'Zb6DataGridViewImageColumn
        '
        Me.Zb6DataGridViewImageColumn.DataPropertyName = "zb6"
        Me.Zb6DataGridViewImageColumn.HeaderText = "zb6"
        Me.Zb6DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb6DataGridViewImageColumn.Name = "Zb6DataGridViewImageColumn"
        Me.Zb6DataGridViewImageColumn.ReadOnly = True
        Me.Zb6DataGridViewImageColumn.Width = 20
        '
        'Zb7DataGridViewImageColumn
        '
        Me.Zb7DataGridViewImageColumn.DataPropertyName = "zb7"
        Me.Zb7DataGridViewImageColumn.HeaderText = "zb7"
        Me.Zb7DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb7DataGridViewImageColumn.Name = "Zb7DataGridViewImageColumn"
        Me.Zb7DataGridViewImageColumn.ReadOnly = True
        Me.Zb7DataGridViewImageColumn.Width = 20
        '
        'Zb8DataGridViewImageColumn
        '
        Me.Zb8DataGridViewImageColumn.DataPropertyName = "zb8"
        Me.Zb8DataGridViewImageColumn.HeaderText = "zb8"
        Me.Zb8DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb8DataGridViewImageColumn.Name = "Zb8DataGridViewImageColumn"
        Me.Zb8DataGridViewImageColumn.ReadOnly = True
        Me.Zb8DataGridViewImageColumn.Width = 20
        '
        'Zb9DataGridViewImageColumn
        '
        Me.Zb9DataGridViewImageColumn.DataPropertyName = "zb9"
        Me.Zb9DataGridViewImageColumn.DividerWidth = 2
        Me.Zb9DataGridViewImageColumn.HeaderText = "zb9"
        Me.Zb9DataGridViewImageColumn.MinimumWidth = 20
        Me.Zb9DataGridViewImageColumn.Name = "Zb9DataGridViewImageColumn"
        Me.Zb9DataGridViewImageColumn.ReadOnly = True
        Me.Zb9DataGridViewImageColumn.Width = 20
        '
        'Zs0DataGridViewImageColumn
        '
        Me.Zs0DataGridViewImageColumn.DataPropertyName = "zs0"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle31.NullValue = CType(resources.GetObject("DataGridViewCellStyle28.NullValue"), Object)
        Me.Zs0DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle31
        Me.Zs0DataGridViewImageColumn.HeaderText = "zs0"
        Me.Zs0DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs0DataGridViewImageColumn.Name = "Zs0DataGridViewImageColumn"
        Me.Zs0DataGridViewImageColumn.ReadOnly = True
        Me.Zs0DataGridViewImageColumn.Width = 20
        '
        'Zs1DataGridViewImageColumn
        '
        Me.Zs1DataGridViewImageColumn.DataPropertyName = "zs1"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle32.NullValue = CType(resources.GetObject("DataGridViewCellStyle29.NullValue"), Object)
        Me.Zs1DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle32
        Me.Zs1DataGridViewImageColumn.HeaderText = "zs1"
        Me.Zs1DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs1DataGridViewImageColumn.Name = "Zs1DataGridViewImageColumn"
        Me.Zs1DataGridViewImageColumn.ReadOnly = True
        Me.Zs1DataGridViewImageColumn.Width = 20
        '
        'Zs2DataGridViewImageColumn
        '
        Me.Zs2DataGridViewImageColumn.DataPropertyName = "zs2"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle33.NullValue = CType(resources.GetObject("DataGridViewCellStyle30.NullValue"), Object)
        Me.Zs2DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle33
        Me.Zs2DataGridViewImageColumn.HeaderText = "zs2"
        Me.Zs2DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs2DataGridViewImageColumn.Name = "Zs2DataGridViewImageColumn"
        Me.Zs2DataGridViewImageColumn.ReadOnly = True
        Me.Zs2DataGridViewImageColumn.Width = 20
        '
        'Zs3DataGridViewImageColumn
        '
        Me.Zs3DataGridViewImageColumn.DataPropertyName = "zs3"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle34.NullValue = CType(resources.GetObject("DataGridViewCellStyle31.NullValue"), Object)
        Me.Zs3DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle34
        Me.Zs3DataGridViewImageColumn.HeaderText = "zs3"
        Me.Zs3DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs3DataGridViewImageColumn.Name = "Zs3DataGridViewImageColumn"
        Me.Zs3DataGridViewImageColumn.ReadOnly = True
        Me.Zs3DataGridViewImageColumn.Width = 20
        '
        'Zs4DataGridViewImageColumn
        '
        Me.Zs4DataGridViewImageColumn.DataPropertyName = "zs4"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle35.NullValue = CType(resources.GetObject("DataGridViewCellStyle32.NullValue"), Object)
        Me.Zs4DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle35
        Me.Zs4DataGridViewImageColumn.HeaderText = "zs4"
        Me.Zs4DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs4DataGridViewImageColumn.Name = "Zs4DataGridViewImageColumn"
        Me.Zs4DataGridViewImageColumn.ReadOnly = True
        Me.Zs4DataGridViewImageColumn.Width = 20
        '
        'Zs5DataGridViewImageColumn
        '
        Me.Zs5DataGridViewImageColumn.DataPropertyName = "zs5"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle36.NullValue = CType(resources.GetObject("DataGridViewCellStyle33.NullValue"), Object)
        Me.Zs5DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle36
        Me.Zs5DataGridViewImageColumn.HeaderText = "zs5"
        Me.Zs5DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs5DataGridViewImageColumn.Name = "Zs5DataGridViewImageColumn"
        Me.Zs5DataGridViewImageColumn.ReadOnly = True
        Me.Zs5DataGridViewImageColumn.Width = 20
        '
        'Zs6DataGridViewImageColumn
        '
        Me.Zs6DataGridViewImageColumn.DataPropertyName = "zs6"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle37.NullValue = CType(resources.GetObject("DataGridViewCellStyle34.NullValue"), Object)
        Me.Zs6DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle37
        Me.Zs6DataGridViewImageColumn.HeaderText = "zs6"
        Me.Zs6DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs6DataGridViewImageColumn.Name = "Zs6DataGridViewImageColumn"
        Me.Zs6DataGridViewImageColumn.ReadOnly = True
        Me.Zs6DataGridViewImageColumn.Width = 20
        '
        'Zs7DataGridViewImageColumn
        '
        Me.Zs7DataGridViewImageColumn.DataPropertyName = "zs7"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle38.NullValue = CType(resources.GetObject("DataGridViewCellStyle35.NullValue"), Object)
        Me.Zs7DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle38
        Me.Zs7DataGridViewImageColumn.HeaderText = "zs7"
        Me.Zs7DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs7DataGridViewImageColumn.Name = "Zs7DataGridViewImageColumn"
        Me.Zs7DataGridViewImageColumn.ReadOnly = True
        Me.Zs7DataGridViewImageColumn.Width = 20
        '
        'Zs8DataGridViewImageColumn
        '
        Me.Zs8DataGridViewImageColumn.DataPropertyName = "zs8"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle39.NullValue = CType(resources.GetObject("DataGridViewCellStyle36.NullValue"), Object)
        Me.Zs8DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle39
        Me.Zs8DataGridViewImageColumn.HeaderText = "zs8"
        Me.Zs8DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs8DataGridViewImageColumn.Name = "Zs8DataGridViewImageColumn"
        Me.Zs8DataGridViewImageColumn.ReadOnly = True
        Me.Zs8DataGridViewImageColumn.Width = 20
        '
        'Zs9DataGridViewImageColumn
        '
        Me.Zs9DataGridViewImageColumn.DataPropertyName = "zs9"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle40.NullValue = CType(resources.GetObject("DataGridViewCellStyle37.NullValue"), Object)
        Me.Zs9DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle40
        Me.Zs9DataGridViewImageColumn.DividerWidth = 2
        Me.Zs9DataGridViewImageColumn.HeaderText = "zs9"
        Me.Zs9DataGridViewImageColumn.MinimumWidth = 20
        Me.Zs9DataGridViewImageColumn.Name = "Zs9DataGridViewImageColumn"
        Me.Zs9DataGridViewImageColumn.ReadOnly = True
        Me.Zs9DataGridViewImageColumn.Width = 20
        '
        'Zg0DataGridViewImageColumn
        '
        Me.Zg0DataGridViewImageColumn.DataPropertyName = "zg0"
        Me.Zg0DataGridViewImageColumn.HeaderText = "zg0"
        Me.Zg0DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg0DataGridViewImageColumn.Name = "Zg0DataGridViewImageColumn"
        Me.Zg0DataGridViewImageColumn.ReadOnly = True
        Me.Zg0DataGridViewImageColumn.Width = 20
        '
        'Zg1DataGridViewImageColumn
        '
        Me.Zg1DataGridViewImageColumn.DataPropertyName = "zg1"
        Me.Zg1DataGridViewImageColumn.HeaderText = "zg1"
        Me.Zg1DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg1DataGridViewImageColumn.Name = "Zg1DataGridViewImageColumn"
        Me.Zg1DataGridViewImageColumn.ReadOnly = True
        Me.Zg1DataGridViewImageColumn.Width = 20
        '
        'Zg2DataGridViewImageColumn
        '
        Me.Zg2DataGridViewImageColumn.DataPropertyName = "zg2"
        Me.Zg2DataGridViewImageColumn.HeaderText = "zg2"
        Me.Zg2DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg2DataGridViewImageColumn.Name = "Zg2DataGridViewImageColumn"
        Me.Zg2DataGridViewImageColumn.ReadOnly = True
        Me.Zg2DataGridViewImageColumn.Width = 20
        '
        'Zg3DataGridViewImageColumn
        '
        Me.Zg3DataGridViewImageColumn.DataPropertyName = "zg3"
        Me.Zg3DataGridViewImageColumn.HeaderText = "zg3"
        Me.Zg3DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg3DataGridViewImageColumn.Name = "Zg3DataGridViewImageColumn"
        Me.Zg3DataGridViewImageColumn.ReadOnly = True
        Me.Zg3DataGridViewImageColumn.Width = 20
        '
        'Zg4DataGridViewImageColumn
        '
        Me.Zg4DataGridViewImageColumn.DataPropertyName = "zg4"
        Me.Zg4DataGridViewImageColumn.HeaderText = "zg4"
        Me.Zg4DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg4DataGridViewImageColumn.Name = "Zg4DataGridViewImageColumn"
        Me.Zg4DataGridViewImageColumn.ReadOnly = True
        Me.Zg4DataGridViewImageColumn.Width = 20
        '
        'Zg5DataGridViewImageColumn
        '
        Me.Zg5DataGridViewImageColumn.DataPropertyName = "zg5"
        Me.Zg5DataGridViewImageColumn.HeaderText = "zg5"
        Me.Zg5DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg5DataGridViewImageColumn.Name = "Zg5DataGridViewImageColumn"
        Me.Zg5DataGridViewImageColumn.ReadOnly = True
        Me.Zg5DataGridViewImageColumn.Width = 20
        '
        'Zg6DataGridViewImageColumn
        '
        Me.Zg6DataGridViewImageColumn.DataPropertyName = "zg6"
        Me.Zg6DataGridViewImageColumn.HeaderText = "zg6"
        Me.Zg6DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg6DataGridViewImageColumn.Name = "Zg6DataGridViewImageColumn"
        Me.Zg6DataGridViewImageColumn.ReadOnly = True
        Me.Zg6DataGridViewImageColumn.Width = 20
        '
        'Zg7DataGridViewImageColumn
        '
        Me.Zg7DataGridViewImageColumn.DataPropertyName = "zg7"
        Me.Zg7DataGridViewImageColumn.HeaderText = "zg7"
        Me.Zg7DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg7DataGridViewImageColumn.Name = "Zg7DataGridViewImageColumn"
        Me.Zg7DataGridViewImageColumn.ReadOnly = True
        Me.Zg7DataGridViewImageColumn.Width = 20
        '
        'Zg8DataGridViewImageColumn
        '
        Me.Zg8DataGridViewImageColumn.DataPropertyName = "zg8"
        Me.Zg8DataGridViewImageColumn.HeaderText = "zg8"
        Me.Zg8DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg8DataGridViewImageColumn.Name = "Zg8DataGridViewImageColumn"
        Me.Zg8DataGridViewImageColumn.ReadOnly = True
        Me.Zg8DataGridViewImageColumn.Width = 20
        '
        'Zg9DataGridViewImageColumn
        '
        Me.Zg9DataGridViewImageColumn.DataPropertyName = "zg9"
        Me.Zg9DataGridViewImageColumn.DividerWidth = 2
        Me.Zg9DataGridViewImageColumn.HeaderText = "zg9"
        Me.Zg9DataGridViewImageColumn.MinimumWidth = 20
        Me.Zg9DataGridViewImageColumn.Name = "Zg9DataGridViewImageColumn"
        Me.Zg9DataGridViewImageColumn.ReadOnly = True
        Me.Zg9DataGridViewImageColumn.Width = 20
        '
        'U0DataGridViewImageColumn
        '
        Me.U0DataGridViewImageColumn.DataPropertyName = "u0"
        Me.U0DataGridViewImageColumn.HeaderText = "u0"
        Me.U0DataGridViewImageColumn.MinimumWidth = 21
        Me.U0DataGridViewImageColumn.Name = "U0DataGridViewImageColumn"
        Me.U0DataGridViewImageColumn.ReadOnly = True
        Me.U0DataGridViewImageColumn.Width = 21
        '
        'U1DataGridViewImageColumn
        '
        Me.U1DataGridViewImageColumn.DataPropertyName = "u1"
        Me.U1DataGridViewImageColumn.HeaderText = "u1"
        Me.U1DataGridViewImageColumn.MinimumWidth = 21
        Me.U1DataGridViewImageColumn.Name = "U1DataGridViewImageColumn"
        Me.U1DataGridViewImageColumn.ReadOnly = True
        Me.U1DataGridViewImageColumn.Width = 21
        '
        'U2DataGridViewImageColumn
        '
        Me.U2DataGridViewImageColumn.DataPropertyName = "u2"
        Me.U2DataGridViewImageColumn.DividerWidth = 1
        Me.U2DataGridViewImageColumn.HeaderText = "u2"
        Me.U2DataGridViewImageColumn.MinimumWidth = 21
        Me.U2DataGridViewImageColumn.Name = "U2DataGridViewImageColumn"
        Me.U2DataGridViewImageColumn.ReadOnly = True
        Me.U2DataGridViewImageColumn.Width = 21
        '
        'U00DataGridViewImageColumn
        '
        Me.U00DataGridViewImageColumn.DataPropertyName = "u00"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle41.NullValue = CType(resources.GetObject("DataGridViewCellStyle38.NullValue"), Object)
        Me.U00DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle41
        Me.U00DataGridViewImageColumn.HeaderText = "u00"
        Me.U00DataGridViewImageColumn.MinimumWidth = 21
        Me.U00DataGridViewImageColumn.Name = "U00DataGridViewImageColumn"
        Me.U00DataGridViewImageColumn.ReadOnly = True
        Me.U00DataGridViewImageColumn.Width = 21
        '
        'U01DataGridViewImageColumn
        '
        Me.U01DataGridViewImageColumn.DataPropertyName = "u01"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle42.NullValue = CType(resources.GetObject("DataGridViewCellStyle39.NullValue"), Object)
        Me.U01DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle42
        Me.U01DataGridViewImageColumn.HeaderText = "u01"
        Me.U01DataGridViewImageColumn.MinimumWidth = 21
        Me.U01DataGridViewImageColumn.Name = "U01DataGridViewImageColumn"
        Me.U01DataGridViewImageColumn.ReadOnly = True
        Me.U01DataGridViewImageColumn.Width = 21
        '
        'U02DataGridViewImageColumn
        '
        Me.U02DataGridViewImageColumn.DataPropertyName = "u02"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle43.NullValue = CType(resources.GetObject("DataGridViewCellStyle40.NullValue"), Object)
        Me.U02DataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle43
        Me.U02DataGridViewImageColumn.DividerWidth = 1
        Me.U02DataGridViewImageColumn.HeaderText = "u02"
        Me.U02DataGridViewImageColumn.MinimumWidth = 21
        Me.U02DataGridViewImageColumn.Name = "U02DataGridViewImageColumn"
        Me.U02DataGridViewImageColumn.ReadOnly = True
        Me.U02DataGridViewImageColumn.Width = 21
        '
        'U000DataGridViewImageColumn
        '
        Me.U000DataGridViewImageColumn.DataPropertyName = "u000"
        Me.U000DataGridViewImageColumn.HeaderText = "u000"
        Me.U000DataGridViewImageColumn.MinimumWidth = 20
        Me.U000DataGridViewImageColumn.Name = "U000DataGridViewImageColumn"
        Me.U000DataGridViewImageColumn.ReadOnly = True
        Me.U000DataGridViewImageColumn.Width = 20
        '
        'U001DataGridViewImageColumn
        '
        Me.U001DataGridViewImageColumn.DataPropertyName = "u001"
        Me.U001DataGridViewImageColumn.HeaderText = "u001"
        Me.U001DataGridViewImageColumn.MinimumWidth = 20
        Me.U001DataGridViewImageColumn.Name = "U001DataGridViewImageColumn"
        Me.U001DataGridViewImageColumn.ReadOnly = True
        Me.U001DataGridViewImageColumn.Width = 20
        '
        'U002DataGridViewImageColumn
        '
        Me.U002DataGridViewImageColumn.DataPropertyName = "u002"
        Me.U002DataGridViewImageColumn.DividerWidth = 2
        Me.U002DataGridViewImageColumn.HeaderText = "u002"
        Me.U002DataGridViewImageColumn.MinimumWidth = 20
        Me.U002DataGridViewImageColumn.Name = "U002DataGridViewImageColumn"
        Me.U002DataGridViewImageColumn.ReadOnly = True
        Me.U002DataGridViewImageColumn.Width = 20
        '
        'u_all_b
        '
        Me.u_all_b.DataPropertyName = "u_all_b"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle44.NullValue = CType(resources.GetObject("DataGridViewCellStyle41.NullValue"), Object)
        Me.u_all_b.DefaultCellStyle = DataGridViewCellStyle44
        Me.u_all_b.HeaderText = "u_all_b"
        Me.u_all_b.MinimumWidth = 21
        Me.u_all_b.Name = "u_all_b"
        Me.u_all_b.ReadOnly = True
        Me.u_all_b.Width = 21
        '
        'u_all_s
        '
        Me.u_all_s.DataPropertyName = "u_all_s"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle45.NullValue = CType(resources.GetObject("DataGridViewCellStyle42.NullValue"), Object)
        Me.u_all_s.DefaultCellStyle = DataGridViewCellStyle45
        Me.u_all_s.HeaderText = "u_all_s"
        Me.u_all_s.MinimumWidth = 21
        Me.u_all_s.Name = "u_all_s"
        Me.u_all_s.ReadOnly = True
        Me.u_all_s.Width = 21
        '
        'u_all_g
        '
        Me.u_all_g.DataPropertyName = "u_all_g"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle46.NullValue = CType(resources.GetObject("DataGridViewCellStyle43.NullValue"), Object)
        Me.u_all_g.DefaultCellStyle = DataGridViewCellStyle46
        Me.u_all_g.DividerWidth = 2
        Me.u_all_g.HeaderText = "u_all_g"
        Me.u_all_g.MinimumWidth = 21
        Me.u_all_g.Name = "u_all_g"
        Me.u_all_g.ReadOnly = True
        Me.u_all_g.Width = 21
        '
        'Dx0dDataGridViewImageColumn
        '
        Me.Dx0dDataGridViewImageColumn.DataPropertyName = "dx0d"
        Me.Dx0dDataGridViewImageColumn.HeaderText = "dx0d"
        Me.Dx0dDataGridViewImageColumn.MinimumWidth = 22
        Me.Dx0dDataGridViewImageColumn.Name = "Dx0dDataGridViewImageColumn"
        Me.Dx0dDataGridViewImageColumn.ReadOnly = True
        Me.Dx0dDataGridViewImageColumn.Width = 22
        '
        'Dx0xDataGridViewImageColumn
        '
        Me.Dx0xDataGridViewImageColumn.DataPropertyName = "dx0x"
        Me.Dx0xDataGridViewImageColumn.DividerWidth = 1
        Me.Dx0xDataGridViewImageColumn.HeaderText = "dx0x"
        Me.Dx0xDataGridViewImageColumn.MinimumWidth = 22
        Me.Dx0xDataGridViewImageColumn.Name = "Dx0xDataGridViewImageColumn"
        Me.Dx0xDataGridViewImageColumn.ReadOnly = True
        Me.Dx0xDataGridViewImageColumn.Width = 22
        '
        'Dx00dDataGridViewImageColumn
        '
        Me.Dx00dDataGridViewImageColumn.DataPropertyName = "dx00d"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle47.NullValue = CType(resources.GetObject("DataGridViewCellStyle44.NullValue"), Object)
        Me.Dx00dDataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle47
        Me.Dx00dDataGridViewImageColumn.HeaderText = "dx00d"
        Me.Dx00dDataGridViewImageColumn.MinimumWidth = 22
        Me.Dx00dDataGridViewImageColumn.Name = "Dx00dDataGridViewImageColumn"
        Me.Dx00dDataGridViewImageColumn.ReadOnly = True
        Me.Dx00dDataGridViewImageColumn.Width = 22
        '
        'Dx00xDataGridViewImageColumn
        '
        Me.Dx00xDataGridViewImageColumn.DataPropertyName = "dx00x"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle48.NullValue = CType(resources.GetObject("DataGridViewCellStyle45.NullValue"), Object)
        Me.Dx00xDataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle48
        Me.Dx00xDataGridViewImageColumn.DividerWidth = 1
        Me.Dx00xDataGridViewImageColumn.HeaderText = "dx00x"
        Me.Dx00xDataGridViewImageColumn.MinimumWidth = 22
        Me.Dx00xDataGridViewImageColumn.Name = "Dx00xDataGridViewImageColumn"
        Me.Dx00xDataGridViewImageColumn.ReadOnly = True
        Me.Dx00xDataGridViewImageColumn.Width = 22
        '
        'Dx000dDataGridViewImageColumn
        '
        Me.Dx000dDataGridViewImageColumn.DataPropertyName = "dx000d"
        Me.Dx000dDataGridViewImageColumn.HeaderText = "dx000d"
        Me.Dx000dDataGridViewImageColumn.MinimumWidth = 22
        Me.Dx000dDataGridViewImageColumn.Name = "Dx000dDataGridViewImageColumn"
        Me.Dx000dDataGridViewImageColumn.ReadOnly = True
        Me.Dx000dDataGridViewImageColumn.Width = 22
        '
        'Dx000xDataGridViewImageColumn
        '
        Me.Dx000xDataGridViewImageColumn.DataPropertyName = "dx000x"
        Me.Dx000xDataGridViewImageColumn.DividerWidth = 2
        Me.Dx000xDataGridViewImageColumn.HeaderText = "dx000x"
        Me.Dx000xDataGridViewImageColumn.MinimumWidth = 22
        Me.Dx000xDataGridViewImageColumn.Name = "Dx000xDataGridViewImageColumn"
        Me.Dx000xDataGridViewImageColumn.ReadOnly = True
        Me.Dx000xDataGridViewImageColumn.Width = 22
        '
        'dx_all_d
        '
        Me.dx_all_d.DataPropertyName = "dx_all_d"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.PaleGoldenrod
        DataGridViewCellStyle49.NullValue = CType(resources.GetObject("DataGridViewCellStyle46.NullValue"), Object)
        Me.dx_all_d.DefaultCellStyle = DataGridViewCellStyle49
        Me.dx_all_d.HeaderText = "dx_all_d"
        Me.dx_all_d.MinimumWidth = 22
        Me.dx_all_d.Name = "dx_all_d"
        Me.dx_all_d.ReadOnly = True
        Me.dx_all_d.Width = 22
        '
        'dx_all_x
        '
        Me.dx_all_x.DataPropertyName = "dx_all_x"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.PaleGoldenrod
        DataGridViewCellStyle50.NullValue = CType(resources.GetObject("DataGridViewCellStyle47.NullValue"), Object)
        Me.dx_all_x.DefaultCellStyle = DataGridViewCellStyle50
        Me.dx_all_x.DividerWidth = 2
        Me.dx_all_x.HeaderText = "dx_all_x"
        Me.dx_all_x.MinimumWidth = 22
        Me.dx_all_x.Name = "dx_all_x"
        Me.dx_all_x.ReadOnly = True
        Me.dx_all_x.Width = 22
        '
        'Zh0zDataGridViewImageColumn
        '
        Me.Zh0zDataGridViewImageColumn.DataPropertyName = "zh0z"
        Me.Zh0zDataGridViewImageColumn.HeaderText = "zh0z"
        Me.Zh0zDataGridViewImageColumn.MinimumWidth = 22
        Me.Zh0zDataGridViewImageColumn.Name = "Zh0zDataGridViewImageColumn"
        Me.Zh0zDataGridViewImageColumn.ReadOnly = True
        Me.Zh0zDataGridViewImageColumn.Width = 22
        '
        'Zh0hDataGridViewImageColumn
        '
        Me.Zh0hDataGridViewImageColumn.DataPropertyName = "zh0h"
        Me.Zh0hDataGridViewImageColumn.DividerWidth = 1
        Me.Zh0hDataGridViewImageColumn.HeaderText = "zh0h"
        Me.Zh0hDataGridViewImageColumn.MinimumWidth = 22
        Me.Zh0hDataGridViewImageColumn.Name = "Zh0hDataGridViewImageColumn"
        Me.Zh0hDataGridViewImageColumn.ReadOnly = True
        Me.Zh0hDataGridViewImageColumn.Width = 22
        '
        'Zh00zDataGridViewImageColumn
        '
        Me.Zh00zDataGridViewImageColumn.DataPropertyName = "zh00z"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle51.NullValue = CType(resources.GetObject("DataGridViewCellStyle48.NullValue"), Object)
        Me.Zh00zDataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle51
        Me.Zh00zDataGridViewImageColumn.HeaderText = "zh00z"
        Me.Zh00zDataGridViewImageColumn.MinimumWidth = 22
        Me.Zh00zDataGridViewImageColumn.Name = "Zh00zDataGridViewImageColumn"
        Me.Zh00zDataGridViewImageColumn.ReadOnly = True
        Me.Zh00zDataGridViewImageColumn.Width = 22
        '
        'Zh00hDataGridViewImageColumn
        '
        Me.Zh00hDataGridViewImageColumn.DataPropertyName = "zh00h"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle52.NullValue = CType(resources.GetObject("DataGridViewCellStyle49.NullValue"), Object)
        Me.Zh00hDataGridViewImageColumn.DefaultCellStyle = DataGridViewCellStyle52
        Me.Zh00hDataGridViewImageColumn.DividerWidth = 1
        Me.Zh00hDataGridViewImageColumn.HeaderText = "zh00h"
        Me.Zh00hDataGridViewImageColumn.MinimumWidth = 22
        Me.Zh00hDataGridViewImageColumn.Name = "Zh00hDataGridViewImageColumn"
        Me.Zh00hDataGridViewImageColumn.ReadOnly = True
        Me.Zh00hDataGridViewImageColumn.Width = 22
        '
        'Zh000zDataGridViewImageColumn
        '
        Me.Zh000zDataGridViewImageColumn.DataPropertyName = "zh000z"
        Me.Zh000zDataGridViewImageColumn.HeaderText = "zh000z"
        Me.Zh000zDataGridViewImageColumn.MinimumWidth = 22
        Me.Zh000zDataGridViewImageColumn.Name = "Zh000zDataGridViewImageColumn"
        Me.Zh000zDataGridViewImageColumn.ReadOnly = True
        Me.Zh000zDataGridViewImageColumn.Width = 22
        '
        'Zh000hDataGridViewImageColumn
        '
        Me.Zh000hDataGridViewImageColumn.DataPropertyName = "zh000h"
        Me.Zh000hDataGridViewImageColumn.DividerWidth = 2
        Me.Zh000hDataGridViewImageColumn.HeaderText = "zh000h"
        Me.Zh000hDataGridViewImageColumn.MinimumWidth = 22
        Me.Zh000hDataGridViewImageColumn.Name = "Zh000hDataGridViewImageColumn"
        Me.Zh000hDataGridViewImageColumn.ReadOnly = True
        Me.Zh000hDataGridViewImageColumn.Width = 22
        '
        'zh_all_z
        '
        Me.zh_all_z.DataPropertyName = "zh_all_z"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.DarkSeaGreen
        DataGridViewCellStyle53.NullValue = CType(resources.GetObject("DataGridViewCellStyle50.NullValue"), Object)
        Me.zh_all_z.DefaultCellStyle = DataGridViewCellStyle53
        Me.zh_all_z.HeaderText = "zh_all_z"
        Me.zh_all_z.MinimumWidth = 22
        Me.zh_all_z.Name = "zh_all_z"
        Me.zh_all_z.ReadOnly = True
        Me.zh_all_z.Width = 22
        '
        'zh_all_h
        '
        Me.zh_all_h.DataPropertyName = "zh_all_h"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.DarkSeaGreen
        DataGridViewCellStyle54.NullValue = CType(resources.GetObject("DataGridViewCellStyle51.NullValue"), Object)
        Me.zh_all_h.DefaultCellStyle = DataGridViewCellStyle54
        Me.zh_all_h.DividerWidth = 2
        Me.zh_all_h.HeaderText = "zh_all_h"
        Me.zh_all_h.MinimumWidth = 22
        Me.zh_all_h.Name = "zh_all_h"
        Me.zh_all_h.ReadOnly = True
        Me.zh_all_h.Width = 22
        '
        'jrj
        '
        Me.jrj.DataPropertyName = "jrj"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle55.NullValue = CType(resources.GetObject("DataGridViewCellStyle52.NullValue"), Object)
        Me.jrj.DefaultCellStyle = DataGridViewCellStyle55
        Me.jrj.HeaderText = "jrj"
        Me.jrj.MinimumWidth = 24
        Me.jrj.Name = "jrj"
        Me.jrj.ReadOnly = True
        Me.jrj.Width = 24
        '
        'jrr
        '
        Me.jrr.DataPropertyName = "jrr"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle56.NullValue = CType(resources.GetObject("DataGridViewCellStyle53.NullValue"), Object)
        Me.jrr.DefaultCellStyle = DataGridViewCellStyle56
        Me.jrr.DividerWidth = 1
        Me.jrr.HeaderText = "jrr"
        Me.jrr.MinimumWidth = 24
        Me.jrr.Name = "jrr"
        Me.jrr.ReadOnly = True
        Me.jrr.Width = 24
        '
        'jr0j
        '
        Me.jr0j.DataPropertyName = "jr0j"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle57.NullValue = CType(resources.GetObject("DataGridViewCellStyle54.NullValue"), Object)
        Me.jr0j.DefaultCellStyle = DataGridViewCellStyle57
        Me.jr0j.HeaderText = "jr0j"
        Me.jr0j.MinimumWidth = 24
        Me.jr0j.Name = "jr0j"
        Me.jr0j.ReadOnly = True
        Me.jr0j.Width = 24
        '
        'jr0r
        '
        Me.jr0r.DataPropertyName = "jr0r"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle58.NullValue = CType(resources.GetObject("DataGridViewCellStyle55.NullValue"), Object)
        Me.jr0r.DefaultCellStyle = DataGridViewCellStyle58
        Me.jr0r.DividerWidth = 1
        Me.jr0r.HeaderText = "jr0r"
        Me.jr0r.MinimumWidth = 24
        Me.jr0r.Name = "jr0r"
        Me.jr0r.ReadOnly = True
        Me.jr0r.Width = 24
        '
        'jr00j
        '
        Me.jr00j.DataPropertyName = "jr00j"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle59.NullValue = CType(resources.GetObject("DataGridViewCellStyle56.NullValue"), Object)
        Me.jr00j.DefaultCellStyle = DataGridViewCellStyle59
        Me.jr00j.HeaderText = "jr00j"
        Me.jr00j.MinimumWidth = 24
        Me.jr00j.Name = "jr00j"
        Me.jr00j.ReadOnly = True
        Me.jr00j.Width = 24
        '
        'jr00r
        '
        Me.jr00r.DataPropertyName = "jr00r"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        DataGridViewCellStyle60.NullValue = CType(resources.GetObject("DataGridViewCellStyle57.NullValue"), Object)
        Me.jr00r.DefaultCellStyle = DataGridViewCellStyle60
        Me.jr00r.DividerWidth = 2
        Me.jr00r.HeaderText = "jr00r"
        Me.jr00r.MinimumWidth = 24
        Me.jr00r.Name = "jr00r"
        Me.jr00r.ReadOnly = True
        Me.jr00r.Width = 24
        '
        'jr_all_j
        '
        Me.jr_all_j.DataPropertyName = "jr_all_j"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle61.NullValue = CType(resources.GetObject("DataGridViewCellStyle58.NullValue"), Object)
        Me.jr_all_j.DefaultCellStyle = DataGridViewCellStyle61
        Me.jr_all_j.HeaderText = "jr_all_j"
        Me.jr_all_j.MinimumWidth = 26
        Me.jr_all_j.Name = "jr_all_j"
        Me.jr_all_j.ReadOnly = True
        Me.jr_all_j.Width = 26
        '
        'jr_all_r
        '
        Me.jr_all_r.DataPropertyName = "jr_all_r"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer))
        DataGridViewCellStyle62.NullValue = CType(resources.GetObject("DataGridViewCellStyle59.NullValue"), Object)
        Me.jr_all_r.DefaultCellStyle = DataGridViewCellStyle62
        Me.jr_all_r.DividerWidth = 2
        Me.jr_all_r.HeaderText = "jr_all_r"
        Me.jr_all_r.MinimumWidth = 26
        Me.jr_all_r.Name = "jr_all_r"
        Me.jr_all_r.ReadOnly = True
        Me.jr_all_r.Width = 26
        '
        'TbBindingSource
        '
        Me.TbBindingSource.DataMember = "tb"
        Me.TbBindingSource.DataSource = Me.K3dDataSet
        '
        'K3dDataSet
        '
        Me.K3dDataSet.DataSetName = "k3dDataSet"
        Me.K3dDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(34, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "期号"
        '
        'lb_d_danma
        '
        Me.lb_d_danma.AutoSize = True
        Me.lb_d_danma.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_danma.Location = New System.Drawing.Point(127, 17)
        Me.lb_d_danma.Name = "lb_d_danma"
        Me.lb_d_danma.Size = New System.Drawing.Size(35, 12)
        Me.lb_d_danma.TabIndex = 2
        Me.lb_d_danma.Text = "胆 码"
        '
        'lb_d_k1ma
        '
        Me.lb_d_k1ma.AutoSize = True
        Me.lb_d_k1ma.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_k1ma.Location = New System.Drawing.Point(193, 17)
        Me.lb_d_k1ma.Name = "lb_d_k1ma"
        Me.lb_d_k1ma.Size = New System.Drawing.Size(41, 12)
        Me.lb_d_k1ma.TabIndex = 2
        Me.lb_d_k1ma.Text = "杀一码"
        '
        'lb_d_khewei
        '
        Me.lb_d_khewei.AutoSize = True
        Me.lb_d_khewei.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_khewei.Location = New System.Drawing.Point(248, 17)
        Me.lb_d_khewei.Name = "lb_d_khewei"
        Me.lb_d_khewei.Size = New System.Drawing.Size(41, 12)
        Me.lb_d_khewei.TabIndex = 2
        Me.lb_d_khewei.Text = "杀和尾"
        '
        'lb_d_kuadu
        '
        Me.lb_d_kuadu.AutoSize = True
        Me.lb_d_kuadu.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kuadu.Location = New System.Drawing.Point(303, 17)
        Me.lb_d_kuadu.Name = "lb_d_kuadu"
        Me.lb_d_kuadu.Size = New System.Drawing.Size(41, 12)
        Me.lb_d_kuadu.TabIndex = 2
        Me.lb_d_kuadu.Text = "杀跨度"
        '
        'lb_d_kshigecha
        '
        Me.lb_d_kshigecha.AutoSize = True
        Me.lb_d_kshigecha.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kshigecha.Location = New System.Drawing.Point(353, 17)
        Me.lb_d_kshigecha.Name = "lb_d_kshigecha"
        Me.lb_d_kshigecha.Size = New System.Drawing.Size(53, 12)
        Me.lb_d_kshigecha.TabIndex = 2
        Me.lb_d_kshigecha.Text = "杀十个差"
        '
        'lb_d_kbaishihe
        '
        Me.lb_d_kbaishihe.AutoSize = True
        Me.lb_d_kbaishihe.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kbaishihe.Location = New System.Drawing.Point(408, 17)
        Me.lb_d_kbaishihe.Name = "lb_d_kbaishihe"
        Me.lb_d_kbaishihe.Size = New System.Drawing.Size(53, 12)
        Me.lb_d_kbaishihe.TabIndex = 2
        Me.lb_d_kbaishihe.Text = "杀百十合"
        '
        'lb_d_ksouweihe
        '
        Me.lb_d_ksouweihe.AutoSize = True
        Me.lb_d_ksouweihe.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_ksouweihe.Location = New System.Drawing.Point(465, 17)
        Me.lb_d_ksouweihe.Name = "lb_d_ksouweihe"
        Me.lb_d_ksouweihe.Size = New System.Drawing.Size(53, 12)
        Me.lb_d_ksouweihe.TabIndex = 2
        Me.lb_d_ksouweihe.Text = "杀首尾合"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(78, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "开奖号"
        '
        'lb_d_kdingweima
        '
        Me.lb_d_kdingweima.AutoSize = True
        Me.lb_d_kdingweima.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kdingweima.Location = New System.Drawing.Point(618, 17)
        Me.lb_d_kdingweima.Name = "lb_d_kdingweima"
        Me.lb_d_kdingweima.Size = New System.Drawing.Size(101, 12)
        Me.lb_d_kdingweima.TabIndex = 2
        Me.lb_d_kdingweima.Text = "定位杀【参考项】"
        '
        'lb_d_kdw_bs
        '
        Me.lb_d_kdw_bs.AutoSize = True
        Me.lb_d_kdw_bs.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kdw_bs.Location = New System.Drawing.Point(213, 17)
        Me.lb_d_kdw_bs.Name = "lb_d_kdw_bs"
        Me.lb_d_kdw_bs.Size = New System.Drawing.Size(65, 12)
        Me.lb_d_kdw_bs.TabIndex = 2
        Me.lb_d_kdw_bs.Text = "杀百十组选"
        '
        'lb_d_kdw_sg
        '
        Me.lb_d_kdw_sg.AutoSize = True
        Me.lb_d_kdw_sg.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kdw_sg.Location = New System.Drawing.Point(283, 17)
        Me.lb_d_kdw_sg.Name = "lb_d_kdw_sg"
        Me.lb_d_kdw_sg.Size = New System.Drawing.Size(65, 12)
        Me.lb_d_kdw_sg.TabIndex = 2
        Me.lb_d_kdw_sg.Text = "杀十个组选"
        '
        'lb_d_kdw_bg
        '
        Me.lb_d_kdw_bg.AutoSize = True
        Me.lb_d_kdw_bg.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kdw_bg.Location = New System.Drawing.Point(353, 17)
        Me.lb_d_kdw_bg.Name = "lb_d_kdw_bg"
        Me.lb_d_kdw_bg.Size = New System.Drawing.Size(65, 12)
        Me.lb_d_kdw_bg.TabIndex = 2
        Me.lb_d_kdw_bg.Text = "杀百个组选"
        '
        'lb_d_k3wei
        '
        Me.lb_d_k3wei.AutoSize = True
        Me.lb_d_k3wei.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_k3wei.Location = New System.Drawing.Point(451, 17)
        Me.lb_d_k3wei.Name = "lb_d_k3wei"
        Me.lb_d_k3wei.Size = New System.Drawing.Size(65, 12)
        Me.lb_d_k3wei.TabIndex = 2
        Me.lb_d_k3wei.Text = "三位不同出"
        '
        'lb_d_kallzuxian
        '
        Me.lb_d_kallzuxian.AutoSize = True
        Me.lb_d_kallzuxian.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_kallzuxian.Location = New System.Drawing.Point(127, 17)
        Me.lb_d_kallzuxian.Name = "lb_d_kallzuxian"
        Me.lb_d_kallzuxian.Size = New System.Drawing.Size(65, 12)
        Me.lb_d_kallzuxian.TabIndex = 2
        Me.lb_d_kallzuxian.Text = "通杀组选码"
        '
        'lb_d_total
        '
        Me.lb_d_total.AutoSize = True
        Me.lb_d_total.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_d_total.ForeColor = System.Drawing.Color.Red
        Me.lb_d_total.Location = New System.Drawing.Point(562, 17)
        Me.lb_d_total.Name = "lb_d_total"
        Me.lb_d_total.Size = New System.Drawing.Size(53, 12)
        Me.lb_d_total.TabIndex = 2
        Me.lb_d_total.Text = "本期错项"
        '
        'Btn_d_changgui
        '
        Me.Btn_d_changgui.Enabled = False
        Me.Btn_d_changgui.Location = New System.Drawing.Point(12, 21)
        Me.Btn_d_changgui.Name = "Btn_d_changgui"
        Me.Btn_d_changgui.Size = New System.Drawing.Size(70, 28)
        Me.Btn_d_changgui.TabIndex = 3
        Me.Btn_d_changgui.Text = "基本算号"
        Me.Btn_d_changgui.UseVisualStyleBackColor = True
        '
        'Btn_d_zuhekill
        '
        Me.Btn_d_zuhekill.Location = New System.Drawing.Point(12, 56)
        Me.Btn_d_zuhekill.Name = "Btn_d_zuhekill"
        Me.Btn_d_zuhekill.Size = New System.Drawing.Size(70, 28)
        Me.Btn_d_zuhekill.TabIndex = 4
        Me.Btn_d_zuhekill.Text = "组合杀号"
        Me.Btn_d_zuhekill.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Btn_d_changgui)
        Me.GroupBox1.Controls.Add(Me.Btn_d_zuhekill)
        Me.GroupBox1.Location = New System.Drawing.Point(744, 51)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(95, 94)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "算号项目"
        '
        'Btn_zshi_award
        '
        Me.Btn_zshi_award.Location = New System.Drawing.Point(12, 90)
        Me.Btn_zshi_award.Name = "Btn_zshi_award"
        Me.Btn_zshi_award.Size = New System.Drawing.Size(70, 28)
        Me.Btn_zshi_award.TabIndex = 4
        Me.Btn_zshi_award.Text = "开奖走势"
        Me.Btn_zshi_award.UseVisualStyleBackColor = True
        '
        'Btn_zshi_dxzh012
        '
        Me.Btn_zshi_dxzh012.Location = New System.Drawing.Point(12, 54)
        Me.Btn_zshi_dxzh012.Name = "Btn_zshi_dxzh012"
        Me.Btn_zshi_dxzh012.Size = New System.Drawing.Size(70, 28)
        Me.Btn_zshi_dxzh012.TabIndex = 4
        Me.Btn_zshi_dxzh012.Text = "常规走势"
        Me.Btn_zshi_dxzh012.UseVisualStyleBackColor = True
        '
        'Btn_zshi_hek
        '
        Me.Btn_zshi_hek.Location = New System.Drawing.Point(12, 18)
        Me.Btn_zshi_hek.Name = "Btn_zshi_hek"
        Me.Btn_zshi_hek.Size = New System.Drawing.Size(70, 28)
        Me.Btn_zshi_hek.TabIndex = 4
        Me.Btn_zshi_hek.Text = "合跨走势"
        Me.Btn_zshi_hek.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.Btn_d_cln)
        Me.GroupBox2.Controls.Add(Me.Btn_d_sv)
        Me.GroupBox2.Controls.Add(Me.Cbx_d_qnum)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Tbx_d_r1)
        Me.GroupBox2.Controls.Add(Me.Tbx_d_r2)
        Me.GroupBox2.Controls.Add(Me.Tbx_d_r3)
        Me.GroupBox2.Location = New System.Drawing.Point(744, 318)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(95, 164)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "编辑开奖结果"
        '
        'Btn_d_cln
        '
        Me.Btn_d_cln.Enabled = False
        Me.Btn_d_cln.Location = New System.Drawing.Point(17, 105)
        Me.Btn_d_cln.Name = "Btn_d_cln"
        Me.Btn_d_cln.Size = New System.Drawing.Size(60, 22)
        Me.Btn_d_cln.TabIndex = 21
        Me.Btn_d_cln.Text = "清除"
        Me.Btn_d_cln.UseVisualStyleBackColor = True
        '
        'Btn_d_sv
        '
        Me.Btn_d_sv.Enabled = False
        Me.Btn_d_sv.Location = New System.Drawing.Point(17, 132)
        Me.Btn_d_sv.Name = "Btn_d_sv"
        Me.Btn_d_sv.Size = New System.Drawing.Size(60, 22)
        Me.Btn_d_sv.TabIndex = 22
        Me.Btn_d_sv.Text = "保存"
        Me.Btn_d_sv.UseVisualStyleBackColor = True
        '
        'Cbx_d_qnum
        '
        Me.Cbx_d_qnum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_d_qnum.FormattingEnabled = True
        Me.Cbx_d_qnum.Items.AddRange(New Object() {"2009040", "2009041", "2009042", "2009043", "2009044", "2009045", "2009046", "2009047", "2009048", "2009049", "2009050", "2009051", "2009052", "2009053", "2009054", "2009055", "2009056", "2009057", "2009058", "2009059", "2009060", "2009061", "2009062", "2009063", "2009064", "2009065", "2009066", "2009067", "2009068", "2009069", "2009070", "2009071", "2009072", "2009073", "2009074", "2009075", "2009076", "2009077", "2009078", "2009079", "2009080", "2009081", "2009082", "2009083", "2009084", "2009085", "2009086", "2009087", "2009088", "2009089", "2009090", "2009091", "2009092", "2009093", "2009094", "2009095", "2009096", "2009097", "2009098", "2009099", "2009100", "2009101", "2009102", "2009103", "2009104", "2009105", "2009106", "2009107", "2009108", "2009109", "2009110", "2009111", "2009112", "2009113", "2009114", "2009115", "2009116", "2009117", "2009118", "2009119", "2009120", "2009121", "2009122", "2009123", "2009124", "2009125", "2009126", "2009127", "2009128", "2009129", "2009130", "2009131", "2009132", "2009133", "2009134", "2009135", "2009136", "2009137", "2009138", "2009139", "2009140", "2009141", "2009142", "2009143", "2009144", "2009145", "2009146", "2009147", "2009148", "2009149", "2009150", "2009151", "2009152", "2009153", "2009154", "2009155", "2009156", "2009157", "2009158", "2009159", "2009160", "2009161", "2009162", "2009163", "2009164", "2009165", "2009166", "2009167", "2009168", "2009169", "2009170", "2009171", "2009172", "2009173", "2009174", "2009175", "2009176", "2009177", "2009178", "2009179", "2009180", "2009181", "2009182", "2009183", "2009184", "2009185", "2009186", "2009187", "2009188", "2009189", "2009190", "2009191", "2009192", "2009193", "2009194", "2009195", "2009196", "2009197", "2009198", "2009199", "2009200", "2009201", "2009202", "2009203", "2009204", "2009205", "2009206", "2009207", "2009208", "2009209", "2009210", "2009211", "2009212", "2009213", "2009214", "2009215", "2009216", "2009217", "2009218", "2009219", "2009220", "2009221", "2009222", "2009223", "2009224", "2009225", "2009226", "2009227", "2009228", "2009229", "2009230", "2009231", "2009232", "2009233", "2009234", "2009235", "2009236", "2009237", "2009238", "2009239", "2009240", "2009241", "2009242", "2009243", "2009244", "2009245", "2009246", "2009247", "2009248", "2009249", "2009250", "2009251", "2009252", "2009253", "2009254", "2009255", "2009256", "2009257", "2009258", "2009259", "2009260", "2009261", "2009262", "2009263", "2009264", "2009265", "2009266", "2009267", "2009268", "2009269", "2009270", "2009271", "2009272", "2009273", "2009274", "2009275", "2009276", "2009277", "2009278", "2009279", "2009280", "2009281", "2009282", "2009283", "2009284", "2009285", "2009286", "2009287", "2009288", "2009289", "2009290", "2009291", "2009292", "2009293", "2009294", "2009295", "2009296", "2009297", "2009298", "2009299", "2009300", "2009301", "2009302", "2009303", "2009304", "2009305", "2009306", "2009307", "2009308", "2009309", "2009310", "2009311", "2009312", "2009313", "2009314", "2009315", "2009316", "2009317", "2009318", "2009319", "2009320", "2009321", "2009322", "2009323", "2009324", "2009325", "2009326", "2009327", "2009328", "2009329", "2009330", "2009331", "2009332", "2009333", "2009334", "2009335", "2009336", "2009337", "2009338", "2009339", "2009340", "2009341", "2009342", "2009343", "2009344", "2009345", "2009346", "2009347", "2009348", "2009349", "2009350", "2009351", "2009352", "2009353", "2009354", "2009355", "2009356", "2009357", "2009358"})
        Me.Cbx_d_qnum.Location = New System.Drawing.Point(10, 41)
        Me.Cbx_d_qnum.Name = "Cbx_d_qnum"
        Me.Cbx_d_qnum.Size = New System.Drawing.Size(74, 20)
        Me.Cbx_d_qnum.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(21, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "开奖期号"
        '
        'Tbx_d_r1
        '
        Me.Tbx_d_r1.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r1.Enabled = False
        Me.Tbx_d_r1.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r1.Location = New System.Drawing.Point(9, 74)
        Me.Tbx_d_r1.MaxLength = 1
        Me.Tbx_d_r1.Name = "Tbx_d_r1"
        Me.Tbx_d_r1.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r1.TabIndex = 20
        Me.Tbx_d_r1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r2
        '
        Me.Tbx_d_r2.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r2.Enabled = False
        Me.Tbx_d_r2.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r2.Location = New System.Drawing.Point(35, 74)
        Me.Tbx_d_r2.MaxLength = 1
        Me.Tbx_d_r2.Name = "Tbx_d_r2"
        Me.Tbx_d_r2.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r2.TabIndex = 18
        Me.Tbx_d_r2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r3
        '
        Me.Tbx_d_r3.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r3.Enabled = False
        Me.Tbx_d_r3.ForeColor = System.Drawing.Color.Red
        Me.Tbx_d_r3.Location = New System.Drawing.Point(61, 74)
        Me.Tbx_d_r3.MaxLength = 1
        Me.Tbx_d_r3.Name = "Tbx_d_r3"
        Me.Tbx_d_r3.Size = New System.Drawing.Size(24, 21)
        Me.Tbx_d_r3.TabIndex = 19
        Me.Tbx_d_r3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_zshi_hewei
        '
        Me.Lb_zshi_hewei.AutoSize = True
        Me.Lb_zshi_hewei.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshi_hewei.Location = New System.Drawing.Point(199, 17)
        Me.Lb_zshi_hewei.Name = "Lb_zshi_hewei"
        Me.Lb_zshi_hewei.Size = New System.Drawing.Size(53, 12)
        Me.Lb_zshi_hewei.TabIndex = 2
        Me.Lb_zshi_hewei.Text = "和尾走势"
        '
        'Lb_zshi_kdu
        '
        Me.Lb_zshi_kdu.AutoSize = True
        Me.Lb_zshi_kdu.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshi_kdu.Location = New System.Drawing.Point(388, 17)
        Me.Lb_zshi_kdu.Name = "Lb_zshi_kdu"
        Me.Lb_zshi_kdu.Size = New System.Drawing.Size(53, 12)
        Me.Lb_zshi_kdu.TabIndex = 2
        Me.Lb_zshi_kdu.Text = "跨度走势"
        '
        'Lb_zshi_swh
        '
        Me.Lb_zshi_swh.AutoSize = True
        Me.Lb_zshi_swh.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshi_swh.Location = New System.Drawing.Point(577, 17)
        Me.Lb_zshi_swh.Name = "Lb_zshi_swh"
        Me.Lb_zshi_swh.Size = New System.Drawing.Size(65, 12)
        Me.Lb_zshi_swh.TabIndex = 2
        Me.Lb_zshi_swh.Text = "首尾合走势"
        '
        'lb_zshi_012
        '
        Me.lb_zshi_012.AutoSize = True
        Me.lb_zshi_012.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_zshi_012.ForeColor = System.Drawing.Color.Blue
        Me.lb_zshi_012.Location = New System.Drawing.Point(222, 5)
        Me.lb_zshi_012.Name = "lb_zshi_012"
        Me.lb_zshi_012.Size = New System.Drawing.Size(59, 12)
        Me.lb_zshi_012.TabIndex = 2
        Me.lb_zshi_012.Text = "0/1/2走势"
        '
        'Lb_012_b
        '
        Me.Lb_012_b.AutoSize = True
        Me.Lb_012_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_012_b.Location = New System.Drawing.Point(136, 26)
        Me.Lb_012_b.Name = "Lb_012_b"
        Me.Lb_012_b.Size = New System.Drawing.Size(17, 12)
        Me.Lb_012_b.TabIndex = 2
        Me.Lb_012_b.Text = "百"
        '
        'lb_012_s
        '
        Me.lb_012_s.AutoSize = True
        Me.lb_012_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_012_s.Location = New System.Drawing.Point(199, 26)
        Me.lb_012_s.Name = "lb_012_s"
        Me.lb_012_s.Size = New System.Drawing.Size(17, 12)
        Me.lb_012_s.TabIndex = 2
        Me.lb_012_s.Text = "十"
        '
        'Lb_012_g
        '
        Me.Lb_012_g.AutoSize = True
        Me.Lb_012_g.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_012_g.Location = New System.Drawing.Point(261, 26)
        Me.Lb_012_g.Name = "Lb_012_g"
        Me.Lb_012_g.Size = New System.Drawing.Size(17, 12)
        Me.Lb_012_g.TabIndex = 2
        Me.Lb_012_g.Text = "个"
        '
        'Lb_012_all
        '
        Me.Lb_012_all.AutoSize = True
        Me.Lb_012_all.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_012_all.ForeColor = System.Drawing.Color.Red
        Me.Lb_012_all.Location = New System.Drawing.Point(303, 26)
        Me.Lb_012_all.Name = "Lb_012_all"
        Me.Lb_012_all.Size = New System.Drawing.Size(47, 12)
        Me.Lb_012_all.TabIndex = 2
        Me.Lb_012_all.Text = "和尾012"
        '
        'Lb_zshi_dx
        '
        Me.Lb_zshi_dx.AutoSize = True
        Me.Lb_zshi_dx.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshi_dx.Location = New System.Drawing.Point(424, 5)
        Me.Lb_zshi_dx.Name = "Lb_zshi_dx"
        Me.Lb_zshi_dx.Size = New System.Drawing.Size(59, 12)
        Me.Lb_zshi_dx.TabIndex = 2
        Me.Lb_zshi_dx.Text = "大/小走势"
        '
        'Lb_dx_b
        '
        Me.Lb_dx_b.AutoSize = True
        Me.Lb_dx_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_dx_b.Location = New System.Drawing.Point(371, 26)
        Me.Lb_dx_b.Name = "Lb_dx_b"
        Me.Lb_dx_b.Size = New System.Drawing.Size(17, 12)
        Me.Lb_dx_b.TabIndex = 2
        Me.Lb_dx_b.Text = "百"
        '
        'Lb_dx_s
        '
        Me.Lb_dx_s.AutoSize = True
        Me.Lb_dx_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_dx_s.Location = New System.Drawing.Point(415, 26)
        Me.Lb_dx_s.Name = "Lb_dx_s"
        Me.Lb_dx_s.Size = New System.Drawing.Size(17, 12)
        Me.Lb_dx_s.TabIndex = 2
        Me.Lb_dx_s.Text = "十"
        '
        'Lb_dx_g
        '
        Me.Lb_dx_g.AutoSize = True
        Me.Lb_dx_g.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_dx_g.Location = New System.Drawing.Point(459, 26)
        Me.Lb_dx_g.Name = "Lb_dx_g"
        Me.Lb_dx_g.Size = New System.Drawing.Size(17, 12)
        Me.Lb_dx_g.TabIndex = 2
        Me.Lb_dx_g.Text = "个"
        '
        'Lb_dx_all
        '
        Me.Lb_dx_all.AutoSize = True
        Me.Lb_dx_all.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_dx_all.ForeColor = System.Drawing.Color.Red
        Me.Lb_dx_all.Location = New System.Drawing.Point(490, 26)
        Me.Lb_dx_all.Name = "Lb_dx_all"
        Me.Lb_dx_all.Size = New System.Drawing.Size(53, 12)
        Me.Lb_dx_all.TabIndex = 2
        Me.Lb_dx_all.Text = "和尾大小"
        '
        'Lb_zshi_zh
        '
        Me.Lb_zshi_zh.AutoSize = True
        Me.Lb_zshi_zh.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zshi_zh.ForeColor = System.Drawing.Color.Fuchsia
        Me.Lb_zshi_zh.Location = New System.Drawing.Point(598, 5)
        Me.Lb_zshi_zh.Name = "Lb_zshi_zh"
        Me.Lb_zshi_zh.Size = New System.Drawing.Size(59, 12)
        Me.Lb_zshi_zh.TabIndex = 2
        Me.Lb_zshi_zh.Text = "质/合走势"
        '
        'Lb_zh_b
        '
        Me.Lb_zh_b.AutoSize = True
        Me.Lb_zh_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zh_b.Location = New System.Drawing.Point(552, 26)
        Me.Lb_zh_b.Name = "Lb_zh_b"
        Me.Lb_zh_b.Size = New System.Drawing.Size(17, 12)
        Me.Lb_zh_b.TabIndex = 2
        Me.Lb_zh_b.Text = "百"
        '
        'Lb_zh_s
        '
        Me.Lb_zh_s.AutoSize = True
        Me.Lb_zh_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zh_s.Location = New System.Drawing.Point(596, 26)
        Me.Lb_zh_s.Name = "Lb_zh_s"
        Me.Lb_zh_s.Size = New System.Drawing.Size(17, 12)
        Me.Lb_zh_s.TabIndex = 2
        Me.Lb_zh_s.Text = "十"
        '
        'Lb_zh_g
        '
        Me.Lb_zh_g.AutoSize = True
        Me.Lb_zh_g.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zh_g.Location = New System.Drawing.Point(638, 26)
        Me.Lb_zh_g.Name = "Lb_zh_g"
        Me.Lb_zh_g.Size = New System.Drawing.Size(17, 12)
        Me.Lb_zh_g.TabIndex = 2
        Me.Lb_zh_g.Text = "个"
        '
        'Lb_zh_all
        '
        Me.Lb_zh_all.AutoSize = True
        Me.Lb_zh_all.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_zh_all.ForeColor = System.Drawing.Color.Red
        Me.Lb_zh_all.Location = New System.Drawing.Point(670, 26)
        Me.Lb_zh_all.Name = "Lb_zh_all"
        Me.Lb_zh_all.Size = New System.Drawing.Size(53, 12)
        Me.Lb_zh_all.TabIndex = 2
        Me.Lb_zh_all.Text = "和尾质合"
        '
        'lb_zshi_award
        '
        Me.lb_zshi_award.AutoSize = True
        Me.lb_zshi_award.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_zshi_award.ForeColor = System.Drawing.Color.Red
        Me.lb_zshi_award.Location = New System.Drawing.Point(385, 5)
        Me.lb_zshi_award.Name = "lb_zshi_award"
        Me.lb_zshi_award.Size = New System.Drawing.Size(53, 12)
        Me.lb_zshi_award.TabIndex = 2
        Me.lb_zshi_award.Text = "开奖走势"
        '
        'Lb_award_b
        '
        Me.Lb_award_b.AutoSize = True
        Me.Lb_award_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_award_b.Location = New System.Drawing.Point(199, 27)
        Me.Lb_award_b.Name = "Lb_award_b"
        Me.Lb_award_b.Size = New System.Drawing.Size(17, 12)
        Me.Lb_award_b.TabIndex = 2
        Me.Lb_award_b.Text = "百"
        '
        'Lb_award_s
        '
        Me.Lb_award_s.AutoSize = True
        Me.Lb_award_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_award_s.Location = New System.Drawing.Point(402, 27)
        Me.Lb_award_s.Name = "Lb_award_s"
        Me.Lb_award_s.Size = New System.Drawing.Size(17, 12)
        Me.Lb_award_s.TabIndex = 2
        Me.Lb_award_s.Text = "十"
        '
        'Lb_award_g
        '
        Me.Lb_award_g.AutoSize = True
        Me.Lb_award_g.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_award_g.Location = New System.Drawing.Point(600, 27)
        Me.Lb_award_g.Name = "Lb_award_g"
        Me.Lb_award_g.Size = New System.Drawing.Size(17, 12)
        Me.Lb_award_g.TabIndex = 2
        Me.Lb_award_g.Text = "个"
        '
        'TbTableAdapter
        '
        Me.TbTableAdapter.ClearBeforeFill = True
        '
        'Lb_d_jr
        '
        Me.Lb_d_jr.AutoSize = True
        Me.Lb_d_jr.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_jr.ForeColor = System.Drawing.Color.Red
        Me.Lb_d_jr.Location = New System.Drawing.Point(572, 5)
        Me.Lb_d_jr.Name = "Lb_d_jr"
        Me.Lb_d_jr.Size = New System.Drawing.Size(53, 12)
        Me.Lb_d_jr.TabIndex = 2
        Me.Lb_d_jr.Text = "奇偶走势"
        '
        'Lb_d_alljr
        '
        Me.Lb_d_alljr.AutoSize = True
        Me.Lb_d_alljr.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_d_alljr.ForeColor = System.Drawing.Color.Red
        Me.Lb_d_alljr.Location = New System.Drawing.Point(660, 27)
        Me.Lb_d_alljr.Name = "Lb_d_alljr"
        Me.Lb_d_alljr.Size = New System.Drawing.Size(53, 12)
        Me.Lb_d_alljr.TabIndex = 2
        Me.Lb_d_alljr.Text = "和尾奇偶"
        '
        'Lb_jr_b
        '
        Me.Lb_jr_b.AutoSize = True
        Me.Lb_jr_b.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_jr_b.Location = New System.Drawing.Point(532, 27)
        Me.Lb_jr_b.Name = "Lb_jr_b"
        Me.Lb_jr_b.Size = New System.Drawing.Size(17, 12)
        Me.Lb_jr_b.TabIndex = 2
        Me.Lb_jr_b.Text = "百"
        '
        'Lb_jr_s
        '
        Me.Lb_jr_s.AutoSize = True
        Me.Lb_jr_s.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_jr_s.Location = New System.Drawing.Point(581, 27)
        Me.Lb_jr_s.Name = "Lb_jr_s"
        Me.Lb_jr_s.Size = New System.Drawing.Size(17, 12)
        Me.Lb_jr_s.TabIndex = 2
        Me.Lb_jr_s.Text = "十"
        '
        'Lb_jr_g
        '
        Me.Lb_jr_g.AutoSize = True
        Me.Lb_jr_g.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_jr_g.Location = New System.Drawing.Point(630, 27)
        Me.Lb_jr_g.Name = "Lb_jr_g"
        Me.Lb_jr_g.Size = New System.Drawing.Size(17, 12)
        Me.Lb_jr_g.TabIndex = 2
        Me.Lb_jr_g.Text = "个"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.Btn_zshi_award)
        Me.GroupBox3.Controls.Add(Me.Btn_zshi_hek)
        Me.GroupBox3.Controls.Add(Me.Btn_zshi_dxzh012)
        Me.GroupBox3.Location = New System.Drawing.Point(744, 168)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(95, 127)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "走势图"
        '
        'data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(854, 518)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lb_d_total)
        Me.Controls.Add(Me.lb_d_kallzuxian)
        Me.Controls.Add(Me.lb_d_k3wei)
        Me.Controls.Add(Me.lb_d_kdw_bg)
        Me.Controls.Add(Me.lb_d_kdw_sg)
        Me.Controls.Add(Me.lb_d_kdw_bs)
        Me.Controls.Add(Me.lb_d_kdingweima)
        Me.Controls.Add(Me.lb_d_ksouweihe)
        Me.Controls.Add(Me.lb_d_kbaishihe)
        Me.Controls.Add(Me.lb_d_kshigecha)
        Me.Controls.Add(Me.lb_d_kuadu)
        Me.Controls.Add(Me.lb_d_khewei)
        Me.Controls.Add(Me.Lb_zshi_swh)
        Me.Controls.Add(Me.Lb_zshi_kdu)
        Me.Controls.Add(Me.Lb_zh_all)
        Me.Controls.Add(Me.Lb_dx_all)
        Me.Controls.Add(Me.Lb_012_all)
        Me.Controls.Add(Me.Lb_jr_g)
        Me.Controls.Add(Me.Lb_zh_g)
        Me.Controls.Add(Me.Lb_jr_s)
        Me.Controls.Add(Me.Lb_zh_s)
        Me.Controls.Add(Me.Lb_dx_g)
        Me.Controls.Add(Me.Lb_dx_s)
        Me.Controls.Add(Me.Lb_d_alljr)
        Me.Controls.Add(Me.Lb_d_jr)
        Me.Controls.Add(Me.Lb_jr_b)
        Me.Controls.Add(Me.Lb_zh_b)
        Me.Controls.Add(Me.Lb_award_g)
        Me.Controls.Add(Me.Lb_012_g)
        Me.Controls.Add(Me.Lb_dx_b)
        Me.Controls.Add(Me.Lb_zshi_zh)
        Me.Controls.Add(Me.Lb_award_s)
        Me.Controls.Add(Me.lb_012_s)
        Me.Controls.Add(Me.Lb_zshi_dx)
        Me.Controls.Add(Me.Lb_award_b)
        Me.Controls.Add(Me.Lb_012_b)
        Me.Controls.Add(Me.lb_zshi_012)
        Me.Controls.Add(Me.lb_zshi_award)
        Me.Controls.Add(Me.Lb_zshi_hewei)
        Me.Controls.Add(Me.lb_d_k1ma)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lb_d_danma)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TbDataGridView)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "data"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "算号数据查询..."
        CType(Me.TbDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3dDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
