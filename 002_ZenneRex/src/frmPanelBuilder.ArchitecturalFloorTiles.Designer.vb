Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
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
        CType(Me.Ex_ArchGlazedCorridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedCorridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedCorridor14, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TabPage25
        '
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Label115)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural12)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural10)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural8)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural6)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural5)
        Me.TabPage25.Controls.Add(Me.Label245)
        Me.TabPage25.Controls.Add(Me.Label246)
        Me.TabPage25.Controls.Add(Me.Label244)
        Me.TabPage25.Controls.Add(Me.Label76)
        Me.TabPage25.Controls.Add(Me.Label77)
        Me.TabPage25.Controls.Add(Me.Label78)
        Me.TabPage25.Controls.Add(Me.Label79)
        Me.TabPage25.Controls.Add(Me.Label80)
        Me.TabPage25.Controls.Add(Me.Label81)
        Me.TabPage25.Controls.Add(Me.Label82)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural2)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural1)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural0)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural3)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural14)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(302, 349)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "MKER"
        Me.TabPage25.ToolTipText = "Architectural Elements (MKER)"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Location = New System.Drawing.Point(34, 315)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(82, 13)
        Me.Label115.TabIndex = 189
        Me.Label115.Text = """045"" (46cm  h)"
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
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Label122)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard14)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard10)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard5)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard2)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard3)
        Me.TabPage18.Controls.Add(Me.Label242)
        Me.TabPage18.Controls.Add(Me.Label243)
        Me.TabPage18.Controls.Add(Me.Label241)
        Me.TabPage18.Controls.Add(Me.Label180)
        Me.TabPage18.Controls.Add(Me.Label58)
        Me.TabPage18.Controls.Add(Me.Label59)
        Me.TabPage18.Controls.Add(Me.Label172)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard8)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard6)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(302, 349)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "MKEWNT"
        Me.TabPage18.ToolTipText = "Whiteboard With Tray (MKEWNT)"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(34, 213)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(82, 13)
        Me.Label122.TabIndex = 193
        Me.Label122.Text = """045"" (46cm  h)"
        Me.Label122.Visible = False
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Location = New System.Drawing.Point(165, 95)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(82, 13)
        Me.Label242.TabIndex = 94
        Me.Label242.Text = """050"" (53cm  h)"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Location = New System.Drawing.Point(34, 69)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(82, 13)
        Me.Label243.TabIndex = 92
        Me.Label243.Text = """030"" (30cm  h)"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Location = New System.Drawing.Point(165, 328)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(82, 13)
        Me.Label241.TabIndex = 90
        Me.Label241.Text = """090"" (91cm  h)"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Location = New System.Drawing.Point(57, 7)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(169, 13)
        Me.Label180.TabIndex = 79
        Me.Label180.Text = "Whiteboard With Tray (MKEWNT)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(165, 192)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(82, 13)
        Me.Label58.TabIndex = 77
        Me.Label58.Text = """060"" (61cm  h)"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Location = New System.Drawing.Point(34, 328)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(82, 13)
        Me.Label59.TabIndex = 75
        Me.Label59.Text = """080"" (76cm  h)"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(34, 136)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(82, 13)
        Me.Label172.TabIndex = 73
        Me.Label172.Text = """040"" (38cm  h)"
        '
        'Ex_Architectural_Floor29
        '
        Me.Ex_Architectural_Floor29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor29.Image = CType(resources.GetObject("Ex_Architectural_Floor29.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural_Floor29.Name = "Ex_Architectural_Floor29"
        Me.Ex_Architectural_Floor29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Architectural_Floor29.TabIndex = 72
        Me.Ex_Architectural_Floor29.TabStop = False
        Me.Ex_Architectural_Floor29.Tag = "7"
        '
        'Ex_Arch_Floor_Corridor29
        '
        Me.Ex_Arch_Floor_Corridor29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor29.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor29.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Arch_Floor_Corridor29.Name = "Ex_Arch_Floor_Corridor29"
        Me.Ex_Arch_Floor_Corridor29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Arch_Floor_Corridor29.TabIndex = 79
        Me.Ex_Arch_Floor_Corridor29.TabStop = False
        Me.Ex_Arch_Floor_Corridor29.Tag = "7"
        '
        'Ex_Architectural_Floor41
        '
        Me.Ex_Architectural_Floor41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor41.Image = CType(resources.GetObject("Ex_Architectural_Floor41.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor41.Location = New System.Drawing.Point(149, 187)
        Me.Ex_Architectural_Floor41.Name = "Ex_Architectural_Floor41"
        Me.Ex_Architectural_Floor41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Architectural_Floor41.TabIndex = 68
        Me.Ex_Architectural_Floor41.TabStop = False
        Me.Ex_Architectural_Floor41.Tag = "11"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.Color.Transparent
        Me.Label233.Location = New System.Drawing.Point(165, 315)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(82, 13)
        Me.Label233.TabIndex = 71
        Me.Label233.Text = """90"" (106cm  h)"
        '
        'Ex_Arch_Floor_Corridor41
        '
        Me.Ex_Arch_Floor_Corridor41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor41.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor41.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor41.Location = New System.Drawing.Point(149, 188)
        Me.Ex_Arch_Floor_Corridor41.Name = "Ex_Arch_Floor_Corridor41"
        Me.Ex_Arch_Floor_Corridor41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Arch_Floor_Corridor41.TabIndex = 75
        Me.Ex_Arch_Floor_Corridor41.TabStop = False
        Me.Ex_Arch_Floor_Corridor41.Tag = "11"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Location = New System.Drawing.Point(34, 96)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(82, 13)
        Me.Label236.TabIndex = 69
        Me.Label236.Text = """040"" (48cm  h)"
        '
        'Ex_Architectural_Floor20
        '
        Me.Ex_Architectural_Floor20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor20.Image = CType(resources.GetObject("Ex_Architectural_Floor20.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural_Floor20.Name = "Ex_Architectural_Floor20"
        Me.Ex_Architectural_Floor20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Architectural_Floor20.TabIndex = 66
        Me.Ex_Architectural_Floor20.TabStop = False
        Me.Ex_Architectural_Floor20.Tag = "4"
        '
        'Ex_Arch_Floor_Corridor35
        '
        Me.Ex_Arch_Floor_Corridor35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor35.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor35.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor35.Location = New System.Drawing.Point(18, 205)
        Me.Ex_Arch_Floor_Corridor35.Name = "Ex_Arch_Floor_Corridor35"
        Me.Ex_Arch_Floor_Corridor35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Arch_Floor_Corridor35.TabIndex = 74
        Me.Ex_Arch_Floor_Corridor35.TabStop = False
        Me.Ex_Arch_Floor_Corridor35.Tag = "9"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Location = New System.Drawing.Point(38, 7)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(225, 13)
        Me.Label235.TabIndex = 65
        Me.Label235.Text = "Architectural Elements - Floor-Flush (MKERFS)"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Location = New System.Drawing.Point(165, 123)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(82, 13)
        Me.Label256.TabIndex = 80
        Me.Label256.Text = """060"" (76cm  h)"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Location = New System.Drawing.Point(165, 315)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(82, 13)
        Me.Label251.TabIndex = 78
        Me.Label251.Text = """90"" (106cm  h)"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Location = New System.Drawing.Point(34, 315)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(82, 13)
        Me.Label234.TabIndex = 70
        Me.Label234.Text = """080"" (91cm  h)"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.BackColor = System.Drawing.Color.Transparent
        Me.Label258.Location = New System.Drawing.Point(34, 96)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(82, 13)
        Me.Label258.TabIndex = 76
        Me.Label258.Text = """040"" (48cm  h)"
        '
        'Ex_Arch_Floor_Corridor20
        '
        Me.Ex_Arch_Floor_Corridor20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor20.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor20.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Arch_Floor_Corridor20.Name = "Ex_Arch_Floor_Corridor20"
        Me.Ex_Arch_Floor_Corridor20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Arch_Floor_Corridor20.TabIndex = 73
        Me.Ex_Arch_Floor_Corridor20.TabStop = False
        Me.Ex_Arch_Floor_Corridor20.Tag = "4"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Controls.Add(Me.TabPage1)
        Me.Tab_Page3.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(51, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.ShowToolTips = True
        Me.Tab_Page3.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page3.TabIndex = 77
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Location = New System.Drawing.Point(34, 315)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(82, 13)
        Me.Label253.TabIndex = 77
        Me.Label253.Text = """080"" (91cm  h)"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Location = New System.Drawing.Point(17, 7)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(267, 13)
        Me.Label254.TabIndex = 72
        Me.Label254.Text = "Arch. Elements - Floor-Flush - Corridor Width (MKERFC)"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage14)
        Me.Tab_Page2.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(135, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page2.TabIndex = 76
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.White
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Ex_Accessory3)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory2)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory0)
        Me.TabPage14.Controls.Add(Me.Label257)
        Me.TabPage14.Controls.Add(Me.Label237)
        Me.TabPage14.Controls.Add(Me.Label11)
        Me.TabPage14.Controls.Add(Me.Label177)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(302, 349)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "MKEL"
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
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Location = New System.Drawing.Point(165, 123)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(82, 13)
        Me.Label225.TabIndex = 73
        Me.Label225.Text = """060"" (76cm  h)"
        '
        'Ex_Fabric_FloorFlushCW35
        '
        Me.Ex_Fabric_FloorFlushCW35.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW35.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlushCW35.Location = New System.Drawing.Point(18, 205)
        Me.Ex_Fabric_FloorFlushCW35.Name = "Ex_Fabric_FloorFlushCW35"
        Me.Ex_Fabric_FloorFlushCW35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Fabric_FloorFlushCW35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_FloorFlushCW35.TabIndex = 67
        Me.Ex_Fabric_FloorFlushCW35.TabStop = False
        Me.Ex_Fabric_FloorFlushCW35.Tag = "9"
        '
        'Acoustic
        '
        Me.Acoustic.AutoScroll = True
        Me.Acoustic.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.Acoustic.BackColor = System.Drawing.Color.White
        Me.Acoustic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Acoustic.Controls.Add(Me.Label150)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic14)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic12)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic10)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic8)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic6)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic5)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic3)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic2)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic1)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic0)
        Me.Acoustic.Controls.Add(Me.Label194)
        Me.Acoustic.Controls.Add(Me.Label192)
        Me.Acoustic.Controls.Add(Me.Label193)
        Me.Acoustic.Controls.Add(Me.Label9)
        Me.Acoustic.Controls.Add(Me.Label4)
        Me.Acoustic.Controls.Add(Me.Label24)
        Me.Acoustic.Controls.Add(Me.Label25)
        Me.Acoustic.Controls.Add(Me.Label23)
        Me.Acoustic.Controls.Add(Me.Label8)
        Me.Acoustic.Controls.Add(Me.Label2)
        Me.Acoustic.Location = New System.Drawing.Point(4, 22)
        Me.Acoustic.Name = "Acoustic"
        Me.Acoustic.Padding = New System.Windows.Forms.Padding(3)
        Me.Acoustic.Size = New System.Drawing.Size(302, 349)
        Me.Acoustic.TabIndex = 0
        Me.Acoustic.Text = "MKES"
        Me.Acoustic.ToolTipText = "Acoustic Elements (MKES)"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Location = New System.Drawing.Point(34, 315)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(82, 13)
        Me.Label150.TabIndex = 191
        Me.Label150.Text = """045"" (46cm  h)"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Location = New System.Drawing.Point(165, 95)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(82, 13)
        Me.Label194.TabIndex = 69
        Me.Label194.Text = """050"" (53cm  h)"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Location = New System.Drawing.Point(34, 166)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(82, 13)
        Me.Label192.TabIndex = 67
        Me.Label192.Text = """030"" (30cm  h)"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Location = New System.Drawing.Point(34, 105)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(82, 13)
        Me.Label193.TabIndex = 65
        Me.Label193.Text = """025"" (23cm  h)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(73, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 13)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "Acoustic Elements (MKES)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(296, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = """090"" (91cm  h)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(293, 315)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 13)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = """120"" (114cm  h)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(165, 315)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = """080"" (76cm  h)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(165, 192)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 13)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = """060"" (61cm  h)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(34, 236)
        Me.Label8.Name = "Label8"
    End Sub


End Class
