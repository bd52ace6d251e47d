Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Fabric1
        '
        Me.Ex_Fabric1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_Fabric1.Name = "Ex_Fabric1"
        Me.Ex_Fabric1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric1.PartNumber = Nothing
        Me.Ex_Fabric1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric1.Picture = Nothing
        Me.Ex_Fabric1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric1.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric1.Placed = False
        Me.Ex_Fabric1.PlacedLeft = 0
        Me.Ex_Fabric1.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric1.PlacedTop = 0
        Me.Ex_Fabric1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Fabric1.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric1.TabIndex = 185
        Me.Ex_Fabric1.Tag = "1"
        Me.Ex_Fabric1.TileBottom = 0
        Me.Ex_Fabric1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Fabric1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric1.VeritcalPosition = 0
        Me.Ex_Fabric1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric0
        '
        Me.Ex_Fabric0.ACADColor = "999"
        Me.Ex_Fabric0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric0.Caption = ""
        Me.Ex_Fabric0.Complete = False
        Me.Ex_Fabric0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric0.Imported = False
        Me.Ex_Fabric0.Index = CType(0, Short)
        Me.Ex_Fabric0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric0.Level = CType(0, Short)
        Me.Ex_Fabric0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric0.Name = "Ex_Fabric0"
        Me.Ex_Fabric0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric0.PartNumber = Nothing
        Me.Ex_Fabric0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric0.Picture = Nothing
        Me.Ex_Fabric0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric0.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric0.Placed = False
        Me.Ex_Fabric0.PlacedLeft = 0
        Me.Ex_Fabric0.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric0.PlacedTop = 0
        Me.Ex_Fabric0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Fabric0.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric0.TabIndex = 184
        Me.Ex_Fabric0.Tag = "0"
        Me.Ex_Fabric0.TileBottom = 0
        Me.Ex_Fabric0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Fabric0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric0.VeritcalPosition = 0
        Me.Ex_Fabric0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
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
        'Ex_Fabric_Corridor14
        '
        Me.Ex_Fabric_Corridor14.ACADColor = "999"
        Me.Ex_Fabric_Corridor14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor14.Caption = ""
        Me.Ex_Fabric_Corridor14.Complete = False
        Me.Ex_Fabric_Corridor14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor14.Imported = False
        Me.Ex_Fabric_Corridor14.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor14.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Fabric_Corridor14.Name = "Ex_Fabric_Corridor14"
        Me.Ex_Fabric_Corridor14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor14.PartNumber = Nothing
        Me.Ex_Fabric_Corridor14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor14.Picture = Nothing
        Me.Ex_Fabric_Corridor14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor14.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor14.Placed = False
        Me.Ex_Fabric_Corridor14.PlacedLeft = 0
        Me.Ex_Fabric_Corridor14.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor14.PlacedTop = 0
        Me.Ex_Fabric_Corridor14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Fabric_Corridor14.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor14.TabIndex = 196
        Me.Ex_Fabric_Corridor14.Tag = "14"
        Me.Ex_Fabric_Corridor14.TileBottom = 0
        Me.Ex_Fabric_Corridor14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Fabric_Corridor14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor14.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor12
        '
        Me.Ex_Fabric_Corridor12.ACADColor = "999"
        Me.Ex_Fabric_Corridor12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor12.Caption = ""
        Me.Ex_Fabric_Corridor12.Complete = False
        Me.Ex_Fabric_Corridor12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor12.Imported = False
        Me.Ex_Fabric_Corridor12.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor12.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Fabric_Corridor12.Name = "Ex_Fabric_Corridor12"
        Me.Ex_Fabric_Corridor12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor12.PartNumber = Nothing
        Me.Ex_Fabric_Corridor12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor12.Picture = Nothing
        Me.Ex_Fabric_Corridor12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor12.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor12.Placed = False
        Me.Ex_Fabric_Corridor12.PlacedLeft = 0
        Me.Ex_Fabric_Corridor12.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor12.PlacedTop = 0
        Me.Ex_Fabric_Corridor12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Fabric_Corridor12.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor12.TabIndex = 192
        Me.Ex_Fabric_Corridor12.Tag = "12"
        Me.Ex_Fabric_Corridor12.TileBottom = 0
        Me.Ex_Fabric_Corridor12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Fabric_Corridor12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor12.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor10
        '
        Me.Ex_Fabric_Corridor10.ACADColor = "999"
        Me.Ex_Fabric_Corridor10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor10.Caption = ""
        Me.Ex_Fabric_Corridor10.Complete = False
        Me.Ex_Fabric_Corridor10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor10.Imported = False
        Me.Ex_Fabric_Corridor10.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor10.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Fabric_Corridor10.Name = "Ex_Fabric_Corridor10"
        Me.Ex_Fabric_Corridor10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor10.PartNumber = Nothing
        Me.Ex_Fabric_Corridor10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor10.Picture = Nothing
        Me.Ex_Fabric_Corridor10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor10.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor10.Placed = False
        Me.Ex_Fabric_Corridor10.PlacedLeft = 0
        Me.Ex_Fabric_Corridor10.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor10.PlacedTop = 0
        Me.Ex_Fabric_Corridor10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Fabric_Corridor10.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor10.TabIndex = 191
        Me.Ex_Fabric_Corridor10.Tag = "10"
        Me.Ex_Fabric_Corridor10.TileBottom = 0
        Me.Ex_Fabric_Corridor10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Fabric_Corridor10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor10.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor8
        '
        Me.Ex_Fabric_Corridor8.ACADColor = "999"
        Me.Ex_Fabric_Corridor8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor8.Caption = ""
        Me.Ex_Fabric_Corridor8.Complete = False
        Me.Ex_Fabric_Corridor8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor8.Imported = False
        Me.Ex_Fabric_Corridor8.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor8.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_Fabric_Corridor8.Name = "Ex_Fabric_Corridor8"
        Me.Ex_Fabric_Corridor8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor8.PartNumber = Nothing
        Me.Ex_Fabric_Corridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor8.Picture = Nothing
        Me.Ex_Fabric_Corridor8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor8.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor8.Placed = False
        Me.Ex_Fabric_Corridor8.PlacedLeft = 0
        Me.Ex_Fabric_Corridor8.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor8.PlacedTop = 0
        Me.Ex_Fabric_Corridor8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Fabric_Corridor8.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor8.TabIndex = 190
        Me.Ex_Fabric_Corridor8.Tag = "8"
        Me.Ex_Fabric_Corridor8.TileBottom = 0
        Me.Ex_Fabric_Corridor8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Fabric_Corridor8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor8.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor6
        '
        Me.Ex_Fabric_Corridor6.ACADColor = "999"
        Me.Ex_Fabric_Corridor6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor6.Caption = ""
        Me.Ex_Fabric_Corridor6.Complete = False
        Me.Ex_Fabric_Corridor6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor6.Imported = False
        Me.Ex_Fabric_Corridor6.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor6.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Fabric_Corridor6.Name = "Ex_Fabric_Corridor6"
        Me.Ex_Fabric_Corridor6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor6.PartNumber = Nothing
        Me.Ex_Fabric_Corridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor6.Picture = Nothing
        Me.Ex_Fabric_Corridor6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor6.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor6.Placed = False
        Me.Ex_Fabric_Corridor6.PlacedLeft = 0
        Me.Ex_Fabric_Corridor6.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor6.PlacedTop = 0
        Me.Ex_Fabric_Corridor6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Fabric_Corridor6.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor6.TabIndex = 189
        Me.Ex_Fabric_Corridor6.Tag = "6"
        Me.Ex_Fabric_Corridor6.TileBottom = 0
        Me.Ex_Fabric_Corridor6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Fabric_Corridor6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor6.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor5
        '
        Me.Ex_Fabric_Corridor5.ACADColor = "999"
        Me.Ex_Fabric_Corridor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor5.Caption = ""
        Me.Ex_Fabric_Corridor5.Complete = False
        Me.Ex_Fabric_Corridor5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor5.Imported = False
        Me.Ex_Fabric_Corridor5.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor5.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Fabric_Corridor5.Name = "Ex_Fabric_Corridor5"
        Me.Ex_Fabric_Corridor5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor5.PartNumber = Nothing
        Me.Ex_Fabric_Corridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor5.Picture = Nothing
        Me.Ex_Fabric_Corridor5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor5.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor5.Placed = False
        Me.Ex_Fabric_Corridor5.PlacedLeft = 0
        Me.Ex_Fabric_Corridor5.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor5.PlacedTop = 0
        Me.Ex_Fabric_Corridor5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Fabric_Corridor5.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor5.TabIndex = 188
        Me.Ex_Fabric_Corridor5.Tag = "5"
        Me.Ex_Fabric_Corridor5.TileBottom = 0
        Me.Ex_Fabric_Corridor5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Fabric_Corridor5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor5.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor3
        '
        Me.Ex_Fabric_Corridor3.ACADColor = "999"
        Me.Ex_Fabric_Corridor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor3.Caption = ""
        Me.Ex_Fabric_Corridor3.Complete = False
        Me.Ex_Fabric_Corridor3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor3.Imported = False
        Me.Ex_Fabric_Corridor3.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor3.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_Fabric_Corridor3.Name = "Ex_Fabric_Corridor3"
        Me.Ex_Fabric_Corridor3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor3.PartNumber = Nothing
        Me.Ex_Fabric_Corridor3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor3.Picture = Nothing
        Me.Ex_Fabric_Corridor3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor3.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor3.Placed = False
        Me.Ex_Fabric_Corridor3.PlacedLeft = 0
        Me.Ex_Fabric_Corridor3.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor3.PlacedTop = 0
        Me.Ex_Fabric_Corridor3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Fabric_Corridor3.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor3.TabIndex = 187
        Me.Ex_Fabric_Corridor3.Tag = "3"
        Me.Ex_Fabric_Corridor3.TileBottom = 0
        Me.Ex_Fabric_Corridor3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Fabric_Corridor3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor3.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor2
        '
        Me.Ex_Fabric_Corridor2.ACADColor = "999"
        Me.Ex_Fabric_Corridor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor2.Caption = ""
        Me.Ex_Fabric_Corridor2.Complete = False
        Me.Ex_Fabric_Corridor2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor2.Imported = False
        Me.Ex_Fabric_Corridor2.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor2.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_Fabric_Corridor2.Name = "Ex_Fabric_Corridor2"
        Me.Ex_Fabric_Corridor2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor2.PartNumber = Nothing
        Me.Ex_Fabric_Corridor2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor2.Picture = Nothing
        Me.Ex_Fabric_Corridor2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor2.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor2.Placed = False
        Me.Ex_Fabric_Corridor2.PlacedLeft = 0
        Me.Ex_Fabric_Corridor2.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor2.PlacedTop = 0
        Me.Ex_Fabric_Corridor2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Fabric_Corridor2.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor2.TabIndex = 186
        Me.Ex_Fabric_Corridor2.Tag = "2"
        Me.Ex_Fabric_Corridor2.TileBottom = 0
        Me.Ex_Fabric_Corridor2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Fabric_Corridor2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor2.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor1
        '
        Me.Ex_Fabric_Corridor1.ACADColor = "999"
        Me.Ex_Fabric_Corridor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor1.Caption = ""
        Me.Ex_Fabric_Corridor1.Complete = False
        Me.Ex_Fabric_Corridor1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor1.Imported = False
        Me.Ex_Fabric_Corridor1.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor1.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_Fabric_Corridor1.Name = "Ex_Fabric_Corridor1"
        Me.Ex_Fabric_Corridor1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor1.PartNumber = Nothing
        Me.Ex_Fabric_Corridor1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor1.Picture = Nothing
        Me.Ex_Fabric_Corridor1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor1.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor1.Placed = False
        Me.Ex_Fabric_Corridor1.PlacedLeft = 0
        Me.Ex_Fabric_Corridor1.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor1.PlacedTop = 0
        Me.Ex_Fabric_Corridor1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Fabric_Corridor1.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor1.TabIndex = 185
        Me.Ex_Fabric_Corridor1.Tag = "1"
        Me.Ex_Fabric_Corridor1.TileBottom = 0
        Me.Ex_Fabric_Corridor1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Fabric_Corridor1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor1.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor0
        '
        Me.Ex_Fabric_Corridor0.ACADColor = "999"
        Me.Ex_Fabric_Corridor0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor0.Caption = ""
        Me.Ex_Fabric_Corridor0.Complete = False
        Me.Ex_Fabric_Corridor0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor0.Imported = False
        Me.Ex_Fabric_Corridor0.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor0.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric_Corridor0.Name = "Ex_Fabric_Corridor0"
        Me.Ex_Fabric_Corridor0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor0.PartNumber = Nothing
        Me.Ex_Fabric_Corridor0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor0.Picture = Nothing
        Me.Ex_Fabric_Corridor0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor0.Placeable = DragButtonLib.DragButton.PlacementConstants.TopWall
        Me.Ex_Fabric_Corridor0.Placed = False
        Me.Ex_Fabric_Corridor0.PlacedLeft = 0
        Me.Ex_Fabric_Corridor0.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor0.PlacedTop = 0
        Me.Ex_Fabric_Corridor0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Fabric_Corridor0.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor0.TabIndex = 184
        Me.Ex_Fabric_Corridor0.Tag = "0"
        Me.Ex_Fabric_Corridor0.TileBottom = 0
        Me.Ex_Fabric_Corridor0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Fabric_Corridor0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor0.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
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
    End Sub

End Class
