Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'pnlType
        '
        Me.pnlType.Size = New System.Drawing.Size(328, 322)
        Me.pnlType.TabIndex = 183
        '
        'pnlLablel4
        '
        Me.pnlLablel4.Controls.Add(Me.outsidePic_4)
        Me.pnlLablel4.Controls.Add(Me.lblPanelOut4)
        Me.pnlLablel4.Location = New System.Drawing.Point(245, 138)
        Me.pnlLablel4.Name = "pnlLablel4"
        Me.pnlLablel4.Size = New System.Drawing.Size(82, 11)
        Me.pnlLablel4.TabIndex = 189
        Me.pnlLablel4.Tag = "1"
        Me.pnlLablel4.Visible = False
        '
        'outsidePic_4
        '
        Me.outsidePic_4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_4.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_4.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_4.Image = CType(resources.GetObject("outsidePic_4.Image"), System.Drawing.Image)
        Me.outsidePic_4.Location = New System.Drawing.Point(69, -1)
        Me.outsidePic_4.Name = "outsidePic_4"
        Me.outsidePic_4.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_4.TabIndex = 181
        Me.outsidePic_4.TabStop = False
        Me.outsidePic_4.Tag = "4"
        '
        'lblPanelOut4
        '
        Me.lblPanelOut4.AutoSize = True
        Me.lblPanelOut4.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut4.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut4.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut4.Location = New System.Drawing.Point(1, -1)
        Me.lblPanelOut4.Name = "lblPanelOut4"
        Me.lblPanelOut4.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut4.TabIndex = 177
        Me.lblPanelOut4.Tag = "4"
        Me.lblPanelOut4.Text = "Add - On"
        Me.lblPanelOut4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLablel0
        '
        Me.pnlLablel0.Controls.Add(Me.outsidePic_0)
        Me.pnlLablel0.Controls.Add(Me.lblPanelOut0)
        Me.pnlLablel0.Location = New System.Drawing.Point(245, 266)
        Me.pnlLablel0.Name = "pnlLablel0"
        Me.pnlLablel0.Size = New System.Drawing.Size(82, 11)
        Me.pnlLablel0.TabIndex = 187
        Me.pnlLablel0.Tag = "1"
        Me.pnlLablel0.Visible = False
        '
        'outsidePic_0
        '
        Me.outsidePic_0.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_0.Image = CType(resources.GetObject("outsidePic_0.Image"), System.Drawing.Image)
        Me.outsidePic_0.Location = New System.Drawing.Point(69, -1)
        Me.outsidePic_0.Name = "outsidePic_0"
        Me.outsidePic_0.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_0.TabIndex = 180
        Me.outsidePic_0.TabStop = False
        Me.outsidePic_0.Tag = "0"
        '
        'lblPanelOut0
        '
        Me.lblPanelOut0.AutoSize = True
        Me.lblPanelOut0.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut0.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut0.Location = New System.Drawing.Point(1, -1)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(68, 14)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Power Panel"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLablel1
        '
        Me.pnlLablel1.Controls.Add(Me.outsidePic_1)
        Me.pnlLablel1.Controls.Add(Me.lblPanelOut1)
        Me.pnlLablel1.Location = New System.Drawing.Point(245, 234)
        Me.pnlLablel1.Name = "pnlLablel1"
        Me.pnlLablel1.Size = New System.Drawing.Size(82, 11)
        Me.pnlLablel1.TabIndex = 188
        Me.pnlLablel1.Tag = "1"
        Me.pnlLablel1.Visible = False
        '
        'outsidePic_1
        '
        Me.outsidePic_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_1.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_1.Image = CType(resources.GetObject("outsidePic_1.Image"), System.Drawing.Image)
        Me.outsidePic_1.Location = New System.Drawing.Point(69, -1)
        Me.outsidePic_1.Name = "outsidePic_1"
        Me.outsidePic_1.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_1.TabIndex = 181
        Me.outsidePic_1.TabStop = False
        Me.outsidePic_1.Tag = "1"
        '
        'lblPanelOut1
        '
        Me.lblPanelOut1.AutoSize = True
        Me.lblPanelOut1.BackColor = System.Drawing.Color.White
        Me.lblPanelOut1.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut1.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut1.Location = New System.Drawing.Point(1, -1)
        Me.lblPanelOut1.Name = "lblPanelOut1"
        Me.lblPanelOut1.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut1.TabIndex = 177
        Me.lblPanelOut1.Tag = "1"
        Me.lblPanelOut1.Text = "Add - On"
        Me.lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLablel2
        '
        Me.pnlLablel2.Controls.Add(Me.outsidePic_2)
        Me.pnlLablel2.Controls.Add(Me.lblPanelOut2)
        Me.pnlLablel2.Location = New System.Drawing.Point(245, 202)
        Me.pnlLablel2.Name = "pnlLablel2"
        Me.pnlLablel2.Size = New System.Drawing.Size(82, 11)
        Me.pnlLablel2.TabIndex = 187
        Me.pnlLablel2.Tag = "1"
        Me.pnlLablel2.Visible = False
        '
        'outsidePic_2
        '
        Me.outsidePic_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_2.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_2.Image = CType(resources.GetObject("outsidePic_2.Image"), System.Drawing.Image)
        Me.outsidePic_2.Location = New System.Drawing.Point(69, -1)
        Me.outsidePic_2.Name = "outsidePic_2"
        Me.outsidePic_2.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_2.TabIndex = 181
        Me.outsidePic_2.TabStop = False
        Me.outsidePic_2.Tag = "2"
        '
        'lblPanelOut2
        '
        Me.lblPanelOut2.AutoSize = True
        Me.lblPanelOut2.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut2.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut2.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut2.Location = New System.Drawing.Point(1, -1)
        Me.lblPanelOut2.Name = "lblPanelOut2"
        Me.lblPanelOut2.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut2.TabIndex = 177
        Me.lblPanelOut2.Tag = "2"
        Me.lblPanelOut2.Text = "Add - On"
        Me.lblPanelOut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLablel3
        '
        Me.pnlLablel3.Controls.Add(Me.outsidePic_3)
        Me.pnlLablel3.Controls.Add(Me.lblPanelOut3)
        Me.pnlLablel3.Location = New System.Drawing.Point(245, 170)
        Me.pnlLablel3.Name = "pnlLablel3"
        Me.pnlLablel3.Size = New System.Drawing.Size(82, 11)
        Me.pnlLablel3.TabIndex = 186
        Me.pnlLablel3.Tag = "1"
        Me.pnlLablel3.Visible = False
        '
        'outsidePic_3
        '
        Me.outsidePic_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_3.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_3.Image = CType(resources.GetObject("outsidePic_3.Image"), System.Drawing.Image)
        Me.outsidePic_3.Location = New System.Drawing.Point(69, -1)
        Me.outsidePic_3.Name = "outsidePic_3"
        Me.outsidePic_3.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_3.TabIndex = 182
        Me.outsidePic_3.TabStop = False
        Me.outsidePic_3.Tag = "3"
        '
        'lblPanelOut3
        '
        Me.lblPanelOut3.AutoSize = True
        Me.lblPanelOut3.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut3.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut3.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut3.Location = New System.Drawing.Point(1, -1)
        Me.lblPanelOut3.Name = "lblPanelOut3"
        Me.lblPanelOut3.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut3.TabIndex = 177
        Me.lblPanelOut3.Tag = "3"
        Me.lblPanelOut3.Text = "Add - On"
        Me.lblPanelOut3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideLabel.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlSideLabel.Controls.Add(Me.lblInside)
        Me.pnlSideLabel.Controls.Add(Me.lblOutside)
        Me.pnlSideLabel.Controls.Add(Me.lblDoorSwing)
        Me.pnlSideLabel.Location = New System.Drawing.Point(0, 306)
        Me.pnlSideLabel.Name = "pnlSideLabel"
        Me.pnlSideLabel.Size = New System.Drawing.Size(244, 16)
        Me.pnlSideLabel.TabIndex = 184
        '
        'lblInside
        '
        Me.lblInside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInside.AutoSize = True
        Me.lblInside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.ForeColor = System.Drawing.Color.Black
        Me.lblInside.Location = New System.Drawing.Point(168, 1)
        Me.lblInside.Name = "lblInside"
        Me.lblInside.Size = New System.Drawing.Size(35, 14)
        Me.lblInside.TabIndex = 8
        Me.lblInside.Text = "Inside"
        '
        'lblOutside
        '
        Me.lblOutside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOutside.AutoSize = True
        Me.lblOutside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutside.ForeColor = System.Drawing.Color.Black
        Me.lblOutside.Location = New System.Drawing.Point(30, 1)
        Me.lblOutside.Name = "lblOutside"
        Me.lblOutside.Size = New System.Drawing.Size(44, 14)
        Me.lblOutside.TabIndex = 7
        Me.lblOutside.Text = "Outside"
        '
        'lblDoorSwing
        '
        Me.lblDoorSwing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDoorSwing.AutoSize = True
        Me.lblDoorSwing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoorSwing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoorSwing.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblDoorSwing.Location = New System.Drawing.Point(114, 1)
        Me.lblDoorSwing.Name = "lblDoorSwing"
        Me.lblDoorSwing.Size = New System.Drawing.Size(14, 14)
        Me.lblDoorSwing.TabIndex = 170
        Me.lblDoorSwing.Text = "L"
        Me.lblDoorSwing.Visible = False
        '
        'OutsidePanel_1
        '
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_1.BackgroundImage = CType(resources.GetObject("OutsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(0, 149)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(119, 45)
        Me.OutsidePanel_1.TabIndex = 168
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        '
        'OutsidePanel_2
        '
        Me.OutsidePanel_2.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_2.BackgroundImage = CType(resources.GetObject("OutsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_2.Location = New System.Drawing.Point(0, 104)
        Me.OutsidePanel_2.Name = "OutsidePanel_2"
        Me.OutsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_2.Size = New System.Drawing.Size(119, 45)
        Me.OutsidePanel_2.TabIndex = 166
        Me.OutsidePanel_2.Tag = "2"
        Me.OutsidePanel_2.Visible = False
        '
        'OutsidePanel_3
        '
        Me.OutsidePanel_3.AutoSize = True
        Me.OutsidePanel_3.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_3.BackgroundImage = CType(resources.GetObject("OutsidePanel_3.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_3.Location = New System.Drawing.Point(0, 55)
        Me.OutsidePanel_3.Name = "OutsidePanel_3"
        Me.OutsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_3.Size = New System.Drawing.Size(119, 45)
        Me.OutsidePanel_3.TabIndex = 167
        Me.OutsidePanel_3.Tag = "3"
        Me.OutsidePanel_3.Visible = False
        '
        'OutsidePanel_4
        '
        Me.OutsidePanel_4.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_4.BackgroundImage = CType(resources.GetObject("OutsidePanel_4.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_4.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_4.Location = New System.Drawing.Point(0, 14)
        Me.OutsidePanel_4.Name = "OutsidePanel_4"
        Me.OutsidePanel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_4.Size = New System.Drawing.Size(119, 45)
        Me.OutsidePanel_4.TabIndex = 165
        Me.OutsidePanel_4.Tag = "4"
        Me.OutsidePanel_4.Visible = False
        '
        'InsidePanel_4
        '
        Me.InsidePanel_4.BackColor = System.Drawing.Color.White
        Me.InsidePanel_4.BackgroundImage = CType(resources.GetObject("InsidePanel_4.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_4.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_4.Location = New System.Drawing.Point(125, 21)
        Me.InsidePanel_4.Name = "InsidePanel_4"
        Me.InsidePanel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_4.Size = New System.Drawing.Size(119, 45)
        Me.InsidePanel_4.TabIndex = 164
        Me.InsidePanel_4.Tag = "4"
        Me.InsidePanel_4.Visible = False
        '
        'InsidePanel_raceway
        '
        Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_raceway.Controls.Add(Me.lblPowerIn)
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(125, 294)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(119, 12)
        Me.InsidePanel_raceway.TabIndex = 148
        '
        'lblPowerIn
        '
        Me.lblPowerIn.BackColor = System.Drawing.Color.Black
        Me.lblPowerIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPowerIn.Location = New System.Drawing.Point(50, 4)
        Me.lblPowerIn.Name = "lblPowerIn"
        Me.lblPowerIn.Size = New System.Drawing.Size(18, 6)
        Me.lblPowerIn.TabIndex = 151
        '
        'InsidePanel_1
        '
        Me.InsidePanel_1.BackColor = System.Drawing.Color.White
        Me.InsidePanel_1.BackgroundImage = CType(resources.GetObject("InsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 157)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(119, 45)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        '
        'OutsidePanel_raceway
        '
        Me.OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_raceway.Controls.Add(Me.lblPowerOut)
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(0, 294)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(119, 12)
        Me.OutsidePanel_raceway.TabIndex = 149
        '
        'lblPowerOut
        '
        Me.lblPowerOut.BackColor = System.Drawing.Color.Black
        Me.lblPowerOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPowerOut.Location = New System.Drawing.Point(50, 4)
        Me.lblPowerOut.Name = "lblPowerOut"
        Me.lblPowerOut.Size = New System.Drawing.Size(18, 6)
        Me.lblPowerOut.TabIndex = 150
        '
        'InsidePanel_2
        '
        Me.InsidePanel_2.BackColor = System.Drawing.Color.White
        Me.InsidePanel_2.BackgroundImage = CType(resources.GetObject("InsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_2.Location = New System.Drawing.Point(125, 65)
        Me.InsidePanel_2.Name = "InsidePanel_2"
        Me.InsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_2.Size = New System.Drawing.Size(119, 45)
        Me.InsidePanel_2.TabIndex = 155
        Me.InsidePanel_2.Tag = "2"
        Me.InsidePanel_2.Visible = False
        '
        'InsidePanel_0
        '
        Me.InsidePanel_0.BackColor = System.Drawing.Color.White
        Me.InsidePanel_0.BackgroundImage = CType(resources.GetObject("InsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_0.Controls.Add(Me.lblInMark3)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark2)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark0)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark1)
        Me.InsidePanel_0.Controls.Add(Me.InsideR)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(125, 63)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(119, 231)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        '
        'lblInMark3
        '
        Me.lblInMark3.BackColor = System.Drawing.Color.Black
        Me.lblInMark3.Location = New System.Drawing.Point(2, 153)
        Me.lblInMark3.Name = "lblInMark3"
        Me.lblInMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark3.TabIndex = 175
        '
        'lblInMark2
        '
        Me.lblInMark2.BackColor = System.Drawing.Color.Black
        Me.lblInMark2.Location = New System.Drawing.Point(2, 135)
        Me.lblInMark2.Name = "lblInMark2"
        Me.lblInMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark2.TabIndex = 174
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
        'InsideR
        '
        Me.InsideR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsideR.BackColor = System.Drawing.Color.Gainsboro
        Me.InsideR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsideR.Controls.Add(Me.Label98)
        Me.InsideR.Controls.Add(Me.Label94)
        Me.InsideR.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsideR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsideR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsideR.Location = New System.Drawing.Point(4, 152)
        Me.InsideR.Name = "InsideR"
        Me.InsideR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsideR.Size = New System.Drawing.Size(109, 12)
        Me.InsideR.TabIndex = 178
        Me.InsideR.Tag = "0"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Silver
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label98.Location = New System.Drawing.Point(80, 4)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(6, 4)
        Me.Label98.TabIndex = 152
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Gray
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label94.Location = New System.Drawing.Point(20, 4)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(6, 4)
        Me.Label94.TabIndex = 151
        '
        'InsidePanel_3
        '
        Me.InsidePanel_3.BackColor = System.Drawing.Color.White
        Me.InsidePanel_3.BackgroundImage = CType(resources.GetObject("InsidePanel_3.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_3.Location = New System.Drawing.Point(125, 110)
        Me.InsidePanel_3.Name = "InsidePanel_3"
        Me.InsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_3.Size = New System.Drawing.Size(119, 45)
        Me.InsidePanel_3.TabIndex = 163
        Me.InsidePanel_3.Tag = "3"
        Me.InsidePanel_3.Visible = False
        '
        'OutsidePanel_0
        '
        Me.OutsidePanel_0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_0.BackgroundImage = CType(resources.GetObject("OutsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark3)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark2)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark1)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark0)
        Me.OutsidePanel_0.Controls.Add(Me.OutsideR)
        Me.OutsidePanel_0.Location = New System.Drawing.Point(0, 63)
        Me.OutsidePanel_0.Name = "OutsidePanel_0"
        Me.OutsidePanel_0.Size = New System.Drawing.Size(119, 231)
        Me.OutsidePanel_0.TabIndex = 5
        Me.OutsidePanel_0.Tag = "0"
        '
        'lblOutMark3
        '
        Me.lblOutMark3.BackColor = System.Drawing.Color.Black
        Me.lblOutMark3.Location = New System.Drawing.Point(0, 153)
        Me.lblOutMark3.Name = "lblOutMark3"
        Me.lblOutMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark3.TabIndex = 175
        '
        'lblOutMark2
        '
        Me.lblOutMark2.BackColor = System.Drawing.Color.Black
        Me.lblOutMark2.Location = New System.Drawing.Point(0, 135)
        Me.lblOutMark2.Name = "lblOutMark2"
        Me.lblOutMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark2.TabIndex = 174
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
        'OutsideR
        '
        Me.OutsideR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsideR.BackColor = System.Drawing.Color.Gainsboro
        Me.OutsideR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsideR.Controls.Add(Me.Label99)
        Me.OutsideR.Controls.Add(Me.Label27)
        Me.OutsideR.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsideR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsideR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsideR.Location = New System.Drawing.Point(4, 152)
        Me.OutsideR.Name = "OutsideR"
        Me.OutsideR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsideR.Size = New System.Drawing.Size(109, 12)
        Me.OutsideR.TabIndex = 179
        Me.OutsideR.Tag = "0"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Gray
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.Location = New System.Drawing.Point(80, 4)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(6, 4)
        Me.Label99.TabIndex = 152
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Gray
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(20, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(6, 4)
        Me.Label27.TabIndex = 151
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
        Me.pnlTopTrim.Size = New System.Drawing.Size(244, 16)
        Me.pnlTopTrim.TabIndex = 185
        Me.pnlTopTrim.Visible = False
        '
        'lblTopTrimText
        '
        Me.lblTopTrimText.AutoSize = True
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrimText.ForeColor = System.Drawing.Color.Black
        Me.lblTopTrimText.Location = New System.Drawing.Point(2, 1)
        Me.lblTopTrimText.Name = "lblTopTrimText"
        Me.lblTopTrimText.Size = New System.Drawing.Size(48, 14)
        Me.lblTopTrimText.TabIndex = 174
        Me.lblTopTrimText.Text = "Top Trim"
        Me.lblTopTrimText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTopTrim
        '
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
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        Me.picTopTrimOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTopTrimOption.Image = CType(resources.GetObject("picTopTrimOption.Image"), System.Drawing.Image)
        Me.picTopTrimOption.Location = New System.Drawing.Point(216, 2)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 183
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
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
        Me.picHeightBox.Size = New System.Drawing.Size(361, 28)
        Me.picHeightBox.TabIndex = 158
        '
        'lblTotalHeight
        '
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(99, 8)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(25, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "000"
        '
        'lblBaseHeight
        '
        Me.lblBaseHeight.AutoSize = True
        Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblBaseHeight.Location = New System.Drawing.Point(189, 8)
        Me.lblBaseHeight.Name = "lblBaseHeight"
        Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBaseHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblBaseHeight.TabIndex = 24
        Me.lblBaseHeight.Text = "00"
        '
        'LabelBaseHeight
        '
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(127, 8)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        '
        'lblNumberOfAddOn
        '
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(304, 8)
        Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfAddOn.TabIndex = 30
        Me.lblNumberOfAddOn.Text = "(0)"
        '
        'lblAddOnHeight
        '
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
        Me.LabelTotalHeight.AutoSize = True
        Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalHeight.Location = New System.Drawing.Point(36, 8)
        Me.LabelTotalHeight.Name = "LabelTotalHeight"
        Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalHeight.Size = New System.Drawing.Size(66, 14)
        Me.LabelTotalHeight.TabIndex = 29
        Me.LabelTotalHeight.Text = "Total Height:"
        '
        'LabelStackHeight
        '
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(212, 8)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Add-On Height:"
        '
        'lblPanelType
        '
        Me.lblPanelType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblPanelType.Location = New System.Drawing.Point(1, 45)
        Me.lblPanelType.Name = "lblPanelType"
        Me.lblPanelType.Size = New System.Drawing.Size(361, 14)
        Me.lblPanelType.TabIndex = 177
        Me.lblPanelType.Text = "Super Panel"
        Me.lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPanelType.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(375, 447)
        Me.Label1.TabIndex = 0
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage8)
        Me.Tab_Page8.Controls.Add(Me.TabPage9)
        Me.Tab_Page8.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(15, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page8.TabIndex = 49
        Me.Tab_Page8.TabStop = False
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Ex_Architecturalb_EC)
        Me.TabPage8.Controls.Add(Me.Ex_ArchitecturalB_ED)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural4_EC)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural4_ED)
        Me.TabPage8.Controls.Add(Me.Label199)
        Me.TabPage8.Controls.Add(Me.Label200)
        Me.TabPage8.Controls.Add(Me.Label83)
        Me.TabPage8.Controls.Add(Me.Label86)
        Me.TabPage8.Controls.Add(Me.Label87)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(284, 359)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Architectural Embossed"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Location = New System.Drawing.Point(155, 248)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(95, 13)
        Me.Label199.TabIndex = 57
        Me.Label199.Text = "66cm (Base) Circle"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Location = New System.Drawing.Point(155, 103)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(94, 13)
        Me.Label200.TabIndex = 55
        Me.Label200.Text = "38cm H (04) Circle"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(35, 9)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(213, 13)
        Me.Label83.TabIndex = 53
        Me.Label83.Text = "Architectural Embossed Element (MPAME_)"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(28, 248)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(86, 13)
        Me.Label86.TabIndex = 42
        Me.Label86.Text = "66cm (Base) Dot"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(29, 103)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(85, 13)
        Me.Label87.TabIndex = 40
        Me.Label87.Text = "38cm H (04) Dot"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9.Controls.Add(Me.Ex_ArchitecturalB_PC)
        Me.TabPage9.Controls.Add(Me.Ex_ArchitecturalB_PD)
        Me.TabPage9.Controls.Add(Me.Ex_Architectural4_PC)
        Me.TabPage9.Controls.Add(Me.Ex_Architectural4_PD)
        Me.TabPage9.Controls.Add(Me.Label201)
        Me.TabPage9.Controls.Add(Me.Label202)
        Me.TabPage9.Controls.Add(Me.Label89)
        Me.TabPage9.Controls.Add(Me.Label88)
        Me.TabPage9.Controls.Add(Me.Label82)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(284, 359)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Architectural Perforated"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Location = New System.Drawing.Point(155, 248)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(95, 13)
        Me.Label201.TabIndex = 61
        Me.Label201.Text = "66cm (Base) Circle"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Location = New System.Drawing.Point(155, 103)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(94, 13)
        Me.Label202.TabIndex = 59
        Me.Label202.Text = "38cm H (04) Circle"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(29, 103)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(85, 13)
        Me.Label89.TabIndex = 36
        Me.Label89.Text = "38cm H (04) Dot"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(28, 248)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(86, 13)
        Me.Label88.TabIndex = 38
        Me.Label88.Text = "66cm (Base) Dot"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(35, 9)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(213, 13)
        Me.Label82.TabIndex = 52
        Me.Label82.Text = "Architectural Perforated Element (MPAMP_)"
        '
        'Tab_Page7
        '
        Me.Tab_Page7.Controls.Add(Me.TabPage15)
        Me.Tab_Page7.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(116, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page7.TabIndex = 39
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.White
    End Sub


End Class
