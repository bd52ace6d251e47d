''' <summary>
''' Asks whether to replace an existing file. Both buttons close the form and set the shared Cancel
''' flag. On close, the choice is copied into the shared ReplaceExistingFile only when Cancel is
''' False.
''' </summary>
Public Class frmPrompt

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        Cancel = True
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
        Cancel = False
    End Sub

    Private Sub frmPrompt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' When Cancel is True, ReplaceExistingFile keeps whatever value it had before.
        If Cancel = False Then
            If optReplace.Checked = True Then
                ReplaceExistingFile = True
            Else
                ReplaceExistingFile = False
            End If
        End If
    End Sub

    Private Sub frmPrompt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Removes the title bar close box so the dialog is answered through its buttons.
        RemoveCloseButton(Me)
    End Sub
End Class
