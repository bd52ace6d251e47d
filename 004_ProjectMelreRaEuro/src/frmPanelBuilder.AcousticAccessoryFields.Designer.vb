Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_Floor29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Arch_Floor_Corridor29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural_Floor41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Ex_Arch_Floor_Corridor41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_Floor20 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Arch_Floor_Corridor35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Ex_Arch_Floor_Corridor20 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Accessory3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Accessory2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Accessory0 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic12 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic10 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic5 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlushCW35 As System.Windows.Forms.PictureBox
    Friend WithEvents Acoustic As System.Windows.Forms.TabPage
End Class
