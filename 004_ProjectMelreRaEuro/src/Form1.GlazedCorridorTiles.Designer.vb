Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Label5
        '
        Me.Label5.Size = New System.Drawing.Size(56, 28)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "  ""080"" (76cm  h)"
        '
        'lblAddOnNumber40
        '
        Me.lblAddOnNumber40.AutoSize = True
        Me.lblAddOnNumber40.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber40.Location = New System.Drawing.Point(235, 98)
        Me.lblAddOnNumber40.Name = "lblAddOnNumber40"
        Me.lblAddOnNumber40.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber40.TabIndex = 28
        Me.lblAddOnNumber40.Tag = "3"
        Me.lblAddOnNumber40.Text = "0"
        '
        'lblAddOnNumber80
        '
        Me.lblAddOnNumber80.AutoSize = True
        Me.lblAddOnNumber80.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber80.Location = New System.Drawing.Point(235, 277)
        Me.lblAddOnNumber80.Name = "lblAddOnNumber80"
        Me.lblAddOnNumber80.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber80.TabIndex = 27
        Me.lblAddOnNumber80.Tag = "5"
        Me.lblAddOnNumber80.Text = "0"
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(14, 200)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(56, 28)
        Me.Label139.TabIndex = 20
        Me.Label139.Text = "  ""060"" (61cm  h)"
        '
        'Ex_AddFrame_80
        '
        Me.Ex_AddFrame_80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_80.Location = New System.Drawing.Point(121, 260)
        Me.Ex_AddFrame_80.Name = "Ex_AddFrame_80"
        Me.Ex_AddFrame_80.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_80.TabIndex = 25
        Me.Ex_AddFrame_80.TabStop = False
        Me.Ex_AddFrame_80.Tag = "5"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor14)
        Me.TabPage13.Controls.Add(Me.Label283)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor6)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor3)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor8)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor5)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor2)
        Me.TabPage13.Controls.Add(Me.Label118)
        Me.TabPage13.Controls.Add(Me.Label117)
        Me.TabPage13.Controls.Add(Me.Label168)
        Me.TabPage13.Controls.Add(Me.Label164)
        Me.TabPage13.Controls.Add(Me.Label169)
        Me.TabPage13.Controls.Add(Me.Label170)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(302, 349)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.Text = "MKETCW"
        Me.TabPage13.ToolTipText = "Symmetric Glazed Elements - Corridor (MKETCW)"
        '
        'Ex_GlasedCorridor14
        '
        Me.Ex_GlasedCorridor14.ACADColor = "999"
        Me.Ex_GlasedCorridor14.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor14.BackgroundImage = My.Resources.Resources.Glazed_15
        Me.Ex_GlasedCorridor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlasedCorridor14.BorderStyle = BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor14.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor14.Caption = ""
        Me.Ex_GlasedCorridor14.Complete = False
        Me.Ex_GlasedCorridor14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlasedCorridor14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor14.Imported = False
        Me.Ex_GlasedCorridor14.Index = CType(0, Short)
        Me.Ex_GlasedCorridor14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor14.Level = CType(0, Short)
        Me.Ex_GlasedCorridor14.Location = New System.Drawing.Point(18, 128)
        Me.Ex_GlasedCorridor14.Name = "Ex_GlasedCorridor14"
        Me.Ex_GlasedCorridor14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor14.PartNumber = Nothing
        Me.Ex_GlasedCorridor14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlasedCorridor14.Picture = My.Resources.Resources.Glazed_15
        Me.Ex_GlasedCorridor14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlasedCorridor14.Placed = False
        Me.Ex_GlasedCorridor14.PlacedLeft = 0
        Me.Ex_GlasedCorridor14.PlacedLevel = CType(0, Short)
        Me.Ex_GlasedCorridor14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor14.PlacedTop = 0
        Me.Ex_GlasedCorridor14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlasedCorridor14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_GlasedCorridor14.StackOnLevel = CType(0, Short)
        Me.Ex_GlasedCorridor14.TabIndex = 186
        Me.Ex_GlasedCorridor14.Tag = "14"
        Me.Ex_GlasedCorridor14.TileBottom = 0
        Me.Ex_GlasedCorridor14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlasedCorridor14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_GlasedCorridor14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor14.VeritcalPosition = 0
        Me.Ex_GlasedCorridor14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Location = New System.Drawing.Point(34, 185)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(82, 13)
        Me.Label283.TabIndex = 185
        Me.Label283.Text = """045"" (46cm  h)"
        '
        'Ex_GlasedCorridor6
        '
        Me.Ex_GlasedCorridor6.ACADColor = "999"
        Me.Ex_GlasedCorridor6.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlasedCorridor6.BorderStyle = BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor6.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor6.Caption = ""
        Me.Ex_GlasedCorridor6.Complete = False
        Me.Ex_GlasedCorridor6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlasedCorridor6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor6.Imported = False
        Me.Ex_GlasedCorridor6.Index = CType(0, Short)
        Me.Ex_GlasedCorridor6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor6.Level = CType(0, Short)
        Me.Ex_GlasedCorridor6.Location = New System.Drawing.Point(149, 234)
        Me.Ex_GlasedCorridor6.Name = "Ex_GlasedCorridor6"
        Me.Ex_GlasedCorridor6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor6.PartNumber = Nothing
        Me.Ex_GlasedCorridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlasedCorridor6.Picture = Nothing
        Me.Ex_GlasedCorridor6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlasedCorridor6.Placed = False
        Me.Ex_GlasedCorridor6.PlacedLeft = 0
        Me.Ex_GlasedCorridor6.PlacedLevel = CType(0, Short)
        Me.Ex_GlasedCorridor6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor6.PlacedTop = 0
        Me.Ex_GlasedCorridor6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlasedCorridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_GlasedCorridor6.StackOnLevel = CType(0, Short)
        Me.Ex_GlasedCorridor6.TabIndex = 184
        Me.Ex_GlasedCorridor6.Tag = "6"
        Me.Ex_GlasedCorridor6.TileBottom = 0
        Me.Ex_GlasedCorridor6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlasedCorridor6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_GlasedCorridor6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor6.VeritcalPosition = 0
        Me.Ex_GlasedCorridor6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_GlasedCorridor3
        '
        Me.Ex_GlasedCorridor3.ACADColor = "999"
        Me.Ex_GlasedCorridor3.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlasedCorridor3.BorderStyle = BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor3.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor3.Caption = ""
        Me.Ex_GlasedCorridor3.Complete = False
        Me.Ex_GlasedCorridor3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlasedCorridor3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor3.Imported = False
        Me.Ex_GlasedCorridor3.Index = CType(0, Short)
        Me.Ex_GlasedCorridor3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor3.Level = CType(0, Short)
        Me.Ex_GlasedCorridor3.Location = New System.Drawing.Point(149, 50)
        Me.Ex_GlasedCorridor3.Name = "Ex_GlasedCorridor3"
        Me.Ex_GlasedCorridor3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor3.PartNumber = Nothing
        Me.Ex_GlasedCorridor3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlasedCorridor3.Picture = Nothing
        Me.Ex_GlasedCorridor3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlasedCorridor3.Placed = False
        Me.Ex_GlasedCorridor3.PlacedLeft = 0
        Me.Ex_GlasedCorridor3.PlacedLevel = CType(0, Short)
        Me.Ex_GlasedCorridor3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor3.PlacedTop = 0
        Me.Ex_GlasedCorridor3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlasedCorridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_GlasedCorridor3.StackOnLevel = CType(0, Short)
        Me.Ex_GlasedCorridor3.TabIndex = 183
        Me.Ex_GlasedCorridor3.Tag = "3"
        Me.Ex_GlasedCorridor3.TileBottom = 0
        Me.Ex_GlasedCorridor3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlasedCorridor3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_GlasedCorridor3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor3.VeritcalPosition = 0
        Me.Ex_GlasedCorridor3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_GlasedCorridor8
        '
        Me.Ex_GlasedCorridor8.ACADColor = "999"
        Me.Ex_GlasedCorridor8.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlasedCorridor8.BorderStyle = BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor8.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor8.Caption = ""
        Me.Ex_GlasedCorridor8.Complete = False
        Me.Ex_GlasedCorridor8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlasedCorridor8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor8.Imported = False
        Me.Ex_GlasedCorridor8.Index = CType(0, Short)
        Me.Ex_GlasedCorridor8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor8.Level = CType(0, Short)
        Me.Ex_GlasedCorridor8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_GlasedCorridor8.Name = "Ex_GlasedCorridor8"
        Me.Ex_GlasedCorridor8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor8.PartNumber = Nothing
        Me.Ex_GlasedCorridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlasedCorridor8.Picture = Nothing
        Me.Ex_GlasedCorridor8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlasedCorridor8.Placed = False
        Me.Ex_GlasedCorridor8.PlacedLeft = 0
        Me.Ex_GlasedCorridor8.PlacedLevel = CType(0, Short)
        Me.Ex_GlasedCorridor8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor8.PlacedTop = 0
        Me.Ex_GlasedCorridor8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlasedCorridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_GlasedCorridor8.StackOnLevel = CType(0, Short)
        Me.Ex_GlasedCorridor8.TabIndex = 182
        Me.Ex_GlasedCorridor8.Tag = "8"
        Me.Ex_GlasedCorridor8.TileBottom = 0
        Me.Ex_GlasedCorridor8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlasedCorridor8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_GlasedCorridor8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor8.VeritcalPosition = 0
        Me.Ex_GlasedCorridor8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_GlasedCorridor5
        '
        Me.Ex_GlasedCorridor5.ACADColor = "999"
        Me.Ex_GlasedCorridor5.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlasedCorridor5.BorderStyle = BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor5.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor5.Caption = ""
        Me.Ex_GlasedCorridor5.Complete = False
        Me.Ex_GlasedCorridor5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlasedCorridor5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor5.Imported = False
        Me.Ex_GlasedCorridor5.Index = CType(0, Short)
        Me.Ex_GlasedCorridor5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor5.Level = CType(0, Short)
        Me.Ex_GlasedCorridor5.Location = New System.Drawing.Point(149, 128)
        Me.Ex_GlasedCorridor5.Name = "Ex_GlasedCorridor5"
        Me.Ex_GlasedCorridor5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor5.PartNumber = Nothing
        Me.Ex_GlasedCorridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlasedCorridor5.Picture = Nothing
        Me.Ex_GlasedCorridor5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlasedCorridor5.Placed = False
        Me.Ex_GlasedCorridor5.PlacedLeft = 0
        Me.Ex_GlasedCorridor5.PlacedLevel = CType(0, Short)
        Me.Ex_GlasedCorridor5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor5.PlacedTop = 0
        Me.Ex_GlasedCorridor5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlasedCorridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_GlasedCorridor5.StackOnLevel = CType(0, Short)
        Me.Ex_GlasedCorridor5.TabIndex = 181
        Me.Ex_GlasedCorridor5.Tag = "5"
        Me.Ex_GlasedCorridor5.TileBottom = 0
        Me.Ex_GlasedCorridor5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlasedCorridor5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_GlasedCorridor5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor5.VeritcalPosition = 0
        Me.Ex_GlasedCorridor5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_GlasedCorridor2
        '
        Me.Ex_GlasedCorridor2.ACADColor = "999"
        Me.Ex_GlasedCorridor2.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlasedCorridor2.BorderStyle = BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor2.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor2.Caption = ""
        Me.Ex_GlasedCorridor2.Complete = False
        Me.Ex_GlasedCorridor2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_GlasedCorridor2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor2.Imported = False
        Me.Ex_GlasedCorridor2.Index = CType(0, Short)
        Me.Ex_GlasedCorridor2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor2.Level = CType(0, Short)
        Me.Ex_GlasedCorridor2.Location = New System.Drawing.Point(18, 50)
        Me.Ex_GlasedCorridor2.Name = "Ex_GlasedCorridor2"
        Me.Ex_GlasedCorridor2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor2.PartNumber = Nothing
        Me.Ex_GlasedCorridor2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_GlasedCorridor2.Picture = Nothing
        Me.Ex_GlasedCorridor2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_GlasedCorridor2.Placed = False
        Me.Ex_GlasedCorridor2.PlacedLeft = 0
        Me.Ex_GlasedCorridor2.PlacedLevel = CType(0, Short)
        Me.Ex_GlasedCorridor2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor2.PlacedTop = 0
        Me.Ex_GlasedCorridor2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_GlasedCorridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_GlasedCorridor2.StackOnLevel = CType(0, Short)
        Me.Ex_GlasedCorridor2.TabIndex = 180
        Me.Ex_GlasedCorridor2.Tag = "2"
        Me.Ex_GlasedCorridor2.TileBottom = 0
        Me.Ex_GlasedCorridor2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlasedCorridor2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_GlasedCorridor2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor2.VeritcalPosition = 0
        Me.Ex_GlasedCorridor2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(165, 194)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(82, 13)
        Me.Label118.TabIndex = 100
        Me.Label118.Text = """050"" (53cm  h)"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(34, 90)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(82, 13)
        Me.Label117.TabIndex = 98
        Me.Label117.Text = """030"" (30cm  h)"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Location = New System.Drawing.Point(34, 311)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(82, 13)
        Me.Label168.TabIndex = 89
        Me.Label168.Text = """080"" (76cm  h)"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Location = New System.Drawing.Point(22, 7)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(239, 13)
        Me.Label164.TabIndex = 96
        Me.Label164.Text = "Symmetric Glazed Elements - Corridor (MKETCW)"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Location = New System.Drawing.Point(165, 311)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(82, 13)
        Me.Label169.TabIndex = 87
        Me.Label169.Text = """060"" (61cm  h)"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Location = New System.Drawing.Point(165, 98)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(82, 13)
        Me.Label170.TabIndex = 85
        Me.Label170.Text = """040"" (38cm  h)"
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(12, 90)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(56, 28)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "  ""040"" (38cm  h)"
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Silver
        Me.Label134.Location = New System.Drawing.Point(0, 249)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(270, 1)
        Me.Label134.TabIndex = 14
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Silver
        Me.Label133.Location = New System.Drawing.Point(5, 191)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(270, 1)
        Me.Label133.TabIndex = 13
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Silver
        Me.Label138.Location = New System.Drawing.Point(80, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(1, 310)
        Me.Label138.TabIndex = 17
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 27)
        '
        'btCatalogView
        '
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 24)
        Me.btCatalogView.Tag = "Catalog"
        Me.btCatalogView.ToolTipText = "Catalog View"
        '
        'btOnTop
        '
        Me.btOnTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOnTop.Image = CType(resources.GetObject("btOnTop.Image"), System.Drawing.Image)
        Me.btOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.btOnTop.Name = "btOnTop"
        Me.btOnTop.Size = New System.Drawing.Size(23, 24)
        Me.btOnTop.Tag = "OnTop"
        Me.btOnTop.ToolTipText = "Always on Top"
        '
        'btStatus
        '
        Me.btStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btStatus.Image = CType(resources.GetObject("btStatus.Image"), System.Drawing.Image)
        Me.btStatus.ImageTransparentColor = System.Drawing.Color.White
        Me.btStatus.Name = "btStatus"
        Me.btStatus.Size = New System.Drawing.Size(23, 24)
        Me.btStatus.Tag = "Status"
        Me.btStatus.ToolTipText = "Show Status Bar"
        '
        'btToolTip
        '
        Me.btToolTip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btToolTip.Image = CType(resources.GetObject("btToolTip.Image"), System.Drawing.Image)
        Me.btToolTip.ImageTransparentColor = System.Drawing.Color.White
        Me.btToolTip.Name = "btToolTip"
        Me.btToolTip.Size = New System.Drawing.Size(23, 24)
        Me.btToolTip.Tag = "Tip"
        Me.btToolTip.ToolTipText = "Tool Tips"
        '
        'btGraphic
        '
        Me.btGraphic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btGraphic.Image = CType(resources.GetObject("btGraphic.Image"), System.Drawing.Image)
        Me.btGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.btGraphic.Name = "btGraphic"
        Me.btGraphic.Size = New System.Drawing.Size(23, 24)
        Me.btGraphic.Tag = "Graph"
        Me.btGraphic.ToolTipText = "Show Tile Graphic"
        '
        'btPN
        '
        Me.btPN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPN.Image = CType(resources.GetObject("btPN.Image"), System.Drawing.Image)
        Me.btPN.ImageTransparentColor = System.Drawing.Color.White
        Me.btPN.Name = "btPN"
        Me.btPN.Size = New System.Drawing.Size(23, 24)
        Me.btPN.Tag = "PN"
        Me.btPN.ToolTipText = "Show Part Number"
        '
        'btSaveAs
        '
        Me.btSaveAs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSaveAs.Image = CType(resources.GetObject("btSaveAs.Image"), System.Drawing.Image)
        Me.btSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.btSaveAs.Name = "btSaveAs"
        Me.btSaveAs.Size = New System.Drawing.Size(23, 24)
        Me.btSaveAs.Tag = "SaveAs"
        Me.btSaveAs.Text = "ToolStripButton1"
        Me.btSaveAs.ToolTipText = "Save As"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 27)
        '
        'btPrint
        '
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 24)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        '
        'btPreviewPanelType
        '
        Me.btPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPreviewPanelType.Image = CType(resources.GetObject("btPreviewPanelType.Image"), System.Drawing.Image)
        Me.btPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btPreviewPanelType.Name = "btPreviewPanelType"
        Me.btPreviewPanelType.Size = New System.Drawing.Size(23, 24)
        Me.btPreviewPanelType.Tag = "Preview"
        Me.btPreviewPanelType.ToolTipText = "Preview Panel Type"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 27)
        '
        'btHelp
        '
        Me.btHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btHelp.Image = CType(resources.GetObject("btHelp.Image"), System.Drawing.Image)
        Me.btHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(23, 24)
        Me.btHelp.Tag = "Help"
        Me.btHelp.ToolTipText = "About"
        '
        'mnuEditColor
        '
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(188, 22)
        Me.mnuEditColor.Text = "Edit Color"
        '
        'mnuCatalogView_Tile
        '
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(146, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        '
        'mnuGlazingFinish
        '
        Me.mnuGlazingFinish.Image = CType(resources.GetObject("mnuGlazingFinish.Image"), System.Drawing.Image)
        Me.mnuGlazingFinish.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuGlazingFinish.Name = "mnuGlazingFinish"
        Me.mnuGlazingFinish.Size = New System.Drawing.Size(146, 22)
        Me.mnuGlazingFinish.Text = "Glazing Finish"
        '
        'mnuPattern
        '
        Me.mnuPattern.Image = CType(resources.GetObject("mnuPattern.Image"), System.Drawing.Image)
        Me.mnuPattern.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPattern.Name = "mnuPattern"
        Me.mnuPattern.Size = New System.Drawing.Size(146, 22)
        Me.mnuPattern.Text = "Pattern"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(185, 6)
        '
        'mnuPowerType
        '
        Me.mnuPowerType.Image = CType(resources.GetObject("mnuPowerType.Image"), System.Drawing.Image)
        Me.mnuPowerType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPowerType.Name = "mnuPowerType"
        Me.mnuPowerType.Size = New System.Drawing.Size(146, 22)
        Me.mnuPowerType.Text = "Power Type"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(143, 6)
        '
        'btExit
        '
        Me.btExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.ImageTransparentColor = System.Drawing.Color.White
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(23, 24)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        '
        'mnuTileProperties
        '
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(146, 22)
        Me.mnuTileProperties.Text = "Properties"
        '
        'mnuDeleteTile
        '
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(146, 22)
        Me.mnuDeleteTile.Text = "Delete Element"
        '
        'mnuInsertTile
        '
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(146, 22)
        Me.mnuInsertTile.Text = "Insert Element"
        Me.mnuInsertTile.Visible = False
        '
        'btSave
        '
        Me.btSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSave.Image = CType(resources.GetObject("btSave.Image"), System.Drawing.Image)
        Me.btSave.ImageTransparentColor = System.Drawing.Color.White
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(23, 24)
        Me.btSave.Tag = "Save"
        Me.btSave.ToolTipText = "Save panel type"
        '
        'btOpen
        '
        Me.btOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOpen.Image = CType(resources.GetObject("btOpen.Image"), System.Drawing.Image)
        Me.btOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(23, 24)
        Me.btOpen.Tag = "Open"
        Me.btOpen.ToolTipText = "Open panel type"
        '
        'btNew
        '
        Me.btNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btNew.Image = CType(resources.GetObject("btNew.Image"), System.Drawing.Image)
        Me.btNew.ImageTransparentColor = System.Drawing.Color.White
        Me.btNew.Name = "btNew"
        Me.btNew.Size = New System.Drawing.Size(23, 24)
        Me.btNew.Tag = "New"
        Me.btNew.ToolTipText = "New panel type"
        '
        'Tab_Page11
        '
        Me.Tab_Page11.Controls.Add(Me.TabPage13)
        Me.Tab_Page11.Controls.Add(Me.TabPage4)
        Me.Tab_Page11.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(50, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.ShowToolTips = True
        Me.Tab_Page11.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page11.TabIndex = 80
        Me.Tab_Page11.TabStop = False
        Me.Tab_Page11.Tag = "11"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Location = New System.Drawing.Point(165, 315)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(82, 13)
        Me.Label103.TabIndex = 89
        Me.Label103.Text = """080"" (76cm  h)"
        '
        'Ex_ArchDoubleGlazedCorridor24
        '
        Me.Ex_ArchDoubleGlazedCorridor24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor24.BorderStyle = BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor24.Image = CType(resources.GetObject("Ex_ArchDoubleGlazedCorridor24.Image"), System.Drawing.Image)
        Me.Ex_ArchDoubleGlazedCorridor24.Location = New System.Drawing.Point(149, 50)
        Me.Ex_ArchDoubleGlazedCorridor24.Name = "Ex_ArchDoubleGlazedCorridor24"
        Me.Ex_ArchDoubleGlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchDoubleGlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchDoubleGlazedCorridor24.TabIndex = 86
        Me.Ex_ArchDoubleGlazedCorridor24.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor24.Tag = "6"
        '
        'Ex_ArchDoubleGlazedCorridor30
        '
        Me.Ex_ArchDoubleGlazedCorridor30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor30.BorderStyle = BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor30.Image = CType(resources.GetObject("Ex_ArchDoubleGlazedCorridor30.Image"), System.Drawing.Image)
        Me.Ex_ArchDoubleGlazedCorridor30.Location = New System.Drawing.Point(149, 222)
        Me.Ex_ArchDoubleGlazedCorridor30.Name = "Ex_ArchDoubleGlazedCorridor30"
        Me.Ex_ArchDoubleGlazedCorridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchDoubleGlazedCorridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchDoubleGlazedCorridor30.TabIndex = 88
        Me.Ex_ArchDoubleGlazedCorridor30.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor30.Tag = "8"
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        Me.ToolTip.ShowAlways = True
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Location = New System.Drawing.Point(69, 7)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(132, 13)
        Me.Label157.TabIndex = 68
        Me.Label157.Text = "Glazed Elements (MKETS)"
        Me.ToolTip.SetToolTip(Me.Label157, "Glazed Elements (KETS,KETW,KETCW,KETDS,KETDW,KETDCW))")
        '
        'KPO
        '
        Me.KPO.BackColor = System.Drawing.Color.White
        Me.KPO.BorderStyle = BorderStyle.FixedSingle
        Me.KPO.Controls.Add(Me.Label278)
        Me.KPO.Controls.Add(Me.pnlAddOn)
        Me.KPO.Controls.Add(Me.lblAddOnNumber6)
        Me.KPO.Controls.Add(Me.lblAddOnNumber2)
        Me.KPO.Controls.Add(Me.Label10)
        Me.KPO.Controls.Add(Me.Label137)
        Me.KPO.Location = New System.Drawing.Point(4, 22)
        Me.KPO.Name = "KPO"
        Me.KPO.Padding = New System.Windows.Forms.Padding(3)
        Me.KPO.Size = New System.Drawing.Size(302, 349)
        Me.KPO.TabIndex = 0
        Me.KPO.Text = "MKPOW"
        Me.ToolTip.SetToolTip(Me.KPO, "Panel Add-On")
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(88, 7)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(124, 13)
        Me.Label278.TabIndex = 35
        Me.Label278.Text = "Symmetric Panel Add-On"
        '
        'pnlAddOn
        '
        Me.pnlAddOn.BackColor = System.Drawing.Color.Transparent
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber45)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_45)
        Me.pnlAddOn.Controls.Add(Me.Label292)
        Me.pnlAddOn.Controls.Add(Me.Label291)
        Me.pnlAddOn.Controls.Add(Me.Label290)
        Me.pnlAddOn.Controls.Add(Me.Label289)
        Me.pnlAddOn.Controls.Add(Me.Label127)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_25)
        Me.pnlAddOn.Controls.Add(Me.Label121)
        Me.pnlAddOn.Controls.Add(Me.Label250)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber60)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_60)
        Me.pnlAddOn.Controls.Add(Me.Label6)
        Me.pnlAddOn.Controls.Add(Me.Label5)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber40)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber80)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_80)
        Me.pnlAddOn.Controls.Add(Me.Label139)
        Me.pnlAddOn.Controls.Add(Me.Label140)
        Me.pnlAddOn.Controls.Add(Me.Label138)
        Me.pnlAddOn.Controls.Add(Me.Label134)
        Me.pnlAddOn.Controls.Add(Me.Label133)
        Me.pnlAddOn.Controls.Add(Me.Label132)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_40)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber25)
        Me.pnlAddOn.Location = New System.Drawing.Point(15, 28)
        Me.pnlAddOn.Name = "pnlAddOn"
        Me.pnlAddOn.Size = New System.Drawing.Size(270, 313)
        Me.pnlAddOn.TabIndex = 49
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Silver
        Me.Label132.Location = New System.Drawing.Point(0, 30)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(270, 1)
        Me.Label132.TabIndex = 12
        '
        'Ex_AddFrame_40
        '
        Me.Ex_AddFrame_40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_40.Location = New System.Drawing.Point(121, 91)
        Me.Ex_AddFrame_40.Name = "Ex_AddFrame_40"
        Me.Ex_AddFrame_40.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_40.TabIndex = 0
        Me.Ex_AddFrame_40.TabStop = False
        Me.Ex_AddFrame_40.Tag = "3"
        '
        'lblAddOnNumber25
        '
        Me.lblAddOnNumber25.AutoSize = True
        Me.lblAddOnNumber25.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber25.Location = New System.Drawing.Point(235, 48)
        Me.lblAddOnNumber25.Name = "lblAddOnNumber25"
        Me.lblAddOnNumber25.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber25.TabIndex = 40
        Me.lblAddOnNumber25.Tag = "7"
        Me.lblAddOnNumber25.Text = "0"
        '
        'lblAddOnNumber6
        '
        Me.lblAddOnNumber6.AutoSize = True
        Me.lblAddOnNumber6.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber6.Location = New System.Drawing.Point(426, 58)
        Me.lblAddOnNumber6.Name = "lblAddOnNumber6"
        Me.lblAddOnNumber6.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber6.TabIndex = 37
        Me.lblAddOnNumber6.Tag = "1"
        Me.lblAddOnNumber6.Text = "0"
        '
        'lblAddOnNumber2
        '
        Me.lblAddOnNumber2.AutoSize = True
        Me.lblAddOnNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber2.Location = New System.Drawing.Point(426, 245)
        Me.lblAddOnNumber2.Name = "lblAddOnNumber2"
        Me.lblAddOnNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber2.TabIndex = 3
        Me.lblAddOnNumber2.Tag = "4"
        Me.lblAddOnNumber2.Text = "0"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(390, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 30)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Non-Symmetric     (MKPOF)"
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Silver
        Me.Label137.Location = New System.Drawing.Point(394, 22)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(1, 310)
        Me.Label137.TabIndex = 18
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.No
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton2.FlatAppearance.BorderSize = 2
        Me.RadioButton2.Location = New System.Drawing.Point(663, 30)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(58, 30)
        Me.RadioButton2.TabIndex = 195
        Me.RadioButton2.Tag = "4"
        Me.ToolTip.SetToolTip(Me.RadioButton2, "Wood Elements (MKEWD, MKEWDC, MKEAFS, MKEAFC)")
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'lblNumberOfAddOn
        '
        Me.lblNumberOfAddOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(327, 8)
        Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfAddOn.TabIndex = 30
        Me.lblNumberOfAddOn.Text = "(0)"
        Me.ToolTip.SetToolTip(Me.lblNumberOfAddOn, "Number of Addon")
        '
        'picStatusBarColor
        '
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(143, 6)
        '
        'MnuToolBar
        '
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.btSaveAs, Me.ToolStripSeparator13, Me.btPrint, Me.btPreviewPanelType, Me.ToolStripSeparator14, Me.btPN, Me.btGraphic, Me.ToolStripSeparator15, Me.btCatalogView, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(1097, 27)
        Me.MnuToolBar.TabIndex = 168
        '
        'stbFormate
        '
        Me.stbFormate.AutoSize = False
        Me.stbFormate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.stbFormate.Name = "stbFormate"
        Me.stbFormate.Size = New System.Drawing.Size(120, 19)
        Me.stbFormate.Text = "Flattened (Mandatory)"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(45, 19)
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Location = New System.Drawing.Point(34, 99)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(82, 13)
        Me.Label141.TabIndex = 85
        Me.Label141.Text = """040"" (38cm  h)"
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(183, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.stbFormate, Me.picStatusBarColor})
        Me.StatusBar.Location = New System.Drawing.Point(0, 490)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(906, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 169
        '
        'ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(650, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(45, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex_Laminate_FSC13
        '
        Me.ex_Laminate_FSC13.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FSC13.BorderStyle = BorderStyle.FixedSingle
        Me.ex_Laminate_FSC13.Image = CType(resources.GetObject("ex_Laminate_FSC13.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC13.Location = New System.Drawing.Point(280, 156)
        Me.ex_Laminate_FSC13.Name = "ex_Laminate_FSC13"
        Me.ex_Laminate_FSC13.Size = New System.Drawing.Size(115, 150)
        Me.ex_Laminate_FSC13.TabIndex = 74
        Me.ex_Laminate_FSC13.TabStop = False
        Me.ex_Laminate_FSC13.Tag = "13"
        Me.ex_Laminate_FSC13.Visible = False
        '
        'ex_Laminate_FS13
        '
        Me.ex_Laminate_FS13.BackColor = System.Drawing.Color.Silver
    End Sub
End Class
