' Handles the panel builder form's type toolbar, its property grid and the height of the type
' list. Toolbar clicks are routed by each item's Tag to save, open, preview, delete, refresh or
' select-all actions. These actions work through shared module state such as SelectedListIndex,
' SelectedTypes and strPanelTypeName, and through the cPB library object. The Update helpers put a
' new frame, element or top trim property object into PropertyGrid, and grid edits flow back into
' strsifTag2 or the tile colour. Mouse handlers expand the list to 340 pixels and collapse it back
' to lstTypeHeight.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports Microsoft.Win32
Imports System.Drawing.Color
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "New Additional Code"

    ''' <summary>
    ''' Each toolbar item must carry one of these exact Tag strings; an item with any other Tag does
    ''' nothing.
    ''' </summary>
    Private Sub tlbPanelType_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tlbPanelType.ItemClicked
        Dim i, j As Integer
        Dim strSelected As String
        Select Case e.ClickedItem.Tag.ToString
            Case "Save"
                SaveFiles(False)
            Case "Open"
                If SelectedListIndex < 0 Then
                    MsgBox("Please select one type to open.", MsgBoxStyle.Information, "ProjectPanel for SOLDAZO - Abound")
                Else
                    OpenPanelTypeSelected()
                End If
            Case "Preview"
                ' MultiselectedIndex refreshes the index before the check, and preview runs only
                ' when the index is above zero.
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then
                    SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
                Else
                    MsgBox("Please select panel type to print.", MsgBoxStyle.Information, "ProjectPanel for SOLDAZO - Abound")
                End If
            Case "Delete"
                ' strSelected stays Nothing unless the currently open type, its name plus .pty, is
                ' among the selected names.
                strSelected = Nothing  'set what the selected panel
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then
                    For i = 0 To lstTypesList.Items.Count - 1
                        If SelectedTypes(i) = strPanelTypeName & ".pty" Then
                            strSelected = SelectedTypes(i)
                        End If
                    Next
                End If

                cPB.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
                ' When the open type was among those deleted, the editor is cleared and
                ' typeChanged is reset to False.
                If strSelected = strPanelTypeName & ".pty" Then
                    ClearAll()
                    typeChanged = False
                End If

            Case "Refresh"
                lstTypesList.Refresh()
            Case "Select"
                For j = 0 To lstTypesList.Items.Count - 1
                    lstTypesList.SetSelected(j, True)
                Next j
        End Select
    End Sub

    ''' <summary>
    ''' The grid is cleared first, so a hidden panel leaves it empty with the old label text; a
    ''' visible panel gets a new object built from strsifTag2 and the index.
    ''' </summary>
    Private Sub UpdateFrameProperty(ByVal I As Integer)
        With PropertyGrid
            .SelectedObject = Nothing
            If cPanel(I).Visible Then
                .SelectedObject = New cPanelFrameProperty(strsifTag2, I)
                lblProperty.Text = "Panel Frame Property"
            End If
        End With
    End Sub

    Private Sub UpdateElementProperty(ByVal I As Integer)
        With PropertyGrid
            .SelectedObject = Nothing
            If cTile(I).Placed Then
                .SelectedObject = New cElementProperty(strsifTag2, I)
                lblProperty.Text = "Element Property"
            End If
        End With
    End Sub

    Private Sub UpdateTopTrimProperty()
        With PropertyGrid
            .SelectedObject = Nothing
            ' The trim setting is read from panel 0 only, and TopTrims.N leaves the grid empty.
            If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then
                .SelectedObject = New cToptrimProperty(strsifTag2)
                lblProperty.Text = "Top Trim Property"
            End If
        End With
    End Sub

    Private Sub PropertyGrid_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGrid.PropertyValueChanged
        ' Only Tag2 and Color edits are acted on; Tag2 is kept in strsifTag2 so that property
        ' objects built later use it.
        If e.ChangedItem.PropertyDescriptor.Name = "Tag2" Then
            strsifTag2 = e.ChangedItem.Value.ToString()
        ElseIf e.ChangedItem.PropertyDescriptor.Name = "Color" Then
            EditTileColor(CType(e.ChangedItem.Value, Color), True)

        End If
    End Sub

    Private Sub lstTypesList_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.MouseEnter
        ' The list expands to a fixed 142 by 340 only from its collapsed height, and only when its
        ' items would not fit.
        If lstTypesList.Height = lstTypeHeight And lstTypesList.PreferredHeight > lstTypeHeight Then
            lstTypesList.Size = New Size(142, 340)
        End If
    End Sub

    Private Sub pnlGroup_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlGroup.MouseEnter


        If lstTypesList.Height > lstTypeHeight Then
            lstTypesList.Size = New Size(142, lstTypeHeight)
        End If

    End Sub

    Private Sub pnlProperty_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlProperty.MouseLeave
        If lstTypesList.Height > lstTypeHeight Then
            lstTypesList.Size = New Size(142, lstTypeHeight)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the top trim property object on every mouse move over the trim panel.
    ''' </summary>
    Private Sub pnlTopTrim_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTopTrim.MouseMove
        UpdateTopTrimProperty()
    End Sub

#End Region
End Class
