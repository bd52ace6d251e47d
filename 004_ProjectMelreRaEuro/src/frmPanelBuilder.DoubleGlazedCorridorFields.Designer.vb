Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabG_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_DoubleGlazedCorridor8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_DoubleGlazedCorridor5 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_DoubleGlazedCorridor2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents TabG_3 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleArchGlazedSymmetric15 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_DoubleArchGlazedSymmetric24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TabG_13 As System.Windows.Forms.RadioButton
    Friend WithEvents Ex_DoubleArchGlazedSymmetric30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents TabG_14 As System.Windows.Forms.RadioButton
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents TabG_12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleArchGlazed24 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_ArchDoubleGlazedCorridor15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_GlasedCorridor2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchDoubleGlazedCorridor24 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchDoubleGlazedCorridor30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stbFormate As System.Windows.Forms.ToolStripStatusLabel
End Class
