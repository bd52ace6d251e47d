Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.pnlTopTrim.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopTrim.Location = New System.Drawing.Point(0, -1)
        Me.pnlTopTrim.Name = "pnlTopTrim"
        Me.pnlTopTrim.Size = New System.Drawing.Size(245, 16)
        Me.pnlTopTrim.TabIndex = 190
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrimText.ForeColor = System.Drawing.Color.Black
        Me.lblTopTrimText.Location = New System.Drawing.Point(1, 1)
        Me.lblTopTrimText.Name = "lblTopTrimText"
        Me.lblTopTrimText.Size = New System.Drawing.Size(120, 14)
        Me.lblTopTrimText.TabIndex = 174
        Me.lblTopTrimText.Text = "Top Trim"
        Me.lblTopTrimText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTopTrim.AutoSize = True
        Me.lblTopTrim.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblTopTrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTopTrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrim.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopTrim.Location = New System.Drawing.Point(130, 1)
        Me.lblTopTrim.Name = "lblTopTrim"
        Me.lblTopTrim.Size = New System.Drawing.Size(14, 14)
        Me.lblTopTrim.TabIndex = 173
        Me.lblTopTrim.Text = "S"
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        Me.picTopTrimOption.Location = New System.Drawing.Point(228, 2)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 183
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
        Me.picHeightBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.picHeightBox.Controls.Add(Me.lblTotalHeight)
        Me.picHeightBox.Controls.Add(Me.lblNumberOfAddOn)
        Me.picHeightBox.Controls.Add(Me.lblAddOnHeight)
        Me.picHeightBox.Controls.Add(Me.LabelStackHeight)
        Me.picHeightBox.Controls.Add(Me.lblBaseHeight)
        Me.picHeightBox.Controls.Add(Me.LabelBaseHeight)
        Me.picHeightBox.Controls.Add(Me.LabelTotalHeight)
        Me.picHeightBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.picHeightBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picHeightBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picHeightBox.Location = New System.Drawing.Point(1, 0)
        Me.picHeightBox.Name = "picHeightBox"
        Me.picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picHeightBox.Size = New System.Drawing.Size(361, 32)
        Me.picHeightBox.TabIndex = 158
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(66, 10)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "00"
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(330, 10)
        Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfAddOn.TabIndex = 30
        Me.lblNumberOfAddOn.Text = "(0)"
        Me.lblAddOnHeight.AutoSize = True
        Me.lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnHeight.Location = New System.Drawing.Point(308, 10)
        Me.lblAddOnHeight.Name = "lblAddOnHeight"
        Me.lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblAddOnHeight.TabIndex = 26
        Me.lblAddOnHeight.Text = "00"
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(229, 10)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Add-On Height:"
        Me.lblBaseHeight.AutoSize = True
        Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblBaseHeight.Location = New System.Drawing.Point(180, 10)
        Me.lblBaseHeight.Name = "lblBaseHeight"
        Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBaseHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblBaseHeight.TabIndex = 24
        Me.lblBaseHeight.Text = "00"
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(115, 10)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        Me.LabelTotalHeight.AutoSize = True
        Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalHeight.Location = New System.Drawing.Point(3, 10)
        Me.LabelTotalHeight.Name = "LabelTotalHeight"
        Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalHeight.Size = New System.Drawing.Size(66, 14)
        Me.LabelTotalHeight.TabIndex = 29
        Me.LabelTotalHeight.Text = "Total Height:"
        Me.lblPanelType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPanelType.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblPanelType.Location = New System.Drawing.Point(0, 44)
        Me.lblPanelType.Name = "lblPanelType"
        Me.lblPanelType.Size = New System.Drawing.Size(362, 14)
        Me.lblPanelType.TabIndex = 176
        Me.lblPanelType.Text = "Super Panel"
        Me.lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(2, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(375, 433)
        Me.Label1.TabIndex = 0
        Me.Tab_Page6.Controls.Add(Me.TabPage13)
        Me.Tab_Page6.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(99, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page6.TabIndex = 38
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame6)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame3)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber3)
        Me.TabPage13.Controls.Add(Me.Label13)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label16)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame5)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber6)
        Me.TabPage13.Controls.Add(Me.Label10)
        Me.TabPage13.Controls.Add(Me.Label15)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame4)
        Me.TabPage13.Controls.Add(Me.Label5)
        Me.TabPage13.Controls.Add(Me.lblAddonSep2)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber4)
        Me.TabPage13.Controls.Add(Me.lblAddOnSep1)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame2)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber5)
        Me.TabPage13.Controls.Add(Me.Label6)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame1)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber2)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame0)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber0)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber1)
        Me.TabPage13.Controls.Add(Me.Label140)
        Me.TabPage13.Controls.Add(Me.Label139)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(284, 349)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Add - On Modules"
        Me.Ex_AddFrame6.Image = CType(resources.GetObject("Ex_AddFrame6.Image"), System.Drawing.Image)
        Me.Ex_AddFrame6.Location = New System.Drawing.Point(420, 238)
        Me.Ex_AddFrame6.Name = "Ex_AddFrame6"
        Me.Ex_AddFrame6.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame6.TabIndex = 40
        Me.Ex_AddFrame6.TabStop = False
        Me.Ex_AddFrame6.Tag = "6"
        Me.Ex_AddFrame6.Visible = False
        Me.Ex_AddFrame3.Image = CType(resources.GetObject("Ex_AddFrame3.Image"), System.Drawing.Image)
        Me.Ex_AddFrame3.Location = New System.Drawing.Point(327, 160)
        Me.Ex_AddFrame3.Name = "Ex_AddFrame3"
        Me.Ex_AddFrame3.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame3.TabIndex = 26
        Me.Ex_AddFrame3.TabStop = False
        Me.Ex_AddFrame3.Tag = "3"
        Me.Ex_AddFrame3.Visible = False
        Me.lblAddOnNumber3.AutoSize = True
        Me.lblAddOnNumber3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber3.Location = New System.Drawing.Point(349, 146)
        Me.lblAddOnNumber3.Name = "lblAddOnNumber3"
        Me.lblAddOnNumber3.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber3.TabIndex = 24
        Me.lblAddOnNumber3.Tag = "3"
        Me.lblAddOnNumber3.Text = "0"
        Me.lblAddOnNumber3.Visible = False
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(426, 287)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "76cm H"
        Me.Label13.Visible = False
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(419, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 34)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "MTPM42 MTPXD"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label20.Visible = False
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(326, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 34)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Lay-In MTPXL"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label16.Visible = False
        Me.Ex_AddFrame5.Image = CType(resources.GetObject("Ex_AddFrame5.Image"), System.Drawing.Image)
        Me.Ex_AddFrame5.Location = New System.Drawing.Point(420, 160)
        Me.Ex_AddFrame5.Name = "Ex_AddFrame5"
        Me.Ex_AddFrame5.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame5.TabIndex = 36
        Me.Ex_AddFrame5.TabStop = False
        Me.Ex_AddFrame5.Tag = "5"
        Me.Ex_AddFrame5.Visible = False
        Me.lblAddOnNumber6.AutoSize = True
        Me.lblAddOnNumber6.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber6.Location = New System.Drawing.Point(442, 222)
        Me.lblAddOnNumber6.Name = "lblAddOnNumber6"
        Me.lblAddOnNumber6.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber6.TabIndex = 38
        Me.lblAddOnNumber6.Tag = "6"
        Me.lblAddOnNumber6.Text = "0"
        Me.lblAddOnNumber6.Visible = False
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(333, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "38cm H"
        Me.Label10.Visible = False
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(107, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 34)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Add-on MTPX"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Ex_AddFrame4.Image = CType(resources.GetObject("Ex_AddFrame4.Image"), System.Drawing.Image)
        Me.Ex_AddFrame4.Location = New System.Drawing.Point(420, 94)
        Me.Ex_AddFrame4.Name = "Ex_AddFrame4"
        Me.Ex_AddFrame4.Size = New System.Drawing.Size(56, 14)
        Me.Ex_AddFrame4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame4.TabIndex = 32
        Me.Ex_AddFrame4.TabStop = False
        Me.Ex_AddFrame4.Tag = "4"
        Me.Ex_AddFrame4.Visible = False
        Me.Label5.BackColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(16, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 1)
        Me.Label5.TabIndex = 34
        Me.lblAddonSep2.BackColor = System.Drawing.Color.DimGray
        Me.lblAddonSep2.Location = New System.Drawing.Point(399, 23)
        Me.lblAddonSep2.Name = "lblAddonSep2"
        Me.lblAddonSep2.Size = New System.Drawing.Size(1, 302)
        Me.lblAddonSep2.TabIndex = 33
        Me.lblAddonSep2.Visible = False
        Me.lblAddOnNumber4.AutoSize = True
        Me.lblAddOnNumber4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber4.Location = New System.Drawing.Point(442, 78)
        Me.lblAddOnNumber4.Name = "lblAddOnNumber4"
        Me.lblAddOnNumber4.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber4.TabIndex = 37
        Me.lblAddOnNumber4.Tag = "4"
        Me.lblAddOnNumber4.Text = "0"
        Me.lblAddOnNumber4.Visible = False
        Me.lblAddOnSep1.BackColor = System.Drawing.Color.DimGray
        Me.lblAddOnSep1.Location = New System.Drawing.Point(312, 21)
        Me.lblAddOnSep1.Name = "lblAddOnSep1"
        Me.lblAddOnSep1.Size = New System.Drawing.Size(1, 302)
        Me.lblAddOnSep1.TabIndex = 32
        Me.lblAddOnSep1.Visible = False
        Me.Ex_AddFrame2.Image = CType(resources.GetObject("Ex_AddFrame2.Image"), System.Drawing.Image)
        Me.Ex_AddFrame2.Location = New System.Drawing.Point(108, 238)
        Me.Ex_AddFrame2.Name = "Ex_AddFrame2"
        Me.Ex_AddFrame2.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Ex_AddFrame2.TabIndex = 31
        Me.Ex_AddFrame2.TabStop = False
        Me.Ex_AddFrame2.Tag = "2"
        Me.lblAddOnNumber5.AutoSize = True
        Me.lblAddOnNumber5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber5.Location = New System.Drawing.Point(442, 146)
        Me.lblAddOnNumber5.Name = "lblAddOnNumber5"
        Me.lblAddOnNumber5.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber5.TabIndex = 33
        Me.lblAddOnNumber5.Tag = "5"
        Me.lblAddOnNumber5.Text = "0"
        Me.lblAddOnNumber5.Visible = False
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(114, 287)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "76cm H"
        Me.Ex_AddFrame1.Image = CType(resources.GetObject("Ex_AddFrame1.Image"), System.Drawing.Image)
        Me.Ex_AddFrame1.Location = New System.Drawing.Point(108, 160)
        Me.Ex_AddFrame1.Name = "Ex_AddFrame1"
        Me.Ex_AddFrame1.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame1.TabIndex = 23
        Me.Ex_AddFrame1.TabStop = False
        Me.Ex_AddFrame1.Tag = "1"
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(420, 111)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 13)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "15.2cm  H"
        Me.Label21.Visible = False
        Me.lblAddOnNumber2.AutoSize = True
        Me.lblAddOnNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber2.Location = New System.Drawing.Point(130, 222)
        Me.lblAddOnNumber2.Name = "lblAddOnNumber2"
        Me.lblAddOnNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber2.TabIndex = 29
        Me.lblAddOnNumber2.Tag = "2"
        Me.lblAddOnNumber2.Text = "0"
        Me.Ex_AddFrame0.Image = CType(resources.GetObject("Ex_AddFrame0.Image"), System.Drawing.Image)
        Me.Ex_AddFrame0.Location = New System.Drawing.Point(108, 94)
        Me.Ex_AddFrame0.Name = "Ex_AddFrame0"
        Me.Ex_AddFrame0.Size = New System.Drawing.Size(56, 14)
        Me.Ex_AddFrame0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame0.TabIndex = 0
        Me.Ex_AddFrame0.TabStop = False
        Me.Ex_AddFrame0.Tag = "0"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(426, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 13)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "38cm H"
        Me.Label22.Visible = False
        Me.lblAddOnNumber0.AutoSize = True
        Me.lblAddOnNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber0.Location = New System.Drawing.Point(130, 78)
        Me.lblAddOnNumber0.Name = "lblAddOnNumber0"
        Me.lblAddOnNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber0.TabIndex = 28
        Me.lblAddOnNumber0.Tag = "0"
        Me.lblAddOnNumber0.Text = "0"
        Me.lblAddOnNumber1.AutoSize = True
        Me.lblAddOnNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber1.Location = New System.Drawing.Point(130, 146)
        Me.lblAddOnNumber1.Name = "lblAddOnNumber1"
        Me.lblAddOnNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber1.TabIndex = 4
        Me.lblAddOnNumber1.Tag = "1"
        Me.lblAddOnNumber1.Text = "0"
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(108, 111)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(56, 13)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "15.2cm  H"
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(114, 189)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(44, 13)
        Me.Label139.TabIndex = 20
        Me.Label139.Text = "38cm H"
        Me.Tab_Page9.Controls.Add(Me.TabPage25)
        Me.Tab_Page9.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(93, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page9.TabIndex = 56
        Me.Tab_Page9.TabStop = False
        Me.Tab_Page9.Tag = "9"
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Label176)
        Me.TabPage25.Controls.Add(Me.Ex_Baseboard3)
        Me.TabPage25.Controls.Add(Me.Label175)
        Me.TabPage25.Controls.Add(Me.Ex_Baseboard2)
        Me.TabPage25.Controls.Add(Me.Label88)
        Me.TabPage25.Controls.Add(Me.Ex_Baseboard1)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(284, 349)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "Baseboard Elements"
        Me.TabPage25.ToolTipText = "Tackable Element"
        Me.TabPage25.UseVisualStyleBackColor = True
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(16, 56)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(113, 13)
        Me.Label176.TabIndex = 48
        Me.Label176.Text = "15.2cm Wood (MTVB)"
        Me.Ex_Baseboard3.Image = CType(resources.GetObject("Ex_Baseboard3.Image"), System.Drawing.Image)
        Me.Ex_Baseboard3.Location = New System.Drawing.Point(15, 37)
        Me.Ex_Baseboard3.Name = "Ex_Baseboard3"
        Me.Ex_Baseboard3.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard3.TabIndex = 47
        Me.Ex_Baseboard3.TabStop = False
        Me.Ex_Baseboard3.Tag = "0"
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Location = New System.Drawing.Point(16, 113)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(112, 13)
        Me.Label175.TabIndex = 46
        Me.Label175.Text = "15.2cm Metal (MTMB)"
        Me.Ex_Baseboard2.Image = CType(resources.GetObject("Ex_Baseboard2.Image"), System.Drawing.Image)
        Me.Ex_Baseboard2.Location = New System.Drawing.Point(15, 94)
        Me.Ex_Baseboard2.Name = "Ex_Baseboard2"
        Me.Ex_Baseboard2.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard2.TabIndex = 45
        Me.Ex_Baseboard2.TabStop = False
        Me.Ex_Baseboard2.Tag = "0"
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(9, 174)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(126, 13)
        Me.Label88.TabIndex = 44
        Me.Label88.Text = "15.2cm Laminate (MTLB)"
        Me.Label88.Visible = False
        Me.Ex_Baseboard1.Image = CType(resources.GetObject("Ex_Baseboard1.Image"), System.Drawing.Image)
        Me.Ex_Baseboard1.Location = New System.Drawing.Point(15, 157)
        Me.Ex_Baseboard1.Name = "Ex_Baseboard1"
        Me.Ex_Baseboard1.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard1.TabIndex = 43
        Me.Ex_Baseboard1.TabStop = False
        Me.Ex_Baseboard1.Tag = "0"
        Me.Ex_Baseboard1.Visible = False
        Me.Tab_Page12.Controls.Add(Me.TabPage6)
        Me.Tab_Page12.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(102, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page12.TabIndex = 48
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.Label4)
        Me.TabPage6.Controls.Add(Me.Label113)
        Me.TabPage6.Controls.Add(Me.Painted2)
        Me.TabPage6.Controls.Add(Me.Label114)
        Me.TabPage6.Controls.Add(Me.Painted1)
        Me.TabPage6.Controls.Add(Me.Label115)
        Me.TabPage6.Controls.Add(Me.Ex_Painted0)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(284, 349)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Painted Elements"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(53, 308)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(47, 13)
        Me.Label113.TabIndex = 46
        Me.Label113.Text = "76cm  H"
        Me.Painted2.Image = CType(resources.GetObject("Painted2.Image"), System.Drawing.Image)
        Me.Painted2.Location = New System.Drawing.Point(15, 214)
        Me.Painted2.Name = "Painted2"
        Me.Painted2.Size = New System.Drawing.Size(110, 90)
        Me.Painted2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Painted2.TabIndex = 45
        Me.Painted2.TabStop = False
        Me.Painted2.Tag = "2"
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(53, 155)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(47, 13)
        Me.Label114.TabIndex = 44
        Me.Label114.Text = "38cm  H"
        Me.Painted1.Image = CType(resources.GetObject("Painted1.Image"), System.Drawing.Image)
        Me.Painted1.Location = New System.Drawing.Point(15, 109)
        Me.Painted1.Name = "Painted1"
        Me.Painted1.Size = New System.Drawing.Size(115, 45)
        Me.Painted1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Painted1.TabIndex = 43
        Me.Painted1.TabStop = False
        Me.Painted1.Tag = "1"
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Location = New System.Drawing.Point(55, 53)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(59, 13)
        Me.Label115.TabIndex = 42
        Me.Label115.Text = "15.2cm  H "
        Me.Ex_Painted0.Image = CType(resources.GetObject("Ex_Painted0.Image"), System.Drawing.Image)
        Me.Ex_Painted0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Painted0.Name = "Ex_Painted0"
        Me.Ex_Painted0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Painted0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Painted0.TabIndex = 41
        Me.Ex_Painted0.TabStop = False
        Me.Ex_Painted0.Tag = "0"
        Me.Tab_Page0.Controls.Add(Me.TabPage21)
        Me.Tab_Page0.Controls.Add(Me.TabPage2)
        Me.Tab_Page0.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(30, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page0.TabIndex = 54
        Me.Tab_Page0.TabStop = False
        Me.Tab_Page0.Tag = "0"
        Me.TabPage21.AutoScroll = True
        Me.TabPage21.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage21.BackColor = System.Drawing.Color.White
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage21.Controls.Add(Me.Label153)
        Me.TabPage21.Controls.Add(Me.Label29)
        Me.TabPage21.Controls.Add(Me.Ex_wood6)
        Me.TabPage21.Controls.Add(Me.Label28)
        Me.TabPage21.Controls.Add(Me.Ex_wood5)
        Me.TabPage21.Controls.Add(Me.Label24)
        Me.TabPage21.Controls.Add(Me.Ex_wood4)
        Me.TabPage21.Controls.Add(Me.Label23)
        Me.TabPage21.Controls.Add(Me.Ex_wood3)
        Me.TabPage21.Controls.Add(Me.Label7)
        Me.TabPage21.Controls.Add(Me.Ex_wood2)
        Me.TabPage21.Controls.Add(Me.Label11)
        Me.TabPage21.Controls.Add(Me.Ex_wood1)
        Me.TabPage21.Controls.Add(Me.Label17)
        Me.TabPage21.Controls.Add(Me.Ex_wood0)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(284, 349)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "Wood Elements"
        Me.TabPage21.ToolTipText = "Flintwood Elements"
        Me.TabPage21.UseVisualStyleBackColor = True
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(104, 7)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(75, 13)
        Me.Label153.TabIndex = 45
        Me.Label153.Text = "Wood (MTVE)"
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(443, 258)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(62, 13)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "190.5cm  H"
        Me.Label29.Visible = False
        Me.Ex_wood6.Image = CType(resources.GetObject("Ex_wood6.Image"), System.Drawing.Image)
        Me.Ex_wood6.Location = New System.Drawing.Point(417, 31)
        Me.Ex_wood6.Name = "Ex_wood6"
        Me.Ex_wood6.Size = New System.Drawing.Size(115, 225)
        Me.Ex_wood6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood6.TabIndex = 39
        Me.Ex_wood6.TabStop = False
        Me.Ex_wood6.Tag = "6"
        Me.Ex_wood6.Visible = False
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(309, 212)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(62, 13)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "152.4cm  H"
        Me.Label28.Visible = False
        Me.Ex_wood5.Image = CType(resources.GetObject("Ex_wood5.Image"), System.Drawing.Image)
        Me.Ex_wood5.Location = New System.Drawing.Point(283, 31)
        Me.Ex_wood5.Name = "Ex_wood5"
        Me.Ex_wood5.Size = New System.Drawing.Size(115, 180)
        Me.Ex_wood5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood5.TabIndex = 37
        Me.Ex_wood5.TabStop = False
        Me.Ex_wood5.Tag = "5"
        Me.Ex_wood5.Visible = False
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(175, 308)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 13)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "114.3cm  H"
        Me.Label24.Visible = False
        Me.Ex_wood4.Image = CType(resources.GetObject("Ex_wood4.Image"), System.Drawing.Image)
        Me.Ex_wood4.Location = New System.Drawing.Point(149, 170)
        Me.Ex_wood4.Name = "Ex_wood4"
        Me.Ex_wood4.Size = New System.Drawing.Size(115, 135)
        Me.Ex_wood4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood4.TabIndex = 35
        Me.Ex_wood4.TabStop = False
        Me.Ex_wood4.Tag = "4"
        Me.Ex_wood4.Visible = False
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(183, 143)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "91cm  H"
        Me.Label23.Visible = False
        Me.Ex_wood3.Image = CType(resources.GetObject("Ex_wood3.Image"), System.Drawing.Image)
        Me.Ex_wood3.Location = New System.Drawing.Point(149, 31)
        Me.Ex_wood3.Name = "Ex_wood3"
        Me.Ex_wood3.Size = New System.Drawing.Size(115, 108)
        Me.Ex_wood3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood3.TabIndex = 33
        Me.Ex_wood3.TabStop = False
        Me.Ex_wood3.Tag = "3"
        Me.Ex_wood3.Visible = False
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(49, 308)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "76cm  H"
        Me.Ex_wood2.Image = CType(resources.GetObject("Ex_wood2.Image"), System.Drawing.Image)
        Me.Ex_wood2.Location = New System.Drawing.Point(15, 214)
        Me.Ex_wood2.Name = "Ex_wood2"
        Me.Ex_wood2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_wood2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood2.TabIndex = 31
        Me.Ex_wood2.TabStop = False
        Me.Ex_wood2.Tag = "2"
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(49, 155)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "38cm  H"
        Me.Ex_wood1.Image = CType(resources.GetObject("Ex_wood1.Image"), System.Drawing.Image)
        Me.Ex_wood1.Location = New System.Drawing.Point(15, 109)
        Me.Ex_wood1.Name = "Ex_wood1"
        Me.Ex_wood1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_wood1.TabIndex = 29
        Me.Ex_wood1.TabStop = False
        Me.Ex_wood1.Tag = "1"
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(43, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "15.2cm  H "
        Me.Ex_wood0.Image = CType(resources.GetObject("Ex_wood0.Image"), System.Drawing.Image)
        Me.Ex_wood0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_wood0.Name = "Ex_wood0"
        Me.Ex_wood0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_wood0.TabIndex = 27
        Me.Ex_wood0.TabStop = False
        Me.Ex_wood0.Tag = "0"
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Label154)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate6)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate5)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate4)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate3)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate2)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate1)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(284, 349)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Laminate Elements"
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(102, 7)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(88, 13)
        Me.Label154.TabIndex = 55
        Me.Label154.Text = "Laminate (MTLE)"
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(443, 244)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(62, 13)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "190.5cm  H"
        Me.Label31.Visible = False
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(309, 198)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(62, 13)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "152.4cm  H"
        Me.Label32.Visible = False
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(175, 308)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 13)
        Me.Label33.TabIndex = 50
        Me.Label33.Text = "114.3cm  H"
        Me.Label33.Visible = False
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(183, 143)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(47, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "91cm  H"
        Me.Label34.Visible = False
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(49, 308)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(47, 13)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "76cm  H"
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(49, 155)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(47, 13)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "38cm  H"
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(43, 53)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(59, 13)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "15.2cm  H "
        Me.Ex_Laminate6.Image = CType(resources.GetObject("Ex_Laminate6.Image"), System.Drawing.Image)
        Me.Ex_Laminate6.Location = New System.Drawing.Point(417, 15)
        Me.Ex_Laminate6.Name = "Ex_Laminate6"
        Me.Ex_Laminate6.Size = New System.Drawing.Size(115, 225)
        Me.Ex_Laminate6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate6.TabIndex = 53
        Me.Ex_Laminate6.TabStop = False
        Me.Ex_Laminate6.Tag = "6"
        Me.Ex_Laminate6.Visible = False
        Me.Ex_Laminate5.Image = CType(resources.GetObject("Ex_Laminate5.Image"), System.Drawing.Image)
        Me.Ex_Laminate5.Location = New System.Drawing.Point(283, 15)
        Me.Ex_Laminate5.Name = "Ex_Laminate5"
        Me.Ex_Laminate5.Size = New System.Drawing.Size(115, 180)
        Me.Ex_Laminate5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate5.TabIndex = 51
        Me.Ex_Laminate5.TabStop = False
        Me.Ex_Laminate5.Tag = "5"
        Me.Ex_Laminate5.Visible = False
        Me.Ex_Laminate4.Image = CType(resources.GetObject("Ex_Laminate4.Image"), System.Drawing.Image)
        Me.Ex_Laminate4.Location = New System.Drawing.Point(149, 169)
        Me.Ex_Laminate4.Name = "Ex_Laminate4"
        Me.Ex_Laminate4.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Laminate4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate4.TabIndex = 49
        Me.Ex_Laminate4.TabStop = False
        Me.Ex_Laminate4.Tag = "4"
        Me.Ex_Laminate4.Visible = False
        Me.Ex_Laminate3.Image = CType(resources.GetObject("Ex_Laminate3.Image"), System.Drawing.Image)
        Me.Ex_Laminate3.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Laminate3.Name = "Ex_Laminate3"
        Me.Ex_Laminate3.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Laminate3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate3.TabIndex = 47
        Me.Ex_Laminate3.TabStop = False
        Me.Ex_Laminate3.Tag = "3"
        Me.Ex_Laminate3.Visible = False
        Me.Ex_Laminate2.Image = CType(resources.GetObject("Ex_Laminate2.Image"), System.Drawing.Image)
        Me.Ex_Laminate2.Location = New System.Drawing.Point(15, 214)
        Me.Ex_Laminate2.Name = "Ex_Laminate2"
        Me.Ex_Laminate2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Laminate2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate2.TabIndex = 45
        Me.Ex_Laminate2.TabStop = False
        Me.Ex_Laminate2.Tag = "2"
        Me.Ex_Laminate1.Image = CType(resources.GetObject("Ex_Laminate1.Image"), System.Drawing.Image)
        Me.Ex_Laminate1.Location = New System.Drawing.Point(17, 109)
        Me.Ex_Laminate1.Name = "Ex_Laminate1"
        Me.Ex_Laminate1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Laminate1.TabIndex = 43
        Me.Ex_Laminate1.TabStop = False
        Me.Ex_Laminate1.Tag = "1"
        Me.Ex_Laminate0.Image = CType(resources.GetObject("Ex_Laminate0.Image"), System.Drawing.Image)
        Me.Ex_Laminate0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Laminate0.Name = "Ex_Laminate0"
        Me.Ex_Laminate0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Laminate0.TabIndex = 41
        Me.Ex_Laminate0.TabStop = False
        Me.Ex_Laminate0.Tag = "0"
        Me.Tab_Page7.Controls.Add(Me.TabPage15)
        Me.Tab_Page7.Location = New System.Drawing.Point(383, 64)

    End Sub

End Class
