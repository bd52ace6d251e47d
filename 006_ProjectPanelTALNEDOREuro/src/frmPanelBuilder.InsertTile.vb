' Places copies of a captured tile onto the inside or outside faces of the panels in the panel
' designer. While a tile is captured and Ctrl is held, mouse moves over a panel work out where the
' tile would land in design coordinates and choose a level with CheckTileLevel. BadInsertionPoint
' then decides between the allowed and refused cursors from InsertStatus. A left click calls
' InsertTile, which copies the captured tile into a free cTile slot at the Insert_Level set by the
' last move. The key handlers set and clear the CtrL_Down flag that gates all of this.
Option Explicit On
Imports PanelBuilderLib.cPanelBuilder

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Capture Tile and Insert"

#Region "INSIDE PANEL"
    ''' <summary>
    ''' Shared by the InsidePanel_n and InsideR move handlers; index selects the Insidepanel face,
    ''' and ex/ey are mouse coordinates relative to that face.
    ''' </summary>
    Private Sub InsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)

        Dim X1, X2 As Integer
        Dim Y1, Y2 As Integer

        Dim T1, T2 As Integer
        Dim L1, L2 As Integer

        '**********************************************************
        With Insidepanel(index)
            .Cursor = Cursors.Default
            ' With nothing captured, only a hint is shown and no position or level is computed.
            If Captured = False Then
                Status_Text_Icon("Right click for options.", Nothing)
                Exit Sub
            End If
            Status_Text_Icon("Inserting element...", Nothing)

            ' Gives the panel keyboard focus while a tile is being moved over it.
            .Focus()
            ' Converts panel-local mouse coordinates to design coordinates by adding the panel's
            ' own offset and the shared panelLeft/panelTop origin; e.g. ex=10, .Left=5,
            ' panelLeft=100 gives X1=115.
            X1 = ex + .Left + panelLeft
            X2 = X1 + cTile(Captured_Index).Width
            Y1 = ey + .Top + panelTop
            Y2 = Y1 + cTile(Captured_Index).Height

            T1 = .Top + panelTop
            T2 = T1 + .Height
            L1 = .Left + panelLeft
            L2 = L1 + .Width

            ' The tile must fit fully inside the panel's vertical span: with T1=50 and a height of
            ' 270, T2=320, so a 45 pixel tile with Y1=280 ends at 325 and is refused.
            If CtrL_Down Then
                Insert_Level = CheckTileLevel(Y1)
                Status_Text_Icon(CStr(Insert_Level), Nothing)
                'If in the range of the area for the tile to be inserted.
                If Y1 > T1 And Y2 <= T2 Then
                    StatusBar.Items(2).Text = CStr(Insert_Level)
                    StatusBar.Items(1).Text = "Inside"
                    ' Inside the span, the cursor shows whether BadInsertionPoint accepts this
                    ' position, level and tile type.
                    If BadInsertionPoint(X1, Y1, Y2, index) Then
                        .Cursor = InsertStatus(False)
                        Exit Sub
                    End If
                    .Cursor = InsertStatus(True)
                    Exit Sub
                End If
                ' Outside the span, the refused cursor goes on the form rather than the panel.
                Me.Cursor = InsertStatus(False)
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End With
    End Sub
    Private Sub InsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_4.MouseMove, InsidePanel_1.MouseMove, InsidePanel_3.MouseMove, InsidePanel_2.MouseMove, InsidePanel_0.MouseMove
        Dim index, ex, ey As Integer
        ' Each panel's Tag holds its index as text, so one handler serves all five inside faces.
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        ex = e.X
        ey = e.Y

        Call InsidePanelMouseMove(index, ex, ey)
    End Sub
    Private Sub InsideR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsideR.MouseMove
        Dim ex, ey As Integer

        ' Shifts coordinates by InsideR's position and then treats them as coordinates on inside
        ' face 0.
        ex = e.X + InsideR.Left
        ey = e.Y + InsideR.Top
        Call InsidePanelMouseMove(0, ex, ey)
    End Sub


    ''' <summary>
    ''' Left clicks on any inside face, including InsideR, insert as PanelInside, using the index
    ''' taken from the sender's Tag.
    ''' </summary>
    Private Sub InsidePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_4.MouseDown, InsidePanel_1.MouseDown, InsidePanel_3.MouseDown, InsidePanel_2.MouseDown, InsidePanel_0.MouseDown, InsideR.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        If e.Button = MouseButtons.Left Then
            Call InsertTile(TSTPAD.PanelLocations.PanelInside)
        End If
    End Sub
    ''' <summary>
    ''' Clears the status text and tooltip whenever the pointer leaves the design area, a panel face
    ''' or a frame picture.
    ''' </summary>
    Private Sub Panel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDesign.MouseLeave, OutsidePanel_1.MouseLeave, OutsidePanel_2.MouseLeave, OutsidePanel_3.MouseLeave, OutsidePanel_4.MouseLeave, InsidePanel_4.MouseLeave, InsidePanel_1.MouseLeave, InsidePanel_3.MouseLeave, InsidePanel_2.MouseLeave, OutsidePanel_0.MouseLeave, OutsideR.MouseLeave, InsidePanel_0.MouseLeave, InsideR.MouseLeave, outsidePic_0.MouseLeave, outsidePic_1.MouseLeave, outsidePic_2.MouseLeave, outsidePic_3.MouseLeave, outsidePic_4.MouseLeave
        Status_Text_Icon("", Nothing)
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub
#End Region

#Region " OUTSIDE PANEL"
    ''' <summary>
    ''' Same as the inside click, but the inserted tile is marked PanelOutside.
    ''' </summary>
    Private Sub OutPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseDown, OutsidePanel_2.MouseDown, OutsidePanel_3.MouseDown, OutsidePanel_4.MouseDown, OutsidePanel_0.MouseDown, OutsideR.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        If e.Button = MouseButtons.Left Then
            Call InsertTile(TSTPAD.PanelLocations.PanelOutside)
        End If
    End Sub
    ''' <summary>
    ''' Mirrors InsidePanelMouseMove for the Outsidepanel faces; unlike the inside version, it sets
    ''' no "Inserting element" status text.
    ''' </summary>
    Private Sub OutsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)

        Dim X1, X2 As Integer
        Dim Y1, Y2 As Integer

        Dim T1, T2 As Integer
        Dim L1, L2 As Integer

        With Outsidepanel(index)
            .Cursor = Cursors.Default
            If Captured = False Then
                Status_Text_Icon("Right click for options.", Nothing)
                Exit Sub
            End If
            .Focus()
            X1 = ex + .Left + panelLeft
            X2 = X1 + cTile(Captured_Index).Width
            Y1 = ey + .Top + panelTop
            Y2 = Y1 + cTile(Captured_Index).Height

            T1 = .Top + panelTop
            T2 = T1 + .Height
            L1 = .Left + panelLeft
            L2 = L1 + .Width

            If CtrL_Down Then
                Insert_Level = CheckTileLevel(Y1)
                If Y1 > T1 And Y2 <= T2 Then
                    StatusBar.Items(2).Text = CStr(Insert_Level)
                    StatusBar.Items(1).Text = "Outside"
                    If BadInsertionPoint(X1, Y1, Y2, index) Then
                        .Cursor = InsertStatus(False)
                        Exit Sub
                    End If
                    .Cursor = InsertStatus(True)
                    Exit Sub
                End If
                Me.Cursor = InsertStatus(False)
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End With
    End Sub
    ''' <summary>
    ''' Treats OutsideR as part of outside face 0, shifting the coordinates by OutsideR's position.
    ''' </summary>
    Private Sub OutsideR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsideR.MouseMove
        Dim ex, ey As Integer

        ex = e.X + OutsideR.Left
        ey = e.Y + OutsideR.Top
        Call OutsidePanelMouseMove(0, ex, ey)
    End Sub

    Private Sub outsidePic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseMove, outsidePic_1.MouseMove, outsidePic_2.MouseMove, outsidePic_3.MouseMove, outsidePic_4.MouseMove

        selectedPanelIndex = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString())
        ' Panel colour options are shown only for a panel whose FrameON_Counter is positive; the
        ' status hint depends on whether the panel's Complete flag is set.
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
            Call ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)
        End If

        If cPanel(selectedPanelIndex).Complete = True Then
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete.Right click for Options.", Nothing)
        End If

    End Sub
    Private Sub OutsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseMove, OutsidePanel_2.MouseMove, OutsidePanel_3.MouseMove, OutsidePanel_4.MouseMove, OutsidePanel_0.MouseMove
        Dim index, ex, ey As Integer
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        ex = e.X
        ey = e.Y

        Call OutsidePanelMouseMove(index, ex, ey)

    End Sub
#End Region

    ''' <summary>
    ''' CtrL_Down becomes True only when Ctrl is pressed while a tile is captured, and that also
    ''' stops any drag; any other key press clears it.
    ''' </summary>
    Private Sub frmBuilder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.ControlKey And Captured = True Then
            CtrL_Down = True
            Dragging = False

        Else
            CtrL_Down = False
        End If
    End Sub
    ''' <summary>
    ''' Any key release ends insert mode and clears the level and side shown in the status bar.
    ''' </summary>
    Private Sub frmBuilder_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        CtrL_Down = False
        StatusBar.Items(2).Text = ""
        StatusBar.Items(1).Text = ""

    End Sub
    ''' <summary>
    ''' Returns True to refuse an insertion. It first checks position against placed tiles, then the
    ''' captured tile's type and height against Insert_Level and the panel height. A path that hits
    ''' no Return yields False, so the insertion is allowed.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer, ByVal panelIndex As Integer) As Boolean

        ' Only cTile slots 0 to 14 are checked for overlap. A hit needs X1 between cLeft-20 and
        ' cRight, and the new tile must start at or above the placed tile's top and reach more
        ' than 20 pixels into it. For example, with top 100, left 50 and width 108, X1=40, Y1=90
        ' and Y2=135 is refused.
        Dim cTop, cBottom, cLeft, cRight As Integer

        'SEE if the insertion location conflicts with [Overlaps]
        For i As Integer = 0 To 14
            If cTile(i).Placed Then
                cTop = cTile(i).Top
                cBottom = cTop + cTile(i).Height
                cLeft = cTile(i).Left
                cRight = cTile(i).Left + cTile(i).Width

                If X1 <= cRight And X1 >= (cLeft - 20) Then
                    If Y1 <= cTop And Y2 > (cTop + 20) Then
                        'Means = Cant insert
                        Return True
                    End If
                End If
            End If
        Next

        Select Case cTile(Captured_Index).Type
            ' Access door and power tiles are refused at every position, whatever the level.
            Case TSTPAD.TileTypes.Access_Door, TSTPAD.TileTypes.Power
                Return True

            Case TSTPAD.TileTypes.Glazed, TSTPAD.TileTypes.Open, TSTPAD.TileTypes.Architectural_Glazed
                ' Glazed, open and architectural glazed tiles are refused when their TileHeight
                ' value, read as an integer, is 90 or more.
                If (CInt(cTile(Captured_Index).TileHeight) >= 90) Then
                    Return True
                End If

            Case TSTPAD.TileTypes.BaseBoard
                ' Baseboards are accepted only at level 0.
                If Insert_Level >= 1 Then Return True

            Case Else
                '   ALL OTHER Tile types must be inserted at the proper level.
                If (panelIndex > 0) Then
                    ' On faces 1 to 4, the panel height and the tile height are each converted to
                    ' a string and must match exactly.
                    If ConvertPanelHeight_PH_STR(cPanel(panelIndex).pHeight, panelIndex) <> ConvertTileHeight_TH_STR(cTile(Captured_Index).TileHeight) Then
                        Return True
                    End If
                Else
                    '   THIS is part of the panel so
                    '   base it on number 
                    Select Case cTile(Captured_Index).TileHeight
                        ' On face 0 the allowed level depends on TileHeight: TH_15 only at level
                        ' 3.
                        Case TSTPAD.TileHeights.TH_15
                            If Insert_Level <> 3 Then
                                Return True
                            End If

                        Case TSTPAD.TileHeights.TH_38
                            ' TH_38 is refused at level 3 on a PH_107 panel, and a TH_38
                            ' whiteboard is also refused at level 2.
                            If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                                If Insert_Level = 3 Then Return True
                            End If
                            '   IN THIS CASE WE NEED TO MAKE SURE
                            '   THE WHITE BOARD TILE ISNT IN OUR WAY.
                            If cTile(Captured_Index).Type = TSTPAD.TileTypes.Whiteboard Then
                                If Insert_Level = 2 Then Return True
                            End If

                        Case TSTPAD.TileHeights.TH_76
                            ' A TH_76 whiteboard on a raceway-type panel 0 must go above level 3.
                            If cTile(Captured_Index).Type = TSTPAD.TileTypes.Whiteboard Then
                                If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Or _
                                   cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Then
                                    If Insert_Level <= 3 Then Return True
                                End If
                            End If

                    End Select
                End If
        End Select
    End Function
    ''' <summary>
    ''' Inserts only when a tile is captured, Ctrl is held and Ctrl_Insert is set. The new tile
    ''' takes the level from the last mouse move over a panel, so the click must follow such a move.
    ''' </summary>
    Private Sub InsertTile(ByVal TheLocation As TSTPAD.PanelLocations)
        Dim Row_Data As TileDataStructure
        Dim NewTilecount As Short
        Dim backSharedIndex As Integer

        Dim res As MsgBoxResult

        If Captured = True And CtrL_Down = True And Ctrl_Insert = True Then
            NewTilecount = FindAvailableTileIndex()

            ' FindAvailableTileIndex returning 100 is treated as having no free tile slot.
            If NewTilecount = 100 Then
                res = MsgBox("Ran out of tiles to insert.", MsgBoxStyle.Critical, "  Could Not Find Available Tile")
                Exit Sub
            End If

            ' Copies the captured tile's type, appearance, style and option data into the free
            ' slot; the captured tile itself is left in place.
            With cTile(NewTilecount)
                .Index = CShort(NewTilecount)
                .Enabled = True
                .Type = cTile(Captured_Index).Type '<---- Added 2-20-06 because it wasn't
                .TileHeight = cTile(Captured_Index).TileHeight
                .ButtonColor = cTile(Captured_Index).ButtonColor
                .Level = CShort(Insert_Level)
                .PanelLocation = TheLocation
                .Picture = cTile(Captured_Index).Picture
                .Patterns = cTile(Captured_Index).Patterns
                .GlazingStyles = cTile(Captured_Index).GlazingStyles
                .ArchitecturalStyles = cTile(Captured_Index).ArchitecturalStyles
                .FinishStyle = cTile(Captured_Index).FinishStyle

                .TileON_Counter = cTile(Captured_Index).TileON_Counter
                .sifData = cTile(Captured_Index).sifData
                .GTable_Counter = cTile(Captured_Index).GTable_Counter
                .TileON_Level = cTile(Captured_Index).TileON_Level
                .TileOptions = cTile(Captured_Index).TileOptions
                .TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions

                .PowerCutOut = cTile(Captured_Index).PowerCutOut
                '***************************************************************************
                ' 5-10-05...Changed this from a function to a sub...
                Call SnapTileIntoPlace(CShort(NewTilecount), TheLocation)
                .Complete = cTile(Captured_Index).Complete

                ' Final 03/22/05 to keep new tiles from being inserted all over the screen.....

                .Visible = True

            End With

            ' For glazed, open and architectural glazed tiles, any tile found on the opposite side
            ' (index not 100) is cleared, and a matching back is placed. GlazedBackIndex is shared
            ' state and is reset to 0 afterwards.
            If cTile(Captured_Index).Type = TSTPAD.TileTypes.Glazed Or _
               cTile(Captured_Index).Type = TSTPAD.TileTypes.Open Or _
               cTile(Captured_Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then

                GlazedBackIndex = FindTile_OppositeSide_Index(NewTilecount)

                If GlazedBackIndex <> 100 Then
                    Call ClearTile(GlazedBackIndex)
                End If

                Call PlaceGlazeOpenBack(NewTilecount)

                GlazedBackIndex = 0
            End If
        End If
    End Sub
#End Region

#Region " PANEL DESIGN"

    Private Sub pnlType_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseMove
        If CtrL_Down Then
            ' While Ctrl is held, the panel type area shows custom cursor 5; the design background
            ' shows the No cursor instead.
            Me.Cursor = cCursors.customCursors(5)
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub pnlDesign_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseMove
        If CtrL_Down Then
            Me.Cursor = Cursors.No
        Else
            Me.Cursor = Cursors.Default
        End If

        ' The options hint appears only once panel 0 or panel 1 is visible.
        If cPanel(0).Visible = True Or cPanel(1).Visible = True Then
            Call Status_Text_Icon("Right click for Options", Nothing)
        End If
    End Sub
    Private Sub Panel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseDown, OutsidePanel_2.MouseDown, OutsidePanel_3.MouseDown, OutsidePanel_4.MouseDown, InsidePanel_4.MouseDown, InsidePanel_1.MouseDown, InsidePanel_3.MouseDown, InsidePanel_2.MouseDown, OutsidePanel_0.MouseDown, InsidePanel_0.MouseDown
        ' Reads the index straight from the Tag object, whereas the other handlers parse it with
        ' ConvertStrToInt.
        selectedPanelIndex = CType(CType(sender, Panel).Tag, Integer)
    End Sub
    Private Sub mnuInsertTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        ' Starts capturing the tile held in IntcurrentTile, which is needed before any Ctrl insert
        ' can happen.
        Call CaptureTile(IntcurrentTile)
    End Sub

#End Region
    Private Sub mnuSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click
        Dim i As Integer
        ' Selects every entry in lstTypesList, one index at a time.
        For i = 0 To lstTypesList.Items.Count - 1
            lstTypesList.SetSelected(i, True)
        Next
    End Sub
End Class
