Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Accessory8 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Accessory6 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Accessory4 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Accessory2 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Grill14 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Grill4 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted13 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted12 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted11 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted10 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted9 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted8 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted7 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted6 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted5 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted4 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted3 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted2 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted1 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_Painted14 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_veneer13 As DorleFen.GaldaLinPAD
    Friend WithEvents Ex_veneer12 As DorleFen.GaldaLinPAD
End Class
