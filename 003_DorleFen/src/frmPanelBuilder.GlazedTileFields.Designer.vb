Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered7 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed_Centered4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered6 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed_Centered9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered11 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed_Centered8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered10 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed_Centered13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered12 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Double4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_AS_D As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_AS_C As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_AS_L As System.Windows.Forms.PictureBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_AD_D As System.Windows.Forms.PictureBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_AD_C As System.Windows.Forms.PictureBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
End Class
