Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.PropertyGrid.Size = New System.Drawing.Size(148, 115)
        Me.PropertyGrid.TabIndex = 0
        Me.PropertyGrid.ToolbarVisible = False
        Me.PropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.lblProperty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperty.ForeColor = System.Drawing.Color.Black
        Me.lblProperty.Location = New System.Drawing.Point(2, 298)
        Me.lblProperty.Name = "lblProperty"
        Me.lblProperty.Size = New System.Drawing.Size(148, 15)
        Me.lblProperty.TabIndex = 0
        Me.lblProperty.Text = "Element Properties"
        Me.lblProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(148, 15)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Panel Type Name"
        Me.tlbPanelType.AutoSize = False
        Me.tlbPanelType.Dock = System.Windows.Forms.DockStyle.None
        Me.tlbPanelType.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbPanelType.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSavePanelType, Me.btnOpenPanelType, Me.btnPreviewPanelType, Me.ToolStripButton6, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.tlbPanelType.Location = New System.Drawing.Point(2, 74)
        Me.tlbPanelType.Name = "tlbPanelType"
        Me.tlbPanelType.Size = New System.Drawing.Size(148, 25)
        Me.tlbPanelType.TabIndex = 3
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"), System.Drawing.Image)
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"), System.Drawing.Image)
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"), System.Drawing.Image)
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"), System.Drawing.Image)
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 22)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"), System.Drawing.Image)
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 22)
        Me.mnuRefreshType.Tag = "Refresh"
        Me.Label34.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label34.Location = New System.Drawing.Point(2, 38)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(148, 16)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Panel Type Description"
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"), System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Location = New System.Drawing.Point(687, 358)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(35, 72)
        Me.TabG_7.TabIndex = 15
        Me.TabG_7.Tag = "7"
        Me.TabG_7.UseVisualStyleBackColor = False
        Me.TabG_7.Visible = False
        Me.InsidePanel_1.BackColor = System.Drawing.Color.White
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 163)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.lblPanelType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(5, 5)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(362, 420)
        Me.pnlDesign.TabIndex = 2
        Me.pnlType.BackColor = System.Drawing.Color.Transparent
        Me.pnlType.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlType.Controls.Add(Me.InsidePanel_1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_2)
        Me.pnlType.Controls.Add(Me.pnlTopTrim)
        Me.pnlType.Controls.Add(Me.pnlSideLabel)
        Me.pnlType.Controls.Add(Me.pnlLablel0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_3)
        Me.pnlType.Controls.Add(Me.pnlLablel1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_0)
        Me.pnlType.Controls.Add(Me.pnlLablel2)
        Me.pnlType.Controls.Add(Me.pnlLablel3)
        Me.pnlType.Controls.Add(Me.OutsidePanel_1)
        Me.pnlType.Controls.Add(Me.InsidePanel_3)
        Me.pnlType.Controls.Add(Me.OutsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_2)
        Me.pnlType.Controls.Add(Me.InsidePanel_0)
        Me.pnlType.Controls.Add(Me.InsidePanel_raceway)
        Me.pnlType.Location = New System.Drawing.Point(35, 80)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(325, 339)
        Me.pnlType.TabIndex = 69
        Me.pnlType.Visible = False
        Me.OutsidePanel_2.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_2.Location = New System.Drawing.Point(1, 96)
        Me.OutsidePanel_2.Name = "OutsidePanel_2"
        Me.OutsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_2.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_2.TabIndex = 166
        Me.OutsidePanel_2.Tag = "2"
        Me.OutsidePanel_2.Visible = False
        Me.pnlTopTrim.BackColor = System.Drawing.Color.White
        Me.pnlTopTrim.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrimText)
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrim)
        Me.pnlTopTrim.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopTrim.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopTrim.Name = "pnlTopTrim"
        Me.pnlTopTrim.Size = New System.Drawing.Size(240, 16)
        Me.pnlTopTrim.TabIndex = 118
        Me.pnlTopTrim.Visible = False
        Me.lblTopTrimText.AutoSize = True
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrimText.ForeColor = System.Drawing.Color.Black
        Me.lblTopTrimText.Location = New System.Drawing.Point(25, 1)
        Me.lblTopTrimText.Name = "lblTopTrimText"
        Me.lblTopTrimText.Size = New System.Drawing.Size(48, 14)
        Me.lblTopTrimText.TabIndex = 174
        Me.lblTopTrimText.Text = "Top Trim"
        Me.lblTopTrimText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTopTrim.AutoSize = True
        Me.lblTopTrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTopTrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrim.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopTrim.Location = New System.Drawing.Point(130, 1)
        Me.lblTopTrim.Name = "lblTopTrim"
        Me.lblTopTrim.Size = New System.Drawing.Size(14, 14)
        Me.lblTopTrim.TabIndex = 173
        Me.lblTopTrim.Text = "S"
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(62, 7)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(177, 13)
        Me.Label282.TabIndex = 50
        Me.Label282.Text = "Symmetric Panel Add-On to KP_080"
        Me.TabPage29.BackColor = System.Drawing.Color.White
        Me.TabPage29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage29.Controls.Add(Me.Label282)
        Me.TabPage29.Controls.Add(Me.Panel1)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(302, 349)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "MKPOBW"
        Me.Ex_ArchGlazedCorridor15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedCorridor15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedCorridor15.Image = CType(resources.GetObject("Ex_ArchGlazedCorridor15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedCorridor15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchGlazedCorridor15.Name = "Ex_ArchGlazedCorridor15"
        Me.Ex_ArchGlazedCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazedCorridor15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedCorridor15.TabIndex = 69
        Me.Ex_ArchGlazedCorridor15.TabStop = False
        Me.Ex_ArchGlazedCorridor15.Tag = "3"
        Me.Tab_Page8.Controls.Add(Me.TabPage27)
        Me.Tab_Page8.Controls.Add(Me.TabPage20)
        Me.Tab_Page8.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(49, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.ShowToolTips = True
        Me.Tab_Page8.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page8.TabIndex = 0
        Me.Tab_Page8.Tag = "8"
        Me.TabPage27.BackColor = System.Drawing.Color.White
        Me.TabPage27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage27.Controls.Add(Me.Label315)
        Me.TabPage27.Controls.Add(Me.Ex_ArchGlazedCorridor15)
        Me.TabPage27.Controls.Add(Me.Ex_ArchGlazedCorridor30)
        Me.TabPage27.Controls.Add(Me.Label96)
        Me.TabPage27.Controls.Add(Me.Label95)
        Me.TabPage27.Controls.Add(Me.Label98)
        Me.TabPage27.Controls.Add(Me.Label99)
        Me.TabPage27.Controls.Add(Me.Ex_ArchGlazedCorridor24)
        Me.TabPage27.Controls.Add(Me.Ex_ArchGlazedCorridor14)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(302, 349)
        Me.TabPage27.TabIndex = 2
        Me.TabPage27.Text = "MKEGCW"
        Me.TabPage27.ToolTipText = "Symmetric Architectural Glazed Elements - Corridor Width (M(KEGCW)"
        Me.Label315.AutoSize = True
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Location = New System.Drawing.Point(34, 198)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(82, 13)
        Me.Label315.TabIndex = 77
        Me.Label315.Text = """045"" (46cm  h)"
        Me.Ex_ArchGlazedCorridor30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedCorridor30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedCorridor30.Image = CType(resources.GetObject("Ex_ArchGlazedCorridor30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedCorridor30.Location = New System.Drawing.Point(149, 50)
        Me.Ex_ArchGlazedCorridor30.Name = "Ex_ArchGlazedCorridor30"
        Me.Ex_ArchGlazedCorridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazedCorridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedCorridor30.TabIndex = 73
        Me.Ex_ArchGlazedCorridor30.TabStop = False
        Me.Ex_ArchGlazedCorridor30.Tag = "8"
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Location = New System.Drawing.Point(165, 144)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(82, 13)
        Me.Label96.TabIndex = 74
        Me.Label96.Text = """080"" (76cm  h)"
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Location = New System.Drawing.Point(38, 7)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(206, 29)
        Me.Label95.TabIndex = 75
        Me.Label95.Text = "Symmetric Architectural Glazed Elements -            Corridor Width (MKEGCW)"
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Location = New System.Drawing.Point(34, 315)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(82, 13)
        Me.Label98.TabIndex = 72
        Me.Label98.Text = """060"" (61cm  h)"
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Location = New System.Drawing.Point(34, 99)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(82, 13)
        Me.Label99.TabIndex = 70
        Me.Label99.Text = """040"" (38cm  h)"
        Me.Ex_ArchGlazedCorridor24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedCorridor24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedCorridor24.Image = CType(resources.GetObject("Ex_ArchGlazedCorridor24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedCorridor24.Location = New System.Drawing.Point(18, 239)
        Me.Ex_ArchGlazedCorridor24.Name = "Ex_ArchGlazedCorridor24"
        Me.Ex_ArchGlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedCorridor24.TabIndex = 71
        Me.Ex_ArchGlazedCorridor24.TabStop = False
        Me.Ex_ArchGlazedCorridor24.Tag = "6"
        Me.Ex_ArchGlazedCorridor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedCorridor14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedCorridor14.Image = CType(resources.GetObject("Ex_ArchGlazedCorridor14.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedCorridor14.Location = New System.Drawing.Point(18, 140)
        Me.Ex_ArchGlazedCorridor14.Name = "Ex_ArchGlazedCorridor14"
        Me.Ex_ArchGlazedCorridor14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_ArchGlazedCorridor14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedCorridor14.TabIndex = 76
        Me.Ex_ArchGlazedCorridor14.TabStop = False
        Me.Ex_ArchGlazedCorridor14.Tag = "14"
        Me.TabPage20.BackColor = System.Drawing.Color.White
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage20.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor14)
        Me.TabPage20.Controls.Add(Me.Label316)
        Me.TabPage20.Controls.Add(Me.Label142)
        Me.TabPage20.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor15)
        Me.TabPage20.Controls.Add(Me.Label136)
        Me.TabPage20.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor24)
        Me.TabPage20.Controls.Add(Me.Label103)
        Me.TabPage20.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor30)
        Me.TabPage20.Controls.Add(Me.Label141)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(302, 349)
        Me.TabPage20.TabIndex = 3
        Me.TabPage20.Text = "MKEGDCW"
        Me.Ex_ArchDoubleGlazedCorridor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor14.Image = My.Resources.Resources.Glazed_Louvered15
        Me.Ex_ArchDoubleGlazedCorridor14.Location = New System.Drawing.Point(18, 140)
        Me.Ex_ArchDoubleGlazedCorridor14.Name = "Ex_ArchDoubleGlazedCorridor14"
        Me.Ex_ArchDoubleGlazedCorridor14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_ArchDoubleGlazedCorridor14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchDoubleGlazedCorridor14.TabIndex = 92
        Me.Ex_ArchDoubleGlazedCorridor14.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor14.Tag = "14"
        Me.Label316.AutoSize = True
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Location = New System.Drawing.Point(34, 198)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(82, 13)
        Me.Label316.TabIndex = 93
        Me.Label316.Text = """045"" (46cm  h)"
        Me.Ex_AddFrame_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_1.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_1.Location = New System.Drawing.Point(520, 468)
        Me.Ex_AddFrame_1.Name = "Ex_AddFrame_1"
        Me.Ex_AddFrame_1.Size = New System.Drawing.Size(56, 16)
        Me.Ex_AddFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_1.TabIndex = 198
        Me.Ex_AddFrame_1.TabStop = False
        Me.Ex_AddFrame_1.Tag = "0"
        Me.Ex_AddFrame_1.Visible = False
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnlGroup.Controls.Add(Me.Ex_AddFrame_1)
        Me.pnlGroup.Controls.Add(Me.Ex_AddFrame_0)
        Me.pnlGroup.Controls.Add(Me.RadioButton2)
        Me.pnlGroup.Controls.Add(Me.lblAddOnNumber1)
        Me.pnlGroup.Controls.Add(Me.lblAddOnNumber0)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.TabControl1)
        Me.pnlGroup.Controls.Add(Me.TabG_14)
        Me.pnlGroup.Controls.Add(Me.TabG_13)
        Me.pnlGroup.Controls.Add(Me.pnlProperty)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page13)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page14)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 52)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(921, 433)
        Me.pnlGroup.TabIndex = 165
        Me.Ex_AddFrame_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_0.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_0.Location = New System.Drawing.Point(447, 468)
        Me.Ex_AddFrame_0.Name = "Ex_AddFrame_0"
        Me.Ex_AddFrame_0.Size = New System.Drawing.Size(56, 16)
        Me.Ex_AddFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_0.TabIndex = 197
        Me.Ex_AddFrame_0.TabStop = False
        Me.Ex_AddFrame_0.Tag = "0"
        Me.Ex_AddFrame_0.Visible = False
        Me.Tab_Page6.Controls.Add(Me.KPO)
        Me.Tab_Page6.Controls.Add(Me.TabPage29)
        Me.Tab_Page6.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(53, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page6.TabIndex = 70
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        Me.PictureBox3.BackColor = System.Drawing.Color.Silver
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(-67, 200)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 106)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 161
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "9"
        Me.Ex_Acoustic_Corridor12.ACADColor = "999"
        Me.Ex_Acoustic_Corridor12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor12.Caption = ""
        Me.Ex_Acoustic_Corridor12.Complete = False
        Me.Ex_Acoustic_Corridor12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor12.Imported = False
        Me.Ex_Acoustic_Corridor12.Index = 0
        Me.Ex_Acoustic_Corridor12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor12.Level = 0
        Me.Ex_Acoustic_Corridor12.Location = New System.Drawing.Point(273, 170)
        Me.Ex_Acoustic_Corridor12.Name = "Ex_Acoustic_Corridor12"
        Me.Ex_Acoustic_Corridor12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor12.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor12.Picture = Nothing
        Me.Ex_Acoustic_Corridor12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor12.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor12.Placed = False
        Me.Ex_Acoustic_Corridor12.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor12.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor12.PlacedTop = 0
        Me.Ex_Acoustic_Corridor12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Acoustic_Corridor12.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor12.TabIndex = 192
        Me.Ex_Acoustic_Corridor12.Tag = "12"
        Me.Ex_Acoustic_Corridor12.TileBottom = 0
        Me.Ex_Acoustic_Corridor12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Acoustic_Corridor12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor12.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_Acoustic_Corridor10.ACADColor = "999"
        Me.Ex_Acoustic_Corridor10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor10.Caption = ""
        Me.Ex_Acoustic_Corridor10.Complete = False
        Me.Ex_Acoustic_Corridor10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor10.Imported = False
        Me.Ex_Acoustic_Corridor10.Index = 0
        Me.Ex_Acoustic_Corridor10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor10.Level = 0
        Me.Ex_Acoustic_Corridor10.Location = New System.Drawing.Point(273, 30)
        Me.Ex_Acoustic_Corridor10.Name = "Ex_Acoustic_Corridor10"
        Me.Ex_Acoustic_Corridor10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor10.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor10.Picture = Nothing
        Me.Ex_Acoustic_Corridor10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor10.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor10.Placed = False
        Me.Ex_Acoustic_Corridor10.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor10.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor10.PlacedTop = 0
        Me.Ex_Acoustic_Corridor10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Acoustic_Corridor10.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor10.TabIndex = 191
        Me.Ex_Acoustic_Corridor10.Tag = "10"
        Me.Ex_Acoustic_Corridor10.TileBottom = 0
        Me.Ex_Acoustic_Corridor10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Acoustic_Corridor10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor10.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_Acoustic_Corridor8.ACADColor = "999"
        Me.Ex_Acoustic_Corridor8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor8.Caption = ""
        Me.Ex_Acoustic_Corridor8.Complete = False
        Me.Ex_Acoustic_Corridor8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor8.Imported = False
        Me.Ex_Acoustic_Corridor8.Index = 0
        Me.Ex_Acoustic_Corridor8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor8.Level = 0
        Me.Ex_Acoustic_Corridor8.Location = New System.Drawing.Point(142, 215)
        Me.Ex_Acoustic_Corridor8.Name = "Ex_Acoustic_Corridor8"
        Me.Ex_Acoustic_Corridor8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor8.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor8.Picture = Nothing
        Me.Ex_Acoustic_Corridor8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor8.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor8.Placed = False
        Me.Ex_Acoustic_Corridor8.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor8.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor8.PlacedTop = 0
        Me.Ex_Acoustic_Corridor8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic_Corridor8.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor8.TabIndex = 190
        Me.Ex_Acoustic_Corridor8.Tag = "8"
        Me.Ex_Acoustic_Corridor8.TileBottom = 0
        Me.Ex_Acoustic_Corridor8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Acoustic_Corridor8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor8.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_Acoustic_Corridor6.ACADColor = "999"
        Me.Ex_Acoustic_Corridor6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor6.Caption = ""
        Me.Ex_Acoustic_Corridor6.Complete = False
        Me.Ex_Acoustic_Corridor6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor6.Imported = False
        Me.Ex_Acoustic_Corridor6.Index = 0
        Me.Ex_Acoustic_Corridor6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor6.Level = 0
        Me.Ex_Acoustic_Corridor6.Location = New System.Drawing.Point(142, 118)
        Me.Ex_Acoustic_Corridor6.Name = "Ex_Acoustic_Corridor6"
        Me.Ex_Acoustic_Corridor6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor6.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor6.Picture = Nothing
        Me.Ex_Acoustic_Corridor6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor6.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor6.Placed = False
        Me.Ex_Acoustic_Corridor6.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor6.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor6.PlacedTop = 0
        Me.Ex_Acoustic_Corridor6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic_Corridor6.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor6.TabIndex = 189
        Me.Ex_Acoustic_Corridor6.Tag = "6"
        Me.Ex_Acoustic_Corridor6.TileBottom = 0
        Me.Ex_Acoustic_Corridor6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Acoustic_Corridor6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor6.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_Acoustic_Corridor5.ACADColor = "999"
        Me.Ex_Acoustic_Corridor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor5.Caption = ""
        Me.Ex_Acoustic_Corridor5.Complete = False
        Me.Ex_Acoustic_Corridor5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor5.Imported = False
        Me.Ex_Acoustic_Corridor5.Index = 0
        Me.Ex_Acoustic_Corridor5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor5.Level = 0
        Me.Ex_Acoustic_Corridor5.Location = New System.Drawing.Point(142, 30)
        Me.Ex_Acoustic_Corridor5.Name = "Ex_Acoustic_Corridor5"
        Me.Ex_Acoustic_Corridor5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor5.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor5.Picture = Nothing
        Me.Ex_Acoustic_Corridor5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor5.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor5.Placed = False
        Me.Ex_Acoustic_Corridor5.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor5.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor5.PlacedTop = 0
        Me.Ex_Acoustic_Corridor5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Acoustic_Corridor5.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor5.TabIndex = 188
        Me.Ex_Acoustic_Corridor5.Tag = "5"
        Me.Ex_Acoustic_Corridor5.TileBottom = 0
        Me.Ex_Acoustic_Corridor5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Acoustic_Corridor5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor5.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_Acoustic_Corridor3.ACADColor = "999"
        Me.Ex_Acoustic_Corridor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor3.Caption = ""
        Me.Ex_Acoustic_Corridor3.Complete = False
        Me.Ex_Acoustic_Corridor3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor3.Imported = False
        Me.Ex_Acoustic_Corridor3.Index = 0
        Me.Ex_Acoustic_Corridor3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor3.Level = 0
        Me.Ex_Acoustic_Corridor3.Location = New System.Drawing.Point(11, 260)
        Me.Ex_Acoustic_Corridor3.Name = "Ex_Acoustic_Corridor3"
        Me.Ex_Acoustic_Corridor3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor3.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor3.Picture = Nothing
        Me.Ex_Acoustic_Corridor3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor3.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor3.Placed = False
        Me.Ex_Acoustic_Corridor3.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor3.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor3.PlacedTop = 0
        Me.Ex_Acoustic_Corridor3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic_Corridor3.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor3.TabIndex = 187
        Me.Ex_Acoustic_Corridor3.Tag = "3"
        Me.Ex_Acoustic_Corridor3.TileBottom = 0
        Me.Ex_Acoustic_Corridor3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Acoustic_Corridor3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor3.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_Acoustic_Corridor2.ACADColor = "999"
        Me.Ex_Acoustic_Corridor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor2.Caption = ""
        Me.Ex_Acoustic_Corridor2.Complete = False
        Me.Ex_Acoustic_Corridor2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor2.Imported = False
        Me.Ex_Acoustic_Corridor2.Index = 0
        Me.Ex_Acoustic_Corridor2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor2.Level = 0
        Me.Ex_Acoustic_Corridor2.Location = New System.Drawing.Point(11, 173)
        Me.Ex_Acoustic_Corridor2.Name = "Ex_Acoustic_Corridor2"
        Me.Ex_Acoustic_Corridor2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor2.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor2.Picture = Nothing
        Me.Ex_Acoustic_Corridor2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor2.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor2.Placed = False
        Me.Ex_Acoustic_Corridor2.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor2.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor2.PlacedTop = 0
        Me.Ex_Acoustic_Corridor2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Acoustic_Corridor2.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor2.TabIndex = 186
        Me.Ex_Acoustic_Corridor2.Tag = "2"
        Me.Ex_Acoustic_Corridor2.TileBottom = 0
        Me.Ex_Acoustic_Corridor2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Acoustic_Corridor2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor2.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_Acoustic_Corridor1.ACADColor = "999"
        Me.Ex_Acoustic_Corridor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor1.Caption = ""
        Me.Ex_Acoustic_Corridor1.Complete = False
        Me.Ex_Acoustic_Corridor1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor1.Imported = False
        Me.Ex_Acoustic_Corridor1.Index = 0
        Me.Ex_Acoustic_Corridor1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor1.Level = 0
        Me.Ex_Acoustic_Corridor1.Location = New System.Drawing.Point(11, 97)
        Me.Ex_Acoustic_Corridor1.Name = "Ex_Acoustic_Corridor1"
        Me.Ex_Acoustic_Corridor1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor1.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor1.Picture = Nothing
        Me.Ex_Acoustic_Corridor1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor1.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor1.Placed = False
        Me.Ex_Acoustic_Corridor1.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor1.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor1.PlacedTop = 0
        Me.Ex_Acoustic_Corridor1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Acoustic_Corridor1.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor1.TabIndex = 185
        Me.Ex_Acoustic_Corridor1.Tag = "1"
        Me.Ex_Acoustic_Corridor1.TileBottom = 0
        Me.Ex_Acoustic_Corridor1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Acoustic_Corridor1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor1.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_Acoustic_Corridor0.ACADColor = "999"
        Me.Ex_Acoustic_Corridor0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic_Corridor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Corridor0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Corridor0.Caption = ""
        Me.Ex_Acoustic_Corridor0.Complete = False
        Me.Ex_Acoustic_Corridor0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Acoustic_Corridor0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Acoustic_Corridor0.Imported = False
        Me.Ex_Acoustic_Corridor0.Index = 0
        Me.Ex_Acoustic_Corridor0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Acoustic_Corridor0.Level = 0
        Me.Ex_Acoustic_Corridor0.Location = New System.Drawing.Point(11, 30)
        Me.Ex_Acoustic_Corridor0.Name = "Ex_Acoustic_Corridor0"
        Me.Ex_Acoustic_Corridor0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor0.PartNumber = Nothing
        Me.Ex_Acoustic_Corridor0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Acoustic_Corridor0.Picture = Nothing
        Me.Ex_Acoustic_Corridor0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor0.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_Acoustic_Corridor0.Placed = False
        Me.Ex_Acoustic_Corridor0.PlacedLeft = 0
        Me.Ex_Acoustic_Corridor0.PlacedLevel = 0
        Me.Ex_Acoustic_Corridor0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Acoustic_Corridor0.PlacedTop = 0
        Me.Ex_Acoustic_Corridor0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Acoustic_Corridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic_Corridor0.StackOnLevel = 0
        Me.Ex_Acoustic_Corridor0.TabIndex = 184
        Me.Ex_Acoustic_Corridor0.Tag = "0"
        Me.Ex_Acoustic_Corridor0.TileBottom = 0
        Me.Ex_Acoustic_Corridor0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Acoustic_Corridor0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Acoustic_Corridor0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Acoustic_Corridor0.VeritcalPosition = 0
        Me.Ex_Acoustic_Corridor0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_DoubleGlazed6.ACADColor = "999"
        Me.Ex_DoubleGlazed6.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed6.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed6.Caption = ""
        Me.Ex_DoubleGlazed6.Complete = False
        Me.Ex_DoubleGlazed6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_DoubleGlazed6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed6.Imported = False
        Me.Ex_DoubleGlazed6.Index = 0
        Me.Ex_DoubleGlazed6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed6.Level = 0
        Me.Ex_DoubleGlazed6.Location = New System.Drawing.Point(168, 127)
        Me.Ex_DoubleGlazed6.Name = "Ex_DoubleGlazed6"
        Me.Ex_DoubleGlazed6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed6.PartNumber = Nothing
        Me.Ex_DoubleGlazed6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_DoubleGlazed6.Picture = Nothing
        Me.Ex_DoubleGlazed6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed6.Placeable = TormeNex.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazed6.Placed = False
        Me.Ex_DoubleGlazed6.PlacedLeft = 0
        Me.Ex_DoubleGlazed6.PlacedLevel = 0
        Me.Ex_DoubleGlazed6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed6.PlacedTop = 0
        Me.Ex_DoubleGlazed6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_DoubleGlazed6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazed6.StackOnLevel = 0
        Me.Ex_DoubleGlazed6.TabIndex = 169
        Me.Ex_DoubleGlazed6.Tag = "6"
        Me.Ex_DoubleGlazed6.TileBottom = 0
        Me.Ex_DoubleGlazed6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_DoubleGlazed6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_DoubleGlazed6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_DoubleGlazed6.VeritcalPosition = 0
        Me.Ex_DoubleGlazed6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        Me.Ex_DoubleGlazed3.ACADColor = "999"
        Me.Ex_DoubleGlazed3.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    End Sub

End Class
