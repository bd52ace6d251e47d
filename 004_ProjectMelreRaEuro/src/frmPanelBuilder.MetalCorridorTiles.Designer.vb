Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'ex_Metal_FSC4
        '
        Me.ex_Metal_FSC4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Metal_FSC4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC4.TabIndex = 66
        Me.ex_Metal_FSC4.TabStop = False
        Me.ex_Metal_FSC4.Tag = "4"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Location = New System.Drawing.Point(14, 7)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(263, 13)
        Me.Label308.TabIndex = 65
        Me.Label308.Text = "Metal Elements - Floor-Flush Corridor Width (MKEMFC)"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.BackColor = System.Drawing.Color.Transparent
        Me.Label307.Location = New System.Drawing.Point(34, 315)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(82, 13)
        Me.Label307.TabIndex = 70
        Me.Label307.Text = """080"" (91cm  h)"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.Color.Transparent
        Me.Label303.Location = New System.Drawing.Point(54, 7)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(193, 13)
        Me.Label303.TabIndex = 58
        Me.Label303.Text = "Metal Elements - Floor-Flush (MKEMFS)"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(290, 312)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(88, 13)
        Me.Label94.TabIndex = 179
        Me.Label94.Text = """120"" (114cm  h)"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.BackColor = System.Drawing.Color.Transparent
        Me.Label300.Location = New System.Drawing.Point(165, 123)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(82, 13)
        Me.Label300.TabIndex = 68
        Me.Label300.Text = """060"" (76cm  h)"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Location = New System.Drawing.Point(295, 311)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(85, 13)
        Me.Label281.TabIndex = 77
        Me.Label281.Text = """120"" (130cm h)"
        Me.Label281.Visible = False
        '
        'ex_Metal_FS13
        '
        Me.ex_Metal_FS13.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS13.Location = New System.Drawing.Point(280, 156)
        Me.ex_Metal_FS13.Name = "ex_Metal_FS13"
        Me.ex_Metal_FS13.Size = New System.Drawing.Size(115, 150)
        Me.ex_Metal_FS13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS13.TabIndex = 76
        Me.ex_Metal_FS13.TabStop = False
        Me.ex_Metal_FS13.Tag = "13"
        Me.ex_Metal_FS13.Visible = False
        '
        'TabPage30
        '
        Me.TabPage30.AutoScroll = True
        Me.TabPage30.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage30.BackColor = System.Drawing.Color.White
        Me.TabPage30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage30.Controls.Add(Me.Label152)
        Me.TabPage30.Controls.Add(Me.Label113)
        Me.TabPage30.Controls.Add(Me.Label112)
        Me.TabPage30.Controls.Add(Me.Label90)
        Me.TabPage30.Controls.Add(Me.Label111)
        Me.TabPage30.Controls.Add(Me.Label91)
        Me.TabPage30.Controls.Add(Me.Label101)
        Me.TabPage30.Controls.Add(Me.Label92)
        Me.TabPage30.Controls.Add(Me.Label100)
        Me.TabPage30.Controls.Add(Me.Label93)
        Me.TabPage30.Controls.Add(Me.Label94)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC14)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC5)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC6)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC1)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC12)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC2)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC0)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC10)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC3)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC8)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(302, 349)
        Me.TabPage30.TabIndex = 5
        Me.TabPage30.Text = "MKEMC"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(31, 312)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(82, 13)
        Me.Label152.TabIndex = 193
        Me.Label152.Text = """045"" (46cm  h)"
        '
        'Ex_MetalC14
        '
        Me.Ex_MetalC14.ACADColor = "999"
        Me.Ex_MetalC14.BackColor = System.Drawing.Color.White
        Me.Ex_MetalC14.BackgroundImage = My.Resources.Resources.Metal
        Me.Ex_MetalC14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC14.ButtonColor = System.Drawing.Color.White
        Me.Ex_MetalC14.Caption = ""
        Me.Ex_MetalC14.Complete = False
        Me.Ex_MetalC14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC14.Imported = False
        Me.Ex_MetalC14.Index = CType(0, Short)
        Me.Ex_MetalC14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC14.Level = CType(0, Short)
        Me.Ex_MetalC14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_MetalC14.Name = "Ex_MetalC14"
        Me.Ex_MetalC14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC14.PartNumber = Nothing
        Me.Ex_MetalC14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC14.Picture = My.Resources.Resources.Metal
        Me.Ex_MetalC14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC14.Placed = False
        Me.Ex_MetalC14.PlacedLeft = 0
        Me.Ex_MetalC14.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC14.PlacedTop = 0
        Me.Ex_MetalC14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_MetalC14.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC14.TabIndex = 194
        Me.Ex_MetalC14.Tag = "14"
        Me.Ex_MetalC14.TileBottom = 0
        Me.Ex_MetalC14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_MetalC14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC14.VeritcalPosition = 0
        Me.Ex_MetalC14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC5
        '
        Me.Ex_MetalC5.ACADColor = "999"
        Me.Ex_MetalC5.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC5.BackgroundImage = CType(resources.GetObject("Ex_MetalC5.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC5.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC5.Caption = ""
        Me.Ex_MetalC5.Complete = False
        Me.Ex_MetalC5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC5.Imported = False
        Me.Ex_MetalC5.Index = CType(0, Short)
        Me.Ex_MetalC5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC5.Level = CType(0, Short)
        Me.Ex_MetalC5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_MetalC5.Name = "Ex_MetalC5"
        Me.Ex_MetalC5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC5.PartNumber = Nothing
        Me.Ex_MetalC5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC5.Picture = CType(resources.GetObject("Ex_MetalC5.Picture"), System.Drawing.Image)
        Me.Ex_MetalC5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC5.Placed = False
        Me.Ex_MetalC5.PlacedLeft = 0
        Me.Ex_MetalC5.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC5.PlacedTop = 0
        Me.Ex_MetalC5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_MetalC5.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC5.TabIndex = 188
        Me.Ex_MetalC5.Tag = "5"
        Me.Ex_MetalC5.TileBottom = 0
        Me.Ex_MetalC5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_MetalC5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC5.VeritcalPosition = 0
        Me.Ex_MetalC5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC6
        '
        Me.Ex_MetalC6.ACADColor = "999"
        Me.Ex_MetalC6.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC6.BackgroundImage = CType(resources.GetObject("Ex_MetalC6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC6.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC6.Caption = ""
        Me.Ex_MetalC6.Complete = False
        Me.Ex_MetalC6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC6.Imported = False
        Me.Ex_MetalC6.Index = CType(0, Short)
        Me.Ex_MetalC6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC6.Level = CType(0, Short)
        Me.Ex_MetalC6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_MetalC6.Name = "Ex_MetalC6"
        Me.Ex_MetalC6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC6.PartNumber = Nothing
        Me.Ex_MetalC6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC6.Picture = CType(resources.GetObject("Ex_MetalC6.Picture"), System.Drawing.Image)
        Me.Ex_MetalC6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC6.Placed = False
        Me.Ex_MetalC6.PlacedLeft = 0
        Me.Ex_MetalC6.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC6.PlacedTop = 0
        Me.Ex_MetalC6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_MetalC6.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC6.TabIndex = 189
        Me.Ex_MetalC6.Tag = "6"
        Me.Ex_MetalC6.TileBottom = 0
        Me.Ex_MetalC6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_MetalC6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC6.VeritcalPosition = 0
        Me.Ex_MetalC6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC1
        '
        Me.Ex_MetalC1.ACADColor = "999"
        Me.Ex_MetalC1.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC1.BackgroundImage = CType(resources.GetObject("Ex_MetalC1.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC1.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC1.Caption = ""
        Me.Ex_MetalC1.Complete = False
        Me.Ex_MetalC1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC1.Imported = False
        Me.Ex_MetalC1.Index = CType(0, Short)
        Me.Ex_MetalC1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC1.Level = CType(0, Short)
        Me.Ex_MetalC1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_MetalC1.Name = "Ex_MetalC1"
        Me.Ex_MetalC1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC1.PartNumber = Nothing
        Me.Ex_MetalC1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC1.Picture = CType(resources.GetObject("Ex_MetalC1.Picture"), System.Drawing.Image)
        Me.Ex_MetalC1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC1.Placed = False
        Me.Ex_MetalC1.PlacedLeft = 0
        Me.Ex_MetalC1.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC1.PlacedTop = 0
        Me.Ex_MetalC1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_MetalC1.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC1.TabIndex = 185
        Me.Ex_MetalC1.Tag = "1"
        Me.Ex_MetalC1.TileBottom = 0
        Me.Ex_MetalC1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_MetalC1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC1.VeritcalPosition = 0
        Me.Ex_MetalC1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC12
        '
        Me.Ex_MetalC12.ACADColor = "999"
        Me.Ex_MetalC12.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC12.BackgroundImage = CType(resources.GetObject("Ex_MetalC12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC12.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC12.Caption = ""
        Me.Ex_MetalC12.Complete = False
        Me.Ex_MetalC12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC12.Imported = False
        Me.Ex_MetalC12.Index = CType(0, Short)
        Me.Ex_MetalC12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC12.Level = CType(0, Short)
        Me.Ex_MetalC12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_MetalC12.Name = "Ex_MetalC12"
        Me.Ex_MetalC12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC12.PartNumber = Nothing
        Me.Ex_MetalC12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC12.Picture = CType(resources.GetObject("Ex_MetalC12.Picture"), System.Drawing.Image)
        Me.Ex_MetalC12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC12.Placed = False
        Me.Ex_MetalC12.PlacedLeft = 0
        Me.Ex_MetalC12.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC12.PlacedTop = 0
        Me.Ex_MetalC12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_MetalC12.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC12.TabIndex = 192
        Me.Ex_MetalC12.Tag = "12"
        Me.Ex_MetalC12.TileBottom = 0
        Me.Ex_MetalC12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_MetalC12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC12.VeritcalPosition = 0
        Me.Ex_MetalC12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC2
        '
        Me.Ex_MetalC2.ACADColor = "999"
        Me.Ex_MetalC2.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC2.BackgroundImage = CType(resources.GetObject("Ex_MetalC2.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC2.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC2.Caption = ""
        Me.Ex_MetalC2.Complete = False
        Me.Ex_MetalC2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC2.Imported = False
        Me.Ex_MetalC2.Index = CType(0, Short)
        Me.Ex_MetalC2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC2.Level = CType(0, Short)
        Me.Ex_MetalC2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_MetalC2.Name = "Ex_MetalC2"
        Me.Ex_MetalC2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC2.PartNumber = Nothing
        Me.Ex_MetalC2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC2.Picture = CType(resources.GetObject("Ex_MetalC2.Picture"), System.Drawing.Image)
        Me.Ex_MetalC2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC2.Placed = False
        Me.Ex_MetalC2.PlacedLeft = 0
        Me.Ex_MetalC2.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC2.PlacedTop = 0
        Me.Ex_MetalC2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_MetalC2.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC2.TabIndex = 186
        Me.Ex_MetalC2.Tag = "2"
        Me.Ex_MetalC2.TileBottom = 0
        Me.Ex_MetalC2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_MetalC2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC2.VeritcalPosition = 0
        Me.Ex_MetalC2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC0
        '
        Me.Ex_MetalC0.ACADColor = "999"
        Me.Ex_MetalC0.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC0.BackgroundImage = CType(resources.GetObject("Ex_MetalC0.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC0.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC0.Caption = ""
        Me.Ex_MetalC0.Complete = False
        Me.Ex_MetalC0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC0.Imported = False
        Me.Ex_MetalC0.Index = CType(0, Short)
        Me.Ex_MetalC0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC0.Level = CType(0, Short)
        Me.Ex_MetalC0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_MetalC0.Name = "Ex_MetalC0"
        Me.Ex_MetalC0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC0.PartNumber = Nothing
        Me.Ex_MetalC0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC0.Picture = CType(resources.GetObject("Ex_MetalC0.Picture"), System.Drawing.Image)
        Me.Ex_MetalC0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC0.Placed = False
        Me.Ex_MetalC0.PlacedLeft = 0
        Me.Ex_MetalC0.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC0.PlacedTop = 0
        Me.Ex_MetalC0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_MetalC0.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC0.TabIndex = 184
        Me.Ex_MetalC0.Tag = "0"
        Me.Ex_MetalC0.TileBottom = 0
        Me.Ex_MetalC0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_MetalC0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC0.VeritcalPosition = 0
        Me.Ex_MetalC0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC10
        '
        Me.Ex_MetalC10.ACADColor = "999"
        Me.Ex_MetalC10.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC10.BackgroundImage = CType(resources.GetObject("Ex_MetalC10.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC10.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC10.Caption = ""
        Me.Ex_MetalC10.Complete = False
        Me.Ex_MetalC10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC10.Imported = False
        Me.Ex_MetalC10.Index = CType(0, Short)
        Me.Ex_MetalC10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC10.Level = CType(0, Short)
        Me.Ex_MetalC10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_MetalC10.Name = "Ex_MetalC10"
        Me.Ex_MetalC10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC10.PartNumber = Nothing
        Me.Ex_MetalC10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC10.Picture = CType(resources.GetObject("Ex_MetalC10.Picture"), System.Drawing.Image)
        Me.Ex_MetalC10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC10.Placed = False
        Me.Ex_MetalC10.PlacedLeft = 0
        Me.Ex_MetalC10.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC10.PlacedTop = 0
        Me.Ex_MetalC10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_MetalC10.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC10.TabIndex = 191
        Me.Ex_MetalC10.Tag = "10"
        Me.Ex_MetalC10.TileBottom = 0
        Me.Ex_MetalC10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_MetalC10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC10.VeritcalPosition = 0
        Me.Ex_MetalC10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC3
        '
        Me.Ex_MetalC3.ACADColor = "999"
        Me.Ex_MetalC3.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC3.BackgroundImage = CType(resources.GetObject("Ex_MetalC3.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC3.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC3.Caption = ""
        Me.Ex_MetalC3.Complete = False
        Me.Ex_MetalC3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC3.Imported = False
        Me.Ex_MetalC3.Index = CType(0, Short)
        Me.Ex_MetalC3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC3.Level = CType(0, Short)
        Me.Ex_MetalC3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_MetalC3.Name = "Ex_MetalC3"
        Me.Ex_MetalC3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC3.PartNumber = Nothing
        Me.Ex_MetalC3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC3.Picture = CType(resources.GetObject("Ex_MetalC3.Picture"), System.Drawing.Image)
        Me.Ex_MetalC3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC3.Placed = False
        Me.Ex_MetalC3.PlacedLeft = 0
        Me.Ex_MetalC3.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC3.PlacedTop = 0
        Me.Ex_MetalC3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_MetalC3.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC3.TabIndex = 187
        Me.Ex_MetalC3.Tag = "3"
        Me.Ex_MetalC3.TileBottom = 0
        Me.Ex_MetalC3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_MetalC3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC3.VeritcalPosition = 0
        Me.Ex_MetalC3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC8
        '
        Me.Ex_MetalC8.ACADColor = "999"
        Me.Ex_MetalC8.BackColor = System.Drawing.Color.Silver
        Me.Ex_MetalC8.BackgroundImage = CType(resources.GetObject("Ex_MetalC8.BackgroundImage"), System.Drawing.Image)
        Me.Ex_MetalC8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC8.ButtonColor = System.Drawing.Color.Silver
        Me.Ex_MetalC8.Caption = ""
        Me.Ex_MetalC8.Complete = False
        Me.Ex_MetalC8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC8.Imported = False
        Me.Ex_MetalC8.Index = CType(0, Short)
        Me.Ex_MetalC8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC8.Level = CType(0, Short)
        Me.Ex_MetalC8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_MetalC8.Name = "Ex_MetalC8"
        Me.Ex_MetalC8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC8.PartNumber = Nothing
        Me.Ex_MetalC8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC8.Picture = CType(resources.GetObject("Ex_MetalC8.Picture"), System.Drawing.Image)
        Me.Ex_MetalC8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC8.Placed = False
        Me.Ex_MetalC8.PlacedLeft = 0
        Me.Ex_MetalC8.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC8.PlacedTop = 0
        Me.Ex_MetalC8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_MetalC8.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC8.TabIndex = 190
        Me.Ex_MetalC8.Tag = "8"
        Me.Ex_MetalC8.TileBottom = 0
        Me.Ex_MetalC8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_MetalC8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC8.VeritcalPosition = 0
        Me.Ex_MetalC8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'TabPage22
        '
        Me.TabPage22.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage22.BackColor = System.Drawing.Color.White
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS13)
        Me.TabPage22.Controls.Add(Me.Label281)
        Me.TabPage22.Controls.Add(Me.Label300)
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS4)
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS7)
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS11)
        Me.TabPage22.Controls.Add(Me.Label301)
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS9)
        Me.TabPage22.Controls.Add(Me.Label304)
        Me.TabPage22.Controls.Add(Me.Label302)
        Me.TabPage22.Controls.Add(Me.Label303)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(302, 349)
        Me.TabPage22.TabIndex = 3
        Me.TabPage22.Text = "MKEMFS"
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
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor14)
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
        'Ex_WoodCorridor14
        '
        Me.Ex_WoodCorridor14.ACADColor = "999"
        Me.Ex_WoodCorridor14.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor14.BackgroundImage = My.Resources.Resources.wood
        Me.Ex_WoodCorridor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor14.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor14.Caption = ""
        Me.Ex_WoodCorridor14.Complete = False
        Me.Ex_WoodCorridor14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor14.Imported = False
        Me.Ex_WoodCorridor14.Index = CType(0, Short)
        Me.Ex_WoodCorridor14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor14.Level = CType(0, Short)
        Me.Ex_WoodCorridor14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_WoodCorridor14.Name = "Ex_WoodCorridor14"
        Me.Ex_WoodCorridor14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor14.PartNumber = Nothing
        Me.Ex_WoodCorridor14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor14.Picture = My.Resources.Resources.wood
        Me.Ex_WoodCorridor14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor14.Placed = False
        Me.Ex_WoodCorridor14.PlacedLeft = 0
        Me.Ex_WoodCorridor14.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor14.PlacedTop = 0
        Me.Ex_WoodCorridor14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodCorridor14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_WoodCorridor14.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor14.TabIndex = 198
        Me.Ex_WoodCorridor14.Tag = "14"
        Me.Ex_WoodCorridor14.TileBottom = 0
        Me.Ex_WoodCorridor14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_WoodCorridor14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor14.VeritcalPosition = 0
        Me.Ex_WoodCorridor14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor12
        '
        Me.Ex_WoodCorridor12.ACADColor = "999"
        Me.Ex_WoodCorridor12.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor12.BackgroundImage = CType(resources.GetObject("Ex_WoodCorridor12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_WoodCorridor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor12.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor12.Caption = ""
        Me.Ex_WoodCorridor12.Complete = False
        Me.Ex_WoodCorridor12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor12.Imported = False
        Me.Ex_WoodCorridor12.Index = CType(0, Short)
        Me.Ex_WoodCorridor12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor12.Level = CType(0, Short)
        Me.Ex_WoodCorridor12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_WoodCorridor12.Name = "Ex_WoodCorridor12"
        Me.Ex_WoodCorridor12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor12.PartNumber = Nothing
        Me.Ex_WoodCorridor12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor12.Picture = CType(resources.GetObject("Ex_WoodCorridor12.Picture"), System.Drawing.Image)
        Me.Ex_WoodCorridor12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor12.Placed = False
        Me.Ex_WoodCorridor12.PlacedLeft = 0
        Me.Ex_WoodCorridor12.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor12.PlacedTop = 0
        Me.Ex_WoodCorridor12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodCorridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_WoodCorridor12.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor12.TabIndex = 196
        Me.Ex_WoodCorridor12.Tag = "12"
        Me.Ex_WoodCorridor12.TileBottom = 0
        Me.Ex_WoodCorridor12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_WoodCorridor12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor12.VeritcalPosition = 0
        Me.Ex_WoodCorridor12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor10
        '
        Me.Ex_WoodCorridor10.ACADColor = "999"
        Me.Ex_WoodCorridor10.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor10.BackgroundImage = CType(resources.GetObject("Ex_WoodCorridor10.BackgroundImage"), System.Drawing.Image)
        Me.Ex_WoodCorridor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor10.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor10.Caption = ""
        Me.Ex_WoodCorridor10.Complete = False
        Me.Ex_WoodCorridor10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor10.Imported = False
        Me.Ex_WoodCorridor10.Index = CType(0, Short)
        Me.Ex_WoodCorridor10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor10.Level = CType(0, Short)
        Me.Ex_WoodCorridor10.Location = New System.Drawing.Point(280, 32)
        Me.Ex_WoodCorridor10.Name = "Ex_WoodCorridor10"
        Me.Ex_WoodCorridor10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor10.PartNumber = Nothing
        Me.Ex_WoodCorridor10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor10.Picture = CType(resources.GetObject("Ex_WoodCorridor10.Picture"), System.Drawing.Image)
        Me.Ex_WoodCorridor10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor10.Placed = False
        Me.Ex_WoodCorridor10.PlacedLeft = 0
        Me.Ex_WoodCorridor10.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor10.PlacedTop = 0
        Me.Ex_WoodCorridor10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodCorridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_WoodCorridor10.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor10.TabIndex = 195
        Me.Ex_WoodCorridor10.Tag = "10"
        Me.Ex_WoodCorridor10.TileBottom = 0
        Me.Ex_WoodCorridor10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_WoodCorridor10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor10.VeritcalPosition = 0
        Me.Ex_WoodCorridor10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor8
        '
        Me.Ex_WoodCorridor8.ACADColor = "999"
        Me.Ex_WoodCorridor8.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor8.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor8.Caption = ""
        Me.Ex_WoodCorridor8.Complete = False
        Me.Ex_WoodCorridor8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor8.Imported = False
        Me.Ex_WoodCorridor8.Index = CType(0, Short)
        Me.Ex_WoodCorridor8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor8.Level = CType(0, Short)
        Me.Ex_WoodCorridor8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_WoodCorridor8.Name = "Ex_WoodCorridor8"
        Me.Ex_WoodCorridor8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor8.PartNumber = Nothing
        Me.Ex_WoodCorridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor8.Picture = Nothing
        Me.Ex_WoodCorridor8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor8.Placed = False
        Me.Ex_WoodCorridor8.PlacedLeft = 0
        Me.Ex_WoodCorridor8.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor8.PlacedTop = 0
        Me.Ex_WoodCorridor8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodCorridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_WoodCorridor8.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor8.TabIndex = 185
        Me.Ex_WoodCorridor8.Tag = "8"
        Me.Ex_WoodCorridor8.TileBottom = 0
        Me.Ex_WoodCorridor8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_WoodCorridor8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor8.VeritcalPosition = 0
        Me.Ex_WoodCorridor8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor5
        '
        Me.Ex_WoodCorridor5.ACADColor = "999"
        Me.Ex_WoodCorridor5.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor5.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor5.Caption = ""
        Me.Ex_WoodCorridor5.Complete = False
        Me.Ex_WoodCorridor5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor5.Imported = False
        Me.Ex_WoodCorridor5.Index = CType(0, Short)
        Me.Ex_WoodCorridor5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor5.Level = CType(0, Short)
        Me.Ex_WoodCorridor5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_WoodCorridor5.Name = "Ex_WoodCorridor5"
        Me.Ex_WoodCorridor5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor5.PartNumber = Nothing
        Me.Ex_WoodCorridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor5.Picture = Nothing
        Me.Ex_WoodCorridor5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor5.Placed = False
        Me.Ex_WoodCorridor5.PlacedLeft = 0
        Me.Ex_WoodCorridor5.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor5.PlacedTop = 0
        Me.Ex_WoodCorridor5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodCorridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_WoodCorridor5.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor5.TabIndex = 179
        Me.Ex_WoodCorridor5.Tag = "5"
        Me.Ex_WoodCorridor5.TileBottom = 0
        Me.Ex_WoodCorridor5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_WoodCorridor5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor5.VeritcalPosition = 0
        Me.Ex_WoodCorridor5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor2
        '
        Me.Ex_WoodCorridor2.ACADColor = "999"
        Me.Ex_WoodCorridor2.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor2.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor2.Caption = ""
    End Sub
#End Region
End Class
