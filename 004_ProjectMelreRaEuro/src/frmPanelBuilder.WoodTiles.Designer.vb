Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_WoodCorridor2
        '
        Me.Ex_WoodCorridor2.Complete = False
        Me.Ex_WoodCorridor2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WoodCorridor2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WoodCorridor2.Imported = False
        Me.Ex_WoodCorridor2.Index = CType(0, Short)
        Me.Ex_WoodCorridor2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor2.Level = CType(0, Short)
        Me.Ex_WoodCorridor2.Location = CType(New System.Drawing.Point(18, 127), System.Drawing.Point)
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
        Me.Ex_WoodCorridor2.Size = CType(New System.Drawing.Size(115, 36), System.Drawing.Size)
        Me.Ex_WoodCorridor2.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor2.TabIndex = 178
        Me.Ex_WoodCorridor2.Tag = "2"
        Me.Ex_WoodCorridor2.TileBottom = 0
        Me.Ex_WoodCorridor2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_WoodCorridor2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor2.VeritcalPosition = 0
        Me.Ex_WoodCorridor2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor6
        '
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
        Me.Ex_WoodCorridor6.Location = CType(New System.Drawing.Point(149, 119), System.Drawing.Point)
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
        Me.Ex_WoodCorridor6.Size = CType(New System.Drawing.Size(115, 72), System.Drawing.Size)
        Me.Ex_WoodCorridor6.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor6.TabIndex = 175
        Me.Ex_WoodCorridor6.Tag = "6"
        Me.Ex_WoodCorridor6.TileBottom = 0
        Me.Ex_WoodCorridor6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_WoodCorridor6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor6.VeritcalPosition = 0
        Me.Ex_WoodCorridor6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor3
        '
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
        Me.Ex_WoodCorridor3.Location = CType(New System.Drawing.Point(18, 188), System.Drawing.Point)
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
        Me.Ex_WoodCorridor3.Size = CType(New System.Drawing.Size(115, 45), System.Drawing.Size)
        Me.Ex_WoodCorridor3.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor3.TabIndex = 170
        Me.Ex_WoodCorridor3.Tag = "3"
        Me.Ex_WoodCorridor3.TileBottom = 0
        Me.Ex_WoodCorridor3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_WoodCorridor3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor3.VeritcalPosition = 0
        Me.Ex_WoodCorridor3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor1
        '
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
        Me.Ex_WoodCorridor1.Location = CType(New System.Drawing.Point(18, 74), System.Drawing.Point)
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
        Me.Ex_WoodCorridor1.Size = CType(New System.Drawing.Size(115, 28), System.Drawing.Size)
        Me.Ex_WoodCorridor1.StackOnLevel = CType(0, Short)
        Me.Ex_WoodCorridor1.TabIndex = 169
        Me.Ex_WoodCorridor1.Tag = "1"
        Me.Ex_WoodCorridor1.TileBottom = 0
        Me.Ex_WoodCorridor1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WoodCorridor1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_WoodCorridor1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WoodCorridor1.VeritcalPosition = 0
        Me.Ex_WoodCorridor1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor0
        '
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
        Me.Ex_WoodCorridor0.Location = CType(New System.Drawing.Point(18, 31), System.Drawing.Point)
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
        Me.Ex_WoodCorridor0.Size = CType(New System.Drawing.Size(115, 18), System.Drawing.Size)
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
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(34, 236)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(82, 13)
        Me.Label187.TabIndex = 26
        Me.Label187.Text = """040"" (38cm  h)"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(75, 7)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(133, 13)
        Me.Label184.TabIndex = 51
        Me.Label184.Text = "Wood Elements (MKEWD)"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.BackColor = System.Drawing.Color.Transparent
        Me.Label260.Location = New System.Drawing.Point(165, 315)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(82, 13)
        Me.Label260.TabIndex = 182
        Me.Label260.Text = """080"" (76cm  h)"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Location = New System.Drawing.Point(165, 95)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(82, 13)
        Me.Label207.TabIndex = 176
        Me.Label207.Text = """050"" (53cm  h)"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Location = New System.Drawing.Point(33, 105)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(82, 13)
        Me.Label226.TabIndex = 82
        Me.Label226.Text = """025"" (23cm  h)"
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Label311)
        Me.TabPage5.Controls.Add(Me.Ex_Wood14)
        Me.TabPage5.Controls.Add(Me.Ex_Wood12)
        Me.TabPage5.Controls.Add(Me.Ex_Wood10)
        Me.TabPage5.Controls.Add(Me.Label155)
        Me.TabPage5.Controls.Add(Me.Label167)
        Me.TabPage5.Controls.Add(Me.Ex_Wood8)
        Me.TabPage5.Controls.Add(Me.Label260)
        Me.TabPage5.Controls.Add(Me.Ex_Wood5)
        Me.TabPage5.Controls.Add(Me.Label207)
        Me.TabPage5.Controls.Add(Me.Ex_Wood2)
        Me.TabPage5.Controls.Add(Me.Label206)
        Me.TabPage5.Controls.Add(Me.Ex_Wood6)
        Me.TabPage5.Controls.Add(Me.Label199)
        Me.TabPage5.Controls.Add(Me.Ex_Wood3)
        Me.TabPage5.Controls.Add(Me.EX_Wood1)
        Me.TabPage5.Controls.Add(Me.Ex_Wood0)
        Me.TabPage5.Controls.Add(Me.Label226)
        Me.TabPage5.Controls.Add(Me.Label184)
        Me.TabPage5.Controls.Add(Me.Label187)
        Me.TabPage5.Controls.Add(Me.Label188)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(302, 349)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "MKEWD"
        Me.TabPage5.ToolTipText = "Wood Elements (MKEWD)"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.BackColor = System.Drawing.Color.Transparent
        Me.Label311.Location = New System.Drawing.Point(34, 315)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(82, 13)
        Me.Label311.TabIndex = 191
        Me.Label311.Text = """045"" (46cm  h)"
        '
        'Ex_Wood14
        '
        Me.Ex_Wood14.ACADColor = "999"
        Me.Ex_Wood14.BackColor = System.Drawing.Color.White
        Me.Ex_Wood14.BackgroundImage = My.Resources.Resources.wood
        Me.Ex_Wood14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood14.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood14.Caption = ""
        Me.Ex_Wood14.Complete = False
        Me.Ex_Wood14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood14.Imported = False
        Me.Ex_Wood14.Index = CType(0, Short)
        Me.Ex_Wood14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood14.Level = CType(0, Short)
        Me.Ex_Wood14.Location = CType(New System.Drawing.Point(18, 258), System.Drawing.Point)
        Me.Ex_Wood14.Name = "Ex_Wood14"
        Me.Ex_Wood14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood14.PartNumber = Nothing
        Me.Ex_Wood14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood14.Picture = My.Resources.Resources.wood
        Me.Ex_Wood14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood14.Placed = False
        Me.Ex_Wood14.PlacedLeft = 0
        Me.Ex_Wood14.PlacedLevel = CType(0, Short)
        Me.Ex_Wood14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood14.PlacedTop = 0
        Me.Ex_Wood14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood14.Size = CType(New System.Drawing.Size(115, 54), System.Drawing.Size)
        Me.Ex_Wood14.StackOnLevel = CType(0, Short)
        Me.Ex_Wood14.TabIndex = 192
        Me.Ex_Wood14.Tag = "14"
        Me.Ex_Wood14.TileBottom = 0
        Me.Ex_Wood14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Wood14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood14.VeritcalPosition = 0
        Me.Ex_Wood14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Wood12
        '
        Me.Ex_Wood12.ACADColor = "999"
        Me.Ex_Wood12.BackColor = System.Drawing.Color.White
        Me.Ex_Wood12.BackgroundImage = CType(resources.GetObject("Ex_Wood12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Wood12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood12.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood12.Caption = ""
        Me.Ex_Wood12.Complete = False
        Me.Ex_Wood12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood12.Imported = False
        Me.Ex_Wood12.Index = CType(0, Short)
        Me.Ex_Wood12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood12.Level = CType(0, Short)
        Me.Ex_Wood12.Location = CType(New System.Drawing.Point(280, 177), System.Drawing.Point)
        Me.Ex_Wood12.Name = "Ex_Wood12"
        Me.Ex_Wood12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood12.PartNumber = Nothing
        Me.Ex_Wood12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood12.Picture = CType(resources.GetObject("Ex_Wood12.Picture"), System.Drawing.Image)
        Me.Ex_Wood12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood12.Placed = False
        Me.Ex_Wood12.PlacedLeft = 0
        Me.Ex_Wood12.PlacedLevel = CType(0, Short)
        Me.Ex_Wood12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood12.PlacedTop = 0
        Me.Ex_Wood12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood12.Size = CType(New System.Drawing.Size(115, 135), System.Drawing.Size)
        Me.Ex_Wood12.StackOnLevel = CType(0, Short)
        Me.Ex_Wood12.TabIndex = 187
        Me.Ex_Wood12.Tag = "12"
        Me.Ex_Wood12.TileBottom = 0
        Me.Ex_Wood12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Wood12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood12.VeritcalPosition = 0
        Me.Ex_Wood12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Wood10
        '
        Me.Ex_Wood10.ACADColor = "999"
        Me.Ex_Wood10.BackColor = System.Drawing.Color.White
        Me.Ex_Wood10.BackgroundImage = CType(resources.GetObject("Ex_Wood10.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Wood10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood10.Caption = ""
        Me.Ex_Wood10.Complete = False
        Me.Ex_Wood10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood10.Imported = False
        Me.Ex_Wood10.Index = CType(0, Short)
        Me.Ex_Wood10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood10.Level = CType(0, Short)
        Me.Ex_Wood10.Location = CType(New System.Drawing.Point(280, 31), System.Drawing.Point)
        Me.Ex_Wood10.Name = "Ex_Wood10"
        Me.Ex_Wood10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood10.PartNumber = Nothing
        Me.Ex_Wood10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood10.Picture = CType(resources.GetObject("Ex_Wood10.Picture"), System.Drawing.Image)
        Me.Ex_Wood10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood10.Placed = False
        Me.Ex_Wood10.PlacedLeft = 0
        Me.Ex_Wood10.PlacedLevel = CType(0, Short)
        Me.Ex_Wood10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood10.PlacedTop = 0
        Me.Ex_Wood10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood10.Size = CType(New System.Drawing.Size(115, 108), System.Drawing.Size)
        Me.Ex_Wood10.StackOnLevel = CType(0, Short)
        Me.Ex_Wood10.TabIndex = 186
        Me.Ex_Wood10.Tag = "10"
        Me.Ex_Wood10.TileBottom = 0
        Me.Ex_Wood10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Wood10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood10.VeritcalPosition = 0
        Me.Ex_Wood10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Location = New System.Drawing.Point(296, 142)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(82, 13)
        Me.Label155.TabIndex = 185
        Me.Label155.Text = """090"" (91cm  h)"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Location = New System.Drawing.Point(293, 315)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(88, 13)
        Me.Label167.TabIndex = 184
        Me.Label167.Text = """120"" (114cm  h)"
        '
        'Ex_Wood8
        '
        Me.Ex_Wood8.ACADColor = "999"
        Me.Ex_Wood8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Wood8.BackgroundImage = My.Resources.Resources.wood
        Me.Ex_Wood8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Wood8.Caption = ""
        Me.Ex_Wood8.Complete = False
        Me.Ex_Wood8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood8.Imported = False
        Me.Ex_Wood8.Index = CType(0, Short)
        Me.Ex_Wood8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood8.Level = CType(0, Short)
        Me.Ex_Wood8.Location = CType(New System.Drawing.Point(149, 222), System.Drawing.Point)
        Me.Ex_Wood8.Name = "Ex_Wood8"
        Me.Ex_Wood8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood8.PartNumber = Nothing
        Me.Ex_Wood8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood8.Picture = My.Resources.Resources.wood
        Me.Ex_Wood8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood8.Placed = False
        Me.Ex_Wood8.PlacedLeft = 0
        Me.Ex_Wood8.PlacedLevel = CType(0, Short)
        Me.Ex_Wood8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood8.PlacedTop = 0
        Me.Ex_Wood8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood8.Size = CType(New System.Drawing.Size(115, 90), System.Drawing.Size)
        Me.Ex_Wood8.StackOnLevel = CType(0, Short)
        Me.Ex_Wood8.TabIndex = 183
        Me.Ex_Wood8.Tag = "8"
        Me.Ex_Wood8.TileBottom = 0
        Me.Ex_Wood8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Wood8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood8.VeritcalPosition = 0
        Me.Ex_Wood8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Wood5
        '
        Me.Ex_Wood5.ACADColor = "999"
        Me.Ex_Wood5.BackColor = System.Drawing.Color.White
        Me.Ex_Wood5.BackgroundImage = CType(resources.GetObject("Ex_Wood5.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Wood5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood5.Caption = ""
        Me.Ex_Wood5.Complete = False
        Me.Ex_Wood5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood5.Imported = False
        Me.Ex_Wood5.Index = CType(0, Short)
        Me.Ex_Wood5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood5.Level = CType(0, Short)
        Me.Ex_Wood5.Location = CType(New System.Drawing.Point(149, 31), System.Drawing.Point)
        Me.Ex_Wood5.Name = "Ex_Wood5"
        Me.Ex_Wood5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood5.PartNumber = Nothing
        Me.Ex_Wood5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood5.Picture = CType(resources.GetObject("Ex_Wood5.Picture"), System.Drawing.Image)
        Me.Ex_Wood5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood5.Placed = False
        Me.Ex_Wood5.PlacedLeft = 0
        Me.Ex_Wood5.PlacedLevel = CType(0, Short)
        Me.Ex_Wood5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood5.PlacedTop = 0
        Me.Ex_Wood5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood5.Size = CType(New System.Drawing.Size(115, 63), System.Drawing.Size)
        Me.Ex_Wood5.StackOnLevel = CType(0, Short)
        Me.Ex_Wood5.TabIndex = 177
        Me.Ex_Wood5.Tag = "5"
        Me.Ex_Wood5.TileBottom = 0
        Me.Ex_Wood5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Wood5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood5.VeritcalPosition = 0
        Me.Ex_Wood5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Wood2
        '
        Me.Ex_Wood2.ACADColor = "999"
        Me.Ex_Wood2.BackColor = System.Drawing.Color.White
        Me.Ex_Wood2.BackgroundImage = CType(resources.GetObject("Ex_Wood2.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Wood2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood2.Caption = ""
        Me.Ex_Wood2.Complete = False
        Me.Ex_Wood2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood2.Imported = False
        Me.Ex_Wood2.Index = CType(0, Short)
        Me.Ex_Wood2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood2.Level = CType(0, Short)
        Me.Ex_Wood2.Location = CType(New System.Drawing.Point(18, 127), System.Drawing.Point)
        Me.Ex_Wood2.Name = "Ex_Wood2"
        Me.Ex_Wood2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood2.PartNumber = Nothing
        Me.Ex_Wood2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood2.Picture = CType(resources.GetObject("Ex_Wood2.Picture"), System.Drawing.Image)
        Me.Ex_Wood2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood2.Placed = False
        Me.Ex_Wood2.PlacedLeft = 0
        Me.Ex_Wood2.PlacedLevel = CType(0, Short)
        Me.Ex_Wood2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood2.PlacedTop = 0
        Me.Ex_Wood2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood2.Size = CType(New System.Drawing.Size(115, 36), System.Drawing.Size)
        Me.Ex_Wood2.StackOnLevel = CType(0, Short)
        Me.Ex_Wood2.TabIndex = 175
        Me.Ex_Wood2.Tag = "2"
        Me.Ex_Wood2.TileBottom = 0
        Me.Ex_Wood2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Wood2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood2.VeritcalPosition = 0
        Me.Ex_Wood2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Location = New System.Drawing.Point(34, 166)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(82, 13)
        Me.Label206.TabIndex = 174
        Me.Label206.Text = """030"" (30cm  h)"
        '
        'Ex_Wood6
        '
        Me.Ex_Wood6.ACADColor = "999"
        Me.Ex_Wood6.BackColor = System.Drawing.Color.White
        Me.Ex_Wood6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood6.Caption = ""
        Me.Ex_Wood6.Complete = False
        Me.Ex_Wood6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood6.Imported = False
        Me.Ex_Wood6.Index = CType(0, Short)
        Me.Ex_Wood6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood6.Level = CType(0, Short)
        Me.Ex_Wood6.Location = CType(New System.Drawing.Point(149, 119), System.Drawing.Point)
        Me.Ex_Wood6.Name = "Ex_Wood6"
        Me.Ex_Wood6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood6.PartNumber = Nothing
        Me.Ex_Wood6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood6.Picture = Nothing
        Me.Ex_Wood6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood6.Placed = False
        Me.Ex_Wood6.PlacedLeft = 0
        Me.Ex_Wood6.PlacedLevel = CType(0, Short)
        Me.Ex_Wood6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood6.PlacedTop = 0
        Me.Ex_Wood6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Wood6.Size = CType(New System.Drawing.Size(115, 72), System.Drawing.Size)
        Me.Ex_Wood6.StackOnLevel = CType(0, Short)
        Me.Ex_Wood6.TabIndex = 173
        Me.Ex_Wood6.Tag = "6"
        Me.Ex_Wood6.TileBottom = 0
        Me.Ex_Wood6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Wood6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood6.VeritcalPosition = 0
        Me.Ex_Wood6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Location = New System.Drawing.Point(165, 192)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(82, 13)
        Me.Label199.TabIndex = 172
        Me.Label199.Text = """060"" (61cm  h)"
        '
        'Ex_Wood3
        '
        Me.Ex_Wood3.ACADColor = "999"
        Me.Ex_Wood3.BackColor = System.Drawing.Color.White
        Me.Ex_Wood3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Wood3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood3.Caption = ""
        Me.Ex_Wood3.Complete = False
        Me.Ex_Wood3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood3.Imported = False
        Me.Ex_Wood3.Index = CType(0, Short)
        Me.Ex_Wood3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood3.Level = CType(0, Short)
        Me.Ex_Wood3.Location = CType(New System.Drawing.Point(18, 188), System.Drawing.Point)
        Me.Ex_Wood3.Name = "Ex_Wood3"
        Me.Ex_Wood3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood3.PartNumber = Nothing
        Me.Ex_Wood3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood3.Picture = Nothing
        Me.Ex_Wood3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood3.Placed = False
        Me.Ex_Wood3.PlacedLeft = 0
        Me.Ex_Wood3.PlacedLevel = CType(0, Short)
        Me.Ex_Wood3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood3.PlacedTop = 0
        Me.Ex_Wood3.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Wood3.Size = CType(New System.Drawing.Size(115, 45), System.Drawing.Size)
        Me.Ex_Wood3.StackOnLevel = CType(0, Short)
        Me.Ex_Wood3.TabIndex = 167
        Me.Ex_Wood3.Tag = "3"
        Me.Ex_Wood3.TileBottom = 0
        Me.Ex_Wood3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Wood3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood3.VeritcalPosition = 0
        Me.Ex_Wood3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'EX_Wood1
        '
        Me.EX_Wood1.ACADColor = "999"
        Me.EX_Wood1.BackColor = System.Drawing.Color.White
        Me.EX_Wood1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EX_Wood1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EX_Wood1.ButtonColor = System.Drawing.Color.White
        Me.EX_Wood1.Caption = ""
        Me.EX_Wood1.Complete = False
        Me.EX_Wood1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.EX_Wood1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.EX_Wood1.Imported = False
        Me.EX_Wood1.Index = CType(0, Short)
        Me.EX_Wood1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.EX_Wood1.Level = CType(0, Short)
        Me.EX_Wood1.Location = CType(New System.Drawing.Point(18, 74), System.Drawing.Point)
        Me.EX_Wood1.Name = "EX_Wood1"
        Me.EX_Wood1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.EX_Wood1.PartNumber = Nothing
        Me.EX_Wood1.Patterns = TormeNex.TilePatterns.None
        Me.EX_Wood1.Picture = Nothing
        Me.EX_Wood1.Place_Type = TormeNex.TileTypes.None_PT
        Me.EX_Wood1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.EX_Wood1.Placed = False
        Me.EX_Wood1.PlacedLeft = 0
        Me.EX_Wood1.PlacedLevel = CType(0, Short)
        Me.EX_Wood1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.EX_Wood1.PlacedTop = 0
        Me.EX_Wood1.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.EX_Wood1.Size = CType(New System.Drawing.Size(115, 28), System.Drawing.Size)
        Me.EX_Wood1.StackOnLevel = CType(0, Short)
        Me.EX_Wood1.TabIndex = 166
        Me.EX_Wood1.Tag = "1"
        Me.EX_Wood1.TileBottom = 0
        Me.EX_Wood1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.EX_Wood1.TileHeight = TormeNex.TileHeights.TH_23
        Me.EX_Wood1.Type = TormeNex.TileTypes.None_PT
        Me.EX_Wood1.VeritcalPosition = 0
        Me.EX_Wood1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Wood0
        '
        Me.Ex_Wood0.ACADColor = "999"
        Me.Ex_Wood0.BackColor = System.Drawing.Color.White
        Me.Ex_Wood0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_Wood0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood0.Caption = ""
        Me.Ex_Wood0.Complete = False
        Me.Ex_Wood0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Wood0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Wood0.Imported = False
        Me.Ex_Wood0.Index = CType(0, Short)
        Me.Ex_Wood0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Wood0.Level = CType(0, Short)
        Me.Ex_Wood0.Location = CType(New System.Drawing.Point(18, 31), System.Drawing.Point)
        Me.Ex_Wood0.Name = "Ex_Wood0"
        Me.Ex_Wood0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood0.PartNumber = Nothing
        Me.Ex_Wood0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Wood0.Picture = Nothing
        Me.Ex_Wood0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Wood0.Placed = False
        Me.Ex_Wood0.PlacedLeft = 0
        Me.Ex_Wood0.PlacedLevel = CType(0, Short)
        Me.Ex_Wood0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Wood0.PlacedTop = 0
        Me.Ex_Wood0.PowerConfiguration = TormeNex.PowerConfigurations.None
        Me.Ex_Wood0.Size = CType(New System.Drawing.Size(115, 18), System.Drawing.Size)
        Me.Ex_Wood0.StackOnLevel = CType(0, Short)
        Me.Ex_Wood0.TabIndex = 165
        Me.Ex_Wood0.Tag = "0"
        Me.Ex_Wood0.TileBottom = 0
        Me.Ex_Wood0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Wood0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Wood0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Wood0.VeritcalPosition = 0
        Me.Ex_Wood0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage5)
        Me.Tab_Page4.Controls.Add(Me.TabPage3)
        Me.Tab_Page4.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(53, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.ShowToolTips = True
        Me.Tab_Page4.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page4.TabIndex = 84
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'Ex_Standard5
        '
        Me.Ex_Standard5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Standard5.Image = My.Resources.Resources.standard150
        Me.Ex_Standard5.Location = New System.Drawing.Point(113, 210)
        Me.Ex_Standard5.Name = "Ex_Standard5"
        Me.Ex_Standard5.Size = New System.Drawing.Size(56, 93)
        Me.Ex_Standard5.TabIndex = 98
        Me.Ex_Standard5.TabStop = False
        Me.Ex_Standard5.Tag = "5"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(100, 310)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(82, 14)
        Me.Label123.TabIndex = 97
        Me.Label123.Text = """15"" (152cm  h)"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage19
        '
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Label151)
        Me.TabPage19.Controls.Add(Me.Ex_Metal14)
        Me.TabPage19.Controls.Add(Me.Ex_Metal12)
        Me.TabPage19.Controls.Add(Me.Ex_Metal10)
        Me.TabPage19.Controls.Add(Me.Ex_Metal8)
        Me.TabPage19.Controls.Add(Me.Ex_Metal6)
        Me.TabPage19.Controls.Add(Me.Ex_Metal5)
        Me.TabPage19.Controls.Add(Me.Ex_Metal3)
        Me.TabPage19.Controls.Add(Me.Ex_Metal2)
        Me.TabPage19.Controls.Add(Me.Ex_Metal1)
        Me.TabPage19.Controls.Add(Me.Ex_Metal0)
        Me.TabPage19.Controls.Add(Me.Label64)
        Me.TabPage19.Controls.Add(Me.Label66)
        Me.TabPage19.Controls.Add(Me.Label67)
        Me.TabPage19.Controls.Add(Me.Label68)
        Me.TabPage19.Controls.Add(Me.Label69)
        Me.TabPage19.Controls.Add(Me.Label70)
        Me.TabPage19.Controls.Add(Me.Label71)
        Me.TabPage19.Controls.Add(Me.Label72)
        Me.TabPage19.Controls.Add(Me.Label73)
        Me.TabPage19.Controls.Add(Me.Label74)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(302, 349)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "MKEM"
        Me.TabPage19.ToolTipText = "Acoustic Elements (MKES)"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Location = New System.Drawing.Point(31, 312)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(82, 13)
        Me.Label151.TabIndex = 191
        Me.Label151.Text = """045"" (46cm  h)"
        '
        'Ex_Metal14
        '
        Me.Ex_Metal14.ACADColor = "999"
        Me.Ex_Metal14.BackColor = System.Drawing.Color.White
        Me.Ex_Metal14.BackgroundImage = My.Resources.Resources.Metal
        Me.Ex_Metal14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal14.ButtonColor = System.Drawing.Color.White
        Me.Ex_Metal14.Caption = ""
        Me.Ex_Metal14.Complete = False
        Me.Ex_Metal14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal14.Imported = False
        Me.Ex_Metal14.Index = CType(0, Short)
        Me.Ex_Metal14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal14.Level = CType(0, Short)
        Me.Ex_Metal14.Location = CType(New System.Drawing.Point(18, 258), System.Drawing.Point)
        Me.Ex_Metal14.Name = "Ex_Metal14"
        Me.Ex_Metal14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal14.PartNumber = Nothing
        Me.Ex_Metal14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal14.Picture = My.Resources.Resources.Metal
        Me.Ex_Metal14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal14.Placed = False
        Me.Ex_Metal14.PlacedLeft = 0
        Me.Ex_Metal14.PlacedLevel = CType(0, Short)
        Me.Ex_Metal14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal14.PlacedTop = 0
        Me.Ex_Metal14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal14.Size = CType(New System.Drawing.Size(115, 54), System.Drawing.Size)
        Me.Ex_Metal14.StackOnLevel = CType(0, Short)
        Me.Ex_Metal14.TabIndex = 192
        Me.Ex_Metal14.Tag = "14"
        Me.Ex_Metal14.TileBottom = 0
        Me.Ex_Metal14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Metal14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal14.VeritcalPosition = 0
        Me.Ex_Metal14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal12
        '
        Me.Ex_Metal12.ACADColor = "999"
        Me.Ex_Metal12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal12.BackgroundImage = CType(resources.GetObject("Ex_Metal12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal12.Caption = ""
        Me.Ex_Metal12.Complete = False
        Me.Ex_Metal12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal12.Imported = False
        Me.Ex_Metal12.Index = CType(0, Short)
        Me.Ex_Metal12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal12.Level = CType(0, Short)
        Me.Ex_Metal12.Location = CType(New System.Drawing.Point(280, 177), System.Drawing.Point)
        Me.Ex_Metal12.Name = "Ex_Metal12"
        Me.Ex_Metal12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal12.PartNumber = Nothing
        Me.Ex_Metal12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal12.Picture = CType(resources.GetObject("Ex_Metal12.Picture"), System.Drawing.Image)
        Me.Ex_Metal12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal12.Placed = False
        Me.Ex_Metal12.PlacedLeft = 0
        Me.Ex_Metal12.PlacedLevel = CType(0, Short)
        Me.Ex_Metal12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal12.PlacedTop = 0
        Me.Ex_Metal12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal12.Size = CType(New System.Drawing.Size(115, 135), System.Drawing.Size)
        Me.Ex_Metal12.StackOnLevel = CType(0, Short)
        Me.Ex_Metal12.TabIndex = 183
        Me.Ex_Metal12.Tag = "12"
        Me.Ex_Metal12.TileBottom = 0
        Me.Ex_Metal12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Metal12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal12.VeritcalPosition = 0
        Me.Ex_Metal12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal10
        '
        Me.Ex_Metal10.ACADColor = "999"
        Me.Ex_Metal10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal10.BackgroundImage = CType(resources.GetObject("Ex_Metal10.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal10.Caption = ""
        Me.Ex_Metal10.Complete = False
        Me.Ex_Metal10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal10.Imported = False
        Me.Ex_Metal10.Index = CType(0, Short)
        Me.Ex_Metal10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal10.Level = CType(0, Short)
        Me.Ex_Metal10.Location = CType(New System.Drawing.Point(280, 31), System.Drawing.Point)
        Me.Ex_Metal10.Name = "Ex_Metal10"
        Me.Ex_Metal10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal10.PartNumber = Nothing
        Me.Ex_Metal10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal10.Picture = CType(resources.GetObject("Ex_Metal10.Picture"), System.Drawing.Image)
        Me.Ex_Metal10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal10.Placed = False
        Me.Ex_Metal10.PlacedLeft = 0

    End Sub
End Class
