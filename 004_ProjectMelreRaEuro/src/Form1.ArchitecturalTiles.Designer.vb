Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
         
        '
        'Ex_Architectural8
        '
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
        Me.Ex_Architectural8.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural8.Picture = CType(Nothing, System.Drawing.Image)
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
        Me.Ex_Architectural6.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural6.Picture = CType(Nothing, System.Drawing.Image)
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
        Me.Ex_Architectural5.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural5.Picture = CType(Nothing, System.Drawing.Image)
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
        Me.Ex_Architectural2.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural2.Picture = CType(Nothing, System.Drawing.Image)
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
        Me.Ex_Architectural1.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural1.Picture = CType(Nothing, System.Drawing.Image)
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
        Me.Ex_Architectural0.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural0.Picture = CType(Nothing, System.Drawing.Image)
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
        Me.Ex_Architectural3.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural3.Picture = CType(Nothing, System.Drawing.Image)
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
        Me.Ex_Architectural14.PartNumber = CType(Nothing, String)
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
        'TabPage26
        '
        Me.TabPage26.AutoScroll = True
        Me.TabPage26.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage26.BackColor = System.Drawing.Color.White
        Me.TabPage26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage26.Controls.Add(Me.Label116)
        Me.TabPage26.Controls.Add(Me.Label247)
        Me.TabPage26.Controls.Add(Me.Label248)
        Me.TabPage26.Controls.Add(Me.Label249)
        Me.TabPage26.Controls.Add(Me.Label83)
        Me.TabPage26.Controls.Add(Me.Label84)
        Me.TabPage26.Controls.Add(Me.Label85)
        Me.TabPage26.Controls.Add(Me.Label86)
        Me.TabPage26.Controls.Add(Me.Label87)
        Me.TabPage26.Controls.Add(Me.Label88)
        Me.TabPage26.Controls.Add(Me.Label89)
        Me.TabPage26.Controls.Add(Me.Label126)
        Me.TabPage26.Controls.Add(Me.Label125)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor14)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor12)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor10)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor8)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor6)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor5)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor0)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor2)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor1)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor3)
        Me.TabPage26.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(302, 349)
        Me.TabPage26.TabIndex = 1
        Me.TabPage26.Text = "MKERC"
        Me.TabPage26.ToolTipText = "Architectural Elements - Corridor Width (MKERC)"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Location = New System.Drawing.Point(34, 315)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(82, 13)
        Me.Label116.TabIndex = 191
        Me.Label116.Text = """045"" (46cm  h)"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.Transparent
        Me.Label247.Location = New System.Drawing.Point(34, 166)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(82, 13)
        Me.Label247.TabIndex = 100
        Me.Label247.Text = """030"" (30cm  h)"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Location = New System.Drawing.Point(34, 105)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(82, 13)
        Me.Label248.TabIndex = 99
        Me.Label248.Text = """025"" (23cm  h)"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Location = New System.Drawing.Point(165, 95)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(82, 13)
        Me.Label249.TabIndex = 97
        Me.Label249.Text = """050"" (53cm  h)"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Location = New System.Drawing.Point(24, 7)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(235, 13)
        Me.Label83.TabIndex = 89
        Me.Label83.Text = "Architectural Elements - Corridor Width (MKERC)"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(296, 142)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(82, 13)
        Me.Label84.TabIndex = 88
        Me.Label84.Text = """090"" (91cm  h)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(293, 315)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(88, 13)
        Me.Label85.TabIndex = 86
        Me.Label85.Text = """120"" (114cm  h)"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(165, 315)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(82, 13)
        Me.Label86.TabIndex = 84
        Me.Label86.Text = """080"" (76cm  h)"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(165, 192)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(82, 13)
        Me.Label87.TabIndex = 82
        Me.Label87.Text = """060"" (61cm  h)"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(34, 236)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(82, 13)
        Me.Label88.TabIndex = 80
        Me.Label88.Text = """040"" (38cm  h)"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(33, 52)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(85, 13)
        Me.Label89.TabIndex = 78
        Me.Label89.Text = """020"" (15cm  h) "
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Location = New System.Drawing.Point(224, -205)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(82, 13)
        Me.Label126.TabIndex = 71
        Me.Label126.Text = """090"" (91cm  h)"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(224, -408)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(82, 13)
        Me.Label125.TabIndex = 69
        Me.Label125.Text = """080"" (76cm  h)"
        '
        'Ex_Architectural_corridor14
        '
        Me.Ex_Architectural_corridor14.ACADColor = "999"
        Me.Ex_Architectural_corridor14.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor14.BackgroundImage = My.Resources.Resources.Architectural_Dot_Solo
        Me.Ex_Architectural_corridor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor14.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor14.Caption = ""
        Me.Ex_Architectural_corridor14.Complete = False
        Me.Ex_Architectural_corridor14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor14.Imported = False
        Me.Ex_Architectural_corridor14.Index = CType(0, Short)
        Me.Ex_Architectural_corridor14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor14.Level = CType(0, Short)
        Me.Ex_Architectural_corridor14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Architectural_corridor14.Name = "Ex_Architectural_corridor14"
        Me.Ex_Architectural_corridor14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor14.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural_corridor14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor14.Picture = My.Resources.Resources.Architectural_Dot_Solo
        Me.Ex_Architectural_corridor14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor14.Placed = False
        Me.Ex_Architectural_corridor14.PlacedLeft = 0
        Me.Ex_Architectural_corridor14.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor14.PlacedTop = 0
        Me.Ex_Architectural_corridor14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Architectural_corridor14.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor14.TabIndex = 192
        Me.Ex_Architectural_corridor14.Tag = "14"
        Me.Ex_Architectural_corridor14.TileBottom = 0
        Me.Ex_Architectural_corridor14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Architectural_corridor14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor14.VeritcalPosition = 0
        Me.Ex_Architectural_corridor14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor12
        '
        Me.Ex_Architectural_corridor12.ACADColor = "999"
        Me.Ex_Architectural_corridor12.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor12.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor12.Caption = ""
        Me.Ex_Architectural_corridor12.Complete = False
        Me.Ex_Architectural_corridor12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor12.Imported = False
        Me.Ex_Architectural_corridor12.Index = CType(0, Short)
        Me.Ex_Architectural_corridor12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor12.Level = CType(0, Short)
        Me.Ex_Architectural_corridor12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Architectural_corridor12.Name = "Ex_Architectural_corridor12"
        Me.Ex_Architectural_corridor12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor12.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural_corridor12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor12.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Architectural_corridor12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor12.Placed = False
        Me.Ex_Architectural_corridor12.PlacedLeft = 0
        Me.Ex_Architectural_corridor12.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor12.PlacedTop = 0
        Me.Ex_Architectural_corridor12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Architectural_corridor12.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor12.TabIndex = 183
        Me.Ex_Architectural_corridor12.Tag = "12"
        Me.Ex_Architectural_corridor12.TileBottom = 0
        Me.Ex_Architectural_corridor12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Architectural_corridor12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor12.VeritcalPosition = 0
        Me.Ex_Architectural_corridor12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor10
        '
        Me.Ex_Architectural_corridor10.ACADColor = "999"
        Me.Ex_Architectural_corridor10.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor10.Caption = ""
        Me.Ex_Architectural_corridor10.Complete = False
        Me.Ex_Architectural_corridor10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor10.Imported = False
        Me.Ex_Architectural_corridor10.Index = CType(0, Short)
        Me.Ex_Architectural_corridor10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor10.Level = CType(0, Short)
        Me.Ex_Architectural_corridor10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Architectural_corridor10.Name = "Ex_Architectural_corridor10"
        Me.Ex_Architectural_corridor10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor10.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural_corridor10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor10.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Architectural_corridor10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor10.Placed = False
        Me.Ex_Architectural_corridor10.PlacedLeft = 0
        Me.Ex_Architectural_corridor10.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor10.PlacedTop = 0
        Me.Ex_Architectural_corridor10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Architectural_corridor10.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor10.TabIndex = 182
        Me.Ex_Architectural_corridor10.Tag = "10"
        Me.Ex_Architectural_corridor10.TileBottom = 0
        Me.Ex_Architectural_corridor10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Architectural_corridor10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor10.VeritcalPosition = 0
        Me.Ex_Architectural_corridor10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor8
        '
        Me.Ex_Architectural_corridor8.ACADColor = "999"
        Me.Ex_Architectural_corridor8.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor8.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor8.Caption = ""
        Me.Ex_Architectural_corridor8.Complete = False
        Me.Ex_Architectural_corridor8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor8.Imported = False
        Me.Ex_Architectural_corridor8.Index = CType(0, Short)
        Me.Ex_Architectural_corridor8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor8.Level = CType(0, Short)
        Me.Ex_Architectural_corridor8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_Architectural_corridor8.Name = "Ex_Architectural_corridor8"
        Me.Ex_Architectural_corridor8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor8.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural_corridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor8.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Architectural_corridor8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor8.Placed = False
        Me.Ex_Architectural_corridor8.PlacedLeft = 0
        Me.Ex_Architectural_corridor8.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor8.PlacedTop = 0
        Me.Ex_Architectural_corridor8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural_corridor8.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor8.TabIndex = 181
        Me.Ex_Architectural_corridor8.Tag = "8"
        Me.Ex_Architectural_corridor8.TileBottom = 0
        Me.Ex_Architectural_corridor8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Architectural_corridor8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor8.VeritcalPosition = 0
        Me.Ex_Architectural_corridor8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor6
        '
        Me.Ex_Architectural_corridor6.ACADColor = "999"
        Me.Ex_Architectural_corridor6.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor6.Caption = ""
        Me.Ex_Architectural_corridor6.Complete = False
        Me.Ex_Architectural_corridor6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor6.Imported = False
        Me.Ex_Architectural_corridor6.Index = CType(0, Short)
        Me.Ex_Architectural_corridor6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor6.Level = CType(0, Short)
        Me.Ex_Architectural_corridor6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Architectural_corridor6.Name = "Ex_Architectural_corridor6"
        Me.Ex_Architectural_corridor6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor6.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural_corridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor6.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Architectural_corridor6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor6.Placed = False
        Me.Ex_Architectural_corridor6.PlacedLeft = 0
        Me.Ex_Architectural_corridor6.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor6.PlacedTop = 0
        Me.Ex_Architectural_corridor6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Architectural_corridor6.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor6.TabIndex = 180
        Me.Ex_Architectural_corridor6.Tag = "6"
        Me.Ex_Architectural_corridor6.TileBottom = 0
        Me.Ex_Architectural_corridor6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Architectural_corridor6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor6.VeritcalPosition = 0
        Me.Ex_Architectural_corridor6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor5
        '
        Me.Ex_Architectural_corridor5.ACADColor = "999"
        Me.Ex_Architectural_corridor5.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor5.Caption = ""
        Me.Ex_Architectural_corridor5.Complete = False
        Me.Ex_Architectural_corridor5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor5.Imported = False
        Me.Ex_Architectural_corridor5.Index = CType(0, Short)
        Me.Ex_Architectural_corridor5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor5.Level = CType(0, Short)
        Me.Ex_Architectural_corridor5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural_corridor5.Name = "Ex_Architectural_corridor5"
        Me.Ex_Architectural_corridor5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor5.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural_corridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor5.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Architectural_corridor5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor5.Placed = False
        Me.Ex_Architectural_corridor5.PlacedLeft = 0
        Me.Ex_Architectural_corridor5.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor5.PlacedTop = 0
        Me.Ex_Architectural_corridor5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Architectural_corridor5.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor5.TabIndex = 179
        Me.Ex_Architectural_corridor5.Tag = "5"
        Me.Ex_Architectural_corridor5.TileBottom = 0
        Me.Ex_Architectural_corridor5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Architectural_corridor5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor5.VeritcalPosition = 0
        Me.Ex_Architectural_corridor5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor0
        '
        Me.Ex_Architectural_corridor0.ACADColor = "999"
        Me.Ex_Architectural_corridor0.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor0.Caption = ""
        Me.Ex_Architectural_corridor0.Complete = False
        Me.Ex_Architectural_corridor0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural_corridor0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor0.Imported = False
        Me.Ex_Architectural_corridor0.Index = CType(0, Short)
        Me.Ex_Architectural_corridor0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor0.Level = CType(0, Short)
        Me.Ex_Architectural_corridor0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural_corridor0.Name = "Ex_Architectural_corridor0"
        Me.Ex_Architectural_corridor0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor0.PartNumber = CType(Nothing, String)
        Me.Ex_Architectural_corridor0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor0.Picture = CType(Nothing, System.Drawing.Image)
        Me.Ex_Architectural_corridor0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural_corridor0.Placed = False
        Me.Ex_Architectural_corridor0.PlacedLeft = 0
        Me.Ex_Architectural_corridor0.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural_corridor0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor0.PlacedTop = 0
        Me.Ex_Architectural_corridor0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural_corridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Architectural_corridor0.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural_corridor0.TabIndex = 175
        Me.Ex_Architectural_corridor0.Tag = "0"
        Me.Ex_Architectural_corridor0.TileBottom = 0
        Me.Ex_Architectural_corridor0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural_corridor0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Architectural_corridor0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural_corridor0.VeritcalPosition = 0
        Me.Ex_Architectural_corridor0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor2
        '
        Me.Ex_Architectural_corridor2.ACADColor = "999"

    End Sub

End Class
