Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage6.Size = New System.Drawing.Size(419, 352)
        Me.TabPage6.TabIndex = 9
        Me.TabPage6.Text = "MKEGS"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(62, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(195, 13)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "Architectural Glazed Elements (MKEGS)"
        '
        'Ex_ArchGlazed24
        '
        Me.Ex_ArchGlazed24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed24.Image = CType(resources.GetObject("Ex_ArchGlazed24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed24.Location = New System.Drawing.Point(36, 125)
        Me.Ex_ArchGlazed24.Name = "Ex_ArchGlazed24"
        Me.Ex_ArchGlazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazed24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed24.TabIndex = 56
        Me.Ex_ArchGlazed24.TabStop = False
        Me.Ex_ArchGlazed24.Tag = "6"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(52, 317)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(82, 13)
        Me.Label41.TabIndex = 59
        Me.Label41.Text = """080"" (76cm  h)"
        '
        'Ex_ArchGlazed15
        '
        Me.Ex_ArchGlazed15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed15.Image = CType(resources.GetObject("Ex_ArchGlazed15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed15.Location = New System.Drawing.Point(36, 56)
        Me.Ex_ArchGlazed15.Name = "Ex_ArchGlazed15"
        Me.Ex_ArchGlazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazed15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed15.TabIndex = 54
        Me.Ex_ArchGlazed15.TabStop = False
        Me.Ex_ArchGlazed15.Tag = "3"
        '
        'Ex_ArchGlazed30
        '
        Me.Ex_ArchGlazed30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed30.Image = CType(resources.GetObject("Ex_ArchGlazed30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed30.Location = New System.Drawing.Point(36, 222)
        Me.Ex_ArchGlazed30.Name = "Ex_ArchGlazed30"
        Me.Ex_ArchGlazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazed30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed30.TabIndex = 58
        Me.Ex_ArchGlazed30.TabStop = False
        Me.Ex_ArchGlazed30.Tag = "8"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(52, 101)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(82, 13)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = """040"" (38cm  h)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(52, 201)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(82, 13)
        Me.Label42.TabIndex = 57
        Me.Label42.Text = """060"" (61cm  h)"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Label40)
        Me.TabPage17.Controls.Add(Me.Label33)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric30)
        Me.TabPage17.Controls.Add(Me.Label38)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric15)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric24)
        Me.TabPage17.Controls.Add(Me.Label39)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(419, 352)
        Me.TabPage17.TabIndex = 10
        Me.TabPage17.Text = "MKEGW"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(47, 110)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(82, 13)
        Me.Label40.TabIndex = 61
        Me.Label40.Text = """040"" (38cm  h)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(29, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(250, 13)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "Symmetric Architectural Glazed Elements (MKEGW)"
        '
        'Ex_ArchGlazedSymmetric30
        '
        Me.Ex_ArchGlazedSymmetric30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric30.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric30.Location = New System.Drawing.Point(31, 230)
        Me.Ex_ArchGlazedSymmetric30.Name = "Ex_ArchGlazedSymmetric30"
        Me.Ex_ArchGlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric30.TabIndex = 64
        Me.Ex_ArchGlazedSymmetric30.TabStop = False
        Me.Ex_ArchGlazedSymmetric30.Tag = "8"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(47, 325)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(82, 13)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = """080"" (76cm  h)"
        '
        'Ex_ArchGlazedSymmetric15
        '
        Me.Ex_ArchGlazedSymmetric15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric15.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric15.Location = New System.Drawing.Point(31, 64)
        Me.Ex_ArchGlazedSymmetric15.Name = "Ex_ArchGlazedSymmetric15"
        Me.Ex_ArchGlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazedSymmetric15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric15.TabIndex = 60
        Me.Ex_ArchGlazedSymmetric15.TabStop = False
        Me.Ex_ArchGlazedSymmetric15.Tag = "3"
        '
        'Ex_ArchGlazedSymmetric24
        '
        Me.Ex_ArchGlazedSymmetric24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric24.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric24.Location = New System.Drawing.Point(31, 133)
        Me.Ex_ArchGlazedSymmetric24.Name = "Ex_ArchGlazedSymmetric24"
        Me.Ex_ArchGlazedSymmetric24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazedSymmetric24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric24.TabIndex = 62
        Me.Ex_ArchGlazedSymmetric24.TabStop = False
        Me.Ex_ArchGlazedSymmetric24.Tag = "6"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(47, 209)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(82, 13)
        Me.Label39.TabIndex = 63
        Me.Label39.Text = """060"" (61cm  h)"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Tag = "Select"
        Me.ToolStripButton6.ToolTipText = "Select all panel types"
        '
        'pnlProperty
        '
        Me.pnlProperty.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlProperty.Controls.Add(Me.cboTypes)
        Me.pnlProperty.Controls.Add(Me.txtPanelTypeDescription)
        Me.pnlProperty.Controls.Add(Me.lstTypesList)
        Me.pnlProperty.Controls.Add(Me.PropertyGrid)
        Me.pnlProperty.Controls.Add(Me.lblProperty)
        Me.pnlProperty.Controls.Add(Me.Label32)
        Me.pnlProperty.Controls.Add(Me.tlbPanelType)
        Me.pnlProperty.Controls.Add(Me.Label34)
        Me.pnlProperty.Location = New System.Drawing.Point(727, 0)
        Me.pnlProperty.Name = "pnlProperty"
        Me.pnlProperty.Size = New System.Drawing.Size(154, 433)
        Me.pnlProperty.TabIndex = 87
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(1, 17)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(148, 21)
        Me.cboTypes.TabIndex = 1
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 54)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(148, 20)
        Me.txtPanelTypeDescription.TabIndex = 6
        '
        'lstTypesList
        '
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.HorizontalScrollbar = True
        Me.lstTypesList.Location = New System.Drawing.Point(2, 99)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(148, 197)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        '
        'PropertyGrid
        '
        Me.PropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid.HelpVisible = False
        Me.PropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertyGrid.Location = New System.Drawing.Point(2, 314)
        Me.PropertyGrid.Name = "PropertyGrid"
        Me.PropertyGrid.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGrid.Size = New System.Drawing.Size(148, 115)
        Me.PropertyGrid.TabIndex = 0
        Me.PropertyGrid.ToolbarVisible = False
        Me.PropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'lblProperty
        '
        Me.lblProperty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperty.ForeColor = System.Drawing.Color.Black
        Me.lblProperty.Location = New System.Drawing.Point(2, 298)
        Me.lblProperty.Name = "lblProperty"
        Me.lblProperty.Size = New System.Drawing.Size(148, 15)
        Me.lblProperty.TabIndex = 0
        Me.lblProperty.Text = "Element Properties"
        Me.lblProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(148, 15)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Panel Type Name"
        '
        'tlbPanelType
        '
        Me.tlbPanelType.AutoSize = False
        Me.tlbPanelType.Dock = System.Windows.Forms.DockStyle.None
        Me.tlbPanelType.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbPanelType.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSavePanelType, Me.btnOpenPanelType, Me.btnPreviewPanelType, Me.ToolStripButton6, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.tlbPanelType.Location = New System.Drawing.Point(2, 74)
        Me.tlbPanelType.Name = "tlbPanelType"
        Me.tlbPanelType.Size = New System.Drawing.Size(148, 25)
        Me.tlbPanelType.TabIndex = 3
        '
        'btnSavePanelType
        '
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"), System.Drawing.Image)
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        '
        'btnOpenPanelType
        '
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"), System.Drawing.Image)
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
        '
        'btnPreviewPanelType
        '
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"), System.Drawing.Image)
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        '
        'mnuDeleteType
        '
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"), System.Drawing.Image)
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 22)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        '
        'mnuRefreshType
        '
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"), System.Drawing.Image)
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 22)
        Me.mnuRefreshType.Tag = "Refresh"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label34.Location = New System.Drawing.Point(2, 38)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(148, 16)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Panel Type Description"
        '
        'TabG_7
        '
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
        '
        'InsidePanel_1
        '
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
        '
        'pnlDesign
        '
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.lblPanelType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(5, 5)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(362, 420)
        Me.pnlDesign.TabIndex = 2
        '
        'pnlType
        '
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
        '
        'OutsidePanel_2
        '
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
        '
        'pnlTopTrim
        '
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
        '
        'lblTopTrimText
        '
        Me.lblTopTrimText.AutoSize = True
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrimText.ForeColor = System.Drawing.Color.Black
        Me.lblTopTrimText.Location = New System.Drawing.Point(25, 1)
        Me.lblTopTrimText.Name = "lblTopTrimText"
        Me.lblTopTrimText.Size = New System.Drawing.Size(48, 14)
        Me.lblTopTrimText.TabIndex = 174
        Me.lblTopTrimText.Text = "Top Trim"
        Me.lblTopTrimText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTopTrim
        '
        Me.lblTopTrim.AutoSize = True
        Me.lblTopTrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTopTrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrim.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopTrim.Location = New System.Drawing.Point(130, 1)
        Me.lblTopTrim.Name = "lblTopTrim"
        Me.lblTopTrim.Size = New System.Drawing.Size(14, 14)
        Me.lblTopTrim.TabIndex = 173
        Me.lblTopTrim.Text = "S"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(62, 7)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(177, 13)
        Me.Label282.TabIndex = 50
        Me.Label282.Text = "Symmetric Panel Add-On to KP_080"
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.White
        Me.TabPage29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage29.Controls.Add(Me.Label282)
        Me.TabPage29.Controls.Add(Me.Panel1)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(302, 349)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "MKPOBW"
        '
        'Ex_ArchGlazedCorridor15
        '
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
        '
        'Tab_Page8
        '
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
        '
        'TabPage27
        '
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
        '
        'Ex_ArchGlazedCorridor14
        '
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
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Location = New System.Drawing.Point(34, 198)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(82, 13)
        Me.Label315.TabIndex = 77
        Me.Label315.Text = """045"" (46cm  h)"
        '
        'Ex_ArchGlazedCorridor30
        '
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
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Location = New System.Drawing.Point(165, 144)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(82, 13)
        Me.Label96.TabIndex = 74
        Me.Label96.Text = """080"" (76cm  h)"
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Location = New System.Drawing.Point(38, 7)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(206, 29)
        Me.Label95.TabIndex = 75
        Me.Label95.Text = "Symmetric Architectural Glazed Elements -            Corridor Width (MKEGCW)"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Location = New System.Drawing.Point(34, 315)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(82, 13)
        Me.Label98.TabIndex = 72
        Me.Label98.Text = """060"" (61cm  h)"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Location = New System.Drawing.Point(34, 99)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(82, 13)
        Me.Label99.TabIndex = 70
        Me.Label99.Text = """040"" (38cm  h)"
        '
        'Ex_ArchGlazedCorridor24
        '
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
        '
        'TabPage20
        '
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
        '
        'Ex_ArchDoubleGlazedCorridor14
        '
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
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Location = New System.Drawing.Point(34, 198)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(82, 13)
        Me.Label316.TabIndex = 93
        Me.Label316.Text = """045"" (46cm  h)"
        '
        'Ex_AddFrame_1
        '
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
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        '
        'Ex_AddFrame_0
        '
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
        '
        'Tab_Page6
        '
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
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Silver
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(-67, 200)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 106)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 161
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "9"
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 512)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.PictureBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPanelBuilder"
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
    End Sub

End Class
