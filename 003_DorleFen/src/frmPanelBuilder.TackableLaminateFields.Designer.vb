Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Laminate7 As GaldaLinPAD
    Friend WithEvents Ex_Laminate6 As GaldaLinPAD
    Friend WithEvents Ex_Laminate5 As GaldaLinPAD
    Friend WithEvents Ex_Laminate4 As GaldaLinPAD
    Friend WithEvents Ex_Laminate3 As GaldaLinPAD
    Friend WithEvents Ex_Laminate2 As GaldaLinPAD
    Friend WithEvents Ex_Laminate1 As GaldaLinPAD
    Friend WithEvents Ex_Laminate14 As GaldaLinPAD
    Friend WithEvents Ex_Tackable13 As GaldaLinPAD
    Friend WithEvents Ex_Tackable12 As GaldaLinPAD
    Friend WithEvents Ex_Tackable11 As GaldaLinPAD
    Friend WithEvents Ex_Tackable10 As GaldaLinPAD
    Friend WithEvents Ex_Tackable9 As GaldaLinPAD
    Friend WithEvents Ex_Tackable8 As GaldaLinPAD
    Friend WithEvents Ex_Tackable7 As GaldaLinPAD
    Friend WithEvents Ex_Tackable6 As GaldaLinPAD
    Friend WithEvents Ex_Tackable5 As GaldaLinPAD
    Friend WithEvents Ex_Tackable4 As GaldaLinPAD
    Friend WithEvents Ex_Tackable3 As GaldaLinPAD
    Friend WithEvents Ex_Tackable2 As GaldaLinPAD
End Class
