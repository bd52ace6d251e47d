''' <summary>
''' Two-button dialog that records which button closed it in the shared Cancel flag; on close,
''' unless Cancel is True, ReplaceExistingFile copies optReplace's state. Closing it any other way
''' leaves Cancel unchanged.
''' </summary>
Public Class frmPrompt

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Cancel = True
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Cancel = False
        Me.Close()
    End Sub

    Private Sub frmPrompt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Cancel = False Then
            If optReplace.Checked = True Then
                ReplaceExistingFile = True
            Else
                ReplaceExistingFile = False
            End If
        End If
    End Sub
End Class
