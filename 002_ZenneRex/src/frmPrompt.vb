''' <summary>
''' Asks whether a file of the same name is to be replaced. The answer is left in mDeclare's Cancel
''' and ReplaceExistingFile for the caller.
''' </summary>
Public Class frmPrompt

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Cancel = True
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Cancel = False
        ReplaceExistingFile = optReplace.Checked
        Me.Close()
    End Sub
End Class
