Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Fabric10 As TormeNex
    Friend WithEvents Ex_Fabric8 As TormeNex
    Friend WithEvents Ex_Fabric6 As TormeNex
    Friend WithEvents Ex_Fabric5 As TormeNex
    Friend WithEvents Ex_Fabric3 As TormeNex
    Friend WithEvents Ex_Fabric2 As TormeNex
    Friend WithEvents Ex_Fabric1 As TormeNex
    Friend WithEvents Ex_Fabric0 As TormeNex
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Fabric_Corridor12 As TormeNex
    Friend WithEvents Ex_Fabric_Corridor10 As TormeNex
    Friend WithEvents Ex_Fabric_Corridor8 As TormeNex
    Friend WithEvents Ex_Fabric_Corridor6 As TormeNex
    Friend WithEvents Ex_Fabric_Corridor5 As TormeNex
    Friend WithEvents Ex_Fabric_Corridor3 As TormeNex
    Friend WithEvents Ex_Fabric_Corridor2 As TormeNex
    Friend WithEvents Ex_Fabric_Corridor1 As TormeNex
    Friend WithEvents Ex_Fabric_Corridor0 As TormeNex
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
End Class
