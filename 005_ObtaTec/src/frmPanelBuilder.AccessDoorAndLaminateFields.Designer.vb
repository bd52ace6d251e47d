Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_AccessDoor_ADH As GaldaLinPAD
    Friend WithEvents Ex_AccessDoor__AD As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_AccessDoor_AED As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_AccessDoor_AEC As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_AccessDoor_APC As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_AccessDoor_APD As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_CableModule As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Accessory2 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Accessory4 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Accessory6 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Accessory8 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Grill14 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Grill4 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate4 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate3 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate1 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate2 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate6 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate13 As ObtaTec.GaldaLinPAD
    Friend WithEvents Ex_Laminate12 As ObtaTec.GaldaLinPAD

End Class
