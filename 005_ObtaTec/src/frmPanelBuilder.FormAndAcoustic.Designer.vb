Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Acoustic6
        '
        Me.Ex_Acoustic6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Acoustic6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic6.Caption = Nothing
        Me.Ex_Acoustic6.Complete = False
        Me.Ex_Acoustic6.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Acoustic6.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Acoustic6.Imported = False
        Me.Ex_Acoustic6.Index = CType(0, Short)
        Me.Ex_Acoustic6.Level = CType(0, Short)
        Me.Ex_Acoustic6.Location = New System.Drawing.Point(145, 121)
        Me.Ex_Acoustic6.Name = "Ex_Acoustic6"
        Me.Ex_Acoustic6.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic6.PartNumber = Nothing
        Me.Ex_Acoustic6.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Acoustic6.Picture = Nothing
        Me.Ex_Acoustic6.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic6.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic6.Placed = False
        Me.Ex_Acoustic6.PlacedLeft = 0
        Me.Ex_Acoustic6.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic6.PlacedLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic6.PlacedTop = 0
        Me.Ex_Acoustic6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic6.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic6.TabIndex = 148
        Me.Ex_Acoustic6.Tag = "6"
        Me.Ex_Acoustic6.TileBottom = 0
        Me.Ex_Acoustic6.TileHeight = GaldaLinPAD.TileHeights.TH_61
        Me.Ex_Acoustic6.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic6.VeritcalPosition = 0
        Me.Ex_Acoustic6.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Acoustic1
        '
        Me.Ex_Acoustic1.ACADColor = "999"
        Me.Ex_Acoustic1.ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
        Me.Ex_Acoustic1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Acoustic1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic1.Caption = Nothing
        Me.Ex_Acoustic1.Complete = False
        Me.Ex_Acoustic1.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Acoustic1.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Acoustic1.Imported = False
        Me.Ex_Acoustic1.Index = CType(0, Short)
        Me.Ex_Acoustic1.Level = CType(0, Short)
        Me.Ex_Acoustic1.Location = New System.Drawing.Point(14, 33)
        Me.Ex_Acoustic1.Name = "Ex_Acoustic1"
        Me.Ex_Acoustic1.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic1.PartNumber = Nothing
        Me.Ex_Acoustic1.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Acoustic1.Picture = Nothing
        Me.Ex_Acoustic1.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic1.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic1.Placed = False
        Me.Ex_Acoustic1.PlacedLeft = 0
        Me.Ex_Acoustic1.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic1.PlacedLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic1.PlacedTop = 0
        Me.Ex_Acoustic1.Size = New System.Drawing.Size(115, 19)
        Me.Ex_Acoustic1.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic1.TabIndex = 147
        Me.Ex_Acoustic1.Tag = "1"
        Me.Ex_Acoustic1.TileBottom = 0
        Me.Ex_Acoustic1.TileHeight = GaldaLinPAD.TileHeights.TH_16
        Me.Ex_Acoustic1.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic1.VeritcalPosition = 0
        Me.Ex_Acoustic1.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Acoustic2
        '
        Me.Ex_Acoustic2.ACADColor = "999"
        Me.Ex_Acoustic2.ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
        Me.Ex_Acoustic2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Acoustic2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic2.Caption = Nothing
        Me.Ex_Acoustic2.Complete = False
        Me.Ex_Acoustic2.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Acoustic2.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Acoustic2.Imported = False
        Me.Ex_Acoustic2.Index = CType(0, Short)
        Me.Ex_Acoustic2.Level = CType(0, Short)
        Me.Ex_Acoustic2.Location = New System.Drawing.Point(14, 107)
        Me.Ex_Acoustic2.Name = "Ex_Acoustic2"
        Me.Ex_Acoustic2.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic2.PartNumber = Nothing
        Me.Ex_Acoustic2.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Acoustic2.Picture = Nothing
        Me.Ex_Acoustic2.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic2.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic2.Placed = False
        Me.Ex_Acoustic2.PlacedLeft = 0
        Me.Ex_Acoustic2.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic2.PlacedLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic2.PlacedTop = 0
        Me.Ex_Acoustic2.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic2.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic2.TabIndex = 146
        Me.Ex_Acoustic2.Tag = "2"
        Me.Ex_Acoustic2.TileBottom = 0
        Me.Ex_Acoustic2.TileHeight = GaldaLinPAD.TileHeights.TH_15
        Me.Ex_Acoustic2.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic2.VeritcalPosition = 0
        Me.Ex_Acoustic2.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Acoustic3
        '
        Me.Ex_Acoustic3.ACADColor = "999"
        Me.Ex_Acoustic3.ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
        Me.Ex_Acoustic3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Acoustic3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic3.Caption = Nothing
        Me.Ex_Acoustic3.Complete = False
        Me.Ex_Acoustic3.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Acoustic3.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Acoustic3.Imported = False
        Me.Ex_Acoustic3.Index = CType(0, Short)
        Me.Ex_Acoustic3.Level = CType(0, Short)
        Me.Ex_Acoustic3.Location = New System.Drawing.Point(14, 180)
        Me.Ex_Acoustic3.Name = "Ex_Acoustic3"
        Me.Ex_Acoustic3.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic3.PartNumber = Nothing
        Me.Ex_Acoustic3.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Acoustic3.Picture = Nothing
        Me.Ex_Acoustic3.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic3.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic3.Placed = False
        Me.Ex_Acoustic3.PlacedLeft = 0
        Me.Ex_Acoustic3.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic3.PlacedLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic3.PlacedTop = 0
        Me.Ex_Acoustic3.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Acoustic3.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic3.TabIndex = 145
        Me.Ex_Acoustic3.Tag = "3"
        Me.Ex_Acoustic3.TileBottom = 0
        Me.Ex_Acoustic3.TileHeight = GaldaLinPAD.TileHeights.TH_30
        Me.Ex_Acoustic3.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic3.VeritcalPosition = 0
        Me.Ex_Acoustic3.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Acoustic4
        '
        Me.Ex_Acoustic4.ACADColor = "999"
        Me.Ex_Acoustic4.ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
        Me.Ex_Acoustic4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Acoustic4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic4.Caption = Nothing
        Me.Ex_Acoustic4.Complete = False
        Me.Ex_Acoustic4.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Acoustic4.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Acoustic4.Imported = False
        Me.Ex_Acoustic4.Index = CType(0, Short)
        Me.Ex_Acoustic4.Level = CType(0, Short)
        Me.Ex_Acoustic4.Location = New System.Drawing.Point(14, 271)
        Me.Ex_Acoustic4.Name = "Ex_Acoustic4"
        Me.Ex_Acoustic4.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic4.PartNumber = Nothing
        Me.Ex_Acoustic4.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Acoustic4.Picture = Nothing
        Me.Ex_Acoustic4.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic4.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic4.Placed = False
        Me.Ex_Acoustic4.PlacedLeft = 0
        Me.Ex_Acoustic4.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic4.PlacedLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic4.PlacedTop = 0
        Me.Ex_Acoustic4.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic4.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic4.TabIndex = 144
        Me.Ex_Acoustic4.Tag = "4"
        Me.Ex_Acoustic4.TileBottom = 0
        Me.Ex_Acoustic4.TileHeight = GaldaLinPAD.TileHeights.TH_38
        Me.Ex_Acoustic4.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic4.VeritcalPosition = 0
        Me.Ex_Acoustic4.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Acoustic14
        '
        Me.Ex_Acoustic14.ACADColor = "999"
        Me.Ex_Acoustic14.ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
        Me.Ex_Acoustic14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Acoustic14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic14.Caption = Nothing
        Me.Ex_Acoustic14.Complete = False
        Me.Ex_Acoustic14.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Acoustic14.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Acoustic14.Imported = False
        Me.Ex_Acoustic14.Index = CType(0, Short)
        Me.Ex_Acoustic14.Level = CType(0, Short)
        Me.Ex_Acoustic14.Location = New System.Drawing.Point(14, 33)
        Me.Ex_Acoustic14.Name = "Ex_Acoustic14"
        Me.Ex_Acoustic14.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic14.PartNumber = Nothing
        Me.Ex_Acoustic14.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Acoustic14.Picture = Nothing
        Me.Ex_Acoustic14.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic14.Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
        Me.Ex_Acoustic14.Placed = False
        Me.Ex_Acoustic14.PlacedLeft = 0
        Me.Ex_Acoustic14.PlacedLevel = CType(0, Short)
        Me.Ex_Acoustic14.PlacedLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Acoustic14.PlacedTop = 0
        Me.Ex_Acoustic14.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Acoustic14.StackOnLevel = CType(0, Short)
        Me.Ex_Acoustic14.TabIndex = 149
        Me.Ex_Acoustic14.Tag = "14"
        Me.Ex_Acoustic14.TileBottom = 0
        Me.Ex_Acoustic14.TileHeight = GaldaLinPAD.TileHeights.TH_66
        Me.Ex_Acoustic14.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Acoustic14.VeritcalPosition = 0
        Me.Ex_Acoustic14.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(860, 524)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.ToolBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1 GARDAVAN Euro"
        Me.TopMost = True
        Me.pnlGroup.ResumeLayout(False)
        Me.pnlProperty.ResumeLayout(False)
        Me.pnlProperty.PerformLayout()
        Me.tlbPanelType.ResumeLayout(False)
        Me.tlbPanelType.PerformLayout()
        Me.pnlDesign.ResumeLayout(False)
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlType.PerformLayout()
        Me.pnlRacewayCover.ResumeLayout(False)
        Me.pnlRacewayCover.PerformLayout()
        CType(Me.picRacewayCover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel4.ResumeLayout(False)
        Me.pnlLablel4.PerformLayout()
        CType(Me.outsidePic_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel0.ResumeLayout(False)
        Me.pnlLablel0.PerformLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel1.ResumeLayout(False)
        Me.pnlLablel1.PerformLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel2.ResumeLayout(False)
        Me.pnlLablel2.PerformLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel3.ResumeLayout(False)
        Me.pnlLablel3.PerformLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSideLabel.ResumeLayout(False)
        Me.pnlSideLabel.PerformLayout()
        Me.InsidePanel_raceway.ResumeLayout(False)
        Me.OutsidePanel_raceway.ResumeLayout(False)
        Me.InsidePanel_0.ResumeLayout(False)
        Me.InsideR.ResumeLayout(False)
        Me.OutsidePanel_0.ResumeLayout(False)
        Me.OutsideR.ResumeLayout(False)
        Me.pnlTopTrim.ResumeLayout(False)
        Me.pnlTopTrim.PerformLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.Tab_Page5.ResumeLayout(False)
        Me.tbStandard.ResumeLayout(False)
        Me.tbStandard.PerformLayout()
        CType(Me.PanelOptions4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPower.ResumeLayout(False)
        Me.tbPower.PerformLayout()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbModular.ResumeLayout(False)
        Me.tbModular.PerformLayout()
        CType(Me.Paneloptions3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_MP_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_MP_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_MP_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_MP_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSuper.ResumeLayout(False)
        Me.tbSuper.PerformLayout()
        CType(Me.Paneloptions0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_X_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_X_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_X_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_X_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page12.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.Tab_Page10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Tab_Page9.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.Tab_Page11.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        CType(Me.Ex_Glazed_Centered7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_Centered12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        CType(Me.Ex_Glazed_Double4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        CType(Me.Ex_Glazed_AS_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AS_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AS_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AD_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AD_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AD_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        CType(Me.Ex_Open, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page2.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Tab_Page0.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Tab_Page4.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Tab_Page7.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.Tab_Page6.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.Ex_AddFrame_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Ex_AddFrame_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.Ex_AddFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.Tab_Page1.ResumeLayout(False)
        Me.Acoustic.ResumeLayout(False)
        Me.Acoustic.PerformLayout()
        Me.ABase.ResumeLayout(False)
        Me.ABase.PerformLayout()
        Me.mnuPopupTile.ResumeLayout(False)
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolBar.ResumeLayout(False)
        Me.ToolBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
