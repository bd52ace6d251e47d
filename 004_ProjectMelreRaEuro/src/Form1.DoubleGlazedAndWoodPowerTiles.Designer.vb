Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()


        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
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
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Location = New System.Drawing.Point(169, 126)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(79, 13)
        Me.Label228.TabIndex = 66
        Me.Label228.Text = """060"" (76cm h)"
        '
        'Ex_Acoustic_FloorFlushCW29
        '
        Me.Ex_Acoustic_FloorFlushCW29.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW29.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW29.Location = New System.Drawing.Point(151, 34)
        Me.Ex_Acoustic_FloorFlushCW29.Name = "Ex_Acoustic_FloorFlushCW29"
        Me.Ex_Acoustic_FloorFlushCW29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Acoustic_FloorFlushCW29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic_FloorFlushCW29.TabIndex = 65
        Me.Ex_Acoustic_FloorFlushCW29.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW29.Tag = "7"
        '
        'Ex_Acoustic_FloorFlushCW41
        '
        Me.Ex_Acoustic_FloorFlushCW41.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW41.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW41.Location = New System.Drawing.Point(151, 185)
        Me.Ex_Acoustic_FloorFlushCW41.Name = "Ex_Acoustic_FloorFlushCW41"
        Me.Ex_Acoustic_FloorFlushCW41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Acoustic_FloorFlushCW41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW41.TabIndex = 61
        Me.Ex_Acoustic_FloorFlushCW41.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW41.Tag = "11"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Location = New System.Drawing.Point(38, 314)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(79, 13)
        Me.Label230.TabIndex = 63
        Me.Label230.Text = """080"" (91cm h)"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.Location = New System.Drawing.Point(13, 10)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(276, 13)
        Me.Label231.TabIndex = 58
        Me.Label231.Text = "Acoustic Elements - Floor-Flush Corridor Width (MKESFC)"
        '
        'Ex_Acoustic_FloorFlushCW35
        '
        Me.Ex_Acoustic_FloorFlushCW35.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW35.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW35.Location = New System.Drawing.Point(20, 203)
        Me.Ex_Acoustic_FloorFlushCW35.Name = "Ex_Acoustic_FloorFlushCW35"
        Me.Ex_Acoustic_FloorFlushCW35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Acoustic_FloorFlushCW35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW35.TabIndex = 60
        Me.Ex_Acoustic_FloorFlushCW35.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW35.Tag = "9"
        '
        'Ex_Acoustic_FloorFlushCW20
        '
        Me.Ex_Acoustic_FloorFlushCW20.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW20.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW20.Location = New System.Drawing.Point(20, 34)
        Me.Ex_Acoustic_FloorFlushCW20.Name = "Ex_Acoustic_FloorFlushCW20"
        Me.Ex_Acoustic_FloorFlushCW20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Acoustic_FloorFlushCW20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW20.TabIndex = 59
        Me.Ex_Acoustic_FloorFlushCW20.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW20.Tag = "4"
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
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed6)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed3)
        Me.TabPage34.Controls.Add(Me.Label163)
        Me.TabPage34.Controls.Add(Me.Label162)
        Me.TabPage34.Controls.Add(Me.Label161)
        Me.TabPage34.Controls.Add(Me.Label160)
        Me.TabPage34.Controls.Add(Me.Label158)
        Me.TabPage34.Controls.Add(Me.Label159)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed8)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed5)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed2)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(419, 352)
        Me.TabPage34.TabIndex = 3
        Me.TabPage34.Text = "MKETDS"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Ex_DoubleGlazed6
        '
        Me.Ex_DoubleGlazed6.ACADColor = "999"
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
        Me.Ex_DoubleGlazed6.PartNumber = Nothing
        Me.Ex_DoubleGlazed6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed6.Picture = Nothing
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
        Me.Ex_DoubleGlazed3.PartNumber = Nothing
        Me.Ex_DoubleGlazed3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed3.Picture = Nothing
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
        Me.Ex_DoubleGlazed8.PartNumber = Nothing
        Me.Ex_DoubleGlazed8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed8.Picture = Nothing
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
        Me.Ex_DoubleGlazed5.PartNumber = Nothing
        Me.Ex_DoubleGlazed5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed5.Picture = Nothing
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
        Me.Ex_DoubleGlazed2.PartNumber = Nothing
        Me.Ex_DoubleGlazed2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed2.Picture = Nothing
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
        'TabPage37
        '
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym6)
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym3)
        Me.TabPage37.Controls.Add(Me.Label179)
        Me.TabPage37.Controls.Add(Me.Label178)
        Me.TabPage37.Controls.Add(Me.Label175)
        Me.TabPage37.Controls.Add(Me.Label174)
        Me.TabPage37.Controls.Add(Me.Label171)
        Me.TabPage37.Controls.Add(Me.Label173)
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym8)
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym5)
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym2)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Size = New System.Drawing.Size(419, 352)
        Me.TabPage37.TabIndex = 4
        Me.TabPage37.Text = "MKETDW"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Label40)
        Me.TabPage17.Controls.Add(Me.Label33)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric30)
        Me.TabPage17.Controls.Add(Me.Label38)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric15)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric24)
        Me.TabPage17.Controls.Add(Me.Label39)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(419, 352)
        Me.TabPage17.TabIndex = 10
        Me.TabPage17.Text = "MKEGW"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(47, 110)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(82, 13)
        Me.Label40.TabIndex = 61
        Me.Label40.Text = """040"" (38cm  h)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(29, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(250, 13)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "Symmetric Architectural Glazed Elements (MKEGW)"
        '
        'Ex_ArchGlazedSymmetric30
        '
        Me.Ex_ArchGlazedSymmetric30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric30.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric30.Location = New System.Drawing.Point(31, 230)
        Me.Ex_ArchGlazedSymmetric30.Name = "Ex_ArchGlazedSymmetric30"
        Me.Ex_ArchGlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric30.TabIndex = 64
        Me.Ex_ArchGlazedSymmetric30.TabStop = False
        Me.Ex_ArchGlazedSymmetric30.Tag = "8"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(47, 325)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(82, 13)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = """080"" (76cm  h)"
        '
        'Ex_ArchGlazedSymmetric15
        '
        Me.Ex_ArchGlazedSymmetric15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric15.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric15.Location = New System.Drawing.Point(31, 64)
        Me.Ex_ArchGlazedSymmetric15.Name = "Ex_ArchGlazedSymmetric15"
        Me.Ex_ArchGlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazedSymmetric15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric15.TabIndex = 60
        Me.Ex_ArchGlazedSymmetric15.TabStop = False
        Me.Ex_ArchGlazedSymmetric15.Tag = "3"
        '
        'Ex_ArchGlazedSymmetric24
        '
        Me.Ex_ArchGlazedSymmetric24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric24.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric24.Location = New System.Drawing.Point(31, 133)
        Me.Ex_ArchGlazedSymmetric24.Name = "Ex_ArchGlazedSymmetric24"
        Me.Ex_ArchGlazedSymmetric24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazedSymmetric24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric24.TabIndex = 62
        Me.Ex_ArchGlazedSymmetric24.TabStop = False
        Me.Ex_ArchGlazedSymmetric24.Tag = "6"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(47, 209)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(82, 13)
        Me.Label39.TabIndex = 63
        Me.Label39.Text = """060"" (61cm  h)"
        '
        'pnlProperty
        '
        Me.pnlProperty.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlProperty.Controls.Add(Me.cboTypes)
        Me.pnlProperty.Controls.Add(Me.txtPanelTypeDescription)
        Me.pnlProperty.Controls.Add(Me.lstTypesList)
        Me.pnlProperty.Controls.Add(Me.PropertyGrid)
        Me.pnlProperty.Controls.Add(Me.lblProperty)
        Me.pnlProperty.Controls.Add(Me.Label32)
        Me.pnlProperty.Controls.Add(Me.tlbPanelType)
        Me.pnlProperty.Controls.Add(Me.Label34)
        Me.pnlProperty.Location = New System.Drawing.Point(727, 0)
        Me.pnlProperty.Name = "pnlProperty"
        Me.pnlProperty.Size = New System.Drawing.Size(154, 433)
        Me.pnlProperty.TabIndex = 87
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(1, 17)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(148, 21)
        Me.cboTypes.TabIndex = 1
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 54)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(148, 20)
        Me.txtPanelTypeDescription.TabIndex = 6
        '
        'lstTypesList
        '
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.HorizontalScrollbar = True
        Me.lstTypesList.Location = New System.Drawing.Point(2, 99)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(148, 197)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        '
        'PropertyGrid
        '
        Me.PropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid.HelpVisible = False
        Me.PropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertyGrid.Location = New System.Drawing.Point(2, 314)
        Me.PropertyGrid.Name = "PropertyGrid"
        Me.PropertyGrid.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGrid.Size = New System.Drawing.Size(148, 115)
        Me.PropertyGrid.TabIndex = 0
        Me.PropertyGrid.ToolbarVisible = False
        Me.PropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'lblProperty
        '
        Me.lblProperty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperty.ForeColor = System.Drawing.Color.Black
        Me.lblProperty.Location = New System.Drawing.Point(2, 298)
        Me.lblProperty.Name = "lblProperty"
        Me.lblProperty.Size = New System.Drawing.Size(148, 15)
        Me.lblProperty.TabIndex = 0
        Me.lblProperty.Text = "Element Properties"
        Me.lblProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(148, 15)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Panel Type Name"
        '
        'tlbPanelType
        '
        Me.tlbPanelType.AutoSize = False
        Me.tlbPanelType.Dock = System.Windows.Forms.DockStyle.None
        Me.tlbPanelType.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbPanelType.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSavePanelType, Me.btnOpenPanelType, Me.btnPreviewPanelType, Me.ToolStripButton6, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.tlbPanelType.Location = New System.Drawing.Point(2, 74)
        Me.tlbPanelType.Name = "tlbPanelType"
        Me.tlbPanelType.Size = New System.Drawing.Size(148, 25)
        Me.tlbPanelType.TabIndex = 3
        '
        'btnSavePanelType
        '
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"), System.Drawing.Image)
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        '
        'btnOpenPanelType
        '
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"), System.Drawing.Image)
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
        '
        'btnPreviewPanelType
        '
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"), System.Drawing.Image)
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Tag = "Select"
        Me.ToolStripButton6.ToolTipText = "Select all panel types"
        '
        'mnuDeleteType
        '
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"), System.Drawing.Image)
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 22)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        '
        'mnuRefreshType
        '
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"), System.Drawing.Image)
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 22)
        Me.mnuRefreshType.Tag = "Refresh"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label34.Location = New System.Drawing.Point(2, 38)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(148, 16)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Panel Type Description"
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"), System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Location = New System.Drawing.Point(687, 358)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(35, 72)
        Me.TabG_7.TabIndex = 15
        Me.TabG_7.Tag = "7"
        Me.TabG_7.UseVisualStyleBackColor = False
        Me.TabG_7.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(372, 431)
        Me.Label1.TabIndex = 0
        '
        'Tab_Page6
        '
        Me.Tab_Page6.Controls.Add(Me.KPO)
        Me.Tab_Page6.Controls.Add(Me.TabPage29)
        Me.Tab_Page6.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(53, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page6.TabIndex = 70
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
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
        'Ex_WoodPower8
        '
        Me.Ex_WoodPower8.ACADColor = "999"
        Me.Ex_WoodPower8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_WoodPower8.BackgroundImage = My.Resources.Resources.WoodPower30
        Me.Ex_WoodPower8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodPower8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodPower8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_WoodPower8.Caption = ""
        Me.Ex_WoodPower8.Complete = False
        Me.Ex_WoodPower8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodPower8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodPower8.Imported = False
        Me.Ex_WoodPower8.Index = CType(0, Short)
        Me.Ex_WoodPower8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodPower8.Level = CType(0, Short)
        Me.Ex_WoodPower8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_WoodPower8.Name = "Ex_WoodPower8"
        Me.Ex_WoodPower8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodPower8.PartNumber = Nothing
        Me.Ex_WoodPower8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodPower8.Picture = My.Resources.Resources.WoodPower30
        Me.Ex_WoodPower8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodPower8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodPower8.Placed = False
        Me.Ex_WoodPower8.PlacedLeft = 0
        Me.Ex_WoodPower8.PlacedLevel = CType(0, Short)
        Me.Ex_WoodPower8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodPower8.PlacedTop = 0
        Me.Ex_WoodPower8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodPower8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_WoodPower8.StackOnLevel = CType(0, Short)
        Me.Ex_WoodPower8.TabIndex = 185
        Me.Ex_WoodPower8.Tag = "8"
        Me.Ex_WoodPower8.TileBottom = 0
        Me.Ex_WoodPower8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodPower8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_WoodPower8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodPower8.VeritcalPosition = 0
        Me.Ex_WoodPower8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodPower
        '
        Me.Ex_WoodPower.ACADColor = "999"
        Me.Ex_WoodPower.BackColor = System.Drawing.Color.White
        Me.Ex_WoodPower.BackgroundImage = CType(resources.GetObject("Ex_WoodPower.BackgroundImage"), System.Drawing.Image)
        Me.Ex_WoodPower.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodPower.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodPower.Caption = ""
        Me.Ex_WoodPower.Complete = False
        Me.Ex_WoodPower.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodPower.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodPower.Imported = False
        Me.Ex_WoodPower.Index = CType(0, Short)
        Me.Ex_WoodPower.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodPower.Level = CType(0, Short)
        Me.Ex_WoodPower.Location = New System.Drawing.Point(18, 31)
        Me.Ex_WoodPower.Name = "Ex_WoodPower"
        Me.Ex_WoodPower.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodPower.PartNumber = Nothing
        Me.Ex_WoodPower.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodPower.Picture = CType(resources.GetObject("Ex_WoodPower.Picture"), System.Drawing.Image)
        Me.Ex_WoodPower.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodPower.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodPower.Placed = False
        Me.Ex_WoodPower.PlacedLeft = 0
        Me.Ex_WoodPower.PlacedLevel = CType(0, Short)
        Me.Ex_WoodPower.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodPower.PlacedTop = 0
        Me.Ex_WoodPower.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WoodPower.Size = New System.Drawing.Size(115, 45)
        Me.Ex_WoodPower.StackOnLevel = CType(0, Short)
        Me.Ex_WoodPower.TabIndex = 168
        Me.Ex_WoodPower.Tag = "3"
        Me.Ex_WoodPower.TileBottom = 0
        Me.Ex_WoodPower.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodPower.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_WoodPower.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodPower.VeritcalPosition = 0
        Me.Ex_WoodPower.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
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
        'Ex_WoodPower6
        '
        Me.Ex_WoodPower6.ACADColor = "999"
        Me.Ex_WoodPower6.BackColor = System.Drawing.Color.White
        Me.Ex_WoodPower6.BackgroundImage = My.Resources.Resources.WoodPower30
        Me.Ex_WoodPower6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodPower6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodPower6.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodPower6.Caption = ""
        Me.Ex_WoodPower6.Complete = False
        Me.Ex_WoodPower6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodPower6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodPower6.Imported = False
        Me.Ex_WoodPower6.Index = CType(0, Short)
        Me.Ex_WoodPower6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodPower6.Level = CType(0, Short)
        Me.Ex_WoodPower6.Location = New System.Drawing.Point(18, 110)
        Me.Ex_WoodPower6.Name = "Ex_WoodPower6"
        Me.Ex_WoodPower6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodPower6.PartNumber = Nothing
        Me.Ex_WoodPower6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodPower6.Picture = My.Resources.Resources.WoodPower30
        Me.Ex_WoodPower6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodPower6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodPower6.Placed = False
        Me.Ex_WoodPower6.PlacedLeft = 0
        Me.Ex_WoodPower6.PlacedLevel = CType(0, Short)
        Me.Ex_WoodPower6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodPower6.PlacedTop = 0
        Me.Ex_WoodPower6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodPower6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_WoodPower6.StackOnLevel = CType(0, Short)
        Me.Ex_WoodPower6.TabIndex = 179
        Me.Ex_WoodPower6.Tag = "6"
        Me.Ex_WoodPower6.TileBottom = 0
        Me.Ex_WoodPower6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodPower6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_WoodPower6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodPower6.VeritcalPosition = 0
        Me.Ex_WoodPower6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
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
    End Sub


End Class
