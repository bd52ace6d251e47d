Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.tbSegmentedrail.Padding = New System.Windows.Forms.Padding(3)
        Me.tbSegmentedrail.Size = New System.Drawing.Size(302, 349)
        Me.tbSegmentedrail.TabIndex = 3
        Me.tbSegmentedrail.Text = "Segmented  Rail"
        '
        'Ex_SegmentedRail3
        '
        Me.Ex_SegmentedRail3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_SegmentedRail3.Image = My.Resources.Resources.SegmentedRail66
        Me.Ex_SegmentedRail3.Location = New System.Drawing.Point(203, 200)
        Me.Ex_SegmentedRail3.Name = "Ex_SegmentedRail3"
        Me.Ex_SegmentedRail3.Size = New System.Drawing.Size(56, 103)
        Me.Ex_SegmentedRail3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SegmentedRail3.TabIndex = 118
        Me.Ex_SegmentedRail3.TabStop = False
        Me.Ex_SegmentedRail3.Tag = "3"
        '
        'Ex_SegmentedRail2
        '
        Me.Ex_SegmentedRail2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_SegmentedRail2.Image = My.Resources.Resources.SegmentedRail51
        Me.Ex_SegmentedRail2.Location = New System.Drawing.Point(23, 223)
        Me.Ex_SegmentedRail2.Name = "Ex_SegmentedRail2"
        Me.Ex_SegmentedRail2.Size = New System.Drawing.Size(56, 80)
        Me.Ex_SegmentedRail2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SegmentedRail2.TabIndex = 117
        Me.Ex_SegmentedRail2.TabStop = False
        Me.Ex_SegmentedRail2.Tag = "2"
        '
        'Ex_SegmentedRail1
        '
        Me.Ex_SegmentedRail1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_SegmentedRail1.Image = My.Resources.Resources.SegmentedRail42
        Me.Ex_SegmentedRail1.Location = New System.Drawing.Point(203, 81)
        Me.Ex_SegmentedRail1.Name = "Ex_SegmentedRail1"
        Me.Ex_SegmentedRail1.Size = New System.Drawing.Size(56, 70)
        Me.Ex_SegmentedRail1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SegmentedRail1.TabIndex = 116
        Me.Ex_SegmentedRail1.TabStop = False
        Me.Ex_SegmentedRail1.Tag = "1"
        '
        'Ex_SegmentedRail0
        '
        Me.Ex_SegmentedRail0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_SegmentedRail0.Image = My.Resources.Resources.SegmentedRail36
        Me.Ex_SegmentedRail0.Location = New System.Drawing.Point(113, 96)
        Me.Ex_SegmentedRail0.Name = "Ex_SegmentedRail0"
        Me.Ex_SegmentedRail0.Size = New System.Drawing.Size(56, 55)
        Me.Ex_SegmentedRail0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SegmentedRail0.TabIndex = 115
        Me.Ex_SegmentedRail0.TabStop = False
        Me.Ex_SegmentedRail0.Tag = "0"
        '
        'Ex_SegmentedRail5
        '
        Me.Ex_SegmentedRail5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_SegmentedRail5.Image = My.Resources.Resources.SegmentedRail150
        Me.Ex_SegmentedRail5.Location = New System.Drawing.Point(113, 210)
        Me.Ex_SegmentedRail5.Name = "Ex_SegmentedRail5"
        Me.Ex_SegmentedRail5.Size = New System.Drawing.Size(56, 93)
        Me.Ex_SegmentedRail5.TabIndex = 104
        Me.Ex_SegmentedRail5.TabStop = False
        Me.Ex_SegmentedRail5.Tag = "5"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label165.Location = New System.Drawing.Point(100, 310)
        Me.Label165.Name = "Label165"
        Me.Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label165.Size = New System.Drawing.Size(82, 14)
        Me.Label165.TabIndex = 103
        Me.Label165.Text = """15"" (152cm  h)"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label166.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label166.Location = New System.Drawing.Point(192, 310)
        Me.Label166.Name = "Label166"
        Me.Label166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label166.Size = New System.Drawing.Size(79, 14)
        Me.Label166.TabIndex = 102
        Me.Label166.Text = """17"" (167cm h)"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label195.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label195.Location = New System.Drawing.Point(190, 157)
        Me.Label195.Name = "Label195"
        Me.Label195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label195.Size = New System.Drawing.Size(82, 14)
        Me.Label195.TabIndex = 97
        Me.Label195.Text = """11"" (106cm  h)"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label196.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label196.Location = New System.Drawing.Point(10, 310)
        Me.Label196.Name = "Label196"
        Me.Label196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label196.Size = New System.Drawing.Size(82, 14)
        Me.Label196.TabIndex = 96
        Me.Label196.Text = """13"" (130cm  h)"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label197.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label197.Location = New System.Drawing.Point(103, 157)
        Me.Label197.Name = "Label197"
        Me.Label197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label197.Size = New System.Drawing.Size(76, 14)
        Me.Label197.TabIndex = 95
        Me.Label197.Text = """09"" (91cm  h)"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelOptions4
        '
        Me.PanelOptions4.Location = New System.Drawing.Point(281, 1)
        Me.PanelOptions4.Name = "PanelOptions4"
        Me.PanelOptions4.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions4.TabIndex = 92
        Me.PanelOptions4.TabStop = False
        Me.PanelOptions4.Tag = "4"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(54, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(190, 14)
        Me.Label48.TabIndex = 91
        Me.Label48.Text = "Segmented - ""08"" Rail Panels (MKP_L)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ex_Laminate_FS13
        '
        Me.ex_Laminate_FS13.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FS13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FS13.Image = CType(resources.GetObject("ex_Laminate_FS13.Image"), System.Drawing.Image)
        Me.ex_Laminate_FS13.Location = New System.Drawing.Point(280, 156)
        Me.ex_Laminate_FS13.Name = "ex_Laminate_FS13"
        Me.ex_Laminate_FS13.Size = New System.Drawing.Size(115, 150)
        Me.ex_Laminate_FS13.TabIndex = 69
        Me.ex_Laminate_FS13.TabStop = False
        Me.ex_Laminate_FS13.Tag = "13"
        Me.ex_Laminate_FS13.Visible = False
        '
        'ex_Laminate_FS4
        '
        Me.ex_Laminate_FS4.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FS4.Image = CType(resources.GetObject("ex_Laminate_FS4.Image"), System.Drawing.Image)
        Me.ex_Laminate_FS4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Laminate_FS4.Name = "ex_Laminate_FS4"
        Me.ex_Laminate_FS4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Laminate_FS4.TabIndex = 59
        Me.ex_Laminate_FS4.TabStop = False
        Me.ex_Laminate_FS4.Tag = "4"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.BackColor = System.Drawing.Color.Transparent
        Me.Label277.Location = New System.Drawing.Point(295, 311)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(85, 13)
        Me.Label277.TabIndex = 70
        Me.Label277.Text = """120"" (130cm h)"
        Me.Label277.Visible = False
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Location = New System.Drawing.Point(17, 7)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(278, 13)
        Me.Label275.TabIndex = 65
        Me.Label275.Text = "Laminate Elements - Floor-Flush Corridor Width (MKEAFC)"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.Color.Transparent
        Me.Label269.Location = New System.Drawing.Point(34, 311)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(82, 13)
        Me.Label269.TabIndex = 63
        Me.Label269.Text = """080"" (91cm  h)"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.Color.Transparent
        Me.Label267.Location = New System.Drawing.Point(165, 122)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(82, 13)
        Me.Label267.TabIndex = 68
        Me.Label267.Text = """060"" (76cm  h)"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.BackColor = System.Drawing.Color.Transparent
        Me.Label270.Location = New System.Drawing.Point(43, 7)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(208, 13)
        Me.Label270.TabIndex = 58
        Me.Label270.Text = "Laminate Elements - Floor-Flush (MKEAFS)"
        '
        'ex_Laminate_FS9
        '
        Me.ex_Laminate_FS9.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FS9.Image = CType(resources.GetObject("ex_Laminate_FS9.Image"), System.Drawing.Image)
        Me.ex_Laminate_FS9.Location = New System.Drawing.Point(18, 200)
        Me.ex_Laminate_FS9.Name = "ex_Laminate_FS9"
        Me.ex_Laminate_FS9.Size = New System.Drawing.Size(115, 106)
        Me.ex_Laminate_FS9.TabIndex = 60
        Me.ex_Laminate_FS9.TabStop = False
        Me.ex_Laminate_FS9.Tag = "9"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Location = New System.Drawing.Point(34, 95)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(82, 13)
        Me.Label271.TabIndex = 62
        Me.Label271.Text = """040"" (48cm  h)"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Location = New System.Drawing.Point(34, 311)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(82, 13)
        Me.Label274.TabIndex = 70
        Me.Label274.Text = """080"" (91cm  h)"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Location = New System.Drawing.Point(165, 122)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(82, 13)
        Me.Label272.TabIndex = 73
        Me.Label272.Text = """060"" (76cm  h)"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Location = New System.Drawing.Point(34, 95)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(82, 13)
        Me.Label276.TabIndex = 69
        Me.Label276.Text = """040"" (48cm  h)"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Location = New System.Drawing.Point(165, 311)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(82, 13)
        Me.Label273.TabIndex = 71
        Me.Label273.Text = """90"" (106cm  h)"
        '
        'ex_Laminate_FS7
        '
        Me.ex_Laminate_FS7.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FS7.Image = CType(resources.GetObject("ex_Laminate_FS7.Image"), System.Drawing.Image)
        Me.ex_Laminate_FS7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Laminate_FS7.Name = "ex_Laminate_FS7"
        Me.ex_Laminate_FS7.Size = New System.Drawing.Size(115, 88)
        Me.ex_Laminate_FS7.TabIndex = 67
        Me.ex_Laminate_FS7.TabStop = False
        Me.ex_Laminate_FS7.Tag = "7"
        '
        'ex_Laminate_FSC4
        '
        Me.ex_Laminate_FSC4.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FSC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FSC4.Image = CType(resources.GetObject("ex_Laminate_FSC4.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Laminate_FSC4.Name = "ex_Laminate_FSC4"
        Me.ex_Laminate_FSC4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Laminate_FSC4.TabIndex = 66
        Me.ex_Laminate_FSC4.TabStop = False
        Me.ex_Laminate_FSC4.Tag = "4"
        '
        'Tab_Page13
        '
        Me.Tab_Page13.Controls.Add(Me.TabPage19)
        Me.Tab_Page13.Controls.Add(Me.TabPage30)
        Me.Tab_Page13.Controls.Add(Me.TabPage22)
        Me.Tab_Page13.Controls.Add(Me.TabPage28)
        Me.Tab_Page13.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page13.Name = "Tab_Page13"
        Me.Tab_Page13.Padding = New System.Drawing.Point(18, 3)
        Me.Tab_Page13.SelectedIndex = 0
        Me.Tab_Page13.ShowToolTips = True
        Me.Tab_Page13.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page13.TabIndex = 91
        Me.Tab_Page13.TabStop = False
        Me.Tab_Page13.Tag = "13"
        '
        'ex_Laminate_FSC7
        '
        Me.ex_Laminate_FSC7.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FSC7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FSC7.Image = CType(resources.GetObject("ex_Laminate_FSC7.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Laminate_FSC7.Name = "ex_Laminate_FSC7"
        Me.ex_Laminate_FSC7.Size = New System.Drawing.Size(115, 88)
        Me.ex_Laminate_FSC7.TabIndex = 72
        Me.ex_Laminate_FSC7.TabStop = False
        Me.ex_Laminate_FSC7.Tag = "7"
        '
        'ex_Laminate_FSC11
        '
        Me.ex_Laminate_FSC11.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FSC11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FSC11.Image = CType(resources.GetObject("ex_Laminate_FSC11.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC11.Location = New System.Drawing.Point(149, 183)
        Me.ex_Laminate_FSC11.Name = "ex_Laminate_FSC11"
        Me.ex_Laminate_FSC11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Laminate_FSC11.TabIndex = 68
        Me.ex_Laminate_FSC11.TabStop = False
        Me.ex_Laminate_FSC11.Tag = "11"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.BackColor = System.Drawing.Color.Transparent
        Me.Label279.Location = New System.Drawing.Point(295, 311)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(85, 13)
        Me.Label279.TabIndex = 75
        Me.Label279.Text = """120"" (130cm h)"
        Me.Label279.Visible = False
        '
        'ex_Laminate_FSC9
        '
        Me.ex_Laminate_FSC9.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FSC9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FSC9.Image = CType(resources.GetObject("ex_Laminate_FSC9.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC9.Location = New System.Drawing.Point(18, 200)
        Me.ex_Laminate_FSC9.Name = "ex_Laminate_FSC9"
        Me.ex_Laminate_FSC9.Size = New System.Drawing.Size(115, 106)
        Me.ex_Laminate_FSC9.TabIndex = 67
        Me.ex_Laminate_FSC9.TabStop = False
        Me.ex_Laminate_FSC9.Tag = "9"
        '
        'ex_Laminate_FS11
        '
        Me.ex_Laminate_FS11.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FS11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FS11.Image = CType(resources.GetObject("ex_Laminate_FS11.Image"), System.Drawing.Image)
        Me.ex_Laminate_FS11.Location = New System.Drawing.Point(149, 183)
        Me.ex_Laminate_FS11.Name = "ex_Laminate_FS11"
        Me.ex_Laminate_FS11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Laminate_FS11.TabIndex = 61
        Me.ex_Laminate_FS11.TabStop = False
        Me.ex_Laminate_FS11.Tag = "11"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.BackColor = System.Drawing.Color.Transparent
        Me.Label268.Location = New System.Drawing.Point(165, 311)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(82, 13)
        Me.Label268.TabIndex = 64
        Me.Label268.Text = """90"" (106cm  h)"
        '
        'ex_Laminate_FSC13
        '
        Me.ex_Laminate_FSC13.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FSC13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FSC13.Image = CType(resources.GetObject("ex_Laminate_FSC13.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC13.Location = New System.Drawing.Point(280, 156)
        Me.ex_Laminate_FSC13.Name = "ex_Laminate_FSC13"
        Me.ex_Laminate_FSC13.Size = New System.Drawing.Size(115, 150)
        Me.ex_Laminate_FSC13.TabIndex = 74
        Me.ex_Laminate_FSC13.TabStop = False
        Me.ex_Laminate_FSC13.Tag = "13"
        Me.ex_Laminate_FSC13.Visible = False
        '
        'TabPage7
        '
        Me.TabPage7.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS13)
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS4)
        Me.TabPage7.Controls.Add(Me.Label277)
        Me.TabPage7.Controls.Add(Me.Label269)
        Me.TabPage7.Controls.Add(Me.Label267)
        Me.TabPage7.Controls.Add(Me.Label270)
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS9)
        Me.TabPage7.Controls.Add(Me.Label271)
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS7)
        Me.TabPage7.Controls.Add(Me.Label268)
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS11)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(302, 349)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "MKEAFS"
        Me.TabPage7.ToolTipText = "Symmetric Glazed Elements - Corridor (MKETCW)"
        '
        'Tab_Page12
        '
        Me.Tab_Page12.Controls.Add(Me.TabPage7)
        Me.Tab_Page12.Controls.Add(Me.TabPage23)
        Me.Tab_Page12.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(55, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.ShowToolTips = True
        Me.Tab_Page12.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page12.TabIndex = 196
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        '
        'TabPage23
        '
        Me.TabPage23.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage23.BackColor = System.Drawing.Color.White
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC13)
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC9)
        Me.TabPage23.Controls.Add(Me.Label279)
        Me.TabPage23.Controls.Add(Me.Label275)
        Me.TabPage23.Controls.Add(Me.Label274)
        Me.TabPage23.Controls.Add(Me.Label272)
        Me.TabPage23.Controls.Add(Me.Label276)
        Me.TabPage23.Controls.Add(Me.Label273)
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC4)
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC11)
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC7)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(302, 349)
        Me.TabPage23.TabIndex = 4
        Me.TabPage23.Text = "MKEAFC"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(30, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 14)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Outside"
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideLabel.Controls.Add(Me.Label17)
        Me.pnlSideLabel.Controls.Add(Me.Label57)
        Me.pnlSideLabel.Controls.Add(Me.lblDoorSwing)
        Me.pnlSideLabel.Location = New System.Drawing.Point(1, 323)
        Me.pnlSideLabel.Name = "pnlSideLabel"
        Me.pnlSideLabel.Size = New System.Drawing.Size(240, 16)
        Me.pnlSideLabel.TabIndex = 103
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(168, 1)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Inside"
        '
        'lblDoorSwing
        '
        Me.lblDoorSwing.AutoSize = True
        Me.lblDoorSwing.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblDoorSwing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoorSwing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoorSwing.ForeColor = System.Drawing.Color.DarkRed
        Me.lblDoorSwing.Location = New System.Drawing.Point(114, 1)
        Me.lblDoorSwing.Name = "lblDoorSwing"
        Me.lblDoorSwing.Size = New System.Drawing.Size(14, 14)
        Me.lblDoorSwing.TabIndex = 170
        Me.lblDoorSwing.Text = "L"
        Me.lblDoorSwing.Visible = False
        '
        'lblAddOnNumber45
        '
        Me.lblAddOnNumber45.AutoSize = True
        Me.lblAddOnNumber45.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber45.Location = New System.Drawing.Point(235, 159)
        Me.lblAddOnNumber45.Name = "lblAddOnNumber45"
        Me.lblAddOnNumber45.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber45.TabIndex = 45
        Me.lblAddOnNumber45.Tag = "6"
        Me.lblAddOnNumber45.Text = "0"
        '
        'Ex_AddFrame_45
        '
        Me.Ex_AddFrame_45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_45.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_45.Location = New System.Drawing.Point(121, 151)
        Me.Ex_AddFrame_45.Name = "Ex_AddFrame_45"
        Me.Ex_AddFrame_45.Size = New System.Drawing.Size(56, 28)
        Me.Ex_AddFrame_45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_45.TabIndex = 39
        Me.Ex_AddFrame_45.TabStop = False
        Me.Ex_AddFrame_45.Tag = "6"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(235, 8)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(14, 13)
        Me.Label292.TabIndex = 44
        Me.Label292.Text = "#"
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTopTrimOption.Location = New System.Drawing.Point(216, 2)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 183
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Silver
        Me.Label291.Location = New System.Drawing.Point(220, 1)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(1, 310)
        Me.Label291.TabIndex = 43
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.No
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton2.FlatAppearance.BorderSize = 2
        Me.RadioButton2.Location = New System.Drawing.Point(663, 30)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(58, 30)
        Me.RadioButton2.TabIndex = 195
        Me.RadioButton2.Tag = "4"
        Me.ToolTip.SetToolTip(Me.RadioButton2, "Wood Elements (MKEWD, MKEWDC, MKEAFS, MKEAFC)")
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'lblAddOnNumber0
        '
        Me.lblAddOnNumber0.AutoSize = True
        Me.lblAddOnNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber0.Location = New System.Drawing.Point(612, 471)
        Me.lblAddOnNumber0.Name = "lblAddOnNumber0"
        Me.lblAddOnNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber0.TabIndex = 4
        Me.lblAddOnNumber0.Tag = "1"
        Me.lblAddOnNumber0.Text = "0"
        Me.lblAddOnNumber0.Visible = False
        '
        'Label290
        '
        Me.Label290.Location = New System.Drawing.Point(11, 145)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(56, 28)
        Me.Label290.TabIndex = 42
        Me.Label290.Text = "  ""045"" (46cm  h)"
        '
        'lblAddOnNumber2
        '
        Me.lblAddOnNumber2.AutoSize = True
        Me.lblAddOnNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber2.Location = New System.Drawing.Point(426, 245)
        Me.lblAddOnNumber2.Name = "lblAddOnNumber2"
        Me.lblAddOnNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber2.TabIndex = 3
        Me.lblAddOnNumber2.Tag = "4"
        Me.lblAddOnNumber2.Text = "0"
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.Silver
        Me.Label289.Location = New System.Drawing.Point(0, 133)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(270, 1)
        Me.Label289.TabIndex = 41
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(390, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 30)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Non-Symmetric     (MKPOF)"
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(11, 40)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(56, 28)
        Me.Label127.TabIndex = 38
        Me.Label127.Text = "  ""025"" (23cm  h)"
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Silver
        Me.Label137.Location = New System.Drawing.Point(394, 22)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(1, 310)
        Me.Label137.TabIndex = 18
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Silver
        Me.Label121.Location = New System.Drawing.Point(0, 75)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(270, 1)
        Me.Label121.TabIndex = 35
        '
        'lblAddOnNumber1
        '
        Me.lblAddOnNumber1.AutoSize = True
        Me.lblAddOnNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber1.Location = New System.Drawing.Point(656, 468)
        Me.lblAddOnNumber1.Name = "lblAddOnNumber1"
        Me.lblAddOnNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber1.TabIndex = 5
        Me.lblAddOnNumber1.Tag = "2"
        Me.lblAddOnNumber1.Text = "0"
        Me.lblAddOnNumber1.Visible = False
        '
        'Ex_AddFrame_25
        '
        Me.Ex_AddFrame_25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_25.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_25.Location = New System.Drawing.Point(121, 46)
        Me.Ex_AddFrame_25.Name = "Ex_AddFrame_25"
        Me.Ex_AddFrame_25.Size = New System.Drawing.Size(56, 16)
        Me.Ex_AddFrame_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_25.TabIndex = 36
        Me.Ex_AddFrame_25.TabStop = False
        Me.Ex_AddFrame_25.Tag = "7"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(36, 13)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(240, 13)
        Me.Label50.TabIndex = 81
        Me.Label50.Text = "Double Architectural Glazed Elements (MKEGDS)"
        '
        'Ex_DoubleArchGlazed15
        '
        Me.Ex_DoubleArchGlazed15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazed15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazed15.Image = CType(resources.GetObject("Ex_DoubleArchGlazed15.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazed15.Location = New System.Drawing.Point(33, 56)
        Me.Ex_DoubleArchGlazed15.Name = "Ex_DoubleArchGlazed15"
        Me.Ex_DoubleArchGlazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleArchGlazed15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazed15.TabIndex = 69
        Me.Ex_DoubleArchGlazed15.TabStop = False
        Me.Ex_DoubleArchGlazed15.Tag = "3"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Location = New System.Drawing.Point(49, 101)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(82, 13)
        Me.Label75.TabIndex = 70
        Me.Label75.Text = """040"" (38cm  h)"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(19, 8)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(38, 13)
        Me.Label250.TabIndex = 34
        Me.Label250.Text = "Height"
        '
        'Ex_DoubleArchGlazed30
        '
        Me.Ex_DoubleArchGlazed30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazed30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazed30.Image = CType(resources.GetObject("Ex_DoubleArchGlazed30.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazed30.Location = New System.Drawing.Point(33, 222)
        Me.Ex_DoubleArchGlazed30.Name = "Ex_DoubleArchGlazed30"
        Me.Ex_DoubleArchGlazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleArchGlazed30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazed30.TabIndex = 73
        Me.Ex_DoubleArchGlazed30.TabStop = False
        Me.Ex_DoubleArchGlazed30.Tag = "8"
        '
        'lblAddOnNumber60
        '
        Me.lblAddOnNumber60.AutoSize = True
        Me.lblAddOnNumber60.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber60.Location = New System.Drawing.Point(235, 212)
        Me.lblAddOnNumber60.Name = "lblAddOnNumber60"
        Me.lblAddOnNumber60.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber60.TabIndex = 33
        Me.lblAddOnNumber60.Tag = "4"
        Me.lblAddOnNumber60.Text = "0"
        '
        'lblAddOnNumber6
        '
        Me.lblAddOnNumber6.AutoSize = True
        Me.lblAddOnNumber6.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber6.Location = New System.Drawing.Point(426, 58)
        Me.lblAddOnNumber6.Name = "lblAddOnNumber6"
        Me.lblAddOnNumber6.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber6.TabIndex = 37
        Me.lblAddOnNumber6.Tag = "1"
        Me.lblAddOnNumber6.Text = "0"
        '
        'Ex_AddFrame_60
        '
        Me.Ex_AddFrame_60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_60.Location = New System.Drawing.Point(121, 200)
        Me.Ex_AddFrame_60.Name = "Ex_AddFrame_60"
        Me.Ex_AddFrame_60.Size = New System.Drawing.Size(56, 36)
        Me.Ex_AddFrame_60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_60.TabIndex = 32
        Me.Ex_AddFrame_60.TabStop = False
        Me.Ex_AddFrame_60.Tag = "4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(125, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "MKPOW"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 260)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 28)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "  ""080"" (76cm  h)"
        '
        'lblAddOnNumber40
        '
        Me.lblAddOnNumber40.AutoSize = True
        Me.lblAddOnNumber40.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber40.Location = New System.Drawing.Point(235, 98)
        Me.lblAddOnNumber40.Name = "lblAddOnNumber40"
        Me.lblAddOnNumber40.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber40.TabIndex = 28
        Me.lblAddOnNumber40.Tag = "3"
        Me.lblAddOnNumber40.Text = "0"
        '
        'lblAddOnNumber80
        '
        Me.lblAddOnNumber80.AutoSize = True
        Me.lblAddOnNumber80.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber80.Location = New System.Drawing.Point(235, 277)
        Me.lblAddOnNumber80.Name = "lblAddOnNumber80"
        Me.lblAddOnNumber80.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber80.TabIndex = 27
        Me.lblAddOnNumber80.Tag = "5"
        Me.lblAddOnNumber80.Text = "0"
        '
        'Ex_AddFrame_80
        '
        Me.Ex_AddFrame_80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_80.Location = New System.Drawing.Point(121, 260)
        Me.Ex_AddFrame_80.Name = "Ex_AddFrame_80"
        Me.Ex_AddFrame_80.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_80.TabIndex = 25
        Me.Ex_AddFrame_80.TabStop = False
        Me.Ex_AddFrame_80.Tag = "5"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Location = New System.Drawing.Point(69, 7)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(132, 13)
        Me.Label157.TabIndex = 68
        Me.Label157.Text = "Glazed Elements (MKETS)"
        Me.ToolTip.SetToolTip(Me.Label157, "Glazed Elements (KETS,KETW,KETCW,KETDS,KETDW,KETDCW))")
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(88, 7)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(124, 13)
        Me.Label278.TabIndex = 35
        Me.Label278.Text = "Symmetric Panel Add-On"
        '
        'pnlAddOn
        '
        Me.pnlAddOn.BackColor = System.Drawing.Color.Transparent
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber45)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_45)
        Me.pnlAddOn.Controls.Add(Me.Label292)
        Me.pnlAddOn.Controls.Add(Me.Label291)
        Me.pnlAddOn.Controls.Add(Me.Label290)
        Me.pnlAddOn.Controls.Add(Me.Label289)
        Me.pnlAddOn.Controls.Add(Me.Label127)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_25)
        Me.pnlAddOn.Controls.Add(Me.Label121)
        Me.pnlAddOn.Controls.Add(Me.Label250)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber60)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_60)
        Me.pnlAddOn.Controls.Add(Me.Label6)
        Me.pnlAddOn.Controls.Add(Me.Label5)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber40)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber80)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_80)
        Me.pnlAddOn.Controls.Add(Me.Label139)
        Me.pnlAddOn.Controls.Add(Me.Label140)
        Me.pnlAddOn.Controls.Add(Me.Label138)
        Me.pnlAddOn.Controls.Add(Me.Label134)
        Me.pnlAddOn.Controls.Add(Me.Label133)
        Me.pnlAddOn.Controls.Add(Me.Label132)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_40)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber25)
        Me.pnlAddOn.Location = New System.Drawing.Point(15, 28)
        Me.pnlAddOn.Name = "pnlAddOn"
        Me.pnlAddOn.Size = New System.Drawing.Size(270, 313)
        Me.pnlAddOn.TabIndex = 49
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(14, 200)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(56, 28)
        Me.Label139.TabIndex = 20
        Me.Label139.Text = "  ""060"" (61cm  h)"
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(12, 90)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(56, 28)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "  ""040"" (38cm  h)"
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Silver
        Me.Label138.Location = New System.Drawing.Point(80, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(1, 310)
        Me.Label138.TabIndex = 17
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Silver
        Me.Label134.Location = New System.Drawing.Point(0, 249)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(270, 1)
        Me.Label134.TabIndex = 14
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Silver
        Me.Label133.Location = New System.Drawing.Point(5, 191)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(270, 1)
        Me.Label133.TabIndex = 13
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Silver
        Me.Label132.Location = New System.Drawing.Point(0, 30)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(270, 1)
        Me.Label132.TabIndex = 12
        '
        'Ex_AddFrame_40
        '
        Me.Ex_AddFrame_40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_40.Location = New System.Drawing.Point(121, 91)
        Me.Ex_AddFrame_40.Name = "Ex_AddFrame_40"
        Me.Ex_AddFrame_40.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_40.TabIndex = 0
        Me.Ex_AddFrame_40.TabStop = False
        Me.Ex_AddFrame_40.Tag = "3"
        '
        'lblAddOnNumber25
        '
        Me.lblAddOnNumber25.AutoSize = True
        Me.lblAddOnNumber25.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber25.Location = New System.Drawing.Point(235, 48)
        Me.lblAddOnNumber25.Name = "lblAddOnNumber25"
        Me.lblAddOnNumber25.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber25.TabIndex = 40
        Me.lblAddOnNumber25.Tag = "7"
        Me.lblAddOnNumber25.Text = "0"
        '
        'KPO
        '
        Me.KPO.BackColor = System.Drawing.Color.White
        Me.KPO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KPO.Controls.Add(Me.Label278)
        Me.KPO.Controls.Add(Me.pnlAddOn)
        Me.KPO.Controls.Add(Me.lblAddOnNumber6)
        Me.KPO.Controls.Add(Me.lblAddOnNumber2)
        Me.KPO.Controls.Add(Me.Label10)
        Me.KPO.Controls.Add(Me.Label137)
        Me.KPO.Location = New System.Drawing.Point(4, 22)
        Me.KPO.Name = "KPO"
        Me.KPO.Padding = New System.Windows.Forms.Padding(3)
        Me.KPO.Size = New System.Drawing.Size(302, 349)
        Me.KPO.TabIndex = 0
        Me.KPO.Text = "MKPOW"
        Me.ToolTip.SetToolTip(Me.KPO, "Panel Add-On")
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Location = New System.Drawing.Point(49, 201)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(82, 13)
        Me.Label63.TabIndex = 72
        Me.Label63.Text = """060"" (61cm  h)"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Location = New System.Drawing.Point(34, 185)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(82, 13)
        Me.Label287.TabIndex = 187
        Me.Label287.Text = """045"" (46cm  h)"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Location = New System.Drawing.Point(165, 98)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(82, 13)
        Me.Label198.TabIndex = 91
        Me.Label198.Text = """040"" (38cm  h)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Location = New System.Drawing.Point(49, 317)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(82, 13)
        Me.Label62.TabIndex = 74
        Me.Label62.Text = """080"" (76cm  h)"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Location = New System.Drawing.Point(165, 311)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(82, 13)
        Me.Label191.TabIndex = 93
        Me.Label191.Text = """060"" (61cm  h)"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Location = New System.Drawing.Point(34, 90)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(82, 13)
    End Sub

End Class
