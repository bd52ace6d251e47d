Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuImport_Express As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImport_SIF As ToolStripMenuItem
    Friend WithEvents mnuImport_Project As ToolStripMenuItem
    Friend WithEvents mnuView As ToolStripMenuItem
    Friend WithEvents mnuPN As ToolStripMenuItem
    Friend WithEvents Ex_DoubleGlazed3 As TormeNex
    Friend WithEvents Label26 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Ex_DoubleGlazed8 As TormeNex
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Ex_DoubleGlazed6 As TormeNex
    Friend WithEvents Ex_DoubleGlazed5 As TormeNex
    Friend WithEvents Label16 As Label
    Friend WithEvents Ex_DoubleGlazed2 As TormeNex
    Friend WithEvents TabPage34 As TabPage
    Friend WithEvents TabPage33 As TabPage
    Friend WithEvents TabPage32 As TabPage
End Class
