''' <summary>
''' Shows the shared project path in a label that behaves like a link. The label turns blue while
''' the pointer moves over it and black when the pointer leaves. Pressing a mouse button on it opens
''' that folder in Windows Explorer and closes the form.
''' </summary>
Public Class frmProjectExplorer

    Private Sub lblProjectPath_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblProjectPath.MouseMove
        lblProjectPath.ForeColor = Color.Blue
    End Sub

    Private Sub lblProjectPath_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblProjectPath.MouseLeave
        lblProjectPath.ForeColor = Color.Black
    End Sub

    Private Sub frmProjectExplorer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProjectPath.Text = strTheProjectPath
        ' The width is read after the text is set, so the form follows the label's size plus 20
        ' pixels.
        Me.Width = lblProjectPath.Width + 20
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub lblProjectPath_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblProjectPath.MouseDown
        Process.Start("explorer.exe", strTheProjectPath)
        Me.Close()
    End Sub
End Class
