' Runs the panel builder's mouse and keyboard handling: choosing a panel frame for the property
' grid, previewing and performing a Ctrl-insert of a captured tile, dragging placed tiles, and
' starting a new tile from the palette controls. State flows through shared form fields: a tile
' must first be captured (mDeclare.Captured with Captured_Index), Ctrl then sets CtrL_Down, mouse
' moves over an outside panel compute Insert_Level and the insert cursor, and a left press on a
' panel calls InsertTile, which clones the captured tile into a free cTile slot at that level.
' selectedPanelIndex and IntcurrentTile carry the last panel or tile touched between handlers, and
' strsifTag2 carries the grid's Tag2 value into each new property object.
Option Strict Off
Option Explicit On
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'dimension an array to hold each menu item
    'Holds the contents of property grid fields we need to show values for

    Private Sub InsidePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_3.MouseDown, InsidePanel_2.MouseDown, InsidePanel_1.MouseDown, InsidePanel_0.MouseDown
        ' The sender's Tag is converted to an integer and used directly as the cPanel index, so
        ' every inside panel's Tag must hold a valid index. The property grid is refreshed for any
        ' mouse button, but only a left press tries an insert, and InsertTile itself does nothing
        ' unless a tile is captured and both Ctrl flags are set.
        selectedPanelIndex = mComm.ConvertStrToInt(CType(sender, Control).Tag.ToString)
        'Need to update property grid
        UpdateFrameProperty(selectedPanelIndex)
        If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
            Me.InsertTile(TormeNex.PanelLocations.PanelInside)
        End If
    End Sub

    ''' <summary>
    ''' Same as the inside handler, but the inserted tile is tagged with the outside location. The
    ''' outside panels' Tags index the same cPanel array as the inside ones.
    ''' </summary>
    Private Sub OutPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_0.MouseDown, OutsidePanel_1.MouseDown, OutsidePanel_2.MouseDown, OutsidePanel_3.MouseDown
        selectedPanelIndex = mComm.ConvertStrToInt(CType(sender, Control).Tag.ToString)
        'Need to update property grid
        UpdateFrameProperty(selectedPanelIndex)
        If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
            Me.InsertTile(TormeNex.PanelLocations.PanelOutside)
        End If

    End Sub
    'Show Color selection menu for any panel on right click
    Private Sub outsidePic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_3.MouseMove, _
        outsidePic_2.MouseMove, outsidePic_1.MouseMove, outsidePic_0.MouseMove, lblPanelOut3.MouseMove, lblPanelOut2.MouseMove, lblPanelOut1.MouseMove, _
        lblPanelOut0.MouseMove
        ' selectedPanelIndex is set here on every move over an outside picture or label;
        ' lblPanelOut0_MouseDown reads it without looking at its sender, so it relies on this move
        ' having fired over the same control first.
        selectedPanelIndex = mComm.ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ' The colour option routine is only called once the panel's FrameON_Counter is above zero;
        ' at zero only the status text below is updated.
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then

            'call procedure to check for cpanel options
            Call ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)
        End If
        ' The status hint differs only by the panel's Complete flag, so an incomplete panel tells
        ' the user options are still missing.
        If cPanel(selectedPanelIndex).Complete Then
            mComm.Status_Text_Icon(Me.StatusBar, "Right click for changing options.", Nothing)
        Else
            mComm.Status_Text_Icon(Me.StatusBar, "Option incomplete. Right click for Options.", Nothing)
        End If
    End Sub

    Private Sub lblPanelOut0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelOut3.MouseDown, lblPanelOut2.MouseDown, lblPanelOut1.MouseDown, lblPanelOut0.MouseDown, outsidePic_3.MouseDown, outsidePic_2.MouseDown, outsidePic_1.MouseDown, outsidePic_0.MouseDown

        ' Uses the index left by the latest MouseMove over these controls rather than the sender's
        ' Tag; this matches the pressed control because the pointer must have moved over it before
        ' the press.
        Call UpdateFrameProperty(selectedPanelIndex)
    End Sub

    ''' <summary>
    ''' Turns a mouse position local to outside panel index into form coordinates, builds the
    ''' rectangle the captured tile would occupy there, and, while Ctrl is held, works out
    ''' Insert_Level and shows whether the drop is allowed through the cursor. For example, ex = 10
    ''' with panel Left = 5 and panelLeft = 100 gives thetilex1 = 115, and a captured tile 60 wide
    ''' gives thetilex2 = 175.
    ''' </summary>
    Private Sub OutsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        Dim thetilex2 As Integer
        Dim thetiley2 As Integer
        Dim VisibleBoundsBottom As Integer
        Dim VisibleBoundsLeft As Integer
        Dim VisibleBoundsRight As Integer
        ' The panel cursor is reset first so an insert cursor from an earlier move does not linger
        ' when the checks below pick a different cursor or exit early.
        Outsidepanel(index).Cursor = System.Windows.Forms.Cursors.Default

        ' With nothing captured there is nothing to insert, so only the options hint is shown and
        ' no geometry is computed.
        If Not (mDeclare.Captured) Then
            Call mComm.Status_Text_Icon(Me.StatusBar, "Right click for options.", Nothing)
            Exit Sub
        Else
            Call mComm.Status_Text_Icon(Me.StatusBar, "Inserting element...", Nothing)
        End If
        Outsidepanel(index).Focus()
        ' ex and ey are relative to the panel; adding the panel's own offset and the container
        ' offsets panelLeft and panelTop puts them in the same frame as the placed tiles' Left and
        ' Top, which BadInsertionPoint compares against.
        Dim thetilex1 As Integer = ex + Outsidepanel(index).Left + panelLeft
        thetilex2 = thetilex1 + cTile(Captured_Index).Width
        Dim thetiley1 As Integer = (ey + Outsidepanel(index).Top + panelTop)
        thetiley2 = thetiley1 + cTile(Captured_Index).Height
        ' The panel's vertical extent in the same coordinate frame, used below to test whether the
        ' whole tile fits top to bottom.
        Dim VisibleBoundsTop As Integer = Outsidepanel(index).Top + panelTop
        VisibleBoundsBottom = VisibleBoundsTop + Outsidepanel(index).Height
        VisibleBoundsLeft = Outsidepanel(index).Left + panelLeft
        VisibleBoundsRight = VisibleBoundsLeft + Outsidepanel(index).Width
        If CtrL_Down Then
            Try
                ' Insert_Level is derived from the tile's top edge only. If CheckTileLevel throws,
                ' the message box shows the exception and Insert_Level keeps its previous value,
                ' which InsertTile and BadInsertionPoint then use.
                Insert_Level = CheckTileLevel(thetiley1)
            Catch ex1 As Exception
                MsgBox(ex1.ToString)
            End Try

            ' The tile must start strictly below the panel top and end no lower than its bottom.
            ' With a panel top of 200 and height 150 the bottom is 350, so a tile at y1 = 210 fits
            ' at height 140 (y2 = 350) but not at 141 (y2 = 351). Horizontal fit is not tested
            ' here.
            If thetiley1 > VisibleBoundsTop And thetiley2 <= VisibleBoundsBottom Then
                ' Status cells 2 and 1 show the computed level and the side; frmBuilder_KeyUp
                ' clears both.
                Me.StatusBar.Items(2).Text = Insert_Level
                Me.StatusBar.Items(1).Text = "Outside"
                If BadInsertionPoint(thetilex1, thetiley1, thetiley2) Then
                    ' BadInsertionPoint returns True when the drop is blocked, hence the inverted
                    ' argument to InsertStatus.
                    Outsidepanel(index).Cursor = InsertStatus(False)
                Else
                    Outsidepanel(index).Cursor = InsertStatus(True)
                End If
            Else
                ' When the tile would overflow the panel vertically, the blocked cursor is set on
                ' the form rather than on the panel.
                Me.Cursor = InsertStatus(False)
            End If
        Else
            ' Ctrl not held means no insert preview, so the form shows the plain arrow.
            Me.Cursor = System.Windows.Forms.Cursors.Arrow
        End If
    End Sub

    Private Sub OutsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_0.MouseMove, OutsidePanel_1.MouseMove, OutsidePanel_2.MouseMove, OutsidePanel_3.MouseMove
        Dim index As Integer
        Dim ex, ey As Integer
        ' Only unpacks the event: the Tag gives the Outsidepanel index and e.X and e.Y stay
        ' panel-relative; all the work is in OutsidePanelMouseMove.
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ex = e.X
        ey = e.Y
        Call OutsidePanelMouseMove(index, ex, ey)
    End Sub

    Private Sub frmBuilder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl only counts while a tile is captured, and pressing it cancels any drag so dragging
        ' and inserting cannot run at once. Any other key press, or Ctrl with nothing captured,
        ' clears the flag.
        If e.KeyCode = System.Windows.Forms.Keys.ControlKey And mDeclare.Captured Then
            Me.CtrL_Down = True
            Me.Dragging = False
        Else
            Me.CtrL_Down = False
        End If
    End Sub

    Private Sub frmBuilder_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Releasing any key, not only Ctrl, leaves insert mode and blanks the level and side cells
        ' written by OutsidePanelMouseMove.
        Me.CtrL_Down = False
        Me.StatusBar.Items(2).Text = ""
        Me.StatusBar.Items(1).Text = ""

    End Sub


    ''' <summary>
    ''' Returns True when the captured tile may not be dropped at the given point. It first rejects
    ''' overlaps with placed tiles, then applies a rule based on the captured tile's height, its
    ''' type and the type of panel 0. Only tiles of height TH_38 can ever return False.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer) As Boolean
        'Checks to see if an tile can be placed based on the mouse position. Returns true if you cant place the tile
        Dim ii As Integer
        ' Only slots 0 to 14 are checked for collisions, and unplaced slots are skipped.
        For ii = 0 To 14
            If cTile(ii).Placed Then
                Dim tiley1 As Integer = cTile(ii).Top
                Dim tiley2 As Integer = tiley1 + cTile(ii).Height
                Dim tilex1 As Integer = cTile(ii).Left
                Dim tilex2 As Integer = cTile(ii).Left + cTile(ii).Width
                ' Blocks when X1 lies between 20 before the placed tile's left edge and its right
                ' edge, and the new tile starts at or above the placed tile's top yet reaches more
                ' than 20 below it. For a placed tile with Left 100, Width 50 and Top 300, X1 from
                ' 80 to 150 qualifies; Y1 = 290 with Y2 = 330 is blocked because 330 > 320, while
                ' Y2 = 315 is not.
                If (X1 <= tilex2 And X1 >= tilex1 - 20) AndAlso (Y1 <= tiley1 And Y2 > tiley1 + 20) Then
                    Return True
                End If
            End If
        Next

        Select Case cTile(Captured_Index).TileHeight
            Case TormeNex.TileHeights.TH_38
                Select Case cTile(Captured_Index).Type
                    ' At TH_38 these power and glazed variants are always rejected, whatever the
                    ' panel.
                    Case TormeNex.TileTypes.Wood_PowerComm, _
                        TormeNex.TileTypes.Acoustic_PowerComm, _
                        TormeNex.TileTypes.Fabric_PowerComm, _
                        TormeNex.TileTypes.International_PowerComm, _
                        TormeNex.TileTypes.Glazed, _
                        TormeNex.TileTypes.Glazed_Corridor, _
                        TormeNex.TileTypes.Double_Glazed, _
                        TormeNex.TileTypes.Double_Glazed_Corridor, _
                        TormeNex.TileTypes.Architectural_Glazed, _
                        TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                        TormeNex.TileTypes.Double_Architectural_Glazed, _
                        TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                        Return True
                    Case Else
                        ' The remaining TH_38 types depend on cPanel(0)'s type, not on the panel
                        ' under the mouse. A Standard panel rejects them all.
                        Select Case cPanel(0).Type
                            Case cTLE_EuroPanel.PanelTypes.Standard
                                Return True
                            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                                ' Semi-segmented panels accept the tile only at level 2 or above.
                                ' This reads the Insert_Level that OutsidePanelMouseMove sets
                                ' before it calls this function.
                                If Insert_Level >= 2 Then
                                    Return False
                                Else
                                    Return True
                                End If
                            Case Else 'All other panel types
                                ' Other panel types accept the tile only when panel 0's height,
                                ' converted with CInt, is at least 180; for example 179 is
                                ' rejected and 180 is accepted.
                                If CInt(cPanel(0).pHeight) < 180 Then
                                    Return True
                                Else
                                    Return False
                                End If
                        End Select
                End Select
            Case Else
                ' Every tile height other than TH_38 is rejected.
                Return True
        End Select
    End Function
    Private Sub InsertTile(ByVal TheLocation As TormeNex.PanelLocations)
        ' Insertion needs a captured tile, Ctrl held and Ctrl_Insert set; if any is missing the
        ' click only selects the panel.
        If mDeclare.Captured And Me.CtrL_Down And Me.Ctrl_Insert Then
            Dim i As Short = FindAvailableTileIndex()
            ' FindAvailableTileIndex reports that no slot is free by returning 100; the user is
            ' told and nothing changes.
            If i = 100 Then
                MsgBox("Ran out of tiles to insert.", MsgBoxStyle.Critical, "  Could Not Find Available Tile")
                Exit Sub
            End If

            ' cTile_MouseDown casts its sender to TormeNex, so TormeNex is a reference type and
            ' every assignment through newTile changes the tile in cTile(i) itself.
            Dim newTile As TormeNex = cTile(i)

            newTile.Index = i
            newTile.Enabled = True
            ' Type and height are copied from the captured tile, so the new tile matches what
            ' BadInsertionPoint just approved.
            newTile.Type = cTile(Captured_Index).Type
            newTile.TileHeight = cTile(Captured_Index).TileHeight

            newTile.ButtonColor = cTile(Captured_Index).ButtonColor

            ' The level is the one computed during the last mouse move, not the captured tile's
            ' level, so the new tile lands at the level shown in the status bar.
            newTile.Level = Insert_Level
            newTile.PanelLocation = TheLocation
            newTile.Picture = cTile(Captured_Index).Picture
            newTile.Patterns = cTile(Captured_Index).Patterns
            newTile.PowerConfiguration = cTile(Captured_Index).PowerConfiguration
            newTile.InterationalPowerConfiguration = cTile(Captured_Index).InterationalPowerConfiguration
            newTile.TileFrameStyle = cTile(Captured_Index).TileFrameStyle
            newTile.FinishStyle = cTile(Captured_Index).FinishStyle
            newTile.TileON_Counter = cTile(Captured_Index).TileON_Counter
            newTile.sifData = cTile(Captured_Index).sifData
            newTile.GTable_Counter = cTile(Captured_Index).GTable_Counter
            newTile.TileON_Level = cTile(Captured_Index).TileON_Level
            newTile.TileOptions = cTile(Captured_Index).TileOptions
            newTile.TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions
            newTile.VeritcalPosition = cTile(Captured_Index).VeritcalPosition
            newTile.GlazingFinish = cTile(Captured_Index).GlazingFinish
            newTile.ForeColor = cTile(Captured_Index).ForeColor
            newTile.Specials = cTile(Captured_Index).Specials
            ' Snapping runs after type, height, level and location are set and before Complete and
            ' Visible are set, so the tile appears only once it has been positioned.
            SnapTileIntoPlace(i, TheLocation)
            newTile.Complete = cTile(Captured_Index).Complete
            newTile.Visible = True

            ' This clears only the local reference; the tile stays in cTile(i).
            newTile = Nothing
        End If
    End Sub

    Private Sub pnlType_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseMove
        ' While Ctrl is held the type panel shows custom cursor 5; otherwise the default cursor.
        If Me.CtrL_Down Then
            Me.Cursor = cCursors.customCursors(5)
        Else
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub


    Private Sub mnuInsertTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        ' IntcurrentTile is the tile last pressed in cTile_MouseDown, so this captures that tile
        ' as the source that Ctrl-insertion copies.
        CaptureTile(IntcurrentTile)
    End Sub

    Private Sub UpdateFrameProperty(ByVal I As Integer)
        ' The grid is cleared first so a hidden panel leaves it empty instead of still showing the
        ' previous object.
        PropertyGrid.SelectedObject = Nothing
        If cPanel(I).Visible Then
            ' A new property object is built on every call, taking the current strsifTag2 value
            ' and the panel index.
            PropertyGrid.SelectedObject = New cPanelFrameProperty(strsifTag2, I)
            lblProperty.Text = "Panel Frame Property"
        End If
    End Sub

    Private Sub UpdateElementProperty(ByVal I As Integer)
        ' As for frames: the grid is cleared, then filled only for a tile that has been placed.
        PropertyGrid.SelectedObject = Nothing
        If cTile(I).Placed Then
            PropertyGrid.SelectedObject = New cElementProperty(strsifTag2, I)
            lblProperty.Text = "Element Property"
        End If
    End Sub

    Private Sub PropertyGrid_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGrid.PropertyValueChanged
        ' A Tag2 edit is kept in strsifTag2 so the next frame or element property object is
        ' created with it; a Color edit goes to EditTileColor with True. Any other property change
        ' is ignored here.
        If e.ChangedItem.PropertyDescriptor.Name = "Tag2" Then
            strsifTag2 = e.ChangedItem.Value.ToString
        ElseIf e.ChangedItem.PropertyDescriptor.Name = "Color" Then
            Call EditTileColor(CType(e.ChangedItem.Value, System.Drawing.Color), True)
        End If
    End Sub

    Private Sub pnlProperty_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shrinks the types list back to lstTypeHeight, at a fixed width of 142, only when it has
        ' grown taller; a list at or below that height is left alone.
        If Me.lstTypesList.Height > lstTypeHeight Then
            Me.lstTypesList.Size = New System.Drawing.Size(142, lstTypeHeight)
        End If
    End Sub


    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Every press records the tile in IntcurrentTile, which mnuInsertTile_Click later
        ' captures.
        Dim tilecntrlindex As Short = DirectCast(sender, TormeNex).Index

        IntcurrentTile = tilecntrlindex
        ' A left press without Ctrl starts a drag through TileMouseDown. Any other button, or Ctrl
        ' held, cancels dragging and shows only the context menu items that fit the tile's Tag.
        If e.Button = System.Windows.Forms.MouseButtons.Left And (Not Me.CtrL_Down) Then
            Me.Cursor = cCursors.customCursors(0)
            TileMouseDown(tilecntrlindex, cTile(tilecntrlindex).Type, cTile(tilecntrlindex).TileHeight, e, True)
        Else
            Me.Dragging = False
            ' Tag "Fabric" shows only the colour item, "Glazed" only the glazing finish item, and
            ' "Architectural" or "Architectural Glazed" only the pattern item; any other Tag hides
            ' all three.
            Select Case cTile(tilecntrlindex).Tag.ToString
                Case "Fabric"
                    Me.mnuTileColor.Visible = True
                    Me.mnuGlazingFinish.Visible = False
                    Me.mnuPattern.Visible = False
                Case "Glazed"
                    Me.mnuGlazingFinish.Visible = True
                    Me.mnuPattern.Visible = False
                    Me.mnuTileColor.Visible = False
                Case "Architectural", "Architectural Glazed"
                    Me.mnuGlazingFinish.Visible = False
                    Me.mnuPattern.Visible = True
                    Me.mnuTileColor.Visible = False
                Case Else
                    Me.mnuTileColor.Visible = False
                    Me.mnuGlazingFinish.Visible = False
                    Me.mnuPattern.Visible = False
            End Select

        End If

    End Sub

    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' Leaving a tile restores the default cursor and clears its tooltip by passing empty
        ' texts.
        SetToolTips(sender, "", "", ToolTipIcon.None)
    End Sub

    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim tilecntrlindex As Integer = DirectCast(sender, TormeNex).Index
        ' Tile movement only follows the mouse while a drag is active, the left button is down and
        ' Ctrl is not held; otherwise the handler only updates the cursor.
        If Me.Dragging And e.Button = System.Windows.Forms.MouseButtons.Left And (Not Me.CtrL_Down) Then
            TileMouseMove(tilecntrlindex)
        Else
            If (Not Me.CtrL_Down) Then
                Me.Cursor = cCursors.customCursors(1)
                Call mComm.Status_Text_Icon(Me.StatusBar, "Right click for Options", Nothing)
            Else
                ' With Ctrl held over an existing tile the blocked insert cursor is shown, the
                ' same cursor OutsidePanelMouseMove uses for a disallowed drop.
                Me.Cursor = InsertStatus(False)
            End If
        End If
    End Sub

    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim tilecntrlindex As Short = CType(sender, TormeNex).Index
        ' A drag is finished only when it is still active and Ctrl is not held; Dragging is
        ' cleared after TileMouseUp so that TileMouseUp runs while the drag is still flagged.
        If Me.Dragging And (Not Me.CtrL_Down) Then
            TileMouseUp(tilecntrlindex, True)
            Me.Dragging = False
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub


    Private Sub Ex_WoodPower_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_WoodPower8.MouseDown, Ex_WoodPower6.MouseDown, Ex_WoodPower.MouseDown
        ' Each palette handler starts a new tile from a left press when RunCatalog is off, passing
        ' the index from the sender's Tag and a fixed preset. Here the preset is Wood_PowerComm
        ' with no pattern, frame style N, and no glazing, power, finish or whiteboard options. The
        ' sender is cast to UserControl, so every control in this Handles list must be one or the
        ' cast throws.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Wood_PowerComm, TormeNex.TilePatterns.None, _
                    TormeNex.TileFrameStyles.N, _
                    TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                    TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                    TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_Metal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Metal0.MouseDown, _
     Ex_Metal1.MouseDown, _
      Ex_Metal12.MouseDown, _
       Ex_Metal2.MouseDown, _
        Ex_Metal3.MouseDown, _
         Ex_Metal5.MouseDown, _
          Ex_Metal6.MouseDown, _
           Ex_Metal8.MouseDown, _
            Ex_Metal10.MouseDown, Ex_Metal14.MouseDown
        ' Same preset as the wood power handler but with type Metal; these controls are also cast
        ' to UserControl.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Metal, TormeNex.TilePatterns.None, _
                 TormeNex.TileFrameStyles.N, _
                 TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                 TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                 TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    Private Sub ex_Metal_FSc4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Metal_FSC4.MouseDown, ex_Metal_FSC7.MouseDown, ex_Metal_FSC9.MouseDown, ex_Metal_FSC11.MouseDown, ex_Metal_FSC13.MouseDown
        ' Metal_FloorFlush_Corridor preset with all options None; these senders are cast to
        ' PictureBox, so a control of another type added to this list would throw.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Metal_FloorFlush_Corridor, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub ex_Metal_FS4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Metal_FS4.MouseDown, ex_Metal_FS7.MouseDown, ex_Metal_FS9.MouseDown, ex_Metal_FS11.MouseDown, ex_Metal_FS13.MouseDown
        ' Metal_FloorFlush preset, the non-corridor counterpart of the handler above, again cast
        ' as PictureBox.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Metal_FloorFlush, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub


    Private Sub Ex_Architectural_Floor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural_Floor20.MouseDown, Ex_Architectural_Floor35.MouseDown, Ex_Architectural_Floor29.MouseDown, Ex_Architectural_Floor41.MouseDown
        ' Architectural floor-flush tiles are the only ones in this file created with a pattern,
        ' SquareSolo; all other options are None with frame style N.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Architectural_FloorFlush, TormeNex.TilePatterns.SquareSolo, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If


    End Sub
    Private Sub Ex_ArchitecturalFloorCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Arch_Floor_Corridor20.MouseDown, Ex_Arch_Floor_Corridor35.MouseDown, Ex_Arch_Floor_Corridor29.MouseDown, Ex_Arch_Floor_Corridor41.MouseDown
        ' Corridor variant of the architectural floor-flush preset, also with pattern SquareSolo.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Architectural_FloorFlush_Corridor, TormeNex.TilePatterns.SquareSolo, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    Private Sub Ex_Acoustic_FloorFlush20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic_FloorFlush20.MouseDown, Ex_Acoustic_FloorFlush35.MouseDown, Ex_Acoustic_FloorFlush29.MouseDown, Ex_Acoustic_FloorFlush41.MouseDown
        ' Acoustic_FloorFlush preset with all options None.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Acoustic_FloorFlush, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_Acoustic_FloorFlushCW_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic_FloorFlushCW29.MouseDown, Ex_Acoustic_FloorFlushCW35.MouseDown, Ex_Acoustic_FloorFlushCW41.MouseDown, Ex_Acoustic_FloorFlushCW20.MouseDown
        ' Acoustic_FloorFlush_Corridor preset; the CW controls map to the corridor type.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Acoustic_FloorFlush_Corridor, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_Fabric_FloorFlush20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric_FloorFlush41.MouseDown, Ex_Fabric_FloorFlush20.MouseDown, Ex_Fabric_FloorFlush29.MouseDown, Ex_Fabric_FloorFlush35.MouseDown
        ' Fabric_FloorFlush preset with all options None.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Fabric_FloorFlush, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_Fabric_FloorFlushCW_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric_FloorFlushCW35.MouseDown, Ex_Fabric_FloorFlushCW29.MouseDown, Ex_Fabric_FloorFlushCW41.MouseDown, Ex_Fabric_FloorFlushCW20.MouseDown
        ' Fabric_FloorFlush_Corridor preset; as with the acoustic handlers, the CW controls map to
        ' the corridor type.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Fabric_FloorFlush_Corridor, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub ex_Laminate_FS4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Laminate_FS11.MouseDown, ex_Laminate_FS7.MouseDown, ex_Laminate_FS9.MouseDown, ex_Laminate_FS13.MouseDown, ex_Laminate_FS4.MouseDown
        ' Laminate_FloorFlush preset; these senders are PictureBox controls.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Laminate_FloorFlush, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    Private Sub ex_Laminate_FSC4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Laminate_FSC7.MouseDown, ex_Laminate_FSC11.MouseDown, ex_Laminate_FSC4.MouseDown, ex_Laminate_FSC9.MouseDown, ex_Laminate_FSC13.MouseDown
        ' Laminate_FloorFlush_Corridor preset, with the FSC controls mapping to the corridor type.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Laminate_FloorFlush_Corridor, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    Private Sub ex_WoodPower_FS4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_WoodPower_FS9.MouseDown, ex_WoodPower_FS4.MouseDown, ex_WoodPower_FS7.MouseDown
        ' Wood_Power_FloorFlush preset; it is not in the TH_38 reject list of BadInsertionPoint,
        ' which names Wood_PowerComm.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Wood_Power_FloorFlush, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_MetalC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_MetalC0.MouseDown, _
     Ex_MetalC1.MouseDown, _
      Ex_MetalC12.MouseDown, _
       Ex_MetalC2.MouseDown, _
        Ex_MetalC3.MouseDown, _
         Ex_MetalC5.MouseDown, _
          Ex_MetalC6.MouseDown, _
           Ex_MetalC8.MouseDown, _
            Ex_MetalC10.MouseDown, _
             Ex_MetalC14.MouseDown
        ' Metal_Corridor preset; these senders are cast to UserControl, unlike the metal
        ' floor-flush ones.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Metal_Corridor, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.N, _
                     TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_Acoustic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic0.MouseDown, _
     Ex_Acoustic1.MouseDown, _
      Ex_Acoustic12.MouseDown, _
       Ex_Acoustic2.MouseDown, _
        Ex_Acoustic3.MouseDown, _
         Ex_Acoustic5.MouseDown, _
          Ex_Acoustic6.MouseDown, _
           Ex_Acoustic8.MouseDown, _
            Ex_Acoustic10.MouseDown, _
             Ex_Acoustic14.MouseDown
        ' Acoustic preset with all options None, cast as UserControl.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Acoustic, TormeNex.TilePatterns.None, _
                    TormeNex.TileFrameStyles.N, _
                    TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                    TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                    TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_Acoustic_Corridor0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic_Corridor0.MouseDown, _
     Ex_Acoustic_Corridor1.MouseDown, _
      Ex_Acoustic_Corridor12.MouseDown, _
       Ex_Acoustic_Corridor2.MouseDown, _
        Ex_Acoustic_Corridor3.MouseDown, _
         Ex_Acoustic_Corridor5.MouseDown, _
          Ex_Acoustic_Corridor6.MouseDown, _
           Ex_Acoustic_Corridor8.MouseDown, _
            Ex_Acoustic_Corridor10.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            ' Acoustic_Corridor preset with all options None.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Acoustic_Corridor, TormeNex.TilePatterns.None, _
                    TormeNex.TileFrameStyles.N, _
                    TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, _
                    TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                    TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_DoubleGlazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleGlazed2.MouseDown, _
     Ex_DoubleGlazed5.MouseDown, _
      Ex_DoubleGlazed6.MouseDown, _
       Ex_DoubleGlazed8.MouseDown, _
        Ex_DoubleGlazed3.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            ' Double_Glazed preset with frame style S and Frost glazing; the symmetric handler
            ' below differs only in frame style.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Double_Glazed, TormeNex.TilePatterns.None, _
                 TormeNex.TileFrameStyles.S, _
                 TormeNex.GlazingFinishStyles.Frost, TormeNex.PowerConfigurations.None, _
                 TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                 TormeNex.WhiteBoardOptions.None)
        End If

    End Sub
    Private Sub Ex_DoubleGlazedSym_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_DoubleGlazedSym2.MouseDown, _
     Ex_DoubleGlazedSym5.MouseDown, _
      Ex_DoubleGlazedSym6.MouseDown, _
       Ex_DoubleGlazedSym8.MouseDown, _
        Ex_DoubleGlazedSym3.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            ' Uses the same Double_Glazed type as the handler above; frame style W instead of S is
            ' the only difference.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Double_Glazed, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.W, _
                     TormeNex.GlazingFinishStyles.Frost, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If

    End Sub
    Private Sub Ex_DoubleGlazedCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleGlazedCorridor14.MouseDown, _
    Ex_DoubleGlazedCorridor8.MouseDown, _
     Ex_DoubleGlazedCorridor6.MouseDown, _
      Ex_DoubleGlazedCorridor5.MouseDown, _
       Ex_DoubleGlazedCorridor3.MouseDown, _
        Ex_DoubleGlazedCorridor2.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            ' Double_Glazed_Corridor preset with frame style S and Frost glazing.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.S, _
                     TormeNex.GlazingFinishStyles.Frost, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    Private Sub Ex_Glazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed3.MouseDown, _
     Ex_Glazed5.MouseDown, _
      Ex_Glazed6.MouseDown, _
       Ex_Glazed8.MouseDown, _
        Ex_Glazed2.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            ' Single Glazed preset with frame style S and Clear glazing, unlike the Frost used by
            ' the double glazed presets.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Glazed, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.S, _
                     TormeNex.GlazingFinishStyles.Clear, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub
    Private Sub Ex_GlazedSymmetric_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_GlazedSymmetric3.MouseDown, _
   Ex_GlazedSymmetric5.MouseDown, _
    Ex_GlazedSymmetric6.MouseDown, _
     Ex_GlazedSymmetric8.MouseDown, _
      Ex_GlazedSymmetric2.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mPanelBuilder.RunCatalog Then
            ' Glazed with Clear glazing like the handler above, but frame style W; type and finish
            ' are otherwise identical.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Glazed, TormeNex.TilePatterns.None, _
                     TormeNex.TileFrameStyles.W, _
                     TormeNex.GlazingFinishStyles.Clear, TormeNex.PowerConfigurations.None, _
                     TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, _
                     TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

End Class
