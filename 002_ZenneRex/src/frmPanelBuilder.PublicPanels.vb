' Part of the form that declares two public Panel fields WithEvents, so Handles clauses can bind
' to their events.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_2 As System.Windows.Forms.Panel
#End Region

End Class
