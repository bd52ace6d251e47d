Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Laminate10 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate11 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate8 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate9 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate5 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate7 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate14 As ObtaTec.GaldaLinPAD
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Painted13 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted12 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted10 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted11 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted8 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted9 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted5 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted7 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted6 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted1 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted2 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted3 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Painted4 As ObtaTec.GaldaLinPAD
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label

End Class
