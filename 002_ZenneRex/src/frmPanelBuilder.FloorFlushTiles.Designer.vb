Partial Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
		'
		'Label8
		'
		Me.Label8.Size = New System.Drawing.Size(82, 13)
		Me.Label8.TabIndex = 54
		Me.Label8.Text = """040"" (38cm  h)"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Location = New System.Drawing.Point(34, 52)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(82, 13)
		Me.Label2.TabIndex = 52
		Me.Label2.Text = """020"" (15cm  h)"
		'
		'Ex_Fabric_FloorFlushCW29
		'
		Me.Ex_Fabric_FloorFlushCW29.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW29.Image"), System.Drawing.Image)
		Me.Ex_Fabric_FloorFlushCW29.Location = New System.Drawing.Point(149, 31)
		Me.Ex_Fabric_FloorFlushCW29.Name = "Ex_Fabric_FloorFlushCW29"
		Me.Ex_Fabric_FloorFlushCW29.Size = New System.Drawing.Size(115, 87)
		Me.Ex_Fabric_FloorFlushCW29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Ex_Fabric_FloorFlushCW29.TabIndex = 72
		Me.Ex_Fabric_FloorFlushCW29.TabStop = False
		Me.Ex_Fabric_FloorFlushCW29.Tag = "7"
		'
		'Ex_Fabric_FloorFlushCW41
		'
		Me.Ex_Fabric_FloorFlushCW41.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW41.Image"), System.Drawing.Image)
		Me.Ex_Fabric_FloorFlushCW41.Location = New System.Drawing.Point(149, 187)
		Me.Ex_Fabric_FloorFlushCW41.Name = "Ex_Fabric_FloorFlushCW41"
		Me.Ex_Fabric_FloorFlushCW41.Size = New System.Drawing.Size(115, 123)
		Me.Ex_Fabric_FloorFlushCW41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Ex_Fabric_FloorFlushCW41.TabIndex = 68
		Me.Ex_Fabric_FloorFlushCW41.TabStop = False
		Me.Ex_Fabric_FloorFlushCW41.Tag = "11"
		'
		'Label214
		'
		Me.Label214.AutoSize = True
		Me.Label214.BackColor = System.Drawing.Color.Transparent
		Me.Label214.Location = New System.Drawing.Point(165, 315)
		Me.Label214.Name = "Label214"
		Me.Label214.Size = New System.Drawing.Size(82, 13)
		Me.Label214.TabIndex = 71
		Me.Label214.Text = """90"" (106cm  h)"
		'
		'Tab_Page1
		'
		Me.Tab_Page1.Controls.Add(Me.Acoustic)
		Me.Tab_Page1.Controls.Add(Me.TabPage38)
		Me.Tab_Page1.Location = New System.Drawing.Point(374, 60)
		Me.Tab_Page1.Name = "Tab_Page1"
		Me.Tab_Page1.Padding = New System.Drawing.Point(58, 3)
		Me.Tab_Page1.SelectedIndex = 0
		Me.Tab_Page1.ShowToolTips = True
		Me.Tab_Page1.Size = New System.Drawing.Size(310, 375)
		Me.Tab_Page1.TabIndex = 72
		Me.Tab_Page1.TabStop = False
		Me.Tab_Page1.Tag = "1"
		'
		'TabPage38
		'
		Me.TabPage38.BackColor = System.Drawing.Color.White
		Me.TabPage38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TabPage38.Controls.Add(Me.Label218)
		Me.TabPage38.Controls.Add(Me.Ex_Acoustic_FloorFlush35)
		Me.TabPage38.Controls.Add(Me.Ex_Acoustic_FloorFlush29)
		Me.TabPage38.Controls.Add(Me.Ex_Acoustic_FloorFlush20)
		Me.TabPage38.Controls.Add(Me.Label219)
		Me.TabPage38.Controls.Add(Me.Label222)
		Me.TabPage38.Controls.Add(Me.Ex_Acoustic_FloorFlush41)
		Me.TabPage38.Controls.Add(Me.Label221)
		Me.TabPage38.Controls.Add(Me.Label220)
		Me.TabPage38.Location = New System.Drawing.Point(4, 22)
		Me.TabPage38.Name = "TabPage38"
		Me.TabPage38.Size = New System.Drawing.Size(302, 349)
		Me.TabPage38.TabIndex = 3
		Me.TabPage38.Text = "MKESFS"
		'
		'Label218
		'
		Me.Label218.AutoSize = True
		Me.Label218.BackColor = System.Drawing.Color.Transparent
		Me.Label218.Location = New System.Drawing.Point(165, 123)
		Me.Label218.Name = "Label218"
		Me.Label218.Size = New System.Drawing.Size(82, 13)
		Me.Label218.TabIndex = 61
		Me.Label218.Text = """060"" (76cm  h)"
		'
		'Ex_Acoustic_FloorFlush35
		'
		Me.Ex_Acoustic_FloorFlush35.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlush35.Image"), System.Drawing.Image)
		Me.Ex_Acoustic_FloorFlush35.Location = New System.Drawing.Point(18, 207)
		Me.Ex_Acoustic_FloorFlush35.Name = "Ex_Acoustic_FloorFlush35"
		Me.Ex_Acoustic_FloorFlush35.Size = New System.Drawing.Size(115, 105)
		Me.Ex_Acoustic_FloorFlush35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Ex_Acoustic_FloorFlush35.TabIndex = 53
		Me.Ex_Acoustic_FloorFlush35.TabStop = False
		Me.Ex_Acoustic_FloorFlush35.Tag = "9"
		'
		'Ex_Acoustic_FloorFlush29
		'
		Me.Ex_Acoustic_FloorFlush29.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlush29.Image"), System.Drawing.Image)
		Me.Ex_Acoustic_FloorFlush29.Location = New System.Drawing.Point(149, 31)
		Me.Ex_Acoustic_FloorFlush29.Name = "Ex_Acoustic_FloorFlush29"
		Me.Ex_Acoustic_FloorFlush29.Size = New System.Drawing.Size(115, 87)
		Me.Ex_Acoustic_FloorFlush29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Ex_Acoustic_FloorFlush29.TabIndex = 60
		Me.Ex_Acoustic_FloorFlush29.TabStop = False
		Me.Ex_Acoustic_FloorFlush29.Tag = "7"
		'
		'Ex_Acoustic_FloorFlush20
		'
		Me.Ex_Acoustic_FloorFlush20.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlush20.Image"), System.Drawing.Image)
		Me.Ex_Acoustic_FloorFlush20.Location = New System.Drawing.Point(18, 31)
		Me.Ex_Acoustic_FloorFlush20.Name = "Ex_Acoustic_FloorFlush20"
		Me.Ex_Acoustic_FloorFlush20.Size = New System.Drawing.Size(115, 60)
		Me.Ex_Acoustic_FloorFlush20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Ex_Acoustic_FloorFlush20.TabIndex = 52
		Me.Ex_Acoustic_FloorFlush20.TabStop = False
		Me.Ex_Acoustic_FloorFlush20.Tag = "4"
		'
		'Label219
		'
		Me.Label219.AutoSize = True
		Me.Label219.BackColor = System.Drawing.Color.Transparent
		Me.Label219.Location = New System.Drawing.Point(165, 315)
		Me.Label219.Name = "Label219"
		Me.Label219.Size = New System.Drawing.Size(82, 13)
		Me.Label219.TabIndex = 57
		Me.Label219.Text = """90"" (106cm  h)"
		'
		'Label222
		'
		Me.Label222.AutoSize = True
		Me.Label222.BackColor = System.Drawing.Color.Transparent
		Me.Label222.Location = New System.Drawing.Point(34, 96)
		Me.Label222.Name = "Label222"
		Me.Label222.Size = New System.Drawing.Size(82, 13)
		Me.Label222.TabIndex = 55
		Me.Label222.Text = """040"" (48cm  h)"
		'
		'Ex_Acoustic_FloorFlush41
		'
		Me.Ex_Acoustic_FloorFlush41.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlush41.Image"), System.Drawing.Image)
		Me.Ex_Acoustic_FloorFlush41.Location = New System.Drawing.Point(149, 189)
		Me.Ex_Acoustic_FloorFlush41.Name = "Ex_Acoustic_FloorFlush41"
		Me.Ex_Acoustic_FloorFlush41.Size = New System.Drawing.Size(115, 123)
		Me.Ex_Acoustic_FloorFlush41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Ex_Acoustic_FloorFlush41.TabIndex = 54
		Me.Ex_Acoustic_FloorFlush41.TabStop = False
		Me.Ex_Acoustic_FloorFlush41.Tag = "11"
		'
		'Label221
		'
		Me.Label221.AutoSize = True
		Me.Label221.BackColor = System.Drawing.Color.Transparent
		Me.Label221.Location = New System.Drawing.Point(38, 7)
		Me.Label221.Name = "Label221"
		Me.Label221.Size = New System.Drawing.Size(206, 13)
		Me.Label221.TabIndex = 51
		Me.Label221.Text = "Acoustic Elements - Floor-Flush (MKESFS)"
		'
		'Label220
		'
		Me.Label220.AutoSize = True
		Me.Label220.BackColor = System.Drawing.Color.Transparent
		Me.Label220.Location = New System.Drawing.Point(34, 315)
		Me.Label220.Name = "Label220"
		Me.Label220.Size = New System.Drawing.Size(82, 13)
		Me.Label220.TabIndex = 56
		Me.Label220.Text = """080"" (91cm  h)"
		'
		'Label217
		'
		Me.Label217.AutoSize = True
		Me.Label217.BackColor = System.Drawing.Color.Transparent
		Me.Label217.Location = New System.Drawing.Point(13, 7)
		Me.Label217.Name = "Label217"
		Me.Label217.Size = New System.Drawing.Size(265, 13)
		Me.Label217.TabIndex = 65
		Me.Label217.Text = "Fabric Elements - Floor-Flush Corridor Width (MKENFC)"
		'
		'Label224
		'
		Me.Label224.AutoSize = True
		Me.Label224.BackColor = System.Drawing.Color.Transparent
		Me.Label224.Location = New System.Drawing.Point(165, 123)
		Me.Label224.Name = "Label224"
		Me.Label224.Size = New System.Drawing.Size(82, 13)
		Me.Label224.TabIndex = 68
		Me.Label224.Text = """060"" (76cm  h)"
		'
		'TabPage40
		'
		Me.TabPage40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TabPage40.Controls.Add(Me.Label224)
		Me.TabPage40.Controls.Add(Me.Ex_Fabric_FloorFlush35)
		Me.TabPage40.Controls.Add(Me.Ex_Fabric_FloorFlush29)
		Me.TabPage40.Controls.Add(Me.Ex_Fabric_FloorFlush41)
		Me.TabPage40.Controls.Add(Me.Label210)
		Me.TabPage40.Controls.Add(Me.Label213)
		Me.TabPage40.Controls.Add(Me.Ex_Fabric_FloorFlush20)
		Me.TabPage40.Controls.Add(Me.Label212)
		Me.TabPage40.Controls.Add(Me.Label211)
		Me.TabPage40.Location = New System.Drawing.Point(4, 22)
		Me.TabPage40.Name = "TabPage40"
		Me.TabPage40.Size = New System.Drawing.Size(302, 349)
		Me.TabPage40.TabIndex = 3
		Me.TabPage40.Text = "MKENFS"
		Me.TabPage40.UseVisualStyleBackColor = True
		'
		'Ex_Fabric_FloorFlush35
		'
		Me.Ex_Fabric_FloorFlush35.Image = CType(resources.GetObject("Ex_Fabric_FloorFlush35.Image"), System.Drawing.Image)
		Me.Ex_Fabric_FloorFlush35.Location = New System.Drawing.Point(18, 205)
		Me.Ex_Fabric_FloorFlush35.Name = "Ex_Fabric_FloorFlush35"
		Me.Ex_Fabric_FloorFlush35.Size = New System.Drawing.Size(115, 105)
		Me.Ex_Fabric_FloorFlush35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Ex_Fabric_FloorFlush35.TabIndex = 60
		Me.Ex_Fabric_FloorFlush35.TabStop = False
		Me.Ex_Fabric_FloorFlush35.Tag = "9"
		'
		'Ex_Fabric_FloorFlush29
		'
		Me.Ex_Fabric_FloorFlush29.Image = CType(resources.GetObject("Ex_Fabric_FloorFlush29.Image"), System.Drawing.Image)
		Me.Ex_Fabric_FloorFlush29.Location = New System.Drawing.Point(149, 31)
		Me.Ex_Fabric_FloorFlush29.Name = "Ex_Fabric_FloorFlush29"
		Me.Ex_Fabric_FloorFlush29.Size = New System.Drawing.Size(115, 87)
		Me.Ex_Fabric_FloorFlush29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Ex_Fabric_FloorFlush29.TabIndex = 67
		Me.Ex_Fabric_FloorFlush29.TabStop = False
		Me.Ex_Fabric_FloorFlush29.Tag = "7"
		'
		'Ex_Fabric_FloorFlush41
		'
		Me.Ex_Fabric_FloorFlush41.Image = CType(resources.GetObject("Ex_Fabric_FloorFlush41.Image"), System.Drawing.Image)
		Me.Ex_Fabric_FloorFlush41.Location = New System.Drawing.Point(149, 187)
		Me.Ex_Fabric_FloorFlush41.Name = "Ex_Fabric_FloorFlush41"
		Me.Ex_Fabric_FloorFlush41.Size = New System.Drawing.Size(115, 123)
		Me.Ex_Fabric_FloorFlush41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Ex_Fabric_FloorFlush41.TabIndex = 61
		Me.Ex_Fabric_FloorFlush41.TabStop = False
		Me.Ex_Fabric_FloorFlush41.Tag = "11"
		'
		'Label210
		'
		Me.Label210.AutoSize = True
		Me.Label210.BackColor = System.Drawing.Color.Transparent
		Me.Label210.Location = New System.Drawing.Point(165, 315)
		Me.Label210.Name = "Label210"
		Me.Label210.Size = New System.Drawing.Size(82, 13)
		Me.Label210.TabIndex = 64
		Me.Label210.Text = """90"" (106cm  h)"
		'
		'Label213
		'
		Me.Label213.AutoSize = True
		Me.Label213.BackColor = System.Drawing.Color.Transparent
		Me.Label213.Location = New System.Drawing.Point(34, 96)
		Me.Label213.Name = "Label213"
		Me.Label213.Size = New System.Drawing.Size(82, 13)
		Me.Label213.TabIndex = 62
		Me.Label213.Text = """040"" (48cm  h)"
		'
		'Ex_Fabric_FloorFlush20
		'
		Me.Ex_Fabric_FloorFlush20.Image = CType(resources.GetObject("Ex_Fabric_FloorFlush20.Image"), System.Drawing.Image)
		Me.Ex_Fabric_FloorFlush20.Location = New System.Drawing.Point(18, 31)
		Me.Ex_Fabric_FloorFlush20.Name = "Ex_Fabric_FloorFlush20"
		Me.Ex_Fabric_FloorFlush20.Size = New System.Drawing.Size(115, 60)
		Me.Ex_Fabric_FloorFlush20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Ex_Fabric_FloorFlush20.TabIndex = 59
		Me.Ex_Fabric_FloorFlush20.TabStop = False
		Me.Ex_Fabric_FloorFlush20.Tag = "4"
		'
		'Label212
		'
		Me.Label212.AutoSize = True
		Me.Label212.BackColor = System.Drawing.Color.Transparent
		Me.Label212.Location = New System.Drawing.Point(53, 7)
		Me.Label212.Name = "Label212"
		Me.Label212.Size = New System.Drawing.Size(195, 13)
		Me.Label212.TabIndex = 58
		Me.Label212.Text = "Fabric Elements - Floor-Flush (MKENFS)"
		'
		'Label211
		'
		Me.Label211.AutoSize = True
		Me.Label211.BackColor = System.Drawing.Color.Transparent
		Me.Label211.Location = New System.Drawing.Point(34, 315)
		Me.Label211.Name = "Label211"
		Me.Label211.Size = New System.Drawing.Size(82, 13)
		Me.Label211.TabIndex = 63
		Me.Label211.Text = """080"" (91cm  h)"
		'
		'Tab_Page10
		'
		Me.Tab_Page10.Controls.Add(Me.TabPage11)
		Me.Tab_Page10.Controls.Add(Me.TabPage2)
		Me.Tab_Page10.Controls.Add(Me.TabPage40)
		Me.Tab_Page10.Controls.Add(Me.TabPage41)
		Me.Tab_Page10.Location = New System.Drawing.Point(374, 60)
		Me.Tab_Page10.Name = "Tab_Page10"
		Me.Tab_Page10.Padding = New System.Drawing.Point(18, 3)
		Me.Tab_Page10.SelectedIndex = 0
		Me.Tab_Page10.ShowToolTips = True
		Me.Tab_Page10.Size = New System.Drawing.Size(310, 375)
		Me.Tab_Page10.TabIndex = 75
		Me.Tab_Page10.TabStop = False
		Me.Tab_Page10.Tag = "10"
		'
		'TabPage11
		'
		Me.TabPage11.AutoScroll = True
		Me.TabPage11.AutoScrollMargin = New System.Drawing.Size(13, 0)
		Me.TabPage11.BackColor = System.Drawing.Color.White
		Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TabPage11.Controls.Add(Me.Label128)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric14)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric12)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric10)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric8)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric6)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric5)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric3)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric2)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric1)
		Me.TabPage11.Controls.Add(Me.Ex_Fabric0)
		Me.TabPage11.Controls.Add(Me.Label201)
		Me.TabPage11.Controls.Add(Me.Label202)
		Me.TabPage11.Controls.Add(Me.Label200)
		Me.TabPage11.Controls.Add(Me.Label28)
		Me.TabPage11.Controls.Add(Me.Label29)
		Me.TabPage11.Controls.Add(Me.Label129)
		Me.TabPage11.Controls.Add(Me.Label130)
		Me.TabPage11.Controls.Add(Me.Label131)
		Me.TabPage11.Controls.Add(Me.Label135)
		Me.TabPage11.Controls.Add(Me.Label143)
		Me.TabPage11.Location = New System.Drawing.Point(4, 22)
		Me.TabPage11.Name = "TabPage11"
		Me.TabPage11.Size = New System.Drawing.Size(302, 349)
		Me.TabPage11.TabIndex = 1
		Me.TabPage11.Text = "MKEN"
		Me.TabPage11.ToolTipText = "Fabric Elements (MKEN)"
		'
		'Label128
		'
		Me.Label128.AutoSize = True
		Me.Label128.BackColor = System.Drawing.Color.Transparent
		Me.Label128.Location = New System.Drawing.Point(34, 315)
		Me.Label128.Name = "Label128"
		Me.Label128.Size = New System.Drawing.Size(82, 13)
		Me.Label128.TabIndex = 193
		Me.Label128.Text = """045"" (46cm  h)"
		'
		'Label201
		'
		Me.Label201.AutoSize = True
		Me.Label201.BackColor = System.Drawing.Color.Transparent
		Me.Label201.Location = New System.Drawing.Point(34, 166)
		Me.Label201.Name = "Label201"
		Me.Label201.Size = New System.Drawing.Size(82, 13)
		Me.Label201.TabIndex = 82
		Me.Label201.Text = """030"" (30cm  h)"
		'
		'Label202
		'
		Me.Label202.AutoSize = True
		Me.Label202.BackColor = System.Drawing.Color.Transparent
		Me.Label202.Location = New System.Drawing.Point(34, 105)
		Me.Label202.Name = "Label202"
		Me.Label202.Size = New System.Drawing.Size(82, 13)
		Me.Label202.TabIndex = 80
		Me.Label202.Text = """025"" (23cm  h)"
		'
		'Label200
		'
		Me.Label200.AutoSize = True
		Me.Label200.BackColor = System.Drawing.Color.Transparent
		Me.Label200.Location = New System.Drawing.Point(165, 95)
		Me.Label200.Name = "Label200"
		Me.Label200.Size = New System.Drawing.Size(82, 13)
		Me.Label200.TabIndex = 78
		Me.Label200.Text = """050"" (53cm  h)"
		'
		'Label28
		'
		Me.Label28.AutoSize = True
		Me.Label28.BackColor = System.Drawing.Color.Transparent
		Me.Label28.Location = New System.Drawing.Point(75, 7)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(122, 13)
		Me.Label28.TabIndex = 76
		Me.Label28.Text = "Fabric Elements (MKEN)"
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.BackColor = System.Drawing.Color.Transparent
		Me.Label29.Location = New System.Drawing.Point(296, 143)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(82, 13)
		Me.Label29.TabIndex = 75
		Me.Label29.Text = """090"" (91cm  h)"
		'
		'Label129
		'
		Me.Label129.AutoSize = True
		Me.Label129.BackColor = System.Drawing.Color.Transparent
		Me.Label129.Location = New System.Drawing.Point(293, 315)
		Me.Label129.Name = "Label129"
		Me.Label129.Size = New System.Drawing.Size(88, 13)
		Me.Label129.TabIndex = 73
		Me.Label129.Text = """120"" (114cm  h)"
		'
		'Label130
		'
		Me.Label130.AutoSize = True
		Me.Label130.BackColor = System.Drawing.Color.Transparent
		Me.Label130.Location = New System.Drawing.Point(165, 315)
		Me.Label130.Name = "Label130"
		Me.Label130.Size = New System.Drawing.Size(82, 13)
		Me.Label130.TabIndex = 71
		Me.Label130.Text = """080"" (76cm  h)"
		'
		'Label131
		'
		Me.Label131.AutoSize = True
		Me.Label131.BackColor = System.Drawing.Color.Transparent
		Me.Label131.Location = New System.Drawing.Point(165, 192)
		Me.Label131.Name = "Label131"
		Me.Label131.Size = New System.Drawing.Size(82, 13)
		Me.Label131.TabIndex = 69
		Me.Label131.Text = """060"" (61cm  h)"
		'
		'Label135
		'
		Me.Label135.AutoSize = True
		Me.Label135.BackColor = System.Drawing.Color.Transparent
		Me.Label135.Location = New System.Drawing.Point(34, 236)
		Me.Label135.Name = "Label135"
		Me.Label135.Size = New System.Drawing.Size(82, 13)
		Me.Label135.TabIndex = 67
		Me.Label135.Text = """040"" (38cm  h)"
		'
		'Label143
		'
		Me.Label143.AutoSize = True
		Me.Label143.BackColor = System.Drawing.Color.Transparent
		Me.Label143.Location = New System.Drawing.Point(33, 52)
		Me.Label143.Name = "Label143"
		Me.Label143.Size = New System.Drawing.Size(85, 13)
		Me.Label143.TabIndex = 65
		Me.Label143.Text = """020"" (15cm  h) "
		'
		'TabPage2
		'
		Me.TabPage2.AutoScroll = True
		Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(13, 0)
		Me.TabPage2.BackColor = System.Drawing.Color.White
		Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TabPage2.Controls.Add(Me.Label149)
		Me.TabPage2.Controls.Add(Me.Label204)
		Me.TabPage2.Controls.Add(Me.Label223)
		Me.TabPage2.Controls.Add(Me.Label203)
		Me.TabPage2.Controls.Add(Me.Label109)
		Me.TabPage2.Controls.Add(Me.Label110)
		Me.TabPage2.Controls.Add(Me.Label144)
		Me.TabPage2.Controls.Add(Me.Label145)
		Me.TabPage2.Controls.Add(Me.Label146)
		Me.TabPage2.Controls.Add(Me.Label147)
		Me.TabPage2.Controls.Add(Me.Label148)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor14)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor12)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor10)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor8)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor6)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor5)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor3)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor2)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor1)
		Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor0)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(302, 349)
		Me.TabPage2.TabIndex = 2
		Me.TabPage2.Text = "MKENC"
		Me.TabPage2.ToolTipText = "Fabric Elements - Corridor Width (MKENC)"
		'
		'Label149
		'
		Me.Label149.AutoSize = True
		Me.Label149.BackColor = System.Drawing.Color.Transparent
		Me.Label149.Location = New System.Drawing.Point(34, 315)
		Me.Label149.Name = "Label149"
		Me.Label149.Size = New System.Drawing.Size(82, 13)
		Me.Label149.TabIndex = 195
		Me.Label149.Text = """045"" (46cm  h)"
		'
		'Label204
		'
		Me.Label204.AutoSize = True
		Me.Label204.BackColor = System.Drawing.Color.Transparent
		Me.Label204.Location = New System.Drawing.Point(34, 166)
		Me.Label204.Name = "Label204"
		Me.Label204.Size = New System.Drawing.Size(82, 13)
		Me.Label204.TabIndex = 82
		Me.Label204.Text = """030"" (30cm  h)"
		'
		'Label223
		'
		Me.Label223.AutoSize = True
		Me.Label223.BackColor = System.Drawing.Color.Transparent
		Me.Label223.Location = New System.Drawing.Point(34, 105)
		Me.Label223.Name = "Label223"
		Me.Label223.Size = New System.Drawing.Size(82, 13)
		Me.Label223.TabIndex = 80
		Me.Label223.Text = """025"" (23cm  h)"
		'
		'Label203
		'
		Me.Label203.AutoSize = True
		Me.Label203.BackColor = System.Drawing.Color.Transparent
		Me.Label203.Location = New System.Drawing.Point(165, 95)
		Me.Label203.Name = "Label203"
		Me.Label203.Size = New System.Drawing.Size(82, 13)
		Me.Label203.TabIndex = 78
		Me.Label203.Text = """050"" (53cm  h)"
		'
		'Label109
		'
		Me.Label109.AutoSize = True
		Me.Label109.BackColor = System.Drawing.Color.Transparent
		Me.Label109.Location = New System.Drawing.Point(39, 7)
		Me.Label109.Name = "Label109"
		Me.Label109.Size = New System.Drawing.Size(205, 13)
		Me.Label109.TabIndex = 76
		Me.Label109.Text = "Fabric Elements - Corridor Width (MKENC)"
		'
		'Label110
		'
		Me.Label110.AutoSize = True
		Me.Label110.BackColor = System.Drawing.Color.Transparent
		Me.Label110.Location = New System.Drawing.Point(296, 143)
		Me.Label110.Name = "Label110"
		Me.Label110.Size = New System.Drawing.Size(82, 13)
		Me.Label110.TabIndex = 75
		Me.Label110.Text = """090"" (91cm  h)"
		'
		'Label144
		'
		Me.Label144.AutoSize = True
		Me.Label144.BackColor = System.Drawing.Color.Transparent
		Me.Label144.Location = New System.Drawing.Point(293, 315)
		Me.Label144.Name = "Label144"
		Me.Label144.Size = New System.Drawing.Size(88, 13)
		Me.Label144.TabIndex = 73
		Me.Label144.Text = """120"" (114cm  h)"
		'
		'Label145
		'
		Me.Label145.AutoSize = True
		Me.Label145.BackColor = System.Drawing.Color.Transparent
		Me.Label145.Location = New System.Drawing.Point(165, 315)
		Me.Label145.Name = "Label145"
		Me.Label145.Size = New System.Drawing.Size(82, 13)
		Me.Label145.TabIndex = 71
		Me.Label145.Text = """080"" (76cm  h)"
		'
		'Label146
		'
		Me.Label146.AutoSize = True
		Me.Label146.BackColor = System.Drawing.Color.Transparent
		Me.Label146.Location = New System.Drawing.Point(165, 192)
		Me.Label146.Name = "Label146"
		Me.Label146.Size = New System.Drawing.Size(82, 13)
		Me.Label146.TabIndex = 69
		Me.Label146.Text = """060"" (61cm  h)"
		'
		'Label147
		'
		Me.Label147.AutoSize = True
		Me.Label147.BackColor = System.Drawing.Color.Transparent
		Me.Label147.Location = New System.Drawing.Point(34, 236)
		Me.Label147.Name = "Label147"
		Me.Label147.Size = New System.Drawing.Size(82, 13)
		Me.Label147.TabIndex = 67
		Me.Label147.Text = """040"" (38cm  h)"
		'
		'Label148
		'
		Me.Label148.AutoSize = True
		Me.Label148.BackColor = System.Drawing.Color.Transparent
		Me.Label148.Location = New System.Drawing.Point(33, 52)
		Me.Label148.Name = "Label148"
		Me.Label148.Size = New System.Drawing.Size(85, 13)
		Me.Label148.TabIndex = 65
		Me.Label148.Text = """020"" (15cm  h) "
		'
		'TabPage41
		'
		Me.TabPage41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TabPage41.Controls.Add(Me.Label225)
		Me.TabPage41.Controls.Add(Me.Ex_Fabric_FloorFlushCW35)
		Me.TabPage41.Controls.Add(Me.Ex_Fabric_FloorFlushCW29)
		Me.TabPage41.Controls.Add(Me.Ex_Fabric_FloorFlushCW41)
		Me.TabPage41.Controls.Add(Me.Label214)
		Me.TabPage41.Controls.Add(Me.Label216)
		Me.TabPage41.Controls.Add(Me.Ex_Fabric_FloorFlushCW20)
		Me.TabPage41.Controls.Add(Me.Label217)
		Me.TabPage41.Controls.Add(Me.Label215)
		Me.TabPage41.Location = New System.Drawing.Point(4, 22)
		Me.TabPage41.Name = "TabPage41"
		Me.TabPage41.Size = New System.Drawing.Size(302, 349)
		Me.TabPage41.TabIndex = 4
		Me.TabPage41.Text = "MKENFC"
		Me.TabPage41.UseVisualStyleBackColor = True
		'
		'Label216
		'
		Me.Label216.AutoSize = True
		Me.Label216.BackColor = System.Drawing.Color.Transparent
		Me.Label216.Location = New System.Drawing.Point(34, 96)
		Me.Label216.Name = "Label216"
		Me.Label216.Size = New System.Drawing.Size(82, 13)
		Me.Label216.TabIndex = 69
		Me.Label216.Text = """040"" (48cm  h)"
		'
		'Ex_Fabric_FloorFlushCW20
		'
		Me.Ex_Fabric_FloorFlushCW20.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW20.Image"), System.Drawing.Image)
		Me.Ex_Fabric_FloorFlushCW20.Location = New System.Drawing.Point(18, 31)
		Me.Ex_Fabric_FloorFlushCW20.Name = "Ex_Fabric_FloorFlushCW20"
		Me.Ex_Fabric_FloorFlushCW20.Size = New System.Drawing.Size(115, 60)
		Me.Ex_Fabric_FloorFlushCW20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Ex_Fabric_FloorFlushCW20.TabIndex = 66
		Me.Ex_Fabric_FloorFlushCW20.TabStop = False
		Me.Ex_Fabric_FloorFlushCW20.Tag = "4"
		'
		'Label215
		'
		Me.Label215.AutoSize = True
		Me.Label215.BackColor = System.Drawing.Color.Transparent
		Me.Label215.Location = New System.Drawing.Point(34, 315)
		Me.Label215.Name = "Label215"
		Me.Label215.Size = New System.Drawing.Size(82, 13)
		Me.Label215.TabIndex = 70
		Me.Label215.Text = """080"" (91cm  h)"
		'
		'Ex_Architectural_Floor35
		'
		Me.Ex_Architectural_Floor35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Ex_Architectural_Floor35.Image = CType(resources.GetObject("Ex_Architectural_Floor35.Image"), System.Drawing.Image)
		Me.Ex_Architectural_Floor35.Location = New System.Drawing.Point(18, 205)
		Me.Ex_Architectural_Floor35.Name = "Ex_Architectural_Floor35"
		Me.Ex_Architectural_Floor35.Size = New System.Drawing.Size(115, 105)
		Me.Ex_Architectural_Floor35.TabIndex = 67
		Me.Ex_Architectural_Floor35.TabStop = False
		Me.Ex_Architectural_Floor35.Tag = "9"
		'
		'Label255
		'
		Me.Label255.AutoSize = True
		Me.Label255.BackColor = System.Drawing.Color.Transparent
		Me.Label255.Location = New System.Drawing.Point(165, 123)
		Me.Label255.Name = "Label255"
		Me.Label255.Size = New System.Drawing.Size(82, 13)
		Me.Label255.TabIndex = 73
		Me.Label255.Text = """060"" (76cm  h)"
		'
		'lblTotalHeight
		'
		Me.lblTotalHeight.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblTotalHeight.AutoSize = True
		Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
		Me.lblTotalHeight.Location = New System.Drawing.Point(77, 8)
		Me.lblTotalHeight.Name = "lblTotalHeight"
		Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTotalHeight.Size = New System.Drawing.Size(25, 14)
		Me.lblTotalHeight.TabIndex = 27
		Me.lblTotalHeight.Text = "000"
		'
		'lblBaseHeight
		'
		Me.lblBaseHeight.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblBaseHeight.AutoSize = True
		Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
		Me.lblBaseHeight.Location = New System.Drawing.Point(175, 8)
		Me.lblBaseHeight.Name = "lblBaseHeight"
		Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBaseHeight.Size = New System.Drawing.Size(25, 14)
		Me.lblBaseHeight.TabIndex = 24
		Me.lblBaseHeight.Text = "000"
		'
		'lblAddOnHeight
		'
		Me.lblAddOnHeight.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblAddOnHeight.AutoSize = True
		Me.lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		Me.lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
		Me.lblAddOnHeight.Location = New System.Drawing.Point(287, 8)
		Me.lblAddOnHeight.Name = "lblAddOnHeight"
		Me.lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
		Me.lblAddOnHeight.TabIndex = 26
		Me.lblAddOnHeight.Text = "00"
		'
		'TabPage35
		'
		Me.TabPage35.BackColor = System.Drawing.Color.White
		Me.TabPage35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TabPage35.Controls.Add(Me.Label255)
		Me.TabPage35.Controls.Add(Me.Ex_Architectural_Floor35)
		Me.TabPage35.Controls.Add(Me.Ex_Architectural_Floor29)
		Me.TabPage35.Controls.Add(Me.Ex_Architectural_Floor41)
		Me.TabPage35.Controls.Add(Me.Label233)
		Me.TabPage35.Controls.Add(Me.Label236)
		Me.TabPage35.Controls.Add(Me.Ex_Architectural_Floor20)
		Me.TabPage35.Controls.Add(Me.Label235)
		Me.TabPage35.Controls.Add(Me.Label234)
		Me.TabPage35.Location = New System.Drawing.Point(4, 22)
		Me.TabPage35.Name = "TabPage35"
		Me.TabPage35.Size = New System.Drawing.Size(302, 349)
		Me.TabPage35.TabIndex = 2
		Me.TabPage35.Text = "MKERFS"
		'
		'LabelBaseHeight
		'
		Me.LabelBaseHeight.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.LabelBaseHeight.AutoSize = True
		Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
		Me.LabelBaseHeight.Location = New System.Drawing.Point(109, 8)
		Me.LabelBaseHeight.Name = "LabelBaseHeight"
		Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
		Me.LabelBaseHeight.TabIndex = 25
		Me.LabelBaseHeight.Text = "Base Height:"
		'
		'LabelTotalHeight
		'
		Me.LabelTotalHeight.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.LabelTotalHeight.AutoSize = True
		Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.LabelTotalHeight.Location = New System.Drawing.Point(12, 8)
		Me.LabelTotalHeight.Name = "LabelTotalHeight"
		Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelTotalHeight.Size = New System.Drawing.Size(66, 14)
		Me.LabelTotalHeight.TabIndex = 29
		Me.LabelTotalHeight.Text = "Total Height:"
		'
		'InsidePanel_raceway
		'
		Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.InsidePanel_raceway.BackgroundImage = CType(resources.GetObject("InsidePanel_raceway.BackgroundImage"), System.Drawing.Image)
		Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.InsidePanel_raceway.ContextMenuStrip = Me.mnuPopupPanel
		Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
		Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InsidePanel_raceway.Location = New System.Drawing.Point(125, 305)
		Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
		Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
		Me.InsidePanel_raceway.TabIndex = 148
		Me.InsidePanel_raceway.Visible = False
		'
		'LabelStackHeight
		'
		Me.LabelStackHeight.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.LabelStackHeight.AutoSize = True
		Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
		Me.LabelStackHeight.Location = New System.Drawing.Point(208, 8)
		Me.LabelStackHeight.Name = "LabelStackHeight"
		Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
		Me.LabelStackHeight.TabIndex = 28
		Me.LabelStackHeight.Text = "Add-On Height:"
		'
		'lblPanelType
		'
		Me.lblPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblPanelType.Location = New System.Drawing.Point(3, 42)
		Me.lblPanelType.Name = "lblPanelType"
		Me.lblPanelType.Size = New System.Drawing.Size(366, 20)
		Me.lblPanelType.TabIndex = 172
		Me.lblPanelType.Text = "Standard Panel"
		Me.lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblPanelType.Visible = False
		'
		'lblInMark2
		'
		Me.lblInMark2.BackColor = System.Drawing.Color.Black
		Me.lblInMark2.Location = New System.Drawing.Point(2, 135)
		Me.lblInMark2.Name = "lblInMark2"
		Me.lblInMark2.Size = New System.Drawing.Size(115, 1)
		Me.lblInMark2.TabIndex = 174
		'
		'picHeightBox
		'
		Me.picHeightBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
		Me.picHeightBox.Controls.Add(Me.lblTotalHeight)
		Me.picHeightBox.Controls.Add(Me.lblBaseHeight)
		Me.picHeightBox.Controls.Add(Me.LabelBaseHeight)
		Me.picHeightBox.Controls.Add(Me.lblNumberOfAddOn)
		Me.picHeightBox.Controls.Add(Me.lblAddOnHeight)
		Me.picHeightBox.Controls.Add(Me.LabelTotalHeight)
		Me.picHeightBox.Controls.Add(Me.LabelStackHeight)
		Me.picHeightBox.Cursor = System.Windows.Forms.Cursors.Default
		Me.picHeightBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picHeightBox.ForeColor = System.Drawing.SystemColors.WindowText
		Me.picHeightBox.Location = New System.Drawing.Point(1, 0)
		Me.picHeightBox.Name = "picHeightBox"
		Me.picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picHeightBox.Size = New System.Drawing.Size(368, 30)
		Me.picHeightBox.TabIndex = 158
		'
		'lblNumberOfAddOn
		'
		Me.lblNumberOfAddOn.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblNumberOfAddOn.AutoSize = True
		Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
		Me.lblNumberOfAddOn.Location = New System.Drawing.Point(327, 8)
		Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
		Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
		Me.lblNumberOfAddOn.TabIndex = 30
		Me.lblNumberOfAddOn.Text = "(0)"
		Me.ToolTip.SetToolTip(Me.lblNumberOfAddOn, "Number of Addon")
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
		Me.Label1.Location = New System.Drawing.Point(1, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(372, 431)
		Me.Label1.TabIndex = 0
		'
		'Tab_Page14
		'
		Me.Tab_Page14.Controls.Add(Me.TabPage16)
		Me.Tab_Page14.Controls.Add(Me.TabPage8)
		Me.Tab_Page14.Location = New System.Drawing.Point(374, 60)
		Me.Tab_Page14.Name = "Tab_Page14"
		Me.Tab_Page14.Padding = New System.Drawing.Point(58, 3)
		Me.Tab_Page14.SelectedIndex = 0
		Me.Tab_Page14.Size = New System.Drawing.Size(310, 375)
		Me.Tab_Page14.TabIndex = 90
		Me.Tab_Page14.TabStop = False
		Me.Tab_Page14.Tag = "2"
		'
		'TabPage16
		'
		Me.TabPage16.BackColor = System.Drawing.Color.White
		Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TabPage16.Controls.Add(Me.Ex_WoodPower8)
		Me.TabPage16.Controls.Add(Me.Ex_WoodPower)
		Me.TabPage16.Controls.Add(Me.Label262)
		Me.TabPage16.Controls.Add(Me.Label65)
		Me.TabPage16.Controls.Add(Me.Label259)
		Me.TabPage16.Controls.Add(Me.Label49)
		Me.TabPage16.Controls.Add(Me.Ex_WoodPower6)
		Me.TabPage16.Location = New System.Drawing.Point(4, 22)
		Me.TabPage16.Name = "TabPage16"
		Me.TabPage16.Size = New System.Drawing.Size(302, 349)
		Me.TabPage16.TabIndex = 1
		Me.TabPage16.Text = "MIKEED"
		'
		'Label262
		'
		Me.Label262.AutoSize = True
		Me.Label262.BackColor = System.Drawing.Color.Transparent
		Me.Label262.Location = New System.Drawing.Point(34, 311)
		Me.Label262.Name = "Label262"
		Me.Label262.Size = New System.Drawing.Size(82, 13)
		Me.Label262.TabIndex = 184
		Me.Label262.Text = """080"" (76cm  h)"
		'
		'Label65
		'
		Me.Label65.AutoSize = True
		Me.Label65.BackColor = System.Drawing.Color.Transparent
		Me.Label65.Location = New System.Drawing.Point(33, 80)
		Me.Label65.Name = "Label65"
		Me.Label65.Size = New System.Drawing.Size(85, 13)
		Me.Label65.TabIndex = 93
		Me.Label65.Text = """040"" (38cm  h) "
		'
		'Label259
		'
		Me.Label259.AutoSize = True
		Me.Label259.BackColor = System.Drawing.Color.Transparent
		Me.Label259.Location = New System.Drawing.Point(34, 186)
		Me.Label259.Name = "Label259"
		Me.Label259.Size = New System.Drawing.Size(82, 13)
		Me.Label259.TabIndex = 178
		Me.Label259.Text = """060"" (61cm  h)"
		'
		'Label49
		'
		Me.Label49.AutoSize = True
		Me.Label49.BackColor = System.Drawing.Color.Transparent
		Me.Label49.Location = New System.Drawing.Point(65, 7)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(160, 13)
		Me.Label49.TabIndex = 96
		Me.Label49.Text = "Wood Power Element (MIKEED)"
		'
		'TabPage8
		'
		Me.TabPage8.BackColor = System.Drawing.Color.White
		Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TabPage8.Controls.Add(Me.ex_WoodPower_FS7)
		Me.TabPage8.Controls.Add(Me.ex_WoodPower_FS4)
		Me.TabPage8.Controls.Add(Me.Label266)
		Me.TabPage8.Controls.Add(Me.ex_WoodPower_FS9)
		Me.TabPage8.Controls.Add(Me.Label265)
		Me.TabPage8.Controls.Add(Me.Label263)
		Me.TabPage8.Controls.Add(Me.Label264)
		Me.TabPage8.Location = New System.Drawing.Point(4, 22)
		Me.TabPage8.Name = "TabPage8"
		Me.TabPage8.Size = New System.Drawing.Size(302, 349)
		Me.TabPage8.TabIndex = 2
		Me.TabPage8.Text = "MIKDF"
		'
		'ex_WoodPower_FS7
		'
		Me.ex_WoodPower_FS7.BackColor = System.Drawing.Color.Silver
		Me.ex_WoodPower_FS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ex_WoodPower_FS7.Image = CType(resources.GetObject("ex_WoodPower_FS7.Image"), System.Drawing.Image)
		Me.ex_WoodPower_FS7.Location = New System.Drawing.Point(149, 31)
		Me.ex_WoodPower_FS7.Name = "ex_WoodPower_FS7"
		Me.ex_WoodPower_FS7.Size = New System.Drawing.Size(115, 88)
		Me.ex_WoodPower_FS7.TabIndex = 187
		Me.ex_WoodPower_FS7.TabStop = False
		Me.ex_WoodPower_FS7.Tag = "7"
		'
		'ex_WoodPower_FS4
		'
		Me.ex_WoodPower_FS4.BackColor = System.Drawing.Color.Silver
		Me.ex_WoodPower_FS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ex_WoodPower_FS4.Image = CType(resources.GetObject("ex_WoodPower_FS4.Image"), System.Drawing.Image)
		Me.ex_WoodPower_FS4.Location = New System.Drawing.Point(18, 31)
		Me.ex_WoodPower_FS4.Name = "ex_WoodPower_FS4"
		Me.ex_WoodPower_FS4.Size = New System.Drawing.Size(115, 60)
		Me.ex_WoodPower_FS4.TabIndex = 185
		Me.ex_WoodPower_FS4.TabStop = False
		Me.ex_WoodPower_FS4.Tag = "4"
		'
		'Label266
		'
		Me.Label266.AutoSize = True
		Me.Label266.BackColor = System.Drawing.Color.Transparent
		Me.Label266.Location = New System.Drawing.Point(42, 7)
		Me.Label266.Name = "Label266"
		Me.Label266.Size = New System.Drawing.Size(217, 13)
		Me.Label266.TabIndex = 96
		Me.Label266.Text = "Wood Power Elements - Floor-Flush (MIKDF)"
		'
		'ex_WoodPower_FS9
		'
		Me.ex_WoodPower_FS9.BackColor = System.Drawing.Color.Silver
		Me.ex_WoodPower_FS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ex_WoodPower_FS9.Image = CType(resources.GetObject("ex_WoodPower_FS9.Image"), System.Drawing.Image)
		Me.ex_WoodPower_FS9.Location = New System.Drawing.Point(18, 200)
		Me.ex_WoodPower_FS9.Name = "ex_WoodPower_FS9"
		Me.ex_WoodPower_FS9.Size = New System.Drawing.Size(115, 106)
		Me.ex_WoodPower_FS9.TabIndex = 186
		Me.ex_WoodPower_FS9.TabStop = False
		Me.ex_WoodPower_FS9.Tag = "9"
		'
		'Label265
		'
		Me.Label265.AutoSize = True
		Me.Label265.BackColor = System.Drawing.Color.Transparent
		Me.Label265.Location = New System.Drawing.Point(167, 123)
		Me.Label265.Name = "Label265"
		Me.Label265.Size = New System.Drawing.Size(82, 13)
		Me.Label265.TabIndex = 178
		Me.Label265.Text = """060"" (76cm  h)"
		'
		'Label263
		'
		Me.Label263.AutoSize = True
		Me.Label263.BackColor = System.Drawing.Color.Transparent
		Me.Label263.Location = New System.Drawing.Point(34, 311)
		Me.Label263.Name = "Label263"
		Me.Label263.Size = New System.Drawing.Size(82, 13)
		Me.Label263.TabIndex = 184
		Me.Label263.Text = """080"" (91cm  h)"
	End Sub
	
End Class
