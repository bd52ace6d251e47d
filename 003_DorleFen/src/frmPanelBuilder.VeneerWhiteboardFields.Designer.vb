Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_veneer11 As GaldaLinPAD
    Friend WithEvents Ex_veneer10 As GaldaLinPAD
    Friend WithEvents Ex_veneer9 As GaldaLinPAD
    Friend WithEvents Ex_veneer8 As GaldaLinPAD
    Friend WithEvents Ex_veneer7 As GaldaLinPAD
    Friend WithEvents Ex_veneer6 As GaldaLinPAD
    Friend WithEvents Ex_veneer5 As GaldaLinPAD
    Friend WithEvents Ex_veneer4 As GaldaLinPAD
    Friend WithEvents Ex_veneer3 As GaldaLinPAD
    Friend WithEvents Ex_veneer2 As GaldaLinPAD
    Friend WithEvents Ex_veneer1 As GaldaLinPAD
    Friend WithEvents Ex_veneerBase14 As GaldaLinPAD
    Friend WithEvents Ex_Whiteboard9 As GaldaLinPAD
    Friend WithEvents Ex_Whiteboard8 As GaldaLinPAD
    Friend WithEvents Ex_Whiteboard7 As GaldaLinPAD
    Friend WithEvents Ex_Whiteboard6 As GaldaLinPAD
    Friend WithEvents Ex_Whiteboard5 As GaldaLinPAD
    Friend WithEvents Ex_Whiteboard4 As GaldaLinPAD
    Friend WithEvents Ex_Whiteboard3 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic1 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic13 As GaldaLinPAD
End Class
