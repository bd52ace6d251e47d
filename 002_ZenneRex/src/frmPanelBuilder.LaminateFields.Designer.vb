Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents ex_Laminate_FS9 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Laminate_FS7 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Laminate_FSC4 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page13 As System.Windows.Forms.TabControl
    Friend WithEvents ex_Laminate_FSC7 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Laminate_FSC11 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Laminate_FSC9 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Laminate_FS11 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Laminate_FSC13 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents pnlSideLabel As System.Windows.Forms.Panel

End Class
