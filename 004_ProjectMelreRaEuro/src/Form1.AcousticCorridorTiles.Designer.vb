Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Ex_Architectural_corridor2
        '
        Me.Ex_Architectural_corridor2.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor2.Caption = ""
        Me.Ex_Architectural_corridor2.Complete = False
        Me.Ex_Architectural_corridor2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor2.Imported = False
        Me.Ex_Architectural_corridor2.Index = CType(0, Short)
        Me.Ex_Architectural_corridor2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor2.Level = CType(0, Short)
        Me.Ex_Architectural_corridor2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_Architectural_corridor2.Name = "Ex_Architectural_corridor2"
        Me.Ex_Architectural_corridor2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor2.PartNumber = Nothing
        Me.Ex_Architectural_corridor2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor2.Picture = Nothing
        Me.Ex_Architectural_corridor2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor2.Placed = False
        Me.Ex_Architectural_corridor2.PlacedLeft = 0
        Me.Ex_Architectural_corridor2.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor2.PlacedTop = 0
        Me.Ex_Architectural_corridor2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Architectural_corridor2.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor2.TabIndex = 177
        Me.Ex_Architectural_corridor2.Tag = "2"
        Me.Ex_Architectural_corridor2.TileBottom = 0
        Me.Ex_Architectural_corridor2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Architectural_corridor2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor2.VeritcalPosition = 0
        Me.Ex_Architectural_corridor2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor1
        '
        Me.Ex_Architectural_corridor1.ACADColor = "999"
        Me.Ex_Architectural_corridor1.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor1.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor1.Caption = ""
        Me.Ex_Architectural_corridor1.Complete = False
        Me.Ex_Architectural_corridor1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor1.Imported = False
        Me.Ex_Architectural_corridor1.Index = CType(0, Short)
        Me.Ex_Architectural_corridor1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor1.Level = CType(0, Short)
        Me.Ex_Architectural_corridor1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_Architectural_corridor1.Name = "Ex_Architectural_corridor1"
        Me.Ex_Architectural_corridor1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor1.PartNumber = Nothing
        Me.Ex_Architectural_corridor1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor1.Picture = Nothing
        Me.Ex_Architectural_corridor1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor1.Placed = False
        Me.Ex_Architectural_corridor1.PlacedLeft = 0
        Me.Ex_Architectural_corridor1.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor1.PlacedTop = 0
        Me.Ex_Architectural_corridor1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Architectural_corridor1.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor1.TabIndex = 176
        Me.Ex_Architectural_corridor1.Tag = "1"
        Me.Ex_Architectural_corridor1.TileBottom = 0
        Me.Ex_Architectural_corridor1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Architectural_corridor1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor1.VeritcalPosition = 0
        Me.Ex_Architectural_corridor1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor3
        '
        Me.Ex_Architectural_corridor3.ACADColor = "999"
        Me.Ex_Architectural_corridor3.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor3.Caption = ""
        Me.Ex_Architectural_corridor3.Complete = False
        Me.Ex_Architectural_corridor3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor3.Imported = False
        Me.Ex_Architectural_corridor3.Index = CType(0, Short)
        Me.Ex_Architectural_corridor3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor3.Level = CType(0, Short)
        Me.Ex_Architectural_corridor3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_Architectural_corridor3.Name = "Ex_Architectural_corridor3"
        Me.Ex_Architectural_corridor3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor3.PartNumber = Nothing
        Me.Ex_Architectural_corridor3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor3.Picture = Nothing
        Me.Ex_Architectural_corridor3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor3.Placed = False
        Me.Ex_Architectural_corridor3.PlacedLeft = 0
        Me.Ex_Architectural_corridor3.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor3.PlacedTop = 0
        Me.Ex_Architectural_corridor3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural_corridor3.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor3.TabIndex = 178
        Me.Ex_Architectural_corridor3.Tag = "3"
        Me.Ex_Architectural_corridor3.TileBottom = 0
        Me.Ex_Architectural_corridor3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Architectural_corridor3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor3.VeritcalPosition = 0
        Me.Ex_Architectural_corridor3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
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
        'TabPage36
        '
        Me.TabPage36.BackColor = System.Drawing.Color.White
        Me.TabPage36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage36.Controls.Add(Me.Label256)
        Me.TabPage36.Controls.Add(Me.Ex_Arch_Floor_Corridor35)
        Me.TabPage36.Controls.Add(Me.Ex_Arch_Floor_Corridor29)
        Me.TabPage36.Controls.Add(Me.Ex_Arch_Floor_Corridor41)
        Me.TabPage36.Controls.Add(Me.Label251)
        Me.TabPage36.Controls.Add(Me.Label258)
        Me.TabPage36.Controls.Add(Me.Ex_Arch_Floor_Corridor20)
        Me.TabPage36.Controls.Add(Me.Label254)
        Me.TabPage36.Controls.Add(Me.Label253)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Size = New System.Drawing.Size(302, 349)
        Me.TabPage36.TabIndex = 3
        Me.TabPage36.Text = "MKERFC"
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
        'Ex_AddFrame_0
        '
        Me.Ex_AddFrame_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_0.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_0.Location = New System.Drawing.Point(447, 468)
        Me.Ex_AddFrame_0.Name = "Ex_AddFrame_0"
        Me.Ex_AddFrame_0.Size = New System.Drawing.Size(56, 16)
        Me.Ex_AddFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_0.TabIndex = 197
        Me.Ex_AddFrame_0.TabStop = False
        Me.Ex_AddFrame_0.Tag = "0"
        Me.Ex_AddFrame_0.Visible = False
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
        Me.Ex_Acoustic_Corridor12.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor12.Picture = Nothing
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
        Me.Ex_Acoustic_Corridor10.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor10.Picture = Nothing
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
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(26, 6)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(216, 13)
        Me.Label43.TabIndex = 64
        Me.Label43.Text = "Acoustic Elements - Corridor Width (MKESC)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(26, 51)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 13)
        Me.Label31.TabIndex = 175
        Me.Label31.Text = """020"" (15cm  h) "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(27, 310)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 13)
        Me.Label27.TabIndex = 176
        Me.Label27.Text = """040"" (38cm  h)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(158, 191)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(82, 13)
        Me.Label26.TabIndex = 177
        Me.Label26.Text = """060"" (61cm  h)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(158, 310)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 13)
        Me.Label22.TabIndex = 178
        Me.Label22.Text = """080"" (76cm  h)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(286, 310)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 13)
        Me.Label21.TabIndex = 179
        Me.Label21.Text = """120"" (114cm  h)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(289, 141)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 13)
        Me.Label20.TabIndex = 180
        Me.Label20.Text = """090"" (91cm  h)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(158, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 181
        Me.Label16.Text = """050"" (53cm  h)"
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
        Me.Ex_Acoustic_Corridor8.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor8.Picture = Nothing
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
        Me.Ex_Acoustic_Corridor6.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor6.Picture = Nothing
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
        Me.Ex_Acoustic_Corridor5.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor5.Picture = Nothing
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
        Me.Ex_Acoustic_Corridor3.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor3.Picture = Nothing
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
        Me.Ex_Acoustic_Corridor2.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor2.Picture = Nothing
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
        Me.Ex_Acoustic_Corridor1.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor1.Picture = Nothing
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
        Me.Ex_Acoustic_Corridor0.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor0.Picture = Nothing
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
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.Label228)
    End Sub

End Class
