Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Public WithEvents OutsidePanel_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlLablel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlLablel2 As System.Windows.Forms.Panel
    Friend WithEvents outsidePic_2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPanelOut2 As System.Windows.Forms.Label
    Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_3 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_raceway As System.Windows.Forms.Panel
    Friend WithEvents pnlLablel3 As System.Windows.Forms.Panel
    Friend WithEvents outsidePic_3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPanelOut3 As System.Windows.Forms.Label
    Public WithEvents InsidePanel_2 As System.Windows.Forms.Panel
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page9 As System.Windows.Forms.TabControl
    Friend WithEvents ex_Metal_FS4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_MetalC5 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents ex_Metal_FS7 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FS11 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_MetalC6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FS9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FSC11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FSC7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FSC9 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FSC13 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_FSC4 As System.Windows.Forms.PictureBox
End Class
