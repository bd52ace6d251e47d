Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents pnlAddOn As System.Windows.Forms.Panel
    Friend WithEvents KPO As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
End Class
