Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Laminate3
        '
        Me.Ex_Laminate3.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Laminate3.PartNumber = Nothing
        Me.Ex_Laminate3.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Laminate3.Picture = Nothing
        Me.Ex_Laminate3.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Laminate3.Placeable = GaldaLinPAD.PlacementConstants.Place_Default
        Me.Ex_Laminate3.Placed = False
        Me.Ex_Laminate3.PlacedLeft = 0
        Me.Ex_Laminate3.PlacedLevel = 0
        Me.Ex_Laminate3.PlacedLocation = GaldaLinPAD.PanelLocations.PanelOutside
        Me.Ex_Laminate3.PlacedTop = 0
        Me.Ex_Laminate3.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Laminate3.StackOnLevel = 0
        Me.Ex_Laminate3.TabIndex = 133
        Me.Ex_Laminate3.Tag = "3"
        Me.Ex_Laminate3.TileBottom = 0
        Me.Ex_Laminate3.TileHeight = GaldaLinPAD.TileHeights.TH_30
        Me.Ex_Laminate3.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Laminate3.VeritcalPosition = 0
        Me.Ex_Laminate3.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Laminate2
        '
        Me.Ex_Laminate2.ACADColor = "999"
        Me.Ex_Laminate2.ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
        Me.Ex_Laminate2.BackColor = System.Drawing.Color.BurlyWood
        Me.Ex_Laminate2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Laminate2.ButtonColor = System.Drawing.Color.BurlyWood
        Me.Ex_Laminate2.Caption = Nothing
        Me.Ex_Laminate2.Complete = False
        Me.Ex_Laminate2.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Laminate2.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Laminate2.Imported = False
        Me.Ex_Laminate2.Index = 0
        Me.Ex_Laminate2.Level = 0
        Me.Ex_Laminate2.Location = New System.Drawing.Point(14, 107)
        Me.Ex_Laminate2.Name = "Ex_Laminate2"
        Me.Ex_Laminate2.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Laminate2.PartNumber = Nothing
        Me.Ex_Laminate2.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Laminate2.Picture = Nothing
        Me.Ex_Laminate2.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Laminate2.Placeable = GaldaLinPAD.PlacementConstants.Place_Default
        Me.Ex_Laminate2.Placed = False
        Me.Ex_Laminate2.PlacedLeft = 0
        Me.Ex_Laminate2.PlacedLevel = 0
        Me.Ex_Laminate2.PlacedLocation = GaldaLinPAD.PanelLocations.PanelOutside
        Me.Ex_Laminate2.PlacedTop = 0
        Me.Ex_Laminate2.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Laminate2.StackOnLevel = 0
        Me.Ex_Laminate2.TabIndex = 132
        Me.Ex_Laminate2.Tag = "2"
        Me.Ex_Laminate2.TileBottom = 0
        Me.Ex_Laminate2.TileHeight = GaldaLinPAD.TileHeights.TH_15
        Me.Ex_Laminate2.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Laminate2.VeritcalPosition = 0
        Me.Ex_Laminate2.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Laminate1
        '
        Me.Ex_Laminate1.ACADColor = "999"
        Me.Ex_Laminate1.ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
        Me.Ex_Laminate1.BackColor = System.Drawing.Color.BurlyWood
        Me.Ex_Laminate1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Laminate1.ButtonColor = System.Drawing.Color.BurlyWood
        Me.Ex_Laminate1.Caption = Nothing
        Me.Ex_Laminate1.Complete = False
        Me.Ex_Laminate1.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Laminate1.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Laminate1.Imported = False
        Me.Ex_Laminate1.Index = 0
        Me.Ex_Laminate1.Level = 0
        Me.Ex_Laminate1.Location = New System.Drawing.Point(14, 33)
        Me.Ex_Laminate1.Name = "Ex_Laminate1"
        Me.Ex_Laminate1.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Laminate1.PartNumber = Nothing
        Me.Ex_Laminate1.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Laminate1.Picture = Nothing
        Me.Ex_Laminate1.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Laminate1.Placeable = GaldaLinPAD.PlacementConstants.Place_Default
        Me.Ex_Laminate1.Placed = False
        Me.Ex_Laminate1.PlacedLeft = 0
        Me.Ex_Laminate1.PlacedLevel = 0
        Me.Ex_Laminate1.PlacedLocation = GaldaLinPAD.PanelLocations.PanelOutside
        Me.Ex_Laminate1.PlacedTop = 0
        Me.Ex_Laminate1.Size = New System.Drawing.Size(115, 19)
        Me.Ex_Laminate1.StackOnLevel = 0
        Me.Ex_Laminate1.TabIndex = 131
        Me.Ex_Laminate1.Tag = "1"
        Me.Ex_Laminate1.TileBottom = 0
        Me.Ex_Laminate1.TileHeight = GaldaLinPAD.TileHeights.TH_16
        Me.Ex_Laminate1.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Laminate1.VeritcalPosition = 0
        Me.Ex_Laminate1.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Laminate14
        '
        Me.Ex_Laminate14.ACADColor = "999"
        Me.Ex_Laminate14.ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
        Me.Ex_Laminate14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_Laminate14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Laminate14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_Laminate14.Caption = Nothing
        Me.Ex_Laminate14.Complete = False
        Me.Ex_Laminate14.FinishStyle = GaldaLinPAD.TileFinishStyles.None
        Me.Ex_Laminate14.GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
        Me.Ex_Laminate14.Imported = False
        Me.Ex_Laminate14.Index = 0
        Me.Ex_Laminate14.Level = 0
        Me.Ex_Laminate14.Location = New System.Drawing.Point(14, 33)
        Me.Ex_Laminate14.Name = "Ex_Laminate14"
        Me.Ex_Laminate14.PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        Me.Ex_Laminate14.PartNumber = Nothing
        Me.Ex_Laminate14.Patterns = GaldaLinPAD.TilePatterns.None
        Me.Ex_Laminate14.Picture = Nothing
        Me.Ex_Laminate14.Place_Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Laminate14.Placeable = GaldaLinPAD.PlacementConstants.Place_Default
        Me.Ex_Laminate14.Placed = False
        Me.Ex_Laminate14.PlacedLeft = 0
        Me.Ex_Laminate14.PlacedLevel = 0
        Me.Ex_Laminate14.PlacedLocation = GaldaLinPAD.PanelLocations.PanelOutside
        Me.Ex_Laminate14.PlacedTop = 0
        Me.Ex_Laminate14.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Laminate14.StackOnLevel = 0
        Me.Ex_Laminate14.TabIndex = 137
        Me.Ex_Laminate14.Tag = "14"
        Me.Ex_Laminate14.TileBottom = 0
        Me.Ex_Laminate14.TileHeight = GaldaLinPAD.TileHeights.TH_66
        Me.Ex_Laminate14.Type = GaldaLinPAD.TileTypes.None_PT
        Me.Ex_Laminate14.VeritcalPosition = 0
        Me.Ex_Laminate14.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(858, 522)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.ToolBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = DirectCast(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GARDAVAN Euro COM DLL"
        Me.TopMost = True
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ToolBar.ResumeLayout(False)
        Me.ToolBar.PerformLayout()
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.pnlRacewayCover.ResumeLayout(False)
        Me.pnlRacewayCover.PerformLayout()
        CType(Me.picRacewayCover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        CType(Me.Ex_Glazed_AS_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AS_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AS_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AD_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AD_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed_AD_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuPopupTile.ResumeLayout(False)
        Me.pnlGroup.ResumeLayout(False)
        Me.pnlProperty.ResumeLayout(False)
        Me.pnlProperty.PerformLayout()
        Me.tlbPanelType.ResumeLayout(False)
        Me.tlbPanelType.PerformLayout()
        Me.pnlDesign.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlType.PerformLayout()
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
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.Tab_Page7.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page1.ResumeLayout(False)
        Me.Acoustic.ResumeLayout(False)
        Me.Acoustic.PerformLayout()
        Me.ABase.ResumeLayout(False)
        Me.ABase.PerformLayout()
        Me.Tab_Page9.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.Tab_Page2.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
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
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        CType(Me.Ex_Open, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page4.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Tab_Page0.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Tab_Page10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
