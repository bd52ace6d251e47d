Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        CType(Me.Ex_Acoustic_FloorFlushCW41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlushCW35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlushCW20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage34.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.TabPage32.SuspendLayout()
        CType(Me.Ex_AddFrame_80B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Ex_AddFrame_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage37.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.Ex_ArchGlazed24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazed30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.Ex_ArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProperty.SuspendLayout()
        Me.tlbPanelType.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.pnlTopTrim.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        CType(Me.Ex_ArchGlazedCorridor15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        CType(Me.Ex_ArchGlazedCorridor14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedCorridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedCorridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        CType(Me.Ex_ArchDoubleGlazedCorridor14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGroup.SuspendLayout()
        CType(Me.Ex_AddFrame_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuPopupPanel
        '
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAllElements, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.mnuCMatchOutside2Inside, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(189, 220)
        '
        'mnuCPanel
        '
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.Size = New System.Drawing.Size(188, 22)
        Me.mnuCPanel.Text = "Panel Options"
        '
        'mnuCatalogView_Panel
        '
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(188, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(185, 6)
        '
        'mnuCRemoveTop
        '
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(188, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Add-On"
        '
        'mnuCRemoveAll
        '
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(188, 22)
        Me.mnuCRemoveAll.Text = "Remove All Add-On"
        '
        'mnuCClearAllElements
        '
        Me.mnuCClearAllElements.Image = CType(resources.GetObject("mnuCClearAllElements.Image"), System.Drawing.Image)
        Me.mnuCClearAllElements.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAllElements.Name = "mnuCClearAllElements"
        Me.mnuCClearAllElements.Size = New System.Drawing.Size(188, 22)
        Me.mnuCClearAllElements.Text = "Delete All Elements"
        '
        'mnuCClearAll
        '
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.Size = New System.Drawing.Size(188, 22)
        Me.mnuCClearAll.Text = "Clear All"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(185, 6)
        '
        'mnuCMatch
        '
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.Size = New System.Drawing.Size(188, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        '
        'mnuCMatchOutside2Inside
        '
        Me.mnuCMatchOutside2Inside.Image = CType(resources.GetObject("mnuCMatchOutside2Inside.Image"), System.Drawing.Image)
        Me.mnuCMatchOutside2Inside.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatchOutside2Inside.Name = "mnuCMatchOutside2Inside"
        Me.mnuCMatchOutside2Inside.Size = New System.Drawing.Size(188, 22)
        Me.mnuCMatchOutside2Inside.Text = "Match Outside to Inside"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(185, 6)
        '
        'mnuCProperties
        '
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(188, 22)
        Me.mnuCProperties.Text = "Properties"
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
        Me.Ex_Architectural_corridor14.PartNumber = Nothing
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
        Me.Ex_Architectural_corridor12.PartNumber = Nothing
        Me.Ex_Architectural_corridor12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor12.Picture = Nothing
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
        Me.Ex_Architectural_corridor10.PartNumber = Nothing
        Me.Ex_Architectural_corridor10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor10.Picture = Nothing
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
        Me.Ex_Architectural_corridor8.PartNumber = Nothing
        Me.Ex_Architectural_corridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor8.Picture = Nothing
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
        Me.Ex_Architectural_corridor6.PartNumber = Nothing
        Me.Ex_Architectural_corridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor6.Picture = Nothing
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
        Me.Ex_Architectural_corridor5.PartNumber = Nothing
        Me.Ex_Architectural_corridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor5.Picture = Nothing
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
        Me.Ex_Architectural_corridor0.PartNumber = Nothing
        Me.Ex_Architectural_corridor0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural_corridor0.Picture = Nothing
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
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Label124)
        Me.TabPage1.Controls.Add(Me.Label240)
        Me.TabPage1.Controls.Add(Me.Label239)
        Me.TabPage1.Controls.Add(Me.Label238)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label176)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO14)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO10)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO8)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO2)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO3)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO5)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(302, 349)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "MKEWNN"
        Me.TabPage1.ToolTipText = "Whiteboard No Tray (MKEWNN)"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(34, 213)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(82, 13)
        Me.Label124.TabIndex = 195
        Me.Label124.Text = """045"" (46cm  h)"
        Me.Label124.Visible = False
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Location = New System.Drawing.Point(165, 328)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(82, 13)
        Me.Label240.TabIndex = 88
        Me.Label240.Text = """090"" (91cm  h)"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Location = New System.Drawing.Point(165, 95)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(82, 13)
        Me.Label239.TabIndex = 86
        Me.Label239.Text = """050"" (53cm  h)"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Location = New System.Drawing.Point(34, 69)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(82, 13)
        Me.Label238.TabIndex = 84
        Me.Label238.Text = """030"" (30cm  h)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(34, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(82, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = """040"" (38cm  h)"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(60, 7)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(162, 13)
        Me.Label176.TabIndex = 78
        Me.Label176.Text = "Whiteboard No Tray (MKEWNN)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(34, 328)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = """080"" (76cm  h)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Location = New System.Drawing.Point(165, 192)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(82, 13)
        Me.Label60.TabIndex = 71
        Me.Label60.Text = """060"" (61cm  h)"
        '
        'Ex_WhiteboardNO14
        '
        Me.Ex_WhiteboardNO14.ACADColor = "999"
        Me.Ex_WhiteboardNO14.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO14.BackgroundImage = My.Resources.Resources.WhiteBoard
        Me.Ex_WhiteboardNO14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO14.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO14.Caption = ""
        Me.Ex_WhiteboardNO14.Complete = False
        Me.Ex_WhiteboardNO14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO14.Imported = False
        Me.Ex_WhiteboardNO14.Index = CType(0, Short)
        Me.Ex_WhiteboardNO14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO14.Level = CType(0, Short)
        Me.Ex_WhiteboardNO14.Location = New System.Drawing.Point(18, 156)
        Me.Ex_WhiteboardNO14.Name = "Ex_WhiteboardNO14"
        Me.Ex_WhiteboardNO14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO14.PartNumber = Nothing
        Me.Ex_WhiteboardNO14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_WhiteboardNO14.Picture = My.Resources.Resources.WhiteBoard
        Me.Ex_WhiteboardNO14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_WhiteboardNO14.Placed = False
        Me.Ex_WhiteboardNO14.PlacedLeft = 0
        Me.Ex_WhiteboardNO14.PlacedLevel = CType(0, Short)
        Me.Ex_WhiteboardNO14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO14.PlacedTop = 0
        Me.Ex_WhiteboardNO14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_WhiteboardNO14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_WhiteboardNO14.StackOnLevel = CType(0, Short)
        Me.Ex_WhiteboardNO14.TabIndex = 196
        Me.Ex_WhiteboardNO14.Tag = "14"
        Me.Ex_WhiteboardNO14.TileBottom = 0
        Me.Ex_WhiteboardNO14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_WhiteboardNO14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_WhiteboardNO14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_WhiteboardNO14.VeritcalPosition = 0
        Me.Ex_WhiteboardNO14.Visible = False
        Me.Ex_WhiteboardNO14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO10
        '
        Me.Ex_WhiteboardNO10.ACADColor = "999"
        Me.Ex_WhiteboardNO10.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_WhiteboardNO10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO10.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO10.Caption = ""
        Me.Ex_WhiteboardNO10.Complete = False
        Me.Ex_WhiteboardNO10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_WhiteboardNO10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO10.Imported = False
        Me.Ex_WhiteboardNO10.Index = CType(0, Short)
        Me.Ex_WhiteboardNO10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO10.Level = CType(0, Short)
    End Sub

End Class
