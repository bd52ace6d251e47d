Partial Class Form1
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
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
        Me.Ex_MetalC12.Location = New System.Drawing.Point(280, 171)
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
        Me.Ex_MetalC8.Location = New System.Drawing.Point(149, 216)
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
        'ex_Metal_FS4
        '
        Me.ex_Metal_FS4.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Metal_FS4.Name = "ex_Metal_FS4"
        Me.ex_Metal_FS4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Metal_FS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS4.TabIndex = 59
        Me.ex_Metal_FS4.TabStop = False
        Me.ex_Metal_FS4.Tag = "4"
        '
        'ex_Metal_FS7
        '
        Me.ex_Metal_FS7.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Metal_FS7.Name = "ex_Metal_FS7"
        Me.ex_Metal_FS7.Size = New System.Drawing.Size(115, 88)
        Me.ex_Metal_FS7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_FS7.TabIndex = 67
        Me.ex_Metal_FS7.TabStop = False
        Me.ex_Metal_FS7.Tag = "7"
        '
        'ex_Metal_FS11
        '
        Me.ex_Metal_FS11.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS11.Location = New System.Drawing.Point(149, 189)
        Me.ex_Metal_FS11.Name = "ex_Metal_FS11"
        Me.ex_Metal_FS11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Metal_FS11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS11.TabIndex = 61
        Me.ex_Metal_FS11.TabStop = False
        Me.ex_Metal_FS11.Tag = "11"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        Me.Label301.Location = New System.Drawing.Point(165, 315)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(82, 13)
        Me.Label301.TabIndex = 64
        Me.Label301.Text = """90"" (106cm  h)"
        '
        'ex_Metal_FS9
        '
        Me.ex_Metal_FS9.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS9.Location = New System.Drawing.Point(18, 206)
        Me.ex_Metal_FS9.Name = "ex_Metal_FS9"
        Me.ex_Metal_FS9.Size = New System.Drawing.Size(115, 106)
        Me.ex_Metal_FS9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS9.TabIndex = 60
        Me.ex_Metal_FS9.TabStop = False
        Me.ex_Metal_FS9.Tag = "9"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Location = New System.Drawing.Point(34, 96)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(82, 13)
        Me.Label304.TabIndex = 62
        Me.Label304.Text = """040"" (48cm  h)"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.BackColor = System.Drawing.Color.Transparent
        Me.Label302.Location = New System.Drawing.Point(34, 315)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(82, 13)
        Me.Label302.TabIndex = 63
        Me.Label302.Text = """080"" (91cm  h)"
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
        'TabPage28
        '
        Me.TabPage28.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage28.BackColor = System.Drawing.Color.White
        Me.TabPage28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC13)
        Me.TabPage28.Controls.Add(Me.Label280)
        Me.TabPage28.Controls.Add(Me.Label305)
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC11)
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC7)
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC9)
        Me.TabPage28.Controls.Add(Me.Label306)
        Me.TabPage28.Controls.Add(Me.Label309)
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC4)
        Me.TabPage28.Controls.Add(Me.Label308)
        Me.TabPage28.Controls.Add(Me.Label307)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(302, 349)
        Me.TabPage28.TabIndex = 4
        Me.TabPage28.Text = "MKEMFC"
        '
        'ex_Metal_FSC13
        '
        Me.ex_Metal_FSC13.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC13.Location = New System.Drawing.Point(280, 156)
        Me.ex_Metal_FSC13.Name = "ex_Metal_FSC13"
        Me.ex_Metal_FSC13.Size = New System.Drawing.Size(115, 150)
        Me.ex_Metal_FSC13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC13.TabIndex = 74
        Me.ex_Metal_FSC13.TabStop = False
        Me.ex_Metal_FSC13.Tag = "13"
        Me.ex_Metal_FSC13.Visible = False
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Location = New System.Drawing.Point(295, 311)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(85, 13)
        Me.Label280.TabIndex = 75
        Me.Label280.Text = """120"" (130cm h)"
        Me.Label280.Visible = False
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.BackColor = System.Drawing.Color.Transparent
        Me.Label305.Location = New System.Drawing.Point(165, 123)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(82, 13)
        Me.Label305.TabIndex = 73
        Me.Label305.Text = """060"" (76cm  h)"
        '
        'ex_Metal_FSC11
        '
        Me.ex_Metal_FSC11.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC11.Location = New System.Drawing.Point(149, 189)
        Me.ex_Metal_FSC11.Name = "ex_Metal_FSC11"
        Me.ex_Metal_FSC11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Metal_FSC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC11.TabIndex = 68
        Me.ex_Metal_FSC11.TabStop = False
        Me.ex_Metal_FSC11.Tag = "11"
        '
        'ex_Metal_FSC7
        '
        Me.ex_Metal_FSC7.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Metal_FSC7.Name = "ex_Metal_FSC7"
        Me.ex_Metal_FSC7.Size = New System.Drawing.Size(115, 88)
        Me.ex_Metal_FSC7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_FSC7.TabIndex = 72
        Me.ex_Metal_FSC7.TabStop = False
        Me.ex_Metal_FSC7.Tag = "7"
        '
        'ex_Metal_FSC9
        '
        Me.ex_Metal_FSC9.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC9.Location = New System.Drawing.Point(18, 206)
        Me.ex_Metal_FSC9.Name = "ex_Metal_FSC9"
        Me.ex_Metal_FSC9.Size = New System.Drawing.Size(115, 106)
        Me.ex_Metal_FSC9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC9.TabIndex = 67
        Me.ex_Metal_FSC9.TabStop = False
        Me.ex_Metal_FSC9.Tag = "9"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Location = New System.Drawing.Point(165, 315)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(82, 13)
        Me.Label306.TabIndex = 71
        Me.Label306.Text = """90"" (106cm  h)"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.BackColor = System.Drawing.Color.Transparent
        Me.Label309.Location = New System.Drawing.Point(34, 96)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(82, 13)
        Me.Label309.TabIndex = 69
        Me.Label309.Text = """040"" (48cm  h)"
        '
        'ex_Metal_FSC4
        '
        Me.ex_Metal_FSC4.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Metal_FSC4.Name = "ex_Metal_FSC4"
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
        'mnuPopupTile
        '
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMakeSpecials, Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuGlazingFinish, Me.mnuPattern, Me.mnuPowerType, Me.ToolStripSeparator3, Me.mnuInsertTile, Me.mnuDeleteTile, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(147, 214)
        '
        'mnuMakeSpecials
        '
        Me.mnuMakeSpecials.Image = CType(resources.GetObject("mnuMakeSpecials.Image"), System.Drawing.Image)
        Me.mnuMakeSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMakeSpecials.Name = "mnuMakeSpecials"
        Me.mnuMakeSpecials.Size = New System.Drawing.Size(146, 22)
        Me.mnuMakeSpecials.Text = "Make Specials"
        '
        'mnuTileColor
        '
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(146, 22)
        Me.mnuTileColor.Text = "Edit Color"
        '
        'mnuTileToDefault
        '
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(188, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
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
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.Silver
        Me.Label299.Location = New System.Drawing.Point(220, 1)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(1, 310)
        Me.Label299.TabIndex = 44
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
    End Sub

End Class
