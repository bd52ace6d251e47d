' A dialog that lets the user tick panel types and paste each one's bitmap into AutoCAD through
' the clipboard. On load it fills the checked list with PanelTypeName entries and checks the
' current page. The option buttons set ZoomFactor. cmdInsert_Click needs at least one checked
' item, activates AutoCAD, then hides and closes the form. For each checked item it puts that
' PanelTypeDocument bitmap on the clipboard and sends pasteclip. For versions other than
' AV_2007_2008 it first asks for an insert point and zooms to a window that moves right for each
' item.
Option Strict Off
Option Explicit On

Partial Public Class frmPasteACAD
    ''' <summary>
    ''' Plot scale chosen with the option buttons. When it is zero, cmdInsert_Click uses a scale
    ''' factor of 0.
    ''' </summary>
    Private ZoomFactor As Double
    Private selectedItem As Integer
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks items in list order and returns True at the first checked one. An empty list falls
    ''' through and returns False.
    ''' </summary>
    Private Function listItemChecked() As Boolean
        Dim index As Integer

        For index = 0 To _
                    (lstPanelTypes.Items.Count - 1)
            If lstPanelTypes.GetItemChecked(index) Then
                listItemChecked = True
                Exit Function
            End If
        Next index
        listItemChecked = False
    End Function


    Private Sub cmdInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInsert.Click
        Dim thecheck As Boolean
        Dim lastIndex As Integer = lstPanelTypes.Items.Count - 1
        Dim index As Integer
        Dim origin As Double() = New Double(2) {}
        Dim newOrigin As Double() = New Double(2) {}
        Dim scaleFactor As Double
        Dim res As String
        Dim objEnt As Object = Nothing

        ' Option Strict Off allows comparing a Boolean with 0. False equals 0, so the message
        ' appears only when nothing is checked.
        If listItemChecked() = 0 Then
            Call MsgBox("No item is selected.", MsgBoxStyle.OkOnly Or _
                    MsgBoxStyle.Information, "Paste to AutoCAD")
            Exit Sub
        End If

        'NOTE: This function's purpose is to get VBA and AutoCAD appilications
        'setup properly so other ACAD subs/functions can work.

        Try
            ' If activation throws, NoLinkToAutoCAD decides whether to give up. When it returns
            ' False, the handler carries on.
            App_Activate(objACAD.Caption, "", False)
        Catch ex As Exception
            If NoLinkToAutoCAD(True, False) Then
                Visible = False
                Me.Close()
                Exit Sub
            End If
        End Try

        'turn off this formto conserve resources
        Visible = False
        Close()

        'compute scale factor depending on selection
        If ZoomFactor Then
            ' Nonzero ZoomFactor counts as True here. For example, 1/2 gives 0.25/0.5*140.8 = 70.4
            ' and 1/8 gives 0.25/0.125*140.8 = 281.6, so a smaller scale gives a wider window and
            ' a larger step.
            scaleFactor = (1 / 4) / ZoomFactor * 140.8
        Else
            scaleFactor = 0.0#
        End If

        If ACADVersion <> ACADVersions.AV_2007_2008 Then
            'Old way of pasting to 2004-2005
            'ACAD Rel 14 (98,2000NT)
            Res = "" & vbCrLf & "Select Insert Point:"
            ' The prompt appears in AutoCAD after a blank line. The returned point's three
            ' coordinates are copied into origin.
            objEnt = objACADDoc.Utility.GetPoint(, Res)
            origin(0) = objEnt(0)
            origin(1) = objEnt(1)
            origin(2) = objEnt(2)

            System.Windows.Forms.Application.DoEvents()

            For index = 0 To lastIndex
                thecheck = lstPanelTypes.GetItemChecked(index)
                If thecheck Then
                    ' newOrigin is the opposite corner of a square zoom window, scaleFactor units
                    ' up and right of origin. Z stays the same.
                    newOrigin(0) = origin(0) + scaleFactor
                    newOrigin(1) = origin(1) + scaleFactor
                    newOrigin(2) = origin(2)
                    System.Windows.Forms.Clipboard.Clear()
                    ' Each pass replaces the clipboard contents, so pasteclip only sees the
                    ' current panel. The list position is used directly as the PanelTypeDocument
                    ' index.
                    System.Windows.Forms.Clipboard.SetData("Bitmap", PanelTypeDocument(index))
                    System.Windows.Forms.Application.DoEvents()

                    'Send command to activate appilications
                    Try
                        App_Activate(objACAD.Caption, "", False)
                    Catch ex As Exception
                        If NoLinkToAutoCAD(True, False) Then
                            Visible = False
                            Me.Close()
                            Exit Sub
                        End If
                    End Try

                    ' Pasting happens while zoomed to the window, and ZoomPrevious afterwards
                    ' brings back the earlier view. The DoEvents calls let each step be processed
                    ' before the next.
                    objACAD.ZoomWindow(origin, newOrigin)
                    System.Windows.Forms.Application.DoEvents()

                    ACADCommand("pasteclip")
                    System.Windows.Forms.Application.DoEvents()

                    'zoom to fit everything after pasting
                    objACAD.ZoomPrevious()
                    System.Windows.Forms.Application.DoEvents()
                    ' Moves the window right by one width so the next panel lands beside this one.
                    ' At 1/2, the next origin X goes from 0 to 70.4. Y and Z stay the same.
                    origin(0) += scaleFactor
                    origin(1) = origin(1)
                    origin(2) = origin(2)
                End If
            Next index
        Else
            ' New More Preferred way of Pasting to ACAD 2007
            For index = 0 To lastIndex
                thecheck = lstPanelTypes.GetItemChecked(index)
                If thecheck Then
                    System.Windows.Forms.Clipboard.Clear()
                    System.Windows.Forms.Clipboard.SetData("Bitmap", PanelTypeDocument(index))
                    System.Windows.Forms.Application.DoEvents()
                    'Send command to activate appilications
                    Try
                        App_Activate(objACAD.Caption, "", False)
                    Catch ex As Exception
                        If NoLinkToAutoCAD(True, False) Then
                            Visible = False
                            Me.Close()
                            ' Exit For leaves the loop, and since nothing follows it, the handler
                            ' ends.
                            Exit For
                        End If
                    End Try
                    ' This branch asks for no insert point and applies no zoom, so scaleFactor
                    ' plays no part.
                    ACADCommand("pasteclip")
                End If
            Next index
        End If
    End Sub

    Private Sub frmPasteACAD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim index As Integer

        ' Items are added in index order, so each list position matches the index that
        ' cmdInsert_Click uses for PanelTypeDocument.
        For index = 0 To TypeIndex - 1
            Call lstPanelTypes.Items.Add(PanelTypeName(index))
        Next index

        With lstPanelTypes
            ' currentPage has to be a valid list index, or SetSelected throws. Checking it
            ' preselects the page for insertion.
            .SetSelected(currentPage, True)
            .SetItemChecked(currentPage, True)
        End With

        ' ZoomFactor starts at 1/2, the same value optOneTwo sets.
        ZoomFactor = 1 / 2
    End Sub

    ''' <summary>
    ''' Turns a scale string into its fraction, e.g. "3/16" gives 0.1875. Any other text shows a
    ''' message and returns 0, which cmdInsert_Click treats as a zero scale factor.
    ''' </summary>
    Private Function SetZoomFactor(ByVal zoomOption As String) As Double
        'ACAD's default is to plot drawings at 100%, but PanelBuilder's
        'plot is 200%.  Therefore, the zoom factor is double the zoom
        'factor used in the plot screen.

        Select Case zoomOption
            Case "1/2"
                SetZoomFactor = 1 / 2
            Case "1/4"
                SetZoomFactor = 1 / 4
            Case "3/8"
                SetZoomFactor = 3 / 8
            Case "3/16"
                SetZoomFactor = 3 / 16
            Case "1/8"
                SetZoomFactor = 1 / 8
            Case "3/32"
                SetZoomFactor = 3 / 32
            Case Else
                Call MsgBox("Invalid plot scale selected", _
                MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Export to AutoCAD")
                SetZoomFactor = 0.0#
        End Select
    End Function

    ''' <summary>
    ''' This and each handler below set ZoomFactor only when their button is checked after the
    ''' click.
    ''' </summary>
    Private Sub optOneTwo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOneTwo.Click
        If optOneTwo.Checked Then
            ZoomFactor = 1 / 2
        End If
    End Sub

    Private Sub optThreeEight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optThreeEight.Click
        If optThreeEight.Checked Then
            ZoomFactor = 3 / 8
        End If
    End Sub

    Private Sub optOneFour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOneFour.Click
        If optOneFour.Checked Then
            ZoomFactor = 1 / 4
        End If
    End Sub

    Private Sub optThreeSixteen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optThreeSixteen.Click
        If (optThreeSixteen.Checked) Then
            ZoomFactor = 3 / 16
        End If
    End Sub

    Private Sub optOneEight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOneEight.Click
        If (optOneEight.Checked) Then
            ZoomFactor = 1 / 8
        End If
    End Sub

    Private Sub optThreeThirtyTwo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optThreeThirtyTwo.Click
        If (optThreeThirtyTwo.Checked) Then
            ZoomFactor = 3 / 32
        End If
    End Sub
End Class
