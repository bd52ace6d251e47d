Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Ex_Acoustic1
        '
        Me.Ex_Acoustic1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_Acoustic1.Name = "Ex_Acoustic1"
        Me.Ex_Acoustic1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic1.PartNumber = Nothing
        Me.Ex_Acoustic1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic1.Picture = Nothing
        Me.Ex_Acoustic1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic1.Placed = False
        Me.Ex_Acoustic1.PlacedLeft = 0
        Me.Ex_Acoustic1.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic1.PlacedTop = 0
        Me.Ex_Acoustic1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Acoustic1.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic1.TabIndex = 176
        Me.Ex_Acoustic1.Tag = "1"
        Me.Ex_Acoustic1.TileBottom = 0
        Me.Ex_Acoustic1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Acoustic1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic1.VeritcalPosition = 0
        Me.Ex_Acoustic1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic0
        '
        Me.Ex_Acoustic0.ACADColor = "999"
        Me.Ex_Acoustic0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic0.Caption = ""
        Me.Ex_Acoustic0.Complete = False
        Me.Ex_Acoustic0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic0.Imported = False
        Me.Ex_Acoustic0.Index = CType(0, Short)
        Me.Ex_Acoustic0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic0.Level = CType(0, Short)
        Me.Ex_Acoustic0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Acoustic0.Name = "Ex_Acoustic0"
        Me.Ex_Acoustic0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic0.PartNumber = Nothing
        Me.Ex_Acoustic0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic0.Picture = Nothing
        Me.Ex_Acoustic0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic0.Placed = False
        Me.Ex_Acoustic0.PlacedLeft = 0
        Me.Ex_Acoustic0.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic0.PlacedTop = 0
        Me.Ex_Acoustic0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic0.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic0.TabIndex = 175
        Me.Ex_Acoustic0.Tag = "0"
        Me.Ex_Acoustic0.TileBottom = 0
        Me.Ex_Acoustic0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Acoustic0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic0.VeritcalPosition = 0
        Me.Ex_Acoustic0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Location = New System.Drawing.Point(165, 95)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(82, 13)
        Me.Label194.TabIndex = 69
        Me.Label194.Text = """050"" (53cm  h)"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Location = New System.Drawing.Point(34, 166)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(82, 13)
        Me.Label192.TabIndex = 67
        Me.Label192.Text = """030"" (30cm  h)"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Location = New System.Drawing.Point(34, 105)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(82, 13)
        Me.Label193.TabIndex = 65
        Me.Label193.Text = """025"" (23cm  h)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(73, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 13)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "Acoustic Elements (MKES)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(296, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = """090"" (91cm  h)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(293, 315)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 13)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = """120"" (114cm  h)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(165, 315)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = """080"" (76cm  h)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(165, 192)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 13)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = """060"" (61cm  h)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(34, 236)
        Me.Label8.Name = "Label8"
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
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage5)
        Me.Tab_Page4.Controls.Add(Me.TabPage3)
        Me.Tab_Page4.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(53, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.ShowToolTips = True
        Me.Tab_Page4.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page4.TabIndex = 84
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Label311)
        Me.TabPage5.Controls.Add(Me.Ex_Wood14)
        Me.TabPage5.Controls.Add(Me.Ex_Wood12)
        Me.TabPage5.Controls.Add(Me.Ex_Wood10)
        Me.TabPage5.Controls.Add(Me.Label155)
        Me.TabPage5.Controls.Add(Me.Label167)
        Me.TabPage5.Controls.Add(Me.Ex_Wood8)
        Me.TabPage5.Controls.Add(Me.Label260)
        Me.TabPage5.Controls.Add(Me.Ex_Wood5)
        Me.TabPage5.Controls.Add(Me.Label207)
        Me.TabPage5.Controls.Add(Me.Ex_Wood2)
        Me.TabPage5.Controls.Add(Me.Label206)
        Me.TabPage5.Controls.Add(Me.Ex_Wood6)
        Me.TabPage5.Controls.Add(Me.Label199)
        Me.TabPage5.Controls.Add(Me.Ex_Wood3)
        Me.TabPage5.Controls.Add(Me.EX_Wood1)
        Me.TabPage5.Controls.Add(Me.Ex_Wood0)
        Me.TabPage5.Controls.Add(Me.Label226)
        Me.TabPage5.Controls.Add(Me.Label184)
        Me.TabPage5.Controls.Add(Me.Label187)
        Me.TabPage5.Controls.Add(Me.Label188)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(302, 349)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "MKEWD"
        Me.TabPage5.ToolTipText = "Wood Elements (MKEWD)"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.BackColor = System.Drawing.Color.Transparent
        Me.Label311.Location = New System.Drawing.Point(34, 315)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(82, 13)
        Me.Label311.TabIndex = 191
        Me.Label311.Text = """045"" (46cm  h)"
        '
        'Ex_Wood14
        '
        Me.Ex_Wood14.ACADColor = "999"
        Me.Ex_Wood14.BackColor = System.Drawing.Color.White
        Me.Ex_Wood14.BackgroundImage = My.Resources.Resources.wood
        Me.Ex_Wood14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood14.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood14.Caption = ""
        Me.Ex_Wood14.Complete = False
        Me.Ex_Wood14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood14.Imported = False
        Me.Ex_Wood14.Index = CType(0, Short)
        Me.Ex_Wood14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood14.Level = CType(0, Short)
        Me.Ex_Wood14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Wood14.Name = "Ex_Wood14"
        Me.Ex_Wood14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood14.PartNumber = Nothing
        Me.Ex_Wood14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood14.Picture = My.Resources.Resources.wood
        Me.Ex_Wood14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood14.Placed = False
        Me.Ex_Wood14.PlacedLeft = 0
        Me.Ex_Wood14.PlacedLevel = CType(0, Short)
        Me.Ex_Wood14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood14.PlacedTop = 0
        Me.Ex_Wood14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Wood14.StackOnLevel = CType(0, Short)
        Me.Ex_Wood14.TabIndex = 192
        Me.Ex_Wood14.Tag = "14"
        Me.Ex_Wood14.TileBottom = 0
        Me.Ex_Wood14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Wood14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood14.VeritcalPosition = 0
        Me.Ex_Wood14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Wood12
        '
        Me.Ex_Wood12.ACADColor = "999"
        Me.Ex_Wood12.BackColor = System.Drawing.Color.White
        Me.Ex_Wood12.BackgroundImage = CType(resources.GetObject("Ex_Wood12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Wood12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood12.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood12.Caption = ""
        Me.Ex_Wood12.Complete = False
        Me.Ex_Wood12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood12.Imported = False
        Me.Ex_Wood12.Index = CType(0, Short)
        Me.Ex_Wood12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood12.Level = CType(0, Short)
        Me.Ex_Wood12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Wood12.Name = "Ex_Wood12"
        Me.Ex_Wood12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood12.PartNumber = Nothing
        Me.Ex_Wood12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood12.Picture = CType(resources.GetObject("Ex_Wood12.Picture"), System.Drawing.Image)
        Me.Ex_Wood12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood12.Placed = False
        Me.Ex_Wood12.PlacedLeft = 0
        Me.Ex_Wood12.PlacedLevel = CType(0, Short)
        Me.Ex_Wood12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood12.PlacedTop = 0
        Me.Ex_Wood12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Wood12.StackOnLevel = CType(0, Short)
        Me.Ex_Wood12.TabIndex = 187
        Me.Ex_Wood12.Tag = "12"
        Me.Ex_Wood12.TileBottom = 0
        Me.Ex_Wood12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Wood12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood12.VeritcalPosition = 0
        Me.Ex_Wood12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Wood10
        '
        Me.Ex_Wood10.ACADColor = "999"
        Me.Ex_Wood10.BackColor = System.Drawing.Color.White
        Me.Ex_Wood10.BackgroundImage = CType(resources.GetObject("Ex_Wood10.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Wood10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood10.Caption = ""
        Me.Ex_Wood10.Complete = False
        Me.Ex_Wood10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood10.Imported = False
        Me.Ex_Wood10.Index = CType(0, Short)
        Me.Ex_Wood10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood10.Level = CType(0, Short)
        Me.Ex_Wood10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Wood10.Name = "Ex_Wood10"
        Me.Ex_Wood10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood10.PartNumber = Nothing
        Me.Ex_Wood10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood10.Picture = CType(resources.GetObject("Ex_Wood10.Picture"), System.Drawing.Image)
        Me.Ex_Wood10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood10.Placed = False
        Me.Ex_Wood10.PlacedLeft = 0
        Me.Ex_Wood10.PlacedLevel = CType(0, Short)
        Me.Ex_Wood10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood10.PlacedTop = 0
        Me.Ex_Wood10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Wood10.StackOnLevel = CType(0, Short)
        Me.Ex_Wood10.TabIndex = 186
        Me.Ex_Wood10.Tag = "10"
        Me.Ex_Wood10.TileBottom = 0
        Me.Ex_Wood10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Wood10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood10.VeritcalPosition = 0
        Me.Ex_Wood10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Location = New System.Drawing.Point(296, 142)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(82, 13)
        Me.Label155.TabIndex = 185
        Me.Label155.Text = """090"" (91cm  h)"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Location = New System.Drawing.Point(293, 315)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(88, 13)
        Me.Label167.TabIndex = 184
        Me.Label167.Text = """120"" (114cm  h)"
        '
        'Ex_Wood8
        '
        Me.Ex_Wood8.ACADColor = "999"
        Me.Ex_Wood8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Wood8.BackgroundImage = My.Resources.Resources.wood
        Me.Ex_Wood8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Wood8.Caption = ""
        Me.Ex_Wood8.Complete = False
        Me.Ex_Wood8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood8.Imported = False
        Me.Ex_Wood8.Index = CType(0, Short)
        Me.Ex_Wood8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood8.Level = CType(0, Short)
        Me.Ex_Wood8.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Wood8.Name = "Ex_Wood8"
        Me.Ex_Wood8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood8.PartNumber = Nothing
        Me.Ex_Wood8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood8.Picture = My.Resources.Resources.wood
        Me.Ex_Wood8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood8.Placed = False
        Me.Ex_Wood8.PlacedLeft = 0
        Me.Ex_Wood8.PlacedLevel = CType(0, Short)
        Me.Ex_Wood8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood8.PlacedTop = 0
        Me.Ex_Wood8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Wood8.StackOnLevel = CType(0, Short)
        Me.Ex_Wood8.TabIndex = 183
        Me.Ex_Wood8.Tag = "8"
        Me.Ex_Wood8.TileBottom = 0
        Me.Ex_Wood8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Wood8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood8.VeritcalPosition = 0
        Me.Ex_Wood8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.BackColor = System.Drawing.Color.Transparent
        Me.Label260.Location = New System.Drawing.Point(165, 315)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(82, 13)
        Me.Label260.TabIndex = 182
        Me.Label260.Text = """080"" (76cm  h)"
        '
        'Ex_Wood5
        '
        Me.Ex_Wood5.ACADColor = "999"
        Me.Ex_Wood5.BackColor = System.Drawing.Color.White
        Me.Ex_Wood5.BackgroundImage = CType(resources.GetObject("Ex_Wood5.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Wood5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood5.Caption = ""
        Me.Ex_Wood5.Complete = False
        Me.Ex_Wood5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood5.Imported = False
        Me.Ex_Wood5.Index = CType(0, Short)
        Me.Ex_Wood5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood5.Level = CType(0, Short)
        Me.Ex_Wood5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Wood5.Name = "Ex_Wood5"
        Me.Ex_Wood5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood5.PartNumber = Nothing
        Me.Ex_Wood5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood5.Picture = CType(resources.GetObject("Ex_Wood5.Picture"), System.Drawing.Image)
        Me.Ex_Wood5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood5.Placed = False
        Me.Ex_Wood5.PlacedLeft = 0
        Me.Ex_Wood5.PlacedLevel = CType(0, Short)
        Me.Ex_Wood5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood5.PlacedTop = 0
        Me.Ex_Wood5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Wood5.StackOnLevel = CType(0, Short)
        Me.Ex_Wood5.TabIndex = 177
        Me.Ex_Wood5.Tag = "5"
        Me.Ex_Wood5.TileBottom = 0
        Me.Ex_Wood5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Wood5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood5.VeritcalPosition = 0
        Me.Ex_Wood5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Location = New System.Drawing.Point(165, 95)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(82, 13)
        Me.Label207.TabIndex = 176
        Me.Label207.Text = """050"" (53cm  h)"
        '
        'Ex_Wood2
        '
        Me.Ex_Wood2.ACADColor = "999"
        Me.Ex_Wood2.BackColor = System.Drawing.Color.White
        Me.Ex_Wood2.BackgroundImage = CType(resources.GetObject("Ex_Wood2.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Wood2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood2.Caption = ""
        Me.Ex_Wood2.Complete = False
        Me.Ex_Wood2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood2.Imported = False
        Me.Ex_Wood2.Index = CType(0, Short)
        Me.Ex_Wood2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood2.Level = CType(0, Short)
        Me.Ex_Wood2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_Wood2.Name = "Ex_Wood2"
        Me.Ex_Wood2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood2.PartNumber = Nothing
        Me.Ex_Wood2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood2.Picture = CType(resources.GetObject("Ex_Wood2.Picture"), System.Drawing.Image)
        Me.Ex_Wood2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood2.Placed = False
        Me.Ex_Wood2.PlacedLeft = 0
        Me.Ex_Wood2.PlacedLevel = CType(0, Short)
        Me.Ex_Wood2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood2.PlacedTop = 0
        Me.Ex_Wood2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Wood2.StackOnLevel = CType(0, Short)
        Me.Ex_Wood2.TabIndex = 175
        Me.Ex_Wood2.Tag = "2"
        Me.Ex_Wood2.TileBottom = 0
        Me.Ex_Wood2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Wood2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood2.VeritcalPosition = 0
        Me.Ex_Wood2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Location = New System.Drawing.Point(34, 166)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(82, 13)
        Me.Label206.TabIndex = 174
        Me.Label206.Text = """030"" (30cm  h)"
        '
        'Ex_Wood6
        '
        Me.Ex_Wood6.ACADColor = "999"
        Me.Ex_Wood6.BackColor = System.Drawing.Color.White
        Me.Ex_Wood6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood6.Caption = ""
        Me.Ex_Wood6.Complete = False
        Me.Ex_Wood6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood6.Imported = False
        Me.Ex_Wood6.Index = CType(0, Short)
        Me.Ex_Wood6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood6.Level = CType(0, Short)
        Me.Ex_Wood6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Wood6.Name = "Ex_Wood6"
        Me.Ex_Wood6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood6.PartNumber = Nothing
        Me.Ex_Wood6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood6.Picture = Nothing
        Me.Ex_Wood6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood6.Placed = False
        Me.Ex_Wood6.PlacedLeft = 0
        Me.Ex_Wood6.PlacedLevel = CType(0, Short)
        Me.Ex_Wood6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood6.PlacedTop = 0
        Me.Ex_Wood6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Wood6.StackOnLevel = CType(0, Short)
        Me.Ex_Wood6.TabIndex = 173
        Me.Ex_Wood6.Tag = "6"
        Me.Ex_Wood6.TileBottom = 0
        Me.Ex_Wood6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Wood6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood6.VeritcalPosition = 0
        Me.Ex_Wood6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Location = New System.Drawing.Point(165, 192)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(82, 13)
        Me.Label199.TabIndex = 172
        Me.Label199.Text = """060"" (61cm  h)"
        '
        'Ex_Wood3
        '
        Me.Ex_Wood3.ACADColor = "999"
        Me.Ex_Wood3.BackColor = System.Drawing.Color.White
        Me.Ex_Wood3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Wood3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood3.Caption = ""
        Me.Ex_Wood3.Complete = False
        Me.Ex_Wood3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood3.Imported = False
        Me.Ex_Wood3.Index = CType(0, Short)
        Me.Ex_Wood3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood3.Level = CType(0, Short)
        Me.Ex_Wood3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_Wood3.Name = "Ex_Wood3"
        Me.Ex_Wood3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood3.PartNumber = Nothing
        Me.Ex_Wood3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood3.Picture = Nothing
        Me.Ex_Wood3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood3.Placed = False
        Me.Ex_Wood3.PlacedLeft = 0
        Me.Ex_Wood3.PlacedLevel = CType(0, Short)
        Me.Ex_Wood3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood3.PlacedTop = 0
        Me.Ex_Wood3.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Wood3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Wood3.StackOnLevel = CType(0, Short)
        Me.Ex_Wood3.TabIndex = 167
        Me.Ex_Wood3.Tag = "3"
        Me.Ex_Wood3.TileBottom = 0
        Me.Ex_Wood3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Wood3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood3.VeritcalPosition = 0
        Me.Ex_Wood3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'EX_Wood1
        '
        Me.EX_Wood1.ACADColor = "999"
        Me.EX_Wood1.BackColor = System.Drawing.Color.White
        Me.EX_Wood1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EX_Wood1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EX_Wood1.ButtonColor = System.Drawing.Color.White
        Me.EX_Wood1.Caption = ""
        Me.EX_Wood1.Complete = False
        Me.EX_Wood1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.EX_Wood1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.EX_Wood1.Imported = False
        Me.EX_Wood1.Index = CType(0, Short)
        Me.EX_Wood1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.EX_Wood1.Level = CType(0, Short)
        Me.EX_Wood1.Location = New System.Drawing.Point(18, 74)
        Me.EX_Wood1.Name = "EX_Wood1"
        Me.EX_Wood1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.EX_Wood1.PartNumber = Nothing
        Me.EX_Wood1.Patterns = TormeNex.TilePatterns.None
        Me.EX_Wood1.Picture = Nothing
        Me.EX_Wood1.Place_Type = TormeNex.TileTypes.None_PT
        Me.EX_Wood1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.EX_Wood1.Placed = False
        Me.EX_Wood1.PlacedLeft = 0
        Me.EX_Wood1.PlacedLevel = CType(0, Short)
        Me.EX_Wood1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.EX_Wood1.PlacedTop = 0
        Me.EX_Wood1.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.EX_Wood1.Size = New System.Drawing.Size(115, 28)
        Me.EX_Wood1.StackOnLevel = CType(0, Short)
        Me.EX_Wood1.TabIndex = 166
        Me.EX_Wood1.Tag = "1"
        Me.EX_Wood1.TileBottom = 0
        Me.EX_Wood1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.EX_Wood1.TileHeight = TormeNex.TileHeights.TH_23
        Me.EX_Wood1.Type = TormeNex.TileTypes.None_PT
        Me.EX_Wood1.VeritcalPosition = 0
        Me.EX_Wood1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Wood0
        '
        Me.Ex_Wood0.ACADColor = "999"
        Me.Ex_Wood0.BackColor = System.Drawing.Color.White
        Me.Ex_Wood0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Wood0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood0.Caption = ""
        Me.Ex_Wood0.Complete = False
        Me.Ex_Wood0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood0.Imported = False
        Me.Ex_Wood0.Index = CType(0, Short)
        Me.Ex_Wood0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood0.Level = CType(0, Short)
        Me.Ex_Wood0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Wood0.Name = "Ex_Wood0"
        Me.Ex_Wood0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood0.PartNumber = Nothing
        Me.Ex_Wood0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood0.Picture = Nothing
        Me.Ex_Wood0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood0.Placed = False
        Me.Ex_Wood0.PlacedLeft = 0
        Me.Ex_Wood0.PlacedLevel = CType(0, Short)
        Me.Ex_Wood0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood0.PlacedTop = 0
        Me.Ex_Wood0.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Wood0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Wood0.StackOnLevel = CType(0, Short)
        Me.Ex_Wood0.TabIndex = 165
        Me.Ex_Wood0.Tag = "0"
        Me.Ex_Wood0.TileBottom = 0
        Me.Ex_Wood0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Wood0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood0.VeritcalPosition = 0
        Me.Ex_Wood0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Location = New System.Drawing.Point(33, 105)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(82, 13)
        Me.Label226.TabIndex = 82
        Me.Label226.Text = """025"" (23cm  h)"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(75, 7)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(133, 13)
        Me.Label184.TabIndex = 51
        Me.Label184.Text = "Wood Elements (MKEWD)"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(34, 236)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(82, 13)
        Me.Label187.TabIndex = 26
        Me.Label187.Text = """040"" (38cm  h)"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(34, 52)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(82, 13)
        Me.Label188.TabIndex = 24
        Me.Label188.Text = """020"" (15cm  h)"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label312)
        Me.TabPage3.Controls.Add(Me.Label313)
        Me.TabPage3.Controls.Add(Me.Label314)
        Me.TabPage3.Controls.Add(Me.Label261)
        Me.TabPage3.Controls.Add(Me.Label208)
        Me.TabPage3.Controls.Add(Me.Label209)
        Me.TabPage3.Controls.Add(Me.Label205)
        Me.TabPage3.Controls.Add(Me.Label227)
        Me.TabPage3.Controls.Add(Me.Label185)
        Me.TabPage3.Controls.Add(Me.Label186)
        Me.TabPage3.Controls.Add(Me.Label183)
        Me.TabPage3.Controls.Add(Me.TormeNex14)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor12)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor10)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor8)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor5)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor2)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor6)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor3)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor1)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor0)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(302, 349)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "MKEWDC "
        Me.TabPage3.ToolTipText = "Wood Elements - Corridor Width (MKEWDC)"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.BackColor = System.Drawing.Color.Transparent
        Me.Label312.Location = New System.Drawing.Point(34, 315)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(82, 13)
        Me.Label312.TabIndex = 197
        Me.Label312.Text = """045"" (46cm  h)"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.BackColor = System.Drawing.Color.Transparent
        Me.Label313.Location = New System.Drawing.Point(296, 143)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(82, 13)
        Me.Label313.TabIndex = 194
        Me.Label313.Text = """090"" (91cm  h)"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.BackColor = System.Drawing.Color.Transparent
        Me.Label314.Location = New System.Drawing.Point(293, 315)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(88, 13)
        Me.Label314.TabIndex = 193
        Me.Label314.Text = """120"" (114cm  h)"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.Color.Transparent
        Me.Label261.Location = New System.Drawing.Point(165, 315)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(82, 13)
        Me.Label261.TabIndex = 184
        Me.Label261.Text = """080"" (76cm  h)"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Location = New System.Drawing.Point(34, 166)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(82, 13)
        Me.Label208.TabIndex = 177
        Me.Label208.Text = """030"" (30cm  h)"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Location = New System.Drawing.Point(165, 95)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(82, 13)
        Me.Label209.TabIndex = 176
        Me.Label209.Text = """050"" (53cm  h)"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Location = New System.Drawing.Point(165, 192)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(82, 13)
        Me.Label205.TabIndex = 174
        Me.Label205.Text = """060"" (61cm  h)"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Location = New System.Drawing.Point(33, 105)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(82, 13)
        Me.Label227.TabIndex = 84
        Me.Label227.Text = """025"" (23cm  h)"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Location = New System.Drawing.Point(33, 7)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(216, 13)
        Me.Label185.TabIndex = 52
        Me.Label185.Text = "Wood Elements - Corridor Width (MKEWDC)"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Location = New System.Drawing.Point(34, 52)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(82, 13)
        Me.Label186.TabIndex = 24
        Me.Label186.Text = """020"" (15cm  h)"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Location = New System.Drawing.Point(34, 236)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(82, 13)
        Me.Label183.TabIndex = 53
        Me.Label183.Text = """040"" (38cm  h)"
        '
        'TormeNex14
        '
        Me.TormeNex14.ACADColor = "999"
        Me.TormeNex14.BackColor = System.Drawing.Color.White
        Me.TormeNex14.BackgroundImage = My.Resources.Resources.wood
        Me.TormeNex14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TormeNex14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TormeNex14.ButtonColor = System.Drawing.Color.White
        Me.TormeNex14.Caption = ""
        Me.TormeNex14.Complete = False
    End Sub
End Class
