Imports System.Math

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Components"
    #Region "Samples"









#End Region

#End Region

End Class
