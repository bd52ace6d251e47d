Partial Public Class Form1
   Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label266.Location = New System.Drawing.Point(42, 7)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(217, 13)
        Me.Label266.TabIndex = 96
        Me.Label266.Text = "Wood Power Elements - Floor-Flush (MIKDF)"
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
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Location = New System.Drawing.Point(33, 96)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(85, 13)
        Me.Label264.TabIndex = 93
        Me.Label264.Text = """040"" (48cm  h) "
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
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Label122)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard14)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard10)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard5)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard2)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard3)
        Me.TabPage18.Controls.Add(Me.Label242)
        Me.TabPage18.Controls.Add(Me.Label243)
        Me.TabPage18.Controls.Add(Me.Label241)
        Me.TabPage18.Controls.Add(Me.Label180)
        Me.TabPage18.Controls.Add(Me.Label58)
        Me.TabPage18.Controls.Add(Me.Label59)
        Me.TabPage18.Controls.Add(Me.Label172)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard8)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard6)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(302, 349)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "MKEWNT"
        Me.TabPage18.ToolTipText = "Whiteboard With Tray (MKEWNT)"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(34, 213)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(82, 13)
        Me.Label122.TabIndex = 193
        Me.Label122.Text = """045"" (46cm  h)"
        '
        'Ex_Whiteboard14
        '
        Me.Ex_Whiteboard14.ACADColor = "999"
        Me.Ex_Whiteboard14.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard14.BackgroundImage = My.Resources.Resources.WhiteBoard
        Me.Ex_Whiteboard14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Whiteboard14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard14.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard14.Caption = ""
        Me.Ex_Whiteboard14.Complete = False
        Me.Ex_Whiteboard14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Whiteboard14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Whiteboard14.Imported = False
        Me.Ex_Whiteboard14.Index = CType(0, Short)
        Me.Ex_Whiteboard14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard14.Level = CType(0, Short)
        Me.Ex_Whiteboard14.Location = New System.Drawing.Point(18, 156)
        Me.Ex_Whiteboard14.Name = "Ex_Whiteboard14"
        Me.Ex_Whiteboard14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard14.PartNumber = Nothing
        Me.Ex_Whiteboard14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Whiteboard14.Picture = My.Resources.Resources.WhiteBoard
        Me.Ex_Whiteboard14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Whiteboard14.Placed = False
        Me.Ex_Whiteboard14.PlacedLeft = 0
        Me.Ex_Whiteboard14.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard14.PlacedTop = 0
        Me.Ex_Whiteboard14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Whiteboard14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Whiteboard14.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard14.TabIndex = 194
        Me.Ex_Whiteboard14.Tag = "14"
        Me.Ex_Whiteboard14.TileBottom = 0
        Me.Ex_Whiteboard14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Whiteboard14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard14.VeritcalPosition = 0
        Me.Ex_Whiteboard14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Whiteboard10
        '
        Me.Ex_Whiteboard10.ACADColor = "999"
        Me.Ex_Whiteboard10.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Whiteboard10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard10.Caption = ""
        Me.Ex_Whiteboard10.Complete = False
        Me.Ex_Whiteboard10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Whiteboard10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Whiteboard10.Imported = False
        Me.Ex_Whiteboard10.Index = CType(0, Short)
        Me.Ex_Whiteboard10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard10.Level = CType(0, Short)
        Me.Ex_Whiteboard10.Location = New System.Drawing.Point(149, 215)
        Me.Ex_Whiteboard10.Name = "Ex_Whiteboard10"
        Me.Ex_Whiteboard10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard10.PartNumber = Nothing
        Me.Ex_Whiteboard10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Whiteboard10.Picture = Nothing
        Me.Ex_Whiteboard10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Whiteboard10.Placed = False
        Me.Ex_Whiteboard10.PlacedLeft = 0
        Me.Ex_Whiteboard10.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard10.PlacedTop = 0
        Me.Ex_Whiteboard10.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Whiteboard10.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard10.TabIndex = 173
        Me.Ex_Whiteboard10.Tag = "10"
        Me.Ex_Whiteboard10.TileBottom = 0
        Me.Ex_Whiteboard10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Whiteboard10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard10.VeritcalPosition = 0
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
        Me.Ex_Whiteboard5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Whiteboard5.Placed = False
        Me.Ex_Whiteboard5.PlacedLeft = 0
        Me.Ex_Whiteboard5.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard5.PlacedTop = 0
        Me.Ex_Whiteboard5.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Whiteboard5.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard5.TabIndex = 170
        Me.Ex_Whiteboard5.Tag = "5"
        Me.Ex_Whiteboard5.TileBottom = 0
        Me.Ex_Whiteboard5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Whiteboard5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard5.VeritcalPosition = 0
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
        Me.Ex_Whiteboard2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Whiteboard2.Placed = False
        Me.Ex_Whiteboard2.PlacedLeft = 0
        Me.Ex_Whiteboard2.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard2.PlacedTop = 0
        Me.Ex_Whiteboard2.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Whiteboard2.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard2.TabIndex = 169
        Me.Ex_Whiteboard2.Tag = "2"
        Me.Ex_Whiteboard2.TileBottom = 0
        Me.Ex_Whiteboard2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Whiteboard2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard2.VeritcalPosition = 0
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
        Me.Ex_Whiteboard3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Whiteboard3.Placed = False
        Me.Ex_Whiteboard3.PlacedLeft = 0
        Me.Ex_Whiteboard3.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard3.PlacedTop = 0
        Me.Ex_Whiteboard3.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard3.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard3.TabIndex = 168
        Me.Ex_Whiteboard3.Tag = "3"
        Me.Ex_Whiteboard3.TileBottom = 0
        Me.Ex_Whiteboard3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Whiteboard3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard3.VeritcalPosition = 0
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
        Me.Ex_Whiteboard8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Whiteboard8.Placed = False
        Me.Ex_Whiteboard8.PlacedLeft = 0
        Me.Ex_Whiteboard8.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard8.PlacedTop = 0
        Me.Ex_Whiteboard8.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard8.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard8.TabIndex = 172
        Me.Ex_Whiteboard8.Tag = "8"
        Me.Ex_Whiteboard8.TileBottom = 0
        Me.Ex_Whiteboard8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Whiteboard8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard8.VeritcalPosition = 0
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
        Me.Ex_Whiteboard6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Whiteboard6.Placed = False
        Me.Ex_Whiteboard6.PlacedLeft = 0
        Me.Ex_Whiteboard6.PlacedLevel = CType(0, Short)
        Me.Ex_Whiteboard6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Whiteboard6.PlacedTop = 0
        Me.Ex_Whiteboard6.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Whiteboard6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Whiteboard6.StackOnLevel = CType(0, Short)
        Me.Ex_Whiteboard6.TabIndex = 171
        Me.Ex_Whiteboard6.Tag = "6"
        Me.Ex_Whiteboard6.TileBottom = 0
        Me.Ex_Whiteboard6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Whiteboard6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Whiteboard6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Whiteboard6.VeritcalPosition = 0
        Me.Ex_Whiteboard6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Label124)
        Me.TabPage1.Controls.Add(Me.Label240)
        Me.TabPage1.Controls.Add(Me.Label239)
        Me.TabPage1.Controls.Add(Me.Label238)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label176)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO14)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO10)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO8)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO2)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO3)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO5)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(302, 349)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "MKEWNN"
        Me.TabPage1.ToolTipText = "Whiteboard No Tray (MKEWNN)"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(34, 213)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(82, 13)
        Me.Label124.TabIndex = 195
        Me.Label124.Text = """045"" (46cm  h)"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Location = New System.Drawing.Point(165, 328)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(82, 13)
        Me.Label240.TabIndex = 88
        Me.Label240.Text = """090"" (91cm  h)"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Location = New System.Drawing.Point(165, 95)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(82, 13)
        Me.Label239.TabIndex = 86
        Me.Label239.Text = """050"" (53cm  h)"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Location = New System.Drawing.Point(34, 69)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(82, 13)
        Me.Label238.TabIndex = 84
        Me.Label238.Text = """030"" (30cm  h)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(34, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(82, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = """040"" (38cm  h)"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(60, 7)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(162, 13)
        Me.Label176.TabIndex = 78
        Me.Label176.Text = "Whiteboard No Tray (MKEWNN)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(34, 328)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = """080"" (76cm  h)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Location = New System.Drawing.Point(165, 192)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(82, 13)
        Me.Label60.TabIndex = 71
        Me.Label60.Text = """060"" (61cm  h)"
        '
        'Ex_WhiteboardNO14
        '
        Me.Ex_WhiteboardNO14.ACADColor = "999"
        Me.Ex_WhiteboardNO14.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO14.BackgroundImage = My.Resources.Resources.WhiteBoard
        Me.Ex_WhiteboardNO14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO14.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO14.Caption = ""
        Me.Ex_WhiteboardNO14.Complete = False
        Me.Ex_WhiteboardNO14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO14.Imported = False
        Me.Ex_WhiteboardNO14.Index = CType(0, Short)
        Me.Ex_WhiteboardNO14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO14.Level = CType(0, Short)
        Me.Ex_WhiteboardNO14.Location = New System.Drawing.Point(18, 156)
        Me.Ex_WhiteboardNO14.Name = "Ex_WhiteboardNO14"
        Me.Ex_WhiteboardNO14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO14.PartNumber = Nothing
        Me.Ex_WhiteboardNO14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WhiteboardNO14.Picture = My.Resources.Resources.WhiteBoard
        Me.Ex_WhiteboardNO14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WhiteboardNO14.Placed = False
        Me.Ex_WhiteboardNO14.PlacedLeft = 0
        Me.Ex_WhiteboardNO14.PlacedLevel = CType(0, Short)
        Me.Ex_WhiteboardNO14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO14.PlacedTop = 0
        Me.Ex_WhiteboardNO14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WhiteboardNO14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_WhiteboardNO14.StackOnLevel = CType(0, Short)
        Me.Ex_WhiteboardNO14.TabIndex = 196
        Me.Ex_WhiteboardNO14.Tag = "14"
        Me.Ex_WhiteboardNO14.TileBottom = 0
        Me.Ex_WhiteboardNO14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WhiteboardNO14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_WhiteboardNO14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO14.VeritcalPosition = 0
        Me.Ex_WhiteboardNO14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO10
        '
        Me.Ex_WhiteboardNO10.ACADColor = "999"
        Me.Ex_WhiteboardNO10.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO10.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO10.Caption = ""
        Me.Ex_WhiteboardNO10.Complete = False
        Me.Ex_WhiteboardNO10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO10.Imported = False
        Me.Ex_WhiteboardNO10.Index = CType(0, Short)
        Me.Ex_WhiteboardNO10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO10.Level = CType(0, Short)
        Me.Ex_WhiteboardNO10.Location = New System.Drawing.Point(149, 215)
        Me.Ex_WhiteboardNO10.Name = "Ex_WhiteboardNO10"
        Me.Ex_WhiteboardNO10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO10.PartNumber = Nothing
        Me.Ex_WhiteboardNO10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WhiteboardNO10.Picture = Nothing
        Me.Ex_WhiteboardNO10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WhiteboardNO10.Placed = False
        Me.Ex_WhiteboardNO10.PlacedLeft = 0
        Me.Ex_WhiteboardNO10.PlacedLevel = CType(0, Short)
        Me.Ex_WhiteboardNO10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO10.PlacedTop = 0
        Me.Ex_WhiteboardNO10.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WhiteboardNO10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_WhiteboardNO10.StackOnLevel = CType(0, Short)
        Me.Ex_WhiteboardNO10.TabIndex = 179
        Me.Ex_WhiteboardNO10.Tag = "10"
        Me.Ex_WhiteboardNO10.TileBottom = 0
        Me.Ex_WhiteboardNO10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WhiteboardNO10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_WhiteboardNO10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO10.VeritcalPosition = 0
        Me.Ex_WhiteboardNO10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO8
        '
        Me.Ex_WhiteboardNO8.ACADColor = "999"
        Me.Ex_WhiteboardNO8.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO8.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO8.Caption = ""
        Me.Ex_WhiteboardNO8.Complete = False
        Me.Ex_WhiteboardNO8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO8.Imported = False
        Me.Ex_WhiteboardNO8.Index = CType(0, Short)
        Me.Ex_WhiteboardNO8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO8.Level = CType(0, Short)
        Me.Ex_WhiteboardNO8.Location = New System.Drawing.Point(18, 233)
        Me.Ex_WhiteboardNO8.Name = "Ex_WhiteboardNO8"
        Me.Ex_WhiteboardNO8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO8.PartNumber = Nothing
        Me.Ex_WhiteboardNO8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WhiteboardNO8.Picture = Nothing
        Me.Ex_WhiteboardNO8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WhiteboardNO8.Placed = False
        Me.Ex_WhiteboardNO8.PlacedLeft = 0
        Me.Ex_WhiteboardNO8.PlacedLevel = CType(0, Short)
        Me.Ex_WhiteboardNO8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO8.PlacedTop = 0
        Me.Ex_WhiteboardNO8.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WhiteboardNO8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_WhiteboardNO8.StackOnLevel = CType(0, Short)
        Me.Ex_WhiteboardNO8.TabIndex = 178
        Me.Ex_WhiteboardNO8.Tag = "8"
        Me.Ex_WhiteboardNO8.TileBottom = 0
        Me.Ex_WhiteboardNO8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WhiteboardNO8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_WhiteboardNO8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO8.VeritcalPosition = 0
        Me.Ex_WhiteboardNO8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO2
        '
        Me.Ex_WhiteboardNO2.ACADColor = "999"
        Me.Ex_WhiteboardNO2.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO2.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO2.Caption = ""
        Me.Ex_WhiteboardNO2.Complete = False
        Me.Ex_WhiteboardNO2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO2.Imported = False
        Me.Ex_WhiteboardNO2.Index = CType(0, Short)
        Me.Ex_WhiteboardNO2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO2.Level = CType(0, Short)
        Me.Ex_WhiteboardNO2.Location = New System.Drawing.Point(18, 31)
        Me.Ex_WhiteboardNO2.Name = "Ex_WhiteboardNO2"
        Me.Ex_WhiteboardNO2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO2.PartNumber = Nothing
        Me.Ex_WhiteboardNO2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WhiteboardNO2.Picture = Nothing
        Me.Ex_WhiteboardNO2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WhiteboardNO2.Placed = False
        Me.Ex_WhiteboardNO2.PlacedLeft = 0
        Me.Ex_WhiteboardNO2.PlacedLevel = CType(0, Short)
        Me.Ex_WhiteboardNO2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO2.PlacedTop = 0
        Me.Ex_WhiteboardNO2.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WhiteboardNO2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_WhiteboardNO2.StackOnLevel = CType(0, Short)
        Me.Ex_WhiteboardNO2.TabIndex = 175
        Me.Ex_WhiteboardNO2.Tag = "2"
        Me.Ex_WhiteboardNO2.TileBottom = 0
        Me.Ex_WhiteboardNO2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WhiteboardNO2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_WhiteboardNO2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO2.VeritcalPosition = 0
        Me.Ex_WhiteboardNO2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO3
        '
        Me.Ex_WhiteboardNO3.ACADColor = "999"
        Me.Ex_WhiteboardNO3.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO3.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO3.Caption = ""
        Me.Ex_WhiteboardNO3.Complete = False
        Me.Ex_WhiteboardNO3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO3.Imported = False
        Me.Ex_WhiteboardNO3.Index = CType(0, Short)
        Me.Ex_WhiteboardNO3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO3.Level = CType(0, Short)
        Me.Ex_WhiteboardNO3.Location = New System.Drawing.Point(18, 89)
        Me.Ex_WhiteboardNO3.Name = "Ex_WhiteboardNO3"
        Me.Ex_WhiteboardNO3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO3.PartNumber = Nothing
        Me.Ex_WhiteboardNO3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WhiteboardNO3.Picture = Nothing
        Me.Ex_WhiteboardNO3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WhiteboardNO3.Placed = False
        Me.Ex_WhiteboardNO3.PlacedLeft = 0
        Me.Ex_WhiteboardNO3.PlacedLevel = CType(0, Short)
        Me.Ex_WhiteboardNO3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO3.PlacedTop = 0
        Me.Ex_WhiteboardNO3.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WhiteboardNO3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_WhiteboardNO3.StackOnLevel = CType(0, Short)
        Me.Ex_WhiteboardNO3.TabIndex = 174
        Me.Ex_WhiteboardNO3.Tag = "3"
        Me.Ex_WhiteboardNO3.TileBottom = 0
        Me.Ex_WhiteboardNO3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WhiteboardNO3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_WhiteboardNO3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO3.VeritcalPosition = 0
        Me.Ex_WhiteboardNO3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO5
        '
        Me.Ex_WhiteboardNO5.ACADColor = "999"
        Me.Ex_WhiteboardNO5.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO5.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO5.Caption = ""
        Me.Ex_WhiteboardNO5.Complete = False
        Me.Ex_WhiteboardNO5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO5.Imported = False
        Me.Ex_WhiteboardNO5.Index = CType(0, Short)
        Me.Ex_WhiteboardNO5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO5.Level = CType(0, Short)
        Me.Ex_WhiteboardNO5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_WhiteboardNO5.Name = "Ex_WhiteboardNO5"
        Me.Ex_WhiteboardNO5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO5.PartNumber = Nothing
        Me.Ex_WhiteboardNO5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WhiteboardNO5.Picture = Nothing
        Me.Ex_WhiteboardNO5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WhiteboardNO5.Placed = False
        Me.Ex_WhiteboardNO5.PlacedLeft = 0
        Me.Ex_WhiteboardNO5.PlacedLevel = CType(0, Short)
        Me.Ex_WhiteboardNO5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO5.PlacedTop = 0
        Me.Ex_WhiteboardNO5.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WhiteboardNO5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_WhiteboardNO5.StackOnLevel = CType(0, Short)
        Me.Ex_WhiteboardNO5.TabIndex = 176
        Me.Ex_WhiteboardNO5.Tag = "5"
        Me.Ex_WhiteboardNO5.TileBottom = 0
        Me.Ex_WhiteboardNO5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WhiteboardNO5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_WhiteboardNO5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO5.VeritcalPosition = 0
        Me.Ex_WhiteboardNO5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO6
        '
        Me.Ex_WhiteboardNO6.ACADColor = "999"
        Me.Ex_WhiteboardNO6.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO6.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO6.Caption = ""
        Me.Ex_WhiteboardNO6.Complete = False
        Me.Ex_WhiteboardNO6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO6.Imported = False
        Me.Ex_WhiteboardNO6.Index = CType(0, Short)
        Me.Ex_WhiteboardNO6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO6.Level = CType(0, Short)
        Me.Ex_WhiteboardNO6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_WhiteboardNO6.Name = "Ex_WhiteboardNO6"
        Me.Ex_WhiteboardNO6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO6.PartNumber = Nothing
        Me.Ex_WhiteboardNO6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WhiteboardNO6.Picture = Nothing
        Me.Ex_WhiteboardNO6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WhiteboardNO6.Placed = False
        Me.Ex_WhiteboardNO6.PlacedLeft = 0
        Me.Ex_WhiteboardNO6.PlacedLevel = CType(0, Short)
        Me.Ex_WhiteboardNO6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO6.PlacedTop = 0
        Me.Ex_WhiteboardNO6.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WhiteboardNO6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_WhiteboardNO6.StackOnLevel = CType(0, Short)
        Me.Ex_WhiteboardNO6.TabIndex = 177
        Me.Ex_WhiteboardNO6.Tag = "6"
        Me.Ex_WhiteboardNO6.TileBottom = 0
        Me.Ex_WhiteboardNO6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WhiteboardNO6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_WhiteboardNO6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO6.VeritcalPosition = 0
        Me.Ex_WhiteboardNO6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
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
        Me.Ex_Accessory3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Accessory3.Placed = False
        Me.Ex_Accessory3.PlacedLeft = 0
        Me.Ex_Accessory3.PlacedLevel = CType(0, Short)
        Me.Ex_Accessory3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory3.PlacedTop = 0
        Me.Ex_Accessory3.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Accessory3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Accessory3.StackOnLevel = CType(0, Short)
        Me.Ex_Accessory3.TabIndex = 170
        Me.Ex_Accessory3.Tag = "3"
        Me.Ex_Accessory3.TileBottom = 0
        Me.Ex_Accessory3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Accessory3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Accessory3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory3.VeritcalPosition = 0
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
    End Sub

End Class
