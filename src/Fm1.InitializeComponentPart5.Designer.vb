Partial Class Fm1
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fm1))
        Tbx_zuxian.AcceptsReturn = True
        Tbx_zuxian.AcceptsTab = True
        Tbx_zuxian.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(245, Byte), Integer))
        Tbx_zuxian.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tbx_zuxian.Location = New System.Drawing.Point(668, 79)
        Tbx_zuxian.Multiline = True
        Tbx_zuxian.Name = "Tbx_zuxian"
        Tbx_zuxian.ReadOnly = True
        Tbx_zuxian.Size = New System.Drawing.Size(68, 145)
        Tbx_zuxian.TabIndex = 115
        Tbx_zuxian.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Btn_svzuxian.Enabled = False
        Btn_svzuxian.Location = New System.Drawing.Point(678, 232)
        Btn_svzuxian.Name = "Btn_svzuxian"
        Btn_svzuxian.Size = New System.Drawing.Size(50, 22)
        Btn_svzuxian.TabIndex = 26
        Btn_svzuxian.Text = "保存"
        Btn_svzuxian.UseVisualStyleBackColor = True
        TextBox8.BackColor = System.Drawing.Color.White
        TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox8.Enabled = False
        TextBox8.Location = New System.Drawing.Point(751, 459)
        TextBox8.Multiline = True
        TextBox8.Name = "TextBox8"
        TextBox8.ReadOnly = True
        TextBox8.Size = New System.Drawing.Size(68, 2)
        TextBox8.TabIndex = 156
        TextBox9.BackColor = System.Drawing.Color.DimGray
        TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox9.Enabled = False
        TextBox9.Location = New System.Drawing.Point(753, 516)
        TextBox9.Multiline = True
        TextBox9.Name = "TextBox9"
        TextBox9.ReadOnly = True
        TextBox9.Size = New System.Drawing.Size(67, 2)
        TextBox9.TabIndex = 153
        TextBox10.BackColor = System.Drawing.Color.DimGray
        TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox10.Enabled = False
        TextBox10.Location = New System.Drawing.Point(818, 460)
        TextBox10.Multiline = True
        TextBox10.Name = "TextBox10"
        TextBox10.ReadOnly = True
        TextBox10.Size = New System.Drawing.Size(2, 56)
        TextBox10.TabIndex = 155
        TextBox11.BackColor = System.Drawing.Color.White
        TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox11.Enabled = False
        TextBox11.Location = New System.Drawing.Point(751, 460)
        TextBox11.Multiline = True
        TextBox11.Name = "TextBox11"
        TextBox11.ReadOnly = True
        TextBox11.Size = New System.Drawing.Size(2, 57)
        TextBox11.TabIndex = 154
        Lb_result_zix.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Lb_result_zix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Lb_result_zix.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lb_result_zix.Location = New System.Drawing.Point(765, 60)
        Lb_result_zix.MaxLength = 4
        Lb_result_zix.Name = "Lb_result_zix"
        Lb_result_zix.ReadOnly = True
        Lb_result_zix.Size = New System.Drawing.Size(42, 14)
        Lb_result_zix.TabIndex = 158
        Lb_result_zix.Text = "0"
        Lb_result_zix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Label16.ForeColor = System.Drawing.Color.Red
        Label16.Location = New System.Drawing.Point(745, 62)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(29, 12)
        Label16.TabIndex = 157
        Label16.Text = "【直"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Label17.ForeColor = System.Drawing.Color.Red
        Label17.Location = New System.Drawing.Point(800, 62)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(29, 12)
        Label17.TabIndex = 159
        Label17.Text = "注】"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Lb_result_zux.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Lb_result_zux.BorderStyle = System.Windows.Forms.BorderStyle.None
        Lb_result_zux.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lb_result_zux.Location = New System.Drawing.Point(682, 61)
        Lb_result_zux.MaxLength = 3
        Lb_result_zux.Name = "Lb_result_zux"
        Lb_result_zux.ReadOnly = True
        Lb_result_zux.Size = New System.Drawing.Size(42, 14)
        Lb_result_zux.TabIndex = 158
        Lb_result_zux.Text = "0"
        Lb_result_zux.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Label18.ForeColor = System.Drawing.Color.Blue
        Label18.Location = New System.Drawing.Point(663, 63)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(29, 12)
        Label18.TabIndex = 157
        Label18.Text = "【组"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Label19.ForeColor = System.Drawing.Color.Blue
        Label19.Location = New System.Drawing.Point(714, 63)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(29, 12)
        Label19.TabIndex = 159
        Label19.Text = "注】"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Web1.AllowNavigation = False
        Web1.Location = New System.Drawing.Point(796, 12)
        Web1.MinimumSize = New System.Drawing.Size(20, 20)
        Web1.Name = "Web1"
        Web1.ScrollBarsEnabled = False
        Web1.Size = New System.Drawing.Size(20, 20)
        Web1.TabIndex = 168
        Web1.Url = New System.Uri("http://www.updates.example/softupdate/upremind/up_k3d.htm", System.UriKind.Absolute)
        Web1.Visible = False
        Lb_ad.AutoSize = True
        Lb_ad.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
        Lb_ad.Location = New System.Drawing.Point(641, 21)
        Lb_ad.Name = "Lb_ad"
        Lb_ad.Size = New System.Drawing.Size(149, 12)
        Lb_ad.TabIndex = 167
        Lb_ad.Text = "高效但简单,有用而易用..."
        K3dDataSet1.DataSetName = "k3dDataSet1"
        K3dDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        TbBindingSource1.DataMember = "tb"
        TbBindingSource1.DataSource = Me.K3dDataSet1
        TbTableAdapter1.ClearBeforeFill = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(834, 533)
        Me.Controls.Add(Web1)
        Me.Controls.Add(Lb_ad)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label16)
        Me.Controls.Add(btn_svzixian)
        Me.Controls.Add(TextBox8)
        Me.Controls.Add(TextBox9)
        Me.Controls.Add(btn_getnum)
        Me.Controls.Add(TextBox10)
        Me.Controls.Add(TextBox11)
        Me.Controls.Add(Btn_svzuxian)
        Me.Controls.Add(Tbx_zuxian)
        Me.Controls.Add(Tbx_zixian)
        Me.Controls.Add(Gbox4)
        Me.Controls.Add(Gbox3)
        Me.Controls.Add(Gbox2)
        Me.Controls.Add(Ts1)
        Me.Controls.Add(Gbox1)
        Me.Controls.Add(Lb_result_zux)
        Me.Controls.Add(Lb_result_zix)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Fm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "大亨福彩3D算号器 v5.30"
        Me.Gbox1.ResumeLayout(False)
        Me.Gbox1.PerformLayout()
        CType(Me.pbx11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ts1.ResumeLayout(False)
        Me.Ts1.PerformLayout()
        Me.Gbox2.ResumeLayout(False)
        Me.Gbox2.PerformLayout()
        CType(Me.Pbxk15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gbox4.ResumeLayout(False)
        Me.Gbox4.PerformLayout()
        Me.Gbox3.ResumeLayout(False)
        Me.Gbox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3dDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
