Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'Ex_WhiteboardNO10
        '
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
        'TabPage25
        '
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Label115)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural12)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural10)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural8)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural6)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural5)
        Me.TabPage25.Controls.Add(Me.Label245)
        Me.TabPage25.Controls.Add(Me.Label246)
        Me.TabPage25.Controls.Add(Me.Label244)
        Me.TabPage25.Controls.Add(Me.Label76)
        Me.TabPage25.Controls.Add(Me.Label77)
        Me.TabPage25.Controls.Add(Me.Label78)
        Me.TabPage25.Controls.Add(Me.Label79)
        Me.TabPage25.Controls.Add(Me.Label80)
        Me.TabPage25.Controls.Add(Me.Label81)
        Me.TabPage25.Controls.Add(Me.Label82)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural2)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural1)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural0)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural3)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural14)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(302, 349)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "MKER"
        Me.TabPage25.ToolTipText = "Architectural Elements (MKER)"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Location = New System.Drawing.Point(34, 315)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(82, 13)
        Me.Label115.TabIndex = 189
        Me.Label115.Text = """045"" (46cm  h)"
        '
        'Ex_Architectural12
        '
        Me.Ex_Architectural12.ACADColor = "999"
        Me.Ex_Architectural12.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural12.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural12.Caption = ""
        Me.Ex_Architectural12.Complete = False
        Me.Ex_Architectural12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural12.Imported = False
        Me.Ex_Architectural12.Index = CType(0, Short)
        Me.Ex_Architectural12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural12.Level = CType(0, Short)
        Me.Ex_Architectural12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Architectural12.Name = "Ex_Architectural12"
        Me.Ex_Architectural12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural12.PartNumber = Nothing
        Me.Ex_Architectural12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural12.Picture = Nothing
        Me.Ex_Architectural12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural12.Placed = False
        Me.Ex_Architectural12.PlacedLeft = 0
        Me.Ex_Architectural12.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural12.PlacedTop = 0
        Me.Ex_Architectural12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Architectural12.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural12.TabIndex = 174
        Me.Ex_Architectural12.Tag = "12"
        Me.Ex_Architectural12.TileBottom = 0
        Me.Ex_Architectural12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Architectural12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural12.VeritcalPosition = 0
        Me.Ex_Architectural12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural10
        '
        Me.Ex_Architectural10.ACADColor = "999"
        Me.Ex_Architectural10.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural10.Caption = ""
        Me.Ex_Architectural10.Complete = False
        Me.Ex_Architectural10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural10.Imported = False
        Me.Ex_Architectural10.Index = CType(0, Short)
        Me.Ex_Architectural10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural10.Level = CType(0, Short)
        Me.Ex_Architectural10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Architectural10.Name = "Ex_Architectural10"
        Me.Ex_Architectural10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural10.PartNumber = Nothing
        Me.Ex_Architectural10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural10.Picture = Nothing
        Me.Ex_Architectural10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural10.Placed = False
        Me.Ex_Architectural10.PlacedLeft = 0
        Me.Ex_Architectural10.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural10.PlacedTop = 0
        Me.Ex_Architectural10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Architectural10.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural10.TabIndex = 173
        Me.Ex_Architectural10.Tag = "10"
        Me.Ex_Architectural10.TileBottom = 0
        Me.Ex_Architectural10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Architectural10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural10.VeritcalPosition = 0
        Me.Ex_Architectural10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural8
        '
        Me.Ex_Architectural8.ACADColor = "999"
        Me.Ex_Architectural8.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural8.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural8.Caption = ""
        Me.Ex_Architectural8.Complete = False
        Me.Ex_Architectural8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural8.Imported = False
        Me.Ex_Architectural8.Index = CType(0, Short)
        Me.Ex_Architectural8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural8.Level = CType(0, Short)
        Me.Ex_Architectural8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_Architectural8.Name = "Ex_Architectural8"
        Me.Ex_Architectural8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural8.PartNumber = Nothing
        Me.Ex_Architectural8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural8.Picture = Nothing
        Me.Ex_Architectural8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural8.Placed = False
        Me.Ex_Architectural8.PlacedLeft = 0
        Me.Ex_Architectural8.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural8.PlacedTop = 0
        Me.Ex_Architectural8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural8.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural8.TabIndex = 172
        Me.Ex_Architectural8.Tag = "8"
        Me.Ex_Architectural8.TileBottom = 0
        Me.Ex_Architectural8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Architectural8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural8.VeritcalPosition = 0
        Me.Ex_Architectural8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural6
        '
        Me.Ex_Architectural6.ACADColor = "999"
        Me.Ex_Architectural6.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural6.Caption = ""
        Me.Ex_Architectural6.Complete = False
        Me.Ex_Architectural6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural6.Imported = False
        Me.Ex_Architectural6.Index = CType(0, Short)
        Me.Ex_Architectural6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural6.Level = CType(0, Short)
        Me.Ex_Architectural6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Architectural6.Name = "Ex_Architectural6"
        Me.Ex_Architectural6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural6.PartNumber = Nothing
        Me.Ex_Architectural6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural6.Picture = Nothing
        Me.Ex_Architectural6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural6.Placed = False
        Me.Ex_Architectural6.PlacedLeft = 0
        Me.Ex_Architectural6.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural6.PlacedTop = 0
        Me.Ex_Architectural6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Architectural6.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural6.TabIndex = 171
        Me.Ex_Architectural6.Tag = "6"
        Me.Ex_Architectural6.TileBottom = 0
        Me.Ex_Architectural6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Architectural6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural6.VeritcalPosition = 0
        Me.Ex_Architectural6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural5
        '
        Me.Ex_Architectural5.ACADColor = "999"
        Me.Ex_Architectural5.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural5.Caption = ""
        Me.Ex_Architectural5.Complete = False
        Me.Ex_Architectural5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural5.Imported = False
        Me.Ex_Architectural5.Index = CType(0, Short)
        Me.Ex_Architectural5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural5.Level = CType(0, Short)
        Me.Ex_Architectural5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural5.Name = "Ex_Architectural5"
        Me.Ex_Architectural5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural5.PartNumber = Nothing
        Me.Ex_Architectural5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural5.Picture = Nothing
        Me.Ex_Architectural5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural5.Placed = False
        Me.Ex_Architectural5.PlacedLeft = 0
        Me.Ex_Architectural5.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural5.PlacedTop = 0
        Me.Ex_Architectural5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Architectural5.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural5.TabIndex = 170
        Me.Ex_Architectural5.Tag = "5"
        Me.Ex_Architectural5.TileBottom = 0
        Me.Ex_Architectural5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Architectural5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural5.VeritcalPosition = 0
        Me.Ex_Architectural5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Location = New System.Drawing.Point(34, 166)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(82, 13)
        Me.Label245.TabIndex = 95
        Me.Label245.Text = """030"" (30cm  h)"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.Transparent
        Me.Label246.Location = New System.Drawing.Point(34, 105)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(82, 13)
        Me.Label246.TabIndex = 93
        Me.Label246.Text = """025"" (23cm  h)"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Location = New System.Drawing.Point(165, 95)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(82, 13)
        Me.Label244.TabIndex = 91
        Me.Label244.Text = """050"" (53cm  h)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Location = New System.Drawing.Point(65, 7)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(152, 13)
        Me.Label76.TabIndex = 89
        Me.Label76.Text = "Architectural Elements (MKER)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Location = New System.Drawing.Point(296, 142)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(82, 13)
        Me.Label77.TabIndex = 88
        Me.Label77.Text = """090"" (91cm  h)"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Location = New System.Drawing.Point(293, 315)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(88, 13)
        Me.Label78.TabIndex = 86
        Me.Label78.Text = """120"" (114cm  h)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Location = New System.Drawing.Point(165, 315)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(82, 13)
        Me.Label79.TabIndex = 84
        Me.Label79.Text = """080"" (76cm  h)"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(165, 192)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(82, 13)
        Me.Label80.TabIndex = 82
        Me.Label80.Text = """060"" (61cm  h)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(34, 236)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(82, 13)
        Me.Label81.TabIndex = 80
        Me.Label81.Text = """040"" (38cm  h)"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(33, 52)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(85, 13)
        Me.Label82.TabIndex = 78
        Me.Label82.Text = """020"" (15cm  h) "
        '
        'Ex_Architectural2
        '
        Me.Ex_Architectural2.ACADColor = "999"
        Me.Ex_Architectural2.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural2.Caption = ""
        Me.Ex_Architectural2.Complete = False
        Me.Ex_Architectural2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural2.Imported = False
        Me.Ex_Architectural2.Index = CType(0, Short)
        Me.Ex_Architectural2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural2.Level = CType(0, Short)
        Me.Ex_Architectural2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_Architectural2.Name = "Ex_Architectural2"
        Me.Ex_Architectural2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural2.PartNumber = Nothing
        Me.Ex_Architectural2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural2.Picture = Nothing
        Me.Ex_Architectural2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural2.Placed = False
        Me.Ex_Architectural2.PlacedLeft = 0
        Me.Ex_Architectural2.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural2.PlacedTop = 0
        Me.Ex_Architectural2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Architectural2.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural2.TabIndex = 168
        Me.Ex_Architectural2.Tag = "2"
        Me.Ex_Architectural2.TileBottom = 0
        Me.Ex_Architectural2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Architectural2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural2.VeritcalPosition = 0
        Me.Ex_Architectural2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural1
        '
        Me.Ex_Architectural1.ACADColor = "999"
        Me.Ex_Architectural1.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural1.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural1.Caption = ""
        Me.Ex_Architectural1.Complete = False
        Me.Ex_Architectural1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural1.Imported = False
        Me.Ex_Architectural1.Index = CType(0, Short)
        Me.Ex_Architectural1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural1.Level = CType(0, Short)
        Me.Ex_Architectural1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_Architectural1.Name = "Ex_Architectural1"
        Me.Ex_Architectural1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural1.PartNumber = Nothing
        Me.Ex_Architectural1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural1.Picture = Nothing
        Me.Ex_Architectural1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural1.Placed = False
        Me.Ex_Architectural1.PlacedLeft = 0
        Me.Ex_Architectural1.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural1.PlacedTop = 0
        Me.Ex_Architectural1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Architectural1.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural1.TabIndex = 167
        Me.Ex_Architectural1.Tag = "1"
        Me.Ex_Architectural1.TileBottom = 0
        Me.Ex_Architectural1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Architectural1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural1.VeritcalPosition = 0
        Me.Ex_Architectural1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural0
        '
        Me.Ex_Architectural0.ACADColor = "999"
        Me.Ex_Architectural0.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural0.Caption = ""
        Me.Ex_Architectural0.Complete = False
        Me.Ex_Architectural0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural0.Imported = False
        Me.Ex_Architectural0.Index = CType(0, Short)
        Me.Ex_Architectural0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural0.Level = CType(0, Short)
        Me.Ex_Architectural0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural0.Name = "Ex_Architectural0"
        Me.Ex_Architectural0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural0.PartNumber = Nothing
        Me.Ex_Architectural0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural0.Picture = Nothing
        Me.Ex_Architectural0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural0.Placed = False
        Me.Ex_Architectural0.PlacedLeft = 0
        Me.Ex_Architectural0.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural0.PlacedTop = 0
        Me.Ex_Architectural0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Architectural0.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural0.TabIndex = 166
        Me.Ex_Architectural0.Tag = "0"
        Me.Ex_Architectural0.TileBottom = 0
        Me.Ex_Architectural0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Architectural0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural0.VeritcalPosition = 0
        Me.Ex_Architectural0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural3
        '
        Me.Ex_Architectural3.ACADColor = "999"
        Me.Ex_Architectural3.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural3.Caption = ""
        Me.Ex_Architectural3.Complete = False
        Me.Ex_Architectural3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural3.Imported = False
        Me.Ex_Architectural3.Index = CType(0, Short)
        Me.Ex_Architectural3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural3.Level = CType(0, Short)
        Me.Ex_Architectural3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_Architectural3.Name = "Ex_Architectural3"
        Me.Ex_Architectural3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural3.PartNumber = Nothing
        Me.Ex_Architectural3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural3.Picture = Nothing
        Me.Ex_Architectural3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural3.Placed = False
        Me.Ex_Architectural3.PlacedLeft = 0
        Me.Ex_Architectural3.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural3.PlacedTop = 0
        Me.Ex_Architectural3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural3.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural3.TabIndex = 169
        Me.Ex_Architectural3.Tag = "3"
        Me.Ex_Architectural3.TileBottom = 0
        Me.Ex_Architectural3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Architectural3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural3.VeritcalPosition = 0
        Me.Ex_Architectural3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural14
        '
        Me.Ex_Architectural14.ACADColor = "999"
        Me.Ex_Architectural14.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural14.BackgroundImage = My.Resources.Resources.Architectural_Dot_Solo
        Me.Ex_Architectural14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural14.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural14.Caption = ""
        Me.Ex_Architectural14.Complete = False
        Me.Ex_Architectural14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural14.Imported = False
        Me.Ex_Architectural14.Index = CType(0, Short)
        Me.Ex_Architectural14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural14.Level = CType(0, Short)
        Me.Ex_Architectural14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Architectural14.Name = "Ex_Architectural14"
        Me.Ex_Architectural14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural14.PartNumber = Nothing
        Me.Ex_Architectural14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural14.Picture = My.Resources.Resources.Architectural_Dot_Solo
        Me.Ex_Architectural14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural14.Placed = False
        Me.Ex_Architectural14.PlacedLeft = 0
        Me.Ex_Architectural14.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural14.PlacedTop = 0
        Me.Ex_Architectural14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Architectural14.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural14.TabIndex = 190
        Me.Ex_Architectural14.Tag = "14"
        Me.Ex_Architectural14.TileBottom = 0
        Me.Ex_Architectural14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Architectural14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural14.VeritcalPosition = 0
        Me.Ex_Architectural14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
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
        Me.Label122.Visible = False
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
        Me.Ex_Whiteboard14.Visible = False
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
    End Sub

#End Region

End Class
