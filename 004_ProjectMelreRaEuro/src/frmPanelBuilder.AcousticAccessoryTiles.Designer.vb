Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Whiteboard10
        '
        Me.Ex_Whiteboard10.PlacedLeft = CType(0, Short)
        Me.Ex_Whiteboard10.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard10.PlacedTop = CType(0, Short)
        Me.Ex_Whiteboard10.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Whiteboard10.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard10.TabIndex = 173
        Me.Ex_Whiteboard10.Tag = "10"
        Me.Ex_Whiteboard10.TileBottom = CType(0, Short)
        Me.Ex_Whiteboard10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Whiteboard10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard10.VeritcalPosition = CType(0, Short)
        Me.Ex_Whiteboard10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Whiteboard5
        '
        Me.Ex_Whiteboard5.ACADColor = "999"
        Me.Ex_Whiteboard5.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Whiteboard5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard5.Caption = ""
        Me.Ex_Whiteboard5.Complete = False
        Me.Ex_Whiteboard5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Whiteboard5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Whiteboard5.Imported = False
        Me.Ex_Whiteboard5.Index = CType(0, Short)
        Me.Ex_Whiteboard5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard5.Level = CType(0, Short)
        Me.Ex_Whiteboard5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Whiteboard5.Name = "Ex_Whiteboard5"
        Me.Ex_Whiteboard5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard5.PartNumber = Nothing
        Me.Ex_Whiteboard5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Whiteboard5.Picture = Nothing
        Me.Ex_Whiteboard5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard5.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Whiteboard5.Placed = False
        Me.Ex_Whiteboard5.PlacedLeft = CType(0, Short)
        Me.Ex_Whiteboard5.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard5.PlacedTop = CType(0, Short)
        Me.Ex_Whiteboard5.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Whiteboard5.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard5.TabIndex = 170
        Me.Ex_Whiteboard5.Tag = "5"
        Me.Ex_Whiteboard5.TileBottom = CType(0, Short)
        Me.Ex_Whiteboard5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Whiteboard5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard5.VeritcalPosition = CType(0, Short)
        Me.Ex_Whiteboard5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Whiteboard2
        '
        Me.Ex_Whiteboard2.ACADColor = "999"
        Me.Ex_Whiteboard2.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Whiteboard2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard2.Caption = ""
        Me.Ex_Whiteboard2.Complete = False
        Me.Ex_Whiteboard2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Whiteboard2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Whiteboard2.Imported = False
        Me.Ex_Whiteboard2.Index = CType(0, Short)
        Me.Ex_Whiteboard2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard2.Level = CType(0, Short)
        Me.Ex_Whiteboard2.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Whiteboard2.Name = "Ex_Whiteboard2"
        Me.Ex_Whiteboard2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard2.PartNumber = Nothing
        Me.Ex_Whiteboard2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Whiteboard2.Picture = Nothing
        Me.Ex_Whiteboard2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard2.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Whiteboard2.Placed = False
        Me.Ex_Whiteboard2.PlacedLeft = CType(0, Short)
        Me.Ex_Whiteboard2.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard2.PlacedTop = CType(0, Short)
        Me.Ex_Whiteboard2.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Whiteboard2.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard2.TabIndex = 169
        Me.Ex_Whiteboard2.Tag = "2"
        Me.Ex_Whiteboard2.TileBottom = CType(0, Short)
        Me.Ex_Whiteboard2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Whiteboard2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard2.VeritcalPosition = CType(0, Short)
        Me.Ex_Whiteboard2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Whiteboard3
        '
        Me.Ex_Whiteboard3.ACADColor = "999"
        Me.Ex_Whiteboard3.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Whiteboard3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard3.Caption = ""
        Me.Ex_Whiteboard3.Complete = False
        Me.Ex_Whiteboard3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Whiteboard3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Whiteboard3.Imported = False
        Me.Ex_Whiteboard3.Index = CType(0, Short)
        Me.Ex_Whiteboard3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard3.Level = CType(0, Short)
        Me.Ex_Whiteboard3.Location = New System.Drawing.Point(18, 89)
        Me.Ex_Whiteboard3.Name = "Ex_Whiteboard3"
        Me.Ex_Whiteboard3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard3.PartNumber = Nothing
        Me.Ex_Whiteboard3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Whiteboard3.Picture = Nothing
        Me.Ex_Whiteboard3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard3.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Whiteboard3.Placed = False
        Me.Ex_Whiteboard3.PlacedLeft = CType(0, Short)
        Me.Ex_Whiteboard3.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard3.PlacedTop = CType(0, Short)
        Me.Ex_Whiteboard3.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard3.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard3.TabIndex = 168
        Me.Ex_Whiteboard3.Tag = "3"
        Me.Ex_Whiteboard3.TileBottom = CType(0, Short)
        Me.Ex_Whiteboard3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Whiteboard3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard3.VeritcalPosition = CType(0, Short)
        Me.Ex_Whiteboard3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Location = New System.Drawing.Point(165, 95)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(82, 13)
        Me.Label242.TabIndex = 94
        Me.Label242.Text = """050"" (53cm  h)"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Location = New System.Drawing.Point(34, 69)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(82, 13)
        Me.Label243.TabIndex = 92
        Me.Label243.Text = """030"" (30cm  h)"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Location = New System.Drawing.Point(165, 328)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(82, 13)
        Me.Label241.TabIndex = 90
        Me.Label241.Text = """090"" (91cm  h)"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Location = New System.Drawing.Point(57, 7)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(169, 13)
        Me.Label180.TabIndex = 79
        Me.Label180.Text = "Whiteboard With Tray (MKEWNT)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(165, 192)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(82, 13)
        Me.Label58.TabIndex = 77
        Me.Label58.Text = """060"" (61cm  h)"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Location = New System.Drawing.Point(34, 328)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(82, 13)
        Me.Label59.TabIndex = 75
        Me.Label59.Text = """080"" (76cm  h)"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(34, 136)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(82, 13)
        Me.Label172.TabIndex = 73
        Me.Label172.Text = """040"" (38cm  h)"
        '
        'Ex_Whiteboard8
        '
        Me.Ex_Whiteboard8.ACADColor = "999"
        Me.Ex_Whiteboard8.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Whiteboard8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard8.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard8.Caption = ""
        Me.Ex_Whiteboard8.Complete = False
        Me.Ex_Whiteboard8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Whiteboard8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Whiteboard8.Imported = False
        Me.Ex_Whiteboard8.Index = CType(0, Short)
        Me.Ex_Whiteboard8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard8.Level = CType(0, Short)
        Me.Ex_Whiteboard8.Location = New System.Drawing.Point(18, 233)
        Me.Ex_Whiteboard8.Name = "Ex_Whiteboard8"
        Me.Ex_Whiteboard8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard8.PartNumber = Nothing
        Me.Ex_Whiteboard8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Whiteboard8.Picture = Nothing
        Me.Ex_Whiteboard8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard8.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Whiteboard8.Placed = False
        Me.Ex_Whiteboard8.PlacedLeft = CType(0, Short)
        Me.Ex_Whiteboard8.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard8.PlacedTop = CType(0, Short)
        Me.Ex_Whiteboard8.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard8.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard8.TabIndex = 172
        Me.Ex_Whiteboard8.Tag = "8"
        Me.Ex_Whiteboard8.TileBottom = CType(0, Short)
        Me.Ex_Whiteboard8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Whiteboard8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard8.VeritcalPosition = CType(0, Short)
        Me.Ex_Whiteboard8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Whiteboard6
        '
        Me.Ex_Whiteboard6.ACADColor = "999"
        Me.Ex_Whiteboard6.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Whiteboard6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard6.Caption = ""
        Me.Ex_Whiteboard6.Complete = False
        Me.Ex_Whiteboard6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Whiteboard6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Whiteboard6.Imported = False
        Me.Ex_Whiteboard6.Index = CType(0, Short)
        Me.Ex_Whiteboard6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard6.Level = CType(0, Short)
        Me.Ex_Whiteboard6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Whiteboard6.Name = "Ex_Whiteboard6"
        Me.Ex_Whiteboard6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard6.PartNumber = Nothing
        Me.Ex_Whiteboard6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Whiteboard6.Picture = Nothing
        Me.Ex_Whiteboard6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard6.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Whiteboard6.Placed = False
        Me.Ex_Whiteboard6.PlacedLeft = CType(0, Short)
        Me.Ex_Whiteboard6.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard6.PlacedTop = CType(0, Short)
        Me.Ex_Whiteboard6.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Whiteboard6.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard6.TabIndex = 171
        Me.Ex_Whiteboard6.Tag = "6"
        Me.Ex_Whiteboard6.TileBottom = CType(0, Short)
        Me.Ex_Whiteboard6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Whiteboard6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard6.VeritcalPosition = CType(0, Short)
        Me.Ex_Whiteboard6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_Floor29
        '
        Me.Ex_Architectural_Floor29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor29.Image = CType(resources.GetObject("Ex_Architectural_Floor29.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural_Floor29.Name = "Ex_Architectural_Floor29"
        Me.Ex_Architectural_Floor29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Architectural_Floor29.TabIndex = 72
        Me.Ex_Architectural_Floor29.TabStop = False
        Me.Ex_Architectural_Floor29.Tag = "7"
        '
        'Ex_Arch_Floor_Corridor29
        '
        Me.Ex_Arch_Floor_Corridor29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor29.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor29.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Arch_Floor_Corridor29.Name = "Ex_Arch_Floor_Corridor29"
        Me.Ex_Arch_Floor_Corridor29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Arch_Floor_Corridor29.TabIndex = 79
        Me.Ex_Arch_Floor_Corridor29.TabStop = False
        Me.Ex_Arch_Floor_Corridor29.Tag = "7"
        '
        'Ex_Architectural_Floor41
        '
        Me.Ex_Architectural_Floor41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor41.Image = CType(resources.GetObject("Ex_Architectural_Floor41.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor41.Location = New System.Drawing.Point(149, 187)
        Me.Ex_Architectural_Floor41.Name = "Ex_Architectural_Floor41"
        Me.Ex_Architectural_Floor41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Architectural_Floor41.TabIndex = 68
        Me.Ex_Architectural_Floor41.TabStop = False
        Me.Ex_Architectural_Floor41.Tag = "11"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.Color.Transparent
        Me.Label233.Location = New System.Drawing.Point(165, 315)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(82, 13)
        Me.Label233.TabIndex = 71
        Me.Label233.Text = """90"" (106cm  h)"
        '
        'Ex_Arch_Floor_Corridor41
        '
        Me.Ex_Arch_Floor_Corridor41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor41.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor41.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor41.Location = New System.Drawing.Point(149, 188)
        Me.Ex_Arch_Floor_Corridor41.Name = "Ex_Arch_Floor_Corridor41"
        Me.Ex_Arch_Floor_Corridor41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Arch_Floor_Corridor41.TabIndex = 75
        Me.Ex_Arch_Floor_Corridor41.TabStop = False
        Me.Ex_Arch_Floor_Corridor41.Tag = "11"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Location = New System.Drawing.Point(34, 96)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(82, 13)
        Me.Label236.TabIndex = 69
        Me.Label236.Text = """040"" (48cm  h)"
        '
        'Ex_Architectural_Floor20
        '
        Me.Ex_Architectural_Floor20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor20.Image = CType(resources.GetObject("Ex_Architectural_Floor20.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural_Floor20.Name = "Ex_Architectural_Floor20"
        Me.Ex_Architectural_Floor20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Architectural_Floor20.TabIndex = 66
        Me.Ex_Architectural_Floor20.TabStop = False
        Me.Ex_Architectural_Floor20.Tag = "4"
        '
        'Ex_Arch_Floor_Corridor35
        '
        Me.Ex_Arch_Floor_Corridor35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor35.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor35.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor35.Location = New System.Drawing.Point(18, 205)
        Me.Ex_Arch_Floor_Corridor35.Name = "Ex_Arch_Floor_Corridor35"
        Me.Ex_Arch_Floor_Corridor35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Arch_Floor_Corridor35.TabIndex = 74
        Me.Ex_Arch_Floor_Corridor35.TabStop = False
        Me.Ex_Arch_Floor_Corridor35.Tag = "9"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Location = New System.Drawing.Point(38, 7)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(225, 13)
        Me.Label235.TabIndex = 65
        Me.Label235.Text = "Architectural Elements - Floor-Flush (MKERFS)"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Location = New System.Drawing.Point(165, 123)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(82, 13)
        Me.Label256.TabIndex = 80
        Me.Label256.Text = """060"" (76cm  h)"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Location = New System.Drawing.Point(165, 315)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(82, 13)
        Me.Label251.TabIndex = 78
        Me.Label251.Text = """90"" (106cm  h)"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Location = New System.Drawing.Point(34, 315)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(82, 13)
        Me.Label234.TabIndex = 70
        Me.Label234.Text = """080"" (91cm  h)"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.Color.Transparent
        Me.Label258.Location = New System.Drawing.Point(34, 96)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(82, 13)
        Me.Label258.TabIndex = 76
        Me.Label258.Text = """040"" (48cm  h)"
        '
        'Ex_Arch_Floor_Corridor20
        '
        Me.Ex_Arch_Floor_Corridor20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor20.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor20.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Arch_Floor_Corridor20.Name = "Ex_Arch_Floor_Corridor20"
        Me.Ex_Arch_Floor_Corridor20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Arch_Floor_Corridor20.TabIndex = 73
        Me.Ex_Arch_Floor_Corridor20.TabStop = False
        Me.Ex_Arch_Floor_Corridor20.Tag = "4"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Controls.Add(Me.TabPage1)
        Me.Tab_Page3.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(51, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.ShowToolTips = True
        Me.Tab_Page3.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page3.TabIndex = 77
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Location = New System.Drawing.Point(34, 315)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(82, 13)
        Me.Label253.TabIndex = 77
        Me.Label253.Text = """080"" (91cm  h)"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Location = New System.Drawing.Point(17, 7)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(267, 13)
        Me.Label254.TabIndex = 72
        Me.Label254.Text = "Arch. Elements - Floor-Flush - Corridor Width (MKERFC)"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage14)
        Me.Tab_Page2.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(135, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page2.TabIndex = 76
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.White
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Ex_Accessory3)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory2)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory0)
        Me.TabPage14.Controls.Add(Me.Label257)
        Me.TabPage14.Controls.Add(Me.Label237)
        Me.TabPage14.Controls.Add(Me.Label11)
        Me.TabPage14.Controls.Add(Me.Label177)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(302, 349)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "MKEL"
        '
        'Ex_Accessory3
        '
        Me.Ex_Accessory3.ACADColor = "999"
        Me.Ex_Accessory3.BackColor = System.Drawing.Color.White
        Me.Ex_Accessory3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Accessory3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Accessory3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Accessory3.Caption = ""
        Me.Ex_Accessory3.Complete = False
        Me.Ex_Accessory3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Accessory3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Accessory3.Imported = False
        Me.Ex_Accessory3.Index = CType(0, Short)
        Me.Ex_Accessory3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Accessory3.Level = CType(0, Short)
        Me.Ex_Accessory3.Location = New System.Drawing.Point(18, 183)
        Me.Ex_Accessory3.Name = "Ex_Accessory3"
        Me.Ex_Accessory3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory3.PartNumber = Nothing
        Me.Ex_Accessory3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Accessory3.Picture = Nothing
        Me.Ex_Accessory3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory3.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Accessory3.Placed = False
        Me.Ex_Accessory3.PlacedLeft = CType(0, Short)
        Me.Ex_Accessory3.PlacedLevel = CType(0, Short)
        Me.Ex_Accessory3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory3.PlacedTop = CType(0, Short)
        Me.Ex_Accessory3.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Accessory3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Accessory3.StackOnLevel = CType(0, Short)
        Me.Ex_Accessory3.TabIndex = 170
        Me.Ex_Accessory3.Tag = "3"
        Me.Ex_Accessory3.TileBottom = CType(0, Short)
        Me.Ex_Accessory3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Accessory3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Accessory3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory3.VeritcalPosition = CType(0, Short)
        Me.Ex_Accessory3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Accessory2
        '
        Me.Ex_Accessory2.ACADColor = "999"
        Me.Ex_Accessory2.BackColor = System.Drawing.Color.White
        Me.Ex_Accessory2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Accessory2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Accessory2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Accessory2.Caption = ""
        Me.Ex_Accessory2.Complete = False
        Me.Ex_Accessory2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Accessory2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Accessory2.Imported = False
        Me.Ex_Accessory2.Index = CType(0, Short)
        Me.Ex_Accessory2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Accessory2.Level = CType(0, Short)
        Me.Ex_Accessory2.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Accessory2.Name = "Ex_Accessory2"
        Me.Ex_Accessory2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory2.PartNumber = Nothing
        Me.Ex_Accessory2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Accessory2.Picture = Nothing
        Me.Ex_Accessory2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory2.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Accessory2.Placed = False
        Me.Ex_Accessory2.PlacedLeft = CType(0, Short)
        Me.Ex_Accessory2.PlacedLevel = CType(0, Short)
        Me.Ex_Accessory2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory2.PlacedTop = CType(0, Short)
        Me.Ex_Accessory2.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Accessory2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Accessory2.StackOnLevel = CType(0, Short)
        Me.Ex_Accessory2.TabIndex = 169
        Me.Ex_Accessory2.Tag = "2"
        Me.Ex_Accessory2.TileBottom = CType(0, Short)
        Me.Ex_Accessory2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Accessory2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Accessory2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory2.VeritcalPosition = CType(0, Short)
        Me.Ex_Accessory2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Accessory0
        '
        Me.Ex_Accessory0.ACADColor = "999"
        Me.Ex_Accessory0.BackColor = System.Drawing.Color.White
        Me.Ex_Accessory0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Accessory0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Accessory0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Accessory0.Caption = ""
        Me.Ex_Accessory0.Complete = False
        Me.Ex_Accessory0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Accessory0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Accessory0.Imported = False
        Me.Ex_Accessory0.Index = CType(0, Short)
        Me.Ex_Accessory0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Accessory0.Level = CType(0, Short)
        Me.Ex_Accessory0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Accessory0.Name = "Ex_Accessory0"
        Me.Ex_Accessory0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory0.PartNumber = Nothing
        Me.Ex_Accessory0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Accessory0.Picture = Nothing
        Me.Ex_Accessory0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory0.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Accessory0.Placed = False
        Me.Ex_Accessory0.PlacedLeft = CType(0, Short)
        Me.Ex_Accessory0.PlacedLevel = CType(0, Short)
        Me.Ex_Accessory0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory0.PlacedTop = CType(0, Short)
        Me.Ex_Accessory0.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Accessory0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Accessory0.StackOnLevel = CType(0, Short)
        Me.Ex_Accessory0.TabIndex = 168
        Me.Ex_Accessory0.Tag = "0"
        Me.Ex_Accessory0.TileBottom = CType(0, Short)
        Me.Ex_Accessory0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Accessory0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Accessory0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory0.VeritcalPosition = CType(0, Short)
        Me.Ex_Accessory0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Location = New System.Drawing.Point(72, 7)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(138, 13)
        Me.Label257.TabIndex = 96
        Me.Label257.Text = "Accessory  Element (MKEL)"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Location = New System.Drawing.Point(34, 137)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(82, 13)
        Me.Label237.TabIndex = 95
        Me.Label237.Text = """030"" (30cm  h)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(33, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = """020"" (15cm  h) "
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Location = New System.Drawing.Point(34, 234)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(82, 13)
        Me.Label177.TabIndex = 91
        Me.Label177.Text = """040"" (38cm  h)"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Location = New System.Drawing.Point(165, 123)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(82, 13)
        Me.Label225.TabIndex = 73
        Me.Label225.Text = """060"" (76cm  h)"
        '
        'Ex_Fabric_FloorFlushCW35
        '
        Me.Ex_Fabric_FloorFlushCW35.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW35.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlushCW35.Location = New System.Drawing.Point(18, 205)
        Me.Ex_Fabric_FloorFlushCW35.Name = "Ex_Fabric_FloorFlushCW35"
        Me.Ex_Fabric_FloorFlushCW35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Fabric_FloorFlushCW35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_FloorFlushCW35.TabIndex = 67
        Me.Ex_Fabric_FloorFlushCW35.TabStop = False
        Me.Ex_Fabric_FloorFlushCW35.Tag = "9"
        '
        'Acoustic
        '
        Me.Acoustic.AutoScroll = True
        Me.Acoustic.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.Acoustic.BackColor = System.Drawing.Color.White
        Me.Acoustic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Acoustic.Controls.Add(Me.Label150)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic14)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic12)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic10)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic8)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic6)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic5)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic3)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic2)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic1)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic0)
        Me.Acoustic.Controls.Add(Me.Label194)
        Me.Acoustic.Controls.Add(Me.Label192)
        Me.Acoustic.Controls.Add(Me.Label193)
        Me.Acoustic.Controls.Add(Me.Label9)
        Me.Acoustic.Controls.Add(Me.Label4)
        Me.Acoustic.Controls.Add(Me.Label24)
        Me.Acoustic.Controls.Add(Me.Label25)
        Me.Acoustic.Controls.Add(Me.Label23)
        Me.Acoustic.Controls.Add(Me.Label8)
        Me.Acoustic.Controls.Add(Me.Label2)
        Me.Acoustic.Location = New System.Drawing.Point(4, 22)
        Me.Acoustic.Name = "Acoustic"
        Me.Acoustic.Padding = New System.Windows.Forms.Padding(3)
        Me.Acoustic.Size = New System.Drawing.Size(302, 349)
        Me.Acoustic.TabIndex = 0
        Me.Acoustic.Text = "MKES"
        Me.Acoustic.ToolTipText = "Acoustic Elements (MKES)"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Location = New System.Drawing.Point(34, 315)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(82, 13)
        Me.Label150.TabIndex = 191
        Me.Label150.Text = """045"" (46cm  h)"
        '
        'Ex_Acoustic14
        '
        Me.Ex_Acoustic14.ACADColor = "999"
        Me.Ex_Acoustic14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic14.Caption = ""
        Me.Ex_Acoustic14.Complete = False
        Me.Ex_Acoustic14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic14.Imported = False
        Me.Ex_Acoustic14.Index = CType(0, Short)
        Me.Ex_Acoustic14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic14.Level = CType(0, Short)
        Me.Ex_Acoustic14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Acoustic14.Name = "Ex_Acoustic14"
        Me.Ex_Acoustic14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic14.PartNumber = Nothing
        Me.Ex_Acoustic14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic14.Picture = Nothing
        Me.Ex_Acoustic14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic14.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Acoustic14.Placed = False
        Me.Ex_Acoustic14.PlacedLeft = CType(0, Short)
        Me.Ex_Acoustic14.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic14.PlacedTop = CType(0, Short)
        Me.Ex_Acoustic14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Acoustic14.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic14.TabIndex = 192
        Me.Ex_Acoustic14.Tag = "14"
        Me.Ex_Acoustic14.TileBottom = CType(0, Short)
        Me.Ex_Acoustic14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Acoustic14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic14.VeritcalPosition = CType(0, Short)
        Me.Ex_Acoustic14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic12
        '
        Me.Ex_Acoustic12.ACADColor = "999"
        Me.Ex_Acoustic12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic12.Caption = ""
        Me.Ex_Acoustic12.Complete = False
        Me.Ex_Acoustic12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic12.Imported = False
        Me.Ex_Acoustic12.Index = CType(0, Short)
        Me.Ex_Acoustic12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic12.Level = CType(0, Short)
        Me.Ex_Acoustic12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Acoustic12.Name = "Ex_Acoustic12"
        Me.Ex_Acoustic12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic12.PartNumber = Nothing
        Me.Ex_Acoustic12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic12.Picture = Nothing
        Me.Ex_Acoustic12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic12.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Acoustic12.Placed = False
        Me.Ex_Acoustic12.PlacedLeft = CType(0, Short)
        Me.Ex_Acoustic12.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic12.PlacedTop = CType(0, Short)
        Me.Ex_Acoustic12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Acoustic12.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic12.TabIndex = 183
        Me.Ex_Acoustic12.Tag = "12"
        Me.Ex_Acoustic12.TileBottom = CType(0, Short)
        Me.Ex_Acoustic12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Acoustic12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic12.VeritcalPosition = CType(0, Short)
        Me.Ex_Acoustic12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic10
        '
        Me.Ex_Acoustic10.ACADColor = "999"
        Me.Ex_Acoustic10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic10.Caption = ""
        Me.Ex_Acoustic10.Complete = False
        Me.Ex_Acoustic10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic10.Imported = False
        Me.Ex_Acoustic10.Index = CType(0, Short)
        Me.Ex_Acoustic10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic10.Level = CType(0, Short)
        Me.Ex_Acoustic10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Acoustic10.Name = "Ex_Acoustic10"
        Me.Ex_Acoustic10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic10.PartNumber = Nothing
        Me.Ex_Acoustic10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic10.Picture = Nothing
        Me.Ex_Acoustic10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic10.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Acoustic10.Placed = False
        Me.Ex_Acoustic10.PlacedLeft = CType(0, Short)
        Me.Ex_Acoustic10.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic10.PlacedTop = CType(0, Short)
        Me.Ex_Acoustic10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Acoustic10.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic10.TabIndex = 182
        Me.Ex_Acoustic10.Tag = "10"
        Me.Ex_Acoustic10.TileBottom = CType(0, Short)
        Me.Ex_Acoustic10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Acoustic10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic10.VeritcalPosition = CType(0, Short)
        Me.Ex_Acoustic10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic8
        '
        Me.Ex_Acoustic8.ACADColor = "999"
        Me.Ex_Acoustic8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic8.Caption = ""
        Me.Ex_Acoustic8.Complete = False
        Me.Ex_Acoustic8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic8.Imported = False
        Me.Ex_Acoustic8.Index = CType(0, Short)
        Me.Ex_Acoustic8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic8.Level = CType(0, Short)
        Me.Ex_Acoustic8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_Acoustic8.Name = "Ex_Acoustic8"
        Me.Ex_Acoustic8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic8.PartNumber = Nothing
        Me.Ex_Acoustic8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic8.Picture = Nothing
        Me.Ex_Acoustic8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic8.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Acoustic8.Placed = False
        Me.Ex_Acoustic8.PlacedLeft = CType(0, Short)
        Me.Ex_Acoustic8.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic8.PlacedTop = CType(0, Short)
        Me.Ex_Acoustic8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic8.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic8.TabIndex = 181
        Me.Ex_Acoustic8.Tag = "8"
        Me.Ex_Acoustic8.TileBottom = CType(0, Short)
        Me.Ex_Acoustic8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Acoustic8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic8.VeritcalPosition = CType(0, Short)
        Me.Ex_Acoustic8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic6
        '
        Me.Ex_Acoustic6.ACADColor = "999"
        Me.Ex_Acoustic6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic6.Caption = ""
        Me.Ex_Acoustic6.Complete = False
        Me.Ex_Acoustic6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic6.Imported = False
        Me.Ex_Acoustic6.Index = CType(0, Short)
        Me.Ex_Acoustic6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic6.Level = CType(0, Short)
        Me.Ex_Acoustic6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Acoustic6.Name = "Ex_Acoustic6"
        Me.Ex_Acoustic6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic6.PartNumber = Nothing
        Me.Ex_Acoustic6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic6.Picture = Nothing
        Me.Ex_Acoustic6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic6.Placeable = DragButtonLib.DragButton.PlacementConstants.Populate_Only
        Me.Ex_Acoustic6.Placed = False
        Me.Ex_Acoustic6.PlacedLeft = CType(0, Short)
        Me.Ex_Acoustic6.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic6.PlacedTop = CType(0, Short)
        Me.Ex_Acoustic6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic6.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic6.TabIndex = 180
        Me.Ex_Acoustic6.Tag = "6"
        Me.Ex_Acoustic6.TileBottom = CType(0, Short)
        Me.Ex_Acoustic6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Acoustic6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic6.VeritcalPosition = CType(0, Short)
        Me.Ex_Acoustic6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic5
        '
        Me.Ex_Acoustic5.ACADColor = "999"
        Me.Ex_Acoustic5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic5.Caption = ""
        Me.Ex_Acoustic5.Complete = False
        Me.Ex_Acoustic5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic5.Imported = False
        Me.Ex_Acoustic5.Index = CType(0, Short)
        Me.Ex_Acoustic5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic5.Level = CType(0, Short)
        Me.Ex_Acoustic5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Acoustic5.Name = "Ex_Acoustic5"
        Me.Ex_Acoustic5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic5.PartNumber = Nothing
    End Sub

End Class
