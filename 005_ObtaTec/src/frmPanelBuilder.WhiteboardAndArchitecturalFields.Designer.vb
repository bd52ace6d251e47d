Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_ArchitecturalB_ED As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Architectural4_EC As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Architectural4_ED As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_ArchitecturalB_PC As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_ArchitecturalB_PD As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Architectural4_PC As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Architectural4_PD As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Whiteboard9 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Whiteboard8 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Whiteboard7 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Whiteboard6 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Whiteboard4 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Whiteboard5 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Whiteboard3 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Acoustic13 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Acoustic12 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Acoustic10 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Acoustic11 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Acoustic8 As ObtaTec.GaldaLinPAD
End Class
