Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        'TabG_10
        Me.TabG_10.Location = New System.Drawing.Point(432, 0)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(58, 30)
        Me.TabG_10.TabIndex = 10
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Fabric Elements (MKEN, MKENC, MKENFS, MKENFC)")
        Me.TabG_10.UseVisualStyleBackColor = True
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(165, 194)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(82, 13)
        Me.Label118.TabIndex = 100
        Me.Label118.Text = """050"" (53cm  h)"
        'Ex_DoubleArchGlazedSymmetric15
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
        'Ex_DoubleArchGlazedSymmetric24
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
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Location = New System.Drawing.Point(48, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(82, 13)
        Me.Label61.TabIndex = 76
        Me.Label61.Text = """040"" (38cm  h)"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(48, 192)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(82, 13)
        Me.Label52.TabIndex = 78
        Me.Label52.Text = """060"" (61cm  h)"
        'TabG_13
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
        'Ex_DoubleArchGlazedSymmetric30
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
        'Label142
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Location = New System.Drawing.Point(24, 7)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(245, 31)
        Me.Label142.TabIndex = 91
        Me.Label142.Text = "Symmetric Double Architectural Glazed Elements -               Corridor Width (MKEGDCW)"
        'TabG_14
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
        'Label136
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Location = New System.Drawing.Point(34, 315)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(82, 13)
        Me.Label136.TabIndex = 87
        Me.Label136.Text = """060"" (61cm  h)"
        'TabG_12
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
        'Label47
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(36, 4)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(242, 28)
        Me.Label47.TabIndex = 83
        Me.Label47.Text = "Symmetric Dounble Architectural Glazed Elements                                 (MKEGDW)"
        'Ex_DoubleArchGlazed24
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
        'Ex_ArchDoubleGlazedCorridor15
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
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(48, 308)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(82, 13)
        Me.Label51.TabIndex = 80
        Me.Label51.Text = """080"" (76cm  h)"
        'TabPage13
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
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(34, 90)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(82, 13)
        Me.Label117.TabIndex = 98
        Me.Label117.Text = """030"" (30cm  h)"
        'Label168
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Location = New System.Drawing.Point(34, 311)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(82, 13)
        Me.Label168.TabIndex = 89
        Me.Label168.Text = """080"" (76cm  h)"
        'Label164
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Location = New System.Drawing.Point(22, 7)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(239, 13)
        Me.Label164.TabIndex = 96
        Me.Label164.Text = "Symmetric Glazed Elements - Corridor (MKETCW)"
        'Label169
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Location = New System.Drawing.Point(165, 311)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(82, 13)
        Me.Label169.TabIndex = 87
        Me.Label169.Text = """060"" (61cm  h)"
        'Label170
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Location = New System.Drawing.Point(165, 98)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(82, 13)
        Me.Label170.TabIndex = 85
        Me.Label170.Text = """040"" (38cm  h)"
        'Ex_ArchDoubleGlazedCorridor24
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
        'Tab_Page11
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
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Location = New System.Drawing.Point(165, 144)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(82, 13)
        Me.Label103.TabIndex = 89
        Me.Label103.Text = """080"" (76cm  h)"
        'Ex_ArchDoubleGlazedCorridor30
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
        'ToolTip
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        Me.ToolTip.ShowAlways = True
        'Label141
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Location = New System.Drawing.Point(34, 99)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(82, 13)
        Me.Label141.TabIndex = 85
        Me.Label141.Text = """040"" (38cm  h)"
        'mnuAbout
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(183, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
        'StatusBar
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.stbFormate, Me.picStatusBarColor})
        Me.StatusBar.Location = New System.Drawing.Point(0, 488)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(884, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 164
        'ToolStripStatusLabel0
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(650, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'ToolStripStatusLabel7
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(45, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'ToolStripStatusLabel8
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(45, 19)
        'stbFormate
        Me.stbFormate.AutoSize = False
        Me.stbFormate.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.stbFormate.Name = "stbFormate"
        Me.stbFormate.Size = New System.Drawing.Size(120, 19)
        Me.stbFormate.Text = "Flattened (Mandatory)"
        'picStatusBarColor
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(180, 6)
        'ToolStripSeparator11
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(143, 6)
        'MnuToolBar
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.btSaveAs, Me.ToolStripSeparator13, Me.btPrint, Me.btPreviewPanelType, Me.ToolStripSeparator14, Me.btPN, Me.btGraphic, Me.ToolStripSeparator15, Me.btCatalogView, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(898, 27)
        Me.MnuToolBar.TabIndex = 163
        'btNew
        Me.btNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btNew.Image = CType(resources.GetObject("btNew.Image"), System.Drawing.Image)
        Me.btNew.ImageTransparentColor = System.Drawing.Color.White
        Me.btNew.Name = "btNew"
        Me.btNew.Size = New System.Drawing.Size(23, 24)
        Me.btNew.Tag = "New"
        Me.btNew.ToolTipText = "New panel type"
        'btOpen
        Me.btOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOpen.Image = CType(resources.GetObject("btOpen.Image"), System.Drawing.Image)
        Me.btOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(23, 24)
        Me.btOpen.Tag = "Open"
        Me.btOpen.ToolTipText = "Open panel type"
        'btSave
        Me.btSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSave.Image = CType(resources.GetObject("btSave.Image"), System.Drawing.Image)
        Me.btSave.ImageTransparentColor = System.Drawing.Color.White
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(23, 24)
        Me.btSave.Tag = "Save"
        Me.btSave.ToolTipText = "Save panel type"
        'btSaveAs
        Me.btSaveAs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSaveAs.Image = CType(resources.GetObject("btSaveAs.Image"), System.Drawing.Image)
        Me.btSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.btSaveAs.Name = "btSaveAs"
        Me.btSaveAs.Size = New System.Drawing.Size(23, 24)
        Me.btSaveAs.Tag = "SaveAs"
        Me.btSaveAs.Text = "ToolStripButton1"
        Me.btSaveAs.ToolTipText = "Save As"
        'ToolStripSeparator13
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 27)
        'btPrint
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 24)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        'btPreviewPanelType
        Me.btPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPreviewPanelType.Image = CType(resources.GetObject("btPreviewPanelType.Image"), System.Drawing.Image)
        Me.btPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btPreviewPanelType.Name = "btPreviewPanelType"
        Me.btPreviewPanelType.Size = New System.Drawing.Size(23, 24)
        Me.btPreviewPanelType.Tag = "Preview"
        Me.btPreviewPanelType.ToolTipText = "Preview Panel Type"
        'ToolStripSeparator14
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 27)
        'btPN
        Me.btPN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPN.Image = CType(resources.GetObject("btPN.Image"), System.Drawing.Image)
        Me.btPN.ImageTransparentColor = System.Drawing.Color.White
        Me.btPN.Name = "btPN"
        Me.btPN.Size = New System.Drawing.Size(23, 24)
        Me.btPN.Tag = "PN"
        Me.btPN.ToolTipText = "Show Part Number"
        'btGraphic
        Me.btGraphic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btGraphic.Image = CType(resources.GetObject("btGraphic.Image"), System.Drawing.Image)
        Me.btGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.btGraphic.Name = "btGraphic"
        Me.btGraphic.Size = New System.Drawing.Size(23, 24)
        Me.btGraphic.Tag = "Graph"
        Me.btGraphic.ToolTipText = "Show Tile Graphic"
        'ToolStripSeparator15
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 27)
        'btCatalogView
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 24)
        Me.btCatalogView.Tag = "Catalog"
        Me.btCatalogView.ToolTipText = "Catalog View"
        'btOnTop
        Me.btOnTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOnTop.Image = CType(resources.GetObject("btOnTop.Image"), System.Drawing.Image)
        Me.btOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.btOnTop.Name = "btOnTop"
        Me.btOnTop.Size = New System.Drawing.Size(23, 24)
        Me.btOnTop.Tag = "OnTop"
        Me.btOnTop.ToolTipText = "Always on Top"
        'btStatus
        Me.btStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btStatus.Image = CType(resources.GetObject("btStatus.Image"), System.Drawing.Image)
        Me.btStatus.ImageTransparentColor = System.Drawing.Color.White
        Me.btStatus.Name = "btStatus"
        Me.btStatus.Size = New System.Drawing.Size(23, 24)
        Me.btStatus.Tag = "Status"
        Me.btStatus.ToolTipText = "Show Status Bar"
        'btToolTip
        Me.btToolTip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btToolTip.Image = CType(resources.GetObject("btToolTip.Image"), System.Drawing.Image)
        Me.btToolTip.ImageTransparentColor = System.Drawing.Color.White
        Me.btToolTip.Name = "btToolTip"
        Me.btToolTip.Size = New System.Drawing.Size(23, 24)
        Me.btToolTip.Tag = "Tip"
        Me.btToolTip.ToolTipText = "Tool Tips"
        'ToolStripSeparator16
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 27)
        'btHelp
        Me.btHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btHelp.Image = CType(resources.GetObject("btHelp.Image"), System.Drawing.Image)
        Me.btHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(23, 24)
        Me.btHelp.Tag = "Help"
        Me.btHelp.ToolTipText = "About"
        'btExit
        Me.btExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.ImageTransparentColor = System.Drawing.Color.White
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(23, 24)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        'mnuTileProperties
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(146, 22)
        Me.mnuTileProperties.Text = "Properties"
        'mnuDeleteTile
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(146, 22)
        Me.mnuDeleteTile.Text = "Delete Element"
        'mnuInsertTile
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(146, 22)
        Me.mnuInsertTile.Text = "Insert Element"
        Me.mnuInsertTile.Visible = False
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(143, 6)
        'mnuPowerType
        Me.mnuPowerType.Image = CType(resources.GetObject("mnuPowerType.Image"), System.Drawing.Image)
        Me.mnuPowerType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPowerType.Name = "mnuPowerType"
        Me.mnuPowerType.Size = New System.Drawing.Size(146, 22)
        Me.mnuPowerType.Text = "Power Type"
        'mnuEditColor
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(188, 22)
        Me.mnuEditColor.Text = "Edit Color"
        'mnuCatalogView_Tile
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(146, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        'mnuGlazingFinish
        Me.mnuGlazingFinish.Image = CType(resources.GetObject("mnuGlazingFinish.Image"), System.Drawing.Image)
        Me.mnuGlazingFinish.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuGlazingFinish.Name = "mnuGlazingFinish"
        Me.mnuGlazingFinish.Size = New System.Drawing.Size(146, 22)
        Me.mnuGlazingFinish.Text = "Glazing Finish"
        'mnuPattern
        Me.mnuPattern.Image = CType(resources.GetObject("mnuPattern.Image"), System.Drawing.Image)
        Me.mnuPattern.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPattern.Name = "mnuPattern"
        Me.mnuPattern.Size = New System.Drawing.Size(146, 22)
        Me.mnuPattern.Text = "Pattern"
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(185, 6)
        'mnuDefaultToTile
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(188, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
        'mnuPopupTile
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMakeSpecials, Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuGlazingFinish, Me.mnuPattern, Me.mnuPowerType, Me.ToolStripSeparator3, Me.mnuInsertTile, Me.mnuDeleteTile, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(147, 214)
        'mnuMakeSpecials
        Me.mnuMakeSpecials.Image = CType(resources.GetObject("mnuMakeSpecials.Image"), System.Drawing.Image)
        Me.mnuMakeSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMakeSpecials.Name = "mnuMakeSpecials"
        Me.mnuMakeSpecials.Size = New System.Drawing.Size(146, 22)
        Me.mnuMakeSpecials.Text = "Make Specials"
        'mnuTileColor
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(146, 22)
        Me.mnuTileColor.Text = "Edit Color"
        'mnuTileToDefault
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(188, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
        'ToolStripSeparator17
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(225, 6)
        'mnuSIFTAG2
        Me.mnuSIFTAG2.Name = "mnuSIFTAG2"
        Me.mnuSIFTAG2.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG2.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTAG2.Text = "SIF Tag2"
        Me.mnuSIFTAG2.Visible = False
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(225, 6)
        Me.ToolStripSeparator6.Visible = False
        'mnuSIFTag4
        Me.mnuSIFTag4.Name = "mnuSIFTag4"
        Me.mnuSIFTag4.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag4.Text = "SIF Tag4"
        'mnuSIFTag5Color
        Me.mnuSIFTag5Color.Checked = True
        Me.mnuSIFTag5Color.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag5Color.Name = "mnuSIFTag5Color"
        Me.mnuSIFTag5Color.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag5Color.Text = "SIF Tag5 = Color"
        'mnuSIFTag5SideLevel
        Me.mnuSIFTag5SideLevel.Name = "mnuSIFTag5SideLevel"
        Me.mnuSIFTag5SideLevel.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag5SideLevel.Text = "SIF Tag5 = Type + Side + Level"
        'mnuPath
        Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
        Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPath.Name = "mnuPath"
        Me.mnuPath.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuPath.Size = New System.Drawing.Size(172, 22)
        Me.mnuPath.Text = "Project Path"
        'mnuShowTip
        Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
        Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuShowTip.Name = "mnuShowTip"
        Me.mnuShowTip.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuShowTip.Size = New System.Drawing.Size(172, 22)
        Me.mnuShowTip.Tag = "Tip"
        Me.mnuShowTip.Text = "Show Tip"
        'mnuOptions
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuCMatchIn2Out, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(56, 20)
        Me.mnuOptions.Text = "Options"
        'mnuSIFOptions
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTag5SideLevel, Me.mnuSIFTag5Color, Me.ToolStripSeparator17, Me.mnuSIFTAG2, Me.ToolStripSeparator6, Me.mnuSIFTag4})
        Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(246, 22)
        Me.mnuSIFOptions.Text = "&SIF Options"
        'mnuPanelOptions
        Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuPanelOptions.Size = New System.Drawing.Size(246, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(243, 6)
        'mnuRemoveTop
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemoveTop.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
        'mnuRemoveAll
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRemoveAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        'mnuClearAll
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClearAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuClearAll.Text = "Clear All Elements"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(243, 6)
        'mnuMatch
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuMatch.Size = New System.Drawing.Size(246, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        'mnuCMatchIn2Out
        Me.mnuCMatchIn2Out.Image = CType(resources.GetObject("mnuCMatchIn2Out.Image"), System.Drawing.Image)
        Me.mnuCMatchIn2Out.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatchIn2Out.Name = "mnuCMatchIn2Out"
        Me.mnuCMatchIn2Out.Size = New System.Drawing.Size(246, 22)
        Me.mnuCMatchIn2Out.Text = "Match Outside to Inside"
        'mnuProperties
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(246, 22)
        Me.mnuProperties.Text = "Properties"
        'mnuHelp
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFlattened, Me.mnuPanelMatrix, Me.ToolStripSeparator7, Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        'mnuFlattened
        Me.mnuFlattened.Checked = True
        Me.mnuFlattened.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuFlattened.Name = "mnuFlattened"
        Me.mnuFlattened.Size = New System.Drawing.Size(183, 22)
        Me.mnuFlattened.Text = "Flattened (Mandatory)"
        'mnuPanelMatrix
        Me.mnuPanelMatrix.Name = "mnuPanelMatrix"
        Me.mnuPanelMatrix.Size = New System.Drawing.Size(183, 22)
        Me.mnuPanelMatrix.Text = "Panel Matrix"
        'mnuOnTop
        Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
        Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOnTop.Name = "mnuOnTop"
        Me.mnuOnTop.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuOnTop.Size = New System.Drawing.Size(172, 22)
        Me.mnuOnTop.Text = "Always on Top"
        'mnuStatusbar
        Me.mnuStatusbar.Checked = True
        Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
        Me.mnuStatusbar.Name = "mnuStatusbar"
        Me.mnuStatusbar.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuStatusbar.Size = New System.Drawing.Size(172, 22)
        Me.mnuStatusbar.Text = "Show Status Bar"
        'mnuGraphic
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Show Image"
        'mnuNew
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(206, 22)
        Me.mnuNew.Tag = "New"
        Me.mnuNew.Text = "&New"
        'mnuOpen
        Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
        Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(206, 22)
        Me.mnuOpen.Text = "&Open"
        'ToolStripSeparator18
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(203, 6)
        'mnuSave
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(206, 22)
        Me.mnuSave.Text = "&Save"
        'mnuFile
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.ToolStripSeparator18, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPreviewPanelType, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        'mnuSaveAs
        Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
        Me.mnuSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(206, 22)
        Me.mnuSaveAs.Tag = "SaveAs"
        Me.mnuSaveAs.Text = "&Save As"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(203, 6)
        'mnuPreviewPanelType
        Me.mnuPreviewPanelType.Image = CType(resources.GetObject("mnuPreviewPanelType.Image"), System.Drawing.Image)
        Me.mnuPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPreviewPanelType.Name = "mnuPreviewPanelType"
        Me.mnuPreviewPanelType.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPreviewPanelType.Size = New System.Drawing.Size(206, 22)
        Me.mnuPreviewPanelType.Text = "Pre&view Panel Type"
        'mnuPrint
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(206, 22)
        Me.mnuPrint.Text = "&Print"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(203, 6)
        'mnuClose
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
        Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(206, 22)
        Me.mnuClose.Tag = "Close"
        Me.mnuClose.Text = "&Close"
        'mnuMain
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuImportPaneltype, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(884, 24)
        Me.mnuMain.TabIndex = 162
        'mnuImportPaneltype
        Me.mnuImportPaneltype.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuImport_Express, Me.mnuImport_SIF, Me.mnuImport_Project})
        Me.mnuImportPaneltype.Name = "mnuImportPaneltype"
        Me.mnuImportPaneltype.Size = New System.Drawing.Size(51, 20)
        Me.mnuImportPaneltype.Text = "&Import"
        'mnuImport_Express
        Me.mnuImport_Express.Name = "mnuImport_Express"
        Me.mnuImport_Express.Size = New System.Drawing.Size(150, 22)
        Me.mnuImport_Express.Text = "Xpress DB"
        Me.mnuImport_Express.ToolTipText = "Import panel type from Xpress Database"
        'mnuImport_SIF
        Me.mnuImport_SIF.Name = "mnuImport_SIF"
        Me.mnuImport_SIF.Size = New System.Drawing.Size(150, 22)
        Me.mnuImport_SIF.Text = "Order Entry SIF"
        Me.mnuImport_SIF.ToolTipText = "Import panel type from order entry SIF"
        'mnuImport_Project
        Me.mnuImport_Project.Name = "mnuImport_Project"
        Me.mnuImport_Project.Size = New System.Drawing.Size(150, 22)
        Me.mnuImport_Project.Text = "Project PTY"
        Me.mnuImport_Project.ToolTipText = "Import panel type from another project"
        'mnuView
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        'mnuPN
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(172, 22)
        Me.mnuPN.Text = "Part Num&ber"
    End Sub

End Class
