Imports ProjectMelreRa_Euro
Namespace Global.ProjectPanelRenneNia
Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlProperty As System.Windows.Forms.Panel
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    Friend WithEvents PropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents lblProperty As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents tlbPanelType As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSavePanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOpenPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreviewPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuDeleteType As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuRefreshType As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDesign As System.Windows.Forms.Panel
    Friend WithEvents pnlType As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlTopTrim As System.Windows.Forms.Panel
    Friend WithEvents lblTopTrimText As System.Windows.Forms.Label
    Friend WithEvents lblTopTrim As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_ArchGlazedCorridor15 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_ArchGlazedCorridor30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedCorridor24 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_AddFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlGroup As System.Windows.Forms.Panel
    Friend WithEvents Ex_AddFrame_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page6 As System.Windows.Forms.TabControl
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural14 As TormeNex
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_corridor14 As TormeNex
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Ex_WhiteboardNO14 As TormeNex
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard14 As TormeNex
    Friend WithEvents Label128 As System.Windows.Forms.Label
End Class
End Namespace
