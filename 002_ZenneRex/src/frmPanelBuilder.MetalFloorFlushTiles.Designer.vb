Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Location = New System.Drawing.Point(33, 96)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(85, 13)
        Me.Label264.TabIndex = 93
        Me.Label264.Text = """040"" (48cm  h) "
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
        'lblOutMark2
        '
        Me.lblOutMark2.BackColor = System.Drawing.Color.Black
        Me.lblOutMark2.Location = New System.Drawing.Point(0, 135)
        Me.lblOutMark2.Name = "lblOutMark2"
        Me.lblOutMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark2.TabIndex = 174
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
        'lblOutMark3
        '
        Me.lblOutMark3.BackColor = System.Drawing.Color.Black
        Me.lblOutMark3.Location = New System.Drawing.Point(0, 180)
        Me.lblOutMark3.Name = "lblOutMark3"
        Me.lblOutMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark3.TabIndex = 175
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
        'TabPage36
        '
        Me.TabPage36.BackColor = System.Drawing.Color.White
        Me.TabPage36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage36.Controls.Add(Me.Label256)
        Me.TabPage36.Controls.Add(Me.Ex_Arch_Floor_Corridor35)
        Me.TabPage36.Controls.Add(Me.Ex_Arch_Floor_Corridor29)
        Me.TabPage36.Controls.Add(Me.Ex_Arch_Floor_Corridor41)
        Me.TabPage36.Controls.Add(Me.Label251)
        Me.TabPage36.Controls.Add(Me.Label258)
        Me.TabPage36.Controls.Add(Me.Ex_Arch_Floor_Corridor20)
        Me.TabPage36.Controls.Add(Me.Label254)
        Me.TabPage36.Controls.Add(Me.Label253)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Size = New System.Drawing.Size(302, 349)
        Me.TabPage36.TabIndex = 3
        Me.TabPage36.Text = "MKERFC"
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
        'ex_Metal_FS4
        '
        Me.ex_Metal_FS4.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Metal_FS4.Name = "ex_Metal_FS4"
        Me.ex_Metal_FS4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Metal_FS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS4.TabIndex = 59
        Me.ex_Metal_FS4.TabStop = False
        Me.ex_Metal_FS4.Tag = "4"
        '
        'ex_Metal_FS7
        '
        Me.ex_Metal_FS7.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Metal_FS7.Name = "ex_Metal_FS7"
        Me.ex_Metal_FS7.Size = New System.Drawing.Size(115, 88)
        Me.ex_Metal_FS7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_FS7.TabIndex = 67
        Me.ex_Metal_FS7.TabStop = False
        Me.ex_Metal_FS7.Tag = "7"
        '
        'ex_Metal_FS11
        '
        Me.ex_Metal_FS11.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS11.Location = New System.Drawing.Point(149, 189)
        Me.ex_Metal_FS11.Name = "ex_Metal_FS11"
        Me.ex_Metal_FS11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Metal_FS11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS11.TabIndex = 61
        Me.ex_Metal_FS11.TabStop = False
        Me.ex_Metal_FS11.Tag = "11"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        Me.Label301.Location = New System.Drawing.Point(165, 315)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(82, 13)
        Me.Label301.TabIndex = 64
        Me.Label301.Text = """90"" (106cm  h)"
        '
        'ex_Metal_FS9
        '
        Me.ex_Metal_FS9.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS9.Location = New System.Drawing.Point(18, 206)
        Me.ex_Metal_FS9.Name = "ex_Metal_FS9"
        Me.ex_Metal_FS9.Size = New System.Drawing.Size(115, 106)
        Me.ex_Metal_FS9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS9.TabIndex = 60
        Me.ex_Metal_FS9.TabStop = False
        Me.ex_Metal_FS9.Tag = "9"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(31, 49)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(82, 13)
        Me.Label112.TabIndex = 175
        Me.Label112.Text = """020"" (15cm  h)"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Location = New System.Drawing.Point(34, 96)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(82, 13)
        Me.Label304.TabIndex = 62
        Me.Label304.Text = """040"" (48cm  h)"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(47, 4)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(200, 13)
        Me.Label113.TabIndex = 64
        Me.Label113.Text = "Meal Elements - Corridor Width (MKEMC)"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(31, 163)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(82, 13)
        Me.Label90.TabIndex = 183
        Me.Label90.Text = """030"" (30cm  h)"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(31, 233)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(82, 13)
        Me.Label111.TabIndex = 176
        Me.Label111.Text = """040"" (38cm  h)"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.BackColor = System.Drawing.Color.Transparent
        Me.Label302.Location = New System.Drawing.Point(34, 315)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(82, 13)
        Me.Label302.TabIndex = 63
        Me.Label302.Text = """080"" (91cm  h)"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.BackColor = System.Drawing.Color.Transparent
        Me.Label305.Location = New System.Drawing.Point(165, 123)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(82, 13)
        Me.Label305.TabIndex = 73
        Me.Label305.Text = """060"" (76cm  h)"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(31, 102)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(82, 13)
        Me.Label91.TabIndex = 182
        Me.Label91.Text = """025"" (23cm  h)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Location = New System.Drawing.Point(162, 192)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(82, 13)
        Me.Label101.TabIndex = 177
        Me.Label101.Text = """060"" (61cm  h)"
        '
        'ex_Metal_FSC11
        '
        Me.ex_Metal_FSC11.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC11.Location = New System.Drawing.Point(149, 189)
        Me.ex_Metal_FSC11.Name = "ex_Metal_FSC11"
        Me.ex_Metal_FSC11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Metal_FSC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC11.TabIndex = 68
        Me.ex_Metal_FSC11.TabStop = False
        Me.ex_Metal_FSC11.Tag = "11"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Location = New System.Drawing.Point(162, 95)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(82, 13)
        Me.Label92.TabIndex = 181
        Me.Label92.Text = """050"" (53cm  h)"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Location = New System.Drawing.Point(162, 312)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(82, 13)
        Me.Label100.TabIndex = 178
        Me.Label100.Text = """080"" (76cm  h)"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Location = New System.Drawing.Point(295, 311)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(85, 13)
        Me.Label280.TabIndex = 75
        Me.Label280.Text = """120"" (130cm h)"
        Me.Label280.Visible = False
        '
        'ex_Metal_FSC7
        '
        Me.ex_Metal_FSC7.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Metal_FSC7.Name = "ex_Metal_FSC7"
        Me.ex_Metal_FSC7.Size = New System.Drawing.Size(115, 88)
        Me.ex_Metal_FSC7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_FSC7.TabIndex = 72
        Me.ex_Metal_FSC7.TabStop = False
        Me.ex_Metal_FSC7.Tag = "7"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Location = New System.Drawing.Point(293, 139)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(82, 13)
        Me.Label93.TabIndex = 180
        Me.Label93.Text = """090"" (91cm  h)"
        '
        'ex_Metal_FSC9
        '
        Me.ex_Metal_FSC9.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC9.Location = New System.Drawing.Point(18, 206)
        Me.ex_Metal_FSC9.Name = "ex_Metal_FSC9"
        Me.ex_Metal_FSC9.Size = New System.Drawing.Size(115, 106)
        Me.ex_Metal_FSC9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC9.TabIndex = 67
        Me.ex_Metal_FSC9.TabStop = False
        Me.ex_Metal_FSC9.Tag = "9"
        '
        'ex_Metal_FSC13
        '
        Me.ex_Metal_FSC13.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC13.Location = New System.Drawing.Point(280, 156)
        Me.ex_Metal_FSC13.Name = "ex_Metal_FSC13"
        Me.ex_Metal_FSC13.Size = New System.Drawing.Size(115, 150)
        Me.ex_Metal_FSC13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC13.TabIndex = 74
        Me.ex_Metal_FSC13.TabStop = False
        Me.ex_Metal_FSC13.Tag = "13"
        Me.ex_Metal_FSC13.Visible = False
        '
        'TabPage28
        '
        Me.TabPage28.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage28.BackColor = System.Drawing.Color.White
        Me.TabPage28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC13)
        Me.TabPage28.Controls.Add(Me.Label280)
        Me.TabPage28.Controls.Add(Me.Label305)
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC11)
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC7)
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC9)
        Me.TabPage28.Controls.Add(Me.Label306)
        Me.TabPage28.Controls.Add(Me.Label309)
        Me.TabPage28.Controls.Add(Me.ex_Metal_FSC4)
        Me.TabPage28.Controls.Add(Me.Label308)
        Me.TabPage28.Controls.Add(Me.Label307)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(302, 349)
        Me.TabPage28.TabIndex = 4
        Me.TabPage28.Text = "MKEMFC"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Location = New System.Drawing.Point(165, 315)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(82, 13)
        Me.Label306.TabIndex = 71
        Me.Label306.Text = """90"" (106cm  h)"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.BackColor = System.Drawing.Color.Transparent
        Me.Label309.Location = New System.Drawing.Point(34, 96)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(82, 13)
        Me.Label309.TabIndex = 69
        Me.Label309.Text = """040"" (48cm  h)"
        '
        'ex_Metal_FSC4
        '
        Me.ex_Metal_FSC4.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Metal_FSC4.Name = "ex_Metal_FSC4"
        Me.ex_Metal_FSC4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Metal_FSC4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC4.TabIndex = 66
        Me.ex_Metal_FSC4.TabStop = False
        Me.ex_Metal_FSC4.Tag = "4"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Location = New System.Drawing.Point(14, 7)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(263, 13)
        Me.Label308.TabIndex = 65
        Me.Label308.Text = "Metal Elements - Floor-Flush Corridor Width (MKEMFC)"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.BackColor = System.Drawing.Color.Transparent
        Me.Label307.Location = New System.Drawing.Point(34, 315)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(82, 13)
        Me.Label307.TabIndex = 70
        Me.Label307.Text = """080"" (91cm  h)"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.Color.Transparent
        Me.Label303.Location = New System.Drawing.Point(54, 7)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(193, 13)
        Me.Label303.TabIndex = 58
        Me.Label303.Text = "Metal Elements - Floor-Flush (MKEMFS)"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(290, 312)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(88, 13)
        Me.Label94.TabIndex = 179
        Me.Label94.Text = """120"" (114cm  h)"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.BackColor = System.Drawing.Color.Transparent
        Me.Label300.Location = New System.Drawing.Point(165, 123)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(82, 13)
        Me.Label300.TabIndex = 68
        Me.Label300.Text = """060"" (76cm  h)"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Location = New System.Drawing.Point(295, 311)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(85, 13)
        Me.Label281.TabIndex = 77
        Me.Label281.Text = """120"" (130cm h)"
        Me.Label281.Visible = False
        '
        'ex_Metal_FS13
        '
        Me.ex_Metal_FS13.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS13.Location = New System.Drawing.Point(280, 156)
        Me.ex_Metal_FS13.Name = "ex_Metal_FS13"
        Me.ex_Metal_FS13.Size = New System.Drawing.Size(115, 150)
        Me.ex_Metal_FS13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS13.TabIndex = 76
        Me.ex_Metal_FS13.TabStop = False
        Me.ex_Metal_FS13.Tag = "13"
        Me.ex_Metal_FS13.Visible = False
        '
        'TabPage30
        '
        Me.TabPage30.AutoScroll = True
        Me.TabPage30.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage30.BackColor = System.Drawing.Color.White
        Me.TabPage30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage30.Controls.Add(Me.Label152)
        Me.TabPage30.Controls.Add(Me.Label113)
        Me.TabPage30.Controls.Add(Me.Label112)
        Me.TabPage30.Controls.Add(Me.Label90)
        Me.TabPage30.Controls.Add(Me.Label111)
        Me.TabPage30.Controls.Add(Me.Label91)
        Me.TabPage30.Controls.Add(Me.Label101)
        Me.TabPage30.Controls.Add(Me.Label92)
        Me.TabPage30.Controls.Add(Me.Label100)
        Me.TabPage30.Controls.Add(Me.Label93)
        Me.TabPage30.Controls.Add(Me.Label94)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC14)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC5)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC6)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC1)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC12)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC2)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC0)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC10)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC3)
        Me.TabPage30.Controls.Add(Me.Ex_MetalC8)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(302, 349)
        Me.TabPage30.TabIndex = 5
        Me.TabPage30.Text = "MKEMC"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(31, 312)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(82, 13)
        Me.Label152.TabIndex = 193
        Me.Label152.Text = """045"" (46cm  h)"
        '
        'TabPage22
        '
        Me.TabPage22.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage22.BackColor = System.Drawing.Color.White
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS13)
        Me.TabPage22.Controls.Add(Me.Label281)
        Me.TabPage22.Controls.Add(Me.Label300)
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS4)
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS7)
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS11)
        Me.TabPage22.Controls.Add(Me.Label301)
        Me.TabPage22.Controls.Add(Me.ex_Metal_FS9)
        Me.TabPage22.Controls.Add(Me.Label304)
        Me.TabPage22.Controls.Add(Me.Label302)
        Me.TabPage22.Controls.Add(Me.Label303)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(302, 349)
        Me.TabPage22.TabIndex = 3
        Me.TabPage22.Text = "MKEMFS"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.Color.Transparent
        Me.Label261.Location = New System.Drawing.Point(165, 315)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(82, 13)
        Me.Label261.TabIndex = 184
        Me.Label261.Text = """080"" (76cm  h)"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(34, 52)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(82, 13)
        Me.Label188.TabIndex = 24
        Me.Label188.Text = """020"" (15cm  h)"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Location = New System.Drawing.Point(34, 166)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(82, 13)
        Me.Label208.TabIndex = 177
        Me.Label208.Text = """030"" (30cm  h)"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label312)
        Me.TabPage3.Controls.Add(Me.Label313)
        Me.TabPage3.Controls.Add(Me.Label314)
        Me.TabPage3.Controls.Add(Me.Label261)
        Me.TabPage3.Controls.Add(Me.Label208)
        Me.TabPage3.Controls.Add(Me.Label209)
        Me.TabPage3.Controls.Add(Me.Label205)
        Me.TabPage3.Controls.Add(Me.Label227)
        Me.TabPage3.Controls.Add(Me.Label185)
        Me.TabPage3.Controls.Add(Me.Label186)
        Me.TabPage3.Controls.Add(Me.Label183)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor14)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor12)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor10)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor8)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor5)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor2)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor6)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor3)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor1)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor0)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(302, 349)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "MKEWDC "
        Me.TabPage3.ToolTipText = "Wood Elements - Corridor Width (MKEWDC)"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.BackColor = System.Drawing.Color.Transparent
        Me.Label312.Location = New System.Drawing.Point(34, 315)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(82, 13)
        Me.Label312.TabIndex = 197
        Me.Label312.Text = """045"" (46cm  h)"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.BackColor = System.Drawing.Color.Transparent
        Me.Label313.Location = New System.Drawing.Point(296, 143)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(82, 13)
        Me.Label313.TabIndex = 194
        Me.Label313.Text = """090"" (91cm  h)"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.BackColor = System.Drawing.Color.Transparent
        Me.Label314.Location = New System.Drawing.Point(293, 315)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(88, 13)
        Me.Label314.TabIndex = 193
        Me.Label314.Text = """120"" (114cm  h)"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Location = New System.Drawing.Point(165, 95)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(82, 13)
        Me.Label209.TabIndex = 176
        Me.Label209.Text = """050"" (53cm  h)"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Location = New System.Drawing.Point(165, 192)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(82, 13)
        Me.Label205.TabIndex = 174
        Me.Label205.Text = """060"" (61cm  h)"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Location = New System.Drawing.Point(33, 105)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(82, 13)
        Me.Label227.TabIndex = 84
        Me.Label227.Text = """025"" (23cm  h)"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Location = New System.Drawing.Point(33, 7)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(216, 13)
        Me.Label185.TabIndex = 52
        Me.Label185.Text = "Wood Elements - Corridor Width (MKEWDC)"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Location = New System.Drawing.Point(34, 52)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(82, 13)
        Me.Label186.TabIndex = 24
        Me.Label186.Text = """020"" (15cm  h)"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Location = New System.Drawing.Point(34, 236)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(82, 13)
        Me.Label183.TabIndex = 53
        Me.Label183.Text = """040"" (38cm  h)"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(34, 236)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(82, 13)
        Me.Label187.TabIndex = 26
        Me.Label187.Text = """040"" (38cm  h)"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(75, 7)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(133, 13)
        Me.Label184.TabIndex = 51
        Me.Label184.Text = "Wood Elements (MKEWD)"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.BackColor = System.Drawing.Color.Transparent
        Me.Label260.Location = New System.Drawing.Point(165, 315)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(82, 13)
        Me.Label260.TabIndex = 182
        Me.Label260.Text = """080"" (76cm  h)"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Location = New System.Drawing.Point(165, 95)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(82, 13)
        Me.Label207.TabIndex = 176
        Me.Label207.Text = """050"" (53cm  h)"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Location = New System.Drawing.Point(33, 105)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(82, 13)
        Me.Label226.TabIndex = 82
        Me.Label226.Text = """025"" (23cm  h)"
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Label311)
        Me.TabPage5.Controls.Add(Me.Ex_Wood14)
        Me.TabPage5.Controls.Add(Me.Ex_Wood12)
        Me.TabPage5.Controls.Add(Me.Ex_Wood10)
        Me.TabPage5.Controls.Add(Me.Label155)
        Me.TabPage5.Controls.Add(Me.Label167)
        Me.TabPage5.Controls.Add(Me.Ex_Wood8)
        Me.TabPage5.Controls.Add(Me.Label260)
        Me.TabPage5.Controls.Add(Me.Ex_Wood5)
        Me.TabPage5.Controls.Add(Me.Label207)
        Me.TabPage5.Controls.Add(Me.Ex_Wood2)
        Me.TabPage5.Controls.Add(Me.Label206)
        Me.TabPage5.Controls.Add(Me.Ex_Wood6)
        Me.TabPage5.Controls.Add(Me.Label199)
        Me.TabPage5.Controls.Add(Me.Ex_Wood3)
        Me.TabPage5.Controls.Add(Me.EX_Wood1)
        Me.TabPage5.Controls.Add(Me.Ex_Wood0)
        Me.TabPage5.Controls.Add(Me.Label226)
        Me.TabPage5.Controls.Add(Me.Label184)
        Me.TabPage5.Controls.Add(Me.Label187)
        Me.TabPage5.Controls.Add(Me.Label188)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
    End Sub

End Class
