Partial Class Fm1
    Inherits System.Windows.Forms.Form

    '注意:以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fm1))
        '
        'Lb_per11
        '
        Me.Lb_per11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per11.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per11.Location = New System.Drawing.Point(139, 405)
        Me.Lb_per11.Name = "Lb_per11"
        Me.Lb_per11.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per11.TabIndex = 36
        Me.Lb_per11.Text = "[80%]"
        Me.Lb_per11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per11.Visible = False
        '
        'lb_x2
        '
        Me.lb_x2.AutoSize = True
        Me.lb_x2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lb_x2.ForeColor = System.Drawing.Color.DarkGray
        Me.lb_x2.Location = New System.Drawing.Point(7, 256)
        Me.lb_x2.Name = "lb_x2"
        Me.lb_x2.Size = New System.Drawing.Size(11, 12)
        Me.lb_x2.TabIndex = 31
        Me.lb_x2.Text = "B"
        Me.lb_x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x2.Visible = False
        '
        'Pbxk21
        '
        Me.Pbxk21.BackgroundImage = CType(resources.GetObject("Pbxk21.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk21.Enabled = False
        Me.Pbxk21.Location = New System.Drawing.Point(122, 281)
        Me.Pbxk21.Name = "Pbxk21"
        Me.Pbxk21.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk21.TabIndex = 0
        Me.Pbxk21.TabStop = False
        Me.Pbxk21.Visible = False
        '
        'Pbxk9
        '
        Me.Pbxk9.BackgroundImage = CType(resources.GetObject("Pbxk9.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk9.Enabled = False
        Me.Pbxk9.Location = New System.Drawing.Point(110, 165)
        Me.Pbxk9.Name = "Pbxk9"
        Me.Pbxk9.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk9.TabIndex = 0
        Me.Pbxk9.TabStop = False
        Me.Pbxk9.Visible = False
        '
        'Pbxk35
        '
        Me.Pbxk35.BackgroundImage = CType(resources.GetObject("Pbxk35.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk35.Enabled = False
        Me.Pbxk35.Location = New System.Drawing.Point(90, 423)
        Me.Pbxk35.Name = "Pbxk35"
        Me.Pbxk35.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk35.TabIndex = 34
        Me.Pbxk35.TabStop = False
        Me.Pbxk35.Visible = False
        '
        'Pbxk36
        '
        Me.Pbxk36.BackgroundImage = CType(resources.GetObject("Pbxk36.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk36.Enabled = False
        Me.Pbxk36.Location = New System.Drawing.Point(142, 423)
        Me.Pbxk36.Name = "Pbxk36"
        Me.Pbxk36.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk36.TabIndex = 34
        Me.Pbxk36.TabStop = False
        Me.Pbxk36.Visible = False
        '
        'Pbxk34
        '
        Me.Pbxk34.BackgroundImage = CType(resources.GetObject("Pbxk34.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk34.Enabled = False
        Me.Pbxk34.Location = New System.Drawing.Point(38, 423)
        Me.Pbxk34.Name = "Pbxk34"
        Me.Pbxk34.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk34.TabIndex = 34
        Me.Pbxk34.TabStop = False
        Me.Pbxk34.Visible = False
        '
        'lbs7
        '
        Me.lbs7.AutoSize = True
        Me.lbs7.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs7.Location = New System.Drawing.Point(87, 149)
        Me.lbs7.Name = "lbs7"
        Me.lbs7.Size = New System.Drawing.Size(71, 12)
        Me.lbs7.TabIndex = 23
        Me.lbs7.Text = "7.杀十/个差"
        Me.lbs7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbs9
        '
        Me.lbs9.AutoSize = True
        Me.lbs9.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs9.Location = New System.Drawing.Point(87, 195)
        Me.lbs9.Name = "lbs9"
        Me.lbs9.Size = New System.Drawing.Size(65, 12)
        Me.lbs9.TabIndex = 29
        Me.lbs9.Text = "9.位杀组选"
        '
        'Pbxk20
        '
        Me.Pbxk20.BackgroundImage = CType(resources.GetObject("Pbxk20.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk20.Enabled = False
        Me.Pbxk20.Location = New System.Drawing.Point(96, 281)
        Me.Pbxk20.Name = "Pbxk20"
        Me.Pbxk20.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk20.TabIndex = 39
        Me.Pbxk20.TabStop = False
        Me.Pbxk20.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(6, 405)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 12)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "11.【参考项】定位杀号"
        '
        'Lb_per8
        '
        Me.Lb_per8.AutoSize = True
        Me.Lb_per8.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per8.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per8.Location = New System.Drawing.Point(40, 208)
        Me.Lb_per8.Name = "Lb_per8"
        Me.Lb_per8.Size = New System.Drawing.Size(23, 12)
        Me.Lb_per8.TabIndex = 31
        Me.Lb_per8.Text = "83%"
        Me.Lb_per8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per8.Visible = False
        '
        'lb_x6
        '
        Me.lb_x6.AutoSize = True
        Me.lb_x6.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lb_x6.ForeColor = System.Drawing.Color.DarkGray
        Me.lb_x6.Location = New System.Drawing.Point(149, 288)
        Me.lb_x6.Name = "lb_x6"
        Me.lb_x6.Size = New System.Drawing.Size(29, 12)
        Me.lb_x6.TabIndex = 31
        Me.lb_x6.Text = "百个"
        Me.lb_x6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x6.Visible = False
        '
        'lb_x5
        '
        Me.lb_x5.AutoSize = True
        Me.lb_x5.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lb_x5.ForeColor = System.Drawing.Color.DarkGray
        Me.lb_x5.Location = New System.Drawing.Point(149, 258)
        Me.lb_x5.Name = "lb_x5"
        Me.lb_x5.Size = New System.Drawing.Size(29, 12)
        Me.lb_x5.TabIndex = 31
        Me.lb_x5.Text = "十个"
        Me.lb_x5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x5.Visible = False
        '
        'Lb_per9
        '
        Me.Lb_per9.AutoSize = True
        Me.Lb_per9.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per9.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per9.Location = New System.Drawing.Point(112, 208)
        Me.Lb_per9.Name = "Lb_per9"
        Me.Lb_per9.Size = New System.Drawing.Size(23, 12)
        Me.Lb_per9.TabIndex = 31
        Me.Lb_per9.Text = "94%"
        Me.Lb_per9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per9.Visible = False
        '
        'lb_x14
        '
        Me.lb_x14.AutoSize = True
        Me.lb_x14.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x14.ForeColor = System.Drawing.Color.LightGray
        Me.lb_x14.Location = New System.Drawing.Point(117, 327)
        Me.lb_x14.Name = "lb_x14"
        Me.lb_x14.Size = New System.Drawing.Size(11, 72)
        Me.lb_x14.TabIndex = 0
        Me.lb_x14.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        Me.lb_x14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x14.Visible = False
        '
        'Lb_x13
        '
        Me.Lb_x13.AutoSize = True
        Me.Lb_x13.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_x13.ForeColor = System.Drawing.Color.LightGray
        Me.Lb_x13.Location = New System.Drawing.Point(57, 328)
        Me.Lb_x13.Name = "Lb_x13"
        Me.Lb_x13.Size = New System.Drawing.Size(11, 72)
        Me.Lb_x13.TabIndex = 0
        Me.Lb_x13.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|"
        Me.Lb_x13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_x13.Visible = False
        '
        'Tbx_zixian
        '
        Me.Tbx_zixian.AcceptsReturn = True
        Me.Tbx_zixian.AcceptsTab = True
        Me.Tbx_zixian.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Tbx_zixian.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tbx_zixian.Location = New System.Drawing.Point(751, 79)
        Me.Tbx_zixian.Multiline = True
        Me.Tbx_zixian.Name = "Tbx_zixian"
        Me.Tbx_zixian.ReadOnly = True
        Me.Tbx_zixian.Size = New System.Drawing.Size(70, 374)
        Me.Tbx_zixian.TabIndex = 115
        Me.Tbx_zixian.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_svzixian
        '
        Me.btn_svzixian.Enabled = False
        Me.btn_svzixian.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_svzixian.Location = New System.Drawing.Point(764, 490)
        Me.btn_svzixian.Name = "btn_svzixian"
        Me.btn_svzixian.Size = New System.Drawing.Size(45, 21)
        Me.btn_svzixian.TabIndex = 27
        Me.btn_svzixian.Text = "保存"
        Me.btn_svzixian.UseVisualStyleBackColor = True
        '
        'Btn_default
        '
        Me.Btn_default.ForeColor = System.Drawing.Color.Blue
        Me.Btn_default.Location = New System.Drawing.Point(272, 134)
        Me.Btn_default.Name = "Btn_default"
        Me.Btn_default.Size = New System.Drawing.Size(55, 20)
        Me.Btn_default.TabIndex = 26
        Me.Btn_default.Text = "默认"
        Me.Btn_default.UseVisualStyleBackColor = True
        '
        'btn_getnum
        '
        Me.btn_getnum.Enabled = False
        Me.btn_getnum.ForeColor = System.Drawing.Color.Red
        Me.btn_getnum.Location = New System.Drawing.Point(764, 466)
        Me.btn_getnum.Name = "btn_getnum"
        Me.btn_getnum.Size = New System.Drawing.Size(45, 21)
        Me.btn_getnum.TabIndex = 27
        Me.btn_getnum.Text = "投注"
        Me.btn_getnum.UseVisualStyleBackColor = True
        '
        'Btn_clnallchk
        '
        Me.Btn_clnallchk.Enabled = False
        Me.Btn_clnallchk.Location = New System.Drawing.Point(272, 157)
        Me.Btn_clnallchk.Name = "Btn_clnallchk"
        Me.Btn_clnallchk.Size = New System.Drawing.Size(55, 20)
        Me.Btn_clnallchk.TabIndex = 26
        Me.Btn_clnallchk.Text = "全清"
        Me.Btn_clnallchk.UseVisualStyleBackColor = True
        '
        'Gbox4
        '
        Me.Gbox4.BackgroundImage = CType(resources.GetObject("Gbox4.BackgroundImage"), System.Drawing.Image)
        Me.Gbox4.Controls.Add(Me.Chk_d0)
        Me.Gbox4.Controls.Add(Me.q6)
        Me.Gbox4.Controls.Add(Me.qc)
        Me.Gbox4.Controls.Add(Me.Chk_d9)
        Me.Gbox4.Controls.Add(Me.qs)
        Me.Gbox4.Controls.Add(Me.q0)
        Me.Gbox4.Controls.Add(Me.Chk_c0)
        Me.Gbox4.Controls.Add(Me.k0)
        Me.Gbox4.Controls.Add(Me.Chk_d8)
        Me.Gbox4.Controls.Add(Me.q2)
        Me.Gbox4.Controls.Add(Me.q1)
        Me.Gbox4.Controls.Add(Me.bs7)
        Me.Gbox4.Controls.Add(Me.Chk_d4)
        Me.Gbox4.Controls.Add(Me.Chk_c4)
        Me.Gbox4.Controls.Add(Me.k4)
        Me.Gbox4.Controls.Add(Me.sw7)
        Me.Gbox4.Controls.Add(Me.Chk_d3)
        Me.Gbox4.Controls.Add(Me.qd)
        Me.Gbox4.Controls.Add(Me.qx)
        Me.Gbox4.Controls.Add(Me.Label10)
        Me.Gbox4.Controls.Add(Me.qh)
        Me.Gbox4.Controls.Add(Me.bs1)
        Me.Gbox4.Controls.Add(Me.Chk_d7)
        Me.Gbox4.Controls.Add(Me.bs3)
        Me.Gbox4.Controls.Add(Me.qr)
        Me.Gbox4.Controls.Add(Me.bs2)
        Me.Gbox4.Controls.Add(Me.sw0)
        Me.Gbox4.Controls.Add(Me.bs4)
        Me.Gbox4.Controls.Add(Me.Chk_d5)
        Me.Gbox4.Controls.Add(Me.bs0)
        Me.Gbox4.Controls.Add(Me.qz)
        Me.Gbox4.Controls.Add(Me.bs6)
        Me.Gbox4.Controls.Add(Me.qj)
        Me.Gbox4.Controls.Add(Me.bs5)
        Me.Gbox4.Controls.Add(Me.Chk_d2)
        Me.Gbox4.Controls.Add(Me.bs8)
        Me.Gbox4.Controls.Add(Me.Chk_c2)
        Me.Gbox4.Controls.Add(Me.bs9)
        Me.Gbox4.Controls.Add(Me.k2)
        Me.Gbox4.Controls.Add(Me.sw9)
        Me.Gbox4.Controls.Add(Me.Chk_d6)
        Me.Gbox4.Controls.Add(Me.sw8)
        Me.Gbox4.Controls.Add(Me.Panel5)
        Me.Gbox4.Controls.Add(Me.Chk_d1)
        Me.Gbox4.Controls.Add(Me.Label4)
        Me.Gbox4.Controls.Add(Me.Chk_c7)
        Me.Gbox4.Controls.Add(Me.k7)
        Me.Gbox4.Controls.Add(Me.sw5)
        Me.Gbox4.Controls.Add(Me.Panel3)
        Me.Gbox4.Controls.Add(Me.sw6)
        Me.Gbox4.Controls.Add(Me.Panel2)
        Me.Gbox4.Controls.Add(Me.Panel4)
        Me.Gbox4.Controls.Add(Me.Panel1)
        Me.Gbox4.Controls.Add(Me.Chk_c3)
        Me.Gbox4.Controls.Add(Me.k3)
        Me.Gbox4.Controls.Add(Me.Panel8)
        Me.Gbox4.Controls.Add(Me.Panel6)
        Me.Gbox4.Controls.Add(Me.h9)
        Me.Gbox4.Controls.Add(Me.sw4)
        Me.Gbox4.Controls.Add(Me.h8)
        Me.Gbox4.Controls.Add(Me.h7)
        Me.Gbox4.Controls.Add(Me.h5)
        Me.Gbox4.Controls.Add(Me.sw2)
        Me.Gbox4.Controls.Add(Me.h6)
        Me.Gbox4.Controls.Add(Me.sw3)
        Me.Gbox4.Controls.Add(Me.Chk_c1)
        Me.Gbox4.Controls.Add(Me.k1)
        Me.Gbox4.Controls.Add(Me.h4)
        Me.Gbox4.Controls.Add(Me.sw1)
        Me.Gbox4.Controls.Add(Me.h2)
        Me.Gbox4.Controls.Add(Me.g9)
        Me.Gbox4.Controls.Add(Me.Chk_c6)
        Me.Gbox4.Controls.Add(Me.k6)
        Me.Gbox4.Controls.Add(Me.s9)
        Me.Gbox4.Controls.Add(Me.Label2)
        Me.Gbox4.Controls.Add(Me.Label1)
        Me.Gbox4.Controls.Add(Me.Label25)
        Me.Gbox4.Controls.Add(Me.Chk_c9)
        Me.Gbox4.Controls.Add(Me.Label26)
        Me.Gbox4.Controls.Add(Me.Chk_c5)
        Me.Gbox4.Controls.Add(Me.k9)
        Me.Gbox4.Controls.Add(Me.k5)
        Me.Gbox4.Controls.Add(Me.Label23)
        Me.Gbox4.Controls.Add(Me.Label8)
        Me.Gbox4.Controls.Add(Me.h0)
        Me.Gbox4.Controls.Add(Me.Label24)
        Me.Gbox4.Controls.Add(Me.h3)
        Me.Gbox4.Controls.Add(Me.h1)
        Me.Gbox4.Controls.Add(Me.Chk_c8)
        Me.Gbox4.Controls.Add(Me.Label9)
        Me.Gbox4.Controls.Add(Me.k8)
        Me.Gbox4.Controls.Add(Me.bb9)
        Me.Gbox4.Controls.Add(Me.Label12)
        Me.Gbox4.Controls.Add(Me.Label11)
        Me.Gbox4.Controls.Add(Me.g8)
        Me.Gbox4.Controls.Add(Me.s4)
        Me.Gbox4.Controls.Add(Me.bb0)
        Me.Gbox4.Controls.Add(Me.bb4)
        Me.Gbox4.Controls.Add(Me.s8)
        Me.Gbox4.Controls.Add(Me.g4)
        Me.Gbox4.Controls.Add(Me.bb2)
        Me.Gbox4.Controls.Add(Me.g3)
        Me.Gbox4.Controls.Add(Me.bb8)
        Me.Gbox4.Controls.Add(Me.bb5)
        Me.Gbox4.Controls.Add(Me.s0)
        Me.Gbox4.Controls.Add(Me.g1)
        Me.Gbox4.Controls.Add(Me.g7)
        Me.Gbox4.Controls.Add(Me.s5)
        Me.Gbox4.Controls.Add(Me.bb1)
        Me.Gbox4.Controls.Add(Me.s3)
        Me.Gbox4.Controls.Add(Me.s7)
        Me.Gbox4.Controls.Add(Me.g5)
        Me.Gbox4.Controls.Add(Me.g0)
        Me.Gbox4.Controls.Add(Me.s1)
        Me.Gbox4.Controls.Add(Me.bb7)
        Me.Gbox4.Controls.Add(Me.bb6)
        Me.Gbox4.Controls.Add(Me.s2)
        Me.Gbox4.Controls.Add(Me.g2)
        Me.Gbox4.Controls.Add(Me.g6)
        Me.Gbox4.Controls.Add(Me.s6)
        Me.Gbox4.Controls.Add(Me.bb3)
        Me.Gbox4.Enabled = False
        Me.Gbox4.Location = New System.Drawing.Point(307, 262)
        Me.Gbox4.Name = "Gbox4"
        Me.Gbox4.Size = New System.Drawing.Size(432, 257)
        Me.Gbox4.TabIndex = 113
        Me.Gbox4.TabStop = False
        Me.Gbox4.Text = "【过滤:胆码/杀号/条件选择】"
        '
        'Chk_d0
        '
        Me.Chk_d0.AutoSize = True
        Me.Chk_d0.BackgroundImage = CType(resources.GetObject("Chk_d0.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d0.Location = New System.Drawing.Point(9, 37)
        Me.Chk_d0.Name = "Chk_d0"
        Me.Chk_d0.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d0.TabIndex = 23
        Me.Chk_d0.Text = "0"
        Me.Chk_d0.UseVisualStyleBackColor = True
        '
        'q6
        '
        Me.q6.AutoSize = True
        Me.q6.BackgroundImage = CType(resources.GetObject("q6.BackgroundImage"), System.Drawing.Image)
        Me.q6.Location = New System.Drawing.Point(367, 37)
        Me.q6.Name = "q6"
        Me.q6.Size = New System.Drawing.Size(54, 16)
        Me.q6.TabIndex = 23
        Me.q6.Text = "组 六"
        Me.q6.UseVisualStyleBackColor = True
        '
        'qc
        '
        Me.qc.AutoSize = True
        Me.qc.BackgroundImage = CType(resources.GetObject("qc.BackgroundImage"), System.Drawing.Image)
        Me.qc.Location = New System.Drawing.Point(367, 233)
        Me.qc.Name = "qc"
        Me.qc.Size = New System.Drawing.Size(54, 16)
        Me.qc.TabIndex = 23
        Me.qc.Text = "C  型"
        Me.qc.UseVisualStyleBackColor = True
        '
        'Chk_d9
        '
        Me.Chk_d9.AutoSize = True
        Me.Chk_d9.BackgroundImage = CType(resources.GetObject("Chk_d9.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d9.Location = New System.Drawing.Point(9, 235)
        Me.Chk_d9.Name = "Chk_d9"
        Me.Chk_d9.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d9.TabIndex = 23
        Me.Chk_d9.Text = "9"
        Me.Chk_d9.UseVisualStyleBackColor = True
        '
        'qs
        '
        Me.qs.AutoSize = True
        Me.qs.BackgroundImage = CType(resources.GetObject("qs.BackgroundImage"), System.Drawing.Image)
        Me.qs.Location = New System.Drawing.Point(367, 55)
        Me.qs.Name = "qs"
        Me.qs.Size = New System.Drawing.Size(54, 16)
        Me.qs.TabIndex = 23
        Me.qs.Text = "组 三"
        Me.qs.UseVisualStyleBackColor = True
        '
        'q0
        '
        Me.q0.AutoSize = True
        Me.q0.BackgroundImage = CType(resources.GetObject("q0.BackgroundImage"), System.Drawing.Image)
        Me.q0.Location = New System.Drawing.Point(367, 179)
        Me.q0.Name = "q0"
        Me.q0.Size = New System.Drawing.Size(54, 16)
        Me.q0.TabIndex = 23
        Me.q0.Text = "全0型"
        Me.q0.UseVisualStyleBackColor = True
        '
        'Chk_c0
        '
        Me.Chk_c0.AutoSize = True
        Me.Chk_c0.BackgroundImage = CType(resources.GetObject("Chk_c0.BackgroundImage"), System.Drawing.Image)
        Me.Chk_c0.Location = New System.Drawing.Point(238, 54)
        Me.Chk_c0.Name = "Chk_c0"
        Me.Chk_c0.Size = New System.Drawing.Size(30, 16)
        Me.Chk_c0.TabIndex = 23
        Me.Chk_c0.Text = "0"
        Me.Chk_c0.UseVisualStyleBackColor = True
        '
        'k0
        '
        Me.k0.AutoSize = True
        Me.k0.BackgroundImage = CType(resources.GetObject("k0.BackgroundImage"), System.Drawing.Image)
        Me.k0.Location = New System.Drawing.Point(197, 37)
        Me.k0.Name = "k0"
        Me.k0.Size = New System.Drawing.Size(30, 16)
        Me.k0.TabIndex = 23
        Me.k0.Text = "0"
        Me.k0.UseVisualStyleBackColor = True
        '
        'Chk_d8
        '
        Me.Chk_d8.AutoSize = True
        Me.Chk_d8.BackgroundImage = CType(resources.GetObject("Chk_d8.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d8.Location = New System.Drawing.Point(9, 213)
        Me.Chk_d8.Name = "Chk_d8"
        Me.Chk_d8.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d8.TabIndex = 23
        Me.Chk_d8.Text = "8"
        Me.Chk_d8.UseVisualStyleBackColor = True
        '
        'q2
        '
        Me.q2.AutoSize = True
        Me.q2.BackgroundImage = CType(resources.GetObject("q2.BackgroundImage"), System.Drawing.Image)
        Me.q2.Location = New System.Drawing.Point(367, 215)
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(54, 16)
        Me.q2.TabIndex = 23
        Me.q2.Text = "全2型"
        Me.q2.UseVisualStyleBackColor = True
        '
        'q1
        '
        Me.q1.AutoSize = True
        Me.q1.BackgroundImage = CType(resources.GetObject("q1.BackgroundImage"), System.Drawing.Image)
        Me.q1.Location = New System.Drawing.Point(367, 197)
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(54, 16)
        Me.q1.TabIndex = 23
        Me.q1.Text = "全1型"
        Me.q1.UseVisualStyleBackColor = True
        '
        'bs7
        '
        Me.bs7.AutoSize = True
        Me.bs7.BackgroundImage = CType(resources.GetObject("bs7.BackgroundImage"), System.Drawing.Image)
        Me.bs7.Location = New System.Drawing.Point(279, 194)
        Me.bs7.Name = "bs7"
        Me.bs7.Size = New System.Drawing.Size(30, 16)
        Me.bs7.TabIndex = 23
        Me.bs7.Text = "7"
        Me.bs7.UseVisualStyleBackColor = True
        '
        'Chk_d4
        '
        Me.Chk_d4.AutoSize = True
        Me.Chk_d4.BackgroundImage = CType(resources.GetObject("Chk_d4.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d4.Location = New System.Drawing.Point(9, 125)
        Me.Chk_d4.Name = "Chk_d4"
        Me.Chk_d4.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d4.TabIndex = 23
        Me.Chk_d4.Text = "4"
        Me.Chk_d4.UseVisualStyleBackColor = True
        '
        'Chk_c4
        '
        Me.Chk_c4.AutoSize = True
        Me.Chk_c4.BackgroundImage = CType(resources.GetObject("Chk_c4.BackgroundImage"), System.Drawing.Image)
        Me.Chk_c4.Location = New System.Drawing.Point(238, 134)
        Me.Chk_c4.Name = "Chk_c4"
        Me.Chk_c4.Size = New System.Drawing.Size(30, 16)
        Me.Chk_c4.TabIndex = 23
        Me.Chk_c4.Text = "4"
        Me.Chk_c4.UseVisualStyleBackColor = True
        '
        'k4
        '
        Me.k4.AutoSize = True
        Me.k4.BackgroundImage = CType(resources.GetObject("k4.BackgroundImage"), System.Drawing.Image)
        Me.k4.Location = New System.Drawing.Point(197, 125)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(30, 16)
        Me.k4.TabIndex = 23
        Me.k4.Text = "4"
        Me.k4.UseVisualStyleBackColor = True
        '
        'sw7
        '
        Me.sw7.AutoSize = True
        Me.sw7.BackgroundImage = CType(resources.GetObject("sw7.BackgroundImage"), System.Drawing.Image)
        Me.sw7.Location = New System.Drawing.Point(323, 194)
        Me.sw7.Name = "sw7"
        Me.sw7.Size = New System.Drawing.Size(30, 16)
        Me.sw7.TabIndex = 23
        Me.sw7.Text = "7"
        Me.sw7.UseVisualStyleBackColor = True
        '
        'Chk_d3
        '
        Me.Chk_d3.AutoSize = True
        Me.Chk_d3.BackgroundImage = CType(resources.GetObject("Chk_d3.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d3.Location = New System.Drawing.Point(9, 103)
        Me.Chk_d3.Name = "Chk_d3"
        Me.Chk_d3.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d3.TabIndex = 23
        Me.Chk_d3.Text = "3"
        Me.Chk_d3.UseVisualStyleBackColor = True
        '
        'qd
        '
        Me.qd.AutoSize = True
        Me.qd.BackgroundImage = CType(resources.GetObject("qd.BackgroundImage"), System.Drawing.Image)
        Me.qd.Location = New System.Drawing.Point(367, 143)
        Me.qd.Name = "qd"
        Me.qd.Size = New System.Drawing.Size(54, 16)
        Me.qd.TabIndex = 23
        Me.qd.Text = "全 大"
        Me.qd.UseVisualStyleBackColor = True
        '
        'qx
        '
        Me.qx.AutoSize = True
        Me.qx.BackgroundImage = CType(resources.GetObject("qx.BackgroundImage"), System.Drawing.Image)
        Me.qx.Location = New System.Drawing.Point(367, 161)
        Me.qx.Name = "qx"
        Me.qx.Size = New System.Drawing.Size(54, 16)
        Me.qx.TabIndex = 23
        Me.qx.Text = "全 小"
        Me.qx.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(274, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "百/十"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qh
        '
        Me.qh.AutoSize = True
        Me.qh.BackgroundImage = CType(resources.GetObject("qh.BackgroundImage"), System.Drawing.Image)
        Me.qh.Location = New System.Drawing.Point(367, 125)
        Me.qh.Name = "qh"
        Me.qh.Size = New System.Drawing.Size(54, 16)
        Me.qh.TabIndex = 23
        Me.qh.Text = "全 合"
        Me.qh.UseVisualStyleBackColor = True
        '
        'bs1
        '
        Me.bs1.AutoSize = True
        Me.bs1.BackgroundImage = CType(resources.GetObject("bs1.BackgroundImage"), System.Drawing.Image)
        Me.bs1.Location = New System.Drawing.Point(279, 73)
        Me.bs1.Name = "bs1"
        Me.bs1.Size = New System.Drawing.Size(30, 16)
        Me.bs1.TabIndex = 23
        Me.bs1.Text = "1"
        Me.bs1.UseVisualStyleBackColor = True
        '
        'Chk_d7
        '
        Me.Chk_d7.AutoSize = True
        Me.Chk_d7.BackgroundImage = CType(resources.GetObject("Chk_d7.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d7.Location = New System.Drawing.Point(9, 191)
        Me.Chk_d7.Name = "Chk_d7"
        Me.Chk_d7.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d7.TabIndex = 23
        Me.Chk_d7.Text = "7"
        Me.Chk_d7.UseVisualStyleBackColor = True
        '
        'bs3
        '
        Me.bs3.AutoSize = True
        Me.bs3.BackgroundImage = CType(resources.GetObject("bs3.BackgroundImage"), System.Drawing.Image)
        Me.bs3.Location = New System.Drawing.Point(279, 113)
        Me.bs3.Name = "bs3"
        Me.bs3.Size = New System.Drawing.Size(30, 16)
        Me.bs3.TabIndex = 23
        Me.bs3.Text = "3"
        Me.bs3.UseVisualStyleBackColor = True
        '
        'qr
        '
        Me.qr.AutoSize = True
        Me.qr.BackgroundImage = CType(resources.GetObject("qr.BackgroundImage"), System.Drawing.Image)
        Me.qr.Location = New System.Drawing.Point(367, 90)
        Me.qr.Name = "qr"
        Me.qr.Size = New System.Drawing.Size(54, 16)
        Me.qr.TabIndex = 23
        Me.qr.Text = "全 偶"
        Me.qr.UseVisualStyleBackColor = True
        '
        'bs2
        '
        Me.bs2.AutoSize = True
        Me.bs2.BackgroundImage = CType(resources.GetObject("bs2.BackgroundImage"), System.Drawing.Image)
        Me.bs2.Location = New System.Drawing.Point(279, 93)
        Me.bs2.Name = "bs2"
        Me.bs2.Size = New System.Drawing.Size(30, 16)
        Me.bs2.TabIndex = 23
        Me.bs2.Text = "2"
        Me.bs2.UseVisualStyleBackColor = True
        '
        'sw0
        '
        Me.sw0.AutoSize = True
        Me.sw0.BackgroundImage = CType(resources.GetObject("sw0.BackgroundImage"), System.Drawing.Image)
        Me.sw0.Location = New System.Drawing.Point(323, 53)
        Me.sw0.Name = "sw0"
        Me.sw0.Size = New System.Drawing.Size(30, 16)
        Me.sw0.TabIndex = 23
        Me.sw0.Text = "0"
        Me.sw0.UseVisualStyleBackColor = True
        '
        'bs4
        '
        Me.bs4.AutoSize = True
        Me.bs4.BackgroundImage = CType(resources.GetObject("bs4.BackgroundImage"), System.Drawing.Image)
        Me.bs4.Location = New System.Drawing.Point(279, 133)
        Me.bs4.Name = "bs4"
        Me.bs4.Size = New System.Drawing.Size(30, 16)
        Me.bs4.TabIndex = 23
        Me.bs4.Text = "4"
        Me.bs4.UseVisualStyleBackColor = True
        '
        'Chk_d5
        '
        Me.Chk_d5.AutoSize = True
        Me.Chk_d5.BackgroundImage = CType(resources.GetObject("Chk_d5.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d5.Location = New System.Drawing.Point(9, 147)
        Me.Chk_d5.Name = "Chk_d5"
        Me.Chk_d5.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d5.TabIndex = 23
        Me.Chk_d5.Text = "5"
        Me.Chk_d5.UseVisualStyleBackColor = True
        '
        'bs0
        '
        Me.bs0.AutoSize = True
        Me.bs0.BackgroundImage = CType(resources.GetObject("bs0.BackgroundImage"), System.Drawing.Image)
        Me.bs0.Location = New System.Drawing.Point(279, 53)
        Me.bs0.Name = "bs0"
        Me.bs0.Size = New System.Drawing.Size(30, 16)
        Me.bs0.TabIndex = 23
        Me.bs0.Text = "0"
        Me.bs0.UseVisualStyleBackColor = True
        '
        'qz
        '
        Me.qz.AutoSize = True
        Me.qz.BackgroundImage = CType(resources.GetObject("qz.BackgroundImage"), System.Drawing.Image)
        Me.qz.Location = New System.Drawing.Point(367, 107)
        Me.qz.Name = "qz"
        Me.qz.Size = New System.Drawing.Size(54, 16)
        Me.qz.TabIndex = 23
        Me.qz.Text = "全 质"
        Me.qz.UseVisualStyleBackColor = True
        '
        'bs6
        '
        Me.bs6.AutoSize = True
        Me.bs6.BackgroundImage = CType(resources.GetObject("bs6.BackgroundImage"), System.Drawing.Image)
        Me.bs6.Location = New System.Drawing.Point(279, 173)
        Me.bs6.Name = "bs6"
        Me.bs6.Size = New System.Drawing.Size(30, 16)
        Me.bs6.TabIndex = 23
        Me.bs6.Text = "6"
        Me.bs6.UseVisualStyleBackColor = True
        '
        'qj
        '
        Me.qj.AutoSize = True
        Me.qj.BackgroundImage = CType(resources.GetObject("qj.BackgroundImage"), System.Drawing.Image)
        Me.qj.Location = New System.Drawing.Point(367, 72)
        Me.qj.Name = "qj"
        Me.qj.Size = New System.Drawing.Size(54, 16)
        Me.qj.TabIndex = 23
        Me.qj.Text = "全 奇"
        Me.qj.UseVisualStyleBackColor = True
        '
        'bs5
        '
        Me.bs5.AutoSize = True
        Me.bs5.BackgroundImage = CType(resources.GetObject("bs5.BackgroundImage"), System.Drawing.Image)
        Me.bs5.Location = New System.Drawing.Point(279, 153)
        Me.bs5.Name = "bs5"
        Me.bs5.Size = New System.Drawing.Size(30, 16)
        Me.bs5.TabIndex = 23
        Me.bs5.Text = "5"
        Me.bs5.UseVisualStyleBackColor = True
        '
        'Chk_d2
        '
        Me.Chk_d2.AutoSize = True
        Me.Chk_d2.BackgroundImage = CType(resources.GetObject("Chk_d2.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d2.Location = New System.Drawing.Point(9, 81)
        Me.Chk_d2.Name = "Chk_d2"
        Me.Chk_d2.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d2.TabIndex = 23
        Me.Chk_d2.Text = "2"
        Me.Chk_d2.UseVisualStyleBackColor = True
        '
        'bs8
        '
        Me.bs8.AutoSize = True
        Me.bs8.BackgroundImage = CType(resources.GetObject("bs8.BackgroundImage"), System.Drawing.Image)
        Me.bs8.Location = New System.Drawing.Point(279, 214)
        Me.bs8.Name = "bs8"
        Me.bs8.Size = New System.Drawing.Size(30, 16)
        Me.bs8.TabIndex = 23
        Me.bs8.Text = "8"
        Me.bs8.UseVisualStyleBackColor = True
        '
        'Chk_c2
        '
        Me.Chk_c2.AutoSize = True
        Me.Chk_c2.BackgroundImage = CType(resources.GetObject("Chk_c2.BackgroundImage"), System.Drawing.Image)
        Me.Chk_c2.Location = New System.Drawing.Point(238, 94)
        Me.Chk_c2.Name = "Chk_c2"
        Me.Chk_c2.Size = New System.Drawing.Size(30, 16)
        Me.Chk_c2.TabIndex = 23
        Me.Chk_c2.Text = "2"
        Me.Chk_c2.UseVisualStyleBackColor = True
        '
        'bs9
        '
        Me.bs9.AutoSize = True
        Me.bs9.BackgroundImage = CType(resources.GetObject("bs9.BackgroundImage"), System.Drawing.Image)
        Me.bs9.Location = New System.Drawing.Point(279, 235)
        Me.bs9.Name = "bs9"
        Me.bs9.Size = New System.Drawing.Size(30, 16)
        Me.bs9.TabIndex = 23
        Me.bs9.Text = "9"
        Me.bs9.UseVisualStyleBackColor = True
        '
        'k2
        '
        Me.k2.AutoSize = True
        Me.k2.BackgroundImage = CType(resources.GetObject("k2.BackgroundImage"), System.Drawing.Image)
        Me.k2.Location = New System.Drawing.Point(197, 81)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(30, 16)
        Me.k2.TabIndex = 23
        Me.k2.Text = "2"
        Me.k2.UseVisualStyleBackColor = True
        '
        'sw9
        '
        Me.sw9.AutoSize = True
        Me.sw9.BackgroundImage = CType(resources.GetObject("sw9.BackgroundImage"), System.Drawing.Image)
        Me.sw9.Location = New System.Drawing.Point(323, 235)
        Me.sw9.Name = "sw9"
        Me.sw9.Size = New System.Drawing.Size(30, 16)
        Me.sw9.TabIndex = 23
        Me.sw9.Text = "9"
        Me.sw9.UseVisualStyleBackColor = True
        '
        'Chk_d6
        '
        Me.Chk_d6.AutoSize = True
        Me.Chk_d6.BackgroundImage = CType(resources.GetObject("Chk_d6.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d6.Location = New System.Drawing.Point(9, 169)
        Me.Chk_d6.Name = "Chk_d6"
        Me.Chk_d6.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d6.TabIndex = 23
        Me.Chk_d6.Text = "6"
        Me.Chk_d6.UseVisualStyleBackColor = True
        '
        'sw8
        '
        Me.sw8.AutoSize = True
        Me.sw8.BackgroundImage = CType(resources.GetObject("sw8.BackgroundImage"), System.Drawing.Image)
        Me.sw8.Location = New System.Drawing.Point(323, 214)
        Me.sw8.Name = "sw8"
        Me.sw8.Size = New System.Drawing.Size(30, 16)
        Me.sw8.TabIndex = 23
        Me.sw8.Text = "8"
        Me.sw8.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkGray
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Location = New System.Drawing.Point(230, 18)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 232)
        Me.Panel5.TabIndex = 28
        '
        'Chk_d1
        '
        Me.Chk_d1.AutoSize = True
        Me.Chk_d1.BackgroundImage = CType(resources.GetObject("Chk_d1.BackgroundImage"), System.Drawing.Image)
        Me.Chk_d1.Location = New System.Drawing.Point(9, 59)
        Me.Chk_d1.Name = "Chk_d1"
        Me.Chk_d1.Size = New System.Drawing.Size(30, 16)
        Me.Chk_d1.TabIndex = 23
        Me.Chk_d1.Text = "1"
        Me.Chk_d1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(7, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "胆码"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk_c7
        '
        Me.Chk_c7.AutoSize = True
        Me.Chk_c7.BackgroundImage = CType(resources.GetObject("Chk_c7.BackgroundImage"), System.Drawing.Image)
        Me.Chk_c7.Location = New System.Drawing.Point(238, 194)
        Me.Chk_c7.Name = "Chk_c7"
        Me.Chk_c7.Size = New System.Drawing.Size(30, 16)
        Me.Chk_c7.TabIndex = 23
        Me.Chk_c7.Text = "7"
        Me.Chk_c7.UseVisualStyleBackColor = True
        '
        'k7
        '
        Me.k7.AutoSize = True
        Me.k7.BackgroundImage = CType(resources.GetObject("k7.BackgroundImage"), System.Drawing.Image)
        Me.k7.Location = New System.Drawing.Point(197, 191)
        Me.k7.Name = "k7"
        Me.k7.Size = New System.Drawing.Size(30, 16)
        Me.k7.TabIndex = 23
        Me.k7.Text = "7"
        Me.k7.UseVisualStyleBackColor = True
        '
        'sw5
        '
        Me.sw5.AutoSize = True
        Me.sw5.BackgroundImage = CType(resources.GetObject("sw5.BackgroundImage"), System.Drawing.Image)
        Me.sw5.Location = New System.Drawing.Point(323, 153)
        Me.sw5.Name = "sw5"
        Me.sw5.Size = New System.Drawing.Size(30, 16)
        Me.sw5.TabIndex = 23
        Me.sw5.Text = "5"
        Me.sw5.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Location = New System.Drawing.Point(40, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 232)
        Me.Panel3.TabIndex = 28
        '
        'sw6
        '
        Me.sw6.AutoSize = True
        Me.sw6.BackgroundImage = CType(resources.GetObject("sw6.BackgroundImage"), System.Drawing.Image)
        Me.sw6.Location = New System.Drawing.Point(323, 173)
        Me.sw6.Name = "sw6"
        Me.sw6.Size = New System.Drawing.Size(30, 16)
        Me.sw6.TabIndex = 23
        Me.sw6.Text = "6"
        Me.sw6.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Location = New System.Drawing.Point(313, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 218)
        Me.Panel2.TabIndex = 28
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Location = New System.Drawing.Point(356, 18)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 232)
        Me.Panel4.TabIndex = 28
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Location = New System.Drawing.Point(143, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 232)
        Me.Panel1.TabIndex = 28
        '
        'Chk_c3
        '
        Me.Chk_c3.AutoSize = True
        Me.Chk_c3.BackgroundImage = CType(resources.GetObject("Chk_c3.BackgroundImage"), System.Drawing.Image)
        Me.Chk_c3.Location = New System.Drawing.Point(238, 114)
        Me.Chk_c3.Name = "Chk_c3"
        Me.Chk_c3.Size = New System.Drawing.Size(30, 16)
        Me.Chk_c3.TabIndex = 23
        Me.Chk_c3.Text = "3"
        Me.Chk_c3.UseVisualStyleBackColor = True
        '
        'k3
        '
        Me.k3.AutoSize = True
        Me.k3.BackgroundImage = CType(resources.GetObject("k3.BackgroundImage"), System.Drawing.Image)
        Me.k3.Location = New System.Drawing.Point(197, 103)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(30, 16)
        Me.k3.TabIndex = 23
        Me.k3.Text = "3"
        Me.k3.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.DarkGray
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Location = New System.Drawing.Point(269, 18)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 232)
        Me.Panel8.TabIndex = 28
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.DarkGray
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Location = New System.Drawing.Point(187, 18)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 232)
        Me.Panel6.TabIndex = 28
        '
        'h9
        '
        Me.h9.AutoSize = True
        Me.h9.BackgroundImage = CType(resources.GetObject("h9.BackgroundImage"), System.Drawing.Image)
        Me.h9.Location = New System.Drawing.Point(155, 235)
        Me.h9.Name = "h9"
        Me.h9.Size = New System.Drawing.Size(30, 16)
        Me.h9.TabIndex = 23
        Me.h9.Text = "9"
        Me.h9.UseVisualStyleBackColor = True
        '
        'sw4
        '
        Me.sw4.AutoSize = True
        Me.sw4.BackgroundImage = CType(resources.GetObject("sw4.BackgroundImage"), System.Drawing.Image)
        Me.sw4.Location = New System.Drawing.Point(323, 133)
        Me.sw4.Name = "sw4"
        Me.sw4.Size = New System.Drawing.Size(30, 16)
        Me.sw4.TabIndex = 23
        Me.sw4.Text = "4"
        Me.sw4.UseVisualStyleBackColor = True
        '
        'h8
        '
        Me.h8.AutoSize = True
        Me.h8.BackgroundImage = CType(resources.GetObject("h8.BackgroundImage"), System.Drawing.Image)
        Me.h8.Location = New System.Drawing.Point(155, 213)
        Me.h8.Name = "h8"
        Me.h8.Size = New System.Drawing.Size(30, 16)
        Me.h8.TabIndex = 23
        Me.h8.Text = "8"
        Me.h8.UseVisualStyleBackColor = True
        '
        'h7
        '
        Me.h7.AutoSize = True
        Me.h7.BackgroundImage = CType(resources.GetObject("h7.BackgroundImage"), System.Drawing.Image)
        Me.h7.Location = New System.Drawing.Point(155, 191)
        Me.h7.Name = "h7"
        Me.h7.Size = New System.Drawing.Size(30, 16)
        Me.h7.TabIndex = 23
        Me.h7.Text = "7"
        Me.h7.UseVisualStyleBackColor = True
        '
        'h5
        '
        Me.h5.AutoSize = True
        Me.h5.BackgroundImage = CType(resources.GetObject("h5.BackgroundImage"), System.Drawing.Image)
        Me.h5.Location = New System.Drawing.Point(155, 147)
        Me.h5.Name = "h5"
        Me.h5.Size = New System.Drawing.Size(30, 16)
        Me.h5.TabIndex = 23
        Me.h5.Text = "5"
        Me.h5.UseVisualStyleBackColor = True
        '
        'sw2
        '
        Me.sw2.AutoSize = True
        Me.sw2.BackgroundImage = CType(resources.GetObject("sw2.BackgroundImage"), System.Drawing.Image)
        Me.sw2.Location = New System.Drawing.Point(323, 93)
        Me.sw2.Name = "sw2"
        Me.sw2.Size = New System.Drawing.Size(30, 16)
        Me.sw2.TabIndex = 23
        Me.sw2.Text = "2"
        Me.sw2.UseVisualStyleBackColor = True
        '
        'h6
        '
        Me.h6.AutoSize = True
        Me.h6.BackgroundImage = CType(resources.GetObject("h6.BackgroundImage"), System.Drawing.Image)
        Me.h6.Location = New System.Drawing.Point(155, 169)
        Me.h6.Name = "h6"
        Me.h6.Size = New System.Drawing.Size(30, 16)
        Me.h6.TabIndex = 23
        Me.h6.Text = "6"
        Me.h6.UseVisualStyleBackColor = True
        '
        'sw3
        '
        Me.sw3.AutoSize = True
        Me.sw3.BackgroundImage = CType(resources.GetObject("sw3.BackgroundImage"), System.Drawing.Image)
        Me.sw3.Location = New System.Drawing.Point(323, 113)
        Me.sw3.Name = "sw3"
        Me.sw3.Size = New System.Drawing.Size(30, 16)
        Me.sw3.TabIndex = 23
        Me.sw3.Text = "3"
        Me.sw3.UseVisualStyleBackColor = True
        '
        'Chk_c1
        '
        Me.Chk_c1.AutoSize = True
        Me.Chk_c1.BackgroundImage = CType(resources.GetObject("Chk_c1.BackgroundImage"), System.Drawing.Image)
        Me.Chk_c1.Location = New System.Drawing.Point(238, 74)
        Me.Chk_c1.Name = "Chk_c1"
        Me.Chk_c1.Size = New System.Drawing.Size(30, 16)
        Me.Chk_c1.TabIndex = 23
        Me.Chk_c1.Text = "1"
        Me.Chk_c1.UseVisualStyleBackColor = True
        '
        'k1
        '
        Me.k1.AutoSize = True
        Me.k1.BackgroundImage = CType(resources.GetObject("k1.BackgroundImage"), System.Drawing.Image)
        Me.k1.Location = New System.Drawing.Point(197, 59)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(30, 16)
        Me.k1.TabIndex = 23
        Me.k1.Text = "1"
        Me.k1.UseVisualStyleBackColor = True
        '
        'h4
        '
        Me.h4.AutoSize = True
        Me.h4.BackgroundImage = CType(resources.GetObject("h4.BackgroundImage"), System.Drawing.Image)
        Me.h4.Location = New System.Drawing.Point(155, 125)
        Me.h4.Name = "h4"
        Me.h4.Size = New System.Drawing.Size(30, 16)
        Me.h4.TabIndex = 23
        Me.h4.Text = "4"
        Me.h4.UseVisualStyleBackColor = True
        '
        'sw1
        '
        Me.sw1.AutoSize = True
        Me.sw1.BackgroundImage = CType(resources.GetObject("sw1.BackgroundImage"), System.Drawing.Image)
        Me.sw1.Location = New System.Drawing.Point(323, 73)
        Me.sw1.Name = "sw1"
        Me.sw1.Size = New System.Drawing.Size(30, 16)
        Me.sw1.TabIndex = 23
        Me.sw1.Text = "1"
        Me.sw1.UseVisualStyleBackColor = True
        '
        'h2
        '
        Me.h2.AutoSize = True
        Me.h2.BackgroundImage = CType(resources.GetObject("h2.BackgroundImage"), System.Drawing.Image)
        Me.h2.Location = New System.Drawing.Point(155, 81)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(30, 16)
        Me.h2.TabIndex = 23
        Me.h2.Text = "2"
        Me.h2.UseVisualStyleBackColor = True
        '
        'g9
        '
        Me.g9.AutoSize = True
        Me.g9.BackgroundImage = CType(resources.GetObject("g9.BackgroundImage"), System.Drawing.Image)
        Me.g9.Location = New System.Drawing.Point(112, 235)
        Me.g9.Name = "g9"
        Me.g9.Size = New System.Drawing.Size(30, 16)
        Me.g9.TabIndex = 23
        Me.g9.Text = "9"
        Me.g9.UseVisualStyleBackColor = True
        '
        'Chk_c6
        '
        Me.Chk_c6.AutoSize = True
        Me.Chk_c6.BackgroundImage = CType(resources.GetObject("Chk_c6.BackgroundImage"), System.Drawing.Image)
        Me.Chk_c6.Location = New System.Drawing.Point(238, 174)
        Me.Chk_c6.Name = "Chk_c6"
        Me.Chk_c6.Size = New System.Drawing.Size(30, 16)
        Me.Chk_c6.TabIndex = 23
        Me.Chk_c6.Text = "6"
        Me.Chk_c6.UseVisualStyleBackColor = True
        '
        'k6
        '
        Me.k6.AutoSize = True
        Me.k6.BackgroundImage = CType(resources.GetObject("k6.BackgroundImage"), System.Drawing.Image)
        Me.k6.Location = New System.Drawing.Point(197, 169)
        Me.k6.Name = "k6"
        Me.k6.Size = New System.Drawing.Size(30, 16)
        Me.k6.TabIndex = 23
        Me.k6.Text = "6"
        Me.k6.UseVisualStyleBackColor = True
        '
        's9
        '
        Me.s9.AutoSize = True
        Me.s9.BackgroundImage = CType(resources.GetObject("s9.BackgroundImage"), System.Drawing.Image)
        Me.s9.Location = New System.Drawing.Point(80, 235)
        Me.s9.Name = "s9"
        Me.s9.Size = New System.Drawing.Size(30, 16)
        Me.s9.TabIndex = 23
        Me.s9.Text = "9"
        Me.s9.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(234, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "十/个"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(238, 19)
        Me.Label1.Name = "Label1"

    End Sub
End Class
