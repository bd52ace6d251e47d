Imports ProjectMelreRa_Euro
Namespace Global.ProjectPanelRenneNia
Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_WoodCorridor2 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_WoodCorridor6 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_WoodCorridor3 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_WoodCorridor1 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_WoodCorridor0 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood8 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood5 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Wood2 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood6 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood3 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents EX_Wood1 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_Wood0 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents Ex_Metal1 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_Standard5 As System.Windows.Forms.PictureBox
    Public WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label106 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Paneloptions3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Semi_Segmented3 As System.Windows.Forms.PictureBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Ex_Standard4 As System.Windows.Forms.PictureBox
End Class
End Namespace
