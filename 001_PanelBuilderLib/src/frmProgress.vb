''' <summary>
''' Progress window whose Close button hides the form instead of closing it.
''' </summary>
Public Class frmProgress

    Private Sub bntClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntClose.Click
        Me.Hide()
    End Sub
End Class
