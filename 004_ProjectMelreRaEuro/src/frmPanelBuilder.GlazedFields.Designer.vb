Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Glazed6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Glazed3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Glazed5 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Glazed2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_GlazedSymmetric6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_GlazedSymmetric3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Ex_GlazedSymmetric8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_GlazedSymmetric5 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_GlazedSymmetric2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazed24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazed15 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_ArchGlazed30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedSymmetric30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedSymmetric15 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_ArchGlazedSymmetric24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label

End Class
