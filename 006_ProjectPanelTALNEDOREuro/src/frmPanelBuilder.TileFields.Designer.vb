Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuCatalogView_Tile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInsertTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTileProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Painted2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Painted1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Ex_Painted0 As System.Windows.Forms.PictureBox
    Public WithEvents Label116 As System.Windows.Forms.Label
    Public WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_S4 As System.Windows.Forms.PictureBox
    Public WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_S2 As System.Windows.Forms.PictureBox
    Public WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_S3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_S1 As System.Windows.Forms.PictureBox
    Public WithEvents Label120 As System.Windows.Forms.Label
    Public WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Tstpad8 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad9 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad10 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad11 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad12 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad13 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad14 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad6 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad7 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad4 As ProjectPanelTALNEDOR_Euro.TSTPAD
    Friend WithEvents Tstpad5 As ProjectPanelTALNEDOR_Euro.TSTPAD
End Class
