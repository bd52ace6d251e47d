Public Class frmMainMenu_TALNEDOREuro

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub frmMainMenu_TALNEDOREuro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set at load rather than in the designer; stops users resizing the window.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
    End Sub


End Class
