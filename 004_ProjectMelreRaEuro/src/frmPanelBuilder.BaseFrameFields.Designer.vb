Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbSegmented As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Segmented5 As System.Windows.Forms.PictureBox
    Public WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Ex_Segmented4 As System.Windows.Forms.PictureBox
    Public WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Paneloptions0 As System.Windows.Forms.PictureBox
    Public WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Ex_Segmented2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Segmented3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Segmented0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Segmented1 As System.Windows.Forms.PictureBox
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents Label107 As System.Windows.Forms.Label
    Public WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents tbSemi_Seg As System.Windows.Forms.TabPage
    Friend WithEvents PanelOptions1 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Ex_Door As System.Windows.Forms.PictureBox
    Friend WithEvents PanelOptions2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Standard3 As System.Windows.Forms.PictureBox
    Friend WithEvents tbstandard As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Standard0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Standard1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Standard2 As System.Windows.Forms.PictureBox
    Public WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page5 As System.Windows.Forms.TabControl
    Friend WithEvents tbSegmentedrail As System.Windows.Forms.TabPage
    Friend WithEvents Ex_SegmentedRail3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SegmentedRail2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SegmentedRail1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SegmentedRail0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SegmentedRail5 As System.Windows.Forms.PictureBox
    Public WithEvents Label165 As System.Windows.Forms.Label
    Public WithEvents Label166 As System.Windows.Forms.Label
    Public WithEvents Label195 As System.Windows.Forms.Label
    Public WithEvents Label196 As System.Windows.Forms.Label
    Public WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents PanelOptions4 As System.Windows.Forms.PictureBox
    Public WithEvents Label48 As System.Windows.Forms.Label
End Class
