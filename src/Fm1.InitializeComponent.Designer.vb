Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fm1))
        Me.Gbox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.T301 = New System.Windows.Forms.TextBox()
        Me.Tbx11 = New System.Windows.Forms.TextBox()
        Me.Btn_data_ok = New System.Windows.Forms.Button()
        Me.T9 = New System.Windows.Forms.TextBox()
        Me.Btn_data_re = New System.Windows.Forms.Button()
        Me.Tbx10 = New System.Windows.Forms.TextBox()
        Me.Tbx12 = New System.Windows.Forms.TextBox()
        Me.cbx_qnum = New System.Windows.Forms.ComboBox()
        Me.Btn_kill = New System.Windows.Forms.Button()
        Me.T6 = New System.Windows.Forms.TextBox()
        Me.lb_3wb2 = New System.Windows.Forms.Label()
        Me.Lb_dw_bg2 = New System.Windows.Forms.Label()
        Me.Lb1 = New System.Windows.Forms.Label()
        Me.Lb_3ws2 = New System.Windows.Forms.Label()
        Me.T5 = New System.Windows.Forms.TextBox()
        Me.Lb_3ws3 = New System.Windows.Forms.Label()
        Me.T2 = New System.Windows.Forms.TextBox()
        Me.lb_dan1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lb_3ws4 = New System.Windows.Forms.Label()
        Me.Lb3 = New System.Windows.Forms.Label()
        Me.Lb_dw_sg2 = New System.Windows.Forms.Label()
        Me.T8 = New System.Windows.Forms.TextBox()
        Me.lb_k1ma = New System.Windows.Forms.Label()
        Me.T7 = New System.Windows.Forms.TextBox()
        Me.Lb_kuadu = New System.Windows.Forms.Label()
        Me.T3 = New System.Windows.Forms.TextBox()
        Me.Lb_kcha = New System.Windows.Forms.Label()
        Me.T4 = New System.Windows.Forms.TextBox()
        Me.Lb_3ws1 = New System.Windows.Forms.Label()
        Me.pbx11 = New System.Windows.Forms.PictureBox()
        Me.Lb_khe_bs = New System.Windows.Forms.Label()
        Me.T1 = New System.Windows.Forms.TextBox()
        Me.lb_zuxianc2 = New System.Windows.Forms.Label()
        Me.Lb_qsn3 = New System.Windows.Forms.Label()
        Me.Lb_ynsg = New System.Windows.Forms.Label()
        Me.pbx12 = New System.Windows.Forms.PictureBox()
        Me.Lb_khe_bg = New System.Windows.Forms.Label()
        Me.Lb_qsn1 = New System.Windows.Forms.Label()
        Me.lb_zuxiana1 = New System.Windows.Forms.Label()
        Me.chk_sj = New System.Windows.Forms.CheckBox()
        Me.Lb_dw_sg1 = New System.Windows.Forms.Label()
        Me.Lb_qsn2 = New System.Windows.Forms.Label()
        Me.Lb_dw_bg1 = New System.Windows.Forms.Label()
        Me.pbx3 = New System.Windows.Forms.PictureBox()
        Me.lb_dan3 = New System.Windows.Forms.Label()
        Me.pbx1 = New System.Windows.Forms.PictureBox()
        Me.lb_kbai = New System.Windows.Forms.Label()
        Me.pbx2 = New System.Windows.Forms.PictureBox()
        Me.Lb_hewei = New System.Windows.Forms.Label()
        Me.pbx10 = New System.Windows.Forms.PictureBox()
        Me.lb_zuxianb2 = New System.Windows.Forms.Label()
        Me.pbx4 = New System.Windows.Forms.PictureBox()
        Me.Lb_dw_bs2 = New System.Windows.Forms.Label()
        Me.pbx6 = New System.Windows.Forms.PictureBox()
        Me.Lb_kshi = New System.Windows.Forms.Label()
        Me.pbx7 = New System.Windows.Forms.PictureBox()
        Me.Lb_3wg1 = New System.Windows.Forms.Label()
        Me.pbx8 = New System.Windows.Forms.PictureBox()
        Me.Lb_dw_bs1 = New System.Windows.Forms.Label()
        Me.pbx5 = New System.Windows.Forms.PictureBox()
        Me.lb_dan2 = New System.Windows.Forms.Label()
        Me.pbx9 = New System.Windows.Forms.PictureBox()
        Me.Lb_3wb4 = New System.Windows.Forms.Label()
        Me.lb_3wb3 = New System.Windows.Forms.Label()
        Me.Lb_kge = New System.Windows.Forms.Label()
        Me.lb_zuxianc1 = New System.Windows.Forms.Label()
        Me.lb_zuxiana2 = New System.Windows.Forms.Label()
        Me.lb_3wg3 = New System.Windows.Forms.Label()
        Me.Lb_3wg4 = New System.Windows.Forms.Label()
        Me.Lb_3wg2 = New System.Windows.Forms.Label()
        Me.lb_zuxianb1 = New System.Windows.Forms.Label()
        Me.lb_3wb1 = New System.Windows.Forms.Label()
        Me.Lb_save_sn = New System.Windows.Forms.Label()
        Me.Pbxk16 = New System.Windows.Forms.PictureBox()
        Me.lb_x7 = New System.Windows.Forms.Label()
        Me.lbs8 = New System.Windows.Forms.Label()
        Me.lb_x8 = New System.Windows.Forms.Label()
        Me.Pbxk17 = New System.Windows.Forms.PictureBox()
        Me.lbs10 = New System.Windows.Forms.Label()
        Me.Pbxk27 = New System.Windows.Forms.PictureBox()
        Me.Pbxk22 = New System.Windows.Forms.PictureBox()
        Me.Pbxk26 = New System.Windows.Forms.PictureBox()
        Me.Pbxk23 = New System.Windows.Forms.PictureBox()
        Me.lb_x9 = New System.Windows.Forms.Label()
        Me.Pbxk33 = New System.Windows.Forms.PictureBox()
        Me.Pbxk24 = New System.Windows.Forms.PictureBox()
        Me.Pbxk30 = New System.Windows.Forms.PictureBox()
        Me.Pbxk31 = New System.Windows.Forms.PictureBox()
        Me.Pbxk29 = New System.Windows.Forms.PictureBox()
        Me.lbs4 = New System.Windows.Forms.Label()
        Me.lbs3 = New System.Windows.Forms.Label()
        Me.Pbxk10 = New System.Windows.Forms.PictureBox()
        Me.Pbxk11 = New System.Windows.Forms.PictureBox()
        Me.Pbxk7 = New System.Windows.Forms.PictureBox()
        Me.Pbxk6 = New System.Windows.Forms.PictureBox()
        Me.Pbxk13 = New System.Windows.Forms.PictureBox()
        Me.lbs5 = New System.Windows.Forms.Label()
        Me.Pbxk28 = New System.Windows.Forms.PictureBox()
        Me.Pbxk32 = New System.Windows.Forms.PictureBox()
        Me.Pbxk12 = New System.Windows.Forms.PictureBox()
        Me.Pbxk19 = New System.Windows.Forms.PictureBox()
        Me.Pbxk25 = New System.Windows.Forms.PictureBox()
        Me.Lb_rcdwzh = New System.Windows.Forms.Label()
        Me.Lb_per6 = New System.Windows.Forms.Label()
        Me.lb_x1 = New System.Windows.Forms.Label()
        Me.lb_x4 = New System.Windows.Forms.Label()
        Me.Lb_per7 = New System.Windows.Forms.Label()
        Me.Lb_look1 = New System.Windows.Forms.Label()
        Me.Lb_per4 = New System.Windows.Forms.Label()
        Me.Pbxk18 = New System.Windows.Forms.PictureBox()
        Me.Lb_per5 = New System.Windows.Forms.Label()
        Me.Pbxk5 = New System.Windows.Forms.PictureBox()
        Me.Pbxk8 = New System.Windows.Forms.PictureBox()
        Me.lbs6 = New System.Windows.Forms.Label()
        Me.Lb_per2 = New System.Windows.Forms.Label()
        Me.Lb_per3 = New System.Windows.Forms.Label()
        Me.Lb_per10 = New System.Windows.Forms.Label()
        Me.lbs2 = New System.Windows.Forms.Label()
        Me.Pbxk4 = New System.Windows.Forms.PictureBox()
        Me.Lb_per1 = New System.Windows.Forms.Label()
        Me.lbs1 = New System.Windows.Forms.Label()
        Me.Pbxk1 = New System.Windows.Forms.PictureBox()
        Me.Pbxk3 = New System.Windows.Forms.PictureBox()
        Me.Pbxk2 = New System.Windows.Forms.PictureBox()
        Me.OpenF1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFdlg1 = New System.Windows.Forms.SaveFileDialog()
        Me.Ts1 = New System.Windows.Forms.ToolStrip()
        Me.Tool_openfile = New System.Windows.Forms.ToolStripButton()
        Me.Tool_ward = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tool_dataopen = New System.Windows.Forms.ToolStripButton()
        Me.Tool_save = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tool_web = New System.Windows.Forms.ToolStripButton()
        Me.Tool_help = New System.Windows.Forms.ToolStripButton()
        Me.Tool_about = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tool_key = New System.Windows.Forms.ToolStripButton()
        Me.Gbox2 = New System.Windows.Forms.GroupBox()
        Me.Lb_x12 = New System.Windows.Forms.Label()
        Me.Pbxk15 = New System.Windows.Forms.PictureBox()
        Me.Lb_x11 = New System.Windows.Forms.Label()
        Me.Pbxk14 = New System.Windows.Forms.PictureBox()
        Me.Lb_x10 = New System.Windows.Forms.Label()
        Me.lb_x3 = New System.Windows.Forms.Label()
        Me.Lb_per11 = New System.Windows.Forms.Label()
        Me.lb_x2 = New System.Windows.Forms.Label()
        Me.Pbxk21 = New System.Windows.Forms.PictureBox()
        Me.Pbxk9 = New System.Windows.Forms.PictureBox()
        Me.Pbxk35 = New System.Windows.Forms.PictureBox()
        Me.Pbxk36 = New System.Windows.Forms.PictureBox()
        Me.Pbxk34 = New System.Windows.Forms.PictureBox()
        Me.lbs7 = New System.Windows.Forms.Label()
        Me.lbs9 = New System.Windows.Forms.Label()
        Me.Pbxk20 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Lb_per8 = New System.Windows.Forms.Label()
        Me.lb_x6 = New System.Windows.Forms.Label()
        Me.lb_x5 = New System.Windows.Forms.Label()
        Me.Lb_per9 = New System.Windows.Forms.Label()
        Me.lb_x14 = New System.Windows.Forms.Label()
        Me.Lb_x13 = New System.Windows.Forms.Label()
        Me.Tbx_zixian = New System.Windows.Forms.TextBox()
        Me.btn_svzixian = New System.Windows.Forms.Button()
        Me.Btn_default = New System.Windows.Forms.Button()
        Me.btn_getnum = New System.Windows.Forms.Button()
        Me.Btn_clnallchk = New System.Windows.Forms.Button()
        Me.Gbox4 = New System.Windows.Forms.GroupBox()
        Me.Chk_d0 = New System.Windows.Forms.CheckBox()
        Me.q6 = New System.Windows.Forms.CheckBox()
        Me.qc = New System.Windows.Forms.CheckBox()
        Me.Chk_d9 = New System.Windows.Forms.CheckBox()
        Me.qs = New System.Windows.Forms.CheckBox()
        Me.q0 = New System.Windows.Forms.CheckBox()
        Me.Chk_c0 = New System.Windows.Forms.CheckBox()
        Me.k0 = New System.Windows.Forms.CheckBox()
        Me.Chk_d8 = New System.Windows.Forms.CheckBox()
        Me.q2 = New System.Windows.Forms.CheckBox()
        Me.q1 = New System.Windows.Forms.CheckBox()
        Me.bs7 = New System.Windows.Forms.CheckBox()
        Me.Chk_d4 = New System.Windows.Forms.CheckBox()
        Me.Chk_c4 = New System.Windows.Forms.CheckBox()
        Me.k4 = New System.Windows.Forms.CheckBox()
        Me.sw7 = New System.Windows.Forms.CheckBox()
        Me.Chk_d3 = New System.Windows.Forms.CheckBox()
        Me.qd = New System.Windows.Forms.CheckBox()
        Me.qx = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.qh = New System.Windows.Forms.CheckBox()
        Me.bs1 = New System.Windows.Forms.CheckBox()
        Me.Chk_d7 = New System.Windows.Forms.CheckBox()
        Me.bs3 = New System.Windows.Forms.CheckBox()
        Me.qr = New System.Windows.Forms.CheckBox()
        Me.bs2 = New System.Windows.Forms.CheckBox()
        Me.sw0 = New System.Windows.Forms.CheckBox()
        Me.bs4 = New System.Windows.Forms.CheckBox()
        Me.Chk_d5 = New System.Windows.Forms.CheckBox()
        Me.bs0 = New System.Windows.Forms.CheckBox()
        Me.qz = New System.Windows.Forms.CheckBox()
        Me.bs6 = New System.Windows.Forms.CheckBox()
        Me.qj = New System.Windows.Forms.CheckBox()
        Me.bs5 = New System.Windows.Forms.CheckBox()
        Me.Chk_d2 = New System.Windows.Forms.CheckBox()
        Me.bs8 = New System.Windows.Forms.CheckBox()
        Me.Chk_c2 = New System.Windows.Forms.CheckBox()
        Me.bs9 = New System.Windows.Forms.CheckBox()
        Me.k2 = New System.Windows.Forms.CheckBox()
        Me.sw9 = New System.Windows.Forms.CheckBox()
        Me.Chk_d6 = New System.Windows.Forms.CheckBox()
        Me.sw8 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Chk_d1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Chk_c7 = New System.Windows.Forms.CheckBox()
        Me.k7 = New System.Windows.Forms.CheckBox()
        Me.sw5 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.sw6 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Chk_c3 = New System.Windows.Forms.CheckBox()
        Me.k3 = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.h9 = New System.Windows.Forms.CheckBox()
        Me.sw4 = New System.Windows.Forms.CheckBox()
        Me.h8 = New System.Windows.Forms.CheckBox()
        Me.h7 = New System.Windows.Forms.CheckBox()
        Me.h5 = New System.Windows.Forms.CheckBox()
        Me.sw2 = New System.Windows.Forms.CheckBox()
        Me.h6 = New System.Windows.Forms.CheckBox()
        Me.sw3 = New System.Windows.Forms.CheckBox()
        Me.Chk_c1 = New System.Windows.Forms.CheckBox()
        Me.k1 = New System.Windows.Forms.CheckBox()
        Me.h4 = New System.Windows.Forms.CheckBox()
        Me.sw1 = New System.Windows.Forms.CheckBox()
        Me.h2 = New System.Windows.Forms.CheckBox()
        Me.g9 = New System.Windows.Forms.CheckBox()
        Me.Chk_c6 = New System.Windows.Forms.CheckBox()
        Me.k6 = New System.Windows.Forms.CheckBox()
        Me.s9 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Chk_c9 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Chk_c5 = New System.Windows.Forms.CheckBox()
        Me.k9 = New System.Windows.Forms.CheckBox()
        Me.k5 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.h0 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.h3 = New System.Windows.Forms.CheckBox()
        Me.h1 = New System.Windows.Forms.CheckBox()
        Me.Chk_c8 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.k8 = New System.Windows.Forms.CheckBox()
        Me.bb9 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.g8 = New System.Windows.Forms.CheckBox()
        Me.s4 = New System.Windows.Forms.CheckBox()
        Me.bb0 = New System.Windows.Forms.CheckBox()
        Me.bb4 = New System.Windows.Forms.CheckBox()
        Me.s8 = New System.Windows.Forms.CheckBox()
        Me.g4 = New System.Windows.Forms.CheckBox()
        Me.bb2 = New System.Windows.Forms.CheckBox()
        Me.g3 = New System.Windows.Forms.CheckBox()
        Me.bb8 = New System.Windows.Forms.CheckBox()
        Me.bb5 = New System.Windows.Forms.CheckBox()
        Me.s0 = New System.Windows.Forms.CheckBox()
        Me.g1 = New System.Windows.Forms.CheckBox()
        Me.g7 = New System.Windows.Forms.CheckBox()
        Me.s5 = New System.Windows.Forms.CheckBox()
        Me.bb1 = New System.Windows.Forms.CheckBox()
        Me.s3 = New System.Windows.Forms.CheckBox()
        Me.s7 = New System.Windows.Forms.CheckBox()
        Me.g5 = New System.Windows.Forms.CheckBox()
        Me.g0 = New System.Windows.Forms.CheckBox()
        Me.s1 = New System.Windows.Forms.CheckBox()
        Me.bb7 = New System.Windows.Forms.CheckBox()
        Me.bb6 = New System.Windows.Forms.CheckBox()
        Me.s2 = New System.Windows.Forms.CheckBox()
        Me.g2 = New System.Windows.Forms.CheckBox()
        Me.g6 = New System.Windows.Forms.CheckBox()
        Me.s6 = New System.Windows.Forms.CheckBox()
        Me.bb3 = New System.Windows.Forms.CheckBox()
        Me.Gbox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.clum0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clum1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clum2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clum3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clum4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.keys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Chk_rc_zuhebg = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_bghe = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_zuhebs = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_bshe = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_zuhesg = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_ca = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_zxc = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_kdu = New System.Windows.Forms.CheckBox()
        Me.Cbx_rcb = New System.Windows.Forms.ComboBox()
        Me.Chk_rc_zxb = New System.Windows.Forms.CheckBox()
        Me.Cbx_rca = New System.Windows.Forms.ComboBox()
        Me.Chk_rc_hwei = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_zxa = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_k1 = New System.Windows.Forms.CheckBox()
        Me.chk_rc_sanwei = New System.Windows.Forms.CheckBox()
        Me.Chk_rc_dan = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Rad_2 = New System.Windows.Forms.RadioButton()
        Me.Chk_rczuxianc = New System.Windows.Forms.CheckBox()
        Me.Chk_rckuadu = New System.Windows.Forms.CheckBox()
        Me.Chk_rczuxianb = New System.Windows.Forms.CheckBox()
        Me.Chk_rcdanma = New System.Windows.Forms.CheckBox()
        Me.Rad_0 = New System.Windows.Forms.RadioButton()
        Me.Chk_rcdwzhbaige = New System.Windows.Forms.CheckBox()
        Me.Chk_rcdwzhshige = New System.Windows.Forms.CheckBox()
        Me.Rad_3 = New System.Windows.Forms.RadioButton()
        Me.chk_rchebaige = New System.Windows.Forms.CheckBox()
        Me.Chk_rck1ma = New System.Windows.Forms.CheckBox()
        Me.Rad_1 = New System.Windows.Forms.RadioButton()
        Me.Chk_rcdwzhbaishi = New System.Windows.Forms.CheckBox()
        Me.Chk_rczuxiana = New System.Windows.Forms.CheckBox()
        Me.chk_rchebaishi = New System.Windows.Forms.CheckBox()
        Me.lb_rc3wei = New System.Windows.Forms.Label()
        Me.Chk_rchewei = New System.Windows.Forms.CheckBox()
        Me.Chk_rccha = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tbx_zuxian = New System.Windows.Forms.TextBox()
        Me.Btn_svzuxian = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Lb_result_zix = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Lb_result_zux = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Web1 = New System.Windows.Forms.WebBrowser()
        Me.Lb_ad = New System.Windows.Forms.Label()
        Me.K3dDataSet1 = New k3d.k3dDataSet()
        Me.TbBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbTableAdapter1 = New k3d.k3dDataSetTableAdapters.tbTableAdapter()
        Me.Gbox1.SuspendLayout()
        CType(Me.pbx11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ts1.SuspendLayout()
        Me.Gbox2.SuspendLayout()
        CType(Me.Pbxk15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gbox4.SuspendLayout()
        Me.Gbox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3dDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Gbox1
        '
        Me.Gbox1.BackgroundImage = CType(resources.GetObject("Gbox1.BackgroundImage"), System.Drawing.Image)
        Me.Gbox1.Controls.Add(Me.TextBox15)
        Me.Gbox1.Controls.Add(Me.TextBox1)
        Me.Gbox1.Controls.Add(Me.TextBox14)
        Me.Gbox1.Controls.Add(Me.TextBox3)
        Me.Gbox1.Controls.Add(Me.TextBox13)
        Me.Gbox1.Controls.Add(Me.TextBox2)
        Me.Gbox1.Controls.Add(Me.TextBox12)
        Me.Gbox1.Controls.Add(Me.T301)
        Me.Gbox1.Controls.Add(Me.Tbx11)
        Me.Gbox1.Controls.Add(Me.Btn_data_ok)
        Me.Gbox1.Controls.Add(Me.T9)
        Me.Gbox1.Controls.Add(Me.Btn_data_re)
        Me.Gbox1.Controls.Add(Me.Tbx10)
        Me.Gbox1.Controls.Add(Me.Tbx12)
        Me.Gbox1.Controls.Add(Me.cbx_qnum)
        Me.Gbox1.Controls.Add(Me.Btn_kill)
        Me.Gbox1.Controls.Add(Me.T6)
        Me.Gbox1.Controls.Add(Me.lb_3wb2)
        Me.Gbox1.Controls.Add(Me.Lb_dw_bg2)
        Me.Gbox1.Controls.Add(Me.Lb1)
        Me.Gbox1.Controls.Add(Me.Lb_3ws2)
        Me.Gbox1.Controls.Add(Me.T5)
        Me.Gbox1.Controls.Add(Me.Lb_3ws3)
        Me.Gbox1.Controls.Add(Me.T2)
        Me.Gbox1.Controls.Add(Me.lb_dan1)
        Me.Gbox1.Controls.Add(Me.Label3)
        Me.Gbox1.Controls.Add(Me.Lb_3ws4)
        Me.Gbox1.Controls.Add(Me.Lb3)
        Me.Gbox1.Controls.Add(Me.Lb_dw_sg2)
        Me.Gbox1.Controls.Add(Me.T8)
        Me.Gbox1.Controls.Add(Me.lb_k1ma)
        Me.Gbox1.Controls.Add(Me.T7)
        Me.Gbox1.Controls.Add(Me.Lb_kuadu)
        Me.Gbox1.Controls.Add(Me.T3)
        Me.Gbox1.Controls.Add(Me.Lb_kcha)
        Me.Gbox1.Controls.Add(Me.T4)
        Me.Gbox1.Controls.Add(Me.Lb_3ws1)
        Me.Gbox1.Controls.Add(Me.pbx11)
        Me.Gbox1.Controls.Add(Me.Lb_khe_bs)
        Me.Gbox1.Controls.Add(Me.T1)
        Me.Gbox1.Controls.Add(Me.lb_zuxianc2)
        Me.Gbox1.Controls.Add(Me.Lb_qsn3)
        Me.Gbox1.Controls.Add(Me.Lb_ynsg)
        Me.Gbox1.Controls.Add(Me.pbx12)
        Me.Gbox1.Controls.Add(Me.Lb_khe_bg)
        Me.Gbox1.Controls.Add(Me.Lb_qsn1)
        Me.Gbox1.Controls.Add(Me.lb_zuxiana1)
        Me.Gbox1.Controls.Add(Me.chk_sj)
        Me.Gbox1.Controls.Add(Me.Lb_dw_sg1)
        Me.Gbox1.Controls.Add(Me.Lb_qsn2)
        Me.Gbox1.Controls.Add(Me.Lb_dw_bg1)
        Me.Gbox1.Controls.Add(Me.pbx3)
        Me.Gbox1.Controls.Add(Me.lb_dan3)
        Me.Gbox1.Controls.Add(Me.pbx1)
        Me.Gbox1.Controls.Add(Me.lb_kbai)
        Me.Gbox1.Controls.Add(Me.pbx2)
        Me.Gbox1.Controls.Add(Me.Lb_hewei)
        Me.Gbox1.Controls.Add(Me.pbx10)
        Me.Gbox1.Controls.Add(Me.lb_zuxianb2)
        Me.Gbox1.Controls.Add(Me.pbx4)
        Me.Gbox1.Controls.Add(Me.Lb_dw_bs2)
        Me.Gbox1.Controls.Add(Me.pbx6)
        Me.Gbox1.Controls.Add(Me.Lb_kshi)
        Me.Gbox1.Controls.Add(Me.pbx7)
        Me.Gbox1.Controls.Add(Me.Lb_3wg1)
        Me.Gbox1.Controls.Add(Me.pbx8)
        Me.Gbox1.Controls.Add(Me.Lb_dw_bs1)
        Me.Gbox1.Controls.Add(Me.pbx5)
        Me.Gbox1.Controls.Add(Me.lb_dan2)
        Me.Gbox1.Controls.Add(Me.pbx9)
        Me.Gbox1.Controls.Add(Me.Lb_3wb4)
        Me.Gbox1.Controls.Add(Me.lb_3wb3)
        Me.Gbox1.Controls.Add(Me.Lb_kge)
        Me.Gbox1.Controls.Add(Me.lb_zuxianc1)
        Me.Gbox1.Controls.Add(Me.lb_zuxiana2)
        Me.Gbox1.Controls.Add(Me.lb_3wg3)
        Me.Gbox1.Controls.Add(Me.Lb_3wg4)
        Me.Gbox1.Controls.Add(Me.Lb_3wg2)
        Me.Gbox1.Controls.Add(Me.lb_zuxianb1)
        Me.Gbox1.Controls.Add(Me.lb_3wb1)
        Me.Gbox1.Controls.Add(Me.Lb_save_sn)
        Me.Gbox1.Location = New System.Drawing.Point(5, 61)
        Me.Gbox1.Name = "Gbox1"
        Me.Gbox1.Size = New System.Drawing.Size(106, 458)
        Me.Gbox1.TabIndex = 21
        Me.Gbox1.TabStop = False
        Me.Gbox1.Text = "【数据录入】"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(9, 325)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(88, 2)
        Me.TextBox15.TabIndex = 150
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(8, 19)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(88, 2)
        Me.TextBox1.TabIndex = 150
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.DimGray
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(11, 445)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(86, 2)
        Me.TextBox14.TabIndex = 149
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.DimGray
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(10, 80)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(86, 2)
        Me.TextBox3.TabIndex = 149
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.DimGray
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Enabled = False
        Me.TextBox13.Location = New System.Drawing.Point(96, 327)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(2, 120)
        Me.TextBox13.TabIndex = 148
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.DimGray
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(95, 20)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(2, 62)
        Me.TextBox2.TabIndex = 148
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(9, 326)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(2, 120)
        Me.TextBox12.TabIndex = 147
        '
        'T301
        '
        Me.T301.BackColor = System.Drawing.Color.White
        Me.T301.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T301.Enabled = False
        Me.T301.Location = New System.Drawing.Point(8, 20)
        Me.T301.Multiline = True
        Me.T301.Name = "T301"
        Me.T301.ReadOnly = True
        Me.T301.Size = New System.Drawing.Size(2, 62)
        Me.T301.TabIndex = 147
        '
        'Tbx11
        '
        Me.Tbx11.AcceptsReturn = True
        Me.Tbx11.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx11.Enabled = False
        Me.Tbx11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Tbx11.ForeColor = System.Drawing.Color.Red
        Me.Tbx11.Location = New System.Drawing.Point(41, 111)
        Me.Tbx11.MaxLength = 1
        Me.Tbx11.Name = "Tbx11"
        Me.Tbx11.Size = New System.Drawing.Size(25, 23)
        Me.Tbx11.TabIndex = 12
        Me.Tbx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_data_ok
        '
        Me.Btn_data_ok.Enabled = False
        Me.Btn_data_ok.Location = New System.Drawing.Point(21, 335)
        Me.Btn_data_ok.Name = "Btn_data_ok"
        Me.Btn_data_ok.Size = New System.Drawing.Size(65, 28)
        Me.Btn_data_ok.TabIndex = 14
        Me.Btn_data_ok.Text = "录入完成"
        Me.Btn_data_ok.UseVisualStyleBackColor = True
        '
        'T9
        '
        Me.T9.AcceptsReturn = True
        Me.T9.BackColor = System.Drawing.Color.Gainsboro
        Me.T9.Enabled = False
        Me.T9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T9.ForeColor = System.Drawing.Color.Red
        Me.T9.Location = New System.Drawing.Point(68, 292)
        Me.T9.MaxLength = 1
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(25, 23)
        Me.T9.TabIndex = 10
        Me.T9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_data_re
        '
        Me.Btn_data_re.Enabled = False
        Me.Btn_data_re.Location = New System.Drawing.Point(21, 409)
        Me.Btn_data_re.Name = "Btn_data_re"
        Me.Btn_data_re.Size = New System.Drawing.Size(65, 28)
        Me.Btn_data_re.TabIndex = 15
        Me.Btn_data_re.Text = "重录"
        Me.Btn_data_re.UseVisualStyleBackColor = True
        '
        'Tbx10
        '
        Me.Tbx10.AcceptsReturn = True
        Me.Tbx10.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx10.Enabled = False
        Me.Tbx10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Tbx10.ForeColor = System.Drawing.Color.Red
        Me.Tbx10.Location = New System.Drawing.Point(14, 111)
        Me.Tbx10.MaxLength = 1
        Me.Tbx10.Name = "Tbx10"
        Me.Tbx10.Size = New System.Drawing.Size(25, 23)
        Me.Tbx10.TabIndex = 11
        Me.Tbx10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx12
        '
        Me.Tbx12.AcceptsReturn = True
        Me.Tbx12.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx12.Enabled = False
        Me.Tbx12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Tbx12.ForeColor = System.Drawing.Color.Red
        Me.Tbx12.Location = New System.Drawing.Point(68, 111)
        Me.Tbx12.MaxLength = 1
        Me.Tbx12.Name = "Tbx12"
        Me.Tbx12.Size = New System.Drawing.Size(25, 23)
        Me.Tbx12.TabIndex = 13
        Me.Tbx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbx_qnum
        '
        Me.cbx_qnum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbx_qnum.FormattingEnabled = True
        Me.cbx_qnum.Items.AddRange(New Object() {"2009040", "2009041", "2009042", "2009043", "2009044", "2009045", "2009046", "2009047", "2009048", "2009049", "2009050", "2009051", "2009052", "2009053", "2009054", "2009055", "2009056", "2009057", "2009058", "2009059", "2009060", "2009061", "2009062", "2009063", "2009064", "2009065", "2009066", "2009067", "2009068", "2009069", "2009070", "2009071", "2009072", "2009073", "2009074", "2009075", "2009076", "2009077", "2009078", "2009079", "2009080", "2009081", "2009082", "2009083", "2009084", "2009085", "2009086", "2009087", "2009088", "2009089", "2009090", "2009091", "2009092", "2009093", "2009094", "2009095", "2009096", "2009097", "2009098", "2009099", "2009100", "2009101", "2009102", "2009103", "2009104", "2009105", "2009106", "2009107", "2009108", "期号呢?"})
        Me.cbx_qnum.Location = New System.Drawing.Point(17, 50)
        Me.cbx_qnum.MaxDropDownItems = 10
        Me.cbx_qnum.Name = "cbx_qnum"
        Me.cbx_qnum.Size = New System.Drawing.Size(72, 20)
        Me.cbx_qnum.TabIndex = 1
        '
        'Btn_kill
        '
        Me.Btn_kill.Enabled = False
        Me.Btn_kill.ForeColor = System.Drawing.Color.Red
        Me.Btn_kill.Location = New System.Drawing.Point(21, 372)
        Me.Btn_kill.Name = "Btn_kill"
        Me.Btn_kill.Size = New System.Drawing.Size(65, 28)
        Me.Btn_kill.TabIndex = 16
        Me.Btn_kill.Text = "一键算号"
        Me.Btn_kill.UseVisualStyleBackColor = True
        '
        'T6
        '
        Me.T6.AcceptsReturn = True
        Me.T6.BackColor = System.Drawing.Color.Gainsboro
        Me.T6.Enabled = False
        Me.T6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T6.ForeColor = System.Drawing.Color.Red
        Me.T6.Location = New System.Drawing.Point(68, 238)
        Me.T6.MaxLength = 1
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(25, 23)
        Me.T6.TabIndex = 7
        Me.T6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_3wb2
        '
        Me.lb_3wb2.AutoSize = True
        Me.lb_3wb2.Location = New System.Drawing.Point(17, 419)
        Me.lb_3wb2.Name = "lb_3wb2"
        Me.lb_3wb2.Size = New System.Drawing.Size(47, 12)
        Me.lb_3wb2.TabIndex = 136
        Me.lb_3wb2.Text = "lb_3wb2"
        Me.lb_3wb2.Visible = False
        '
        'Lb_dw_bg2
        '
        Me.Lb_dw_bg2.AutoSize = True
        Me.Lb_dw_bg2.Location = New System.Drawing.Point(17, 419)
        Me.Lb_dw_bg2.Name = "Lb_dw_bg2"
        Me.Lb_dw_bg2.Size = New System.Drawing.Size(59, 12)
        Me.Lb_dw_bg2.TabIndex = 136
        Me.Lb_dw_bg2.Text = "Lb_dw_bg2"
        Me.Lb_dw_bg2.Visible = False
        '
        'Lb1
        '
        Me.Lb1.AutoSize = True
        Me.Lb1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Lb1.ForeColor = System.Drawing.Color.Red
        Me.Lb1.Location = New System.Drawing.Point(36, 29)
        Me.Lb1.Name = "Lb1"
        Me.Lb1.Size = New System.Drawing.Size(35, 12)
        Me.Lb1.TabIndex = 0
        Me.Lb1.Text = "期 号"
        '
        'Lb_3ws2
        '
        Me.Lb_3ws2.AutoSize = True
        Me.Lb_3ws2.Location = New System.Drawing.Point(17, 419)
        Me.Lb_3ws2.Name = "Lb_3ws2"
        Me.Lb_3ws2.Size = New System.Drawing.Size(47, 12)
        Me.Lb_3ws2.TabIndex = 139
        Me.Lb_3ws2.Text = "Lb_3ws2"
        Me.Lb_3ws2.Visible = False
        '
        'T5
        '
        Me.T5.AcceptsReturn = True
        Me.T5.BackColor = System.Drawing.Color.Gainsboro
        Me.T5.Enabled = False
        Me.T5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T5.ForeColor = System.Drawing.Color.Red
        Me.T5.Location = New System.Drawing.Point(41, 238)
        Me.T5.MaxLength = 1
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(25, 23)
        Me.T5.TabIndex = 6
        Me.T5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_3ws3
        '
        Me.Lb_3ws3.AutoSize = True
        Me.Lb_3ws3.Location = New System.Drawing.Point(17, 419)
        Me.Lb_3ws3.Name = "Lb_3ws3"
        Me.Lb_3ws3.Size = New System.Drawing.Size(47, 12)
        Me.Lb_3ws3.TabIndex = 134
        Me.Lb_3ws3.Text = "Lb_3ws3"
        Me.Lb_3ws3.Visible = False
        '
        'T2
        '
        Me.T2.AcceptsReturn = True
        Me.T2.BackColor = System.Drawing.Color.Gainsboro
        Me.T2.Enabled = False
        Me.T2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T2.ForeColor = System.Drawing.Color.Red
        Me.T2.Location = New System.Drawing.Point(41, 184)
        Me.T2.MaxLength = 1
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(25, 23)
        Me.T2.TabIndex = 3
        Me.T2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_dan1
        '
        Me.lb_dan1.AutoSize = True
        Me.lb_dan1.Location = New System.Drawing.Point(17, 419)
        Me.lb_dan1.Name = "lb_dan1"
        Me.lb_dan1.Size = New System.Drawing.Size(47, 12)
        Me.lb_dan1.TabIndex = 129
        Me.lb_dan1.Text = "lb_dan1"
        Me.lb_dan1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(11, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "参考试机号"
        '
        'Lb_3ws4
        '
        Me.Lb_3ws4.AutoSize = True
        Me.Lb_3ws4.Location = New System.Drawing.Point(17, 419)
        Me.Lb_3ws4.Name = "Lb_3ws4"
        Me.Lb_3ws4.Size = New System.Drawing.Size(47, 12)
        Me.Lb_3ws4.TabIndex = 136
        Me.Lb_3ws4.Text = "Lb_3ws4"
        Me.Lb_3ws4.Visible = False
        '
        'Lb3
        '
        Me.Lb3.AutoSize = True
        Me.Lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb3.ForeColor = System.Drawing.Color.Gray
        Me.Lb3.Location = New System.Drawing.Point(9, 142)
        Me.Lb3.Name = "Lb3"
        Me.Lb3.Size = New System.Drawing.Size(89, 12)
        Me.Lb3.TabIndex = 17
        Me.Lb3.Text = "前三期开奖号码"
        '
        'Lb_dw_sg2
        '
        Me.Lb_dw_sg2.AutoSize = True
        Me.Lb_dw_sg2.Location = New System.Drawing.Point(17, 419)
        Me.Lb_dw_sg2.Name = "Lb_dw_sg2"
        Me.Lb_dw_sg2.Size = New System.Drawing.Size(59, 12)
        Me.Lb_dw_sg2.TabIndex = 133
        Me.Lb_dw_sg2.Text = "Lb_dw_sg2"
        Me.Lb_dw_sg2.Visible = False
        '
        'T8
        '
        Me.T8.AcceptsReturn = True
        Me.T8.BackColor = System.Drawing.Color.Gainsboro
        Me.T8.Enabled = False
        Me.T8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T8.ForeColor = System.Drawing.Color.Red
        Me.T8.Location = New System.Drawing.Point(41, 292)
        Me.T8.MaxLength = 1
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(25, 23)
        Me.T8.TabIndex = 9
        Me.T8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_k1ma
        '
        Me.lb_k1ma.AutoSize = True
        Me.lb_k1ma.Location = New System.Drawing.Point(17, 419)
        Me.lb_k1ma.Name = "lb_k1ma"
        Me.lb_k1ma.Size = New System.Drawing.Size(47, 12)
        Me.lb_k1ma.TabIndex = 126
        Me.lb_k1ma.Text = "lb_k1ma"
        Me.lb_k1ma.Visible = False
        '
        'T7
        '
        Me.T7.AcceptsReturn = True
        Me.T7.BackColor = System.Drawing.Color.Gainsboro
        Me.T7.Enabled = False
        Me.T7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T7.ForeColor = System.Drawing.Color.Red
        Me.T7.Location = New System.Drawing.Point(14, 292)
        Me.T7.MaxLength = 1
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(25, 23)
        Me.T7.TabIndex = 8
        Me.T7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_kuadu
        '
        Me.Lb_kuadu.AutoSize = True
        Me.Lb_kuadu.Location = New System.Drawing.Point(17, 419)
        Me.Lb_kuadu.Name = "Lb_kuadu"
        Me.Lb_kuadu.Size = New System.Drawing.Size(53, 12)
        Me.Lb_kuadu.TabIndex = 125
        Me.Lb_kuadu.Text = "Lb_kuadu"
        Me.Lb_kuadu.Visible = False
        '
        'T3
        '
        Me.T3.AcceptsReturn = True
        Me.T3.BackColor = System.Drawing.Color.Gainsboro
        Me.T3.Enabled = False
        Me.T3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T3.ForeColor = System.Drawing.Color.Red
        Me.T3.Location = New System.Drawing.Point(68, 184)
        Me.T3.MaxLength = 1
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(25, 23)
        Me.T3.TabIndex = 4
        Me.T3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_kcha
        '
        Me.Lb_kcha.AutoSize = True
        Me.Lb_kcha.Location = New System.Drawing.Point(17, 419)
        Me.Lb_kcha.Name = "Lb_kcha"
        Me.Lb_kcha.Size = New System.Drawing.Size(47, 12)
        Me.Lb_kcha.TabIndex = 142
        Me.Lb_kcha.Text = "lb_kcha"
        Me.Lb_kcha.Visible = False
        '
        'T4
        '
        Me.T4.AcceptsReturn = True
        Me.T4.BackColor = System.Drawing.Color.Gainsboro
        Me.T4.Enabled = False
        Me.T4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T4.ForeColor = System.Drawing.Color.Red
        Me.T4.Location = New System.Drawing.Point(14, 238)
        Me.T4.MaxLength = 1
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(25, 23)
        Me.T4.TabIndex = 5
        Me.T4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb_3ws1
        '
        Me.Lb_3ws1.AutoSize = True
        Me.Lb_3ws1.Location = New System.Drawing.Point(17, 419)
        Me.Lb_3ws1.Name = "Lb_3ws1"
        Me.Lb_3ws1.Size = New System.Drawing.Size(47, 12)
        Me.Lb_3ws1.TabIndex = 144
        Me.Lb_3ws1.Text = "Lb_3ws1"
        Me.Lb_3ws1.Visible = False
        '
        'pbx11
        '
        Me.pbx11.BackgroundImage = CType(resources.GetObject("pbx11.BackgroundImage"), System.Drawing.Image)
        Me.pbx11.Enabled = False
        Me.pbx11.Location = New System.Drawing.Point(41, 110)
        Me.pbx11.Name = "pbx11"
        Me.pbx11.Size = New System.Drawing.Size(25, 25)
        Me.pbx11.TabIndex = 0
        Me.pbx11.TabStop = False
        Me.pbx11.Visible = False
        '
        'Lb_khe_bs
        '
        Me.Lb_khe_bs.AutoSize = True
        Me.Lb_khe_bs.Location = New System.Drawing.Point(17, 419)
        Me.Lb_khe_bs.Name = "Lb_khe_bs"
        Me.Lb_khe_bs.Size = New System.Drawing.Size(59, 12)
        Me.Lb_khe_bs.TabIndex = 128
        Me.Lb_khe_bs.Text = "Lb_khe_bs"
        Me.Lb_khe_bs.Visible = False
        '
        'T1
        '
        Me.T1.BackColor = System.Drawing.Color.Gainsboro
        Me.T1.Enabled = False
        Me.T1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T1.ForeColor = System.Drawing.Color.Red
        Me.T1.Location = New System.Drawing.Point(14, 184)
        Me.T1.MaxLength = 1
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(25, 23)
        Me.T1.TabIndex = 2
        Me.T1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_zuxianc2
        '
        Me.lb_zuxianc2.AutoSize = True
        Me.lb_zuxianc2.Location = New System.Drawing.Point(17, 419)
        Me.lb_zuxianc2.Name = "lb_zuxianc2"
        Me.lb_zuxianc2.Size = New System.Drawing.Size(71, 12)
        Me.lb_zuxianc2.TabIndex = 121
        Me.lb_zuxianc2.Text = "lb_zuxianc2"
        Me.lb_zuxianc2.Visible = False
        '
        'Lb_qsn3
        '
        Me.Lb_qsn3.AutoSize = True
        Me.Lb_qsn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_qsn3.Location = New System.Drawing.Point(9, 269)
        Me.Lb_qsn3.Name = "Lb_qsn3"
        Me.Lb_qsn3.Size = New System.Drawing.Size(89, 12)
        Me.Lb_qsn3.TabIndex = 20
        Me.Lb_qsn3.Text = "c.第   ?   期:"
        '
        'Lb_ynsg
        '
        Me.Lb_ynsg.AutoSize = True
        Me.Lb_ynsg.Location = New System.Drawing.Point(17, 419)
        Me.Lb_ynsg.Name = "Lb_ynsg"
        Me.Lb_ynsg.Size = New System.Drawing.Size(47, 12)
        Me.Lb_ynsg.TabIndex = 132
        Me.Lb_ynsg.Text = "Lb_ynsg"
        Me.Lb_ynsg.Visible = False
        '
        'pbx12
        '
        Me.pbx12.BackgroundImage = CType(resources.GetObject("pbx12.BackgroundImage"), System.Drawing.Image)
        Me.pbx12.Enabled = False
        Me.pbx12.Location = New System.Drawing.Point(68, 110)
        Me.pbx12.Name = "pbx12"
        Me.pbx12.Size = New System.Drawing.Size(25, 25)
        Me.pbx12.TabIndex = 0
        Me.pbx12.TabStop = False
        Me.pbx12.Visible = False
        '
        'Lb_khe_bg
        '
        Me.Lb_khe_bg.AutoSize = True
        Me.Lb_khe_bg.Location = New System.Drawing.Point(17, 419)
        Me.Lb_khe_bg.Name = "Lb_khe_bg"
        Me.Lb_khe_bg.Size = New System.Drawing.Size(59, 12)
        Me.Lb_khe_bg.TabIndex = 128
        Me.Lb_khe_bg.Text = "Lb_khe_bg"
        Me.Lb_khe_bg.Visible = False
        '
        'Lb_qsn1
        '
        Me.Lb_qsn1.AutoSize = True
        Me.Lb_qsn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_qsn1.Location = New System.Drawing.Point(9, 161)
        Me.Lb_qsn1.Name = "Lb_qsn1"
        Me.Lb_qsn1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_qsn1.TabIndex = 18
        Me.Lb_qsn1.Text = "a.第   ?   期:"
        '
        'lb_zuxiana1
        '
        Me.lb_zuxiana1.AutoSize = True
        Me.lb_zuxiana1.Location = New System.Drawing.Point(17, 419)
        Me.lb_zuxiana1.Name = "lb_zuxiana1"
        Me.lb_zuxiana1.Size = New System.Drawing.Size(71, 12)
        Me.lb_zuxiana1.TabIndex = 120
        Me.lb_zuxiana1.Text = "lb_zuxiana1"
        Me.lb_zuxiana1.Visible = False
        '
        'chk_sj
        '
        Me.chk_sj.AutoSize = True
        Me.chk_sj.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_sj.Enabled = False
        Me.chk_sj.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chk_sj.Location = New System.Drawing.Point(81, 89)
        Me.chk_sj.Name = "chk_sj"
        Me.chk_sj.Size = New System.Drawing.Size(15, 14)
        Me.chk_sj.TabIndex = 21
        Me.chk_sj.UseVisualStyleBackColor = True
        '
        'Lb_dw_sg1
        '
        Me.Lb_dw_sg1.AutoSize = True
        Me.Lb_dw_sg1.Location = New System.Drawing.Point(17, 419)
        Me.Lb_dw_sg1.Name = "Lb_dw_sg1"
        Me.Lb_dw_sg1.Size = New System.Drawing.Size(59, 12)
        Me.Lb_dw_sg1.TabIndex = 145
        Me.Lb_dw_sg1.Text = "Lb_dw_sg1"
        Me.Lb_dw_sg1.Visible = False
        '
        'Lb_qsn2
        '
        Me.Lb_qsn2.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
