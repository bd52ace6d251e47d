Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Ex_GlasedCorridor5.StackOnLevel = CType(0, Short)
        Me.Ex_GlasedCorridor5.TabIndex = 181
        Me.Ex_GlasedCorridor5.Tag = "5"
        Me.Ex_GlasedCorridor5.TileBottom = 0
        Me.Ex_GlasedCorridor5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_GlasedCorridor5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_GlasedCorridor5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_GlasedCorridor5.VeritcalPosition = 0
        Me.Ex_GlasedCorridor5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_GlasedCorridor2.ACADColor = "999"
        Me.Ex_GlasedCorridor2.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_GlasedCorridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        'Ex_ArchDoubleGlazedCorridor24
        '
        Me.Ex_ArchDoubleGlazedCorridor24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor24.Image = CType(resources.GetObject("Ex_ArchDoubleGlazedCorridor24.Image"), System.Drawing.Image)
        Me.Ex_ArchDoubleGlazedCorridor24.Location = New System.Drawing.Point(18, 240)
        Me.Ex_ArchDoubleGlazedCorridor24.Name = "Ex_ArchDoubleGlazedCorridor24"
        Me.Ex_ArchDoubleGlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchDoubleGlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchDoubleGlazedCorridor24.TabIndex = 86
        Me.Ex_ArchDoubleGlazedCorridor24.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor24.Tag = "6"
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
        Me.Label103.Location = New System.Drawing.Point(165, 144)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(82, 13)
        Me.Label103.TabIndex = 89
        Me.Label103.Text = """080"" (76cm  h)"
        '
        'Ex_ArchDoubleGlazedCorridor30
        '
        Me.Ex_ArchDoubleGlazedCorridor30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor30.Image = CType(resources.GetObject("Ex_ArchDoubleGlazedCorridor30.Image"), System.Drawing.Image)
        Me.Ex_ArchDoubleGlazedCorridor30.Location = New System.Drawing.Point(149, 50)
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
        Me.StatusBar.Location = New System.Drawing.Point(0, 488)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(884, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 164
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
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(45, 19)
        '
        'stbFormate
        '
        Me.stbFormate.AutoSize = False
        Me.stbFormate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.stbFormate.Name = "stbFormate"
        Me.stbFormate.Size = New System.Drawing.Size(120, 19)
        Me.stbFormate.Text = "Flattened (Mandatory)"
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
        Me.MnuToolBar.Size = New System.Drawing.Size(898, 27)
        Me.MnuToolBar.TabIndex = 163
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(143, 6)
        '
        'mnuPowerType
        '
        Me.mnuPowerType.Image = CType(resources.GetObject("mnuPowerType.Image"), System.Drawing.Image)
        Me.mnuPowerType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPowerType.Name = "mnuPowerType"
        Me.mnuPowerType.Size = New System.Drawing.Size(146, 22)
        Me.mnuPowerType.Text = "Power Type"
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
        'mnuDefaultToTile
        '
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(188, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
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
        'mnuSIFTag5Color
        '
        Me.mnuSIFTag5Color.Checked = True
        Me.mnuSIFTag5Color.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag5Color.Name = "mnuSIFTag5Color"
        Me.mnuSIFTag5Color.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag5Color.Text = "SIF Tag5 = Color"
        '
        'mnuSIFTag5SideLevel
        '
        Me.mnuSIFTag5SideLevel.Name = "mnuSIFTag5SideLevel"
        Me.mnuSIFTag5SideLevel.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag5SideLevel.Text = "SIF Tag5 = Type + Side + Level"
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
        'mnuGraphic
        '
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Show Image"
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
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuImportPaneltype, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(884, 24)
        Me.mnuMain.TabIndex = 162
        '
        'mnuImportPaneltype
        '
        Me.mnuImportPaneltype.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuImport_Express, Me.mnuImport_SIF, Me.mnuImport_Project})
        Me.mnuImportPaneltype.Name = "mnuImportPaneltype"
        Me.mnuImportPaneltype.Size = New System.Drawing.Size(51, 20)
        Me.mnuImportPaneltype.Text = "&Import"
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
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Location = New System.Drawing.Point(169, 126)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(79, 13)
        Me.Label228.TabIndex = 66
        Me.Label228.Text = """060"" (76cm h)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(26, 6)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(216, 13)
        Me.Label43.TabIndex = 64
        Me.Label43.Text = "Acoustic Elements - Corridor Width (MKESC)"
        '
        'Ex_Acoustic_FloorFlushCW29
        '
        Me.Ex_Acoustic_FloorFlushCW29.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW29.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW29.Location = New System.Drawing.Point(151, 34)
        Me.Ex_Acoustic_FloorFlushCW29.Name = "Ex_Acoustic_FloorFlushCW29"
        Me.Ex_Acoustic_FloorFlushCW29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Acoustic_FloorFlushCW29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic_FloorFlushCW29.TabIndex = 65
        Me.Ex_Acoustic_FloorFlushCW29.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW29.Tag = "7"
        '
        'Ex_Acoustic_FloorFlushCW41
        '
        Me.Ex_Acoustic_FloorFlushCW41.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW41.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW41.Location = New System.Drawing.Point(151, 185)
        Me.Ex_Acoustic_FloorFlushCW41.Name = "Ex_Acoustic_FloorFlushCW41"
        Me.Ex_Acoustic_FloorFlushCW41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Acoustic_FloorFlushCW41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW41.TabIndex = 61
        Me.Ex_Acoustic_FloorFlushCW41.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW41.Tag = "11"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Location = New System.Drawing.Point(38, 314)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(79, 13)
        Me.Label230.TabIndex = 63
        Me.Label230.Text = """080"" (91cm h)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(26, 51)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 13)
        Me.Label31.TabIndex = 175
        Me.Label31.Text = """020"" (15cm  h) "
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.Location = New System.Drawing.Point(13, 10)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(276, 13)
        Me.Label231.TabIndex = 58
        Me.Label231.Text = "Acoustic Elements - Floor-Flush Corridor Width (MKESFC)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(27, 310)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 13)
        Me.Label27.TabIndex = 176
        Me.Label27.Text = """040"" (38cm  h)"
        '
        'Ex_Acoustic_FloorFlushCW35
        '
        Me.Ex_Acoustic_FloorFlushCW35.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW35.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW35.Location = New System.Drawing.Point(20, 203)
        Me.Ex_Acoustic_FloorFlushCW35.Name = "Ex_Acoustic_FloorFlushCW35"
        Me.Ex_Acoustic_FloorFlushCW35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Acoustic_FloorFlushCW35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW35.TabIndex = 60
        Me.Ex_Acoustic_FloorFlushCW35.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW35.Tag = "9"
        '
        'Ex_Acoustic_FloorFlushCW20
        '
        Me.Ex_Acoustic_FloorFlushCW20.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW20.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW20.Location = New System.Drawing.Point(20, 34)
        Me.Ex_Acoustic_FloorFlushCW20.Name = "Ex_Acoustic_FloorFlushCW20"
        Me.Ex_Acoustic_FloorFlushCW20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Acoustic_FloorFlushCW20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW20.TabIndex = 59
        Me.Ex_Acoustic_FloorFlushCW20.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW20.Tag = "4"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(158, 191)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(82, 13)
        Me.Label26.TabIndex = 177
        Me.Label26.Text = """060"" (61cm  h)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(158, 310)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 13)
        Me.Label22.TabIndex = 178
        Me.Label22.Text = """080"" (76cm  h)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(286, 310)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 13)
        Me.Label21.TabIndex = 179
        Me.Label21.Text = """120"" (114cm  h)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(289, 141)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 13)
        Me.Label20.TabIndex = 180
        Me.Label20.Text = """090"" (91cm  h)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(158, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 181
        Me.Label16.Text = """050"" (53cm  h)"
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed6)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed3)
        Me.TabPage34.Controls.Add(Me.Label163)
        Me.TabPage34.Controls.Add(Me.Label162)
        Me.TabPage34.Controls.Add(Me.Label161)
        Me.TabPage34.Controls.Add(Me.Label160)
        Me.TabPage34.Controls.Add(Me.Label158)
        Me.TabPage34.Controls.Add(Me.Label159)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed8)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed5)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed2)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(419, 352)
        Me.TabPage34.TabIndex = 3
        Me.TabPage34.Text = "MKETDS"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Ex_DoubleGlazed6
        '
        Me.Ex_DoubleGlazed6.ACADColor = "999"
    End Sub

End Class
