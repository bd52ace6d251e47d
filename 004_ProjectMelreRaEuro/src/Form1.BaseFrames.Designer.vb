Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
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
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(85, 7)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(130, 14)
        Me.Label108.TabIndex = 81
        Me.Label108.Text = "Standard Panels (MKP_T)"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSegmentedrail
        '
        Me.tbSegmentedrail.BackColor = System.Drawing.Color.White
        Me.tbSegmentedrail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSegmentedrail.Controls.Add(Me.Ex_SegmentedRail3)
        Me.tbSegmentedrail.Controls.Add(Me.Ex_SegmentedRail2)
        Me.tbSegmentedrail.Controls.Add(Me.Ex_SegmentedRail1)
        Me.tbSegmentedrail.Controls.Add(Me.Ex_SegmentedRail0)
        Me.tbSegmentedrail.Controls.Add(Me.Ex_SegmentedRail5)
        Me.tbSegmentedrail.Controls.Add(Me.Label165)
        Me.tbSegmentedrail.Controls.Add(Me.Label166)
        Me.tbSegmentedrail.Controls.Add(Me.Label195)
        Me.tbSegmentedrail.Controls.Add(Me.Label196)
        Me.tbSegmentedrail.Controls.Add(Me.Label197)
        Me.tbSegmentedrail.Controls.Add(Me.PanelOptions4)
        Me.tbSegmentedrail.Controls.Add(Me.Label48)
        Me.tbSegmentedrail.Location = New System.Drawing.Point(4, 22)
        Me.tbSegmentedrail.Name = "tbSegmentedrail"
        Me.tbSegmentedrail.Padding = New System.Windows.Forms.Padding(3)
        Me.tbSegmentedrail.Size = New System.Drawing.Size(302, 349)
        Me.tbSegmentedrail.TabIndex = 3
        Me.tbSegmentedrail.Text = "Segmented  Rail"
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
        'Tab_Page5
        '
        Me.Tab_Page5.Controls.Add(Me.tbstandard)
        Me.Tab_Page5.Controls.Add(Me.tbSemi_Seg)
        Me.Tab_Page5.Controls.Add(Me.tbSegmented)
        Me.Tab_Page5.Controls.Add(Me.tbSegmentedrail)
        Me.Tab_Page5.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.ShowToolTips = True
        Me.Tab_Page5.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page5.TabIndex = 69
        Me.Tab_Page5.TabStop = False
        Me.Tab_Page5.Tag = "5"
        '
        'tbstandard
        '
        Me.tbstandard.BackColor = System.Drawing.Color.White
        Me.tbstandard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbstandard.Controls.Add(Me.Ex_Standard5)
        Me.tbstandard.Controls.Add(Me.Label123)
        Me.tbstandard.Controls.Add(Me.Label37)
        Me.tbstandard.Controls.Add(Me.Label44)
        Me.tbstandard.Controls.Add(Me.Label7)
        Me.tbstandard.Controls.Add(Me.Label35)
        Me.tbstandard.Controls.Add(Me.Label36)
        Me.tbstandard.Controls.Add(Me.Ex_Standard4)
        Me.tbstandard.Controls.Add(Me.Ex_Standard3)
        Me.tbstandard.Controls.Add(Me.Ex_Standard0)
        Me.tbstandard.Controls.Add(Me.Ex_Standard1)
        Me.tbstandard.Controls.Add(Me.Ex_Standard2)
        Me.tbstandard.Controls.Add(Me.PanelOptions1)
        Me.tbstandard.Controls.Add(Me.Label108)
        Me.tbstandard.Location = New System.Drawing.Point(4, 22)
        Me.tbstandard.Name = "tbstandard"
        Me.tbstandard.Padding = New System.Windows.Forms.Padding(3)
        Me.tbstandard.Size = New System.Drawing.Size(302, 349)
        Me.tbstandard.TabIndex = 0
        Me.tbstandard.Text = "Standard"
        Me.tbstandard.ToolTipText = "Standard Panels (MKPUT / MKPWT)"
        '
        'Ex_Standard5
        '
        Me.Ex_Standard5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Standard5.Image = My.Resources.Resources.standard150
        Me.Ex_Standard5.Location = New System.Drawing.Point(113, 210)
        Me.Ex_Standard5.Name = "Ex_Standard5"
        Me.Ex_Standard5.Size = New System.Drawing.Size(56, 93)
        Me.Ex_Standard5.TabIndex = 98
        Me.Ex_Standard5.TabStop = False
        Me.Ex_Standard5.Tag = "5"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(100, 310)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(82, 14)
        Me.Label123.TabIndex = 97
        Me.Label123.Text = """15"" (152cm  h)"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(192, 310)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(79, 14)
        Me.Label37.TabIndex = 96
        Me.Label37.Text = """17"" (167cm h)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(10, 310)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(82, 14)
        Me.Label44.TabIndex = 95
        Me.Label44.Text = """13"" (130cm  h)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(13, 157)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(76, 14)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = """08"" (76cm  h)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(190, 157)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(82, 14)
        Me.Label35.TabIndex = 93
        Me.Label35.Text = """11"" (106cm  h)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(103, 157)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(76, 14)
        Me.Label36.TabIndex = 92
        Me.Label36.Text = """09"" (91cm  h)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Standard4
        '
        Me.Ex_Standard4.Image = My.Resources.Resources.Standard30
        Me.Ex_Standard4.Location = New System.Drawing.Point(23, 111)
        Me.Ex_Standard4.Name = "Ex_Standard4"
        Me.Ex_Standard4.Size = New System.Drawing.Size(56, 40)
        Me.Ex_Standard4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard4.TabIndex = 83
        Me.Ex_Standard4.TabStop = False
        Me.Ex_Standard4.Tag = "4"
        '
        'Ex_Standard3
        '
        Me.Ex_Standard3.Image = My.Resources.Resources.Standard66
        Me.Ex_Standard3.Location = New System.Drawing.Point(203, 200)
        Me.Ex_Standard3.Name = "Ex_Standard3"
        Me.Ex_Standard3.Size = New System.Drawing.Size(56, 103)
        Me.Ex_Standard3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard3.TabIndex = 62
        Me.Ex_Standard3.TabStop = False
        Me.Ex_Standard3.Tag = "3"
        '
        'Ex_Standard0
        '
        Me.Ex_Standard0.Image = My.Resources.Resources.Standard36
        Me.Ex_Standard0.Location = New System.Drawing.Point(113, 96)
        Me.Ex_Standard0.Name = "Ex_Standard0"
        Me.Ex_Standard0.Size = New System.Drawing.Size(56, 55)
        Me.Ex_Standard0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard0.TabIndex = 59
        Me.Ex_Standard0.TabStop = False
        Me.Ex_Standard0.Tag = "0"
        '
        'Ex_Standard1
        '
        Me.Ex_Standard1.Image = My.Resources.Resources.Standard42
        Me.Ex_Standard1.Location = New System.Drawing.Point(203, 81)
        Me.Ex_Standard1.Name = "Ex_Standard1"
        Me.Ex_Standard1.Size = New System.Drawing.Size(56, 70)
        Me.Ex_Standard1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard1.TabIndex = 58
        Me.Ex_Standard1.TabStop = False
        Me.Ex_Standard1.Tag = "1"
        '
        'Ex_Standard2
        '
        Me.Ex_Standard2.Image = My.Resources.Resources.Standard51
        Me.Ex_Standard2.Location = New System.Drawing.Point(23, 223)
        Me.Ex_Standard2.Name = "Ex_Standard2"
        Me.Ex_Standard2.Size = New System.Drawing.Size(56, 80)
        Me.Ex_Standard2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard2.TabIndex = 57
        Me.Ex_Standard2.TabStop = False
        Me.Ex_Standard2.Tag = "2"
        '
        'PanelOptions1
        '
        Me.PanelOptions1.Location = New System.Drawing.Point(280, 1)
        Me.PanelOptions1.Name = "PanelOptions1"
        Me.PanelOptions1.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions1.TabIndex = 56
        Me.PanelOptions1.TabStop = False
        Me.PanelOptions1.Tag = "1"
        '
        'tbSemi_Seg
        '
        Me.tbSemi_Seg.BackColor = System.Drawing.Color.White
        Me.tbSemi_Seg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSemi_Seg.Controls.Add(Me.Label45)
        Me.tbSemi_Seg.Controls.Add(Me.Paneloptions3)
        Me.tbSemi_Seg.Controls.Add(Me.Ex_Semi_Segmented3)
        Me.tbSemi_Seg.Controls.Add(Me.Label106)
        Me.tbSemi_Seg.Location = New System.Drawing.Point(4, 22)
        Me.tbSemi_Seg.Name = "tbSemi_Seg"
        Me.tbSemi_Seg.Size = New System.Drawing.Size(302, 349)
        Me.tbSemi_Seg.TabIndex = 1
        Me.tbSemi_Seg.Text = "Semi-Segmented"
        Me.tbSemi_Seg.ToolTipText = "Semi-Segmented Panels (MKPUS / MKPWS)"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(102, 220)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(79, 14)
        Me.Label45.TabIndex = 89
        Me.Label45.Text = """17"" (167cm h)"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Paneloptions3
        '
        Me.Paneloptions3.Location = New System.Drawing.Point(281, 3)
        Me.Paneloptions3.Name = "Paneloptions3"
        Me.Paneloptions3.Size = New System.Drawing.Size(17, 16)
        Me.Paneloptions3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Paneloptions3.TabIndex = 79
        Me.Paneloptions3.TabStop = False
        Me.Paneloptions3.Tag = "3"
        '
        'Ex_Semi_Segmented3
        '
        Me.Ex_Semi_Segmented3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Semi_Segmented3.Image = My.Resources.Resources.Semi_Segmented66
        Me.Ex_Semi_Segmented3.Location = New System.Drawing.Point(113, 114)
        Me.Ex_Semi_Segmented3.Name = "Ex_Semi_Segmented3"
        Me.Ex_Semi_Segmented3.Size = New System.Drawing.Size(56, 103)
        Me.Ex_Semi_Segmented3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Semi_Segmented3.TabIndex = 76
        Me.Ex_Semi_Segmented3.TabStop = False
        Me.Ex_Semi_Segmented3.Tag = "3"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(61, 7)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(168, 14)
        Me.Label106.TabIndex = 80
        Me.Label106.Text = "Semi-Segmented Panels (MKP_S)"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSegmented
        '
        Me.tbSegmented.BackColor = System.Drawing.Color.White
        Me.tbSegmented.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented5)
        Me.tbSegmented.Controls.Add(Me.Label114)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented4)
        Me.tbSegmented.Controls.Add(Me.Label252)
        Me.tbSegmented.Controls.Add(Me.Paneloptions0)
        Me.tbSegmented.Controls.Add(Me.Label102)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented2)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented3)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented0)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented1)
        Me.tbSegmented.Controls.Add(Me.Label104)
        Me.tbSegmented.Controls.Add(Me.Label105)
        Me.tbSegmented.Controls.Add(Me.Label107)
        Me.tbSegmented.Controls.Add(Me.Label97)
        Me.tbSegmented.Location = New System.Drawing.Point(4, 22)
        Me.tbSegmented.Name = "tbSegmented"
        Me.tbSegmented.Size = New System.Drawing.Size(302, 349)
        Me.tbSegmented.TabIndex = 2
        Me.tbSegmented.Text = "Segmented"
        Me.tbSegmented.ToolTipText = "Segmented Panels (MKPUC / MKPWC)"
        '
        'Ex_Segmented5
        '
        Me.Ex_Segmented5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented5.Image = My.Resources.Resources.Segmented150
        Me.Ex_Segmented5.Location = New System.Drawing.Point(113, 210)
        Me.Ex_Segmented5.Name = "Ex_Segmented5"
        Me.Ex_Segmented5.Size = New System.Drawing.Size(56, 93)
        Me.Ex_Segmented5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented5.TabIndex = 94
        Me.Ex_Segmented5.TabStop = False
        Me.Ex_Segmented5.Tag = "5"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(100, 310)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(82, 14)
        Me.Label114.TabIndex = 93
        Me.Label114.Text = """15"" (152cm  h)"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Segmented4
        '
        Me.Ex_Segmented4.Image = My.Resources.Resources.Segmented30
        Me.Ex_Segmented4.Location = New System.Drawing.Point(23, 111)
        Me.Ex_Segmented4.Name = "Ex_Segmented4"
        Me.Ex_Segmented4.Size = New System.Drawing.Size(56, 40)
        Me.Ex_Segmented4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented4.TabIndex = 92
        Me.Ex_Segmented4.TabStop = False
        Me.Ex_Segmented4.Tag = "4"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label252.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label252.Location = New System.Drawing.Point(13, 157)
        Me.Label252.Name = "Label252"
        Me.Label252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label252.Size = New System.Drawing.Size(76, 14)
        Me.Label252.TabIndex = 91
        Me.Label252.Text = """08"" (76cm  h)"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Paneloptions0
        '
        Me.Paneloptions0.Location = New System.Drawing.Point(281, 1)
        Me.Paneloptions0.Name = "Paneloptions0"
        Me.Paneloptions0.Size = New System.Drawing.Size(17, 16)
        Me.Paneloptions0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Paneloptions0.TabIndex = 89
        Me.Paneloptions0.TabStop = False
        Me.Paneloptions0.Tag = "0"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(192, 310)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(79, 14)
        Me.Label102.TabIndex = 88
        Me.Label102.Text = """17"" (167cm h)"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Segmented2
        '
        Me.Ex_Segmented2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented2.Image = My.Resources.Resources.Segmented51
        Me.Ex_Segmented2.Location = New System.Drawing.Point(23, 223)
        Me.Ex_Segmented2.Name = "Ex_Segmented2"
        Me.Ex_Segmented2.Size = New System.Drawing.Size(56, 80)
        Me.Ex_Segmented2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented2.TabIndex = 87
        Me.Ex_Segmented2.TabStop = False
        Me.Ex_Segmented2.Tag = "2"
        '
        'Ex_Segmented3
        '
        Me.Ex_Segmented3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented3.Image = My.Resources.Resources.Segmented66
        Me.Ex_Segmented3.Location = New System.Drawing.Point(203, 200)
        Me.Ex_Segmented3.Name = "Ex_Segmented3"
        Me.Ex_Segmented3.Size = New System.Drawing.Size(56, 103)
        Me.Ex_Segmented3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented3.TabIndex = 86
        Me.Ex_Segmented3.TabStop = False
        Me.Ex_Segmented3.Tag = "3"
        '
        'Ex_Segmented0
        '
        Me.Ex_Segmented0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented0.Image = My.Resources.Resources.Segmented36
        Me.Ex_Segmented0.Location = New System.Drawing.Point(113, 96)
        Me.Ex_Segmented0.Name = "Ex_Segmented0"
        Me.Ex_Segmented0.Size = New System.Drawing.Size(56, 55)
        Me.Ex_Segmented0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented0.TabIndex = 85
        Me.Ex_Segmented0.TabStop = False
        Me.Ex_Segmented0.Tag = "0"
        '
        'Ex_Segmented1
        '
        Me.Ex_Segmented1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented1.Image = My.Resources.Resources.Segmented42
        Me.Ex_Segmented1.Location = New System.Drawing.Point(203, 81)
        Me.Ex_Segmented1.Name = "Ex_Segmented1"
        Me.Ex_Segmented1.Size = New System.Drawing.Size(56, 70)
        Me.Ex_Segmented1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented1.TabIndex = 84
        Me.Ex_Segmented1.TabStop = False
        Me.Ex_Segmented1.Tag = "1"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(190, 157)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(82, 14)
        Me.Label104.TabIndex = 83
        Me.Label104.Text = """11"" (106cm  h)"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(10, 310)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(82, 14)
        Me.Label105.TabIndex = 82
        Me.Label105.Text = """13"" (130cm  h)"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(103, 157)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(76, 14)
        Me.Label107.TabIndex = 81
        Me.Label107.Text = """09"" (91cm  h)"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(75, 7)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(141, 14)
        Me.Label97.TabIndex = 90
        Me.Label97.Text = "Segmented Panels (MKP_C)"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Location = New System.Drawing.Point(17, 9)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(278, 13)
        Me.Label275.TabIndex = 65
        Me.Label275.Text = "Laminate Elements - Floor-Flush Corridor Width (MKEAFC)"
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
        'Tab_Page7
        '
        Me.Tab_Page7.Controls.Add(Me.TabPage15)
        Me.Tab_Page7.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(123, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page7.TabIndex = 71
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Label14)
        Me.TabPage15.Controls.Add(Me.Ex_Door)
        Me.TabPage15.Controls.Add(Me.PanelOptions2)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(302, 349)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Door Panel"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(102, 236)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(79, 14)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = """21"" (206cm h)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Door
        '
        Me.Ex_Door.Image = My.Resources.Resources.door_81
        Me.Ex_Door.Location = New System.Drawing.Point(113, 83)
        Me.Ex_Door.Name = "Ex_Door"
        Me.Ex_Door.Size = New System.Drawing.Size(56, 150)
        Me.Ex_Door.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Door.TabIndex = 65
        Me.Ex_Door.TabStop = False
        Me.Ex_Door.Tag = ""
        '
        'PanelOptions2
        '
        Me.PanelOptions2.Location = New System.Drawing.Point(280, 1)
        Me.PanelOptions2.Name = "PanelOptions2"
        Me.PanelOptions2.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions2.TabIndex = 57
        Me.PanelOptions2.TabStop = False
        Me.PanelOptions2.Tag = "2"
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
    End Sub

End Class
