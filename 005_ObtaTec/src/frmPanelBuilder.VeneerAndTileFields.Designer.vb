Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents GaldaLinPAD1 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD2 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD3 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD4 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD5 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD6 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD7 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD8 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD9 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD10 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD11 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD12 As ObtaTec.GaldaLinPAD
    Friend WithEvents GaldaLinPAD13 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted14 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer13 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer12 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer10 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer11 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer8 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer9 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer5 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer7 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer6 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer1 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer2 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer3 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneer4 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_veneerBase14 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Architecturalb_EC As ObtaTec.GaldaLinPAD

End Class
