Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()

        '
        'Ex_Accessory2
        '
        Me.Ex_Accessory2.Level = CType(0, Short)
        Me.Ex_Accessory2.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Accessory2.Name = "Ex_Accessory2"
        Me.Ex_Accessory2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory2.PartNumber = Nothing
        Me.Ex_Accessory2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Accessory2.Picture = Nothing
        Me.Ex_Accessory2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Accessory2.Placed = False
        Me.Ex_Accessory2.PlacedLeft = 0
        Me.Ex_Accessory2.PlacedLevel = CType(0, Short)
        Me.Ex_Accessory2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory2.PlacedTop = 0
        Me.Ex_Accessory2.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Accessory2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Accessory2.StackOnLevel = CType(0, Short)
        Me.Ex_Accessory2.TabIndex = 169
        Me.Ex_Accessory2.Tag = "2"
        Me.Ex_Accessory2.TileBottom = 0
        Me.Ex_Accessory2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Accessory2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Accessory2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory2.VeritcalPosition = 0
        Me.Ex_Accessory2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Accessory0
        '
        Me.Ex_Accessory0.ACADColor = "999"
        Me.Ex_Accessory0.BackColor = System.Drawing.Color.White
        Me.Ex_Accessory0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Accessory0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Accessory0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Accessory0.Caption = ""
        Me.Ex_Accessory0.Complete = False
        Me.Ex_Accessory0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Accessory0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Accessory0.Imported = False
        Me.Ex_Accessory0.Index = CType(0, Short)
        Me.Ex_Accessory0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Accessory0.Level = CType(0, Short)
        Me.Ex_Accessory0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Accessory0.Name = "Ex_Accessory0"
        Me.Ex_Accessory0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory0.PartNumber = Nothing
        Me.Ex_Accessory0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Accessory0.Picture = Nothing
        Me.Ex_Accessory0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Accessory0.Placed = False
        Me.Ex_Accessory0.PlacedLeft = 0
        Me.Ex_Accessory0.PlacedLevel = CType(0, Short)
        Me.Ex_Accessory0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Accessory0.PlacedTop = 0
        Me.Ex_Accessory0.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Accessory0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Accessory0.StackOnLevel = CType(0, Short)
        Me.Ex_Accessory0.TabIndex = 168
        Me.Ex_Accessory0.Tag = "0"
        Me.Ex_Accessory0.TileBottom = 0
        Me.Ex_Accessory0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Accessory0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Accessory0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Accessory0.VeritcalPosition = 0
        Me.Ex_Accessory0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Location = New System.Drawing.Point(72, 7)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(138, 13)
        Me.Label257.TabIndex = 96
        Me.Label257.Text = "Accessory  Element (MKEL)"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Location = New System.Drawing.Point(34, 137)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(82, 13)
        Me.Label237.TabIndex = 95
        Me.Label237.Text = """030"" (30cm  h)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(33, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = """020"" (15cm  h) "
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Location = New System.Drawing.Point(34, 234)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(82, 13)
        Me.Label177.TabIndex = 91
        Me.Label177.Text = """040"" (38cm  h)"
        '
        'Tab_Page10
        '
        Me.Tab_Page10.Controls.Add(Me.TabPage11)
        Me.Tab_Page10.Controls.Add(Me.TabPage2)
        Me.Tab_Page10.Controls.Add(Me.TabPage40)
        Me.Tab_Page10.Controls.Add(Me.TabPage41)
        Me.Tab_Page10.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(18, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.ShowToolTips = True
        Me.Tab_Page10.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page10.TabIndex = 75
        Me.Tab_Page10.TabStop = False
        Me.Tab_Page10.Tag = "10"
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage11.BackColor = System.Drawing.Color.White
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage11.Controls.Add(Me.Label128)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric14)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric12)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric10)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric8)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric6)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric5)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric3)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric2)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric1)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric0)
        Me.TabPage11.Controls.Add(Me.Label201)
        Me.TabPage11.Controls.Add(Me.Label202)
        Me.TabPage11.Controls.Add(Me.Label200)
        Me.TabPage11.Controls.Add(Me.Label28)
        Me.TabPage11.Controls.Add(Me.Label29)
        Me.TabPage11.Controls.Add(Me.Label129)
        Me.TabPage11.Controls.Add(Me.Label130)
        Me.TabPage11.Controls.Add(Me.Label131)
        Me.TabPage11.Controls.Add(Me.Label135)
        Me.TabPage11.Controls.Add(Me.Label143)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(302, 349)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "MKEN"
        Me.TabPage11.ToolTipText = "Fabric Elements (MKEN)"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Location = New System.Drawing.Point(34, 315)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(82, 13)
        Me.Label128.TabIndex = 193
        Me.Label128.Text = """045"" (46cm  h)"
        '
        'Ex_Fabric14
        '
        Me.Ex_Fabric14.ACADColor = "999"
        Me.Ex_Fabric14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric14.Caption = ""
        Me.Ex_Fabric14.Complete = False
        Me.Ex_Fabric14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric14.Imported = False
        Me.Ex_Fabric14.Index = CType(0, Short)
        Me.Ex_Fabric14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric14.Level = CType(0, Short)
        Me.Ex_Fabric14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Fabric14.Name = "Ex_Fabric14"
        Me.Ex_Fabric14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric14.PartNumber = Nothing
        Me.Ex_Fabric14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric14.Picture = Nothing
        Me.Ex_Fabric14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric14.Placed = False
        Me.Ex_Fabric14.PlacedLeft = 0
        Me.Ex_Fabric14.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric14.PlacedTop = 0
        Me.Ex_Fabric14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Fabric14.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric14.TabIndex = 194
        Me.Ex_Fabric14.Tag = "14"
        Me.Ex_Fabric14.TileBottom = 0
        Me.Ex_Fabric14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Fabric14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric14.VeritcalPosition = 0
        Me.Ex_Fabric14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric12
        '
        Me.Ex_Fabric12.ACADColor = "999"
        Me.Ex_Fabric12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric12.Caption = ""
        Me.Ex_Fabric12.Complete = False
        Me.Ex_Fabric12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric12.Imported = False
        Me.Ex_Fabric12.Index = CType(0, Short)
        Me.Ex_Fabric12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric12.Level = CType(0, Short)
        Me.Ex_Fabric12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Fabric12.Name = "Ex_Fabric12"
        Me.Ex_Fabric12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric12.PartNumber = Nothing
        Me.Ex_Fabric12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric12.Picture = Nothing
        Me.Ex_Fabric12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric12.Placed = False
        Me.Ex_Fabric12.PlacedLeft = 0
        Me.Ex_Fabric12.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric12.PlacedTop = 0
        Me.Ex_Fabric12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Fabric12.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric12.TabIndex = 192
        Me.Ex_Fabric12.Tag = "12"
        Me.Ex_Fabric12.TileBottom = 0
        Me.Ex_Fabric12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Fabric12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric12.VeritcalPosition = 0
        Me.Ex_Fabric12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric10
        '
        Me.Ex_Fabric10.ACADColor = "999"
        Me.Ex_Fabric10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric10.Caption = ""
        Me.Ex_Fabric10.Complete = False
        Me.Ex_Fabric10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric10.Imported = False
        Me.Ex_Fabric10.Index = CType(0, Short)
        Me.Ex_Fabric10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric10.Level = CType(0, Short)
        Me.Ex_Fabric10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Fabric10.Name = "Ex_Fabric10"
        Me.Ex_Fabric10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric10.PartNumber = Nothing
        Me.Ex_Fabric10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric10.Picture = Nothing
        Me.Ex_Fabric10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric10.Placed = False
        Me.Ex_Fabric10.PlacedLeft = 0
        Me.Ex_Fabric10.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric10.PlacedTop = 0
        Me.Ex_Fabric10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Fabric10.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric10.TabIndex = 191
        Me.Ex_Fabric10.Tag = "10"
        Me.Ex_Fabric10.TileBottom = 0
        Me.Ex_Fabric10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Fabric10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric10.VeritcalPosition = 0
        Me.Ex_Fabric10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric8
        '
        Me.Ex_Fabric8.ACADColor = "999"
        Me.Ex_Fabric8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric8.Caption = ""
        Me.Ex_Fabric8.Complete = False
        Me.Ex_Fabric8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric8.Imported = False
        Me.Ex_Fabric8.Index = CType(0, Short)
        Me.Ex_Fabric8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric8.Level = CType(0, Short)
        Me.Ex_Fabric8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_Fabric8.Name = "Ex_Fabric8"
        Me.Ex_Fabric8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric8.PartNumber = Nothing
        Me.Ex_Fabric8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric8.Picture = Nothing
        Me.Ex_Fabric8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric8.Placed = False
        Me.Ex_Fabric8.PlacedLeft = 0
        Me.Ex_Fabric8.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric8.PlacedTop = 0
        Me.Ex_Fabric8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Fabric8.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric8.TabIndex = 190
        Me.Ex_Fabric8.Tag = "8"
        Me.Ex_Fabric8.TileBottom = 0
        Me.Ex_Fabric8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Fabric8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric8.VeritcalPosition = 0
        Me.Ex_Fabric8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric6
        '
        Me.Ex_Fabric6.ACADColor = "999"
        Me.Ex_Fabric6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric6.Caption = ""
        Me.Ex_Fabric6.Complete = False
        Me.Ex_Fabric6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric6.Imported = False
        Me.Ex_Fabric6.Index = CType(0, Short)
        Me.Ex_Fabric6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric6.Level = CType(0, Short)
        Me.Ex_Fabric6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Fabric6.Name = "Ex_Fabric6"
        Me.Ex_Fabric6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric6.PartNumber = Nothing
        Me.Ex_Fabric6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric6.Picture = Nothing
        Me.Ex_Fabric6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric6.Placed = False
        Me.Ex_Fabric6.PlacedLeft = 0
        Me.Ex_Fabric6.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric6.PlacedTop = 0
        Me.Ex_Fabric6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Fabric6.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric6.TabIndex = 189
        Me.Ex_Fabric6.Tag = "6"
        Me.Ex_Fabric6.TileBottom = 0
        Me.Ex_Fabric6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Fabric6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric6.VeritcalPosition = 0
        Me.Ex_Fabric6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric5
        '
        Me.Ex_Fabric5.ACADColor = "999"
        Me.Ex_Fabric5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric5.Caption = ""
        Me.Ex_Fabric5.Complete = False
        Me.Ex_Fabric5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric5.Imported = False
        Me.Ex_Fabric5.Index = CType(0, Short)
        Me.Ex_Fabric5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric5.Level = CType(0, Short)
        Me.Ex_Fabric5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Fabric5.Name = "Ex_Fabric5"
        Me.Ex_Fabric5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric5.PartNumber = Nothing
        Me.Ex_Fabric5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric5.Picture = Nothing
        Me.Ex_Fabric5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric5.Placed = False
        Me.Ex_Fabric5.PlacedLeft = 0
        Me.Ex_Fabric5.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric5.PlacedTop = 0
        Me.Ex_Fabric5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Fabric5.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric5.TabIndex = 188
        Me.Ex_Fabric5.Tag = "5"
        Me.Ex_Fabric5.TileBottom = 0
        Me.Ex_Fabric5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Fabric5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric5.VeritcalPosition = 0
        Me.Ex_Fabric5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric3
        '
        Me.Ex_Fabric3.ACADColor = "999"
        Me.Ex_Fabric3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric3.Caption = ""
        Me.Ex_Fabric3.Complete = False
        Me.Ex_Fabric3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric3.Imported = False
        Me.Ex_Fabric3.Index = CType(0, Short)
        Me.Ex_Fabric3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric3.Level = CType(0, Short)
        Me.Ex_Fabric3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_Fabric3.Name = "Ex_Fabric3"
        Me.Ex_Fabric3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric3.PartNumber = Nothing
        Me.Ex_Fabric3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric3.Picture = Nothing
        Me.Ex_Fabric3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric3.Placed = False
        Me.Ex_Fabric3.PlacedLeft = 0
        Me.Ex_Fabric3.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric3.PlacedTop = 0
        Me.Ex_Fabric3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Fabric3.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric3.TabIndex = 187
        Me.Ex_Fabric3.Tag = "3"
        Me.Ex_Fabric3.TileBottom = 0
        Me.Ex_Fabric3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Fabric3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric3.VeritcalPosition = 0
        Me.Ex_Fabric3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric2
        '
        Me.Ex_Fabric2.ACADColor = "999"
        Me.Ex_Fabric2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric2.Caption = ""
        Me.Ex_Fabric2.Complete = False
        Me.Ex_Fabric2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric2.Imported = False
        Me.Ex_Fabric2.Index = CType(0, Short)
        Me.Ex_Fabric2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric2.Level = CType(0, Short)
        Me.Ex_Fabric2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_Fabric2.Name = "Ex_Fabric2"
        Me.Ex_Fabric2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric2.PartNumber = Nothing
        Me.Ex_Fabric2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric2.Picture = Nothing
        Me.Ex_Fabric2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric2.Placed = False
        Me.Ex_Fabric2.PlacedLeft = 0
        Me.Ex_Fabric2.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric2.PlacedTop = 0
        Me.Ex_Fabric2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Fabric2.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric2.TabIndex = 186
        Me.Ex_Fabric2.Tag = "2"
        Me.Ex_Fabric2.TileBottom = 0
        Me.Ex_Fabric2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Fabric2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric2.VeritcalPosition = 0
        Me.Ex_Fabric2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric1
        '
        Me.Ex_Fabric1.ACADColor = "999"
        Me.Ex_Fabric1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric1.Caption = ""
        Me.Ex_Fabric1.Complete = False
        Me.Ex_Fabric1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric1.Imported = False
        Me.Ex_Fabric1.Index = CType(0, Short)
        Me.Ex_Fabric1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric1.Level = CType(0, Short)
        Me.Ex_Fabric1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_Fabric1.Name = "Ex_Fabric1"
        Me.Ex_Fabric1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric1.PartNumber = Nothing
        Me.Ex_Fabric1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric1.Picture = Nothing
        Me.Ex_Fabric1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric1.Placed = False
        Me.Ex_Fabric1.PlacedLeft = 0
        Me.Ex_Fabric1.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric1.PlacedTop = 0
        Me.Ex_Fabric1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Fabric1.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric1.TabIndex = 185
        Me.Ex_Fabric1.Tag = "1"
        Me.Ex_Fabric1.TileBottom = 0
        Me.Ex_Fabric1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Fabric1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric1.VeritcalPosition = 0
        Me.Ex_Fabric1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric0
        '
        Me.Ex_Fabric0.ACADColor = "999"
        Me.Ex_Fabric0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric0.Caption = ""
        Me.Ex_Fabric0.Complete = False
        Me.Ex_Fabric0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric0.Imported = False
        Me.Ex_Fabric0.Index = CType(0, Short)
        Me.Ex_Fabric0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric0.Level = CType(0, Short)
        Me.Ex_Fabric0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric0.Name = "Ex_Fabric0"
        Me.Ex_Fabric0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric0.PartNumber = Nothing
        Me.Ex_Fabric0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric0.Picture = Nothing
        Me.Ex_Fabric0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric0.Placed = False
        Me.Ex_Fabric0.PlacedLeft = 0
        Me.Ex_Fabric0.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric0.PlacedTop = 0
        Me.Ex_Fabric0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Fabric0.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric0.TabIndex = 184
        Me.Ex_Fabric0.Tag = "0"
        Me.Ex_Fabric0.TileBottom = 0
        Me.Ex_Fabric0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Fabric0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric0.VeritcalPosition = 0
        Me.Ex_Fabric0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Location = New System.Drawing.Point(34, 166)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(82, 13)
        Me.Label201.TabIndex = 82
        Me.Label201.Text = """030"" (30cm  h)"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Location = New System.Drawing.Point(34, 105)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(82, 13)
        Me.Label202.TabIndex = 80
        Me.Label202.Text = """025"" (23cm  h)"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Location = New System.Drawing.Point(165, 95)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(82, 13)
        Me.Label200.TabIndex = 78
        Me.Label200.Text = """050"" (53cm  h)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(75, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(122, 13)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = "Fabric Elements (MKEN)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(296, 143)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(82, 13)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = """090"" (91cm  h)"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Location = New System.Drawing.Point(293, 315)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(88, 13)
        Me.Label129.TabIndex = 73
        Me.Label129.Text = """120"" (114cm  h)"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Location = New System.Drawing.Point(165, 315)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(82, 13)
        Me.Label130.TabIndex = 71
        Me.Label130.Text = """080"" (76cm  h)"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Location = New System.Drawing.Point(165, 192)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(82, 13)
        Me.Label131.TabIndex = 69
        Me.Label131.Text = """060"" (61cm  h)"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Location = New System.Drawing.Point(34, 236)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(82, 13)
        Me.Label135.TabIndex = 67
        Me.Label135.Text = """040"" (38cm  h)"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Location = New System.Drawing.Point(33, 52)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(85, 13)
        Me.Label143.TabIndex = 65
        Me.Label143.Text = """020"" (15cm  h) "
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Label149)
        Me.TabPage2.Controls.Add(Me.Label204)
        Me.TabPage2.Controls.Add(Me.Label223)
        Me.TabPage2.Controls.Add(Me.Label203)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.Label110)
        Me.TabPage2.Controls.Add(Me.Label144)
        Me.TabPage2.Controls.Add(Me.Label145)
        Me.TabPage2.Controls.Add(Me.Label146)
        Me.TabPage2.Controls.Add(Me.Label147)
        Me.TabPage2.Controls.Add(Me.Label148)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor14)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor12)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor10)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor8)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor6)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor5)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor3)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor2)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor1)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(302, 349)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "MKENC"
        Me.TabPage2.ToolTipText = "Fabric Elements - Corridor Width (MKENC)"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Location = New System.Drawing.Point(34, 315)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(82, 13)
        Me.Label149.TabIndex = 195
        Me.Label149.Text = """045"" (46cm  h)"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Location = New System.Drawing.Point(34, 166)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(82, 13)
        Me.Label204.TabIndex = 82
        Me.Label204.Text = """030"" (30cm  h)"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Location = New System.Drawing.Point(34, 105)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(82, 13)
        Me.Label223.TabIndex = 80
        Me.Label223.Text = """025"" (23cm  h)"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Location = New System.Drawing.Point(165, 95)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(82, 13)
        Me.Label203.TabIndex = 78
        Me.Label203.Text = """050"" (53cm  h)"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(39, 7)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(205, 13)
        Me.Label109.TabIndex = 76
        Me.Label109.Text = "Fabric Elements - Corridor Width (MKENC)"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Location = New System.Drawing.Point(296, 143)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(82, 13)
        Me.Label110.TabIndex = 75
        Me.Label110.Text = """090"" (91cm  h)"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Location = New System.Drawing.Point(293, 315)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(88, 13)
        Me.Label144.TabIndex = 73
        Me.Label144.Text = """120"" (114cm  h)"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Location = New System.Drawing.Point(165, 315)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(82, 13)
        Me.Label145.TabIndex = 71
        Me.Label145.Text = """080"" (76cm  h)"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Location = New System.Drawing.Point(165, 192)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(82, 13)
        Me.Label146.TabIndex = 69
        Me.Label146.Text = """060"" (61cm  h)"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Location = New System.Drawing.Point(34, 236)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(82, 13)
        Me.Label147.TabIndex = 67
        Me.Label147.Text = """040"" (38cm  h)"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Location = New System.Drawing.Point(33, 52)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(85, 13)
        Me.Label148.TabIndex = 65
        Me.Label148.Text = """020"" (15cm  h) "
        '
        'Ex_Fabric_Corridor14
        '
        Me.Ex_Fabric_Corridor14.ACADColor = "999"
        Me.Ex_Fabric_Corridor14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor14.Caption = ""
        Me.Ex_Fabric_Corridor14.Complete = False
        Me.Ex_Fabric_Corridor14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor14.Imported = False
        Me.Ex_Fabric_Corridor14.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor14.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Fabric_Corridor14.Name = "Ex_Fabric_Corridor14"
        Me.Ex_Fabric_Corridor14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor14.PartNumber = Nothing
        Me.Ex_Fabric_Corridor14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor14.Picture = Nothing
        Me.Ex_Fabric_Corridor14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric_Corridor14.Placed = False
        Me.Ex_Fabric_Corridor14.PlacedLeft = 0
        Me.Ex_Fabric_Corridor14.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor14.PlacedTop = 0
        Me.Ex_Fabric_Corridor14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Fabric_Corridor14.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor14.TabIndex = 196
        Me.Ex_Fabric_Corridor14.Tag = "14"
        Me.Ex_Fabric_Corridor14.TileBottom = 0
        Me.Ex_Fabric_Corridor14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Fabric_Corridor14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor14.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor12
        '
        Me.Ex_Fabric_Corridor12.ACADColor = "999"
        Me.Ex_Fabric_Corridor12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor12.Caption = ""
        Me.Ex_Fabric_Corridor12.Complete = False
        Me.Ex_Fabric_Corridor12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor12.Imported = False
        Me.Ex_Fabric_Corridor12.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor12.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Fabric_Corridor12.Name = "Ex_Fabric_Corridor12"
        Me.Ex_Fabric_Corridor12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor12.PartNumber = Nothing
        Me.Ex_Fabric_Corridor12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor12.Picture = Nothing
        Me.Ex_Fabric_Corridor12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric_Corridor12.Placed = False
        Me.Ex_Fabric_Corridor12.PlacedLeft = 0
        Me.Ex_Fabric_Corridor12.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor12.PlacedTop = 0
        Me.Ex_Fabric_Corridor12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Fabric_Corridor12.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor12.TabIndex = 192
        Me.Ex_Fabric_Corridor12.Tag = "12"
        Me.Ex_Fabric_Corridor12.TileBottom = 0
        Me.Ex_Fabric_Corridor12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Fabric_Corridor12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor12.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor10
        '
        Me.Ex_Fabric_Corridor10.ACADColor = "999"
        Me.Ex_Fabric_Corridor10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor10.Caption = ""
        Me.Ex_Fabric_Corridor10.Complete = False
        Me.Ex_Fabric_Corridor10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor10.Imported = False
        Me.Ex_Fabric_Corridor10.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor10.Level = CType(0, Short)
        Me.Ex_Fabric_Corridor10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Fabric_Corridor10.Name = "Ex_Fabric_Corridor10"
        Me.Ex_Fabric_Corridor10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor10.PartNumber = Nothing
        Me.Ex_Fabric_Corridor10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Fabric_Corridor10.Picture = Nothing
        Me.Ex_Fabric_Corridor10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Fabric_Corridor10.Placed = False
        Me.Ex_Fabric_Corridor10.PlacedLeft = 0
        Me.Ex_Fabric_Corridor10.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor10.PlacedTop = 0
        Me.Ex_Fabric_Corridor10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Fabric_Corridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Fabric_Corridor10.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_Corridor10.TabIndex = 191
        Me.Ex_Fabric_Corridor10.Tag = "10"
        Me.Ex_Fabric_Corridor10.TileBottom = 0
        Me.Ex_Fabric_Corridor10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Fabric_Corridor10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Fabric_Corridor10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Fabric_Corridor10.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor8
        '
        Me.Ex_Fabric_Corridor8.ACADColor = "999"
        Me.Ex_Fabric_Corridor8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor8.Caption = ""
        Me.Ex_Fabric_Corridor8.Complete = False
        Me.Ex_Fabric_Corridor8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Fabric_Corridor8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor8.Imported = False
        Me.Ex_Fabric_Corridor8.Index = CType(0, Short)
        Me.Ex_Fabric_Corridor8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor8.Level = CType(0, Short)
    End Sub

#End Region

End Class
