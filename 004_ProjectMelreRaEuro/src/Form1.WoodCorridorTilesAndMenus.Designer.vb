Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TormeNex14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.TormeNex14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.TormeNex14.Imported = False
        Me.TormeNex14.Index = CType(0, Short)
        Me.TormeNex14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.TormeNex14.Level = CType(0, Short)
        Me.TormeNex14.Location = New System.Drawing.Point(18, 258)
        Me.TormeNex14.Name = "TormeNex14"
        Me.TormeNex14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.TormeNex14.PartNumber = Nothing
        Me.TormeNex14.Patterns = TormeNex.TilePatterns.None
        Me.TormeNex14.Picture = My.Resources.Resources.wood
        Me.TormeNex14.Place_Type = TormeNex.TileTypes.None_PT
        Me.TormeNex14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.TormeNex14.Placed = False
        Me.TormeNex14.PlacedLeft = 0
        Me.TormeNex14.PlacedLevel = CType(0, Short)
        Me.TormeNex14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.TormeNex14.PlacedTop = 0
        Me.TormeNex14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.TormeNex14.Size = New System.Drawing.Size(115, 54)
        Me.TormeNex14.StackOnLevel = CType(0, Short)
        Me.TormeNex14.TabIndex = 198
        Me.TormeNex14.Tag = "14"
        Me.TormeNex14.TileBottom = 0
        Me.TormeNex14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.TormeNex14.TileHeight = TormeNex.TileHeights.TH_45
        Me.TormeNex14.Type = TormeNex.TileTypes.None_PT
        Me.TormeNex14.VeritcalPosition = 0
        Me.TormeNex14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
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
        Me.Ex_WoodCorridor2.ACADColor = "999"
        Me.Ex_WoodCorridor2.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor2.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor2.Caption = ""
        Me.Ex_WoodCorridor2.Complete = False
        Me.Ex_WoodCorridor2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor2.Imported = False
        Me.Ex_WoodCorridor2.Index = CType(0, Short)
        Me.Ex_WoodCorridor2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor2.Level = CType(0, Short)
        Me.Ex_WoodCorridor2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_WoodCorridor2.Name = "Ex_WoodCorridor2"
        Me.Ex_WoodCorridor2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor2.PartNumber = Nothing
        Me.Ex_WoodCorridor2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor2.Picture = Nothing
        Me.Ex_WoodCorridor2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor2.Placed = False
        Me.Ex_WoodCorridor2.PlacedLeft = 0
        Me.Ex_WoodCorridor2.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor2.PlacedTop = 0
        Me.Ex_WoodCorridor2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodCorridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_WoodCorridor2.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor2.TabIndex = 178
        Me.Ex_WoodCorridor2.Tag = "2"
        Me.Ex_WoodCorridor2.TileBottom = 0
        Me.Ex_WoodCorridor2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_WoodCorridor2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor2.VeritcalPosition = 0
        Me.Ex_WoodCorridor2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_WoodCorridor6.ACADColor = "999"
        Me.Ex_WoodCorridor6.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor6.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor6.Caption = ""
        Me.Ex_WoodCorridor6.Complete = False
        Me.Ex_WoodCorridor6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor6.Imported = False
        Me.Ex_WoodCorridor6.Index = CType(0, Short)
        Me.Ex_WoodCorridor6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor6.Level = CType(0, Short)
        Me.Ex_WoodCorridor6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_WoodCorridor6.Name = "Ex_WoodCorridor6"
        Me.Ex_WoodCorridor6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor6.PartNumber = Nothing
        Me.Ex_WoodCorridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor6.Picture = Nothing
        Me.Ex_WoodCorridor6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor6.Placed = False
        Me.Ex_WoodCorridor6.PlacedLeft = 0
        Me.Ex_WoodCorridor6.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor6.PlacedTop = 0
        Me.Ex_WoodCorridor6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WoodCorridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_WoodCorridor6.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor6.TabIndex = 175
        Me.Ex_WoodCorridor6.Tag = "6"
        Me.Ex_WoodCorridor6.TileBottom = 0
        Me.Ex_WoodCorridor6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_WoodCorridor6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor6.VeritcalPosition = 0
        Me.Ex_WoodCorridor6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_WoodCorridor3.ACADColor = "999"
        Me.Ex_WoodCorridor3.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WoodCorridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor3.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor3.Caption = ""
        Me.Ex_WoodCorridor3.Complete = False
        Me.Ex_WoodCorridor3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor3.Imported = False
        Me.Ex_WoodCorridor3.Index = CType(0, Short)
        Me.Ex_WoodCorridor3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor3.Level = CType(0, Short)
        Me.Ex_WoodCorridor3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_WoodCorridor3.Name = "Ex_WoodCorridor3"
        Me.Ex_WoodCorridor3.PanelLocation = TormeNex.PanelLocations.Panel2sides
        Me.Ex_WoodCorridor3.PartNumber = Nothing
        Me.Ex_WoodCorridor3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor3.Picture = Nothing
        Me.Ex_WoodCorridor3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor3.Placed = False
        Me.Ex_WoodCorridor3.PlacedLeft = 0
        Me.Ex_WoodCorridor3.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor3.PlacedLocation = TormeNex.PanelLocations.Panel2sides
        Me.Ex_WoodCorridor3.PlacedTop = 0
        Me.Ex_WoodCorridor3.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WoodCorridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_WoodCorridor3.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor3.TabIndex = 170
        Me.Ex_WoodCorridor3.Tag = "3"
        Me.Ex_WoodCorridor3.TileBottom = 0
        Me.Ex_WoodCorridor3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_WoodCorridor3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor3.VeritcalPosition = 0
        Me.Ex_WoodCorridor3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_WoodCorridor1.ACADColor = "999"
        Me.Ex_WoodCorridor1.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WoodCorridor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor1.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor1.Caption = ""
        Me.Ex_WoodCorridor1.Complete = False
        Me.Ex_WoodCorridor1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor1.Imported = False
        Me.Ex_WoodCorridor1.Index = CType(0, Short)
        Me.Ex_WoodCorridor1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor1.Level = CType(0, Short)
        Me.Ex_WoodCorridor1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_WoodCorridor1.Name = "Ex_WoodCorridor1"
        Me.Ex_WoodCorridor1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor1.PartNumber = Nothing
        Me.Ex_WoodCorridor1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor1.Picture = Nothing
        Me.Ex_WoodCorridor1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor1.Placed = False
        Me.Ex_WoodCorridor1.PlacedLeft = 0
        Me.Ex_WoodCorridor1.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor1.PlacedTop = 0
        Me.Ex_WoodCorridor1.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WoodCorridor1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_WoodCorridor1.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor1.TabIndex = 169
        Me.Ex_WoodCorridor1.Tag = "1"
        Me.Ex_WoodCorridor1.TileBottom = 0
        Me.Ex_WoodCorridor1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_WoodCorridor1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor1.VeritcalPosition = 0
        Me.Ex_WoodCorridor1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_WoodCorridor0.ACADColor = "999"
        Me.Ex_WoodCorridor0.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WoodCorridor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor0.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor0.Caption = ""
        Me.Ex_WoodCorridor0.Complete = False
        Me.Ex_WoodCorridor0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor0.Imported = False
        Me.Ex_WoodCorridor0.Index = CType(0, Short)
        Me.Ex_WoodCorridor0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor0.Level = CType(0, Short)
        Me.Ex_WoodCorridor0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_WoodCorridor0.Name = "Ex_WoodCorridor0"
        Me.Ex_WoodCorridor0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor0.PartNumber = Nothing
        Me.Ex_WoodCorridor0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WoodCorridor0.Picture = Nothing
        Me.Ex_WoodCorridor0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WoodCorridor0.Placed = False
        Me.Ex_WoodCorridor0.PlacedLeft = 0
        Me.Ex_WoodCorridor0.PlacedLevel = CType(0, Short)
        Me.Ex_WoodCorridor0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor0.PlacedTop = 0
        Me.Ex_WoodCorridor0.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_WoodCorridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_WoodCorridor0.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor0.TabIndex = 168
        Me.Ex_WoodCorridor0.Tag = "0"
        Me.Ex_WoodCorridor0.TileBottom = 0
        Me.Ex_WoodCorridor0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_WoodCorridor0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor0.VeritcalPosition = 0
        Me.Ex_WoodCorridor0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'mnuOpen
        '
        Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
        Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(206, 22)
        Me.mnuOpen.Text = "&Open"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(203, 6)
        '
        'mnuSave
        '
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(206, 22)
        Me.mnuSave.Text = "&Save"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.ToolStripSeparator18, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPreviewPanelType, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(206, 22)
        Me.mnuNew.Tag = "New"
        Me.mnuNew.Text = "&New"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
        Me.mnuSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(206, 22)
        Me.mnuSaveAs.Tag = "SaveAs"
        Me.mnuSaveAs.Text = "&Save As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(203, 6)
        '
        'mnuPreviewPanelType
        '
        Me.mnuPreviewPanelType.Image = CType(resources.GetObject("mnuPreviewPanelType.Image"), System.Drawing.Image)
        Me.mnuPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPreviewPanelType.Name = "mnuPreviewPanelType"
        Me.mnuPreviewPanelType.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPreviewPanelType.Size = New System.Drawing.Size(206, 22)
        Me.mnuPreviewPanelType.Text = "Pre&view Panel Type"
        '
        'mnuPrint
        '
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(206, 22)
        Me.mnuPrint.Text = "&Print"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(203, 6)
        '
        'mnuClose
        '
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
        Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(206, 22)
        Me.mnuClose.Tag = "Close"
        Me.mnuClose.Text = "&Close"
        '
        'mnuGraphic
        '
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Show Image"
        '
        'mnuFlattened
        '
        Me.mnuFlattened.Checked = True
        Me.mnuFlattened.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuFlattened.Name = "mnuFlattened"
        Me.mnuFlattened.Size = New System.Drawing.Size(183, 22)
        Me.mnuFlattened.Text = "Flattened (Mandatory)"
        '
        'mnuPanelMatrix
        '
        Me.mnuPanelMatrix.Name = "mnuPanelMatrix"
        Me.mnuPanelMatrix.Size = New System.Drawing.Size(183, 22)
        Me.mnuPanelMatrix.Text = "Panel Matrix"
        '
        'mnuOnTop
        '
        Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
        Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOnTop.Name = "mnuOnTop"
        Me.mnuOnTop.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuOnTop.Size = New System.Drawing.Size(172, 22)
        Me.mnuOnTop.Text = "Always on Top"
        '
        'mnuStatusbar
        '
        Me.mnuStatusbar.Checked = True
        Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
        Me.mnuStatusbar.Name = "mnuStatusbar"
        Me.mnuStatusbar.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuStatusbar.Size = New System.Drawing.Size(172, 22)
        Me.mnuStatusbar.Text = "Show Status Bar"
        '
        'mnuImport_Express
        '
        Me.mnuImport_Express.Name = "mnuImport_Express"
        Me.mnuImport_Express.Size = New System.Drawing.Size(150, 22)
        Me.mnuImport_Express.Text = "Xpress DB"
        Me.mnuImport_Express.ToolTipText = "Import panel type from Xpress Database"
        '
        'mnuImport_SIF
        '
        Me.mnuImport_SIF.Name = "mnuImport_SIF"
        Me.mnuImport_SIF.Size = New System.Drawing.Size(150, 22)
        Me.mnuImport_SIF.Text = "Order Entry SIF"
        Me.mnuImport_SIF.ToolTipText = "Import panel type from order entry SIF"
        '
        'mnuImport_Project
        '
        Me.mnuImport_Project.Name = "mnuImport_Project"
        Me.mnuImport_Project.Size = New System.Drawing.Size(150, 22)
        Me.mnuImport_Project.Text = "Project PTY"
        Me.mnuImport_Project.ToolTipText = "Import panel type from another project"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuPN
        '
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(172, 22)
        Me.mnuPN.Text = "Part Num&ber"
        '
        'mnuPath
        '
        Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
        Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPath.Name = "mnuPath"
        Me.mnuPath.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuPath.Size = New System.Drawing.Size(172, 22)
        Me.mnuPath.Text = "Project Path"
        '
        'mnuShowTip
        '
        Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
        Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuShowTip.Name = "mnuShowTip"
        Me.mnuShowTip.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuShowTip.Size = New System.Drawing.Size(172, 22)
        Me.mnuShowTip.Tag = "Tip"
        Me.mnuShowTip.Text = "Show Tip"
        '
        'mnuImportPaneltype
        '
        Me.mnuImportPaneltype.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuImport_Express, Me.mnuImport_SIF, Me.mnuImport_Project})
        Me.mnuImportPaneltype.Name = "mnuImportPaneltype"
        Me.mnuImportPaneltype.Size = New System.Drawing.Size(51, 20)
        Me.mnuImportPaneltype.Text = "&Import"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuImportPaneltype, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(906, 24)
        Me.mnuMain.TabIndex = 167
        '
        'mnuOptions
        '
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuCMatchIn2Out, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(56, 20)
        Me.mnuOptions.Text = "Options"
        '
        'mnuSIFOptions
        '
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTag5SideLevel, Me.mnuSIFTag5Color, Me.ToolStripSeparator17, Me.mnuSIFTAG2, Me.ToolStripSeparator6, Me.mnuSIFTag4})
        Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(246, 22)
        Me.mnuSIFOptions.Text = "&SIF Options"
        '
        'mnuSIFTag5SideLevel
        '
        Me.mnuSIFTag5SideLevel.Name = "mnuSIFTag5SideLevel"
        Me.mnuSIFTag5SideLevel.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag5SideLevel.Text = "SIF Tag5 = Type + Side + Level"
        '
        'mnuSIFTag5Color
        '
        Me.mnuSIFTag5Color.Checked = True
        Me.mnuSIFTag5Color.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag5Color.Name = "mnuSIFTag5Color"
        Me.mnuSIFTag5Color.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag5Color.Text = "SIF Tag5 = Color"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(225, 6)
        '
        'mnuSIFTAG2
        '
        Me.mnuSIFTAG2.Name = "mnuSIFTAG2"
        Me.mnuSIFTAG2.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG2.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTAG2.Text = "SIF Tag2"
        Me.mnuSIFTAG2.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(225, 6)
        Me.ToolStripSeparator6.Visible = False
        '
        'mnuSIFTag4
        '
        Me.mnuSIFTag4.Name = "mnuSIFTag4"
        Me.mnuSIFTag4.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag4.Text = "SIF Tag4"
        '
        'mnuPanelOptions
        '
        Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuPanelOptions.Size = New System.Drawing.Size(246, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(243, 6)
        '
        'mnuRemoveTop
        '
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemoveTop.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
        '
        'mnuRemoveAll
        '
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRemoveAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        '
        'mnuClearAll
        '
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClearAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuClearAll.Text = "Clear All Elements"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(243, 6)
        '
        'mnuMatch
        '
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuMatch.Size = New System.Drawing.Size(246, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        '
        'mnuCMatchIn2Out
        '
        Me.mnuCMatchIn2Out.Image = CType(resources.GetObject("mnuCMatchIn2Out.Image"), System.Drawing.Image)
        Me.mnuCMatchIn2Out.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatchIn2Out.Name = "mnuCMatchIn2Out"
        Me.mnuCMatchIn2Out.Size = New System.Drawing.Size(246, 22)
        Me.mnuCMatchIn2Out.Text = "Match Outside to Inside"
        '
        'mnuProperties
        '
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(246, 22)
        Me.mnuProperties.Text = "Properties"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFlattened, Me.mnuPanelMatrix, Me.ToolStripSeparator7, Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Silver
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(-141, 91)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 106)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 166
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "9"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(906, 514)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.PictureBox3)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.mnuPopupPanel.ResumeLayout(False)
        CType(Me.Ex_AddFrame_25, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
