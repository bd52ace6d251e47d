Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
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
        Me.Ex_ArchDoubleGlazedCorridor14.Location = New System.Drawing.Point(18, 258)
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
        Me.Label316.Location = New System.Drawing.Point(34, 315)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(82, 13)
        Me.Label316.TabIndex = 93
        Me.Label316.Text = """045"" (46cm  h)"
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
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(62, 7)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(177, 13)
        Me.Label282.TabIndex = 50
        Me.Label282.Text = "Symmetric Panel Add-On to KP_080"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label310)
        Me.Panel1.Controls.Add(Me.Label299)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber80B)
        Me.Panel1.Controls.Add(Me.Label298)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_80B)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber30)
        Me.Panel1.Controls.Add(Me.Label284)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_30)
        Me.Panel1.Controls.Add(Me.Label285)
        Me.Panel1.Controls.Add(Me.Label286)
        Me.Panel1.Controls.Add(Me.Label288)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber50)
        Me.Panel1.Controls.Add(Me.Label293)
        Me.Panel1.Controls.Add(Me.Label294)
        Me.Panel1.Controls.Add(Me.Label295)
        Me.Panel1.Controls.Add(Me.Label296)
        Me.Panel1.Controls.Add(Me.Label297)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_50)
        Me.Panel1.Location = New System.Drawing.Point(15, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(270, 313)
        Me.Panel1.TabIndex = 51
        '
        'Label293
        '
        Me.Label293.Location = New System.Drawing.Point(11, 90)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(56, 28)
        Me.Label293.TabIndex = 19
        Me.Label293.Text = "  ""050"" (53cm  h)"
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Silver
        Me.Label294.Location = New System.Drawing.Point(70, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(1, 310)
        Me.Label294.TabIndex = 17
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.Silver
        Me.Label295.Location = New System.Drawing.Point(0, 200)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(270, 1)
        Me.Label295.TabIndex = 14
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.Silver
        Me.Label296.Location = New System.Drawing.Point(5, 133)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(270, 1)
        Me.Label296.TabIndex = 13
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.Silver
        Me.Label297.Location = New System.Drawing.Point(0, 30)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(270, 1)
        Me.Label297.TabIndex = 12
        '
        'Ex_AddFrame_50
        '
        Me.Ex_AddFrame_50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_50.Location = New System.Drawing.Point(121, 89)
        Me.Ex_AddFrame_50.Name = "Ex_AddFrame_50"
        Me.Ex_AddFrame_50.Size = New System.Drawing.Size(56, 30)
        Me.Ex_AddFrame_50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_50.TabIndex = 0
        Me.Ex_AddFrame_50.TabStop = False
        Me.Ex_AddFrame_50.Tag = "9"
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
        'pnlLablel0
        '
        Me.pnlLablel0.Controls.Add(Me.outsidePic_0)
        Me.pnlLablel0.Controls.Add(Me.lblPanelOut0)
        Me.pnlLablel0.Location = New System.Drawing.Point(245, 257)
        Me.pnlLablel0.Name = "pnlLablel0"
        Me.pnlLablel0.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel0.TabIndex = 104
        Me.pnlLablel0.Tag = "0"
        Me.pnlLablel0.Visible = False
        '
        'outsidePic_0
        '
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.outsidePic_0.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_0.Name = "outsidePic_0"
        Me.outsidePic_0.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_0.TabIndex = 181
        Me.outsidePic_0.TabStop = False
        Me.outsidePic_0.Tag = "0"
        '
        'lblPanelOut0
        '
        Me.lblPanelOut0.AutoSize = True
        Me.lblPanelOut0.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut0.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut0.Location = New System.Drawing.Point(0, 0)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(56, 12)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Power Panel"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OutsidePanel_3
        '
        Me.OutsidePanel_3.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_3.Location = New System.Drawing.Point(1, 25)
        Me.OutsidePanel_3.Name = "OutsidePanel_3"
        Me.OutsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_3.Size = New System.Drawing.Size(118, 49)
        Me.OutsidePanel_3.TabIndex = 167
        Me.OutsidePanel_3.Tag = "3"
        Me.OutsidePanel_3.Visible = False
        '
        'pnlLablel1
        '
        Me.pnlLablel1.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLablel1.Controls.Add(Me.outsidePic_1)
        Me.pnlLablel1.Controls.Add(Me.lblPanelOut1)
        Me.pnlLablel1.Location = New System.Drawing.Point(245, 233)
        Me.pnlLablel1.Name = "pnlLablel1"
        Me.pnlLablel1.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel1.TabIndex = 103
        Me.pnlLablel1.Tag = "1"
        Me.pnlLablel1.Visible = False
        '
        'outsidePic_1
        '
        Me.outsidePic_1.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_1.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_1.Name = "outsidePic_1"
        Me.outsidePic_1.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_1.TabIndex = 182
        Me.outsidePic_1.TabStop = False
        Me.outsidePic_1.Tag = "1"
        '
        'lblPanelOut1
        '
        Me.lblPanelOut1.AutoSize = True
        Me.lblPanelOut1.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut1.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut1.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut1.Name = "lblPanelOut1"
        Me.lblPanelOut1.Size = New System.Drawing.Size(42, 12)
        Me.lblPanelOut1.TabIndex = 177
        Me.lblPanelOut1.Tag = "1"
        Me.lblPanelOut1.Text = "Add - On"
        Me.lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutsidePanel_0
        '
        Me.OutsidePanel_0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark2)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark3)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark1)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark0)
        Me.OutsidePanel_0.Location = New System.Drawing.Point(1, 217)
        Me.OutsidePanel_0.Name = "OutsidePanel_0"
        Me.OutsidePanel_0.Size = New System.Drawing.Size(118, 90)
        Me.OutsidePanel_0.TabIndex = 5
        Me.OutsidePanel_0.Tag = "0"
        Me.OutsidePanel_0.Visible = False
        '
        'lblOutMark2
        '
        Me.lblOutMark2.BackColor = System.Drawing.Color.Black
        Me.lblOutMark2.Location = New System.Drawing.Point(0, 135)
        Me.lblOutMark2.Name = "lblOutMark2"
        Me.lblOutMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark2.TabIndex = 174
        '
        'lblOutMark3
        '
        Me.lblOutMark3.BackColor = System.Drawing.Color.Black
        Me.lblOutMark3.Location = New System.Drawing.Point(0, 180)
        Me.lblOutMark3.Name = "lblOutMark3"
        Me.lblOutMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark3.TabIndex = 175
        '
        'lblOutMark1
        '
        Me.lblOutMark1.BackColor = System.Drawing.Color.Black
        Me.lblOutMark1.Location = New System.Drawing.Point(0, 90)
        Me.lblOutMark1.Name = "lblOutMark1"
        Me.lblOutMark1.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark1.TabIndex = 170
        '
        'lblOutMark0
        '
        Me.lblOutMark0.BackColor = System.Drawing.Color.Black
        Me.lblOutMark0.Location = New System.Drawing.Point(0, 45)
        Me.lblOutMark0.Name = "lblOutMark0"
        Me.lblOutMark0.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark0.TabIndex = 172
        '
        'pnlLablel2
        '
        Me.pnlLablel2.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLablel2.Controls.Add(Me.outsidePic_2)
        Me.pnlLablel2.Controls.Add(Me.lblPanelOut2)
        Me.pnlLablel2.Location = New System.Drawing.Point(245, 208)
        Me.pnlLablel2.Name = "pnlLablel2"
        Me.pnlLablel2.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel2.TabIndex = 70
        Me.pnlLablel2.Tag = "2"
        Me.pnlLablel2.Visible = False
        '
        'outsidePic_2
        '
        Me.outsidePic_2.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_2.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_2.Name = "outsidePic_2"
        Me.outsidePic_2.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_2.TabIndex = 182
        Me.outsidePic_2.TabStop = False
        Me.outsidePic_2.Tag = "2"
        '
        'lblPanelOut2
        '
        Me.lblPanelOut2.AutoSize = True
        Me.lblPanelOut2.BackColor = System.Drawing.Color.White
        Me.lblPanelOut2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut2.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut2.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut2.Name = "lblPanelOut2"
        Me.lblPanelOut2.Size = New System.Drawing.Size(42, 12)
        Me.lblPanelOut2.TabIndex = 177
        Me.lblPanelOut2.Tag = "2"
        Me.lblPanelOut2.Text = "Add - On"
        Me.lblPanelOut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLablel3
        '
        Me.pnlLablel3.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLablel3.Controls.Add(Me.outsidePic_3)
        Me.pnlLablel3.Controls.Add(Me.lblPanelOut3)
        Me.pnlLablel3.Location = New System.Drawing.Point(245, 182)
        Me.pnlLablel3.Name = "pnlLablel3"
        Me.pnlLablel3.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel3.TabIndex = 69
        Me.pnlLablel3.Tag = "3"
        Me.pnlLablel3.Visible = False
        '
        'outsidePic_3
        '
        Me.outsidePic_3.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_3.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_3.Name = "outsidePic_3"
        Me.outsidePic_3.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_3.TabIndex = 183
        Me.outsidePic_3.TabStop = False
        Me.outsidePic_3.Tag = "3"
        '
        'lblPanelOut3
        '
        Me.lblPanelOut3.AutoSize = True
        Me.lblPanelOut3.BackColor = System.Drawing.Color.White
        Me.lblPanelOut3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut3.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut3.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut3.Name = "lblPanelOut3"
        Me.lblPanelOut3.Size = New System.Drawing.Size(42, 12)
        Me.lblPanelOut3.TabIndex = 177
        Me.lblPanelOut3.Tag = "3"
        Me.lblPanelOut3.Text = "Add - On"
        Me.lblPanelOut3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutsidePanel_1
        '
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(1, 163)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_1.TabIndex = 168
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        '
        'InsidePanel_3
        '
        Me.InsidePanel_3.BackColor = System.Drawing.Color.White
        Me.InsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_3.Location = New System.Drawing.Point(125, 25)
        Me.InsidePanel_3.Name = "InsidePanel_3"
        Me.InsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_3.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_3.TabIndex = 163
        Me.InsidePanel_3.Tag = "3"
        Me.InsidePanel_3.Visible = False
        '
        'OutsidePanel_raceway
        '
        Me.OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_raceway.BackgroundImage = CType(resources.GetObject("OutsidePanel_raceway.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_raceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(1, 305)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.OutsidePanel_raceway.TabIndex = 149
        Me.OutsidePanel_raceway.Visible = False
        '
        'InsidePanel_2
        '
        Me.InsidePanel_2.BackColor = System.Drawing.Color.White
        Me.InsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_2.Location = New System.Drawing.Point(125, 94)
        Me.InsidePanel_2.Name = "InsidePanel_2"
        Me.InsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_2.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_2.TabIndex = 155
        Me.InsidePanel_2.Tag = "2"
        Me.InsidePanel_2.Visible = False
        '
        'InsidePanel_0
        '
        Me.InsidePanel_0.BackColor = System.Drawing.Color.White
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_0.Controls.Add(Me.lblInMark2)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark3)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark0)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark1)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(125, 217)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(118, 90)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        Me.InsidePanel_0.Visible = False
        '
        'lblInMark2
        '
        Me.lblInMark2.BackColor = System.Drawing.Color.Black
        Me.lblInMark2.Location = New System.Drawing.Point(2, 135)
        Me.lblInMark2.Name = "lblInMark2"
        Me.lblInMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark2.TabIndex = 174
        '
        'lblInMark3
        '
        Me.lblInMark3.BackColor = System.Drawing.Color.Black
        Me.lblInMark3.Location = New System.Drawing.Point(2, 180)
        Me.lblInMark3.Name = "lblInMark3"
        Me.lblInMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark3.TabIndex = 175
        '
        'lblInMark0
        '
        Me.lblInMark0.BackColor = System.Drawing.Color.Black
        Me.lblInMark0.Location = New System.Drawing.Point(0, 45)
        Me.lblInMark0.Name = "lblInMark0"
        Me.lblInMark0.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark0.TabIndex = 173
        '
        'lblInMark1
        '
        Me.lblInMark1.BackColor = System.Drawing.Color.Black
        Me.lblInMark1.Location = New System.Drawing.Point(0, 90)
        Me.lblInMark1.Name = "lblInMark1"
        Me.lblInMark1.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark1.TabIndex = 171
        '
        'InsidePanel_raceway
        '
        Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_raceway.BackgroundImage = CType(resources.GetObject("InsidePanel_raceway.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_raceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(125, 305)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.InsidePanel_raceway.TabIndex = 148
        Me.InsidePanel_raceway.Visible = False
        '
        'lblPanelType
        '
        Me.lblPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblPanelType.Location = New System.Drawing.Point(3, 42)
        Me.lblPanelType.Name = "lblPanelType"
        Me.lblPanelType.Size = New System.Drawing.Size(366, 20)
        Me.lblPanelType.TabIndex = 172
        Me.lblPanelType.Text = "Standard Panel"
        Me.lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPanelType.Visible = False
        '
        'picHeightBox
        '
        Me.picHeightBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.picHeightBox.Controls.Add(Me.lblTotalHeight)
        Me.picHeightBox.Controls.Add(Me.lblBaseHeight)
        Me.picHeightBox.Controls.Add(Me.LabelBaseHeight)
        Me.picHeightBox.Controls.Add(Me.lblNumberOfAddOn)
        Me.picHeightBox.Controls.Add(Me.lblAddOnHeight)
        Me.picHeightBox.Controls.Add(Me.LabelTotalHeight)
        Me.picHeightBox.Controls.Add(Me.LabelStackHeight)
        Me.picHeightBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.picHeightBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picHeightBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picHeightBox.Location = New System.Drawing.Point(1, 0)
        Me.picHeightBox.Name = "picHeightBox"
        Me.picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picHeightBox.Size = New System.Drawing.Size(368, 30)
        Me.picHeightBox.TabIndex = 158
        '
        'lblTotalHeight
        '
        Me.lblTotalHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(77, 8)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(25, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "000"
        '
        'lblBaseHeight
        '
        Me.lblBaseHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblBaseHeight.AutoSize = True
        Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblBaseHeight.Location = New System.Drawing.Point(175, 8)
        Me.lblBaseHeight.Name = "lblBaseHeight"
        Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBaseHeight.Size = New System.Drawing.Size(25, 14)
        Me.lblBaseHeight.TabIndex = 24
        Me.lblBaseHeight.Text = "000"
        '
        'LabelBaseHeight
        '
        Me.LabelBaseHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(109, 8)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        '
        'lblAddOnHeight
        '
        Me.lblAddOnHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblAddOnHeight.AutoSize = True
        Me.lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnHeight.Location = New System.Drawing.Point(287, 8)
        Me.lblAddOnHeight.Name = "lblAddOnHeight"
        Me.lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblAddOnHeight.TabIndex = 26
        Me.lblAddOnHeight.Text = "00"
        '
        'LabelTotalHeight
        '
        Me.LabelTotalHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelTotalHeight.AutoSize = True
        Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalHeight.Location = New System.Drawing.Point(12, 8)
        Me.LabelTotalHeight.Name = "LabelTotalHeight"
        Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalHeight.Size = New System.Drawing.Size(66, 14)
        Me.LabelTotalHeight.TabIndex = 29
        Me.LabelTotalHeight.Text = "Total Height:"
        '
        'LabelStackHeight
        '
        Me.LabelStackHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(208, 8)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Add-On Height:"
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
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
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
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page14)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page13)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 59)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(906, 428)
        Me.pnlGroup.TabIndex = 170
        '
        'Tab_Page9
        '
        Me.Tab_Page9.Controls.Add(Me.TabPage25)
        Me.Tab_Page9.Controls.Add(Me.TabPage26)
        Me.Tab_Page9.Controls.Add(Me.TabPage35)
        Me.Tab_Page9.Controls.Add(Me.TabPage36)
        Me.Tab_Page9.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(18, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.ShowToolTips = True
        Me.Tab_Page9.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page9.TabIndex = 81
        Me.Tab_Page9.TabStop = False
        Me.Tab_Page9.Tag = "9"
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
        'Ex_Architectural12
        '
        Me.Ex_Architectural12.ACADColor = "999"
        Me.Ex_Architectural12.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural12.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural12.Caption = ""
        Me.Ex_Architectural12.Complete = False
        Me.Ex_Architectural12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural12.Imported = False
        Me.Ex_Architectural12.Index = CType(0, Short)
        Me.Ex_Architectural12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural12.Level = CType(0, Short)
        Me.Ex_Architectural12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Architectural12.Name = "Ex_Architectural12"
        Me.Ex_Architectural12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural12.PartNumber = Nothing
        Me.Ex_Architectural12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural12.Picture = Nothing
        Me.Ex_Architectural12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural12.Placed = False
        Me.Ex_Architectural12.PlacedLeft = 0
        Me.Ex_Architectural12.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural12.PlacedTop = 0
        Me.Ex_Architectural12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Architectural12.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural12.TabIndex = 174
        Me.Ex_Architectural12.Tag = "12"
        Me.Ex_Architectural12.TileBottom = 0
        Me.Ex_Architectural12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Architectural12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural12.VeritcalPosition = 0
        Me.Ex_Architectural12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural10
        '
        Me.Ex_Architectural10.ACADColor = "999"
        Me.Ex_Architectural10.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural10.Caption = ""
        Me.Ex_Architectural10.Complete = False
        Me.Ex_Architectural10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Architectural10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Architectural10.Imported = False
        Me.Ex_Architectural10.Index = CType(0, Short)
        Me.Ex_Architectural10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Architectural10.Level = CType(0, Short)
        Me.Ex_Architectural10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Architectural10.Name = "Ex_Architectural10"
        Me.Ex_Architectural10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural10.PartNumber = Nothing
        Me.Ex_Architectural10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Architectural10.Picture = Nothing
        Me.Ex_Architectural10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Architectural10.Placed = False
        Me.Ex_Architectural10.PlacedLeft = 0
        Me.Ex_Architectural10.PlacedLevel = CType(0, Short)
        Me.Ex_Architectural10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Architectural10.PlacedTop = 0
        Me.Ex_Architectural10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Architectural10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Architectural10.StackOnLevel = CType(0, Short)
        Me.Ex_Architectural10.TabIndex = 173
        Me.Ex_Architectural10.Tag = "10"
        Me.Ex_Architectural10.TileBottom = 0
        Me.Ex_Architectural10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Architectural10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Architectural10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Architectural10.VeritcalPosition = 0
        Me.Ex_Architectural10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Architectural8
        '
        Me.Ex_Architectural8.ACADColor = "999"
        Me.Ex_Architectural8.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
    End Sub
End Class
