Imports ProjectMelreRa_Euro
Namespace Global.ProjectPanelRenneNia
Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblAddOnNumber80B As System.Windows.Forms.Label
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Acoustic_Corridor8 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor6 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor5 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor3 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor2 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor1 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor0 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_AddFrame_80B As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblAddOnNumber30 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents lblAddOnNumber50 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_50 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_DoubleGlazedSym6 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_DoubleGlazedSym3 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazedSym8 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_DoubleGlazedSym5 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents Ex_DoubleGlazedSym2 As ProjectPanelRenneNia.TormeNex
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
End Class
End Namespace
