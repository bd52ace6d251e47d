Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_WhiteboardNO10 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_WhiteboardNO8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Whiteboard5 As ProjectMelreRa_Euro.TormeNex
    Protected WithEvents mnuPopupPanel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuCPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCatalogView_Panel As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCRemoveTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCClearAllElements As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCClearAll As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCMatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCMatchOutside2Inside As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ex_WhiteboardNO6 As ProjectMelreRa_Euro.TormeNex

    Friend WithEvents Ex_Whiteboard10 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Whiteboard8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage

    Friend WithEvents Ex_Architectural_corridor12 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Architectural_corridor10 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Architectural_corridor8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Architectural_corridor6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Architectural_corridor5 As ProjectMelreRa_Euro.TormeNex

    Friend WithEvents Ex_Architectural_corridor3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Architectural_corridor2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Architectural_corridor1 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Architectural_corridor0 As ProjectMelreRa_Euro.TormeNex


    Friend WithEvents Label247 As System.Windows.Forms.Label

End Class
