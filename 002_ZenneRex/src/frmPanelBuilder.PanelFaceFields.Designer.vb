Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Ex_MetalC5 As ZenneRex.TormeNex
    Friend WithEvents ex_Metal_FS7 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FS11 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_MetalC6 As ZenneRex.TormeNex
    Friend WithEvents ex_Metal_FS9 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FSC11 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FSC7 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FSC9 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_FSC13 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents ex_Metal_FSC4 As System.Windows.Forms.PictureBox

End Class
