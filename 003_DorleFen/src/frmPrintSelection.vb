''' <summary>
''' Lets the user choose which panel type files (.pty) in the project folder to print, and passes
''' the choice on through variables held outside this class. Load fills a checked list from the
''' folder and pre-checks the current panel type, or the first entry when none is set. OK copies the
''' checked names into SelectedTypes, records counts, sets bPrint and closes the form, while Cancel
''' clears bPrint.
''' </summary>
Public Class frmPrintSelection
    Dim SelectedTypeIndex As Integer

    Private Sub frmPrintSelection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim strTemp As String
        With Me.chklstPanelType
            ' Dir with a pattern returns the first matching file name, and each later Dir() call
            ' returns the next one. An empty string ends the loop.
            strTemp = Dir(strTheProjectPath & "\*.pty")
            While strTemp <> ""
                .Items.Add(strTemp, False)
                strTemp = Dir()
                Application.DoEvents()
            End While
            For i = 0 To .Items.Count - 1
                ' With no current panel type, item 0 is checked on every pass. With an empty list
                ' the loop never runs.
                If (strPanelTypeName <> "") Then
                    If (CStr(.Items(i)) = strPanelTypeName + ".pty") Then
                        .SetItemChecked(i, True)
                    End If
                Else
                    .SetItemChecked(0, True)
                End If
            Next
        End With
    End Sub

    Private Sub bntOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntOK.Click
        Dim bSelected As Boolean
        Dim i As Integer
        Dim bMsg As MsgBoxResult

        For i = 0 To Me.chklstPanelType.Items.Count - 1
            If (Me.chklstPanelType.GetItemChecked(i) = True) Then
                bSelected = True
                Exit For
            End If
        Next i

        If bSelected = False Then
            ' If the user answers OK, the dialog stays open so a type can be chosen.
            bMsg = MsgBox("Please select panel type to print.", MsgBoxStyle.OkCancel, "Print panel type...")
            If bMsg = MsgBoxResult.Cancel Then
                Me.Visible = False
                Me.Close()
            End If
        Else
            With Me.chklstPanelType
                'save the selected data
                ReDim SelectedTypes(.Items.Count - 1)
                SelectedListIndex = 0
                For i = 0 To .Items.Count - 1
                    If .GetItemCheckState(i) = CheckState.Checked Then
                        SelectedListIndex = SelectedListIndex + 1
                        SelectedTypes(i) = .Items.Item(i)
                    End If
                Next i
                ' This holds the last index, not the count, so 3 items give 2.
                TotalPanelType = .Items.Count - 1
                bPrint = True
                Me.Visible = False
                Me.Close()
            End With
        End If
    End Sub

    Private Sub bntCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntCancel.Click
        bPrint = False
        Me.Visible = False
        Me.Close()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim i As Integer
        For i = 0 To Me.chklstPanelType.Items.Count - 1
            Me.chklstPanelType.SetItemChecked(i, False)
        Next i
    End Sub

    Private Sub btnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAll.Click
        Dim i As Integer
        For i = 0 To Me.chklstPanelType.Items.Count - 1
            Me.chklstPanelType.SetItemChecked(i, True)
        Next i
    End Sub
End Class
