Imports ProjectMelreRa_Euro
Namespace Global.ProjectPanelRenneNia
Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Acoustic3 As TormeNex
    Friend WithEvents Ex_Acoustic2 As TormeNex
    Friend WithEvents Ex_Acoustic1 As TormeNex
    Friend WithEvents Ex_Acoustic0 As TormeNex
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlushCW29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlushCW41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlush35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_FloorFlush29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_FloorFlush20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlush41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents TabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Fabric_FloorFlush35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlush29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlush41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlush20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Fabric12 As ProjectPanelRenneNia.TormeNex
End Class
End Namespace
