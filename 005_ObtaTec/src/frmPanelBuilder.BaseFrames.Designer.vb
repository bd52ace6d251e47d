Partial Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
		picHeightBox.Name = "picHeightBox"
		picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		picHeightBox.Size = New System.Drawing.Size(361, 28)
		picHeightBox.TabIndex = 158
		lblTotalHeight.AutoSize = True
		lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
		lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
		lblTotalHeight.Location = New System.Drawing.Point(99, 8)
		lblTotalHeight.Name = "lblTotalHeight"
		lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblTotalHeight.Size = New System.Drawing.Size(25, 14)
		lblTotalHeight.TabIndex = 27
		lblTotalHeight.Text = "000"
		lblBaseHeight.AutoSize = True
		lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
		lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
		lblBaseHeight.Location = New System.Drawing.Point(189, 8)
		lblBaseHeight.Name = "lblBaseHeight"
		lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblBaseHeight.Size = New System.Drawing.Size(19, 14)
		lblBaseHeight.TabIndex = 24
		lblBaseHeight.Text = "00"
		LabelBaseHeight.AutoSize = True
		LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
		LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelBaseHeight.ForeColor = System.Drawing.Color.Black
		LabelBaseHeight.Location = New System.Drawing.Point(127, 8)
		LabelBaseHeight.Name = "LabelBaseHeight"
		LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
		LabelBaseHeight.TabIndex = 25
		LabelBaseHeight.Text = "Base Height:"
		lblNumberOfAddOn.AutoSize = True
		lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
		lblNumberOfAddOn.Location = New System.Drawing.Point(304, 8)
		lblNumberOfAddOn.Name = "lblNumberOfAddOn"
		lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
		lblNumberOfAddOn.TabIndex = 30
		lblNumberOfAddOn.Text = "(0)"
		lblAddOnHeight.AutoSize = True
		lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
		lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
		lblAddOnHeight.Location = New System.Drawing.Point(287, 8)
		lblAddOnHeight.Name = "lblAddOnHeight"
		lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
		lblAddOnHeight.TabIndex = 26
		lblAddOnHeight.Text = "00"
		LabelTotalHeight.AutoSize = True
		LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
		LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		LabelTotalHeight.Location = New System.Drawing.Point(36, 8)
		LabelTotalHeight.Name = "LabelTotalHeight"
		LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelTotalHeight.Size = New System.Drawing.Size(66, 14)
		LabelTotalHeight.TabIndex = 29
		LabelTotalHeight.Text = "Total Height:"
		LabelStackHeight.AutoSize = True
		LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
		LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LabelStackHeight.ForeColor = System.Drawing.Color.Black
		LabelStackHeight.Location = New System.Drawing.Point(212, 8)
		LabelStackHeight.Name = "LabelStackHeight"
		LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		LabelStackHeight.Size = New System.Drawing.Size(81, 14)
		LabelStackHeight.TabIndex = 28
		LabelStackHeight.Text = "Add-On Height:"
		lblPanelType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
		lblPanelType.Location = New System.Drawing.Point(1, 45)
		lblPanelType.Name = "lblPanelType"
		lblPanelType.Size = New System.Drawing.Size(361, 14)
		lblPanelType.TabIndex = 177
		lblPanelType.Text = "Super Panel"
		lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		lblPanelType.Visible = False
		Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
		Label1.Location = New System.Drawing.Point(1, 0)
		Label1.Name = "Label1"
		Label1.Size = New System.Drawing.Size(375, 447)
		Label1.TabIndex = 0
		TabG_12.Appearance = System.Windows.Forms.Appearance.Button
		TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
		TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		TabG_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.Purple
		TabG_12.FlatAppearance.BorderSize = 2
		TabG_12.Location = New System.Drawing.Point(576, 0)
		TabG_12.Name = "TabG_12"
		TabG_12.Size = New System.Drawing.Size(65, 30)
		TabG_12.TabIndex = 46
		TabG_12.Tag = "12"
		ToolTip.SetToolTip(TabG_12, "Access Door / Split Access Door / Cable Module")
		TabG_12.UseVisualStyleBackColor = True
		Tab_Page5.Controls.Add(tbStandard)
		Tab_Page5.Controls.Add(tbPower)
		Tab_Page5.Controls.Add(tbModular)
		Tab_Page5.Controls.Add(tbSuper)
		Tab_Page5.Location = New System.Drawing.Point(378, 62)
		Tab_Page5.Name = "Tab_Page5"
		Tab_Page5.Padding = New System.Drawing.Point(21, 3)
		Tab_Page5.SelectedIndex = 0
		Tab_Page5.Size = New System.Drawing.Size(292, 385)
		Tab_Page5.TabIndex = 32
		Tab_Page5.TabStop = False
		Tab_Page5.Tag = "5"
		tbStandard.BackColor = System.Drawing.Color.White
		tbStandard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		tbStandard.Controls.Add(PanelOptions4)
		tbStandard.Controls.Add(Label158)
		tbStandard.Controls.Add(Label159)
		tbStandard.Controls.Add(Ex_BaseFrame_S_3)
		tbStandard.Controls.Add(Ex_BaseFrame_S_4)
		tbStandard.Controls.Add(Ex_BaseFrame_S_5)
		tbStandard.Controls.Add(Ex_BaseFrame_S_6)
		tbStandard.Controls.Add(Ex_BaseFrame_S_0)
		tbStandard.Controls.Add(Ex_BaseFrame_S_1)
		tbStandard.Controls.Add(Ex_BaseFrame_S_2)
		tbStandard.Controls.Add(Label160)
		tbStandard.Controls.Add(Label161)
		tbStandard.Controls.Add(Label162)
		tbStandard.Controls.Add(Label163)
		tbStandard.Controls.Add(Label164)
		tbStandard.Controls.Add(Label165)
		tbStandard.Location = New System.Drawing.Point(4, 22)
		tbStandard.Name = "tbStandard"
		tbStandard.Size = New System.Drawing.Size(284, 359)
		tbStandard.TabIndex = 3
		tbStandard.Text = "MPS"
		PanelOptions4.Image = CType(resources.GetObject("PanelOptions4.Image"), System.Drawing.Image)
		PanelOptions4.Location = New System.Drawing.Point(266, 0)
		PanelOptions4.Name = "PanelOptions4"
		PanelOptions4.Size = New System.Drawing.Size(17, 16)
		PanelOptions4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		PanelOptions4.TabIndex = 97
		PanelOptions4.TabStop = False
		PanelOptions4.Tag = "4"
		PanelOptions4.Visible = False
		Label158.AutoSize = True
		Label158.BackColor = System.Drawing.Color.Transparent
		Label158.Cursor = System.Windows.Forms.Cursors.Default
		Label158.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label158.ForeColor = System.Drawing.SystemColors.ControlText
		Label158.Location = New System.Drawing.Point(86, 26)
		Label158.Name = "Label158"
		Label158.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label158.Size = New System.Drawing.Size(111, 14)
		Label158.TabIndex = 96
		Label158.Text = "MPS - Standard Panel"
		Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label159.BackColor = System.Drawing.Color.Transparent
		Label159.Cursor = System.Windows.Forms.Cursors.Default
		Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label159.ForeColor = System.Drawing.SystemColors.ControlText
		Label159.Location = New System.Drawing.Point(203, 292)
		Label159.Name = "Label159"
		Label159.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label159.Size = New System.Drawing.Size(55, 29)
		Label159.TabIndex = 95
		Label159.Text = "206cm H (21)"
		Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Ex_BaseFrame_S_3.Image = CType(resources.GetObject("Ex_BaseFrame_S_3.Image"), System.Drawing.Image)
		Ex_BaseFrame_S_3.Location = New System.Drawing.Point(22, 199)
		Ex_BaseFrame_S_3.Name = "Ex_BaseFrame_S_3"
		Ex_BaseFrame_S_3.Size = New System.Drawing.Size(56, 93)
		Ex_BaseFrame_S_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Ex_BaseFrame_S_3.TabIndex = 94
		Ex_BaseFrame_S_3.TabStop = False
		Ex_BaseFrame_S_3.Tag = "3"
		Ex_BaseFrame_S_4.Image = CType(resources.GetObject("Ex_BaseFrame_S_4.Image"), System.Drawing.Image)
		Ex_BaseFrame_S_4.Location = New System.Drawing.Point(83, 190)
		Ex_BaseFrame_S_4.Name = "Ex_BaseFrame_S_4"
		Ex_BaseFrame_S_4.Size = New System.Drawing.Size(56, 102)
		Ex_BaseFrame_S_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Ex_BaseFrame_S_4.TabIndex = 93
		Ex_BaseFrame_S_4.TabStop = False
		Ex_BaseFrame_S_4.Tag = "4"
		Ex_BaseFrame_S_5.Image = CType(resources.GetObject("Ex_BaseFrame_S_5.Image"), System.Drawing.Image)
		Ex_BaseFrame_S_5.Location = New System.Drawing.Point(144, 182)
		Ex_BaseFrame_S_5.Name = "Ex_BaseFrame_S_5"
		Ex_BaseFrame_S_5.Size = New System.Drawing.Size(56, 110)
		Ex_BaseFrame_S_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Ex_BaseFrame_S_5.TabIndex = 92
		Ex_BaseFrame_S_5.TabStop = False
		Ex_BaseFrame_S_5.Tag = "5"
		Ex_BaseFrame_S_6.Image = CType(resources.GetObject("Ex_BaseFrame_S_6.Image"), System.Drawing.Image)
		Ex_BaseFrame_S_6.Location = New System.Drawing.Point(205, 168)
		Ex_BaseFrame_S_6.Name = "Ex_BaseFrame_S_6"
		Ex_BaseFrame_S_6.Size = New System.Drawing.Size(56, 124)
		Ex_BaseFrame_S_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Ex_BaseFrame_S_6.TabIndex = 91
		Ex_BaseFrame_S_6.TabStop = False
		Ex_BaseFrame_S_6.Tag = "6"
		Ex_BaseFrame_S_0.Image = CType(resources.GetObject("Ex_BaseFrame_S_0.Image"), System.Drawing.Image)
		Ex_BaseFrame_S_0.Location = New System.Drawing.Point(22, 87)
		Ex_BaseFrame_S_0.Name = "Ex_BaseFrame_S_0"
		Ex_BaseFrame_S_0.Size = New System.Drawing.Size(56, 56)
		Ex_BaseFrame_S_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Ex_BaseFrame_S_0.TabIndex = 90
		Ex_BaseFrame_S_0.TabStop = False
		Ex_BaseFrame_S_0.Tag = "0"
		Ex_BaseFrame_S_1.Image = CType(resources.GetObject("Ex_BaseFrame_S_1.Image"), System.Drawing.Image)
		Ex_BaseFrame_S_1.Location = New System.Drawing.Point(83, 78)
		Ex_BaseFrame_S_1.Name = "Ex_BaseFrame_S_1"
		Ex_BaseFrame_S_1.Size = New System.Drawing.Size(56, 65)
		Ex_BaseFrame_S_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Ex_BaseFrame_S_1.TabIndex = 89
		Ex_BaseFrame_S_1.TabStop = False
		Ex_BaseFrame_S_1.Tag = "1"
		Ex_BaseFrame_S_2.Image = CType(resources.GetObject("Ex_BaseFrame_S_2.Image"), System.Drawing.Image)
		Ex_BaseFrame_S_2.Location = New System.Drawing.Point(144, 64)
		Ex_BaseFrame_S_2.Name = "Ex_BaseFrame_S_2"
		Ex_BaseFrame_S_2.Size = New System.Drawing.Size(56, 79)
		Ex_BaseFrame_S_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Ex_BaseFrame_S_2.TabIndex = 88
		Ex_BaseFrame_S_2.TabStop = False
		Ex_BaseFrame_S_2.Tag = "2"
		Label160.BackColor = System.Drawing.Color.Transparent
		Label160.Cursor = System.Windows.Forms.Cursors.Default
		Label160.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label160.ForeColor = System.Drawing.SystemColors.ControlText
		Label160.Location = New System.Drawing.Point(145, 292)
		Label160.Name = "Label160"
		Label160.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label160.Size = New System.Drawing.Size(55, 29)
		Label160.TabIndex = 87
		Label160.Text = "183cm H (18)"
		Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label161.BackColor = System.Drawing.Color.Transparent
		Label161.Cursor = System.Windows.Forms.Cursors.Default
		Label161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label161.ForeColor = System.Drawing.SystemColors.ControlText
		Label161.Location = New System.Drawing.Point(84, 292)
		Label161.Name = "Label161"
		Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label161.Size = New System.Drawing.Size(52, 29)
		Label161.TabIndex = 86
		Label161.Text = "168cm H (17)"
		Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label162.BackColor = System.Drawing.Color.Transparent
		Label162.Cursor = System.Windows.Forms.Cursors.Default
		Label162.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label162.ForeColor = System.Drawing.SystemColors.ControlText
		Label162.Location = New System.Drawing.Point(84, 145)
		Label162.Name = "Label162"
		Label162.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label162.Size = New System.Drawing.Size(55, 29)
		Label162.TabIndex = 85
		Label162.Text = "107cm H (11)"
		Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label163.BackColor = System.Drawing.Color.Transparent
		Label163.Cursor = System.Windows.Forms.Cursors.Default
		Label163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label163.ForeColor = System.Drawing.SystemColors.ControlText
		Label163.Location = New System.Drawing.Point(145, 145)
		Label163.Name = "Label163"
		Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label163.Size = New System.Drawing.Size(52, 29)
		Label163.TabIndex = 84
		Label163.Text = "130cm H (13)"
		Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label164.BackColor = System.Drawing.Color.Transparent
		Label164.Cursor = System.Windows.Forms.Cursors.Default
		Label164.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label164.ForeColor = System.Drawing.SystemColors.ControlText
		Label164.Location = New System.Drawing.Point(23, 292)
		Label164.Name = "Label164"
		Label164.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label164.Size = New System.Drawing.Size(55, 29)
		Label164.TabIndex = 83
		Label164.Text = "152cm H (15)"
		Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label165.BackColor = System.Drawing.Color.Transparent
		Label165.Cursor = System.Windows.Forms.Cursors.Default
		Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label165.ForeColor = System.Drawing.SystemColors.ControlText
		Label165.Location = New System.Drawing.Point(23, 145)
		Label165.Name = "Label165"
		Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label165.Size = New System.Drawing.Size(55, 29)
		Label165.TabIndex = 82
		Label165.Text = "91cm H (09)"
		Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		tbPower.BackColor = System.Drawing.Color.White
		tbPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		tbPower.Controls.Add(PanelOptions1)
		tbPower.Controls.Add(Label108)
		tbPower.Controls.Add(Label95)
		tbPower.Controls.Add(Ex_BaseFrame_P_3)
		tbPower.Controls.Add(Ex_BaseFrame_P_4)
		tbPower.Controls.Add(Ex_BaseFrame_P_5)
		tbPower.Controls.Add(Ex_BaseFrame_P_6)
		tbPower.Controls.Add(Ex_BaseFrame_P_0)
		tbPower.Controls.Add(Ex_BaseFrame_P_1)
		tbPower.Controls.Add(Ex_BaseFrame_P_2)
		tbPower.Controls.Add(_lblComm_21)
		tbPower.Controls.Add(_lblComm_20)
		tbPower.Controls.Add(_lblComm_17)
		tbPower.Controls.Add(_lblComm_18)
		tbPower.Controls.Add(_lblComm_19)
		tbPower.Controls.Add(_lblComm_3)
		tbPower.Location = New System.Drawing.Point(4, 22)
		tbPower.Name = "tbPower"
		tbPower.Padding = New System.Windows.Forms.Padding(3)
		tbPower.Size = New System.Drawing.Size(284, 359)
		tbPower.TabIndex = 0
		tbPower.Text = "MPE"
		PanelOptions1.Image = CType(resources.GetObject("PanelOptions1.Image"), System.Drawing.Image)
		PanelOptions1.Location = New System.Drawing.Point(266, 0)
		PanelOptions1.Name = "PanelOptions1"
		PanelOptions1.Size = New System.Drawing.Size(17, 16)
		PanelOptions1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		PanelOptions1.TabIndex = 56
		PanelOptions1.TabStop = False
		PanelOptions1.Tag = "1"
		PanelOptions1.Visible = False
		Label108.AutoSize = True
		Label108.BackColor = System.Drawing.Color.Transparent
		Label108.Cursor = System.Windows.Forms.Cursors.Default
		Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label108.ForeColor = System.Drawing.SystemColors.ControlText
		Label108.Location = New System.Drawing.Point(92, 26)
		Label108.Name = "Label108"
		Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label108.Size = New System.Drawing.Size(98, 14)
		Label108.TabIndex = 81
		Label108.Text = "MPE - Power Panel"
		Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label95.BackColor = System.Drawing.Color.Transparent
		Label95.Cursor = System.Windows.Forms.Cursors.Default
		Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label95.ForeColor = System.Drawing.SystemColors.ControlText
		Label95.Location = New System.Drawing.Point(203, 292)
		Label95.Name = "Label95"
		Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label95.Size = New System.Drawing.Size(55, 29)
		Label95.TabIndex = 64
		Label95.Text = "206cm H (21)"
		Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Ex_BaseFrame_P_3.Location = New System.Drawing.Point(22, 199)
		Ex_BaseFrame_P_3.Name = "Ex_BaseFrame_P_3"
		Ex_BaseFrame_P_3.Size = New System.Drawing.Size(56, 93)
		Ex_BaseFrame_P_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_P_3.TabIndex = 63
		Ex_BaseFrame_P_3.TabStop = False
		Ex_BaseFrame_P_3.Tag = "3"
		Ex_BaseFrame_P_4.Location = New System.Drawing.Point(83, 190)
		Ex_BaseFrame_P_4.Name = "Ex_BaseFrame_P_4"
		Ex_BaseFrame_P_4.Size = New System.Drawing.Size(56, 102)
		Ex_BaseFrame_P_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_P_4.TabIndex = 62
		Ex_BaseFrame_P_4.TabStop = False
		Ex_BaseFrame_P_4.Tag = "4"
		Ex_BaseFrame_P_5.Location = New System.Drawing.Point(144, 182)
		Ex_BaseFrame_P_5.Name = "Ex_BaseFrame_P_5"
		Ex_BaseFrame_P_5.Size = New System.Drawing.Size(56, 110)
		Ex_BaseFrame_P_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_P_5.TabIndex = 61
		Ex_BaseFrame_P_5.TabStop = False
		Ex_BaseFrame_P_5.Tag = "5"
		Ex_BaseFrame_P_6.Location = New System.Drawing.Point(205, 168)
		Ex_BaseFrame_P_6.Name = "Ex_BaseFrame_P_6"
		Ex_BaseFrame_P_6.Size = New System.Drawing.Size(56, 124)
		Ex_BaseFrame_P_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_P_6.TabIndex = 60
		Ex_BaseFrame_P_6.TabStop = False
		Ex_BaseFrame_P_6.Tag = "6"
		Ex_BaseFrame_P_0.Location = New System.Drawing.Point(22, 87)
		Ex_BaseFrame_P_0.Name = "Ex_BaseFrame_P_0"
		Ex_BaseFrame_P_0.Size = New System.Drawing.Size(56, 56)
		Ex_BaseFrame_P_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_P_0.TabIndex = 59
		Ex_BaseFrame_P_0.TabStop = False
		Ex_BaseFrame_P_0.Tag = "0"
		Ex_BaseFrame_P_1.Location = New System.Drawing.Point(83, 78)
		Ex_BaseFrame_P_1.Name = "Ex_BaseFrame_P_1"
		Ex_BaseFrame_P_1.Size = New System.Drawing.Size(56, 65)
		Ex_BaseFrame_P_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_P_1.TabIndex = 58
		Ex_BaseFrame_P_1.TabStop = False
		Ex_BaseFrame_P_1.Tag = "1"
		Ex_BaseFrame_P_2.Location = New System.Drawing.Point(144, 64)
		Ex_BaseFrame_P_2.Name = "Ex_BaseFrame_P_2"
		Ex_BaseFrame_P_2.Size = New System.Drawing.Size(56, 79)
		Ex_BaseFrame_P_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_P_2.TabIndex = 57
		Ex_BaseFrame_P_2.TabStop = False
		Ex_BaseFrame_P_2.Tag = "2"
		_lblComm_21.BackColor = System.Drawing.Color.Transparent
		_lblComm_21.Cursor = System.Windows.Forms.Cursors.Default
		_lblComm_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblComm_21.ForeColor = System.Drawing.SystemColors.ControlText
		_lblComm_21.Location = New System.Drawing.Point(145, 292)
		_lblComm_21.Name = "_lblComm_21"
		_lblComm_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblComm_21.Size = New System.Drawing.Size(55, 29)
		_lblComm_21.TabIndex = 47
		_lblComm_21.Text = "183cm H (18)"
		_lblComm_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_lblComm_20.BackColor = System.Drawing.Color.Transparent
		_lblComm_20.Cursor = System.Windows.Forms.Cursors.Default
		_lblComm_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblComm_20.ForeColor = System.Drawing.SystemColors.ControlText
		_lblComm_20.Location = New System.Drawing.Point(84, 292)
		_lblComm_20.Name = "_lblComm_20"
		_lblComm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblComm_20.Size = New System.Drawing.Size(52, 29)
		_lblComm_20.TabIndex = 46
		_lblComm_20.Text = "168cm H (17)"
		_lblComm_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_lblComm_17.BackColor = System.Drawing.Color.Transparent
		_lblComm_17.Cursor = System.Windows.Forms.Cursors.Default
		_lblComm_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblComm_17.ForeColor = System.Drawing.SystemColors.ControlText
		_lblComm_17.Location = New System.Drawing.Point(84, 145)
		_lblComm_17.Name = "_lblComm_17"
		_lblComm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblComm_17.Size = New System.Drawing.Size(55, 29)
		_lblComm_17.TabIndex = 45
		_lblComm_17.Text = "107cm H (11)"
		_lblComm_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_lblComm_18.BackColor = System.Drawing.Color.Transparent
		_lblComm_18.Cursor = System.Windows.Forms.Cursors.Default
		_lblComm_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblComm_18.ForeColor = System.Drawing.SystemColors.ControlText
		_lblComm_18.Location = New System.Drawing.Point(145, 145)
		_lblComm_18.Name = "_lblComm_18"
		_lblComm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblComm_18.Size = New System.Drawing.Size(52, 29)
		_lblComm_18.TabIndex = 44
		_lblComm_18.Text = "130cm H (13)"
		_lblComm_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_lblComm_19.BackColor = System.Drawing.Color.Transparent
		_lblComm_19.Cursor = System.Windows.Forms.Cursors.Default
		_lblComm_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblComm_19.ForeColor = System.Drawing.SystemColors.ControlText
		_lblComm_19.Location = New System.Drawing.Point(23, 292)
		_lblComm_19.Name = "_lblComm_19"
		_lblComm_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblComm_19.Size = New System.Drawing.Size(55, 29)
		_lblComm_19.TabIndex = 43
		_lblComm_19.Text = "152cm H (15)"
		_lblComm_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_lblComm_3.BackColor = System.Drawing.Color.Transparent
		_lblComm_3.Cursor = System.Windows.Forms.Cursors.Default
		_lblComm_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblComm_3.ForeColor = System.Drawing.SystemColors.ControlText
		_lblComm_3.Location = New System.Drawing.Point(23, 145)
		_lblComm_3.Name = "_lblComm_3"
		_lblComm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblComm_3.Size = New System.Drawing.Size(55, 29)
		_lblComm_3.TabIndex = 42
		_lblComm_3.Text = "91cm H (09)"
		_lblComm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		tbModular.BackColor = System.Drawing.Color.White
		tbModular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		tbModular.Controls.Add(Paneloptions3)
		tbModular.Controls.Add(Label106)
		tbModular.Controls.Add(Label96)
		tbModular.Controls.Add(Ex_BaseFrame_MP_4)
		tbModular.Controls.Add(Ex_BaseFrame_MP_6)
		tbModular.Controls.Add(Ex_BaseFrame_MP_0)
		tbModular.Controls.Add(Ex_BaseFrame_MP_2)
		tbModular.Controls.Add(Label100)
		tbModular.Controls.Add(Label101)
		tbModular.Controls.Add(Label103)
		tbModular.Location = New System.Drawing.Point(4, 22)
		tbModular.Name = "tbModular"
		tbModular.Size = New System.Drawing.Size(284, 359)
		tbModular.TabIndex = 1
		tbModular.Text = "MPM"
		Paneloptions3.Image = CType(resources.GetObject("Paneloptions3.Image"), System.Drawing.Image)
		Paneloptions3.Location = New System.Drawing.Point(266, 0)
		Paneloptions3.Name = "Paneloptions3"
		Paneloptions3.Size = New System.Drawing.Size(17, 16)
		Paneloptions3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Paneloptions3.TabIndex = 79
		Paneloptions3.TabStop = False
		Paneloptions3.Tag = "3"
		Paneloptions3.Visible = False
		Label106.AutoSize = True
		Label106.BackColor = System.Drawing.Color.Transparent
		Label106.Cursor = System.Windows.Forms.Cursors.Default
		Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label106.ForeColor = System.Drawing.SystemColors.ControlText
		Label106.Location = New System.Drawing.Point(71, 26)
		Label106.Name = "Label106"
		Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label106.Size = New System.Drawing.Size(141, 14)
		Label106.TabIndex = 80
		Label106.Text = "MPM - Modular Power Panel"
		Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label96.BackColor = System.Drawing.Color.Transparent
		Label96.Cursor = System.Windows.Forms.Cursors.Default
		Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label96.ForeColor = System.Drawing.SystemColors.ControlText
		Label96.Location = New System.Drawing.Point(203, 222)
		Label96.Name = "Label96"
		Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label96.Size = New System.Drawing.Size(55, 29)
		Label96.TabIndex = 78
		Label96.Text = "206cm H (21)"
		Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Ex_BaseFrame_MP_4.Cursor = System.Windows.Forms.Cursors.Hand
		Ex_BaseFrame_MP_4.Location = New System.Drawing.Point(144, 118)
		Ex_BaseFrame_MP_4.Name = "Ex_BaseFrame_MP_4"
		Ex_BaseFrame_MP_4.Size = New System.Drawing.Size(56, 102)
		Ex_BaseFrame_MP_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_MP_4.TabIndex = 76
		Ex_BaseFrame_MP_4.TabStop = False
		Ex_BaseFrame_MP_4.Tag = "4"
		Ex_BaseFrame_MP_6.Cursor = System.Windows.Forms.Cursors.Hand
		Ex_BaseFrame_MP_6.Location = New System.Drawing.Point(205, 96)
		Ex_BaseFrame_MP_6.Name = "Ex_BaseFrame_MP_6"
		Ex_BaseFrame_MP_6.Size = New System.Drawing.Size(56, 124)
		Ex_BaseFrame_MP_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_MP_6.TabIndex = 74
		Ex_BaseFrame_MP_6.TabStop = False
		Ex_BaseFrame_MP_6.Tag = "6"
		Ex_BaseFrame_MP_0.Cursor = System.Windows.Forms.Cursors.Hand
		Ex_BaseFrame_MP_0.Location = New System.Drawing.Point(22, 164)
		Ex_BaseFrame_MP_0.Name = "Ex_BaseFrame_MP_0"
		Ex_BaseFrame_MP_0.Size = New System.Drawing.Size(56, 56)
		Ex_BaseFrame_MP_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_MP_0.TabIndex = 73
		Ex_BaseFrame_MP_0.TabStop = False
		Ex_BaseFrame_MP_0.Tag = "0"
		Ex_BaseFrame_MP_2.Cursor = System.Windows.Forms.Cursors.Hand
		Ex_BaseFrame_MP_2.Location = New System.Drawing.Point(83, 141)
		Ex_BaseFrame_MP_2.Name = "Ex_BaseFrame_MP_2"
		Ex_BaseFrame_MP_2.Size = New System.Drawing.Size(56, 79)
		Ex_BaseFrame_MP_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_MP_2.TabIndex = 71
		Ex_BaseFrame_MP_2.TabStop = False
		Ex_BaseFrame_MP_2.Tag = "2"
		Label100.BackColor = System.Drawing.Color.Transparent
		Label100.Cursor = System.Windows.Forms.Cursors.Default
		Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label100.ForeColor = System.Drawing.SystemColors.ControlText
		Label100.Location = New System.Drawing.Point(84, 222)
		Label100.Name = "Label100"
		Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label100.Size = New System.Drawing.Size(55, 29)
		Label100.TabIndex = 68
		Label100.Text = "130cm H (13)"
		Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label101.BackColor = System.Drawing.Color.Transparent
		Label101.Cursor = System.Windows.Forms.Cursors.Default
		Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label101.ForeColor = System.Drawing.SystemColors.ControlText
		Label101.Location = New System.Drawing.Point(145, 222)
		Label101.Name = "Label101"
		Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label101.Size = New System.Drawing.Size(52, 29)
		Label101.TabIndex = 67
		Label101.Text = "168cm H (17)"
		Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label103.BackColor = System.Drawing.Color.Transparent
		Label103.Cursor = System.Windows.Forms.Cursors.Default
		Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label103.ForeColor = System.Drawing.SystemColors.ControlText
		Label103.Location = New System.Drawing.Point(23, 222)
		Label103.Name = "Label103"
		Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label103.Size = New System.Drawing.Size(55, 29)
		Label103.TabIndex = 65
		Label103.Text = "91cm H (09)"
		Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		tbSuper.BackColor = System.Drawing.Color.White
		tbSuper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		tbSuper.Controls.Add(Paneloptions0)
		tbSuper.Controls.Add(Label97)
		tbSuper.Controls.Add(Label102)
		tbSuper.Controls.Add(Ex_BaseFrame_X_4)
		tbSuper.Controls.Add(Ex_BaseFrame_X_6)
		tbSuper.Controls.Add(Ex_BaseFrame_X_0)
		tbSuper.Controls.Add(Ex_BaseFrame_X_2)
		tbSuper.Controls.Add(Label104)
		tbSuper.Controls.Add(Label105)
		tbSuper.Controls.Add(Label107)
		tbSuper.Location = New System.Drawing.Point(4, 22)
		tbSuper.Name = "tbSuper"
		tbSuper.Size = New System.Drawing.Size(284, 359)
		tbSuper.TabIndex = 2
		tbSuper.Text = "MPX"
		Paneloptions0.Image = CType(resources.GetObject("Paneloptions0.Image"), System.Drawing.Image)
		Paneloptions0.Location = New System.Drawing.Point(266, 0)
		Paneloptions0.Name = "Paneloptions0"
		Paneloptions0.Size = New System.Drawing.Size(17, 16)
		Paneloptions0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Paneloptions0.TabIndex = 89
		Paneloptions0.TabStop = False
		Paneloptions0.Tag = "0"
		Paneloptions0.Visible = False
		Label97.AutoSize = True
		Label97.BackColor = System.Drawing.Color.Transparent
		Label97.Cursor = System.Windows.Forms.Cursors.Default
		Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label97.ForeColor = System.Drawing.SystemColors.ControlText
		Label97.Location = New System.Drawing.Point(93, 26)
		Label97.Name = "Label97"
		Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label97.Size = New System.Drawing.Size(96, 14)
		Label97.TabIndex = 90
		Label97.Text = "MPX - Super Panel"
		Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label102.BackColor = System.Drawing.Color.Transparent
		Label102.Cursor = System.Windows.Forms.Cursors.Default
		Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label102.ForeColor = System.Drawing.SystemColors.ControlText
		Label102.Location = New System.Drawing.Point(203, 222)
		Label102.Name = "Label102"
		Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label102.Size = New System.Drawing.Size(55, 29)
		Label102.TabIndex = 88
		Label102.Text = "206cm H (21)"
		Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Ex_BaseFrame_X_4.Cursor = System.Windows.Forms.Cursors.Hand
		Ex_BaseFrame_X_4.Location = New System.Drawing.Point(144, 118)
		Ex_BaseFrame_X_4.Name = "Ex_BaseFrame_X_4"
		Ex_BaseFrame_X_4.Size = New System.Drawing.Size(56, 102)
		Ex_BaseFrame_X_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_X_4.TabIndex = 87
		Ex_BaseFrame_X_4.TabStop = False
		Ex_BaseFrame_X_4.Tag = "4"
		Ex_BaseFrame_X_6.Cursor = System.Windows.Forms.Cursors.Hand
		Ex_BaseFrame_X_6.Location = New System.Drawing.Point(205, 96)
		Ex_BaseFrame_X_6.Name = "Ex_BaseFrame_X_6"
		Ex_BaseFrame_X_6.Size = New System.Drawing.Size(56, 124)
		Ex_BaseFrame_X_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_X_6.TabIndex = 86
		Ex_BaseFrame_X_6.TabStop = False
		Ex_BaseFrame_X_6.Tag = "6"
		Ex_BaseFrame_X_0.Cursor = System.Windows.Forms.Cursors.Hand
		Ex_BaseFrame_X_0.Location = New System.Drawing.Point(22, 164)
		Ex_BaseFrame_X_0.Name = "Ex_BaseFrame_X_0"
		Ex_BaseFrame_X_0.Size = New System.Drawing.Size(56, 56)
		Ex_BaseFrame_X_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_X_0.TabIndex = 85
		Ex_BaseFrame_X_0.TabStop = False
		Ex_BaseFrame_X_0.Tag = "0"
		Ex_BaseFrame_X_2.Cursor = System.Windows.Forms.Cursors.Hand
		Ex_BaseFrame_X_2.Location = New System.Drawing.Point(83, 141)
		Ex_BaseFrame_X_2.Name = "Ex_BaseFrame_X_2"
		Ex_BaseFrame_X_2.Size = New System.Drawing.Size(56, 79)
		Ex_BaseFrame_X_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Ex_BaseFrame_X_2.TabIndex = 84
		Ex_BaseFrame_X_2.TabStop = False
		Ex_BaseFrame_X_2.Tag = "2"
		Label104.BackColor = System.Drawing.Color.Transparent
		Label104.Cursor = System.Windows.Forms.Cursors.Default
		Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label104.ForeColor = System.Drawing.SystemColors.ControlText
		Label104.Location = New System.Drawing.Point(84, 222)
		Label104.Name = "Label104"
		Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label104.Size = New System.Drawing.Size(55, 29)
		Label104.TabIndex = 83
		Label104.Text = "130cm H (13)"
		Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label105.BackColor = System.Drawing.Color.Transparent
		Label105.Cursor = System.Windows.Forms.Cursors.Default
		Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label105.ForeColor = System.Drawing.SystemColors.ControlText
		Label105.Location = New System.Drawing.Point(145, 222)
		Label105.Name = "Label105"
		Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label105.Size = New System.Drawing.Size(52, 29)
		Label105.TabIndex = 82
		Label105.Text = "168cm H (17)"
		Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label107.BackColor = System.Drawing.Color.Transparent
		Label107.Cursor = System.Windows.Forms.Cursors.Default
		Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label107.ForeColor = System.Drawing.SystemColors.ControlText
		Label107.Location = New System.Drawing.Point(23, 222)
		Label107.Name = "Label107"
		Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label107.Size = New System.Drawing.Size(55, 29)
		Label107.TabIndex = 81
		Label107.Text = "91cm H (09)"
		Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Tab_Page12.Controls.Add(TabPage6)
		Tab_Page12.Controls.Add(TabPage7)
		Tab_Page12.Controls.Add(TabPage17)
		Tab_Page12.Location = New System.Drawing.Point(378, 62)
		Tab_Page12.Name = "Tab_Page12"
		Tab_Page12.Padding = New System.Drawing.Point(5, 3)
		Tab_Page12.SelectedIndex = 0
		Tab_Page12.Size = New System.Drawing.Size(292, 385)
		Tab_Page12.TabIndex = 48
		Tab_Page12.TabStop = False
		Tab_Page12.Tag = "12"
		TabPage6.AutoScroll = True
		TabPage6.BackColor = System.Drawing.Color.White
		TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		TabPage6.Controls.Add(Ex_AccessDoor__AD)
		TabPage6.Controls.Add(Ex_AccessDoor_ADH)
		TabPage6.Controls.Add(Label93)
		TabPage6.Controls.Add(Label113)
		TabPage6.Location = New System.Drawing.Point(4, 22)
		TabPage6.Name = "TabPage6"
		TabPage6.Padding = New System.Windows.Forms.Padding(3)
		TabPage6.Size = New System.Drawing.Size(284, 359)
		TabPage6.TabIndex = 0
		TabPage6.Text = "Access Door"
		Label93.AutoSize = True
		Label93.BackColor = System.Drawing.Color.Transparent
		Label93.Location = New System.Drawing.Point(15, 143)
		Label93.Name = "Label93"
		Label93.Size = New System.Drawing.Size(132, 13)
		Label93.TabIndex = 43
		Label93.Text = "Split Access Door (MADH)"
		Label113.AutoSize = True
		Label113.BackColor = System.Drawing.Color.Transparent
		Label113.Location = New System.Drawing.Point(14, 36)
		Label113.Name = "Label113"
		Label113.Size = New System.Drawing.Size(101, 13)
		Label113.TabIndex = 42
		Label113.Text = "Access Door (MAD)"
		TabPage7.BackColor = System.Drawing.Color.White
		TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		TabPage7.Controls.Add(Ex_AccessDoor_APC)
		TabPage7.Controls.Add(Ex_AccessDoor_APD)
		TabPage7.Controls.Add(Ex_AccessDoor_AEC)
		TabPage7.Controls.Add(Ex_AccessDoor_AED)
		TabPage7.Controls.Add(Label114)
		TabPage7.Controls.Add(Label80)
		TabPage7.Controls.Add(Label81)
		TabPage7.Controls.Add(Label92)
	End Sub
#End Region
End Class
