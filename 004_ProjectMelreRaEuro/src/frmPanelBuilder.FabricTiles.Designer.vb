Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Acoustic5
        '
        Me.Ex_Acoustic5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic5.Picture = Nothing
        Me.Ex_Acoustic5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic5.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Acoustic5.Placed = False
        Me.Ex_Acoustic5.PlacedLeft = 0
        Me.Ex_Acoustic5.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic5.PlacedTop = 0
        Me.Ex_Acoustic5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Acoustic5.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic5.TabIndex = 179
        Me.Ex_Acoustic5.Tag = "5"
        Me.Ex_Acoustic5.TileBottom = 0
        Me.Ex_Acoustic5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Acoustic5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic5.VeritcalPosition = 0
        Me.Ex_Acoustic5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic3
        '
        Me.Ex_Acoustic3.ACADColor = "999"
        Me.Ex_Acoustic3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic3.Caption = ""
        Me.Ex_Acoustic3.Complete = False
        Me.Ex_Acoustic3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic3.Imported = False
        Me.Ex_Acoustic3.Index = CType(0, Short)
        Me.Ex_Acoustic3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic3.Level = CType(0, Short)
        Me.Ex_Acoustic3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_Acoustic3.Name = "Ex_Acoustic3"
        Me.Ex_Acoustic3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic3.PartNumber = Nothing
        Me.Ex_Acoustic3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic3.Picture = Nothing
        Me.Ex_Acoustic3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic3.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Acoustic3.Placed = False
        Me.Ex_Acoustic3.PlacedLeft = 0
        Me.Ex_Acoustic3.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic3.PlacedTop = 0
        Me.Ex_Acoustic3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic3.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic3.TabIndex = 178
        Me.Ex_Acoustic3.Tag = "3"
        Me.Ex_Acoustic3.TileBottom = 0
        Me.Ex_Acoustic3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Acoustic3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic3.VeritcalPosition = 0
        Me.Ex_Acoustic3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic2
        '
        Me.Ex_Acoustic2.ACADColor = "999"
        Me.Ex_Acoustic2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic2.Caption = ""
        Me.Ex_Acoustic2.Complete = False
        Me.Ex_Acoustic2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic2.Imported = False
        Me.Ex_Acoustic2.Index = CType(0, Short)
        Me.Ex_Acoustic2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic2.Level = CType(0, Short)
        Me.Ex_Acoustic2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_Acoustic2.Name = "Ex_Acoustic2"
        Me.Ex_Acoustic2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic2.PartNumber = Nothing
        Me.Ex_Acoustic2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic2.Picture = Nothing
        Me.Ex_Acoustic2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic2.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Acoustic2.Placed = False
        Me.Ex_Acoustic2.PlacedLeft = 0
        Me.Ex_Acoustic2.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic2.PlacedTop = 0
        Me.Ex_Acoustic2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Acoustic2.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic2.TabIndex = 177
        Me.Ex_Acoustic2.Tag = "2"
        Me.Ex_Acoustic2.TileBottom = 0
        Me.Ex_Acoustic2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Acoustic2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic2.VeritcalPosition = 0
        Me.Ex_Acoustic2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic1
        '
        Me.Ex_Acoustic1.ACADColor = "999"
        Me.Ex_Acoustic1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic1.Caption = ""
        Me.Ex_Acoustic1.Complete = False
        Me.Ex_Acoustic1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic1.Imported = False
        Me.Ex_Acoustic1.Index = CType(0, Short)
        Me.Ex_Acoustic1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic1.Level = CType(0, Short)
        Me.Ex_Acoustic1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_Acoustic1.Name = "Ex_Acoustic1"
        Me.Ex_Acoustic1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic1.PartNumber = Nothing
        Me.Ex_Acoustic1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic1.Picture = Nothing
        Me.Ex_Acoustic1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic1.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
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
        Me.Ex_Acoustic0.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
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
        'Ex_Fabric14
        '
        Me.Ex_Fabric14.ACADColor = "999"
        Me.Ex_Fabric14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric14.Caption = ""
        Me.Ex_Fabric14.Complete = False
        Me.Ex_Fabric14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric14.Imported = False
        Me.Ex_Fabric14.Index = CType(0, Short)
        Me.Ex_Fabric14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric14.Level = CType(0, Short)
        Me.Ex_Fabric14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Fabric14.Name = "Ex_Fabric14"
        Me.Ex_Fabric14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric14.PartNumber = Nothing
        Me.Ex_Fabric14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric14.Picture = Nothing
        Me.Ex_Fabric14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric14.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Fabric14.Placed = False
        Me.Ex_Fabric14.PlacedLeft = 0
        Me.Ex_Fabric14.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric14.PlacedTop = 0
        Me.Ex_Fabric14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Fabric14.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric14.TabIndex = 194
        Me.Ex_Fabric14.Tag = "14"
        Me.Ex_Fabric14.TileBottom = 0
        Me.Ex_Fabric14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Fabric14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric14.VeritcalPosition = 0
        Me.Ex_Fabric14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric12
        '
        Me.Ex_Fabric12.ACADColor = "999"
        Me.Ex_Fabric12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric12.Caption = ""
        Me.Ex_Fabric12.Complete = False
        Me.Ex_Fabric12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric12.Imported = False
        Me.Ex_Fabric12.Index = CType(0, Short)
        Me.Ex_Fabric12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric12.Level = CType(0, Short)
        Me.Ex_Fabric12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Fabric12.Name = "Ex_Fabric12"
        Me.Ex_Fabric12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric12.PartNumber = Nothing
        Me.Ex_Fabric12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric12.Picture = Nothing
        Me.Ex_Fabric12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric12.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Fabric12.Placed = False
        Me.Ex_Fabric12.PlacedLeft = 0
        Me.Ex_Fabric12.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric12.PlacedTop = 0
        Me.Ex_Fabric12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Fabric12.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric12.TabIndex = 192
        Me.Ex_Fabric12.Tag = "12"
        Me.Ex_Fabric12.TileBottom = 0
        Me.Ex_Fabric12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Fabric12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric12.VeritcalPosition = 0
        Me.Ex_Fabric12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric10
        '
        Me.Ex_Fabric10.ACADColor = "999"
        Me.Ex_Fabric10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric10.Caption = ""
        Me.Ex_Fabric10.Complete = False
        Me.Ex_Fabric10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric10.Imported = False
        Me.Ex_Fabric10.Index = CType(0, Short)
        Me.Ex_Fabric10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric10.Level = CType(0, Short)
        Me.Ex_Fabric10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Fabric10.Name = "Ex_Fabric10"
        Me.Ex_Fabric10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric10.PartNumber = Nothing
        Me.Ex_Fabric10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric10.Picture = Nothing
        Me.Ex_Fabric10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric10.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Fabric10.Placed = False
        Me.Ex_Fabric10.PlacedLeft = 0
        Me.Ex_Fabric10.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric10.PlacedTop = 0
        Me.Ex_Fabric10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Fabric10.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric10.TabIndex = 191
        Me.Ex_Fabric10.Tag = "10"
        Me.Ex_Fabric10.TileBottom = 0
        Me.Ex_Fabric10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Fabric10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric10.VeritcalPosition = 0
        Me.Ex_Fabric10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric8
        '
        Me.Ex_Fabric8.ACADColor = "999"
        Me.Ex_Fabric8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric8.Caption = ""
        Me.Ex_Fabric8.Complete = False
        Me.Ex_Fabric8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric8.Imported = False
        Me.Ex_Fabric8.Index = CType(0, Short)
        Me.Ex_Fabric8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric8.Level = CType(0, Short)
        Me.Ex_Fabric8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_Fabric8.Name = "Ex_Fabric8"
        Me.Ex_Fabric8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric8.PartNumber = Nothing
        Me.Ex_Fabric8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric8.Picture = Nothing
        Me.Ex_Fabric8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric8.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Fabric8.Placed = False
        Me.Ex_Fabric8.PlacedLeft = 0
        Me.Ex_Fabric8.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric8.PlacedTop = 0
        Me.Ex_Fabric8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Fabric8.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric8.TabIndex = 190
        Me.Ex_Fabric8.Tag = "8"
        Me.Ex_Fabric8.TileBottom = 0
        Me.Ex_Fabric8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Fabric8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric8.VeritcalPosition = 0
        Me.Ex_Fabric8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric6
        '
        Me.Ex_Fabric6.ACADColor = "999"
        Me.Ex_Fabric6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric6.Caption = ""
        Me.Ex_Fabric6.Complete = False
        Me.Ex_Fabric6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric6.Imported = False
        Me.Ex_Fabric6.Index = CType(0, Short)
        Me.Ex_Fabric6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric6.Level = CType(0, Short)
        Me.Ex_Fabric6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Fabric6.Name = "Ex_Fabric6"
        Me.Ex_Fabric6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric6.PartNumber = Nothing
        Me.Ex_Fabric6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric6.Picture = Nothing
        Me.Ex_Fabric6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric6.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Fabric6.Placed = False
        Me.Ex_Fabric6.PlacedLeft = 0
        Me.Ex_Fabric6.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric6.PlacedTop = 0
        Me.Ex_Fabric6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Fabric6.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric6.TabIndex = 189
        Me.Ex_Fabric6.Tag = "6"
        Me.Ex_Fabric6.TileBottom = 0
        Me.Ex_Fabric6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Fabric6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric6.VeritcalPosition = 0
        Me.Ex_Fabric6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric5
        '
        Me.Ex_Fabric5.ACADColor = "999"
        Me.Ex_Fabric5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric5.Caption = ""
        Me.Ex_Fabric5.Complete = False
        Me.Ex_Fabric5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric5.Imported = False
        Me.Ex_Fabric5.Index = CType(0, Short)
        Me.Ex_Fabric5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric5.Level = CType(0, Short)
        Me.Ex_Fabric5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Fabric5.Name = "Ex_Fabric5"
        Me.Ex_Fabric5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric5.PartNumber = Nothing
        Me.Ex_Fabric5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric5.Picture = Nothing
        Me.Ex_Fabric5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric5.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Fabric5.Placed = False
        Me.Ex_Fabric5.PlacedLeft = 0
        Me.Ex_Fabric5.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric5.PlacedTop = 0
        Me.Ex_Fabric5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Fabric5.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric5.TabIndex = 188
        Me.Ex_Fabric5.Tag = "5"
        Me.Ex_Fabric5.TileBottom = 0
        Me.Ex_Fabric5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Fabric5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric5.VeritcalPosition = 0
        Me.Ex_Fabric5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric3
        '
        Me.Ex_Fabric3.ACADColor = "999"
        Me.Ex_Fabric3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric3.Caption = ""
        Me.Ex_Fabric3.Complete = False
        Me.Ex_Fabric3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric3.Imported = False
        Me.Ex_Fabric3.Index = CType(0, Short)
        Me.Ex_Fabric3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric3.Level = CType(0, Short)
        Me.Ex_Fabric3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_Fabric3.Name = "Ex_Fabric3"
        Me.Ex_Fabric3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric3.PartNumber = Nothing
        Me.Ex_Fabric3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric3.Picture = Nothing
        Me.Ex_Fabric3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric3.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Fabric3.Placed = False
        Me.Ex_Fabric3.PlacedLeft = 0
        Me.Ex_Fabric3.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric3.PlacedTop = 0
        Me.Ex_Fabric3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Fabric3.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric3.TabIndex = 187
        Me.Ex_Fabric3.Tag = "3"
        Me.Ex_Fabric3.TileBottom = 0
        Me.Ex_Fabric3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Fabric3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric3.VeritcalPosition = 0
        Me.Ex_Fabric3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric2
        '
        Me.Ex_Fabric2.ACADColor = "999"
        Me.Ex_Fabric2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric2.Caption = ""
        Me.Ex_Fabric2.Complete = False
        Me.Ex_Fabric2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric2.Imported = False
        Me.Ex_Fabric2.Index = CType(0, Short)
        Me.Ex_Fabric2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric2.Level = CType(0, Short)
        Me.Ex_Fabric2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_Fabric2.Name = "Ex_Fabric2"
        Me.Ex_Fabric2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric2.PartNumber = Nothing
        Me.Ex_Fabric2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric2.Picture = Nothing
        Me.Ex_Fabric2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric2.Placeable = DragButtonLib.DragButton.PlacementConstants.Nothing
        Me.Ex_Fabric2.Placed = False
        Me.Ex_Fabric2.PlacedLeft = 0
        Me.Ex_Fabric2.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric2.PlacedTop = 0
        Me.Ex_Fabric2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Fabric2.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric2.TabIndex = 186
        Me.Ex_Fabric2.Tag = "2"
        Me.Ex_Fabric2.TileBottom = 0
        Me.Ex_Fabric2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Fabric2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric2.VeritcalPosition = 0
        Me.Ex_Fabric2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric1
        '
        Me.Ex_Fabric1.ACADColor = "999"
        Me.Ex_Fabric1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric1.Caption = ""
        Me.Ex_Fabric1.Complete = False
        Me.Ex_Fabric1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric1.Imported = False
        Me.Ex_Fabric1.Index = CType(0, Short)
        Me.Ex_Fabric1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric1.Level = CType(0, Short)
    End Sub

End Class
