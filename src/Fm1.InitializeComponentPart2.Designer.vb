Partial Public Class Fm1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fm1))
        '
        'Lb_qsn2
        '
        Me.Lb_qsn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_qsn2.Location = New System.Drawing.Point(9, 215)
        Me.Lb_qsn2.Name = "Lb_qsn2"
        Me.Lb_qsn2.Size = New System.Drawing.Size(89, 12)
        Me.Lb_qsn2.TabIndex = 19
        Me.Lb_qsn2.Text = "b.第   ?   期:"
        '
        'Lb_dw_bg1
        '
        Me.Lb_dw_bg1.AutoSize = True
        Me.Lb_dw_bg1.Location = New System.Drawing.Point(17, 419)
        Me.Lb_dw_bg1.Name = "Lb_dw_bg1"
        Me.Lb_dw_bg1.Size = New System.Drawing.Size(59, 12)
        Me.Lb_dw_bg1.TabIndex = 136
        Me.Lb_dw_bg1.Text = "Lb_dw_bg1"
        Me.Lb_dw_bg1.Visible = False
        '
        'pbx3
        '
        Me.pbx3.BackgroundImage = CType(resources.GetObject("pbx3.BackgroundImage"), System.Drawing.Image)
        Me.pbx3.Enabled = False
        Me.pbx3.Location = New System.Drawing.Point(68, 183)
        Me.pbx3.Name = "pbx3"
        Me.pbx3.Size = New System.Drawing.Size(25, 25)
        Me.pbx3.TabIndex = 0
        Me.pbx3.TabStop = False
        Me.pbx3.Visible = False
        '
        'lb_dan3
        '
        Me.lb_dan3.AutoSize = True
        Me.lb_dan3.Location = New System.Drawing.Point(17, 419)
        Me.lb_dan3.Name = "lb_dan3"
        Me.lb_dan3.Size = New System.Drawing.Size(47, 12)
        Me.lb_dan3.TabIndex = 127
        Me.lb_dan3.Text = "lb_dan3"
        Me.lb_dan3.Visible = False
        '
        'pbx1
        '
        Me.pbx1.BackgroundImage = CType(resources.GetObject("pbx1.BackgroundImage"), System.Drawing.Image)
        Me.pbx1.Enabled = False
        Me.pbx1.Location = New System.Drawing.Point(14, 183)
        Me.pbx1.Name = "pbx1"
        Me.pbx1.Size = New System.Drawing.Size(25, 25)
        Me.pbx1.TabIndex = 0
        Me.pbx1.TabStop = False
        Me.pbx1.Visible = False
        '
        'lb_kbai
        '
        Me.lb_kbai.AutoSize = True
        Me.lb_kbai.Location = New System.Drawing.Point(17, 419)
        Me.lb_kbai.Name = "lb_kbai"
        Me.lb_kbai.Size = New System.Drawing.Size(47, 12)
        Me.lb_kbai.TabIndex = 126
        Me.lb_kbai.Text = "lb_kbai"
        Me.lb_kbai.Visible = False
        '
        'pbx2
        '
        Me.pbx2.BackgroundImage = CType(resources.GetObject("pbx2.BackgroundImage"), System.Drawing.Image)
        Me.pbx2.Enabled = False
        Me.pbx2.Location = New System.Drawing.Point(41, 183)
        Me.pbx2.Name = "pbx2"
        Me.pbx2.Size = New System.Drawing.Size(25, 25)
        Me.pbx2.TabIndex = 0
        Me.pbx2.TabStop = False
        Me.pbx2.Visible = False
        '
        'Lb_hewei
        '
        Me.Lb_hewei.AutoSize = True
        Me.Lb_hewei.Location = New System.Drawing.Point(17, 419)
        Me.Lb_hewei.Name = "Lb_hewei"
        Me.Lb_hewei.Size = New System.Drawing.Size(53, 12)
        Me.Lb_hewei.TabIndex = 119
        Me.Lb_hewei.Text = "lb_hewei"
        Me.Lb_hewei.Visible = False
        '
        'pbx10
        '
        Me.pbx10.BackgroundImage = CType(resources.GetObject("pbx10.BackgroundImage"), System.Drawing.Image)
        Me.pbx10.Enabled = False
        Me.pbx10.Location = New System.Drawing.Point(14, 110)
        Me.pbx10.Name = "pbx10"
        Me.pbx10.Size = New System.Drawing.Size(25, 25)
        Me.pbx10.TabIndex = 0
        Me.pbx10.TabStop = False
        Me.pbx10.Visible = False
        '
        'lb_zuxianb2
        '
        Me.lb_zuxianb2.AutoSize = True
        Me.lb_zuxianb2.Location = New System.Drawing.Point(17, 419)
        Me.lb_zuxianb2.Name = "lb_zuxianb2"
        Me.lb_zuxianb2.Size = New System.Drawing.Size(71, 12)
        Me.lb_zuxianb2.TabIndex = 121
        Me.lb_zuxianb2.Text = "lb_zuxianb2"
        Me.lb_zuxianb2.Visible = False
        '
        'pbx4
        '
        Me.pbx4.BackgroundImage = CType(resources.GetObject("pbx4.BackgroundImage"), System.Drawing.Image)
        Me.pbx4.Enabled = False
        Me.pbx4.Location = New System.Drawing.Point(14, 237)
        Me.pbx4.Name = "pbx4"
        Me.pbx4.Size = New System.Drawing.Size(25, 25)
        Me.pbx4.TabIndex = 0
        Me.pbx4.TabStop = False
        Me.pbx4.Visible = False
        '
        'Lb_dw_bs2
        '
        Me.Lb_dw_bs2.AutoSize = True
        Me.Lb_dw_bs2.Location = New System.Drawing.Point(17, 419)
        Me.Lb_dw_bs2.Name = "Lb_dw_bs2"
        Me.Lb_dw_bs2.Size = New System.Drawing.Size(59, 12)
        Me.Lb_dw_bs2.TabIndex = 146
        Me.Lb_dw_bs2.Text = "Lb_dw_bs2"
        Me.Lb_dw_bs2.Visible = False
        '
        'pbx6
        '
        Me.pbx6.BackgroundImage = CType(resources.GetObject("pbx6.BackgroundImage"), System.Drawing.Image)
        Me.pbx6.Enabled = False
        Me.pbx6.Location = New System.Drawing.Point(68, 237)
        Me.pbx6.Name = "pbx6"
        Me.pbx6.Size = New System.Drawing.Size(25, 25)
        Me.pbx6.TabIndex = 0
        Me.pbx6.TabStop = False
        Me.pbx6.Visible = False
        '
        'Lb_kshi
        '
        Me.Lb_kshi.AutoSize = True
        Me.Lb_kshi.Location = New System.Drawing.Point(17, 419)
        Me.Lb_kshi.Name = "Lb_kshi"
        Me.Lb_kshi.Size = New System.Drawing.Size(47, 12)
        Me.Lb_kshi.TabIndex = 126
        Me.Lb_kshi.Text = "lb_kshi"
        Me.Lb_kshi.Visible = False
        '
        'pbx7
        '
        Me.pbx7.BackgroundImage = CType(resources.GetObject("pbx7.BackgroundImage"), System.Drawing.Image)
        Me.pbx7.Enabled = False
        Me.pbx7.Location = New System.Drawing.Point(14, 291)
        Me.pbx7.Name = "pbx7"
        Me.pbx7.Size = New System.Drawing.Size(25, 25)
        Me.pbx7.TabIndex = 0
        Me.pbx7.TabStop = False
        Me.pbx7.Visible = False
        '
        'Lb_3wg1
        '
        Me.Lb_3wg1.AutoSize = True
        Me.Lb_3wg1.Location = New System.Drawing.Point(17, 419)
        Me.Lb_3wg1.Name = "Lb_3wg1"
        Me.Lb_3wg1.Size = New System.Drawing.Size(47, 12)
        Me.Lb_3wg1.TabIndex = 141
        Me.Lb_3wg1.Text = "Lb_3wg1"
        Me.Lb_3wg1.Visible = False
        '
        'pbx8
        '
        Me.pbx8.BackgroundImage = CType(resources.GetObject("pbx8.BackgroundImage"), System.Drawing.Image)
        Me.pbx8.Enabled = False
        Me.pbx8.Location = New System.Drawing.Point(41, 291)
        Me.pbx8.Name = "pbx8"
        Me.pbx8.Size = New System.Drawing.Size(25, 25)
        Me.pbx8.TabIndex = 0
        Me.pbx8.TabStop = False
        Me.pbx8.Visible = False
        '
        'Lb_dw_bs1
        '
        Me.Lb_dw_bs1.AutoSize = True
        Me.Lb_dw_bs1.Location = New System.Drawing.Point(17, 419)
        Me.Lb_dw_bs1.Name = "Lb_dw_bs1"
        Me.Lb_dw_bs1.Size = New System.Drawing.Size(59, 12)
        Me.Lb_dw_bs1.TabIndex = 143
        Me.Lb_dw_bs1.Text = "Lb_dw_bs1"
        Me.Lb_dw_bs1.Visible = False
        '
        'pbx5
        '
        Me.pbx5.BackgroundImage = CType(resources.GetObject("pbx5.BackgroundImage"), System.Drawing.Image)
        Me.pbx5.Enabled = False
        Me.pbx5.Location = New System.Drawing.Point(41, 237)
        Me.pbx5.Name = "pbx5"
        Me.pbx5.Size = New System.Drawing.Size(25, 25)
        Me.pbx5.TabIndex = 0
        Me.pbx5.TabStop = False
        Me.pbx5.Visible = False
        '
        'lb_dan2
        '
        Me.lb_dan2.AutoSize = True
        Me.lb_dan2.Location = New System.Drawing.Point(17, 419)
        Me.lb_dan2.Name = "lb_dan2"
        Me.lb_dan2.Size = New System.Drawing.Size(47, 12)
        Me.lb_dan2.TabIndex = 118
        Me.lb_dan2.Text = "lb_dan2"
        Me.lb_dan2.Visible = False
        '
        'pbx9
        '
        Me.pbx9.BackgroundImage = CType(resources.GetObject("pbx9.BackgroundImage"), System.Drawing.Image)
        Me.pbx9.Enabled = False
        Me.pbx9.Location = New System.Drawing.Point(68, 291)
        Me.pbx9.Name = "pbx9"
        Me.pbx9.Size = New System.Drawing.Size(25, 25)
        Me.pbx9.TabIndex = 0
        Me.pbx9.TabStop = False
        Me.pbx9.Visible = False
        '
        'Lb_3wb4
        '
        Me.Lb_3wb4.AutoSize = True
        Me.Lb_3wb4.Location = New System.Drawing.Point(17, 419)
        Me.Lb_3wb4.Name = "Lb_3wb4"
        Me.Lb_3wb4.Size = New System.Drawing.Size(47, 12)
        Me.Lb_3wb4.TabIndex = 137
        Me.Lb_3wb4.Text = "lb_3wb4"
        Me.Lb_3wb4.Visible = False
        '
        'lb_3wb3
        '
        Me.lb_3wb3.AutoSize = True
        Me.lb_3wb3.Location = New System.Drawing.Point(17, 419)
        Me.lb_3wb3.Name = "lb_3wb3"
        Me.lb_3wb3.Size = New System.Drawing.Size(47, 12)
        Me.lb_3wb3.TabIndex = 137
        Me.lb_3wb3.Text = "lb_3wb3"
        Me.lb_3wb3.Visible = False
        '
        'Lb_kge
        '
        Me.Lb_kge.AutoSize = True
        Me.Lb_kge.Location = New System.Drawing.Point(17, 419)
        Me.Lb_kge.Name = "Lb_kge"
        Me.Lb_kge.Size = New System.Drawing.Size(41, 12)
        Me.Lb_kge.TabIndex = 126
        Me.Lb_kge.Text = "lb_kge"
        Me.Lb_kge.Visible = False
        '
        'lb_zuxianc1
        '
        Me.lb_zuxianc1.AutoSize = True
        Me.lb_zuxianc1.Location = New System.Drawing.Point(17, 419)
        Me.lb_zuxianc1.Name = "lb_zuxianc1"
        Me.lb_zuxianc1.Size = New System.Drawing.Size(71, 12)
        Me.lb_zuxianc1.TabIndex = 122
        Me.lb_zuxianc1.Text = "lb_zuxianc1"
        Me.lb_zuxianc1.Visible = False
        '
        'lb_zuxiana2
        '
        Me.lb_zuxiana2.AutoSize = True
        Me.lb_zuxiana2.Location = New System.Drawing.Point(17, 419)
        Me.lb_zuxiana2.Name = "lb_zuxiana2"
        Me.lb_zuxiana2.Size = New System.Drawing.Size(71, 12)
        Me.lb_zuxiana2.TabIndex = 123
        Me.lb_zuxiana2.Text = "lb_zuxiana2"
        Me.lb_zuxiana2.Visible = False
        '
        'lb_3wg3
        '
        Me.lb_3wg3.AutoSize = True
        Me.lb_3wg3.Location = New System.Drawing.Point(17, 419)
        Me.lb_3wg3.Name = "lb_3wg3"
        Me.lb_3wg3.Size = New System.Drawing.Size(47, 12)
        Me.lb_3wg3.TabIndex = 141
        Me.lb_3wg3.Text = "Lb_3wg3"
        Me.lb_3wg3.Visible = False
        '
        'Lb_3wg4
        '
        Me.Lb_3wg4.AutoSize = True
        Me.Lb_3wg4.Location = New System.Drawing.Point(17, 419)
        Me.Lb_3wg4.Name = "Lb_3wg4"
        Me.Lb_3wg4.Size = New System.Drawing.Size(47, 12)
        Me.Lb_3wg4.TabIndex = 140
        Me.Lb_3wg4.Text = "Lb_3wg4"
        Me.Lb_3wg4.Visible = False
        '
        'Lb_3wg2
        '
        Me.Lb_3wg2.AutoSize = True
        Me.Lb_3wg2.Location = New System.Drawing.Point(17, 419)
        Me.Lb_3wg2.Name = "Lb_3wg2"
        Me.Lb_3wg2.Size = New System.Drawing.Size(47, 12)
        Me.Lb_3wg2.TabIndex = 140
        Me.Lb_3wg2.Text = "Lb_3wg2"
        Me.Lb_3wg2.Visible = False
        '
        'lb_zuxianb1
        '
        Me.lb_zuxianb1.AutoSize = True
        Me.lb_zuxianb1.Location = New System.Drawing.Point(17, 419)
        Me.lb_zuxianb1.Name = "lb_zuxianb1"
        Me.lb_zuxianb1.Size = New System.Drawing.Size(71, 12)
        Me.lb_zuxianb1.TabIndex = 122
        Me.lb_zuxianb1.Text = "lb_zuxianb1"
        Me.lb_zuxianb1.Visible = False
        '
        'lb_3wb1
        '
        Me.lb_3wb1.AutoSize = True
        Me.lb_3wb1.Location = New System.Drawing.Point(17, 419)
        Me.lb_3wb1.Name = "lb_3wb1"
        Me.lb_3wb1.Size = New System.Drawing.Size(47, 12)
        Me.lb_3wb1.TabIndex = 138
        Me.lb_3wb1.Text = "lb_3wb1"
        Me.lb_3wb1.Visible = False
        '
        'Lb_save_sn
        '
        Me.Lb_save_sn.AutoSize = True
        Me.Lb_save_sn.Location = New System.Drawing.Point(17, 419)
        Me.Lb_save_sn.Name = "Lb_save_sn"
        Me.Lb_save_sn.Size = New System.Drawing.Size(65, 12)
        Me.Lb_save_sn.TabIndex = 135
        Me.Lb_save_sn.Text = "Lb_save_sn"
        Me.Lb_save_sn.Visible = False
        '
        'Pbxk16
        '
        Me.Pbxk16.BackgroundImage = CType(resources.GetObject("Pbxk16.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk16.Enabled = False
        Me.Pbxk16.Location = New System.Drawing.Point(96, 222)
        Me.Pbxk16.Name = "Pbxk16"
        Me.Pbxk16.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk16.TabIndex = 0
        Me.Pbxk16.TabStop = False
        Me.Pbxk16.Visible = False
        '
        'lb_x7
        '
        Me.lb_x7.AutoSize = True
        Me.lb_x7.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lb_x7.Location = New System.Drawing.Point(26, 330)
        Me.lb_x7.Name = "lb_x7"
        Me.lb_x7.Size = New System.Drawing.Size(17, 12)
        Me.lb_x7.TabIndex = 1
        Me.lb_x7.Text = "百"
        Me.lb_x7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x7.Visible = False
        '
        'lbs8
        '
        Me.lbs8.AutoSize = True
        Me.lbs8.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs8.Location = New System.Drawing.Point(8, 195)
        Me.lbs8.Name = "lbs8"
        Me.lbs8.Size = New System.Drawing.Size(65, 12)
        Me.lbs8.TabIndex = 29
        Me.lbs8.Text = "8.通杀组选"
        '
        'lb_x8
        '
        Me.lb_x8.AutoSize = True
        Me.lb_x8.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lb_x8.Location = New System.Drawing.Point(85, 330)
        Me.lb_x8.Name = "lb_x8"
        Me.lb_x8.Size = New System.Drawing.Size(17, 12)
        Me.lb_x8.TabIndex = 1
        Me.lb_x8.Text = "十"
        Me.lb_x8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x8.Visible = False
        '
        'Pbxk17
        '
        Me.Pbxk17.BackgroundImage = CType(resources.GetObject("Pbxk17.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk17.Enabled = False
        Me.Pbxk17.Location = New System.Drawing.Point(122, 222)
        Me.Pbxk17.Name = "Pbxk17"
        Me.Pbxk17.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk17.TabIndex = 0
        Me.Pbxk17.TabStop = False
        Me.Pbxk17.Visible = False
        '
        'lbs10
        '
        Me.lbs10.AutoSize = True
        Me.lbs10.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs10.Location = New System.Drawing.Point(6, 313)
        Me.lbs10.Name = "lbs10"
        Me.lbs10.Size = New System.Drawing.Size(137, 12)
        Me.lbs10.TabIndex = 30
        Me.lbs10.Text = "10.三位不同出 ［定位］"
        '
        'Pbxk27
        '
        Me.Pbxk27.BackgroundImage = CType(resources.GetObject("Pbxk27.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk27.Enabled = False
        Me.Pbxk27.Location = New System.Drawing.Point(93, 345)
        Me.Pbxk27.Name = "Pbxk27"
        Me.Pbxk27.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk27.TabIndex = 0
        Me.Pbxk27.TabStop = False
        Me.Pbxk27.Visible = False
        '
        'Pbxk22
        '
        Me.Pbxk22.BackgroundImage = CType(resources.GetObject("Pbxk22.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk22.Enabled = False
        Me.Pbxk22.Location = New System.Drawing.Point(7, 345)
        Me.Pbxk22.Name = "Pbxk22"
        Me.Pbxk22.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk22.TabIndex = 0
        Me.Pbxk22.TabStop = False
        Me.Pbxk22.Visible = False
        '
        'Pbxk26
        '
        Me.Pbxk26.BackgroundImage = CType(resources.GetObject("Pbxk26.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk26.Enabled = False
        Me.Pbxk26.Location = New System.Drawing.Point(67, 345)
        Me.Pbxk26.Name = "Pbxk26"
        Me.Pbxk26.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk26.TabIndex = 0
        Me.Pbxk26.TabStop = False
        Me.Pbxk26.Visible = False
        '
        'Pbxk23
        '
        Me.Pbxk23.BackgroundImage = CType(resources.GetObject("Pbxk23.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk23.Enabled = False
        Me.Pbxk23.Location = New System.Drawing.Point(33, 345)
        Me.Pbxk23.Name = "Pbxk23"
        Me.Pbxk23.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk23.TabIndex = 0
        Me.Pbxk23.TabStop = False
        Me.Pbxk23.Visible = False
        '
        'lb_x9
        '
        Me.lb_x9.AutoSize = True
        Me.lb_x9.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lb_x9.Location = New System.Drawing.Point(145, 330)
        Me.lb_x9.Name = "lb_x9"
        Me.lb_x9.Size = New System.Drawing.Size(17, 12)
        Me.lb_x9.TabIndex = 1
        Me.lb_x9.Text = "个"
        Me.lb_x9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x9.Visible = False
        '
        'Pbxk33
        '
        Me.Pbxk33.BackgroundImage = CType(resources.GetObject("Pbxk33.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk33.Enabled = False
        Me.Pbxk33.Location = New System.Drawing.Point(153, 371)
        Me.Pbxk33.Name = "Pbxk33"
        Me.Pbxk33.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk33.TabIndex = 0
        Me.Pbxk33.TabStop = False
        Me.Pbxk33.Visible = False
        '
        'Pbxk24
        '
        Me.Pbxk24.BackgroundImage = CType(resources.GetObject("Pbxk24.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk24.Enabled = False
        Me.Pbxk24.Location = New System.Drawing.Point(7, 371)
        Me.Pbxk24.Name = "Pbxk24"
        Me.Pbxk24.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk24.TabIndex = 0
        Me.Pbxk24.TabStop = False
        Me.Pbxk24.Visible = False
        '
        'Pbxk30
        '
        Me.Pbxk30.BackgroundImage = CType(resources.GetObject("Pbxk30.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk30.Enabled = False
        Me.Pbxk30.Location = New System.Drawing.Point(127, 345)
        Me.Pbxk30.Name = "Pbxk30"
        Me.Pbxk30.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk30.TabIndex = 0
        Me.Pbxk30.TabStop = False
        Me.Pbxk30.Visible = False
        '
        'Pbxk31
        '
        Me.Pbxk31.BackgroundImage = CType(resources.GetObject("Pbxk31.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk31.Enabled = False
        Me.Pbxk31.Location = New System.Drawing.Point(153, 345)
        Me.Pbxk31.Name = "Pbxk31"
        Me.Pbxk31.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk31.TabIndex = 0
        Me.Pbxk31.TabStop = False
        Me.Pbxk31.Visible = False
        '
        'Pbxk29
        '
        Me.Pbxk29.BackgroundImage = CType(resources.GetObject("Pbxk29.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk29.Enabled = False
        Me.Pbxk29.Location = New System.Drawing.Point(93, 371)
        Me.Pbxk29.Name = "Pbxk29"
        Me.Pbxk29.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk29.TabIndex = 0
        Me.Pbxk29.TabStop = False
        Me.Pbxk29.Visible = False
        '
        'lbs4
        '
        Me.lbs4.AutoSize = True
        Me.lbs4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs4.Location = New System.Drawing.Point(8, 103)
        Me.lbs4.Name = "lbs4"
        Me.lbs4.Size = New System.Drawing.Size(65, 12)
        Me.lbs4.TabIndex = 23
        Me.lbs4.Text = "3.绝杀跨度"
        Me.lbs4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbs3
        '
        Me.lbs3.AutoSize = True
        Me.lbs3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs3.Location = New System.Drawing.Point(87, 57)
        Me.lbs3.Name = "lbs3"
        Me.lbs3.Size = New System.Drawing.Size(71, 12)
        Me.lbs3.TabIndex = 25
        Me.lbs3.Text = "5.杀百/十合"
        '
        'Pbxk10
        '
        Me.Pbxk10.BackgroundImage = CType(resources.GetObject("Pbxk10.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk10.Enabled = False
        Me.Pbxk10.Location = New System.Drawing.Point(25, 222)
        Me.Pbxk10.Name = "Pbxk10"
        Me.Pbxk10.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk10.TabIndex = 0
        Me.Pbxk10.TabStop = False
        Me.Pbxk10.Visible = False
        '
        'Pbxk11
        '
        Me.Pbxk11.BackgroundImage = CType(resources.GetObject("Pbxk11.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk11.Enabled = False
        Me.Pbxk11.Location = New System.Drawing.Point(51, 222)
        Me.Pbxk11.Name = "Pbxk11"
        Me.Pbxk11.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk11.TabIndex = 0
        Me.Pbxk11.TabStop = False
        Me.Pbxk11.Visible = False
        '
        'Pbxk7
        '
        Me.Pbxk7.BackgroundImage = CType(resources.GetObject("Pbxk7.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk7.Enabled = False
        Me.Pbxk7.Location = New System.Drawing.Point(110, 118)
        Me.Pbxk7.Name = "Pbxk7"
        Me.Pbxk7.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk7.TabIndex = 0
        Me.Pbxk7.TabStop = False
        Me.Pbxk7.Visible = False
        '
        'Pbxk6
        '
        Me.Pbxk6.BackgroundImage = CType(resources.GetObject("Pbxk6.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk6.Enabled = False
        Me.Pbxk6.Location = New System.Drawing.Point(47, 118)
        Me.Pbxk6.Name = "Pbxk6"
        Me.Pbxk6.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk6.TabIndex = 0
        Me.Pbxk6.TabStop = False
        Me.Pbxk6.Visible = False
        '
        'Pbxk13
        '
        Me.Pbxk13.BackgroundImage = CType(resources.GetObject("Pbxk13.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk13.Enabled = False
        Me.Pbxk13.Location = New System.Drawing.Point(51, 251)
        Me.Pbxk13.Name = "Pbxk13"
        Me.Pbxk13.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk13.TabIndex = 0
        Me.Pbxk13.TabStop = False
        Me.Pbxk13.Visible = False
        '
        'lbs5
        '
        Me.lbs5.AutoSize = True
        Me.lbs5.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs5.Location = New System.Drawing.Point(87, 103)
        Me.lbs5.Name = "lbs5"
        Me.lbs5.Size = New System.Drawing.Size(71, 12)
        Me.lbs5.TabIndex = 27
        Me.lbs5.Text = "6.杀百/个合"
        Me.lbs5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pbxk28
        '
        Me.Pbxk28.BackgroundImage = CType(resources.GetObject("Pbxk28.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk28.Enabled = False
        Me.Pbxk28.Location = New System.Drawing.Point(67, 371)
        Me.Pbxk28.Name = "Pbxk28"
        Me.Pbxk28.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk28.TabIndex = 0
        Me.Pbxk28.TabStop = False
        Me.Pbxk28.Visible = False
        '
        'Pbxk32
        '
        Me.Pbxk32.BackgroundImage = CType(resources.GetObject("Pbxk32.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk32.Enabled = False
        Me.Pbxk32.Location = New System.Drawing.Point(127, 371)
        Me.Pbxk32.Name = "Pbxk32"
        Me.Pbxk32.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk32.TabIndex = 0
        Me.Pbxk32.TabStop = False
        Me.Pbxk32.Visible = False
        '
        'Pbxk12
        '
        Me.Pbxk12.BackgroundImage = CType(resources.GetObject("Pbxk12.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk12.Enabled = False
        Me.Pbxk12.Location = New System.Drawing.Point(25, 251)
        Me.Pbxk12.Name = "Pbxk12"
        Me.Pbxk12.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk12.TabIndex = 0
        Me.Pbxk12.TabStop = False
        Me.Pbxk12.Visible = False
        '
        'Pbxk19
        '
        Me.Pbxk19.BackgroundImage = CType(resources.GetObject("Pbxk19.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk19.Enabled = False
        Me.Pbxk19.Location = New System.Drawing.Point(122, 251)
        Me.Pbxk19.Name = "Pbxk19"
        Me.Pbxk19.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk19.TabIndex = 0
        Me.Pbxk19.TabStop = False
        Me.Pbxk19.Visible = False
        '
        'Pbxk25
        '
        Me.Pbxk25.BackgroundImage = CType(resources.GetObject("Pbxk25.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk25.Enabled = False
        Me.Pbxk25.Location = New System.Drawing.Point(33, 371)
        Me.Pbxk25.Name = "Pbxk25"
        Me.Pbxk25.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk25.TabIndex = 0
        Me.Pbxk25.TabStop = False
        Me.Pbxk25.Visible = False
        '
        'Lb_rcdwzh
        '
        Me.Lb_rcdwzh.AutoSize = True
        Me.Lb_rcdwzh.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_rcdwzh.ForeColor = System.Drawing.Color.Black
        Me.Lb_rcdwzh.Location = New System.Drawing.Point(141, 88)
        Me.Lb_rcdwzh.Name = "Lb_rcdwzh"
        Me.Lb_rcdwzh.Size = New System.Drawing.Size(65, 12)
        Me.Lb_rcdwzh.TabIndex = 42
        Me.Lb_rcdwzh.Text = "9.位杀组选"
        Me.Lb_rcdwzh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb_per6
        '
        Me.Lb_per6.AutoSize = True
        Me.Lb_per6.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per6.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per6.Location = New System.Drawing.Point(11, 171)
        Me.Lb_per6.Name = "Lb_per6"
        Me.Lb_per6.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per6.TabIndex = 31
        Me.Lb_per6.Text = "[91%]"
        Me.Lb_per6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per6.Visible = False
        '
        'lb_x1
        '
        Me.lb_x1.AutoSize = True
        Me.lb_x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lb_x1.ForeColor = System.Drawing.Color.DarkGray
        Me.lb_x1.Location = New System.Drawing.Point(7, 227)
        Me.lb_x1.Name = "lb_x1"
        Me.lb_x1.Size = New System.Drawing.Size(11, 12)
        Me.lb_x1.TabIndex = 31
        Me.lb_x1.Text = "A"
        Me.lb_x1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x1.Visible = False
        '
        'lb_x4
        '
        Me.lb_x4.AutoSize = True
        Me.lb_x4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lb_x4.ForeColor = System.Drawing.Color.DarkGray
        Me.lb_x4.Location = New System.Drawing.Point(149, 228)
        Me.lb_x4.Name = "lb_x4"
        Me.lb_x4.Size = New System.Drawing.Size(29, 12)
        Me.lb_x4.TabIndex = 31
        Me.lb_x4.Text = "百十"
        Me.lb_x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x4.Visible = False
        '
        'Lb_per7
        '
        Me.Lb_per7.AutoSize = True
        Me.Lb_per7.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per7.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per7.Location = New System.Drawing.Point(135, 171)
        Me.Lb_per7.Name = "Lb_per7"
        Me.Lb_per7.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per7.TabIndex = 31
        Me.Lb_per7.Text = "[92%]"
        Me.Lb_per7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per7.Visible = False
        '
        'Lb_look1
        '
        Me.Lb_look1.AutoSize = True
        Me.Lb_look1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lb_look1.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_look1.Location = New System.Drawing.Point(101, 0)
        Me.Lb_look1.Name = "Lb_look1"
        Me.Lb_look1.Size = New System.Drawing.Size(55, 14)
        Me.Lb_look1.TabIndex = 40
        Me.Lb_look1.Text = "注册可见"
        Me.Lb_look1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_look1.Visible = False
        '
        'Lb_per4
        '
        Me.Lb_per4.AutoSize = True
        Me.Lb_per4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per4.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per4.Location = New System.Drawing.Point(11, 124)
        Me.Lb_per4.Name = "Lb_per4"
        Me.Lb_per4.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per4.TabIndex = 31
        Me.Lb_per4.Text = "[91%]"
        Me.Lb_per4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per4.Visible = False
        '
        'Pbxk18
        '
        Me.Pbxk18.BackgroundImage = CType(resources.GetObject("Pbxk18.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk18.Enabled = False
        Me.Pbxk18.Location = New System.Drawing.Point(96, 251)
        Me.Pbxk18.Name = "Pbxk18"
        Me.Pbxk18.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk18.TabIndex = 39
        Me.Pbxk18.TabStop = False
        Me.Pbxk18.Visible = False
        '
        'Lb_per5
        '
        Me.Lb_per5.AutoSize = True
        Me.Lb_per5.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per5.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per5.Location = New System.Drawing.Point(135, 124)
        Me.Lb_per5.Name = "Lb_per5"
        Me.Lb_per5.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per5.TabIndex = 36
        Me.Lb_per5.Text = "[92%]"
        Me.Lb_per5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per5.Visible = False
        '
        'Pbxk5
        '
        Me.Pbxk5.BackgroundImage = CType(resources.GetObject("Pbxk5.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk5.Enabled = False
        Me.Pbxk5.Location = New System.Drawing.Point(110, 72)
        Me.Pbxk5.Name = "Pbxk5"
        Me.Pbxk5.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk5.TabIndex = 38
        Me.Pbxk5.TabStop = False
        Me.Pbxk5.Visible = False
        '
        'Pbxk8
        '
        Me.Pbxk8.BackgroundImage = CType(resources.GetObject("Pbxk8.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk8.Enabled = False
        Me.Pbxk8.Location = New System.Drawing.Point(47, 165)
        Me.Pbxk8.Name = "Pbxk8"
        Me.Pbxk8.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk8.TabIndex = 38
        Me.Pbxk8.TabStop = False
        Me.Pbxk8.Visible = False
        '
        'lbs6
        '
        Me.lbs6.AutoSize = True
        Me.lbs6.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs6.Location = New System.Drawing.Point(8, 149)
        Me.lbs6.Name = "lbs6"
        Me.lbs6.Size = New System.Drawing.Size(65, 12)
        Me.lbs6.TabIndex = 23
        Me.lbs6.Text = "4.绝杀和尾"
        Me.lbs6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb_per2
        '
        Me.Lb_per2.AutoSize = True
        Me.Lb_per2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per2.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per2.Location = New System.Drawing.Point(11, 78)
        Me.Lb_per2.Name = "Lb_per2"
        Me.Lb_per2.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per2.TabIndex = 31
        Me.Lb_per2.Text = "[78%]"
        Me.Lb_per2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per2.Visible = False
        '
        'Lb_per3
        '
        Me.Lb_per3.AutoSize = True
        Me.Lb_per3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per3.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per3.Location = New System.Drawing.Point(135, 78)
        Me.Lb_per3.Name = "Lb_per3"
        Me.Lb_per3.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per3.TabIndex = 31
        Me.Lb_per3.Text = "[91%]"
        Me.Lb_per3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per3.Visible = False
        '
        'Lb_per10
        '
        Me.Lb_per10.AutoSize = True
        Me.Lb_per10.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per10.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per10.Location = New System.Drawing.Point(141, 313)
        Me.Lb_per10.Name = "Lb_per10"
        Me.Lb_per10.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per10.TabIndex = 36
        Me.Lb_per10.Text = "[97%]"
        Me.Lb_per10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per10.Visible = False
        '
        'lbs2
        '
        Me.lbs2.AutoSize = True
        Me.lbs2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbs2.Location = New System.Drawing.Point(8, 57)
        Me.lbs2.Name = "lbs2"
        Me.lbs2.Size = New System.Drawing.Size(65, 12)
        Me.lbs2.TabIndex = 28
        Me.lbs2.Text = "2.绝杀一码"
        '
        'Pbxk4
        '
        Me.Pbxk4.BackgroundImage = CType(resources.GetObject("Pbxk4.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk4.Enabled = False
        Me.Pbxk4.Location = New System.Drawing.Point(47, 72)
        Me.Pbxk4.Name = "Pbxk4"
        Me.Pbxk4.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk4.TabIndex = 26
        Me.Pbxk4.TabStop = False
        Me.Pbxk4.Visible = False
        '
        'Lb_per1
        '
        Me.Lb_per1.AutoSize = True
        Me.Lb_per1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_per1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lb_per1.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_per1.Location = New System.Drawing.Point(23, 40)
        Me.Lb_per1.Name = "Lb_per1"
        Me.Lb_per1.Size = New System.Drawing.Size(35, 12)
        Me.Lb_per1.TabIndex = 31
        Me.Lb_per1.Text = "[79%]"
        Me.Lb_per1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_per1.Visible = False
        '
        'lbs1
        '
        Me.lbs1.AutoSize = True
        Me.lbs1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lbs1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbs1.Location = New System.Drawing.Point(8, 26)
        Me.lbs1.Name = "lbs1"
        Me.lbs1.Size = New System.Drawing.Size(65, 12)
        Me.lbs1.TabIndex = 33
        Me.lbs1.Text = "1.本期胆码"
        '
        'Pbxk1
        '
        Me.Pbxk1.BackgroundImage = CType(resources.GetObject("Pbxk1.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk1.Enabled = False
        Me.Pbxk1.Location = New System.Drawing.Point(78, 20)
        Me.Pbxk1.Name = "Pbxk1"
        Me.Pbxk1.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk1.TabIndex = 34
        Me.Pbxk1.TabStop = False
        Me.Pbxk1.Visible = False
        '
        'Pbxk3
        '
        Me.Pbxk3.BackgroundImage = CType(resources.GetObject("Pbxk3.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk3.Enabled = False
        Me.Pbxk3.Location = New System.Drawing.Point(142, 20)
        Me.Pbxk3.Name = "Pbxk3"
        Me.Pbxk3.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk3.TabIndex = 34
        Me.Pbxk3.TabStop = False
        Me.Pbxk3.Visible = False
        '
        'Pbxk2
        '
        Me.Pbxk2.BackgroundImage = CType(resources.GetObject("Pbxk2.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk2.Enabled = False
        Me.Pbxk2.Location = New System.Drawing.Point(110, 20)
        Me.Pbxk2.Name = "Pbxk2"
        Me.Pbxk2.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk2.TabIndex = 34
        Me.Pbxk2.TabStop = False
        Me.Pbxk2.Visible = False
        '
        'OpenF1
        '
        Me.OpenF1.CheckFileExists = False
        Me.OpenF1.DefaultExt = "txt"
        Me.OpenF1.FileName = "福彩3D投注结果"
        Me.OpenF1.Filter = "文本文件 (*.txt)|*.txt|所有文件 (*.*)|*.*"
        Me.OpenF1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Me.OpenF1.Title = "打开3D的投注结果..."
        '
        'SaveFdlg1
        '
        Me.SaveFdlg1.DefaultExt = "txt"
        Me.SaveFdlg1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        Me.SaveFdlg1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        '
        'Ts1
        '
        Me.Ts1.BackgroundImage = My.Resources.Resources.toolbk
        Me.Ts1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.Ts1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_openfile, Me.Tool_ward, Me.ToolStripSeparator1, Me.Tool_dataopen, Me.Tool_save, Me.ToolStripSeparator2, Me.Tool_web, Me.Tool_help, Me.Tool_about, Me.ToolStripSeparator3, Me.Tool_key})
        Me.Ts1.Location = New System.Drawing.Point(0, 0)
        Me.Ts1.Name = "Ts1"
        Me.Ts1.Size = New System.Drawing.Size(834, 49)
        Me.Ts1.TabIndex = 107
        Me.Ts1.Text = "ToolStrip1"
        '
        'Tool_openfile
        '
        Me.Tool_openfile.Image = My.Resources.Resources.tl_open
        Me.Tool_openfile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_openfile.Name = "Tool_openfile"
        Me.Tool_openfile.Size = New System.Drawing.Size(75, 46)
        Me.Tool_openfile.Text = "打开投注(&O)"
        Me.Tool_openfile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_openfile.ToolTipText = "打开投注结果"
        '
        'Tool_ward
        '
        Me.Tool_ward.Image = CType(resources.GetObject("Tool_ward.Image"), System.Drawing.Image)
        Me.Tool_ward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_ward.Name = "Tool_ward"
        Me.Tool_ward.Size = New System.Drawing.Size(75, 46)
        Me.Tool_ward.Text = "模拟开奖(&W)"
        Me.Tool_ward.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_ward.ToolTipText = "模拟本期开奖"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 49)
        '
        'Tool_dataopen
        '
        Me.Tool_dataopen.Image = My.Resources.Resources.tl_his
        Me.Tool_dataopen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_dataopen.Name = "Tool_dataopen"
        Me.Tool_dataopen.Size = New System.Drawing.Size(75, 46)
        Me.Tool_dataopen.Text = "数据查询(&D)"
        Me.Tool_dataopen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_dataopen.ToolTipText = "打开算号结果文件"
        '
        'Tool_save
        '
        Me.Tool_save.Enabled = False
        Me.Tool_save.Image = CType(resources.GetObject("Tool_save.Image"), System.Drawing.Image)
        Me.Tool_save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_save.Name = "Tool_save"
        Me.Tool_save.Size = New System.Drawing.Size(75, 46)
        Me.Tool_save.Text = "保存算号(&S)"
        Me.Tool_save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_save.ToolTipText = "保存算号结果"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 49)
        '
        'Tool_web
        '
        Me.Tool_web.Image = CType(resources.GetObject("Tool_web.Image"), System.Drawing.Image)
        Me.Tool_web.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_web.Name = "Tool_web"
        Me.Tool_web.Size = New System.Drawing.Size(75, 46)
        Me.Tool_web.Text = "程序主页(&E)"
        Me.Tool_web.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_web.ToolTipText = "访问软件主页"
        '
        'Tool_help
        '
        Me.Tool_help.Image = CType(resources.GetObject("Tool_help.Image"), System.Drawing.Image)
        Me.Tool_help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_help.Name = "Tool_help"
        Me.Tool_help.Size = New System.Drawing.Size(75, 46)
        Me.Tool_help.Text = "操作帮助(&H)"
        Me.Tool_help.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_help.ToolTipText = "阅读帮助文档"
        '
        'Tool_about
        '
        Me.Tool_about.Image = CType(resources.GetObject("Tool_about.Image"), System.Drawing.Image)
        Me.Tool_about.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_about.Name = "Tool_about"
        Me.Tool_about.Size = New System.Drawing.Size(69, 46)
        Me.Tool_about.Text = "关于(&A)..."
        Me.Tool_about.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_about.ToolTipText = "了解本程序"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 49)
        '
        'Tool_key
        '
        Me.Tool_key.Image = CType(resources.GetObject("Tool_key.Image"), System.Drawing.Image)
        Me.Tool_key.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_key.Name = "Tool_key"
        Me.Tool_key.Size = New System.Drawing.Size(75, 46)
        Me.Tool_key.Text = "程序注册(&R)"
        Me.Tool_key.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_key.ToolTipText = "注册本程序,使用全部功能"
        '
        'Gbox2
        '
        Me.Gbox2.BackgroundImage = CType(resources.GetObject("Gbox2.BackgroundImage"), System.Drawing.Image)
        Me.Gbox2.Controls.Add(Me.Lb_per10)
        Me.Gbox2.Controls.Add(Me.lbs2)
        Me.Gbox2.Controls.Add(Me.Lb_look1)
        Me.Gbox2.Controls.Add(Me.lb_x1)
        Me.Gbox2.Controls.Add(Me.Lb_x12)
        Me.Gbox2.Controls.Add(Me.lb_x9)
        Me.Gbox2.Controls.Add(Me.lbs5)
        Me.Gbox2.Controls.Add(Me.Pbxk15)
        Me.Gbox2.Controls.Add(Me.Pbxk13)
        Me.Gbox2.Controls.Add(Me.Lb_per1)
        Me.Gbox2.Controls.Add(Me.Lb_x11)
        Me.Gbox2.Controls.Add(Me.lb_x8)
        Me.Gbox2.Controls.Add(Me.Pbxk4)
        Me.Gbox2.Controls.Add(Me.Pbxk14)
        Me.Gbox2.Controls.Add(Me.Lb_x10)
        Me.Gbox2.Controls.Add(Me.lb_x7)
        Me.Gbox2.Controls.Add(Me.Pbxk12)
        Me.Gbox2.Controls.Add(Me.Lb_per5)
        Me.Gbox2.Controls.Add(Me.lb_x3)
        Me.Gbox2.Controls.Add(Me.Lb_per7)
        Me.Gbox2.Controls.Add(Me.Lb_per11)
        Me.Gbox2.Controls.Add(Me.lbs3)
        Me.Gbox2.Controls.Add(Me.lb_x2)
        Me.Gbox2.Controls.Add(Me.Pbxk22)
        Me.Gbox2.Controls.Add(Me.Pbxk21)
        Me.Gbox2.Controls.Add(Me.Pbxk19)
        Me.Gbox2.Controls.Add(Me.Lb_per3)
        Me.Gbox2.Controls.Add(Me.Pbxk33)
        Me.Gbox2.Controls.Add(Me.Pbxk9)
        Me.Gbox2.Controls.Add(Me.Lb_per6)
        Me.Gbox2.Controls.Add(Me.Lb_per4)
        Me.Gbox2.Controls.Add(Me.Pbxk7)
        Me.Gbox2.Controls.Add(Me.Pbxk35)
        Me.Gbox2.Controls.Add(Me.Pbxk2)
        Me.Gbox2.Controls.Add(Me.Lb_per2)
        Me.Gbox2.Controls.Add(Me.Pbxk27)
        Me.Gbox2.Controls.Add(Me.Pbxk26)
        Me.Gbox2.Controls.Add(Me.Pbxk36)
        Me.Gbox2.Controls.Add(Me.Pbxk3)
        Me.Gbox2.Controls.Add(Me.Pbxk30)
        Me.Gbox2.Controls.Add(Me.lbs4)
        Me.Gbox2.Controls.Add(Me.Pbxk34)
        Me.Gbox2.Controls.Add(Me.Pbxk1)
        Me.Gbox2.Controls.Add(Me.lbs7)
        Me.Gbox2.Controls.Add(Me.lbs6)
        Me.Gbox2.Controls.Add(Me.Pbxk24)
        Me.Gbox2.Controls.Add(Me.lbs1)
        Me.Gbox2.Controls.Add(Me.lbs9)
        Me.Gbox2.Controls.Add(Me.lbs8)
        Me.Gbox2.Controls.Add(Me.Pbxk16)
        Me.Gbox2.Controls.Add(Me.Pbxk31)
        Me.Gbox2.Controls.Add(Me.Pbxk17)
        Me.Gbox2.Controls.Add(Me.Pbxk11)
        Me.Gbox2.Controls.Add(Me.Pbxk6)
        Me.Gbox2.Controls.Add(Me.Pbxk32)
        Me.Gbox2.Controls.Add(Me.Pbxk10)
        Me.Gbox2.Controls.Add(Me.Pbxk8)
        Me.Gbox2.Controls.Add(Me.Pbxk23)
        Me.Gbox2.Controls.Add(Me.Pbxk5)
        Me.Gbox2.Controls.Add(Me.Pbxk20)
        Me.Gbox2.Controls.Add(Me.Pbxk18)
        Me.Gbox2.Controls.Add(Me.Pbxk25)
        Me.Gbox2.Controls.Add(Me.Label15)
        Me.Gbox2.Controls.Add(Me.lbs10)
        Me.Gbox2.Controls.Add(Me.Pbxk29)
        Me.Gbox2.Controls.Add(Me.Pbxk28)
        Me.Gbox2.Controls.Add(Me.Lb_per8)
        Me.Gbox2.Controls.Add(Me.lb_x6)
        Me.Gbox2.Controls.Add(Me.lb_x5)
        Me.Gbox2.Controls.Add(Me.lb_x4)
        Me.Gbox2.Controls.Add(Me.Lb_per9)
        Me.Gbox2.Controls.Add(Me.lb_x14)
        Me.Gbox2.Controls.Add(Me.Lb_x13)
        Me.Gbox2.Location = New System.Drawing.Point(116, 61)
        Me.Gbox2.Name = "Gbox2"
        Me.Gbox2.Size = New System.Drawing.Size(185, 458)
        Me.Gbox2.TabIndex = 111
        Me.Gbox2.TabStop = False
        Me.Gbox2.Text = "【算号结果】"
        '
        'Lb_x12
        '
        Me.Lb_x12.AutoSize = True
        Me.Lb_x12.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_x12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Lb_x12.Location = New System.Drawing.Point(122, 429)
        Me.Lb_x12.Name = "Lb_x12"
        Me.Lb_x12.Size = New System.Drawing.Size(17, 12)
        Me.Lb_x12.TabIndex = 1
        Me.Lb_x12.Text = "个"
        Me.Lb_x12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_x12.Visible = False
        '
        'Pbxk15
        '
        Me.Pbxk15.BackgroundImage = CType(resources.GetObject("Pbxk15.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk15.Enabled = False
        Me.Pbxk15.Location = New System.Drawing.Point(51, 281)
        Me.Pbxk15.Name = "Pbxk15"
        Me.Pbxk15.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk15.TabIndex = 0
        Me.Pbxk15.TabStop = False
        Me.Pbxk15.Visible = False
        '
        'Lb_x11
        '
        Me.Lb_x11.AutoSize = True
        Me.Lb_x11.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_x11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Lb_x11.Location = New System.Drawing.Point(70, 429)
        Me.Lb_x11.Name = "Lb_x11"
        Me.Lb_x11.Size = New System.Drawing.Size(17, 12)
        Me.Lb_x11.TabIndex = 1
        Me.Lb_x11.Text = "十"
        Me.Lb_x11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_x11.Visible = False
        '
        'Pbxk14
        '
        Me.Pbxk14.BackgroundImage = CType(resources.GetObject("Pbxk14.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk14.Enabled = False
        Me.Pbxk14.Location = New System.Drawing.Point(25, 281)
        Me.Pbxk14.Name = "Pbxk14"
        Me.Pbxk14.Size = New System.Drawing.Size(25, 25)
        Me.Pbxk14.TabIndex = 0
        Me.Pbxk14.TabStop = False
        Me.Pbxk14.Visible = False
        '
        'Lb_x10
        '
        Me.Lb_x10.AutoSize = True
        Me.Lb_x10.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Lb_x10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Lb_x10.Location = New System.Drawing.Point(18, 429)
        Me.Lb_x10.Name = "Lb_x10"
        Me.Lb_x10.Size = New System.Drawing.Size(17, 12)
        Me.Lb_x10.TabIndex = 1
        Me.Lb_x10.Text = "百"
        Me.Lb_x10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_x10.Visible = False
        '
        'lb_x3
        '
        Me.lb_x3.AutoSize = True
        Me.lb_x3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lb_x3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lb_x3.ForeColor = System.Drawing.Color.DarkGray
        Me.lb_x3.Location = New System.Drawing.Point(7, 286)
        Me.lb_x3.Name = "lb_x3"
        Me.lb_x3.Size = New System.Drawing.Size(11, 12)
        Me.lb_x3.TabIndex = 31
        Me.lb_x3.Text = "C"
        Me.lb_x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_x3.Visible = False
        '
        'Lb_per11
        '
        Me.Lb_per11.AutoSize = True
        Me.Lb_per11.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
    End Sub

End Class
