Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		'
		'Ex_Fabric_Corridor8
		'
		Me.Ex_Fabric_Corridor8.Location = New System.Drawing.Point(149, 222)
		Me.Ex_Fabric_Corridor8.Name = "Ex_Fabric_Corridor8"
		Me.Ex_Fabric_Corridor8.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor8.PartNumber = Nothing
		Me.Ex_Fabric_Corridor8.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Fabric_Corridor8.Picture = Nothing
		Me.Ex_Fabric_Corridor8.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Fabric_Corridor8.Placed = False
		Me.Ex_Fabric_Corridor8.PlacedLeft = 0
		Me.Ex_Fabric_Corridor8.PlacedLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor8.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor8.PlacedTop = 0
		Me.Ex_Fabric_Corridor8.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Fabric_Corridor8.Size = New System.Drawing.Size(115, 90)
		Me.Ex_Fabric_Corridor8.StackOnLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor8.TabIndex = 190
		Me.Ex_Fabric_Corridor8.Tag = "8"
		Me.Ex_Fabric_Corridor8.TileBottom = 0
		Me.Ex_Fabric_Corridor8.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Fabric_Corridor8.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_76
		Me.Ex_Fabric_Corridor8.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor8.VeritcalPosition = 0
		Me.Ex_Fabric_Corridor8.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Fabric_Corridor6.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Fabric_Corridor6.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Fabric_Corridor6.Imported = False
		Me.Ex_Fabric_Corridor6.Index = CType(0, Short)
		Me.Ex_Fabric_Corridor6.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Fabric_Corridor6.Level = CType(0, Short)
		Me.Ex_Fabric_Corridor6.Location = New System.Drawing.Point(149, 119)
		Me.Ex_Fabric_Corridor6.Name = "Ex_Fabric_Corridor6"
		Me.Ex_Fabric_Corridor6.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor6.PartNumber = Nothing
		Me.Ex_Fabric_Corridor6.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Fabric_Corridor6.Picture = Nothing
		Me.Ex_Fabric_Corridor6.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Fabric_Corridor6.Placed = False
		Me.Ex_Fabric_Corridor6.PlacedLeft = 0
		Me.Ex_Fabric_Corridor6.PlacedLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor6.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor6.PlacedTop = 0
		Me.Ex_Fabric_Corridor6.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Fabric_Corridor6.Size = New System.Drawing.Size(115, 72)
		Me.Ex_Fabric_Corridor6.StackOnLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor6.TabIndex = 189
		Me.Ex_Fabric_Corridor6.Tag = "6"
		Me.Ex_Fabric_Corridor6.TileBottom = 0
		Me.Ex_Fabric_Corridor6.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Fabric_Corridor6.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_61
		Me.Ex_Fabric_Corridor6.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor6.VeritcalPosition = 0
		Me.Ex_Fabric_Corridor6.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Fabric_Corridor5.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Fabric_Corridor5.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Fabric_Corridor5.Imported = False
		Me.Ex_Fabric_Corridor5.Index = CType(0, Short)
		Me.Ex_Fabric_Corridor5.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Fabric_Corridor5.Level = CType(0, Short)
		Me.Ex_Fabric_Corridor5.Location = New System.Drawing.Point(149, 31)
		Me.Ex_Fabric_Corridor5.Name = "Ex_Fabric_Corridor5"
		Me.Ex_Fabric_Corridor5.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor5.PartNumber = Nothing
		Me.Ex_Fabric_Corridor5.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Fabric_Corridor5.Picture = Nothing
		Me.Ex_Fabric_Corridor5.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Fabric_Corridor5.Placed = False
		Me.Ex_Fabric_Corridor5.PlacedLeft = 0
		Me.Ex_Fabric_Corridor5.PlacedLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor5.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor5.PlacedTop = 0
		Me.Ex_Fabric_Corridor5.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Fabric_Corridor5.Size = New System.Drawing.Size(115, 63)
		Me.Ex_Fabric_Corridor5.StackOnLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor5.TabIndex = 188
		Me.Ex_Fabric_Corridor5.Tag = "5"
		Me.Ex_Fabric_Corridor5.TileBottom = 0
		Me.Ex_Fabric_Corridor5.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Fabric_Corridor5.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_53
		Me.Ex_Fabric_Corridor5.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor5.VeritcalPosition = 0
		Me.Ex_Fabric_Corridor5.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Fabric_Corridor3.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Fabric_Corridor3.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Fabric_Corridor3.Imported = False
		Me.Ex_Fabric_Corridor3.Index = CType(0, Short)
		Me.Ex_Fabric_Corridor3.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Fabric_Corridor3.Level = CType(0, Short)
		Me.Ex_Fabric_Corridor3.Location = New System.Drawing.Point(18, 188)
		Me.Ex_Fabric_Corridor3.Name = "Ex_Fabric_Corridor3"
		Me.Ex_Fabric_Corridor3.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor3.PartNumber = Nothing
		Me.Ex_Fabric_Corridor3.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Fabric_Corridor3.Picture = Nothing
		Me.Ex_Fabric_Corridor3.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Fabric_Corridor3.Placed = False
		Me.Ex_Fabric_Corridor3.PlacedLeft = 0
		Me.Ex_Fabric_Corridor3.PlacedLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor3.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor3.PlacedTop = 0
		Me.Ex_Fabric_Corridor3.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Fabric_Corridor3.Size = New System.Drawing.Size(115, 45)
		Me.Ex_Fabric_Corridor3.StackOnLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor3.TabIndex = 187
		Me.Ex_Fabric_Corridor3.Tag = "3"
		Me.Ex_Fabric_Corridor3.TileBottom = 0
		Me.Ex_Fabric_Corridor3.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Fabric_Corridor3.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_38
		Me.Ex_Fabric_Corridor3.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor3.VeritcalPosition = 0
		Me.Ex_Fabric_Corridor3.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Fabric_Corridor2.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Fabric_Corridor2.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Fabric_Corridor2.Imported = False
		Me.Ex_Fabric_Corridor2.Index = CType(0, Short)
		Me.Ex_Fabric_Corridor2.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Fabric_Corridor2.Level = CType(0, Short)
		Me.Ex_Fabric_Corridor2.Location = New System.Drawing.Point(18, 127)
		Me.Ex_Fabric_Corridor2.Name = "Ex_Fabric_Corridor2"
		Me.Ex_Fabric_Corridor2.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor2.PartNumber = Nothing
		Me.Ex_Fabric_Corridor2.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Fabric_Corridor2.Picture = Nothing
		Me.Ex_Fabric_Corridor2.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Fabric_Corridor2.Placed = False
		Me.Ex_Fabric_Corridor2.PlacedLeft = 0
		Me.Ex_Fabric_Corridor2.PlacedLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor2.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor2.PlacedTop = 0
		Me.Ex_Fabric_Corridor2.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Fabric_Corridor2.Size = New System.Drawing.Size(115, 36)
		Me.Ex_Fabric_Corridor2.StackOnLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor2.TabIndex = 186
		Me.Ex_Fabric_Corridor2.Tag = "2"
		Me.Ex_Fabric_Corridor2.TileBottom = 0
		Me.Ex_Fabric_Corridor2.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Fabric_Corridor2.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_30
		Me.Ex_Fabric_Corridor2.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor2.VeritcalPosition = 0
		Me.Ex_Fabric_Corridor2.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Fabric_Corridor1.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Fabric_Corridor1.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Fabric_Corridor1.Imported = False
		Me.Ex_Fabric_Corridor1.Index = CType(0, Short)
		Me.Ex_Fabric_Corridor1.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Fabric_Corridor1.Level = CType(0, Short)
		Me.Ex_Fabric_Corridor1.Location = New System.Drawing.Point(18, 74)
		Me.Ex_Fabric_Corridor1.Name = "Ex_Fabric_Corridor1"
		Me.Ex_Fabric_Corridor1.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor1.PartNumber = Nothing
		Me.Ex_Fabric_Corridor1.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Fabric_Corridor1.Picture = Nothing
		Me.Ex_Fabric_Corridor1.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Fabric_Corridor1.Placed = False
		Me.Ex_Fabric_Corridor1.PlacedLeft = 0
		Me.Ex_Fabric_Corridor1.PlacedLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor1.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor1.PlacedTop = 0
		Me.Ex_Fabric_Corridor1.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Fabric_Corridor1.Size = New System.Drawing.Size(115, 28)
		Me.Ex_Fabric_Corridor1.StackOnLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor1.TabIndex = 185
		Me.Ex_Fabric_Corridor1.Tag = "1"
		Me.Ex_Fabric_Corridor1.TileBottom = 0
		Me.Ex_Fabric_Corridor1.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Fabric_Corridor1.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_23
		Me.Ex_Fabric_Corridor1.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor1.VeritcalPosition = 0
		Me.Ex_Fabric_Corridor1.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Fabric_Corridor0.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Fabric_Corridor0.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Fabric_Corridor0.Imported = False
		Me.Ex_Fabric_Corridor0.Index = CType(0, Short)
		Me.Ex_Fabric_Corridor0.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Fabric_Corridor0.Level = CType(0, Short)
		Me.Ex_Fabric_Corridor0.Location = New System.Drawing.Point(18, 31)
		Me.Ex_Fabric_Corridor0.Name = "Ex_Fabric_Corridor0"
		Me.Ex_Fabric_Corridor0.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor0.PartNumber = Nothing
		Me.Ex_Fabric_Corridor0.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Fabric_Corridor0.Picture = Nothing
		Me.Ex_Fabric_Corridor0.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Fabric_Corridor0.Placed = False
		Me.Ex_Fabric_Corridor0.PlacedLeft = 0
		Me.Ex_Fabric_Corridor0.PlacedLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor0.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Fabric_Corridor0.PlacedTop = 0
		Me.Ex_Fabric_Corridor0.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Fabric_Corridor0.Size = New System.Drawing.Size(115, 18)
		Me.Ex_Fabric_Corridor0.StackOnLevel = CType(0, Short)
		Me.Ex_Fabric_Corridor0.TabIndex = 184
		Me.Ex_Fabric_Corridor0.Tag = "0"
		Me.Ex_Fabric_Corridor0.TileBottom = 0
		Me.Ex_Fabric_Corridor0.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Fabric_Corridor0.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_15
		Me.Ex_Fabric_Corridor0.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Fabric_Corridor0.VeritcalPosition = 0
		Me.Ex_Fabric_Corridor0.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic14.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic14.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic14.Imported = False
		Me.Ex_Acoustic14.Index = CType(0, Short)
		Me.Ex_Acoustic14.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic14.Level = CType(0, Short)
		Me.Ex_Acoustic14.Location = New System.Drawing.Point(18, 258)
		Me.Ex_Acoustic14.Name = "Ex_Acoustic14"
		Me.Ex_Acoustic14.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic14.PartNumber = Nothing
		Me.Ex_Acoustic14.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Acoustic14.Picture = Nothing
		Me.Ex_Acoustic14.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Acoustic14.Placed = False
		Me.Ex_Acoustic14.PlacedLeft = 0
		Me.Ex_Acoustic14.PlacedLevel = CType(0, Short)
		Me.Ex_Acoustic14.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic14.PlacedTop = 0
		Me.Ex_Acoustic14.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Acoustic14.Size = New System.Drawing.Size(115, 54)
		Me.Ex_Acoustic14.StackOnLevel = CType(0, Short)
		Me.Ex_Acoustic14.TabIndex = 192
		Me.Ex_Acoustic14.Tag = "14"
		Me.Ex_Acoustic14.TileBottom = 0
		Me.Ex_Acoustic14.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Acoustic14.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_45
		Me.Ex_Acoustic14.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic14.VeritcalPosition = 0
		Me.Ex_Acoustic14.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic12.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic12.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic12.Imported = False
		Me.Ex_Acoustic12.Index = CType(0, Short)
		Me.Ex_Acoustic12.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic12.Level = CType(0, Short)
		Me.Ex_Acoustic12.Location = New System.Drawing.Point(280, 177)
		Me.Ex_Acoustic12.Name = "Ex_Acoustic12"
		Me.Ex_Acoustic12.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic12.PartNumber = Nothing
		Me.Ex_Acoustic12.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Acoustic12.Picture = Nothing
		Me.Ex_Acoustic12.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Acoustic12.Placed = False
		Me.Ex_Acoustic12.PlacedLeft = 0
		Me.Ex_Acoustic12.PlacedLevel = CType(0, Short)
		Me.Ex_Acoustic12.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic12.PlacedTop = 0
		Me.Ex_Acoustic12.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Acoustic12.Size = New System.Drawing.Size(115, 135)
		Me.Ex_Acoustic12.StackOnLevel = CType(0, Short)
		Me.Ex_Acoustic12.TabIndex = 183
		Me.Ex_Acoustic12.Tag = "12"
		Me.Ex_Acoustic12.TileBottom = 0
		Me.Ex_Acoustic12.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Acoustic12.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_114
		Me.Ex_Acoustic12.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic12.VeritcalPosition = 0
		Me.Ex_Acoustic12.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic10.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic10.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic10.Imported = False
		Me.Ex_Acoustic10.Index = CType(0, Short)
		Me.Ex_Acoustic10.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic10.Level = CType(0, Short)
		Me.Ex_Acoustic10.Location = New System.Drawing.Point(280, 31)
		Me.Ex_Acoustic10.Name = "Ex_Acoustic10"
		Me.Ex_Acoustic10.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic10.PartNumber = Nothing
		Me.Ex_Acoustic10.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Acoustic10.Picture = Nothing
		Me.Ex_Acoustic10.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Acoustic10.Placed = False
		Me.Ex_Acoustic10.PlacedLeft = 0
		Me.Ex_Acoustic10.PlacedLevel = CType(0, Short)
		Me.Ex_Acoustic10.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic10.PlacedTop = 0
		Me.Ex_Acoustic10.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Acoustic10.Size = New System.Drawing.Size(115, 108)
		Me.Ex_Acoustic10.StackOnLevel = CType(0, Short)
		Me.Ex_Acoustic10.TabIndex = 182
		Me.Ex_Acoustic10.Tag = "10"
		Me.Ex_Acoustic10.TileBottom = 0
		Me.Ex_Acoustic10.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Acoustic10.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_91
		Me.Ex_Acoustic10.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic10.VeritcalPosition = 0
		Me.Ex_Acoustic10.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic8.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic8.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic8.Imported = False
		Me.Ex_Acoustic8.Index = CType(0, Short)
		Me.Ex_Acoustic8.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic8.Level = CType(0, Short)
		Me.Ex_Acoustic8.Location = New System.Drawing.Point(149, 222)
		Me.Ex_Acoustic8.Name = "Ex_Acoustic8"
		Me.Ex_Acoustic8.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic8.PartNumber = Nothing
		Me.Ex_Acoustic8.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Acoustic8.Picture = Nothing
		Me.Ex_Acoustic8.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Acoustic8.Placed = False
		Me.Ex_Acoustic8.PlacedLeft = 0
		Me.Ex_Acoustic8.PlacedLevel = CType(0, Short)
		Me.Ex_Acoustic8.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic8.PlacedTop = 0
		Me.Ex_Acoustic8.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Acoustic8.Size = New System.Drawing.Size(115, 90)
		Me.Ex_Acoustic8.StackOnLevel = CType(0, Short)
		Me.Ex_Acoustic8.TabIndex = 181
		Me.Ex_Acoustic8.Tag = "8"
		Me.Ex_Acoustic8.TileBottom = 0
		Me.Ex_Acoustic8.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Acoustic8.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_76
		Me.Ex_Acoustic8.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic8.VeritcalPosition = 0
		Me.Ex_Acoustic8.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic6.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic6.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic6.Imported = False
		Me.Ex_Acoustic6.Index = CType(0, Short)
		Me.Ex_Acoustic6.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic6.Level = CType(0, Short)
		Me.Ex_Acoustic6.Location = New System.Drawing.Point(149, 119)
		Me.Ex_Acoustic6.Name = "Ex_Acoustic6"
		Me.Ex_Acoustic6.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic6.PartNumber = Nothing
		Me.Ex_Acoustic6.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Acoustic6.Picture = Nothing
		Me.Ex_Acoustic6.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Acoustic6.Placed = False
		Me.Ex_Acoustic6.PlacedLeft = 0
		Me.Ex_Acoustic6.PlacedLevel = CType(0, Short)
		Me.Ex_Acoustic6.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic6.PlacedTop = 0
		Me.Ex_Acoustic6.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Acoustic6.Size = New System.Drawing.Size(115, 72)
		Me.Ex_Acoustic6.StackOnLevel = CType(0, Short)
		Me.Ex_Acoustic6.TabIndex = 180
		Me.Ex_Acoustic6.Tag = "6"
		Me.Ex_Acoustic6.TileBottom = 0
		Me.Ex_Acoustic6.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Acoustic6.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_61
		Me.Ex_Acoustic6.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic6.VeritcalPosition = 0
		Me.Ex_Acoustic6.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic5.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic5.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic5.Imported = False
		Me.Ex_Acoustic5.Index = CType(0, Short)
		Me.Ex_Acoustic5.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic5.Level = CType(0, Short)
		Me.Ex_Acoustic5.Location = New System.Drawing.Point(149, 31)
		Me.Ex_Acoustic5.Name = "Ex_Acoustic5"
		Me.Ex_Acoustic5.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic5.PartNumber = Nothing
		Me.Ex_Acoustic5.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Acoustic5.Picture = Nothing
		Me.Ex_Acoustic5.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Acoustic5.Placed = False
		Me.Ex_Acoustic5.PlacedLeft = 0
		Me.Ex_Acoustic5.PlacedLevel = CType(0, Short)
		Me.Ex_Acoustic5.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic5.PlacedTop = 0
		Me.Ex_Acoustic5.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Acoustic5.Size = New System.Drawing.Size(115, 63)
		Me.Ex_Acoustic5.StackOnLevel = CType(0, Short)
		Me.Ex_Acoustic5.TabIndex = 179
		Me.Ex_Acoustic5.Tag = "5"
		Me.Ex_Acoustic5.TileBottom = 0
		Me.Ex_Acoustic5.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Acoustic5.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_53
		Me.Ex_Acoustic5.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic5.VeritcalPosition = 0
		Me.Ex_Acoustic5.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic3.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic3.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic3.Imported = False
		Me.Ex_Acoustic3.Index = CType(0, Short)
		Me.Ex_Acoustic3.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic3.Level = CType(0, Short)
		Me.Ex_Acoustic3.Location = New System.Drawing.Point(18, 188)
		Me.Ex_Acoustic3.Name = "Ex_Acoustic3"
		Me.Ex_Acoustic3.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic3.PartNumber = Nothing
		Me.Ex_Acoustic3.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Acoustic3.Picture = Nothing
		Me.Ex_Acoustic3.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Acoustic3.Placed = False
		Me.Ex_Acoustic3.PlacedLeft = 0
		Me.Ex_Acoustic3.PlacedLevel = CType(0, Short)
		Me.Ex_Acoustic3.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic3.PlacedTop = 0
		Me.Ex_Acoustic3.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Acoustic3.Size = New System.Drawing.Size(115, 45)
		Me.Ex_Acoustic3.StackOnLevel = CType(0, Short)
		Me.Ex_Acoustic3.TabIndex = 178
		Me.Ex_Acoustic3.Tag = "3"
		Me.Ex_Acoustic3.TileBottom = 0
		Me.Ex_Acoustic3.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Acoustic3.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_38
		Me.Ex_Acoustic3.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic3.VeritcalPosition = 0
		Me.Ex_Acoustic3.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic2.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic2.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic2.Imported = False
		Me.Ex_Acoustic2.Index = CType(0, Short)
		Me.Ex_Acoustic2.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic2.Level = CType(0, Short)
		Me.Ex_Acoustic2.Location = New System.Drawing.Point(18, 127)
		Me.Ex_Acoustic2.Name = "Ex_Acoustic2"
		Me.Ex_Acoustic2.PanelLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic2.PartNumber = Nothing
		Me.Ex_Acoustic2.Patterns = ProjectMelreRa_Euro.TormeNex.TilePatterns.None
		Me.Ex_Acoustic2.Picture = Nothing
		Me.Ex_Acoustic2.Place_Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Ex_Acoustic2.Placed = False
		Me.Ex_Acoustic2.PlacedLeft = 0
		Me.Ex_Acoustic2.PlacedLevel = CType(0, Short)
		Me.Ex_Acoustic2.PlacedLocation = ProjectMelreRa_Euro.TormeNex.PanelLocations.PanelOutside
		Me.Ex_Acoustic2.PlacedTop = 0
		Me.Ex_Acoustic2.PowerConfiguration = ProjectMelreRa_Euro.TormeNex.PowerConfigurations.Power
		Me.Ex_Acoustic2.Size = New System.Drawing.Size(115, 36)
		Me.Ex_Acoustic2.StackOnLevel = CType(0, Short)
		Me.Ex_Acoustic2.TabIndex = 177
		Me.Ex_Acoustic2.Tag = "2"
		Me.Ex_Acoustic2.TileBottom = 0
		Me.Ex_Acoustic2.TileFrameStyle = ProjectMelreRa_Euro.TormeNex.TileFrameStyles.N
		Me.Ex_Acoustic2.TileHeight = ProjectMelreRa_Euro.TormeNex.TileHeights.TH_30
		Me.Ex_Acoustic2.Type = ProjectMelreRa_Euro.TormeNex.TileTypes.None_PT
		Me.Ex_Acoustic2.VeritcalPosition = 0
		Me.Ex_Acoustic2.WhiteBoardOption = ProjectMelreRa_Euro.TormeNex.WhiteBoardOptions.None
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
		Me.Ex_Acoustic1.FinishStyle = ProjectMelreRa_Euro.TormeNex.TileFinishStyles.None
		Me.Ex_Acoustic1.GlazingFinish = ProjectMelreRa_Euro.TormeNex.GlazingFinishStyles.None
		Me.Ex_Acoustic1.Imported = False
		Me.Ex_Acoustic1.Index = CType(0, Short)
		Me.Ex_Acoustic1.InterationalPowerConfiguration = ProjectMelreRa_Euro.TormeNex.InternationalPowerConfigurations.None
		Me.Ex_Acoustic1.Level = CType(0, Short)
	End Sub

#End Region

End Class
