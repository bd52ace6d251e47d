Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Building Materials"

#End Region

End Class
