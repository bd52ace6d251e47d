''' <summary>
''' Runs Main() on load, then closes this form.
''' </summary>
Public Class frmStart

    Private Sub frmStart_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Main()
        Me.Close()
    End Sub
End Class
