Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Acoustic9 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic5 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic7 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic6 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic1 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic2 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic3 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic4 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic14 As GaldaLinPAD
    Friend WithEvents Ex_Tackable13 As GaldaLinPAD
    Friend WithEvents Ex_Tackable12 As GaldaLinPAD
    Friend WithEvents Ex_Tackable10 As GaldaLinPAD
    Friend WithEvents Ex_Tackable11 As GaldaLinPAD
    Friend WithEvents Ex_Tackable8 As GaldaLinPAD
    Friend WithEvents Ex_Tackable9 As GaldaLinPAD
    Friend WithEvents Ex_Tackable5 As GaldaLinPAD
    Friend WithEvents Ex_Tackable7 As GaldaLinPAD
    Friend WithEvents Ex_Tackable6 As GaldaLinPAD
    Friend WithEvents Ex_Tackable2 As GaldaLinPAD
End Class
