Imports ProjectMelreRa_Euro
Namespace Global.ProjectPanelRenneNia
Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_AddFrame_50
        '
        Me.Ex_AddFrame_50.Name = "Ex_AddFrame_50"
        Me.Ex_AddFrame_50.Size = New System.Drawing.Size(56, 30)
        Me.Ex_AddFrame_50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_50.TabIndex = 0
        Me.Ex_AddFrame_50.TabStop = False
        Me.Ex_AddFrame_50.Tag = "9"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage32)
        Me.TabControl1.Controls.Add(Me.TabPage33)
        Me.TabControl1.Controls.Add(Me.TabPage34)
        Me.TabControl1.Controls.Add(Me.TabPage37)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage24)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Location = New System.Drawing.Point(899, 46)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(427, 378)
        Me.TabControl1.TabIndex = 193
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
        'Ex_DoubleGlazedSym6
        '
        Me.Ex_DoubleGlazedSym6.ACADColor = "999"
        Me.Ex_DoubleGlazedSym6.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym6.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym6.Caption = ""
        Me.Ex_DoubleGlazedSym6.Complete = False
        Me.Ex_DoubleGlazedSym6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym6.Imported = False
        Me.Ex_DoubleGlazedSym6.Index = CType(0, Short)
        Me.Ex_DoubleGlazedSym6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym6.Level = CType(0, Short)
        Me.Ex_DoubleGlazedSym6.Location = New System.Drawing.Point(150, 128)
        Me.Ex_DoubleGlazedSym6.Name = "Ex_DoubleGlazedSym6"
        Me.Ex_DoubleGlazedSym6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym6.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedSym6.Picture = Nothing
        Me.Ex_DoubleGlazedSym6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedSym6.Placed = False
        Me.Ex_DoubleGlazedSym6.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym6.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym6.PlacedTop = 0
        Me.Ex_DoubleGlazedSym6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedSym6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazedSym6.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym6.TabIndex = 174
        Me.Ex_DoubleGlazedSym6.Tag = "6"
        Me.Ex_DoubleGlazedSym6.TileBottom = 0
        Me.Ex_DoubleGlazedSym6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_DoubleGlazedSym6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym6.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedSym3
        '
        Me.Ex_DoubleGlazedSym3.ACADColor = "999"
        Me.Ex_DoubleGlazedSym3.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym3.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym3.Caption = ""
        Me.Ex_DoubleGlazedSym3.Complete = False
        Me.Ex_DoubleGlazedSym3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym3.Imported = False
        Me.Ex_DoubleGlazedSym3.Index = CType(0, Short)
        Me.Ex_DoubleGlazedSym3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym3.Level = CType(0, Short)
        Me.Ex_DoubleGlazedSym3.Location = New System.Drawing.Point(150, 59)
        Me.Ex_DoubleGlazedSym3.Name = "Ex_DoubleGlazedSym3"
        Me.Ex_DoubleGlazedSym3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym3.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedSym3.Picture = Nothing
        Me.Ex_DoubleGlazedSym3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedSym3.Placed = False
        Me.Ex_DoubleGlazedSym3.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym3.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym3.PlacedTop = 0
        Me.Ex_DoubleGlazedSym3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedSym3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazedSym3.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym3.TabIndex = 173
        Me.Ex_DoubleGlazedSym3.Tag = "3"
        Me.Ex_DoubleGlazedSym3.TileBottom = 0
        Me.Ex_DoubleGlazedSym3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_DoubleGlazedSym3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym3.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Location = New System.Drawing.Point(35, 320)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(82, 13)
        Me.Label179.TabIndex = 110
        Me.Label179.Text = """080"" (76cm  h)"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(166, 204)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(82, 13)
        Me.Label178.TabIndex = 108
        Me.Label178.Text = """060"" (61cm  h)"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Location = New System.Drawing.Point(166, 104)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(82, 13)
        Me.Label175.TabIndex = 106
        Me.Label175.Text = """040"" (38cm  h)"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(35, 99)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(82, 13)
        Me.Label174.TabIndex = 114
        Me.Label174.Text = """030"" (30cm  h)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(35, 194)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(82, 13)
        Me.Label171.TabIndex = 116
        Me.Label171.Text = """050"" (53cm  h)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(26, 16)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(232, 13)
        Me.Label173.TabIndex = 112
        Me.Label173.Text = "Symmetric Double Glazed Elements (MKETDW)"
        '
        'Ex_DoubleGlazedSym8
        '
        Me.Ex_DoubleGlazedSym8.ACADColor = "999"
        Me.Ex_DoubleGlazedSym8.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym8.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym8.Caption = ""
        Me.Ex_DoubleGlazedSym8.Complete = False
        Me.Ex_DoubleGlazedSym8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym8.Imported = False
        Me.Ex_DoubleGlazedSym8.Index = CType(0, Short)
        Me.Ex_DoubleGlazedSym8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym8.Level = CType(0, Short)
        Me.Ex_DoubleGlazedSym8.Location = New System.Drawing.Point(19, 225)
        Me.Ex_DoubleGlazedSym8.Name = "Ex_DoubleGlazedSym8"
        Me.Ex_DoubleGlazedSym8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym8.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedSym8.Picture = Nothing
        Me.Ex_DoubleGlazedSym8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedSym8.Placed = False
        Me.Ex_DoubleGlazedSym8.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym8.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym8.PlacedTop = 0
        Me.Ex_DoubleGlazedSym8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedSym8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazedSym8.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym8.TabIndex = 172
        Me.Ex_DoubleGlazedSym8.Tag = "8"
        Me.Ex_DoubleGlazedSym8.TileBottom = 0
        Me.Ex_DoubleGlazedSym8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_DoubleGlazedSym8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym8.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedSym5
        '
        Me.Ex_DoubleGlazedSym5.ACADColor = "999"
        Me.Ex_DoubleGlazedSym5.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym5.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym5.Caption = ""
        Me.Ex_DoubleGlazedSym5.Complete = False
        Me.Ex_DoubleGlazedSym5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym5.Imported = False
        Me.Ex_DoubleGlazedSym5.Index = CType(0, Short)
        Me.Ex_DoubleGlazedSym5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym5.Level = CType(0, Short)
        Me.Ex_DoubleGlazedSym5.Location = New System.Drawing.Point(19, 128)
        Me.Ex_DoubleGlazedSym5.Name = "Ex_DoubleGlazedSym5"
        Me.Ex_DoubleGlazedSym5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym5.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedSym5.Picture = Nothing
        Me.Ex_DoubleGlazedSym5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedSym5.Placed = False
        Me.Ex_DoubleGlazedSym5.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym5.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym5.PlacedTop = 0
        Me.Ex_DoubleGlazedSym5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedSym5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazedSym5.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym5.TabIndex = 171
        Me.Ex_DoubleGlazedSym5.Tag = "5"
        Me.Ex_DoubleGlazedSym5.TileBottom = 0
        Me.Ex_DoubleGlazedSym5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_DoubleGlazedSym5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym5.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedSym2
        '
        Me.Ex_DoubleGlazedSym2.ACADColor = "999"
        Me.Ex_DoubleGlazedSym2.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym2.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym2.Caption = ""
        Me.Ex_DoubleGlazedSym2.Complete = False
        Me.Ex_DoubleGlazedSym2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym2.Imported = False
        Me.Ex_DoubleGlazedSym2.Index = CType(0, Short)
        Me.Ex_DoubleGlazedSym2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym2.Level = CType(0, Short)
        Me.Ex_DoubleGlazedSym2.Location = New System.Drawing.Point(19, 59)
        Me.Ex_DoubleGlazedSym2.Name = "Ex_DoubleGlazedSym2"
        Me.Ex_DoubleGlazedSym2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym2.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedSym2.Picture = Nothing
        Me.Ex_DoubleGlazedSym2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedSym2.Placed = False
        Me.Ex_DoubleGlazedSym2.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym2.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym2.PlacedTop = 0
        Me.Ex_DoubleGlazedSym2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedSym2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazedSym2.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedSym2.TabIndex = 170
        Me.Ex_DoubleGlazedSym2.Tag = "2"
        Me.Ex_DoubleGlazedSym2.TileBottom = 0
        Me.Ex_DoubleGlazedSym2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_DoubleGlazedSym2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym2.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Ex_Glazed6)
        Me.TabPage9.Controls.Add(Me.Ex_Glazed3)
        Me.TabPage9.Controls.Add(Me.Label53)
        Me.TabPage9.Controls.Add(Me.Label54)
        Me.TabPage9.Controls.Add(Me.Label55)
        Me.TabPage9.Controls.Add(Me.Label157)
        Me.TabPage9.Controls.Add(Me.Label13)
        Me.TabPage9.Controls.Add(Me.Label12)
        Me.TabPage9.Controls.Add(Me.Ex_Glazed8)
        Me.TabPage9.Controls.Add(Me.Ex_Glazed5)
        Me.TabPage9.Controls.Add(Me.Ex_Glazed2)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(419, 352)
        Me.TabPage9.TabIndex = 5
        Me.TabPage9.Text = "MKETS"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Ex_Glazed6
        '
        Me.Ex_Glazed6.ACADColor = "999"
        Me.Ex_Glazed6.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed6.BackgroundImage = CType(resources.GetObject("Ex_Glazed6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Glazed6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Glazed6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed6.Caption = ""
        Me.Ex_Glazed6.Complete = False
        Me.Ex_Glazed6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Glazed6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Glazed6.Imported = False
        Me.Ex_Glazed6.Index = CType(0, Short)
        Me.Ex_Glazed6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Glazed6.Level = CType(0, Short)
        Me.Ex_Glazed6.Location = New System.Drawing.Point(143, 119)
        Me.Ex_Glazed6.Name = "Ex_Glazed6"
        Me.Ex_Glazed6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed6.PartNumber = Nothing
        Me.Ex_Glazed6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Glazed6.Picture = CType(resources.GetObject("Ex_Glazed6.Picture"), System.Drawing.Image)
        Me.Ex_Glazed6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Glazed6.Placed = False
        Me.Ex_Glazed6.PlacedLeft = 0
        Me.Ex_Glazed6.PlacedLevel = CType(0, Short)
        Me.Ex_Glazed6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed6.PlacedTop = 0
        Me.Ex_Glazed6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Glazed6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Glazed6.StackOnLevel = CType(0, Short)
        Me.Ex_Glazed6.TabIndex = 184
        Me.Ex_Glazed6.Tag = "6"
        Me.Ex_Glazed6.TileBottom = 0
        Me.Ex_Glazed6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Glazed6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Glazed6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed6.VeritcalPosition = 0
        Me.Ex_Glazed6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Glazed3
        '
        Me.Ex_Glazed3.ACADColor = "999"
        Me.Ex_Glazed3.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed3.BackgroundImage = CType(resources.GetObject("Ex_Glazed3.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Glazed3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Glazed3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed3.Caption = ""
        Me.Ex_Glazed3.Complete = False
        Me.Ex_Glazed3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Glazed3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Glazed3.Imported = False
        Me.Ex_Glazed3.Index = CType(0, Short)
        Me.Ex_Glazed3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Glazed3.Level = CType(0, Short)
        Me.Ex_Glazed3.Location = New System.Drawing.Point(143, 50)
        Me.Ex_Glazed3.Name = "Ex_Glazed3"
        Me.Ex_Glazed3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed3.PartNumber = Nothing
        Me.Ex_Glazed3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Glazed3.Picture = CType(resources.GetObject("Ex_Glazed3.Picture"), System.Drawing.Image)
        Me.Ex_Glazed3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Glazed3.Placed = False
        Me.Ex_Glazed3.PlacedLeft = 0
        Me.Ex_Glazed3.PlacedLevel = CType(0, Short)
        Me.Ex_Glazed3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed3.PlacedTop = 0
        Me.Ex_Glazed3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Glazed3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed3.StackOnLevel = CType(0, Short)
        Me.Ex_Glazed3.TabIndex = 183
        Me.Ex_Glazed3.Tag = "3"
        Me.Ex_Glazed3.TileBottom = 0
        Me.Ex_Glazed3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Glazed3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Glazed3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed3.VeritcalPosition = 0
        Me.Ex_Glazed3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(28, 311)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(82, 13)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = """080"" (76cm  h)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(159, 195)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(82, 13)
        Me.Label54.TabIndex = 57
        Me.Label54.Text = """060"" (61cm  h)"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(159, 95)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(82, 13)
        Me.Label55.TabIndex = 55
        Me.Label55.Text = """040"" (38cm  h)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(28, 185)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = """050"" (53cm  h)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(28, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 13)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = """030"" (30cm  h)"
        '
        'Ex_Glazed8
        '
        Me.Ex_Glazed8.ACADColor = "999"
        Me.Ex_Glazed8.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed8.BackgroundImage = CType(resources.GetObject("Ex_Glazed8.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Glazed8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Glazed8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed8.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed8.Caption = ""
        Me.Ex_Glazed8.Complete = False
        Me.Ex_Glazed8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Glazed8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Glazed8.Imported = False
        Me.Ex_Glazed8.Index = CType(0, Short)
        Me.Ex_Glazed8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Glazed8.Level = CType(0, Short)
        Me.Ex_Glazed8.Location = New System.Drawing.Point(12, 216)
        Me.Ex_Glazed8.Name = "Ex_Glazed8"
        Me.Ex_Glazed8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed8.PartNumber = Nothing
        Me.Ex_Glazed8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Glazed8.Picture = CType(resources.GetObject("Ex_Glazed8.Picture"), System.Drawing.Image)
        Me.Ex_Glazed8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Glazed8.Placed = False
        Me.Ex_Glazed8.PlacedLeft = 0
        Me.Ex_Glazed8.PlacedLevel = CType(0, Short)
        Me.Ex_Glazed8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed8.PlacedTop = 0
        Me.Ex_Glazed8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Glazed8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed8.StackOnLevel = CType(0, Short)
        Me.Ex_Glazed8.TabIndex = 182
        Me.Ex_Glazed8.Tag = "8"
        Me.Ex_Glazed8.TileBottom = 0
        Me.Ex_Glazed8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Glazed8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Glazed8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed8.VeritcalPosition = 0
        Me.Ex_Glazed8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Glazed5
        '
        Me.Ex_Glazed5.ACADColor = "999"
        Me.Ex_Glazed5.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed5.BackgroundImage = CType(resources.GetObject("Ex_Glazed5.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Glazed5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Glazed5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed5.Caption = ""
        Me.Ex_Glazed5.Complete = False
        Me.Ex_Glazed5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Glazed5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Glazed5.Imported = False
        Me.Ex_Glazed5.Index = CType(0, Short)
        Me.Ex_Glazed5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Glazed5.Level = CType(0, Short)
        Me.Ex_Glazed5.Location = New System.Drawing.Point(12, 119)
        Me.Ex_Glazed5.Name = "Ex_Glazed5"
        Me.Ex_Glazed5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed5.PartNumber = Nothing
        Me.Ex_Glazed5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Glazed5.Picture = CType(resources.GetObject("Ex_Glazed5.Picture"), System.Drawing.Image)
        Me.Ex_Glazed5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Glazed5.Placed = False
        Me.Ex_Glazed5.PlacedLeft = 0
        Me.Ex_Glazed5.PlacedLevel = CType(0, Short)
        Me.Ex_Glazed5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed5.PlacedTop = 0
        Me.Ex_Glazed5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Glazed5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Glazed5.StackOnLevel = CType(0, Short)
        Me.Ex_Glazed5.TabIndex = 181
        Me.Ex_Glazed5.Tag = "5"
        Me.Ex_Glazed5.TileBottom = 0
        Me.Ex_Glazed5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Glazed5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Glazed5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed5.VeritcalPosition = 0
        Me.Ex_Glazed5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Glazed2
        '
        Me.Ex_Glazed2.ACADColor = "999"
        Me.Ex_Glazed2.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Glazed2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed2.Caption = ""
        Me.Ex_Glazed2.Complete = False
        Me.Ex_Glazed2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Glazed2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Glazed2.Imported = False
        Me.Ex_Glazed2.Index = CType(0, Short)
        Me.Ex_Glazed2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Glazed2.Level = CType(0, Short)
        Me.Ex_Glazed2.Location = New System.Drawing.Point(12, 50)
        Me.Ex_Glazed2.Name = "Ex_Glazed2"
        Me.Ex_Glazed2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed2.PartNumber = Nothing
        Me.Ex_Glazed2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Glazed2.Picture = Nothing
        Me.Ex_Glazed2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Glazed2.Placed = False
        Me.Ex_Glazed2.PlacedLeft = 0
        Me.Ex_Glazed2.PlacedLevel = CType(0, Short)
        Me.Ex_Glazed2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Glazed2.PlacedTop = 0
        Me.Ex_Glazed2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Glazed2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Glazed2.StackOnLevel = CType(0, Short)
        Me.Ex_Glazed2.TabIndex = 180
        Me.Ex_Glazed2.Tag = "2"
        Me.Ex_Glazed2.TileBottom = 0
        Me.Ex_Glazed2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Glazed2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Glazed2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Glazed2.VeritcalPosition = 0
        Me.Ex_Glazed2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric6)
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric3)
        Me.TabPage10.Controls.Add(Me.Label153)
        Me.TabPage10.Controls.Add(Me.Label154)
        Me.TabPage10.Controls.Add(Me.Label56)
        Me.TabPage10.Controls.Add(Me.Label156)
        Me.TabPage10.Controls.Add(Me.Label120)
        Me.TabPage10.Controls.Add(Me.Label119)
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric8)
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric5)
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(419, 352)
        Me.TabPage10.TabIndex = 6
        Me.TabPage10.Text = "MKETW"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Ex_GlazedSymmetric6
        '
        Me.Ex_GlazedSymmetric6.ACADColor = "999"
        Me.Ex_GlazedSymmetric6.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlazedSymmetric6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric6.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric6.Caption = ""
        Me.Ex_GlazedSymmetric6.Complete = False
        Me.Ex_GlazedSymmetric6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlazedSymmetric6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric6.Imported = False
        Me.Ex_GlazedSymmetric6.Index = CType(0, Short)
        Me.Ex_GlazedSymmetric6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric6.Level = CType(0, Short)
        Me.Ex_GlazedSymmetric6.Location = New System.Drawing.Point(143, 134)
        Me.Ex_GlazedSymmetric6.Name = "Ex_GlazedSymmetric6"
        Me.Ex_GlazedSymmetric6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric6.PartNumber = Nothing
        Me.Ex_GlazedSymmetric6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlazedSymmetric6.Picture = Nothing
        Me.Ex_GlazedSymmetric6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlazedSymmetric6.Placed = False
        Me.Ex_GlazedSymmetric6.PlacedLeft = 0
        Me.Ex_GlazedSymmetric6.PlacedLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric6.PlacedTop = 0
        Me.Ex_GlazedSymmetric6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlazedSymmetric6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_GlazedSymmetric6.StackOnLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric6.TabIndex = 184
        Me.Ex_GlazedSymmetric6.Tag = "6"
        Me.Ex_GlazedSymmetric6.TileBottom = 0
        Me.Ex_GlazedSymmetric6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlazedSymmetric6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_GlazedSymmetric6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric6.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_GlazedSymmetric3
        '
        Me.Ex_GlazedSymmetric3.ACADColor = "999"
        Me.Ex_GlazedSymmetric3.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlazedSymmetric3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric3.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric3.Caption = ""
        Me.Ex_GlazedSymmetric3.Complete = False
        Me.Ex_GlazedSymmetric3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlazedSymmetric3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric3.Imported = False
        Me.Ex_GlazedSymmetric3.Index = CType(0, Short)
        Me.Ex_GlazedSymmetric3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric3.Level = CType(0, Short)
        Me.Ex_GlazedSymmetric3.Location = New System.Drawing.Point(143, 65)
        Me.Ex_GlazedSymmetric3.Name = "Ex_GlazedSymmetric3"
        Me.Ex_GlazedSymmetric3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric3.PartNumber = Nothing
        Me.Ex_GlazedSymmetric3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlazedSymmetric3.Picture = Nothing
        Me.Ex_GlazedSymmetric3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlazedSymmetric3.Placed = False
        Me.Ex_GlazedSymmetric3.PlacedLeft = 0
        Me.Ex_GlazedSymmetric3.PlacedLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric3.PlacedTop = 0
        Me.Ex_GlazedSymmetric3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlazedSymmetric3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_GlazedSymmetric3.StackOnLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric3.TabIndex = 183
        Me.Ex_GlazedSymmetric3.Tag = "3"
        Me.Ex_GlazedSymmetric3.TileBottom = 0
        Me.Ex_GlazedSymmetric3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlazedSymmetric3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_GlazedSymmetric3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric3.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(159, 210)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(82, 13)
        Me.Label153.TabIndex = 63
        Me.Label153.Text = """060"" (61cm  h)"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Location = New System.Drawing.Point(159, 110)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(82, 13)
        Me.Label154.TabIndex = 61
        Me.Label154.Text = """040"" (38cm  h)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(28, 326)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(82, 13)
        Me.Label56.TabIndex = 65
        Me.Label56.Text = """080"" (76cm  h)"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Location = New System.Drawing.Point(42, 22)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(187, 13)
        Me.Label156.TabIndex = 67
        Me.Label156.Text = "Symmetric Glazed Elements (MKETW)"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Location = New System.Drawing.Point(28, 200)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(82, 13)
        Me.Label120.TabIndex = 71
        Me.Label120.Text = """050"" (53cm  h)"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Location = New System.Drawing.Point(28, 105)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(82, 13)
        Me.Label119.TabIndex = 69
        Me.Label119.Text = """030"" (30cm  h)"
        '
        'Ex_GlazedSymmetric8
        '
        Me.Ex_GlazedSymmetric8.ACADColor = "999"
        Me.Ex_GlazedSymmetric8.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlazedSymmetric8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric8.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric8.Caption = ""
        Me.Ex_GlazedSymmetric8.Complete = False
        Me.Ex_GlazedSymmetric8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlazedSymmetric8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric8.Imported = False
        Me.Ex_GlazedSymmetric8.Index = CType(0, Short)
        Me.Ex_GlazedSymmetric8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric8.Level = CType(0, Short)
        Me.Ex_GlazedSymmetric8.Location = New System.Drawing.Point(12, 231)
        Me.Ex_GlazedSymmetric8.Name = "Ex_GlazedSymmetric8"
        Me.Ex_GlazedSymmetric8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric8.PartNumber = Nothing
        Me.Ex_GlazedSymmetric8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlazedSymmetric8.Picture = Nothing
        Me.Ex_GlazedSymmetric8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlazedSymmetric8.Placed = False
        Me.Ex_GlazedSymmetric8.PlacedLeft = 0
        Me.Ex_GlazedSymmetric8.PlacedLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric8.PlacedTop = 0
        Me.Ex_GlazedSymmetric8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlazedSymmetric8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_GlazedSymmetric8.StackOnLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric8.TabIndex = 182
        Me.Ex_GlazedSymmetric8.Tag = "8"
        Me.Ex_GlazedSymmetric8.TileBottom = 0
        Me.Ex_GlazedSymmetric8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlazedSymmetric8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_GlazedSymmetric8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric8.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_GlazedSymmetric5
        '
        Me.Ex_GlazedSymmetric5.ACADColor = "999"
        Me.Ex_GlazedSymmetric5.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlazedSymmetric5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric5.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric5.Caption = ""
        Me.Ex_GlazedSymmetric5.Complete = False
        Me.Ex_GlazedSymmetric5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlazedSymmetric5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric5.Imported = False
        Me.Ex_GlazedSymmetric5.Index = CType(0, Short)
        Me.Ex_GlazedSymmetric5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric5.Level = CType(0, Short)
        Me.Ex_GlazedSymmetric5.Location = New System.Drawing.Point(12, 134)
        Me.Ex_GlazedSymmetric5.Name = "Ex_GlazedSymmetric5"
        Me.Ex_GlazedSymmetric5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric5.PartNumber = Nothing
        Me.Ex_GlazedSymmetric5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlazedSymmetric5.Picture = Nothing
        Me.Ex_GlazedSymmetric5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlazedSymmetric5.Placed = False
        Me.Ex_GlazedSymmetric5.PlacedLeft = 0
        Me.Ex_GlazedSymmetric5.PlacedLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric5.PlacedTop = 0
        Me.Ex_GlazedSymmetric5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlazedSymmetric5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_GlazedSymmetric5.StackOnLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric5.TabIndex = 181
        Me.Ex_GlazedSymmetric5.Tag = "5"
        Me.Ex_GlazedSymmetric5.TileBottom = 0
        Me.Ex_GlazedSymmetric5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlazedSymmetric5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_GlazedSymmetric5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric5.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_GlazedSymmetric2
        '
        Me.Ex_GlazedSymmetric2.ACADColor = "999"
        Me.Ex_GlazedSymmetric2.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlazedSymmetric2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric2.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric2.Caption = ""
        Me.Ex_GlazedSymmetric2.Complete = False
        Me.Ex_GlazedSymmetric2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlazedSymmetric2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric2.Imported = False
        Me.Ex_GlazedSymmetric2.Index = CType(0, Short)
        Me.Ex_GlazedSymmetric2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric2.Level = CType(0, Short)
        Me.Ex_GlazedSymmetric2.Location = New System.Drawing.Point(12, 65)
        Me.Ex_GlazedSymmetric2.Name = "Ex_GlazedSymmetric2"
        Me.Ex_GlazedSymmetric2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric2.PartNumber = Nothing
        Me.Ex_GlazedSymmetric2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlazedSymmetric2.Picture = Nothing
        Me.Ex_GlazedSymmetric2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlazedSymmetric2.Placed = False
        Me.Ex_GlazedSymmetric2.PlacedLeft = 0
        Me.Ex_GlazedSymmetric2.PlacedLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric2.PlacedTop = 0
        Me.Ex_GlazedSymmetric2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlazedSymmetric2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_GlazedSymmetric2.StackOnLevel = CType(0, Short)
        Me.Ex_GlazedSymmetric2.TabIndex = 180
        Me.Ex_GlazedSymmetric2.Tag = "2"
        Me.Ex_GlazedSymmetric2.TileBottom = 0
        Me.Ex_GlazedSymmetric2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlazedSymmetric2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_GlazedSymmetric2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlazedSymmetric2.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label50)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleArchGlazed24)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleArchGlazed15)
        Me.TabPage12.Controls.Add(Me.Label62)
        Me.TabPage12.Controls.Add(Me.Label75)
        Me.TabPage12.Controls.Add(Me.Label63)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleArchGlazed30)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(419, 352)
        Me.TabPage12.TabIndex = 7
        Me.TabPage12.Text = "MKEGDS"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric15)
        Me.TabPage24.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric24)
        Me.TabPage24.Controls.Add(Me.Label61)
        Me.TabPage24.Controls.Add(Me.Label52)
        Me.TabPage24.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric30)
        Me.TabPage24.Controls.Add(Me.Label47)
        Me.TabPage24.Controls.Add(Me.Label51)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(419, 352)
        Me.TabPage24.TabIndex = 8
        Me.TabPage24.Text = "MKEGDW"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.Ex_ArchGlazed24)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.Ex_ArchGlazed15)
        Me.TabPage6.Controls.Add(Me.Ex_ArchGlazed30)
        Me.TabPage6.Controls.Add(Me.Label46)
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
    End Sub

End Class
End Namespace
