Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Ex_DoubleGlazed6
        '
        Me.Ex_DoubleGlazed6.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed6.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed6.Caption = ""
        Me.Ex_DoubleGlazed6.Complete = False
        Me.Ex_DoubleGlazed6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazed6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed6.Imported = False
        Me.Ex_DoubleGlazed6.Index = CType(0, Short)
        Me.Ex_DoubleGlazed6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed6.Level = CType(0, Short)
        Me.Ex_DoubleGlazed6.Location = New System.Drawing.Point(168, 127)
        Me.Ex_DoubleGlazed6.Name = "Ex_DoubleGlazed6"
        Me.Ex_DoubleGlazed6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed6.PartNumber = CType(Nothing, String)
        Me.Ex_DoubleGlazed6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed6.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_DoubleGlazed6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazed6.Placed = False
        Me.Ex_DoubleGlazed6.PlacedLeft = 0
        Me.Ex_DoubleGlazed6.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazed6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed6.PlacedTop = 0
        Me.Ex_DoubleGlazed6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazed6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazed6.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazed6.TabIndex = 169
        Me.Ex_DoubleGlazed6.Tag = "6"
        Me.Ex_DoubleGlazed6.TileBottom = 0
        Me.Ex_DoubleGlazed6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazed6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_DoubleGlazed6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed6.VeritcalPosition = 0
        Me.Ex_DoubleGlazed6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazed3
        '
        Me.Ex_DoubleGlazed3.ACADColor = "999"
        Me.Ex_DoubleGlazed3.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed3.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed3.Caption = ""
        Me.Ex_DoubleGlazed3.Complete = False
        Me.Ex_DoubleGlazed3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazed3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed3.Imported = False
        Me.Ex_DoubleGlazed3.Index = CType(0, Short)
        Me.Ex_DoubleGlazed3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed3.Level = CType(0, Short)
        Me.Ex_DoubleGlazed3.Location = New System.Drawing.Point(168, 58)
        Me.Ex_DoubleGlazed3.Name = "Ex_DoubleGlazed3"
        Me.Ex_DoubleGlazed3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed3.PartNumber = CType(Nothing, String)
        Me.Ex_DoubleGlazed3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed3.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_DoubleGlazed3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazed3.Placed = False
        Me.Ex_DoubleGlazed3.PlacedLeft = 0
        Me.Ex_DoubleGlazed3.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazed3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed3.PlacedTop = 0
        Me.Ex_DoubleGlazed3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazed3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazed3.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazed3.TabIndex = 168
        Me.Ex_DoubleGlazed3.Tag = "3"
        Me.Ex_DoubleGlazed3.TileBottom = 0
        Me.Ex_DoubleGlazed3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazed3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_DoubleGlazed3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed3.VeritcalPosition = 0
        Me.Ex_DoubleGlazed3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Location = New System.Drawing.Point(184, 203)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(82, 13)
        Me.Label163.TabIndex = 102
        Me.Label163.Text = """060"" (61cm  h)"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Location = New System.Drawing.Point(184, 103)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(82, 13)
        Me.Label162.TabIndex = 100
        Me.Label162.Text = """040"" (38cm  h)"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Location = New System.Drawing.Point(70, 15)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(180, 13)
        Me.Label161.TabIndex = 98
        Me.Label161.Text = "Double Glazed Elements  (MKETDS)"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Location = New System.Drawing.Point(53, 319)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(82, 13)
        Me.Label160.TabIndex = 104
        Me.Label160.Text = """080"" (76cm  h)"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Location = New System.Drawing.Point(53, 193)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(82, 13)
        Me.Label158.TabIndex = 108
        Me.Label158.Text = """050"" (53cm  h)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Location = New System.Drawing.Point(53, 98)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(82, 13)
        Me.Label159.TabIndex = 106
        Me.Label159.Text = """030"" (30cm  h)"
        '
        'Ex_DoubleGlazed8
        '
        Me.Ex_DoubleGlazed8.ACADColor = "999"
        Me.Ex_DoubleGlazed8.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed8.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed8.Caption = ""
        Me.Ex_DoubleGlazed8.Complete = False
        Me.Ex_DoubleGlazed8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazed8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed8.Imported = False
        Me.Ex_DoubleGlazed8.Index = CType(0, Short)
        Me.Ex_DoubleGlazed8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed8.Level = CType(0, Short)
        Me.Ex_DoubleGlazed8.Location = New System.Drawing.Point(37, 224)
        Me.Ex_DoubleGlazed8.Name = "Ex_DoubleGlazed8"
        Me.Ex_DoubleGlazed8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed8.PartNumber = CType(Nothing, String)
        Me.Ex_DoubleGlazed8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed8.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_DoubleGlazed8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazed8.Placed = False
        Me.Ex_DoubleGlazed8.PlacedLeft = 0
        Me.Ex_DoubleGlazed8.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazed8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed8.PlacedTop = 0
        Me.Ex_DoubleGlazed8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazed8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazed8.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazed8.TabIndex = 167
        Me.Ex_DoubleGlazed8.Tag = "8"
        Me.Ex_DoubleGlazed8.TileBottom = 0
        Me.Ex_DoubleGlazed8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazed8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_DoubleGlazed8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed8.VeritcalPosition = 0
        Me.Ex_DoubleGlazed8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazed5
        '
        Me.Ex_DoubleGlazed5.ACADColor = "999"
        Me.Ex_DoubleGlazed5.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed5.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed5.Caption = ""
        Me.Ex_DoubleGlazed5.Complete = False
        Me.Ex_DoubleGlazed5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazed5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed5.Imported = False
        Me.Ex_DoubleGlazed5.Index = CType(0, Short)
        Me.Ex_DoubleGlazed5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed5.Level = CType(0, Short)
        Me.Ex_DoubleGlazed5.Location = New System.Drawing.Point(37, 127)
        Me.Ex_DoubleGlazed5.Name = "Ex_DoubleGlazed5"
        Me.Ex_DoubleGlazed5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed5.PartNumber = CType(Nothing, String)
        Me.Ex_DoubleGlazed5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed5.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_DoubleGlazed5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazed5.Placed = False
        Me.Ex_DoubleGlazed5.PlacedLeft = 0
        Me.Ex_DoubleGlazed5.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazed5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed5.PlacedTop = 0
        Me.Ex_DoubleGlazed5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazed5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazed5.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazed5.TabIndex = 166
        Me.Ex_DoubleGlazed5.Tag = "5"
        Me.Ex_DoubleGlazed5.TileBottom = 0
        Me.Ex_DoubleGlazed5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazed5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_DoubleGlazed5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed5.VeritcalPosition = 0
        Me.Ex_DoubleGlazed5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazed2
        '
        Me.Ex_DoubleGlazed2.ACADColor = "999"
        Me.Ex_DoubleGlazed2.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed2.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed2.Caption = ""
        Me.Ex_DoubleGlazed2.Complete = False
        Me.Ex_DoubleGlazed2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazed2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed2.Imported = False
        Me.Ex_DoubleGlazed2.Index = CType(0, Short)
        Me.Ex_DoubleGlazed2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed2.Level = CType(0, Short)
        Me.Ex_DoubleGlazed2.Location = New System.Drawing.Point(37, 58)
        Me.Ex_DoubleGlazed2.Name = "Ex_DoubleGlazed2"
        Me.Ex_DoubleGlazed2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed2.PartNumber = CType(Nothing, String)
        Me.Ex_DoubleGlazed2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed2.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_DoubleGlazed2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazed2.Placed = False
        Me.Ex_DoubleGlazed2.PlacedLeft = 0
        Me.Ex_DoubleGlazed2.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazed2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed2.PlacedTop = 0
        Me.Ex_DoubleGlazed2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazed2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazed2.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazed2.TabIndex = 165
        Me.Ex_DoubleGlazed2.Tag = "2"
        Me.Ex_DoubleGlazed2.TileBottom = 0
        Me.Ex_DoubleGlazed2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazed2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_DoubleGlazed2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed2.VeritcalPosition = 0
        Me.Ex_DoubleGlazed2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.Color.Transparent
        Me.Label229.Location = New System.Drawing.Point(169, 314)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(79, 13)
        Me.Label229.TabIndex = 64
        Me.Label229.Text = """90"" (106cm h)"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Location = New System.Drawing.Point(38, 99)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(79, 13)
        Me.Label232.TabIndex = 62
        Me.Label232.Text = """040"" (48cm h)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(27, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 183
        Me.Label3.Text = """030"" (30cm  h)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(27, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 13)
        Me.Label15.TabIndex = 182
        Me.Label15.Text = """025"" (23cm  h)"
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.Label228)
        Me.TabPage33.Controls.Add(Me.Ex_Acoustic_FloorFlushCW29)
        Me.TabPage33.Controls.Add(Me.Ex_Acoustic_FloorFlushCW41)
        Me.TabPage33.Controls.Add(Me.Label230)
        Me.TabPage33.Controls.Add(Me.Label231)
        Me.TabPage33.Controls.Add(Me.Ex_Acoustic_FloorFlushCW35)
        Me.TabPage33.Controls.Add(Me.Ex_Acoustic_FloorFlushCW20)
        Me.TabPage33.Controls.Add(Me.Label229)
        Me.TabPage33.Controls.Add(Me.Label232)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Size = New System.Drawing.Size(419, 352)
        Me.TabPage33.TabIndex = 2
        Me.TabPage33.Text = "MKESFC"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.Silver
        Me.Label299.Location = New System.Drawing.Point(220, 1)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(1, 310)
        Me.Label299.TabIndex = 44
        '
        'Label298
        '
        Me.Label298.Location = New System.Drawing.Point(11, 145)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(56, 28)
        Me.Label298.TabIndex = 42
        Me.Label298.Text = "  ""080"" (76cm  h)"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(235, 8)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(14, 13)
        Me.Label310.TabIndex = 45
        Me.Label310.Text = "#"
        '
        'lblAddOnNumber80B
        '
        Me.lblAddOnNumber80B.AutoSize = True
        Me.lblAddOnNumber80B.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber80B.Location = New System.Drawing.Point(235, 162)
        Me.lblAddOnNumber80B.Name = "lblAddOnNumber80B"
        Me.lblAddOnNumber80B.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber80B.TabIndex = 43
        Me.lblAddOnNumber80B.Tag = "2"
        Me.lblAddOnNumber80B.Text = "0"
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor12)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor10)
        Me.TabPage32.Controls.Add(Me.Label43)
        Me.TabPage32.Controls.Add(Me.Label31)
        Me.TabPage32.Controls.Add(Me.Label27)
        Me.TabPage32.Controls.Add(Me.Label26)
        Me.TabPage32.Controls.Add(Me.Label22)
        Me.TabPage32.Controls.Add(Me.Label21)
        Me.TabPage32.Controls.Add(Me.Label20)
        Me.TabPage32.Controls.Add(Me.Label16)
        Me.TabPage32.Controls.Add(Me.Label3)
        Me.TabPage32.Controls.Add(Me.Label15)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor8)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor6)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor5)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor3)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor2)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor1)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor0)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(419, 352)
        Me.TabPage32.TabIndex = 1
        Me.TabPage32.Text = "MKESC"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'Ex_Acoustic_Corridor12
        '
        Me.Ex_Acoustic_Corridor12.ACADColor = "999"
        Me.Ex_Acoustic_Corridor12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor12.Caption = ""
        Me.Ex_Acoustic_Corridor12.Complete = False
        Me.Ex_Acoustic_Corridor12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor12.Imported = False
        Me.Ex_Acoustic_Corridor12.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor12.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor12.Location = New System.Drawing.Point(273, 170)
        Me.Ex_Acoustic_Corridor12.Name = "Ex_Acoustic_Corridor12"
        Me.Ex_Acoustic_Corridor12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor12.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor12.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor12.Placed = False
        Me.Ex_Acoustic_Corridor12.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor12.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor12.PlacedTop = 0
        Me.Ex_Acoustic_Corridor12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Acoustic_Corridor12.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor12.TabIndex = 192
        Me.Ex_Acoustic_Corridor12.Tag = "12"
        Me.Ex_Acoustic_Corridor12.TileBottom = 0
        Me.Ex_Acoustic_Corridor12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Acoustic_Corridor12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor12.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic_Corridor10
        '
        Me.Ex_Acoustic_Corridor10.ACADColor = "999"
        Me.Ex_Acoustic_Corridor10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor10.Caption = ""
        Me.Ex_Acoustic_Corridor10.Complete = False
        Me.Ex_Acoustic_Corridor10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor10.Imported = False
        Me.Ex_Acoustic_Corridor10.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor10.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor10.Location = New System.Drawing.Point(273, 30)
        Me.Ex_Acoustic_Corridor10.Name = "Ex_Acoustic_Corridor10"
        Me.Ex_Acoustic_Corridor10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor10.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor10.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor10.Placed = False
        Me.Ex_Acoustic_Corridor10.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor10.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor10.PlacedTop = 0
        Me.Ex_Acoustic_Corridor10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Acoustic_Corridor10.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor10.TabIndex = 191
        Me.Ex_Acoustic_Corridor10.Tag = "10"
        Me.Ex_Acoustic_Corridor10.TileBottom = 0
        Me.Ex_Acoustic_Corridor10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Acoustic_Corridor10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor10.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic_Corridor8
        '
        Me.Ex_Acoustic_Corridor8.ACADColor = "999"
        Me.Ex_Acoustic_Corridor8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor8.Caption = ""
        Me.Ex_Acoustic_Corridor8.Complete = False
        Me.Ex_Acoustic_Corridor8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor8.Imported = False
        Me.Ex_Acoustic_Corridor8.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor8.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor8.Location = New System.Drawing.Point(142, 215)
        Me.Ex_Acoustic_Corridor8.Name = "Ex_Acoustic_Corridor8"
        Me.Ex_Acoustic_Corridor8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor8.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor8.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor8.Placed = False
        Me.Ex_Acoustic_Corridor8.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor8.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor8.PlacedTop = 0
        Me.Ex_Acoustic_Corridor8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic_Corridor8.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor8.TabIndex = 190
        Me.Ex_Acoustic_Corridor8.Tag = "8"
        Me.Ex_Acoustic_Corridor8.TileBottom = 0
        Me.Ex_Acoustic_Corridor8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Acoustic_Corridor8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor8.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic_Corridor6
        '
        Me.Ex_Acoustic_Corridor6.ACADColor = "999"
        Me.Ex_Acoustic_Corridor6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor6.Caption = ""
        Me.Ex_Acoustic_Corridor6.Complete = False
        Me.Ex_Acoustic_Corridor6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor6.Imported = False
        Me.Ex_Acoustic_Corridor6.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor6.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor6.Location = New System.Drawing.Point(142, 118)
        Me.Ex_Acoustic_Corridor6.Name = "Ex_Acoustic_Corridor6"
        Me.Ex_Acoustic_Corridor6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor6.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor6.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor6.Placed = False
        Me.Ex_Acoustic_Corridor6.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor6.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor6.PlacedTop = 0
        Me.Ex_Acoustic_Corridor6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic_Corridor6.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor6.TabIndex = 189
        Me.Ex_Acoustic_Corridor6.Tag = "6"
        Me.Ex_Acoustic_Corridor6.TileBottom = 0
        Me.Ex_Acoustic_Corridor6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Acoustic_Corridor6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor6.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic_Corridor5
        '
        Me.Ex_Acoustic_Corridor5.ACADColor = "999"
        Me.Ex_Acoustic_Corridor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor5.Caption = ""
        Me.Ex_Acoustic_Corridor5.Complete = False
        Me.Ex_Acoustic_Corridor5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor5.Imported = False
        Me.Ex_Acoustic_Corridor5.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor5.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor5.Location = New System.Drawing.Point(142, 30)
        Me.Ex_Acoustic_Corridor5.Name = "Ex_Acoustic_Corridor5"
        Me.Ex_Acoustic_Corridor5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor5.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor5.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor5.Placed = False
        Me.Ex_Acoustic_Corridor5.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor5.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor5.PlacedTop = 0
        Me.Ex_Acoustic_Corridor5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Acoustic_Corridor5.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor5.TabIndex = 188
        Me.Ex_Acoustic_Corridor5.Tag = "5"
        Me.Ex_Acoustic_Corridor5.TileBottom = 0
        Me.Ex_Acoustic_Corridor5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Acoustic_Corridor5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor5.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic_Corridor3
        '
        Me.Ex_Acoustic_Corridor3.ACADColor = "999"
        Me.Ex_Acoustic_Corridor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor3.Caption = ""
        Me.Ex_Acoustic_Corridor3.Complete = False
        Me.Ex_Acoustic_Corridor3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor3.Imported = False
        Me.Ex_Acoustic_Corridor3.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor3.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor3.Location = New System.Drawing.Point(11, 260)
        Me.Ex_Acoustic_Corridor3.Name = "Ex_Acoustic_Corridor3"
        Me.Ex_Acoustic_Corridor3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor3.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor3.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor3.Placed = False
        Me.Ex_Acoustic_Corridor3.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor3.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor3.PlacedTop = 0
        Me.Ex_Acoustic_Corridor3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic_Corridor3.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor3.TabIndex = 187
        Me.Ex_Acoustic_Corridor3.Tag = "3"
        Me.Ex_Acoustic_Corridor3.TileBottom = 0
        Me.Ex_Acoustic_Corridor3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Acoustic_Corridor3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor3.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic_Corridor2
        '
        Me.Ex_Acoustic_Corridor2.ACADColor = "999"
        Me.Ex_Acoustic_Corridor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor2.Caption = ""
        Me.Ex_Acoustic_Corridor2.Complete = False
        Me.Ex_Acoustic_Corridor2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor2.Imported = False
        Me.Ex_Acoustic_Corridor2.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor2.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor2.Location = New System.Drawing.Point(11, 173)
        Me.Ex_Acoustic_Corridor2.Name = "Ex_Acoustic_Corridor2"
        Me.Ex_Acoustic_Corridor2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor2.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor2.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor2.Placed = False
        Me.Ex_Acoustic_Corridor2.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor2.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor2.PlacedTop = 0
        Me.Ex_Acoustic_Corridor2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Acoustic_Corridor2.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor2.TabIndex = 186
        Me.Ex_Acoustic_Corridor2.Tag = "2"
        Me.Ex_Acoustic_Corridor2.TileBottom = 0
        Me.Ex_Acoustic_Corridor2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Acoustic_Corridor2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor2.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic_Corridor1
        '
        Me.Ex_Acoustic_Corridor1.ACADColor = "999"
        Me.Ex_Acoustic_Corridor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor1.Caption = ""
        Me.Ex_Acoustic_Corridor1.Complete = False
        Me.Ex_Acoustic_Corridor1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor1.Imported = False
        Me.Ex_Acoustic_Corridor1.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor1.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor1.Location = New System.Drawing.Point(11, 97)
        Me.Ex_Acoustic_Corridor1.Name = "Ex_Acoustic_Corridor1"
        Me.Ex_Acoustic_Corridor1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor1.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor1.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor1.Placed = False
        Me.Ex_Acoustic_Corridor1.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor1.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor1.PlacedTop = 0
        Me.Ex_Acoustic_Corridor1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Acoustic_Corridor1.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor1.TabIndex = 185
        Me.Ex_Acoustic_Corridor1.Tag = "1"
        Me.Ex_Acoustic_Corridor1.TileBottom = 0
        Me.Ex_Acoustic_Corridor1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Acoustic_Corridor1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor1.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Acoustic_Corridor0
        '
        Me.Ex_Acoustic_Corridor0.ACADColor = "999"
        Me.Ex_Acoustic_Corridor0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor0.Caption = ""
        Me.Ex_Acoustic_Corridor0.Complete = False
        Me.Ex_Acoustic_Corridor0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor0.Imported = False
        Me.Ex_Acoustic_Corridor0.Index = CType(0, Short)
        Me.Ex_Acoustic_Corridor0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor0.Level = CType(0, Short)
        Me.Ex_Acoustic_Corridor0.Location = New System.Drawing.Point(11, 30)
        Me.Ex_Acoustic_Corridor0.Name = "Ex_Acoustic_Corridor0"
        Me.Ex_Acoustic_Corridor0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor0.PartNumber = CType(Nothing, String)
        Me.Ex_Acoustic_Corridor0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor0.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Acoustic_Corridor0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic_Corridor0.Placed = False
        Me.Ex_Acoustic_Corridor0.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor0.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor0.PlacedTop = 0
        Me.Ex_Acoustic_Corridor0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic_Corridor0.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic_Corridor0.TabIndex = 184
        Me.Ex_Acoustic_Corridor0.Tag = "0"
        Me.Ex_Acoustic_Corridor0.TileBottom = 0
        Me.Ex_Acoustic_Corridor0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Acoustic_Corridor0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor0.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_AddFrame_80B
        '
        Me.Ex_AddFrame_80B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_80B.Location = New System.Drawing.Point(121, 145)
        Me.Ex_AddFrame_80B.Name = "Ex_AddFrame_80B"
        Me.Ex_AddFrame_80B.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_80B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_80B.TabIndex = 41
        Me.Ex_AddFrame_80B.TabStop = False
        Me.Ex_AddFrame_80B.Tag = "2"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label310)
        Me.Panel1.Controls.Add(Me.Label299)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber80B)
        Me.Panel1.Controls.Add(Me.Label298)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_80B)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber30)
        Me.Panel1.Controls.Add(Me.Label284)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_30)
        Me.Panel1.Controls.Add(Me.Label285)
        Me.Panel1.Controls.Add(Me.Label286)
        Me.Panel1.Controls.Add(Me.Label288)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber50)
        Me.Panel1.Controls.Add(Me.Label293)
        Me.Panel1.Controls.Add(Me.Label294)
        Me.Panel1.Controls.Add(Me.Label295)
        Me.Panel1.Controls.Add(Me.Label296)
        Me.Panel1.Controls.Add(Me.Label297)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_50)
        Me.Panel1.Location = New System.Drawing.Point(15, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(270, 313)
        Me.Panel1.TabIndex = 51
        '
        'lblAddOnNumber30
        '
        Me.lblAddOnNumber30.AutoSize = True
        Me.lblAddOnNumber30.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber30.Location = New System.Drawing.Point(235, 48)
        Me.lblAddOnNumber30.Name = "lblAddOnNumber30"
        Me.lblAddOnNumber30.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber30.TabIndex = 40
        Me.lblAddOnNumber30.Tag = "8"
        Me.lblAddOnNumber30.Text = "0"
        '
        'Label284
        '
        Me.Label284.Location = New System.Drawing.Point(11, 40)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(56, 28)
        Me.Label284.TabIndex = 38
        Me.Label284.Text = "  ""030"" (30cm  h)"
        '
        'Ex_AddFrame_30
        '
        Me.Ex_AddFrame_30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_30.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_30.Location = New System.Drawing.Point(121, 44)
        Me.Ex_AddFrame_30.Name = "Ex_AddFrame_30"
        Me.Ex_AddFrame_30.Size = New System.Drawing.Size(56, 20)
        Me.Ex_AddFrame_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_30.TabIndex = 36
        Me.Ex_AddFrame_30.TabStop = False
        Me.Ex_AddFrame_30.Tag = "8"
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Silver
        Me.Label285.Location = New System.Drawing.Point(0, 75)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(270, 1)
        Me.Label285.TabIndex = 35
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(19, 8)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(38, 13)
        Me.Label286.TabIndex = 34
        Me.Label286.Text = "Height"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(125, 8)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(56, 13)
        Me.Label288.TabIndex = 30
        Me.Label288.Text = "MKPOBW"
        '
        'lblAddOnNumber50
        '
        Me.lblAddOnNumber50.AutoSize = True
        Me.lblAddOnNumber50.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber50.Location = New System.Drawing.Point(235, 98)
        Me.lblAddOnNumber50.Name = "lblAddOnNumber50"
        Me.lblAddOnNumber50.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber50.TabIndex = 28
        Me.lblAddOnNumber50.Tag = "9"
        Me.lblAddOnNumber50.Text = "0"
        '
        'Label293
        '
        Me.Label293.Location = New System.Drawing.Point(11, 90)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(56, 28)
        Me.Label293.TabIndex = 19
        Me.Label293.Text = "  ""050"" (53cm  h)"
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Silver
        Me.Label294.Location = New System.Drawing.Point(70, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(1, 310)
        Me.Label294.TabIndex = 17
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.Silver
        Me.Label295.Location = New System.Drawing.Point(0, 200)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(270, 1)
        Me.Label295.TabIndex = 14
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.Silver
        Me.Label296.Location = New System.Drawing.Point(5, 133)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(270, 1)
        Me.Label296.TabIndex = 13
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.Silver
        Me.Label297.Location = New System.Drawing.Point(0, 30)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(270, 1)
        Me.Label297.TabIndex = 12
        '
        'Ex_AddFrame_50
        '
        Me.Ex_AddFrame_50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_50.Location = New System.Drawing.Point(121, 89)
    End Sub

End Class
