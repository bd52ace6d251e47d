Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Laminate5 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural8 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural7 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural3 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page5 As System.Windows.Forms.TabControl
    Friend WithEvents tbModular As System.Windows.Forms.TabPage
    Friend WithEvents Ex_BaseFrame_MP_4 As System.Windows.Forms.PictureBox
    Friend WithEvents paneloptions0 As System.Windows.Forms.PictureBox
    Public WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_MP_2 As System.Windows.Forms.PictureBox
    Public WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_MP_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MP_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MP_1 As System.Windows.Forms.PictureBox
    Public WithEvents Label100 As System.Windows.Forms.Label
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents Label103 As System.Windows.Forms.Label
End Class
