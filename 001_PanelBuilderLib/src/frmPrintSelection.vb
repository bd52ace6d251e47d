' Lets the user choose which panel type files (.pty) in the project folder to print. On load the
' checked list box is filled from the folder and the current panel type is pre-checked. OK copies
' the checked names into the shared SelectedTypes array, sets SelectedListIndex, TotalPanelType
' and bPrint, then closes the form. Cancel clears bPrint, while Reset and Check All uncheck or
' check every item.
Imports System.Windows.Forms

Public Class frmPrintSelection

    Private Sub frmPrintSelection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles MyBase.Load
        Dim iLoop As Integer
        Dim strTemp As String

        ' Sets the panel type form icon.
        Me.Icon = iconIcon

        ' Adds a list of panel types in the current project to the panel type checked list box.
        With chklstPanelType
            ' Dir with a pattern returns the first match and each later Dir() call returns the
            ' next one; the loop stops when an empty string is returned, which VB treats as equal
            ' to Nothing.
            strTemp = Dir(strTheProjectPath & "\*.pty")
            Do While strTemp <> Nothing
                .Items.Add(strTemp, False)
                strTemp = Dir()
                Application.DoEvents()
            Loop

            ' Set the current panel type in the checked list box.
            For iLoop = 0 To .Items.Count - 1
                ' With a current panel type, only the item named after it plus ".pty" is checked;
                ' with none, the first item is checked instead.
                If strPanelTypeName <> "" Then  ' Loop to check the panel type.
                    If CStr(.Items(iLoop)) = strPanelTypeName & ".pty" Then
                        .SetItemChecked(iLoop, True)
                    End If
                Else
                    .SetItemChecked(0, True)
                End If
            Next iLoop
        End With

    End Sub

    Private Sub bntOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles bntOK.Click
        Dim iLoop As Integer
        Dim bChecked As Boolean

        With Me.chklstPanelType
            For iLoop = 0 To .Items.Count - 1
                If .GetItemChecked(iLoop) = True Then
                    ' exist at least one item checked in checklist.
                    bChecked = True
                    Exit For
                End If
            Next

            If bChecked = False Then
                ' OK on the prompt keeps the form open for another choice; Cancel closes it
                ' without changing bPrint.
                If MsgBox("Please select panel type to print.", vbOKCancel, "Print panel type...") = vbCancel Then
                    Me.Visible = False
                    Me.Close()
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If

            ' Checked names are stored at their own list index, so unchecked slots stay Nothing.
            ' For example, with three items and items 0 and 2 checked, SelectedTypes(1) is
            ' Nothing, SelectedListIndex ends at 2, and TotalPanelType is 2, the last index.
            ReDim SelectedTypes(.Items.Count - 1)

            ' Assign the panel type to the panels.

            SelectedListIndex = 0
            With Me.chklstPanelType
                For iLoop = 0 To .Items.Count - 1
                    If .GetItemCheckState(iLoop) = CheckState.Checked Then
                        SelectedListIndex = SelectedListIndex + 1
                        SelectedTypes(iLoop) = .Items(iLoop)
                    End If
                Next iLoop
            End With

            TotalPanelType = .Items.Count - 1
        End With

        ' bPrint is only set to True here, after at least one type has been stored.
        bPrint = True
        Me.Visible = False
        Me.Close()

    End Sub

    Private Sub bntCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles bntCancel.Click
        bPrint = False
        Me.Visible = False
        Me.Close()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnReset.Click
        Dim iLoop As Integer

        With chklstPanelType
            For iLoop = 0 To .Items.Count - 1

                .SetItemChecked(iLoop, False)
            Next iLoop
        End With
    End Sub

    Private Sub btnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnCheckAll.Click
        Dim iLoop As Integer

        With chklstPanelType
            For iLoop = 0 To .Items.Count - 1

                .SetItemChecked(iLoop, True)
            Next iLoop
        End With
    End Sub
End Class
