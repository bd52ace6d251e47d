Imports System.ComponentModel


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'LabelStackHeight
        '
        LabelStackHeight.TabIndex = 28
        LabelStackHeight.Text = "Add-On Height:"
        '
        'lblPanelType
        '
        lblPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
        lblPanelType.Location = New System.Drawing.Point(3, 42)
        lblPanelType.Name = "lblPanelType"
        lblPanelType.Size = New System.Drawing.Size(366, 20)
        lblPanelType.TabIndex = 172
        lblPanelType.Text = "Standard Panel"
        lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblPanelType.Visible = False
        '
        'lblInMark2
        '
        lblInMark2.BackColor = System.Drawing.Color.Black
        lblInMark2.Location = New System.Drawing.Point(2, 135)
        lblInMark2.Name = "lblInMark2"
        lblInMark2.Size = New System.Drawing.Size(115, 1)
        lblInMark2.TabIndex = 174
        '
        'picHeightBox
        '
        picHeightBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        picHeightBox.Controls.Add(lblTotalHeight)
        picHeightBox.Controls.Add(lblBaseHeight)
        picHeightBox.Controls.Add(LabelBaseHeight)
        picHeightBox.Controls.Add(lblNumberOfAddOn)
        picHeightBox.Controls.Add(lblAddOnHeight)
        picHeightBox.Controls.Add(LabelTotalHeight)
        picHeightBox.Controls.Add(LabelStackHeight)
        picHeightBox.Cursor = System.Windows.Forms.Cursors.Default
        picHeightBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        picHeightBox.ForeColor = System.Drawing.SystemColors.WindowText
        picHeightBox.Location = New System.Drawing.Point(1, 0)
        picHeightBox.Name = "picHeightBox"
        picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        picHeightBox.Size = New System.Drawing.Size(368, 30)
        picHeightBox.TabIndex = 158
        '
        'lblNumberOfAddOn
        '
        lblNumberOfAddOn.Anchor = System.Windows.Forms.AnchorStyles.None
        lblNumberOfAddOn.AutoSize = True
        lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        lblNumberOfAddOn.Location = New System.Drawing.Point(327, 8)
        lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        lblNumberOfAddOn.TabIndex = 30
        lblNumberOfAddOn.Text = "(0)"
        ToolTip.SetToolTip(lblNumberOfAddOn, "Number of Addon")
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Label1.Location = New System.Drawing.Point(1, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(372, 431)
        Label1.TabIndex = 0
        '
        'Tab_Page14
        '
        Tab_Page14.Controls.Add(TabPage16)
        Tab_Page14.Controls.Add(TabPage8)
        Tab_Page14.Location = New System.Drawing.Point(374, 60)
        Tab_Page14.Name = "Tab_Page14"
        Tab_Page14.Padding = New System.Drawing.Point(58, 3)
        Tab_Page14.SelectedIndex = 0
        Tab_Page14.Size = New System.Drawing.Size(310, 375)
        Tab_Page14.TabIndex = 90
        Tab_Page14.TabStop = False
        Tab_Page14.Tag = "2"
        '
        'TabPage16
        '
        TabPage16.BackColor = System.Drawing.Color.White
        TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage16.Controls.Add(Ex_WoodPower8)
        TabPage16.Controls.Add(Ex_WoodPower)
        TabPage16.Controls.Add(Label262)
        TabPage16.Controls.Add(Label65)
        TabPage16.Controls.Add(Label259)
        TabPage16.Controls.Add(Label49)
        TabPage16.Controls.Add(Ex_WoodPower6)
        TabPage16.Location = New System.Drawing.Point(4, 22)
        TabPage16.Name = "TabPage16"
        TabPage16.Size = New System.Drawing.Size(302, 349)
        TabPage16.TabIndex = 1
        TabPage16.Text = "MIKEED"
        '
        'Ex_WoodPower8
        '
        Ex_WoodPower8.ACADColor = "999"
        Ex_WoodPower8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Ex_WoodPower8.BackgroundImage = My.Resources.Resources.WoodPower30
        Ex_WoodPower8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Ex_WoodPower8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Ex_WoodPower8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Ex_WoodPower8.Caption = ""
        Ex_WoodPower8.Complete = False
        Ex_WoodPower8.FinishStyle = TormeNex.TileFinishStyles.None
        Ex_WoodPower8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Ex_WoodPower8.Imported = False
        Ex_WoodPower8.Index = CType(0, Short)
        Ex_WoodPower8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Ex_WoodPower8.Level = CType(0, Short)
        Ex_WoodPower8.Location = New System.Drawing.Point(18, 216)
        Ex_WoodPower8.Name = "Ex_WoodPower8"
        Ex_WoodPower8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Ex_WoodPower8.PartNumber = Nothing
        Ex_WoodPower8.Patterns = TormeNex.TilePatterns.None
        Ex_WoodPower8.Picture = My.Resources.Resources.WoodPower30
        Ex_WoodPower8.Place_Type = TormeNex.TileTypes.None_PT
        Ex_WoodPower8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Ex_WoodPower8.Placed = False
        Ex_WoodPower8.PlacedLeft = 0
        Ex_WoodPower8.PlacedLevel = CType(0, Short)
        Ex_WoodPower8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Ex_WoodPower8.PlacedTop = 0
        Ex_WoodPower8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Ex_WoodPower8.Size = New System.Drawing.Size(115, 90)
        Ex_WoodPower8.StackOnLevel = CType(0, Short)
        Ex_WoodPower8.TabIndex = 185
        Ex_WoodPower8.Tag = "8"
        Ex_WoodPower8.TileBottom = 0
        Ex_WoodPower8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Ex_WoodPower8.TileHeight = TormeNex.TileHeights.TH_76
        Ex_WoodPower8.Type = TormeNex.TileTypes.None_PT
        Ex_WoodPower8.VeritcalPosition = 0
        Ex_WoodPower8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_WoodPower
        '
        Ex_WoodPower.ACADColor = "999"
        Ex_WoodPower.BackColor = System.Drawing.Color.White
        Ex_WoodPower.BackgroundImage = CType(resources.GetObject("Ex_WoodPower.BackgroundImage"), System.Drawing.Image)
        Ex_WoodPower.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Ex_WoodPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Ex_WoodPower.ButtonColor = System.Drawing.Color.White
        Ex_WoodPower.Caption = ""
        Ex_WoodPower.Complete = False
        Ex_WoodPower.FinishStyle = TormeNex.TileFinishStyles.None
        Ex_WoodPower.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Ex_WoodPower.Imported = False
        Ex_WoodPower.Index = CType(0, Short)
        Ex_WoodPower.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Ex_WoodPower.Level = CType(0, Short)
        Ex_WoodPower.Location = New System.Drawing.Point(18, 31)
        Ex_WoodPower.Name = "Ex_WoodPower"
        Ex_WoodPower.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Ex_WoodPower.PartNumber = Nothing
        Ex_WoodPower.Patterns = TormeNex.TilePatterns.None
        Ex_WoodPower.Picture = CType(resources.GetObject("Ex_WoodPower.Picture"), System.Drawing.Image)
        Ex_WoodPower.Place_Type = TormeNex.TileTypes.None_PT
        Ex_WoodPower.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Ex_WoodPower.Placed = False
        Ex_WoodPower.PlacedLeft = 0
        Ex_WoodPower.PlacedLevel = CType(0, Short)
        Ex_WoodPower.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Ex_WoodPower.PlacedTop = 0
        Ex_WoodPower.PowerConfiguration = TormeNex.PowerConfigurations.None
        Ex_WoodPower.Size = New System.Drawing.Size(115, 45)
        Ex_WoodPower.StackOnLevel = CType(0, Short)
        Ex_WoodPower.TabIndex = 168
        Ex_WoodPower.Tag = "3"
        Ex_WoodPower.TileBottom = 0
        Ex_WoodPower.TileFrameStyle = TormeNex.TileFrameStyles.N
        Ex_WoodPower.TileHeight = TormeNex.TileHeights.TH_38
        Ex_WoodPower.Type = TormeNex.TileTypes.None_PT
        Ex_WoodPower.VeritcalPosition = 0
        Ex_WoodPower.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.BackColor = System.Drawing.Color.Transparent
        Label262.Location = New System.Drawing.Point(34, 311)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(82, 13)
        Label262.TabIndex = 184
        Label262.Text = """080"" (76cm  h)"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.BackColor = System.Drawing.Color.Transparent
        Label65.Location = New System.Drawing.Point(33, 80)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(85, 13)
        Label65.TabIndex = 93
        Label65.Text = """040"" (38cm  h) "
        '
        'Label259
        '
        Label259.AutoSize = True
        Label259.BackColor = System.Drawing.Color.Transparent
        Label259.Location = New System.Drawing.Point(34, 186)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(82, 13)
        Label259.TabIndex = 178
        Label259.Text = """060"" (61cm  h)"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.BackColor = System.Drawing.Color.Transparent
        Label49.Location = New System.Drawing.Point(65, 7)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(160, 13)
        Label49.TabIndex = 96
        Label49.Text = "Wood Power Element (MIKEED)"
        '
        'Ex_WoodPower6
        '
        Ex_WoodPower6.ACADColor = "999"
        Ex_WoodPower6.BackColor = System.Drawing.Color.White
        Ex_WoodPower6.BackgroundImage = My.Resources.Resources.WoodPower30
        Ex_WoodPower6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Ex_WoodPower6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Ex_WoodPower6.ButtonColor = System.Drawing.Color.White
        Ex_WoodPower6.Caption = ""
        Ex_WoodPower6.Complete = False
        Ex_WoodPower6.FinishStyle = TormeNex.TileFinishStyles.None
        Ex_WoodPower6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Ex_WoodPower6.Imported = False
        Ex_WoodPower6.Index = CType(0, Short)
        Ex_WoodPower6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Ex_WoodPower6.Level = CType(0, Short)
        Ex_WoodPower6.Location = New System.Drawing.Point(18, 110)
        Ex_WoodPower6.Name = "Ex_WoodPower6"
        Ex_WoodPower6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Ex_WoodPower6.PartNumber = Nothing
        Ex_WoodPower6.Patterns = TormeNex.TilePatterns.None
        Ex_WoodPower6.Picture = My.Resources.Resources.WoodPower30
        Ex_WoodPower6.Place_Type = TormeNex.TileTypes.None_PT
        Ex_WoodPower6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Ex_WoodPower6.Placed = False
        Ex_WoodPower6.PlacedLeft = 0
        Ex_WoodPower6.PlacedLevel = CType(0, Short)
        Ex_WoodPower6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Ex_WoodPower6.PlacedTop = 0
        Ex_WoodPower6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Ex_WoodPower6.Size = New System.Drawing.Size(115, 72)
        Ex_WoodPower6.StackOnLevel = CType(0, Short)
        Ex_WoodPower6.TabIndex = 179
        Ex_WoodPower6.Tag = "6"
        Ex_WoodPower6.TileBottom = 0
        Ex_WoodPower6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Ex_WoodPower6.TileHeight = TormeNex.TileHeights.TH_61
        Ex_WoodPower6.Type = TormeNex.TileTypes.None_PT
        Ex_WoodPower6.VeritcalPosition = 0
        Ex_WoodPower6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'TabPage8
        '
        TabPage8.BackColor = System.Drawing.Color.White
        TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage8.Controls.Add(ex_WoodPower_FS7)
        TabPage8.Controls.Add(ex_WoodPower_FS4)
        TabPage8.Controls.Add(Label266)
        TabPage8.Controls.Add(ex_WoodPower_FS9)
        TabPage8.Controls.Add(Label265)
        TabPage8.Controls.Add(Label263)
        TabPage8.Controls.Add(Label264)
        TabPage8.Location = New System.Drawing.Point(4, 22)
        TabPage8.Name = "TabPage8"
        TabPage8.Size = New System.Drawing.Size(302, 349)
        TabPage8.TabIndex = 2
        TabPage8.Text = "MIKDF"
        '
        'ex_WoodPower_FS7
        '
        ex_WoodPower_FS7.BackColor = System.Drawing.Color.Silver
        ex_WoodPower_FS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_WoodPower_FS7.Image = CType(resources.GetObject("ex_WoodPower_FS7.Image"), System.Drawing.Image)
        ex_WoodPower_FS7.Location = New System.Drawing.Point(149, 31)
        ex_WoodPower_FS7.Name = "ex_WoodPower_FS7"
        ex_WoodPower_FS7.Size = New System.Drawing.Size(115, 88)
        ex_WoodPower_FS7.TabIndex = 187
        ex_WoodPower_FS7.TabStop = False
        ex_WoodPower_FS7.Tag = "7"
        '
        'ex_WoodPower_FS4
        '
        ex_WoodPower_FS4.BackColor = System.Drawing.Color.Silver
        ex_WoodPower_FS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_WoodPower_FS4.Image = CType(resources.GetObject("ex_WoodPower_FS4.Image"), System.Drawing.Image)
        ex_WoodPower_FS4.Location = New System.Drawing.Point(18, 31)
        ex_WoodPower_FS4.Name = "ex_WoodPower_FS4"
        ex_WoodPower_FS4.Size = New System.Drawing.Size(115, 60)
        ex_WoodPower_FS4.TabIndex = 185
        ex_WoodPower_FS4.TabStop = False
        ex_WoodPower_FS4.Tag = "4"
        '
        'Label266
        '
        Label266.AutoSize = True
        Label266.BackColor = System.Drawing.Color.Transparent
        Label266.Location = New System.Drawing.Point(42, 7)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(217, 13)
        Label266.TabIndex = 96
        Label266.Text = "Wood Power Elements - Floor-Flush (MIKDF)"
        '
        'ex_WoodPower_FS9
        '
        ex_WoodPower_FS9.BackColor = System.Drawing.Color.Silver
        ex_WoodPower_FS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_WoodPower_FS9.Image = CType(resources.GetObject("ex_WoodPower_FS9.Image"), System.Drawing.Image)
        ex_WoodPower_FS9.Location = New System.Drawing.Point(18, 200)
        ex_WoodPower_FS9.Name = "ex_WoodPower_FS9"
        ex_WoodPower_FS9.Size = New System.Drawing.Size(115, 106)
        ex_WoodPower_FS9.TabIndex = 186
        ex_WoodPower_FS9.TabStop = False
        ex_WoodPower_FS9.Tag = "9"
        '
        'Label265
        '
        Label265.AutoSize = True
        Label265.BackColor = System.Drawing.Color.Transparent
        Label265.Location = New System.Drawing.Point(167, 123)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(82, 13)
        Label265.TabIndex = 178
        Label265.Text = """060"" (76cm  h)"
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.BackColor = System.Drawing.Color.Transparent
        Label263.Location = New System.Drawing.Point(34, 311)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(82, 13)
        Label263.TabIndex = 184
        Label263.Text = """080"" (91cm  h)"
        '
        'Label264
        '
        Label264.AutoSize = True
        Label264.BackColor = System.Drawing.Color.Transparent
        Label264.Location = New System.Drawing.Point(33, 96)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(85, 13)
        Label264.TabIndex = 93
        Label264.Text = """040"" (48cm  h) "
        '
        'InsidePanel_0
        '
        InsidePanel_0.BackColor = System.Drawing.Color.White
        InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        InsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InsidePanel_0.ContextMenuStrip = mnuPopupPanel
        InsidePanel_0.Controls.Add(lblInMark2)
        InsidePanel_0.Controls.Add(lblInMark3)
        InsidePanel_0.Controls.Add(lblInMark0)
        InsidePanel_0.Controls.Add(lblInMark1)
        InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        InsidePanel_0.Location = New System.Drawing.Point(125, 217)
        InsidePanel_0.Name = "InsidePanel_0"
        InsidePanel_0.Size = New System.Drawing.Size(118, 90)
        InsidePanel_0.TabIndex = 6
        InsidePanel_0.Tag = "0"
        InsidePanel_0.Visible = False
        '
        'lblInMark3
        '
        lblInMark3.BackColor = System.Drawing.Color.Black
        lblInMark3.Location = New System.Drawing.Point(2, 180)
        lblInMark3.Name = "lblInMark3"
        lblInMark3.Size = New System.Drawing.Size(115, 1)
        lblInMark3.TabIndex = 175
        '
        'lblInMark0
        '
        lblInMark0.BackColor = System.Drawing.Color.Black
        lblInMark0.Location = New System.Drawing.Point(0, 45)
        lblInMark0.Name = "lblInMark0"
        lblInMark0.Size = New System.Drawing.Size(115, 1)
        lblInMark0.TabIndex = 173
        '
        'lblInMark1
        '
        lblInMark1.BackColor = System.Drawing.Color.Black
        lblInMark1.Location = New System.Drawing.Point(0, 90)
        lblInMark1.Name = "lblInMark1"
        lblInMark1.Size = New System.Drawing.Size(115, 1)
        lblInMark1.TabIndex = 171
        '
        'lblOutMark2
        '
        lblOutMark2.BackColor = System.Drawing.Color.Black
        lblOutMark2.Location = New System.Drawing.Point(0, 135)
        lblOutMark2.Name = "lblOutMark2"
        lblOutMark2.Size = New System.Drawing.Size(115, 1)
        lblOutMark2.TabIndex = 174
        '
        'pnlLablel0
        '
        pnlLablel0.Controls.Add(outsidePic_0)
        pnlLablel0.Controls.Add(lblPanelOut0)
        pnlLablel0.Location = New System.Drawing.Point(245, 257)
        pnlLablel0.Name = "pnlLablel0"
        pnlLablel0.Size = New System.Drawing.Size(80, 16)
        pnlLablel0.TabIndex = 104
        pnlLablel0.Tag = "0"
        pnlLablel0.Visible = False
        '
        'outsidePic_0
        '
        outsidePic_0.BackColor = System.Drawing.Color.Transparent
        outsidePic_0.ContextMenuStrip = mnuPopupPanel
        outsidePic_0.Cursor = System.Windows.Forms.Cursors.Hand
        outsidePic_0.Location = New System.Drawing.Point(66, 2)
        outsidePic_0.Name = "outsidePic_0"
        outsidePic_0.Size = New System.Drawing.Size(11, 11)
        outsidePic_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        outsidePic_0.TabIndex = 181
        outsidePic_0.TabStop = False
        outsidePic_0.Tag = "0"
        '
        'lblPanelOut0
        '
        lblPanelOut0.AutoSize = True
        lblPanelOut0.BackColor = System.Drawing.Color.Transparent
        lblPanelOut0.ContextMenuStrip = mnuPopupPanel
        lblPanelOut0.Cursor = System.Windows.Forms.Cursors.Hand
        lblPanelOut0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPanelOut0.ForeColor = System.Drawing.Color.Black
        lblPanelOut0.Location = New System.Drawing.Point(0, 0)
        lblPanelOut0.Name = "lblPanelOut0"
        lblPanelOut0.Size = New System.Drawing.Size(56, 12)
        lblPanelOut0.TabIndex = 176
        lblPanelOut0.Tag = "0"
        lblPanelOut0.Text = "Power Panel"
        lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOutMark3
        '
        lblOutMark3.BackColor = System.Drawing.Color.Black
        lblOutMark3.Location = New System.Drawing.Point(0, 180)
        lblOutMark3.Name = "lblOutMark3"
        lblOutMark3.Size = New System.Drawing.Size(115, 1)
        lblOutMark3.TabIndex = 175
        '
        'OutsidePanel_0
        '
        OutsidePanel_0.BackColor = System.Drawing.Color.White
        OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        OutsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        OutsidePanel_0.ContextMenuStrip = mnuPopupPanel
        OutsidePanel_0.Controls.Add(lblOutMark2)
        OutsidePanel_0.Controls.Add(lblOutMark3)
        OutsidePanel_0.Controls.Add(lblOutMark1)
        OutsidePanel_0.Controls.Add(lblOutMark0)
        OutsidePanel_0.Location = New System.Drawing.Point(1, 217)
        OutsidePanel_0.Name = "OutsidePanel_0"
        OutsidePanel_0.Size = New System.Drawing.Size(118, 90)
        OutsidePanel_0.TabIndex = 5
        OutsidePanel_0.Tag = "0"
        OutsidePanel_0.Visible = False
        '
        'lblOutMark1
        '
        lblOutMark1.BackColor = System.Drawing.Color.Black
        lblOutMark1.Location = New System.Drawing.Point(0, 90)
        lblOutMark1.Name = "lblOutMark1"
        lblOutMark1.Size = New System.Drawing.Size(115, 1)
        lblOutMark1.TabIndex = 170
        '
        'lblOutMark0
        '
        lblOutMark0.BackColor = System.Drawing.Color.Black
        lblOutMark0.Location = New System.Drawing.Point(0, 45)
        lblOutMark0.Name = "lblOutMark0"
        lblOutMark0.Size = New System.Drawing.Size(115, 1)
        lblOutMark0.TabIndex = 172
        '
        'outsidePic_1
        '
        outsidePic_1.BackColor = System.Drawing.Color.Transparent
        outsidePic_1.Location = New System.Drawing.Point(66, 2)
        outsidePic_1.Name = "outsidePic_1"
        outsidePic_1.Size = New System.Drawing.Size(11, 11)
        outsidePic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        outsidePic_1.TabIndex = 182
        outsidePic_1.TabStop = False
        outsidePic_1.Tag = "1"
        '
        'lblPanelOut1
        '
        lblPanelOut1.AutoSize = True
        lblPanelOut1.BackColor = System.Drawing.Color.Transparent
        lblPanelOut1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPanelOut1.ForeColor = System.Drawing.Color.Black
        lblPanelOut1.Location = New System.Drawing.Point(1, 1)
        lblPanelOut1.Name = "lblPanelOut1"
        lblPanelOut1.Size = New System.Drawing.Size(42, 12)
        lblPanelOut1.TabIndex = 177
        lblPanelOut1.Tag = "1"
        lblPanelOut1.Text = "Add - On"
        lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutsidePanel_3
        '
        OutsidePanel_3.BackColor = System.Drawing.Color.White
        OutsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        OutsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        OutsidePanel_3.ContextMenuStrip = mnuPopupPanel
        OutsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        OutsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OutsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        OutsidePanel_3.Location = New System.Drawing.Point(1, 25)
        OutsidePanel_3.Name = "OutsidePanel_3"
        OutsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        OutsidePanel_3.Size = New System.Drawing.Size(118, 49)
        OutsidePanel_3.TabIndex = 167
        OutsidePanel_3.Tag = "3"
        OutsidePanel_3.Visible = False
        '
        'pnlLablel1
        '
        pnlLablel1.ContextMenuStrip = mnuPopupPanel
        pnlLablel1.Controls.Add(outsidePic_1)
        pnlLablel1.Controls.Add(lblPanelOut1)
        pnlLablel1.Location = New System.Drawing.Point(245, 233)
        pnlLablel1.Name = "pnlLablel1"
        pnlLablel1.Size = New System.Drawing.Size(80, 16)
        pnlLablel1.TabIndex = 103
        pnlLablel1.Tag = "1"
        pnlLablel1.Visible = False
        '
        'pnlLablel2
        '
        pnlLablel2.ContextMenuStrip = mnuPopupPanel
        pnlLablel2.Controls.Add(outsidePic_2)
        pnlLablel2.Controls.Add(lblPanelOut2)
        pnlLablel2.Location = New System.Drawing.Point(245, 208)
        pnlLablel2.Name = "pnlLablel2"
        pnlLablel2.Size = New System.Drawing.Size(80, 16)
        pnlLablel2.TabIndex = 70
        pnlLablel2.Tag = "2"
        pnlLablel2.Visible = False
        '
        'outsidePic_2
        '
        outsidePic_2.BackColor = System.Drawing.Color.Transparent
        outsidePic_2.Location = New System.Drawing.Point(66, 2)
        outsidePic_2.Name = "outsidePic_2"
        outsidePic_2.Size = New System.Drawing.Size(11, 11)
        outsidePic_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        outsidePic_2.TabIndex = 182
        outsidePic_2.TabStop = False
        outsidePic_2.Tag = "2"
        '
        'lblPanelOut2
        '
        lblPanelOut2.AutoSize = True
        lblPanelOut2.BackColor = System.Drawing.Color.White
        lblPanelOut2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPanelOut2.ForeColor = System.Drawing.Color.Black
        lblPanelOut2.Location = New System.Drawing.Point(1, 1)
        lblPanelOut2.Name = "lblPanelOut2"
        lblPanelOut2.Size = New System.Drawing.Size(42, 12)
        lblPanelOut2.TabIndex = 177
        lblPanelOut2.Tag = "2"
        lblPanelOut2.Text = "Add - On"
        lblPanelOut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutsidePanel_1
        '
        OutsidePanel_1.BackColor = System.Drawing.Color.White
        OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        OutsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        OutsidePanel_1.ContextMenuStrip = mnuPopupPanel
        OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        OutsidePanel_1.Location = New System.Drawing.Point(1, 163)
        OutsidePanel_1.Name = "OutsidePanel_1"
        OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        OutsidePanel_1.Size = New System.Drawing.Size(118, 45)
        OutsidePanel_1.TabIndex = 168
        OutsidePanel_1.Tag = "1"
        OutsidePanel_1.Visible = False
        '
        'InsidePanel_3
        '
        InsidePanel_3.BackColor = System.Drawing.Color.White
        InsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        InsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InsidePanel_3.ContextMenuStrip = mnuPopupPanel
        InsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        InsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        InsidePanel_3.Location = New System.Drawing.Point(125, 25)
        InsidePanel_3.Name = "InsidePanel_3"
        InsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        InsidePanel_3.Size = New System.Drawing.Size(118, 45)
        InsidePanel_3.TabIndex = 163
        InsidePanel_3.Tag = "3"
        InsidePanel_3.Visible = False
        '
        'OutsidePanel_raceway
        '
        OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        OutsidePanel_raceway.BackgroundImage = CType(resources.GetObject("OutsidePanel_raceway.BackgroundImage"), System.Drawing.Image)
        OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        OutsidePanel_raceway.ContextMenuStrip = mnuPopupPanel
        OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        OutsidePanel_raceway.Location = New System.Drawing.Point(1, 305)
        OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        OutsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        OutsidePanel_raceway.TabIndex = 149
        OutsidePanel_raceway.Visible = False
        '
        'pnlLablel3
        '
        pnlLablel3.ContextMenuStrip = mnuPopupPanel
        pnlLablel3.Controls.Add(outsidePic_3)
        pnlLablel3.Controls.Add(lblPanelOut3)
        pnlLablel3.Location = New System.Drawing.Point(245, 182)
        pnlLablel3.Name = "pnlLablel3"
        pnlLablel3.Size = New System.Drawing.Size(80, 16)
        pnlLablel3.TabIndex = 69
        pnlLablel3.Tag = "3"
        pnlLablel3.Visible = False
        '
        'outsidePic_3
        '
        outsidePic_3.BackColor = System.Drawing.Color.Transparent
        outsidePic_3.Location = New System.Drawing.Point(66, 2)
        outsidePic_3.Name = "outsidePic_3"
        outsidePic_3.Size = New System.Drawing.Size(11, 11)
        outsidePic_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        outsidePic_3.TabIndex = 183
        outsidePic_3.TabStop = False
        outsidePic_3.Tag = "3"
        '
        'lblPanelOut3
        '
        lblPanelOut3.AutoSize = True
        lblPanelOut3.BackColor = System.Drawing.Color.White
        lblPanelOut3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblPanelOut3.ForeColor = System.Drawing.Color.Black
        lblPanelOut3.Location = New System.Drawing.Point(1, 1)
        lblPanelOut3.Name = "lblPanelOut3"
        lblPanelOut3.Size = New System.Drawing.Size(42, 12)
        lblPanelOut3.TabIndex = 177
        lblPanelOut3.Tag = "3"
        lblPanelOut3.Text = "Add - On"
        lblPanelOut3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InsidePanel_2
        '
        InsidePanel_2.BackColor = System.Drawing.Color.White
        InsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        InsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InsidePanel_2.ContextMenuStrip = mnuPopupPanel
        InsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        InsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        InsidePanel_2.Location = New System.Drawing.Point(125, 94)
        InsidePanel_2.Name = "InsidePanel_2"
        InsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        InsidePanel_2.Size = New System.Drawing.Size(118, 45)
        InsidePanel_2.TabIndex = 155
        InsidePanel_2.Tag = "2"
        InsidePanel_2.Visible = False
        '
        'TabPage36
        '
        TabPage36.BackColor = System.Drawing.Color.White
        TabPage36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage36.Controls.Add(Label256)
        TabPage36.Controls.Add(Ex_Arch_Floor_Corridor35)
        TabPage36.Controls.Add(Ex_Arch_Floor_Corridor29)
        TabPage36.Controls.Add(Ex_Arch_Floor_Corridor41)
        TabPage36.Controls.Add(Label251)
        TabPage36.Controls.Add(Label258)
        TabPage36.Controls.Add(Ex_Arch_Floor_Corridor20)
        TabPage36.Controls.Add(Label254)
        TabPage36.Controls.Add(Label253)
        TabPage36.Location = New System.Drawing.Point(4, 22)
        TabPage36.Name = "TabPage36"
        TabPage36.Size = New System.Drawing.Size(302, 349)
        TabPage36.TabIndex = 3
        TabPage36.Text = "MKERFC"
        '
        'Tab_Page9
        '
        Tab_Page9.Controls.Add(TabPage25)
        Tab_Page9.Controls.Add(TabPage26)
        Tab_Page9.Controls.Add(TabPage35)
        Tab_Page9.Controls.Add(TabPage36)
        Tab_Page9.Location = New System.Drawing.Point(374, 60)
        Tab_Page9.Name = "Tab_Page9"
        Tab_Page9.Padding = New System.Drawing.Point(18, 3)
        Tab_Page9.SelectedIndex = 0
        Tab_Page9.ShowToolTips = True
        Tab_Page9.Size = New System.Drawing.Size(310, 375)
        Tab_Page9.TabIndex = 81
        Tab_Page9.TabStop = False
        Tab_Page9.Tag = "9"
        '
        'ex_Metal_FS4
        '
        ex_Metal_FS4.BackColor = System.Drawing.Color.Silver
        ex_Metal_FS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FS4.Location = New System.Drawing.Point(18, 31)
        ex_Metal_FS4.Name = "ex_Metal_FS4"
        ex_Metal_FS4.Size = New System.Drawing.Size(115, 60)
        ex_Metal_FS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        ex_Metal_FS4.TabIndex = 59
        ex_Metal_FS4.TabStop = False
        ex_Metal_FS4.Tag = "4"
        '
        'ex_Metal_FS7
        '
        ex_Metal_FS7.BackColor = System.Drawing.Color.Silver
        ex_Metal_FS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FS7.Location = New System.Drawing.Point(149, 31)
        ex_Metal_FS7.Name = "ex_Metal_FS7"
        ex_Metal_FS7.Size = New System.Drawing.Size(115, 88)
        ex_Metal_FS7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        ex_Metal_FS7.TabIndex = 67
        ex_Metal_FS7.TabStop = False
        ex_Metal_FS7.Tag = "7"
        '
        'ex_Metal_FS11
        '
        ex_Metal_FS11.BackColor = System.Drawing.Color.Silver
        ex_Metal_FS11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FS11.Location = New System.Drawing.Point(149, 189)
        ex_Metal_FS11.Name = "ex_Metal_FS11"
        ex_Metal_FS11.Size = New System.Drawing.Size(115, 123)
        ex_Metal_FS11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        ex_Metal_FS11.TabIndex = 61
        ex_Metal_FS11.TabStop = False
        ex_Metal_FS11.Tag = "11"
        '
        'Label301
        '
        Label301.AutoSize = True
        Label301.BackColor = System.Drawing.Color.Transparent
        Label301.Location = New System.Drawing.Point(165, 315)
        Label301.Name = "Label301"
        Label301.Size = New System.Drawing.Size(82, 13)
        Label301.TabIndex = 64
        Label301.Text = """90"" (106cm  h)"
        '
        'ex_Metal_FS9
        '
        ex_Metal_FS9.BackColor = System.Drawing.Color.Silver
        ex_Metal_FS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FS9.Location = New System.Drawing.Point(18, 206)
        ex_Metal_FS9.Name = "ex_Metal_FS9"
        ex_Metal_FS9.Size = New System.Drawing.Size(115, 106)
        ex_Metal_FS9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        ex_Metal_FS9.TabIndex = 60
        ex_Metal_FS9.TabStop = False
        ex_Metal_FS9.Tag = "9"
        '
        'Label112
        '
        Label112.AutoSize = True
        Label112.BackColor = System.Drawing.Color.Transparent
        Label112.Location = New System.Drawing.Point(31, 49)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(82, 13)
        Label112.TabIndex = 175
        Label112.Text = """020"" (15cm  h)"
        '
        'Label304
        '
        Label304.AutoSize = True
        Label304.BackColor = System.Drawing.Color.Transparent
        Label304.Location = New System.Drawing.Point(34, 96)
        Label304.Name = "Label304"
        Label304.Size = New System.Drawing.Size(82, 13)
        Label304.TabIndex = 62
        Label304.Text = """040"" (48cm  h)"
        '
        'Label113
        '
        Label113.AutoSize = True
        Label113.BackColor = System.Drawing.Color.Transparent
        Label113.Location = New System.Drawing.Point(47, 4)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(200, 13)
        Label113.TabIndex = 64
        Label113.Text = "Meal Elements - Corridor Width (MKEMC)"
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Location = New System.Drawing.Point(31, 163)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(82, 13)
        Label90.TabIndex = 183
        Label90.Text = """030"" (30cm  h)"
        '
        'Label111
        '
        Label111.AutoSize = True
        Label111.BackColor = System.Drawing.Color.Transparent
        Label111.Location = New System.Drawing.Point(31, 233)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(82, 13)
        Label111.TabIndex = 176
        Label111.Text = """040"" (38cm  h)"
        '
        'Label302
        '
        Label302.AutoSize = True
        Label302.BackColor = System.Drawing.Color.Transparent
        Label302.Location = New System.Drawing.Point(34, 315)
        Label302.Name = "Label302"
        Label302.Size = New System.Drawing.Size(82, 13)
        Label302.TabIndex = 63
        Label302.Text = """080"" (91cm  h)"
        '
        'Label305
        '
        Label305.AutoSize = True
        Label305.BackColor = System.Drawing.Color.Transparent
        Label305.Location = New System.Drawing.Point(165, 123)
        Label305.Name = "Label305"
        Label305.Size = New System.Drawing.Size(82, 13)
        Label305.TabIndex = 73
        Label305.Text = """060"" (76cm  h)"
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.BackColor = System.Drawing.Color.Transparent
        Label91.Location = New System.Drawing.Point(31, 102)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(82, 13)
        Label91.TabIndex = 182
        Label91.Text = """025"" (23cm  h)"
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.BackColor = System.Drawing.Color.Transparent
        Label101.Location = New System.Drawing.Point(162, 192)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(82, 13)
        Label101.TabIndex = 177
        Label101.Text = """060"" (61cm  h)"
        '
        'ex_Metal_FSC11
        '
        ex_Metal_FSC11.BackColor = System.Drawing.Color.Silver
        ex_Metal_FSC11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FSC11.Location = New System.Drawing.Point(149, 189)
        ex_Metal_FSC11.Name = "ex_Metal_FSC11"
        ex_Metal_FSC11.Size = New System.Drawing.Size(115, 123)
        ex_Metal_FSC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        ex_Metal_FSC11.TabIndex = 68
        ex_Metal_FSC11.TabStop = False
        ex_Metal_FSC11.Tag = "11"
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.BackColor = System.Drawing.Color.Transparent
        Label92.Location = New System.Drawing.Point(162, 95)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(82, 13)
        Label92.TabIndex = 181
        Label92.Text = """050"" (53cm  h)"
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.BackColor = System.Drawing.Color.Transparent
        Label100.Location = New System.Drawing.Point(162, 312)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(82, 13)
        Label100.TabIndex = 178
        Label100.Text = """080"" (76cm  h)"
        '
        'Label280
        '
        Label280.AutoSize = True
        Label280.BackColor = System.Drawing.Color.Transparent
        Label280.Location = New System.Drawing.Point(295, 311)
        Label280.Name = "Label280"
        Label280.Size = New System.Drawing.Size(85, 13)
        Label280.TabIndex = 75
        Label280.Text = """120"" (130cm h)"
        Label280.Visible = False
        '
        'ex_Metal_FSC7
        '
        ex_Metal_FSC7.BackColor = System.Drawing.Color.Silver
        ex_Metal_FSC7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FSC7.Location = New System.Drawing.Point(149, 31)
        ex_Metal_FSC7.Name = "ex_Metal_FSC7"
        ex_Metal_FSC7.Size = New System.Drawing.Size(115, 88)
        ex_Metal_FSC7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        ex_Metal_FSC7.TabIndex = 72
        ex_Metal_FSC7.TabStop = False
        ex_Metal_FSC7.Tag = "7"
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.BackColor = System.Drawing.Color.Transparent
        Label93.Location = New System.Drawing.Point(293, 139)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(82, 13)
        Label93.TabIndex = 180
        Label93.Text = """090"" (91cm  h)"
        '
        'ex_Metal_FSC9
        '
        ex_Metal_FSC9.BackColor = System.Drawing.Color.Silver
        ex_Metal_FSC9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FSC9.Location = New System.Drawing.Point(18, 206)
        ex_Metal_FSC9.Name = "ex_Metal_FSC9"
        ex_Metal_FSC9.Size = New System.Drawing.Size(115, 106)
        ex_Metal_FSC9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        ex_Metal_FSC9.TabIndex = 67
        ex_Metal_FSC9.TabStop = False
        ex_Metal_FSC9.Tag = "9"
        '
        'ex_Metal_FSC13
        '
        ex_Metal_FSC13.BackColor = System.Drawing.Color.Silver
        ex_Metal_FSC13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FSC13.Location = New System.Drawing.Point(280, 156)
        ex_Metal_FSC13.Name = "ex_Metal_FSC13"
        ex_Metal_FSC13.Size = New System.Drawing.Size(115, 150)
        ex_Metal_FSC13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        ex_Metal_FSC13.TabIndex = 74
        ex_Metal_FSC13.TabStop = False
        ex_Metal_FSC13.Tag = "13"
        ex_Metal_FSC13.Visible = False
        '
        'TabPage28
        '
        TabPage28.AutoScrollMargin = New System.Drawing.Size(13, 0)
        TabPage28.BackColor = System.Drawing.Color.White
        TabPage28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage28.Controls.Add(ex_Metal_FSC13)
        TabPage28.Controls.Add(Label280)
        TabPage28.Controls.Add(Label305)
        TabPage28.Controls.Add(ex_Metal_FSC11)
        TabPage28.Controls.Add(ex_Metal_FSC7)
        TabPage28.Controls.Add(ex_Metal_FSC9)
        TabPage28.Controls.Add(Label306)
        TabPage28.Controls.Add(Label309)
        TabPage28.Controls.Add(ex_Metal_FSC4)
        TabPage28.Controls.Add(Label308)
        TabPage28.Controls.Add(Label307)
        TabPage28.Location = New System.Drawing.Point(4, 22)
        TabPage28.Name = "TabPage28"
        TabPage28.Size = New System.Drawing.Size(302, 349)
        TabPage28.TabIndex = 4
        TabPage28.Text = "MKEMFC"
        '
        'Label306
        '
        Label306.AutoSize = True
        Label306.BackColor = System.Drawing.Color.Transparent
        Label306.Location = New System.Drawing.Point(165, 315)
        Label306.Name = "Label306"
        Label306.Size = New System.Drawing.Size(82, 13)
        Label306.TabIndex = 71
        Label306.Text = """90"" (106cm  h)"
        '
        'Label309
        '
        Label309.AutoSize = True
        Label309.BackColor = System.Drawing.Color.Transparent
        Label309.Location = New System.Drawing.Point(34, 96)
        Label309.Name = "Label309"
        Label309.Size = New System.Drawing.Size(82, 13)
        Label309.TabIndex = 69
        Label309.Text = """040"" (48cm  h)"
        '
        'ex_Metal_FSC4
        '
        ex_Metal_FSC4.BackColor = System.Drawing.Color.Silver
        ex_Metal_FSC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ex_Metal_FSC4.Location = New System.Drawing.Point(18, 31)
        ex_Metal_FSC4.Name = "ex_Metal_FSC4"
    End Sub

End Class
