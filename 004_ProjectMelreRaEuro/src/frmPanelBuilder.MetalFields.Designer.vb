Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Ex_MetalC1 As TormeNex
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Ex_MetalC12 As TormeNex
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Ex_Metal12 As TormeNex
    Friend WithEvents Ex_Metal10 As TormeNex
    Friend WithEvents ex_Metal_FS13 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Metal8 As TormeNex
    Friend WithEvents Ex_Metal6 As TormeNex
    Friend WithEvents Ex_Metal5 As TormeNex
    Friend WithEvents Ex_Metal3 As TormeNex
    Friend WithEvents Ex_Metal2 As TormeNex
    Friend WithEvents Ex_Metal0 As TormeNex
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_MetalC2 As TormeNex
    Friend WithEvents Ex_MetalC0 As TormeNex
    Friend WithEvents Ex_MetalC10 As TormeNex
    Friend WithEvents Ex_MetalC3 As TormeNex
    Friend WithEvents Ex_MetalC8 As TormeNex
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_WoodCorridor8 As TormeNex
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Ex_WoodCorridor5 As TormeNex
End Class
