Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabPage37.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        CType(Me.Ex_ArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProperty.SuspendLayout()
        Me.tlbPanelType.SuspendLayout()
        Me.Tab_Page6.SuspendLayout()
        Me.Tab_Page14.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.ex_WoodPower_FS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_WoodPower_FS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_WoodPower_FS9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage40.SuspendLayout()
        CType(Me.Ex_Fabric_FloorFlush35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlush29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlush41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlush20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage41.SuspendLayout()
        CType(Me.Ex_Fabric_FloorFlushCW35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlushCW29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlushCW41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlushCW20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.Acoustic.SuspendLayout()
        Me.TabPage38.SuspendLayout()
        CType(Me.Ex_Acoustic_FloorFlush35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlush29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlush20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlush41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.mnuMain.SuspendLayout()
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
        'Label290
        '
        Me.Label290.Location = New System.Drawing.Point(11, 145)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(56, 28)
        Me.Label290.TabIndex = 42
        Me.Label290.Text = "  ""045"" (46cm  h)"
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.Silver
        Me.Label289.Location = New System.Drawing.Point(0, 133)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(270, 1)
        Me.Label289.TabIndex = 41
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Location = New System.Drawing.Point(48, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(82, 13)
        Me.Label61.TabIndex = 76
        Me.Label61.Text = """040"" (38cm  h)"
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(11, 40)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(56, 28)
        Me.Label127.TabIndex = 38
        Me.Label127.Text = "  ""025"" (23cm  h)"
        '
        'Ex_AddFrame_25
        '
        Me.Ex_AddFrame_25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_25.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_25.Location = New System.Drawing.Point(121, 46)
        Me.Ex_AddFrame_25.Name = "Ex_AddFrame_25"
        Me.Ex_AddFrame_25.Size = New System.Drawing.Size(56, 16)
        Me.Ex_AddFrame_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_25.TabIndex = 36
        Me.Ex_AddFrame_25.TabStop = False
        Me.Ex_AddFrame_25.Tag = "7"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(48, 192)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(82, 13)
        Me.Label52.TabIndex = 78
        Me.Label52.Text = """060"" (61cm  h)"
        '
        'Ex_DoubleArchGlazedSymmetric24
        '
        Me.Ex_DoubleArchGlazedSymmetric24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazedSymmetric24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazedSymmetric24.Image = CType(resources.GetObject("Ex_DoubleArchGlazedSymmetric24.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazedSymmetric24.Location = New System.Drawing.Point(32, 116)
        Me.Ex_DoubleArchGlazedSymmetric24.Name = "Ex_DoubleArchGlazedSymmetric24"
        Me.Ex_DoubleArchGlazedSymmetric24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleArchGlazedSymmetric24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazedSymmetric24.TabIndex = 77
        Me.Ex_DoubleArchGlazedSymmetric24.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric24.Tag = "6"
        '
        'TabG_13
        '
        Me.TabG_13.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_13.BackgroundImage = CType(resources.GetObject("TabG_13.BackgroundImage"), System.Drawing.Image)
        Me.TabG_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_13.FlatAppearance.BorderSize = 2
        Me.TabG_13.Location = New System.Drawing.Point(548, 0)
        Me.TabG_13.Name = "TabG_13"
        Me.TabG_13.Size = New System.Drawing.Size(58, 30)
        Me.TabG_13.TabIndex = 88
        Me.TabG_13.Tag = "13"
        Me.ToolTip.SetToolTip(Me.TabG_13, "Metal Elements(MKEM,  MKEMFS, MKEMFC)")
        Me.TabG_13.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Silver
        Me.Label121.Location = New System.Drawing.Point(0, 75)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(270, 1)
        Me.Label121.TabIndex = 35
        '
        'TabG_3
        '
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.Location = New System.Drawing.Point(490, 30)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(58, 30)
        Me.TabG_3.TabIndex = 4
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Whiteboard Elements (MKEWNT, MKEWNN)")
        Me.TabG_3.UseVisualStyleBackColor = True
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(19, 8)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(38, 13)
        Me.Label250.TabIndex = 34
        Me.Label250.Text = "Height"
        '
        'Ex_DoubleArchGlazedSymmetric15
        '
        Me.Ex_DoubleArchGlazedSymmetric15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazedSymmetric15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazedSymmetric15.Image = CType(resources.GetObject("Ex_DoubleArchGlazedSymmetric15.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazedSymmetric15.Location = New System.Drawing.Point(32, 47)
        Me.Ex_DoubleArchGlazedSymmetric15.Name = "Ex_DoubleArchGlazedSymmetric15"
        Me.Ex_DoubleArchGlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleArchGlazedSymmetric15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazedSymmetric15.TabIndex = 75
        Me.Ex_DoubleArchGlazedSymmetric15.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric15.Tag = "3"
        '
        'TabG_10
        '
        Me.TabG_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_10.BackgroundImage = CType(resources.GetObject("TabG_10.BackgroundImage"), System.Drawing.Image)
        Me.TabG_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_10.FlatAppearance.BorderSize = 2
        Me.TabG_10.Location = New System.Drawing.Point(432, 0)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(58, 30)
        Me.TabG_10.TabIndex = 10
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Fabric Elements (MKEN, MKENC, MKENFS, MKENFC)")
        Me.TabG_10.UseVisualStyleBackColor = True
        '
        'Ex_DoubleArchGlazedSymmetric30
        '
        Me.Ex_DoubleArchGlazedSymmetric30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazedSymmetric30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazedSymmetric30.Image = CType(resources.GetObject("Ex_DoubleArchGlazedSymmetric30.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazedSymmetric30.Location = New System.Drawing.Point(32, 213)
        Me.Ex_DoubleArchGlazedSymmetric30.Name = "Ex_DoubleArchGlazedSymmetric30"
        Me.Ex_DoubleArchGlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleArchGlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazedSymmetric30.TabIndex = 79
        Me.Ex_DoubleArchGlazedSymmetric30.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric30.Tag = "8"
        '
        'TabG_12
        '
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_12.FlatAppearance.BorderSize = 2
        Me.TabG_12.Location = New System.Drawing.Point(606, 30)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(58, 30)
        Me.TabG_12.TabIndex = 194
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Laminate Elements (MKEAFS, MKEAFC)")
        Me.TabG_12.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(36, 4)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(242, 28)
        Me.Label47.TabIndex = 83
        Me.Label47.Text = "Symmetric Dounble Architectural Glazed Elements                                 (MKEGDW)"
        '
        'Ex_DoubleArchGlazed24
        '
        Me.Ex_DoubleArchGlazed24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazed24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazed24.Image = CType(resources.GetObject("Ex_DoubleArchGlazed24.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazed24.Location = New System.Drawing.Point(33, 125)
        Me.Ex_DoubleArchGlazed24.Name = "Ex_DoubleArchGlazed24"
        Me.Ex_DoubleArchGlazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleArchGlazed24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazed24.TabIndex = 71
        Me.Ex_DoubleArchGlazed24.TabStop = False
        Me.Ex_DoubleArchGlazed24.Tag = "6"
        '
        'Ex_ArchDoubleGlazedCorridor15
        '
        Me.Ex_ArchDoubleGlazedCorridor15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor15.Image = CType(resources.GetObject("Ex_ArchDoubleGlazedCorridor15.Image"), System.Drawing.Image)
        Me.Ex_ArchDoubleGlazedCorridor15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchDoubleGlazedCorridor15.Name = "Ex_ArchDoubleGlazedCorridor15"
        Me.Ex_ArchDoubleGlazedCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchDoubleGlazedCorridor15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchDoubleGlazedCorridor15.TabIndex = 84
        Me.Ex_ArchDoubleGlazedCorridor15.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor15.Tag = "3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(48, 308)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(82, 13)
        Me.Label51.TabIndex = 80
        Me.Label51.Text = """080"" (76cm  h)"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Location = New System.Drawing.Point(165, 126)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(82, 13)
        Me.Label136.TabIndex = 87
        Me.Label136.Text = """060"" (61cm  h)"
        '
        'TabG_14
        '
        Me.TabG_14.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_14.BackgroundImage = CType(resources.GetObject("TabG_14.BackgroundImage"), System.Drawing.Image)
        Me.TabG_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_14.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_14.FlatAppearance.BorderSize = 2
        Me.TabG_14.Location = New System.Drawing.Point(663, 0)
        Me.TabG_14.Name = "TabG_14"
        Me.TabG_14.Size = New System.Drawing.Size(58, 30)
        Me.TabG_14.TabIndex = 89
        Me.TabG_14.Tag = "14"
        Me.ToolTip.SetToolTip(Me.TabG_14, "Wood Power / Communication Elements (MIKEED, MIKDF)")
        Me.TabG_14.UseVisualStyleBackColor = True
        '
        'lblAddOnNumber45
        '
        Me.lblAddOnNumber45.AutoSize = True
        Me.lblAddOnNumber45.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber45.Location = New System.Drawing.Point(235, 159)
        Me.lblAddOnNumber45.Name = "lblAddOnNumber45"
        Me.lblAddOnNumber45.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber45.TabIndex = 45
        Me.lblAddOnNumber45.Tag = "6"
        Me.lblAddOnNumber45.Text = "0"
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Location = New System.Drawing.Point(24, 7)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(245, 31)
        Me.Label142.TabIndex = 91
        Me.Label142.Text = "Symmetric Double Architectural Glazed Elements -               Corridor Width (MKEGDCW)"
        '
        'Ex_AddFrame_45
        '
        Me.Ex_AddFrame_45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_45.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_45.Location = New System.Drawing.Point(121, 151)
        Me.Ex_AddFrame_45.Name = "Ex_AddFrame_45"
        Me.Ex_AddFrame_45.Size = New System.Drawing.Size(56, 28)
        Me.Ex_AddFrame_45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_45.TabIndex = 39
        Me.Ex_AddFrame_45.TabStop = False
        Me.Ex_AddFrame_45.Tag = "6"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(235, 8)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(14, 13)
        Me.Label292.TabIndex = 44
        Me.Label292.Text = "#"
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Silver
        Me.Label291.Location = New System.Drawing.Point(220, 1)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(1, 310)
        Me.Label291.TabIndex = 43
        '
        'Ex_DoubleGlazedCorridor2
        '
        Me.Ex_DoubleGlazedCorridor2.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor2.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor2.BackgroundImage = CType(resources.GetObject("Ex_DoubleGlazedCorridor2.BackgroundImage"), System.Drawing.Image)
        Me.Ex_DoubleGlazedCorridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor2.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor2.Caption = ""
        Me.Ex_DoubleGlazedCorridor2.Complete = False
        Me.Ex_DoubleGlazedCorridor2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor2.Imported = False
        Me.Ex_DoubleGlazedCorridor2.Index = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor2.Level = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor2.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleGlazedCorridor2.Name = "Ex_DoubleGlazedCorridor2"
        Me.Ex_DoubleGlazedCorridor2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor2.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor2.Picture = CType(resources.GetObject("Ex_DoubleGlazedCorridor2.Picture"), System.Drawing.Image)
        Me.Ex_DoubleGlazedCorridor2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedCorridor2.Placed = False
        Me.Ex_DoubleGlazedCorridor2.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor2.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor2.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedCorridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazedCorridor2.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor2.TabIndex = 175
        Me.Ex_DoubleGlazedCorridor2.Tag = "2"
        Me.Ex_DoubleGlazedCorridor2.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_DoubleGlazedCorridor2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor2.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedCorridor14
        '
        Me.Ex_DoubleGlazedCorridor14.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor14.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor14.BackgroundImage = My.Resources.Resources.Glazed_Frost_15
        Me.Ex_DoubleGlazedCorridor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor14.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor14.Caption = ""
        Me.Ex_DoubleGlazedCorridor14.Complete = False
        Me.Ex_DoubleGlazedCorridor14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor14.Imported = False
        Me.Ex_DoubleGlazedCorridor14.Index = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor14.Level = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor14.Location = New System.Drawing.Point(18, 128)
        Me.Ex_DoubleGlazedCorridor14.Name = "Ex_DoubleGlazedCorridor14"
        Me.Ex_DoubleGlazedCorridor14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor14.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor14.Picture = My.Resources.Resources.Glazed_Frost_15
        Me.Ex_DoubleGlazedCorridor14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedCorridor14.Placed = False
        Me.Ex_DoubleGlazedCorridor14.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor14.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor14.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedCorridor14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_DoubleGlazedCorridor14.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor14.TabIndex = 188
        Me.Ex_DoubleGlazedCorridor14.Tag = "14"
        Me.Ex_DoubleGlazedCorridor14.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_DoubleGlazedCorridor14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor14.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Ex_DoubleGlazedCorridor14)
        Me.TabPage4.Controls.Add(Me.Label198)
        Me.TabPage4.Controls.Add(Me.Label191)
        Me.TabPage4.Controls.Add(Me.Label190)
        Me.TabPage4.Controls.Add(Me.Label189)
        Me.TabPage4.Controls.Add(Me.Label181)
        Me.TabPage4.Controls.Add(Me.Label182)
        Me.TabPage4.Controls.Add(Me.Label287)
        Me.TabPage4.Controls.Add(Me.Ex_DoubleGlazedCorridor6)
        Me.TabPage4.Controls.Add(Me.Ex_DoubleGlazedCorridor3)
        Me.TabPage4.Controls.Add(Me.Ex_DoubleGlazedCorridor8)
        Me.TabPage4.Controls.Add(Me.Ex_DoubleGlazedCorridor5)
        Me.TabPage4.Controls.Add(Me.Ex_DoubleGlazedCorridor2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(302, 349)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "MKETDCW"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Location = New System.Drawing.Point(165, 98)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(82, 13)
        Me.Label198.TabIndex = 91
        Me.Label198.Text = """040"" (38cm  h)"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Location = New System.Drawing.Point(165, 311)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(82, 13)
        Me.Label191.TabIndex = 93
        Me.Label191.Text = """060"" (61cm  h)"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Location = New System.Drawing.Point(34, 90)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(82, 13)
        Me.Label190.TabIndex = 101
        Me.Label190.Text = """030"" (30cm  h)"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Location = New System.Drawing.Point(34, 311)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(82, 13)
        Me.Label189.TabIndex = 95
        Me.Label189.Text = """080"" (76cm  h)"
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Location = New System.Drawing.Point(47, 7)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(185, 33)
        Me.Label181.TabIndex = 99
        Me.Label181.Text = "Symmetric Double  Glazed Elements -        Corridor Width (MKETDCW)"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Location = New System.Drawing.Point(165, 194)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(82, 13)
        Me.Label182.TabIndex = 103
        Me.Label182.Text = """050"" (53cm  h)"
        Me.Label182.UseWaitCursor = True
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Location = New System.Drawing.Point(34, 185)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(82, 13)
        Me.Label287.TabIndex = 187
        Me.Label287.Text = """045"" (46cm  h)"
        '
        'Ex_DoubleGlazedCorridor6
        '
        Me.Ex_DoubleGlazedCorridor6.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor6.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor6.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor6.Caption = ""
        Me.Ex_DoubleGlazedCorridor6.Complete = False
        Me.Ex_DoubleGlazedCorridor6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor6.Imported = False
        Me.Ex_DoubleGlazedCorridor6.Index = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor6.Level = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor6.Location = New System.Drawing.Point(149, 234)
        Me.Ex_DoubleGlazedCorridor6.Name = "Ex_DoubleGlazedCorridor6"
        Me.Ex_DoubleGlazedCorridor6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor6.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor6.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedCorridor6.Placed = False
        Me.Ex_DoubleGlazedCorridor6.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor6.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor6.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedCorridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazedCorridor6.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor6.TabIndex = 179
        Me.Ex_DoubleGlazedCorridor6.Tag = "6"
        Me.Ex_DoubleGlazedCorridor6.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_DoubleGlazedCorridor6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor6.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedCorridor3
        '
        Me.Ex_DoubleGlazedCorridor3.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor3.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor3.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor3.Caption = ""
        Me.Ex_DoubleGlazedCorridor3.Complete = False
        Me.Ex_DoubleGlazedCorridor3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor3.Imported = False
        Me.Ex_DoubleGlazedCorridor3.Index = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor3.Level = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor3.Location = New System.Drawing.Point(149, 50)
        Me.Ex_DoubleGlazedCorridor3.Name = "Ex_DoubleGlazedCorridor3"
        Me.Ex_DoubleGlazedCorridor3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor3.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor3.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedCorridor3.Placed = False
        Me.Ex_DoubleGlazedCorridor3.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor3.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor3.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedCorridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazedCorridor3.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor3.TabIndex = 178
        Me.Ex_DoubleGlazedCorridor3.Tag = "3"
        Me.Ex_DoubleGlazedCorridor3.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_DoubleGlazedCorridor3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor3.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedCorridor8
        '
        Me.Ex_DoubleGlazedCorridor8.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor8.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor8.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor8.Caption = ""
        Me.Ex_DoubleGlazedCorridor8.Complete = False
        Me.Ex_DoubleGlazedCorridor8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor8.Imported = False
        Me.Ex_DoubleGlazedCorridor8.Index = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor8.Level = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleGlazedCorridor8.Name = "Ex_DoubleGlazedCorridor8"
        Me.Ex_DoubleGlazedCorridor8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor8.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor8.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedCorridor8.Placed = False
        Me.Ex_DoubleGlazedCorridor8.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor8.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor8.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedCorridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazedCorridor8.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor8.TabIndex = 177
        Me.Ex_DoubleGlazedCorridor8.Tag = "8"
        Me.Ex_DoubleGlazedCorridor8.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_DoubleGlazedCorridor8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor8.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedCorridor5
        '
        Me.Ex_DoubleGlazedCorridor5.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor5.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor5.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor5.Caption = ""
        Me.Ex_DoubleGlazedCorridor5.Complete = False
        Me.Ex_DoubleGlazedCorridor5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor5.Imported = False
        Me.Ex_DoubleGlazedCorridor5.Index = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor5.Level = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor5.Location = New System.Drawing.Point(149, 128)
        Me.Ex_DoubleGlazedCorridor5.Name = "Ex_DoubleGlazedCorridor5"
        Me.Ex_DoubleGlazedCorridor5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor5.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor5.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_DoubleGlazedCorridor5.Placed = False
        Me.Ex_DoubleGlazedCorridor5.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor5.PlacedLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor5.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazedCorridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazedCorridor5.StackOnLevel = CType(0, Short)
        Me.Ex_DoubleGlazedCorridor5.TabIndex = 176
        Me.Ex_DoubleGlazedCorridor5.Tag = "5"
        Me.Ex_DoubleGlazedCorridor5.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_DoubleGlazedCorridor5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor5.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'TabG_9
        '
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Location = New System.Drawing.Point(490, 0)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(58, 30)
        Me.TabG_9.TabIndex = 42
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Architectural Elements (MKER, MKERC, MKERFS, MKERFC)")
        Me.TabG_9.UseVisualStyleBackColor = True
        '
        'lblAddOnNumber60
        '
        Me.lblAddOnNumber60.AutoSize = True
        Me.lblAddOnNumber60.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber60.Location = New System.Drawing.Point(235, 212)
        Me.lblAddOnNumber60.Name = "lblAddOnNumber60"
        Me.lblAddOnNumber60.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber60.TabIndex = 33
        Me.lblAddOnNumber60.Tag = "4"
        Me.lblAddOnNumber60.Text = "0"
        '
        'TabG_4
        '
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"), System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_4.FlatAppearance.BorderSize = 2
        Me.TabG_4.Location = New System.Drawing.Point(606, 0)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(58, 30)
        Me.TabG_4.TabIndex = 61
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Wood Elements (MKEWD, MKEWDC)")
        Me.TabG_4.UseVisualStyleBackColor = True
        '
        'TabG_11
        '
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Location = New System.Drawing.Point(432, 30)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(58, 30)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Glazed Elements (MKETCW, MKETDCW)")
        Me.TabG_11.UseVisualStyleBackColor = True
        '
        'TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Location = New System.Drawing.Point(548, 30)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(58, 30)
        Me.TabG_2.TabIndex = 44
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Accessory  Element (MKEL)")
        Me.TabG_2.UseVisualStyleBackColor = True
        '
        'TabG_1
        '
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Location = New System.Drawing.Point(374, 0)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(58, 30)
        Me.TabG_1.TabIndex = 3
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Acoustic Elements (MKES, MKESFS)")
        Me.TabG_1.UseVisualStyleBackColor = True
        '
        'TabG_6
        '
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.BackgroundImage = CType(resources.GetObject("TabG_6.BackgroundImage"), System.Drawing.Image)
        Me.TabG_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Location = New System.Drawing.Point(687, 219)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(35, 72)
        Me.TabG_6.TabIndex = 31
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Panel Add-On (KPOW, KPOBW)")
        Me.TabG_6.UseVisualStyleBackColor = False
        '
        'TabG_5
        '
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImage = CType(resources.GetObject("TabG_5.BackgroundImage"), System.Drawing.Image)
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.Location = New System.Drawing.Point(687, 95)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(35, 72)
        Me.TabG_5.TabIndex = 14
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Panel Frames (KP_T, KP_S, KP_C, KP_L)")
        Me.TabG_5.UseVisualStyleBackColor = False
        '
        'TabG_8
        '
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.Location = New System.Drawing.Point(374, 30)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(58, 30)
        Me.TabG_8.TabIndex = 5
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Architechural Glazed Elements (MKEGCW, MKEGDCW)")
        Me.TabG_8.UseVisualStyleBackColor = True
        '
        'Ex_AddFrame_60
        '
        Me.Ex_AddFrame_60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_60.Location = New System.Drawing.Point(121, 200)
        Me.Ex_AddFrame_60.Name = "Ex_AddFrame_60"
        Me.Ex_AddFrame_60.Size = New System.Drawing.Size(56, 36)
        Me.Ex_AddFrame_60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_60.TabIndex = 32
        Me.Ex_AddFrame_60.TabStop = False
        Me.Ex_AddFrame_60.Tag = "4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(125, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "MKPOW"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 260)
        Me.Label5.Name = "Label5"
    End Sub

End Class
