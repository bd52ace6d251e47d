Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ex_Laminate_FSC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FSC4.Image = CType(resources.GetObject("ex_Laminate_FSC4.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Laminate_FSC4.Name = "ex_Laminate_FSC4"
        Me.ex_Laminate_FSC4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Laminate_FSC4.TabIndex = 66
        Me.ex_Laminate_FSC4.TabStop = False
        Me.ex_Laminate_FSC4.Tag = "4"
        '
        'ex_Laminate_FSC11
        '
        Me.ex_Laminate_FSC11.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FSC11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FSC11.Image = CType(resources.GetObject("ex_Laminate_FSC11.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC11.Location = New System.Drawing.Point(149, 183)
        Me.ex_Laminate_FSC11.Name = "ex_Laminate_FSC11"
        Me.ex_Laminate_FSC11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Laminate_FSC11.TabIndex = 68
        Me.ex_Laminate_FSC11.TabStop = False
        Me.ex_Laminate_FSC11.Tag = "11"
        '
        'ex_Laminate_FSC7
        '
        Me.ex_Laminate_FSC7.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FSC7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FSC7.Image = CType(resources.GetObject("ex_Laminate_FSC7.Image"), System.Drawing.Image)
        Me.ex_Laminate_FSC7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Laminate_FSC7.Name = "ex_Laminate_FSC7"
        Me.ex_Laminate_FSC7.Size = New System.Drawing.Size(115, 88)
        Me.ex_Laminate_FSC7.TabIndex = 72
        Me.ex_Laminate_FSC7.TabStop = False
        Me.ex_Laminate_FSC7.Tag = "7"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.BackColor = System.Drawing.Color.Transparent
        Me.Label268.Location = New System.Drawing.Point(165, 311)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(82, 13)
        Me.Label268.TabIndex = 64
        Me.Label268.Text = """90"" (106cm  h)"
        '
        'ex_Laminate_FS11
        '
        Me.ex_Laminate_FS11.BackColor = System.Drawing.Color.Silver
        Me.ex_Laminate_FS11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Laminate_FS11.Image = CType(resources.GetObject("ex_Laminate_FS11.Image"), System.Drawing.Image)
        Me.ex_Laminate_FS11.Location = New System.Drawing.Point(149, 183)
        Me.ex_Laminate_FS11.Name = "ex_Laminate_FS11"
        Me.ex_Laminate_FS11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Laminate_FS11.TabIndex = 61
        Me.ex_Laminate_FS11.TabStop = False
        Me.ex_Laminate_FS11.Tag = "11"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Location = New System.Drawing.Point(165, 311)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(82, 13)
        Me.Label273.TabIndex = 71
        Me.Label273.Text = """90"" (106cm  h)"
        '
        'lblAddOnNumber0
        '
        Me.lblAddOnNumber0.AutoSize = True
        Me.lblAddOnNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber0.Location = New System.Drawing.Point(612, 471)
        Me.lblAddOnNumber0.Name = "lblAddOnNumber0"
        Me.lblAddOnNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber0.TabIndex = 4
        Me.lblAddOnNumber0.Tag = "1"
        Me.lblAddOnNumber0.Text = "0"
        Me.lblAddOnNumber0.Visible = False
        '
        'TabPage7
        '
        Me.TabPage7.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS13)
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS4)
        Me.TabPage7.Controls.Add(Me.Label277)
        Me.TabPage7.Controls.Add(Me.Label269)
        Me.TabPage7.Controls.Add(Me.Label267)
        Me.TabPage7.Controls.Add(Me.Label270)
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS9)
        Me.TabPage7.Controls.Add(Me.Label271)
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS7)
        Me.TabPage7.Controls.Add(Me.Label268)
        Me.TabPage7.Controls.Add(Me.ex_Laminate_FS11)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(302, 349)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "MKEAFS"
        Me.TabPage7.ToolTipText = "Symmetric Glazed Elements - Corridor (MKETCW)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(168, 1)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Inside"
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTopTrimOption.Location = New System.Drawing.Point(216, 2)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 183
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
        '
        'Tab_Page12
        '
        Me.Tab_Page12.Controls.Add(Me.TabPage7)
        Me.Tab_Page12.Controls.Add(Me.TabPage23)
        Me.Tab_Page12.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(55, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.ShowToolTips = True
        Me.Tab_Page12.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page12.TabIndex = 196
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        '
        'TabPage23
        '
        Me.TabPage23.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage23.BackColor = System.Drawing.Color.White
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC13)
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC9)
        Me.TabPage23.Controls.Add(Me.Label279)
        Me.TabPage23.Controls.Add(Me.Label275)
        Me.TabPage23.Controls.Add(Me.Label274)
        Me.TabPage23.Controls.Add(Me.Label272)
        Me.TabPage23.Controls.Add(Me.Label276)
        Me.TabPage23.Controls.Add(Me.Label273)
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC4)
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC11)
        Me.TabPage23.Controls.Add(Me.ex_Laminate_FSC7)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(302, 349)
        Me.TabPage23.TabIndex = 4
        Me.TabPage23.Text = "MKEAFC"
        '
        'lblDoorSwing
        '
        Me.lblDoorSwing.AutoSize = True
        Me.lblDoorSwing.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblDoorSwing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoorSwing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoorSwing.ForeColor = System.Drawing.Color.DarkRed
        Me.lblDoorSwing.Location = New System.Drawing.Point(114, 1)
        Me.lblDoorSwing.Name = "lblDoorSwing"
        Me.lblDoorSwing.Size = New System.Drawing.Size(14, 14)
        Me.lblDoorSwing.TabIndex = 170
        Me.lblDoorSwing.Text = "L"
        Me.lblDoorSwing.Visible = False
        '
        'mnuDefaultToTile
        '
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(188, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideLabel.Controls.Add(Me.Label17)
        Me.pnlSideLabel.Controls.Add(Me.Label57)
        Me.pnlSideLabel.Controls.Add(Me.lblDoorSwing)
        Me.pnlSideLabel.Location = New System.Drawing.Point(1, 323)
        Me.pnlSideLabel.Name = "pnlSideLabel"
        Me.pnlSideLabel.Size = New System.Drawing.Size(240, 16)
        Me.pnlSideLabel.TabIndex = 103
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(30, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 14)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Outside"
        '
        'Tab_Page13
        '
        Me.Tab_Page13.Controls.Add(Me.TabPage19)
        Me.Tab_Page13.Controls.Add(Me.TabPage30)
        Me.Tab_Page13.Controls.Add(Me.TabPage22)
        Me.Tab_Page13.Controls.Add(Me.TabPage28)
        Me.Tab_Page13.Location = New System.Drawing.Point(374, 60)
        Me.Tab_Page13.Name = "Tab_Page13"
        Me.Tab_Page13.Padding = New System.Drawing.Point(18, 3)
        Me.Tab_Page13.SelectedIndex = 0
        Me.Tab_Page13.ShowToolTips = True
        Me.Tab_Page13.Size = New System.Drawing.Size(310, 375)
        Me.Tab_Page13.TabIndex = 91
        Me.Tab_Page13.TabStop = False
        Me.Tab_Page13.Tag = "13"
        '
        'TabPage19
        '
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Label151)
        Me.TabPage19.Controls.Add(Me.Ex_Metal14)
        Me.TabPage19.Controls.Add(Me.Ex_Metal12)
        Me.TabPage19.Controls.Add(Me.Ex_Metal10)
        Me.TabPage19.Controls.Add(Me.Ex_Metal8)
        Me.TabPage19.Controls.Add(Me.Ex_Metal6)
        Me.TabPage19.Controls.Add(Me.Ex_Metal5)
        Me.TabPage19.Controls.Add(Me.Ex_Metal3)
        Me.TabPage19.Controls.Add(Me.Ex_Metal2)
        Me.TabPage19.Controls.Add(Me.Ex_Metal1)
        Me.TabPage19.Controls.Add(Me.Ex_Metal0)
        Me.TabPage19.Controls.Add(Me.Label64)
        Me.TabPage19.Controls.Add(Me.Label66)
        Me.TabPage19.Controls.Add(Me.Label67)
        Me.TabPage19.Controls.Add(Me.Label68)
        Me.TabPage19.Controls.Add(Me.Label69)
        Me.TabPage19.Controls.Add(Me.Label70)
        Me.TabPage19.Controls.Add(Me.Label71)
        Me.TabPage19.Controls.Add(Me.Label72)
        Me.TabPage19.Controls.Add(Me.Label73)
        Me.TabPage19.Controls.Add(Me.Label74)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(302, 349)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "MKEM"
        Me.TabPage19.ToolTipText = "Acoustic Elements (MKES)"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Location = New System.Drawing.Point(34, 315)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(82, 13)
        Me.Label151.TabIndex = 191
        Me.Label151.Text = """045"" (46cm  h)"
        '
        'Ex_Metal14
        '
        Me.Ex_Metal14.ACADColor = "999"
        Me.Ex_Metal14.BackColor = System.Drawing.Color.White
        Me.Ex_Metal14.BackgroundImage = Global.ProjectMelreRa_Euro.My.Resources.Resources.Metal
        Me.Ex_Metal14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal14.ButtonColor = System.Drawing.Color.White
        Me.Ex_Metal14.Caption = ""
        Me.Ex_Metal14.Complete = False
        Me.Ex_Metal14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal14.Imported = False
        Me.Ex_Metal14.Index = CType(0, Short)
        Me.Ex_Metal14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal14.Level = CType(0, Short)
        Me.Ex_Metal14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_Metal14.Name = "Ex_Metal14"
        Me.Ex_Metal14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal14.PartNumber = Nothing
        Me.Ex_Metal14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal14.Picture = Global.ProjectMelreRa_Euro.My.Resources.Resources.Metal
        Me.Ex_Metal14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal14.Placed = False
        Me.Ex_Metal14.PlacedLeft = 0
        Me.Ex_Metal14.PlacedLevel = CType(0, Short)
        Me.Ex_Metal14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal14.PlacedTop = 0
        Me.Ex_Metal14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Metal14.StackOnLevel = CType(0, Short)
        Me.Ex_Metal14.TabIndex = 192
        Me.Ex_Metal14.Tag = "14"
        Me.Ex_Metal14.TileBottom = 0
        Me.Ex_Metal14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_Metal14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal14.VeritcalPosition = 0
        Me.Ex_Metal14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal12
        '
        Me.Ex_Metal12.ACADColor = "999"
        Me.Ex_Metal12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal12.BackgroundImage = CType(resources.GetObject("Ex_Metal12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal12.Caption = ""
        Me.Ex_Metal12.Complete = False
        Me.Ex_Metal12.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal12.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal12.Imported = False
        Me.Ex_Metal12.Index = CType(0, Short)
        Me.Ex_Metal12.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal12.Level = CType(0, Short)
        Me.Ex_Metal12.Location = New System.Drawing.Point(280, 177)
        Me.Ex_Metal12.Name = "Ex_Metal12"
        Me.Ex_Metal12.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal12.PartNumber = Nothing
        Me.Ex_Metal12.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal12.Picture = CType(resources.GetObject("Ex_Metal12.Picture"), System.Drawing.Image)
        Me.Ex_Metal12.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal12.Placed = False
        Me.Ex_Metal12.PlacedLeft = 0
        Me.Ex_Metal12.PlacedLevel = CType(0, Short)
        Me.Ex_Metal12.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal12.PlacedTop = 0
        Me.Ex_Metal12.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Metal12.StackOnLevel = CType(0, Short)
        Me.Ex_Metal12.TabIndex = 183
        Me.Ex_Metal12.Tag = "12"
        Me.Ex_Metal12.TileBottom = 0
        Me.Ex_Metal12.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal12.TileHeight = TormeNex.TileHeights.TH_114
        Me.Ex_Metal12.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal12.VeritcalPosition = 0
        Me.Ex_Metal12.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal10
        '
        Me.Ex_Metal10.ACADColor = "999"
        Me.Ex_Metal10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal10.BackgroundImage = CType(resources.GetObject("Ex_Metal10.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal10.Caption = ""
        Me.Ex_Metal10.Complete = False
        Me.Ex_Metal10.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal10.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal10.Imported = False
        Me.Ex_Metal10.Index = CType(0, Short)
        Me.Ex_Metal10.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal10.Level = CType(0, Short)
        Me.Ex_Metal10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Metal10.Name = "Ex_Metal10"
        Me.Ex_Metal10.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal10.PartNumber = Nothing
        Me.Ex_Metal10.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal10.Picture = CType(resources.GetObject("Ex_Metal10.Picture"), System.Drawing.Image)
        Me.Ex_Metal10.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal10.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal10.Placed = False
        Me.Ex_Metal10.PlacedLeft = 0
        Me.Ex_Metal10.PlacedLevel = CType(0, Short)
        Me.Ex_Metal10.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal10.PlacedTop = 0
        Me.Ex_Metal10.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Metal10.StackOnLevel = CType(0, Short)
        Me.Ex_Metal10.TabIndex = 182
        Me.Ex_Metal10.Tag = "10"
        Me.Ex_Metal10.TileBottom = 0
        Me.Ex_Metal10.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal10.TileHeight = TormeNex.TileHeights.TH_91
        Me.Ex_Metal10.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal10.VeritcalPosition = 0
        Me.Ex_Metal10.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal8
        '
        Me.Ex_Metal8.ACADColor = "999"
        Me.Ex_Metal8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal8.BackgroundImage = CType(resources.GetObject("Ex_Metal8.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal8.Caption = ""
        Me.Ex_Metal8.Complete = False
        Me.Ex_Metal8.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal8.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal8.Imported = False
        Me.Ex_Metal8.Index = CType(0, Short)
        Me.Ex_Metal8.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal8.Level = CType(0, Short)
        Me.Ex_Metal8.Location = New System.Drawing.Point(149, 222)
        Me.Ex_Metal8.Name = "Ex_Metal8"
        Me.Ex_Metal8.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal8.PartNumber = Nothing
        Me.Ex_Metal8.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal8.Picture = CType(resources.GetObject("Ex_Metal8.Picture"), System.Drawing.Image)
        Me.Ex_Metal8.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal8.Placed = False
        Me.Ex_Metal8.PlacedLeft = 0
        Me.Ex_Metal8.PlacedLevel = CType(0, Short)
        Me.Ex_Metal8.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal8.PlacedTop = 0
        Me.Ex_Metal8.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Metal8.StackOnLevel = CType(0, Short)
        Me.Ex_Metal8.TabIndex = 181
        Me.Ex_Metal8.Tag = "8"
        Me.Ex_Metal8.TileBottom = 0
        Me.Ex_Metal8.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal8.TileHeight = TormeNex.TileHeights.TH_76
        Me.Ex_Metal8.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal8.VeritcalPosition = 0
        Me.Ex_Metal8.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal6
        '
        Me.Ex_Metal6.ACADColor = "999"
        Me.Ex_Metal6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal6.BackgroundImage = CType(resources.GetObject("Ex_Metal6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal6.Caption = ""
        Me.Ex_Metal6.Complete = False
        Me.Ex_Metal6.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal6.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal6.Imported = False
        Me.Ex_Metal6.Index = CType(0, Short)
        Me.Ex_Metal6.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal6.Level = CType(0, Short)
        Me.Ex_Metal6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Metal6.Name = "Ex_Metal6"
        Me.Ex_Metal6.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal6.PartNumber = Nothing
        Me.Ex_Metal6.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal6.Picture = CType(resources.GetObject("Ex_Metal6.Picture"), System.Drawing.Image)
        Me.Ex_Metal6.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal6.Placed = False
        Me.Ex_Metal6.PlacedLeft = 0
        Me.Ex_Metal6.PlacedLevel = CType(0, Short)
        Me.Ex_Metal6.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal6.PlacedTop = 0
        Me.Ex_Metal6.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Metal6.StackOnLevel = CType(0, Short)
        Me.Ex_Metal6.TabIndex = 180
        Me.Ex_Metal6.Tag = "6"
        Me.Ex_Metal6.TileBottom = 0
        Me.Ex_Metal6.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal6.TileHeight = TormeNex.TileHeights.TH_61
        Me.Ex_Metal6.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal6.VeritcalPosition = 0
        Me.Ex_Metal6.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal5
        '
        Me.Ex_Metal5.ACADColor = "999"
        Me.Ex_Metal5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal5.BackgroundImage = CType(resources.GetObject("Ex_Metal5.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal5.Caption = ""
        Me.Ex_Metal5.Complete = False
        Me.Ex_Metal5.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal5.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal5.Imported = False
        Me.Ex_Metal5.Index = CType(0, Short)
        Me.Ex_Metal5.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal5.Level = CType(0, Short)
        Me.Ex_Metal5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Metal5.Name = "Ex_Metal5"
        Me.Ex_Metal5.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal5.PartNumber = Nothing
        Me.Ex_Metal5.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal5.Picture = CType(resources.GetObject("Ex_Metal5.Picture"), System.Drawing.Image)
        Me.Ex_Metal5.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal5.Placed = False
        Me.Ex_Metal5.PlacedLeft = 0
        Me.Ex_Metal5.PlacedLevel = CType(0, Short)
        Me.Ex_Metal5.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal5.PlacedTop = 0
        Me.Ex_Metal5.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Metal5.StackOnLevel = CType(0, Short)
        Me.Ex_Metal5.TabIndex = 179
        Me.Ex_Metal5.Tag = "5"
        Me.Ex_Metal5.TileBottom = 0
        Me.Ex_Metal5.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal5.TileHeight = TormeNex.TileHeights.TH_53
        Me.Ex_Metal5.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal5.VeritcalPosition = 0
        Me.Ex_Metal5.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal3
        '
        Me.Ex_Metal3.ACADColor = "999"
        Me.Ex_Metal3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal3.BackgroundImage = CType(resources.GetObject("Ex_Metal3.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal3.Caption = ""
        Me.Ex_Metal3.Complete = False
        Me.Ex_Metal3.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal3.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal3.Imported = False
        Me.Ex_Metal3.Index = CType(0, Short)
        Me.Ex_Metal3.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal3.Level = CType(0, Short)
        Me.Ex_Metal3.Location = New System.Drawing.Point(18, 188)
        Me.Ex_Metal3.Name = "Ex_Metal3"
        Me.Ex_Metal3.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal3.PartNumber = Nothing
        Me.Ex_Metal3.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal3.Picture = CType(resources.GetObject("Ex_Metal3.Picture"), System.Drawing.Image)
        Me.Ex_Metal3.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal3.Placed = False
        Me.Ex_Metal3.PlacedLeft = 0
        Me.Ex_Metal3.PlacedLevel = CType(0, Short)
        Me.Ex_Metal3.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal3.PlacedTop = 0
        Me.Ex_Metal3.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Metal3.StackOnLevel = CType(0, Short)
        Me.Ex_Metal3.TabIndex = 178
        Me.Ex_Metal3.Tag = "3"
        Me.Ex_Metal3.TileBottom = 0
        Me.Ex_Metal3.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal3.TileHeight = TormeNex.TileHeights.TH_38
        Me.Ex_Metal3.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal3.VeritcalPosition = 0
        Me.Ex_Metal3.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal2
        '
        Me.Ex_Metal2.ACADColor = "999"
        Me.Ex_Metal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal2.BackgroundImage = CType(resources.GetObject("Ex_Metal2.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal2.Caption = ""
        Me.Ex_Metal2.Complete = False
        Me.Ex_Metal2.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal2.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal2.Imported = False
        Me.Ex_Metal2.Index = CType(0, Short)
        Me.Ex_Metal2.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal2.Level = CType(0, Short)
        Me.Ex_Metal2.Location = New System.Drawing.Point(18, 127)
        Me.Ex_Metal2.Name = "Ex_Metal2"
        Me.Ex_Metal2.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal2.PartNumber = Nothing
        Me.Ex_Metal2.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal2.Picture = CType(resources.GetObject("Ex_Metal2.Picture"), System.Drawing.Image)
        Me.Ex_Metal2.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal2.Placed = False
        Me.Ex_Metal2.PlacedLeft = 0
        Me.Ex_Metal2.PlacedLevel = CType(0, Short)
        Me.Ex_Metal2.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal2.PlacedTop = 0
        Me.Ex_Metal2.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Metal2.StackOnLevel = CType(0, Short)
        Me.Ex_Metal2.TabIndex = 177
        Me.Ex_Metal2.Tag = "2"
        Me.Ex_Metal2.TileBottom = 0
        Me.Ex_Metal2.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal2.TileHeight = TormeNex.TileHeights.TH_30
        Me.Ex_Metal2.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal2.VeritcalPosition = 0
        Me.Ex_Metal2.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal1
        '
        Me.Ex_Metal1.ACADColor = "999"
        Me.Ex_Metal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal1.BackgroundImage = CType(resources.GetObject("Ex_Metal1.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Metal1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ex_Metal1.Caption = ""
        Me.Ex_Metal1.Complete = False
        Me.Ex_Metal1.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal1.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal1.Imported = False
        Me.Ex_Metal1.Index = CType(0, Short)
        Me.Ex_Metal1.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal1.Level = CType(0, Short)
        Me.Ex_Metal1.Location = New System.Drawing.Point(18, 74)
        Me.Ex_Metal1.Name = "Ex_Metal1"
        Me.Ex_Metal1.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal1.PartNumber = Nothing
        Me.Ex_Metal1.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal1.Picture = CType(resources.GetObject("Ex_Metal1.Picture"), System.Drawing.Image)
        Me.Ex_Metal1.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal1.Placed = False
        Me.Ex_Metal1.PlacedLeft = 0
        Me.Ex_Metal1.PlacedLevel = CType(0, Short)
        Me.Ex_Metal1.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal1.PlacedTop = 0
        Me.Ex_Metal1.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Metal1.StackOnLevel = CType(0, Short)
        Me.Ex_Metal1.TabIndex = 176
        Me.Ex_Metal1.Tag = "1"
        Me.Ex_Metal1.TileBottom = 0
        Me.Ex_Metal1.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal1.TileHeight = TormeNex.TileHeights.TH_23
        Me.Ex_Metal1.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal1.VeritcalPosition = 0
        Me.Ex_Metal1.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_Metal0
        '
        Me.Ex_Metal0.ACADColor = "999"
        Me.Ex_Metal0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Metal0.BackgroundImage = Global.ProjectMelreRa_Euro.My.Resources.Resources.Metal
        Me.Ex_Metal0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Metal0.Caption = ""
        Me.Ex_Metal0.Complete = False
        Me.Ex_Metal0.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_Metal0.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_Metal0.Imported = False
        Me.Ex_Metal0.Index = CType(0, Short)
        Me.Ex_Metal0.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_Metal0.Level = CType(0, Short)
        Me.Ex_Metal0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Metal0.Name = "Ex_Metal0"
        Me.Ex_Metal0.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal0.PartNumber = Nothing
        Me.Ex_Metal0.Patterns = TormeNex.TilePatterns.None
        Me.Ex_Metal0.Picture = Global.ProjectMelreRa_Euro.My.Resources.Resources.Metal
        Me.Ex_Metal0.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Metal0.Placed = False
        Me.Ex_Metal0.PlacedLeft = 0
        Me.Ex_Metal0.PlacedLevel = CType(0, Short)
        Me.Ex_Metal0.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_Metal0.PlacedTop = 0
        Me.Ex_Metal0.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_Metal0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Metal0.StackOnLevel = CType(0, Short)
        Me.Ex_Metal0.TabIndex = 175
        Me.Ex_Metal0.Tag = "0"
        Me.Ex_Metal0.TileBottom = 0
        Me.Ex_Metal0.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_Metal0.TileHeight = TormeNex.TileHeights.TH_15
        Me.Ex_Metal0.Type = TormeNex.TileTypes.None_PT
        Me.Ex_Metal0.VeritcalPosition = 0
        Me.Ex_Metal0.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Location = New System.Drawing.Point(165, 95)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(82, 13)
        Me.Label64.TabIndex = 69
        Me.Label64.Text = """050"" (53cm  h)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Location = New System.Drawing.Point(34, 166)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(82, 13)
        Me.Label66.TabIndex = 67
        Me.Label66.Text = """030"" (30cm  h)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Location = New System.Drawing.Point(34, 105)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(82, 13)
        Me.Label67.TabIndex = 65
        Me.Label67.Text = """025"" (23cm  h)"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Location = New System.Drawing.Point(90, 8)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(120, 13)
        Me.Label68.TabIndex = 63
        Me.Label68.Text = "Metal Elements (MKEM)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Location = New System.Drawing.Point(296, 142)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(82, 13)
        Me.Label69.TabIndex = 62
        Me.Label69.Text = """090"" (91cm  h)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Location = New System.Drawing.Point(293, 315)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(88, 13)
        Me.Label70.TabIndex = 60
        Me.Label70.Text = """120"" (114cm  h)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Location = New System.Drawing.Point(165, 315)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(82, 13)
        Me.Label71.TabIndex = 58
        Me.Label71.Text = """080"" (76cm  h)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Location = New System.Drawing.Point(165, 192)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(82, 13)
        Me.Label72.TabIndex = 56
        Me.Label72.Text = """060"" (61cm  h)"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Location = New System.Drawing.Point(34, 236)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(82, 13)
        Me.Label73.TabIndex = 54
        Me.Label73.Text = """040"" (38cm  h)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Location = New System.Drawing.Point(34, 52)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(82, 13)
        Me.Label74.TabIndex = 52
        Me.Label74.Text = """020"" (15cm  h)"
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
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(302, 349)
        Me.TabPage30.TabIndex = 5
        Me.TabPage30.Text = "MKEMC"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(34, 315)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(82, 13)
        Me.Label152.TabIndex = 193
        Me.Label152.Text = """045"" (46cm  h)"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(50, 7)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(200, 13)
        Me.Label113.TabIndex = 64
        Me.Label113.Text = "Meal Elements - Corridor Width (MKEMC)"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(34, 52)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(82, 13)
        Me.Label112.TabIndex = 175
        Me.Label112.Text = """020"" (15cm  h)"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(34, 166)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(82, 13)
        Me.Label90.TabIndex = 183
        Me.Label90.Text = """030"" (30cm  h)"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(34, 236)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(82, 13)
        Me.Label111.TabIndex = 176
        Me.Label111.Text = """040"" (38cm  h)"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(34, 105)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(82, 13)
        Me.Label91.TabIndex = 182
        Me.Label91.Text = """025"" (23cm  h)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Location = New System.Drawing.Point(165, 192)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(82, 13)
        Me.Label101.TabIndex = 177
        Me.Label101.Text = """060"" (61cm  h)"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Location = New System.Drawing.Point(165, 95)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(82, 13)
        Me.Label92.TabIndex = 181
        Me.Label92.Text = """050"" (53cm  h)"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Location = New System.Drawing.Point(165, 311)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(82, 13)
        Me.Label100.TabIndex = 178
        Me.Label100.Text = """080"" (76cm  h)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Location = New System.Drawing.Point(296, 142)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(82, 13)
        Me.Label93.TabIndex = 180
        Me.Label93.Text = """090"" (91cm  h)"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(293, 311)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(88, 13)
        Me.Label94.TabIndex = 179
        Me.Label94.Text = """120"" (114cm  h)"
        '
        'Ex_MetalC14
        '
        Me.Ex_MetalC14.ACADColor = "999"
        Me.Ex_MetalC14.BackColor = System.Drawing.Color.White
        Me.Ex_MetalC14.BackgroundImage = Global.ProjectMelreRa_Euro.My.Resources.Resources.Metal
        Me.Ex_MetalC14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalC14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalC14.ButtonColor = System.Drawing.Color.White
        Me.Ex_MetalC14.Caption = ""
        Me.Ex_MetalC14.Complete = False
        Me.Ex_MetalC14.FinishStyle = TormeNex.TileFinishStyles.None
        Me.Ex_MetalC14.GlazingFinish = TormeNex.GlazingFinishStyles.None
        Me.Ex_MetalC14.Imported = False
        Me.Ex_MetalC14.Index = CType(0, Short)
        Me.Ex_MetalC14.InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
        Me.Ex_MetalC14.Level = CType(0, Short)
        Me.Ex_MetalC14.Location = New System.Drawing.Point(18, 258)
        Me.Ex_MetalC14.Name = "Ex_MetalC14"
        Me.Ex_MetalC14.PanelLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC14.PartNumber = Nothing
        Me.Ex_MetalC14.Patterns = TormeNex.TilePatterns.None
        Me.Ex_MetalC14.Picture = Global.ProjectMelreRa_Euro.My.Resources.Resources.Metal
        Me.Ex_MetalC14.Place_Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_MetalC14.Placed = False
        Me.Ex_MetalC14.PlacedLeft = 0
        Me.Ex_MetalC14.PlacedLevel = CType(0, Short)
        Me.Ex_MetalC14.PlacedLocation = TormeNex.PanelLocations.PanelOutside
        Me.Ex_MetalC14.PlacedTop = 0
        Me.Ex_MetalC14.PowerConfiguration = TormeNex.PowerConfigurations.Power
        Me.Ex_MetalC14.Size = New System.Drawing.Size(115, 54)
        Me.Ex_MetalC14.StackOnLevel = CType(0, Short)
        Me.Ex_MetalC14.TabIndex = 194
        Me.Ex_MetalC14.Tag = "14"
        Me.Ex_MetalC14.TileBottom = 0
        Me.Ex_MetalC14.TileFrameStyle = TormeNex.TileFrameStyles.N
        Me.Ex_MetalC14.TileHeight = TormeNex.TileHeights.TH_45
        Me.Ex_MetalC14.Type = TormeNex.TileTypes.None_PT
        Me.Ex_MetalC14.VeritcalPosition = 0
        Me.Ex_MetalC14.WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        '
        'Ex_MetalC5
        '
        Me.Ex_MetalC5.ACADColor = "999"
    End Sub

End Class
