''' <summary>
''' Asks for a name for a special element, keeps it in uppercase, and returns it through the shared
''' SpecialTileName together with the UseSpecialName check box state.
''' </summary>
Public Class frmInput

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' A blank or whitespace-only name keeps the form open, so OK is the only path that writes
        ' a non-empty name back.
        If Trim(txtInput.Text) = "" Then
            MsgBox("Please Enter Name for the Special Element.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            SpecialTileName = Trim(txtInput.Text)
        End If

        Close()
    End Sub

    Private Sub txtInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        ' Assigning Text moves the caret to the start, so the saved position is restored for typing.
        Dim pos As Integer = txtInput.SelectionStart
        txtInput.Text = UCase(txtInput.Text)
        txtInput.SelectionStart = pos
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        SpecialTileName = ""
        Close()
    End Sub

    Private Sub chkName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkName.Click
        UseSpecialName = chkName.Checked
    End Sub

    Private Sub frmInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkName.Checked = UseSpecialName
        With txtInput
            .Text = UCase(SpecialTileName)
            ' Cleared right after pre-filling, so closing without OK leaves it empty, just as
            ' Cancel does.
            SpecialTileName = ""
            .Focus()
        End With
    End Sub
End Class
