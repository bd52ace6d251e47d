Partial Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart7()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
		Me.Tstpad11.VeritcalPosition = 0
		Me.Tstpad11.Visible = False
		Me.Tstpad11.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad12.ACADColor = "999"
		Me.Tstpad12.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad12.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad12.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad12.Caption = "Acoustic"
		Me.Tstpad12.Complete = False
		Me.Tstpad12.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad12.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad12.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad12.Imported = False
		Me.Tstpad12.Index = CType(0, Short)
		Me.Tstpad12.Level = CType(0, Short)
		Me.Tstpad12.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad12.Name = "Tstpad12"
		Me.Tstpad12.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad12.PartNumber = Nothing
		Me.Tstpad12.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad12.Picture = Nothing
		Me.Tstpad12.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad12.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad12.Placed = False
		Me.Tstpad12.PlacedLeft = 0
		Me.Tstpad12.PlacedLevel = CType(0, Short)
		Me.Tstpad12.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad12.PlacedTop = 0
		Me.Tstpad12.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad12.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad12.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad12.StackOnLevel = CType(0, Short)
		Me.Tstpad12.TabIndex = 128
		Me.Tstpad12.Tag = "Fabric"
		Me.Tstpad12.TileBottom = 0
		Me.Tstpad12.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad12.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad12.VeritcalPosition = 0
		Me.Tstpad12.Visible = False
		Me.Tstpad12.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad13.ACADColor = "999"
		Me.Tstpad13.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad13.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad13.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad13.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad13.Caption = "Acoustic"
		Me.Tstpad13.Complete = False
		Me.Tstpad13.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad13.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad13.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad13.Imported = False
		Me.Tstpad13.Index = CType(0, Short)
		Me.Tstpad13.Level = CType(0, Short)
		Me.Tstpad13.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad13.Name = "Tstpad13"
		Me.Tstpad13.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad13.PartNumber = Nothing
		Me.Tstpad13.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad13.Picture = Nothing
		Me.Tstpad13.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad13.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad13.Placed = False
		Me.Tstpad13.PlacedLeft = 0
		Me.Tstpad13.PlacedLevel = CType(0, Short)
		Me.Tstpad13.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad13.PlacedTop = 0
		Me.Tstpad13.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad13.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad13.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad13.StackOnLevel = CType(0, Short)
		Me.Tstpad13.TabIndex = 127
		Me.Tstpad13.Tag = "Fabric"
		Me.Tstpad13.TileBottom = 0
		Me.Tstpad13.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad13.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad13.VeritcalPosition = 0
		Me.Tstpad13.Visible = False
		Me.Tstpad13.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad14.ACADColor = "999"
		Me.Tstpad14.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad14.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad14.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad14.Caption = "Acoustic"
		Me.Tstpad14.Complete = False
		Me.Tstpad14.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad14.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad14.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad14.Imported = False
		Me.Tstpad14.Index = CType(0, Short)
		Me.Tstpad14.Level = CType(0, Short)
		Me.Tstpad14.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad14.Name = "Tstpad14"
		Me.Tstpad14.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad14.PartNumber = Nothing
		Me.Tstpad14.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad14.Picture = Nothing
		Me.Tstpad14.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad14.Placed = False
		Me.Tstpad14.PlacedLeft = 0
		Me.Tstpad14.PlacedLevel = CType(0, Short)
		Me.Tstpad14.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad14.PlacedTop = 0
		Me.Tstpad14.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad14.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad14.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad14.StackOnLevel = CType(0, Short)
		Me.Tstpad14.TabIndex = 126
		Me.Tstpad14.Tag = "Fabric"
		Me.Tstpad14.TileBottom = 0
		Me.Tstpad14.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad14.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad14.VeritcalPosition = 0
		Me.Tstpad14.Visible = False
		Me.Tstpad14.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad8.ACADColor = "999"
		Me.Tstpad8.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad8.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad8.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad8.Caption = "Acoustic"
		Me.Tstpad8.Complete = False
		Me.Tstpad8.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad8.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad8.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad8.Imported = False
		Me.Tstpad8.Index = CType(0, Short)
		Me.Tstpad8.Level = CType(0, Short)
		Me.Tstpad8.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad8.Name = "Tstpad8"
		Me.Tstpad8.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad8.PartNumber = Nothing
		Me.Tstpad8.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad8.Picture = Nothing
		Me.Tstpad8.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad8.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad8.Placed = False
		Me.Tstpad8.PlacedLeft = 0
		Me.Tstpad8.PlacedLevel = CType(0, Short)
		Me.Tstpad8.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad8.PlacedTop = 0
		Me.Tstpad8.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad8.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad8.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad8.StackOnLevel = CType(0, Short)
		Me.Tstpad8.TabIndex = 132
		Me.Tstpad8.Tag = "Fabric"
		Me.Tstpad8.TileBottom = 0
		Me.Tstpad8.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad8.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad8.VeritcalPosition = 0
		Me.Tstpad8.Visible = False
		Me.Tstpad8.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad6.ACADColor = "999"
		Me.Tstpad6.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad6.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad6.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad6.Caption = "Acoustic"
		Me.Tstpad6.Complete = False
		Me.Tstpad6.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad6.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad6.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad6.Imported = False
		Me.Tstpad6.Index = CType(0, Short)
		Me.Tstpad6.Level = CType(0, Short)
		Me.Tstpad6.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad6.Name = "Tstpad6"
		Me.Tstpad6.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad6.PartNumber = Nothing
		Me.Tstpad6.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad6.Picture = Nothing
		Me.Tstpad6.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad6.Placed = False
		Me.Tstpad6.PlacedLeft = 0
		Me.Tstpad6.PlacedLevel = CType(0, Short)
		Me.Tstpad6.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad6.PlacedTop = 0
		Me.Tstpad6.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad6.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad6.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad6.StackOnLevel = CType(0, Short)
		Me.Tstpad6.TabIndex = 125
		Me.Tstpad6.Tag = "Fabric"
		Me.Tstpad6.TileBottom = 0
		Me.Tstpad6.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad6.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad6.VeritcalPosition = 0
		Me.Tstpad6.Visible = False
		Me.Tstpad6.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad7.ACADColor = "999"
		Me.Tstpad7.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad7.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad7.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad7.Caption = "Acoustic"
		Me.Tstpad7.Complete = False
		Me.Tstpad7.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad7.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad7.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad7.Imported = False
		Me.Tstpad7.Index = CType(0, Short)
		Me.Tstpad7.Level = CType(0, Short)
		Me.Tstpad7.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad7.Name = "Tstpad7"
		Me.Tstpad7.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad7.PartNumber = Nothing
		Me.Tstpad7.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad7.Picture = Nothing
		Me.Tstpad7.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad7.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad7.Placed = False
		Me.Tstpad7.PlacedLeft = 0
		Me.Tstpad7.PlacedLevel = CType(0, Short)
		Me.Tstpad7.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad7.PlacedTop = 0
		Me.Tstpad7.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad7.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad7.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad7.StackOnLevel = CType(0, Short)
		Me.Tstpad7.TabIndex = 124
		Me.Tstpad7.Tag = "Fabric"
		Me.Tstpad7.TileBottom = 0
		Me.Tstpad7.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad7.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad7.VeritcalPosition = 0
		Me.Tstpad7.Visible = False
		Me.Tstpad7.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad4.ACADColor = "999"
		Me.Tstpad4.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad4.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad4.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad4.Caption = "Acoustic"
		Me.Tstpad4.Complete = False
		Me.Tstpad4.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad4.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad4.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad4.Imported = False
		Me.Tstpad4.Index = CType(0, Short)
		Me.Tstpad4.Level = CType(0, Short)
		Me.Tstpad4.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad4.Name = "Tstpad4"
		Me.Tstpad4.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad4.PartNumber = Nothing
		Me.Tstpad4.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad4.Picture = Nothing
		Me.Tstpad4.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad4.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad4.Placed = False
		Me.Tstpad4.PlacedLeft = 0
		Me.Tstpad4.PlacedLevel = CType(0, Short)
		Me.Tstpad4.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad4.PlacedTop = 0
		Me.Tstpad4.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad4.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad4.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad4.StackOnLevel = CType(0, Short)
		Me.Tstpad4.TabIndex = 123
		Me.Tstpad4.Tag = "Fabric"
		Me.Tstpad4.TileBottom = 0
		Me.Tstpad4.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad4.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad4.VeritcalPosition = 0
		Me.Tstpad4.Visible = False
		Me.Tstpad4.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad5.ACADColor = "999"
		Me.Tstpad5.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad5.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad5.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad5.Caption = "Acoustic"
		Me.Tstpad5.Complete = False
		Me.Tstpad5.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad5.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad5.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad5.Imported = False
		Me.Tstpad5.Index = CType(0, Short)
		Me.Tstpad5.Level = CType(0, Short)
		Me.Tstpad5.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad5.Name = "Tstpad5"
		Me.Tstpad5.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad5.PartNumber = Nothing
		Me.Tstpad5.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad5.Picture = Nothing
		Me.Tstpad5.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad5.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad5.Placed = False
		Me.Tstpad5.PlacedLeft = 0
		Me.Tstpad5.PlacedLevel = CType(0, Short)
		Me.Tstpad5.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad5.PlacedTop = 0
		Me.Tstpad5.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad5.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad5.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad5.StackOnLevel = CType(0, Short)
		Me.Tstpad5.TabIndex = 122
		Me.Tstpad5.Tag = "Fabric"
		Me.Tstpad5.TileBottom = 0
		Me.Tstpad5.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad5.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad5.VeritcalPosition = 0
		Me.Tstpad5.Visible = False
		Me.Tstpad5.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad2.ACADColor = "999"
		Me.Tstpad2.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad2.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad2.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad2.Caption = "Acoustic"
		Me.Tstpad2.Complete = False
		Me.Tstpad2.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad2.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad2.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad2.Imported = False
		Me.Tstpad2.Index = CType(0, Short)
		Me.Tstpad2.Level = CType(0, Short)
		Me.Tstpad2.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad2.Name = "Tstpad2"
		Me.Tstpad2.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad2.PartNumber = Nothing
		Me.Tstpad2.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad2.Picture = Nothing
		Me.Tstpad2.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad2.Placed = False
		Me.Tstpad2.PlacedLeft = 0
		Me.Tstpad2.PlacedLevel = CType(0, Short)
		Me.Tstpad2.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad2.PlacedTop = 0
		Me.Tstpad2.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad2.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad2.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad2.StackOnLevel = CType(0, Short)
		Me.Tstpad2.TabIndex = 121
		Me.Tstpad2.Tag = "Fabric"
		Me.Tstpad2.TileBottom = 0
		Me.Tstpad2.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad2.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad2.VeritcalPosition = 0
		Me.Tstpad2.Visible = False
		Me.Tstpad2.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad3.ACADColor = "999"
		Me.Tstpad3.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad3.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad3.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad3.Caption = "Acoustic"
		Me.Tstpad3.Complete = False
		Me.Tstpad3.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad3.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad3.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad3.Imported = False
		Me.Tstpad3.Index = CType(0, Short)
		Me.Tstpad3.Level = CType(0, Short)
		Me.Tstpad3.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad3.Name = "Tstpad3"
		Me.Tstpad3.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad3.PartNumber = Nothing
		Me.Tstpad3.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad3.Picture = Nothing
		Me.Tstpad3.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad3.Placed = False
		Me.Tstpad3.PlacedLeft = 0
		Me.Tstpad3.PlacedLevel = CType(0, Short)
		Me.Tstpad3.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad3.PlacedTop = 0
		Me.Tstpad3.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad3.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad3.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad3.StackOnLevel = CType(0, Short)
		Me.Tstpad3.TabIndex = 120
		Me.Tstpad3.Tag = "Fabric"
		Me.Tstpad3.TileBottom = 0
		Me.Tstpad3.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad3.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad3.VeritcalPosition = 0
		Me.Tstpad3.Visible = False
		Me.Tstpad3.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad1.ACADColor = "999"
		Me.Tstpad1.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad1.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad1.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad1.Caption = "Acoustic"
		Me.Tstpad1.Complete = False
		Me.Tstpad1.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad1.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad1.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad1.Imported = False
		Me.Tstpad1.Index = CType(0, Short)
		Me.Tstpad1.Level = CType(0, Short)
		Me.Tstpad1.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad1.Name = "Tstpad1"
		Me.Tstpad1.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad1.PartNumber = Nothing
		Me.Tstpad1.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad1.Picture = Nothing
		Me.Tstpad1.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad1.Placed = False
		Me.Tstpad1.PlacedLeft = 0
		Me.Tstpad1.PlacedLevel = CType(0, Short)
		Me.Tstpad1.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad1.PlacedTop = 0
		Me.Tstpad1.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad1.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad1.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad1.StackOnLevel = CType(0, Short)
		Me.Tstpad1.TabIndex = 119
		Me.Tstpad1.Tag = "Fabric"
		Me.Tstpad1.TileBottom = 0
		Me.Tstpad1.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad1.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad1.VeritcalPosition = 0
		Me.Tstpad1.Visible = False
		Me.Tstpad1.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		Me.Tstpad0.ACADColor = "999"
		Me.Tstpad0.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.none
		Me.Tstpad0.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
		Me.Tstpad0.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
		Me.Tstpad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Tstpad0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Tstpad0.Caption = "Acoustic"
		Me.Tstpad0.Complete = False
		Me.Tstpad0.ContextMenuStrip = Me.mnuPopupTile
		Me.Tstpad0.FinishStyle = TSTPAD.TileFinishStyles.None
		Me.Tstpad0.GlazingStyles = TSTPAD.TileGlazingStyles.None
		Me.Tstpad0.Imported = False
		Me.Tstpad0.Index = CType(0, Short)
		Me.Tstpad0.Level = CType(0, Short)
		Me.Tstpad0.Location = New System.Drawing.Point(631, 533)
		Me.Tstpad0.Name = "Tstpad0"
		Me.Tstpad0.PanelLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad0.PartNumber = Nothing
		Me.Tstpad0.Patterns = TSTPAD.TilePatterns.None
		Me.Tstpad0.Picture = Nothing
		Me.Tstpad0.Place_Type = TSTPAD.TileTypes.None_PT
		Me.Tstpad0.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
		Me.Tstpad0.Placed = False
		Me.Tstpad0.PlacedLeft = 0
		Me.Tstpad0.PlacedLevel = CType(0, Short)
		Me.Tstpad0.PlacedLocation = TSTPAD.PanelLocations.Panel2sides
		Me.Tstpad0.PlacedTop = 0
		Me.Tstpad0.PowerApplication = TSTPAD.TilePowerApplications.None
		Me.Tstpad0.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
		Me.Tstpad0.Size = New System.Drawing.Size(115, 18)
		Me.Tstpad0.StackOnLevel = CType(0, Short)
		Me.Tstpad0.TabIndex = 118
		Me.Tstpad0.Tag = "Fabric"
		Me.Tstpad0.TileBottom = 0
		Me.Tstpad0.TileHeight = TSTPAD.TileHeights.TH_15
		Me.Tstpad0.Type = TSTPAD.TileTypes.Acoustic
		Me.Tstpad0.VeritcalPosition = 0
		Me.Tstpad0.Visible = False
		Me.Tstpad0.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
		'
		'frmPanelBuilder
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(857, 516)
		Me.Controls.Add(Me.Tstpad9)
		Me.Controls.Add(Me.Tstpad10)
		Me.Controls.Add(Me.Tstpad11)
		Me.Controls.Add(Me.Tstpad12)
		Me.Controls.Add(Me.Tstpad13)
		Me.Controls.Add(Me.Tstpad14)
		Me.Controls.Add(Me.Tstpad8)
		Me.Controls.Add(Me.Tstpad6)
		Me.Controls.Add(Me.Tstpad7)
		Me.Controls.Add(Me.Tstpad4)
		Me.Controls.Add(Me.Tstpad5)
		Me.Controls.Add(Me.Tstpad2)
		Me.Controls.Add(Me.Tstpad3)
		Me.Controls.Add(Me.Tstpad1)
		Me.Controls.Add(Me.Tstpad0)
		Me.Controls.Add(Me.mnuMain)
		Me.Controls.Add(Me.MnuToolBar)
		Me.Controls.Add(Me.StatusBar)
		Me.Controls.Add(Me.pnlGroup)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.Name = "frmPanelBuilder"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Form1"
		Me.TopMost = True
		Me.pnlGroup.ResumeLayout(False)
		Me.fraPanelInfo.ResumeLayout(False)
		Me.fraPanelInfo.PerformLayout()
		Me.pnlTileProperty.ResumeLayout(False)
		Me.pnlTileProperty.PerformLayout()
		Me.fraSave.ResumeLayout(False)
		Me.fraSave.PerformLayout()
		Me.mnuPopup_File.ResumeLayout(False)
		Me.pnlDesign.ResumeLayout(False)
		Me.mnuPopupPanel.ResumeLayout(False)
		Me.pnlType.ResumeLayout(False)
		Me.pnlLabel4.ResumeLayout(False)
		Me.pnlLabel4.PerformLayout()
		CType(Me.outsidePic_4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlSideLabel.ResumeLayout(False)
		Me.pnlSideLabel.PerformLayout()
		Me.pnlLabel0.ResumeLayout(False)
		Me.pnlLabel0.PerformLayout()
		CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlLabel1.ResumeLayout(False)
		Me.pnlLabel1.PerformLayout()
		CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlLabel2.ResumeLayout(False)
		Me.pnlLabel2.PerformLayout()
		CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlLabel3.ResumeLayout(False)
		Me.pnlLabel3.PerformLayout()
		CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.InsidePanel_raceway.ResumeLayout(False)
		Me.OutsidePanel_raceway.ResumeLayout(False)
		Me.InsidePanel_3.ResumeLayout(False)
		Me.OutsidePanel_0.ResumeLayout(False)
		Me.OutsideR.ResumeLayout(False)
		Me.InsidePanel_0.ResumeLayout(False)
		Me.InsideR.ResumeLayout(False)
		Me.pnlTopTrim.ResumeLayout(False)
		Me.pnlTopTrim.PerformLayout()
		CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
		Me.picHeightBox.ResumeLayout(False)
		Me.picHeightBox.PerformLayout()
		Me.Tab_Page6.ResumeLayout(False)
		Me.TabPage13.ResumeLayout(False)
		Me.TabPage13.PerformLayout()
		CType(Me.Ex_AddFrame6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AddFrame3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AddFrame5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AddFrame4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AddFrame2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AddFrame1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AddFrame0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page9.ResumeLayout(False)
		Me.TabPage25.ResumeLayout(False)
		Me.TabPage25.PerformLayout()
		CType(Me.Ex_Baseboard3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Baseboard2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Baseboard1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page12.ResumeLayout(False)
		Me.TabPage6.ResumeLayout(False)
		Me.TabPage6.PerformLayout()
		CType(Me.Painted2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Painted1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Painted0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page0.ResumeLayout(False)
		Me.TabPage21.ResumeLayout(False)
		Me.TabPage21.PerformLayout()
		CType(Me.Ex_wood6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_wood5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_wood4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_wood3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_wood2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_wood1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_wood0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage2.ResumeLayout(False)
		Me.TabPage2.PerformLayout()
		CType(Me.Ex_Laminate6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Laminate5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Laminate4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Laminate3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Laminate2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Laminate1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Laminate0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page7.ResumeLayout(False)
		Me.TabPage15.ResumeLayout(False)
		Me.TabPage15.PerformLayout()
		CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page10.ResumeLayout(False)
		Me.TabPage11.ResumeLayout(False)
		Me.TabPage11.PerformLayout()
		CType(Me.Ex_Perforated, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page3.ResumeLayout(False)
		Me.TabPage18.ResumeLayout(False)
		Me.TabPage18.PerformLayout()
		CType(Me.Ex_Whiteboard4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Whiteboard3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Whiteboard2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Whiteboard1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page2.ResumeLayout(False)
		Me.TabPage14.ResumeLayout(False)
		Me.TabPage14.PerformLayout()
		CType(Me.Ex_Accessory1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Accessory0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page8.ResumeLayout(False)
		Me.TabPage10.ResumeLayout(False)
		Me.TabPage10.PerformLayout()
		CType(Me.Ex_Architectural6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Architectural5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Architectural2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Architectural1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage8.ResumeLayout(False)
		Me.TabPage8.PerformLayout()
		CType(Me.Ex_Architectural8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Architectural7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Architectural4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Architectural3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page5.ResumeLayout(False)
		Me.tbModular.ResumeLayout(False)
		Me.tbModular.PerformLayout()
		CType(Me.paneloptions0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MPR_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MPR_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MPR_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MPR_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MPR_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MP_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MP_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MP_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MP_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_MP_1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tbSuper.ResumeLayout(False)
		Me.tbSuper.PerformLayout()
		CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_SR4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_SR2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_SR3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_SR0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_SR1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_S4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_S2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_S3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_S1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_BaseFrame_S0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page1.ResumeLayout(False)
		Me.tbAcoustic.ResumeLayout(False)
		Me.tbAcoustic.PerformLayout()
		CType(Me.Ex_Acoustic4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Acoustic1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Acoustic0, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage4.ResumeLayout(False)
		Me.TabPage4.PerformLayout()
		CType(Me.Ex_Tackable, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page4.ResumeLayout(False)
		Me.TabPage23.ResumeLayout(False)
		Me.TabPage23.PerformLayout()
		CType(Me.Ex_Power3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage3.ResumeLayout(False)
		Me.TabPage3.PerformLayout()
		CType(Me.Ex_AccessDoor3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AccessDoor4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AccessDoor1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_AccessDoor2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab_Page11.ResumeLayout(False)
		Me.tabSingleGlazed.ResumeLayout(False)
		Me.tabSingleGlazed.PerformLayout()
		CType(Me.Ex_Glazed10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tabDoubleGlazed.ResumeLayout(False)
		Me.tabDoubleGlazed.PerformLayout()
		CType(Me.Ex_GlazedD20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Glazed11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage22.ResumeLayout(False)
		Me.TabPage22.PerformLayout()
		CType(Me.Ex_Open2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ex_Open1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.mnuMain.ResumeLayout(False)
		Me.mnuMain.PerformLayout()
		Me.MnuToolBar.ResumeLayout(False)
		Me.MnuToolBar.PerformLayout()
		Me.StatusBar.ResumeLayout(False)
		Me.StatusBar.PerformLayout()
		Me.mnuPopupTile.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
