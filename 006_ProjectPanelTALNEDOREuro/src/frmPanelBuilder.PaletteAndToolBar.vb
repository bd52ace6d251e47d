' Handles the palette of tile picture boxes, the menus and the toolbar of the panel builder form.
' A left press on a palette box, when runcatalog is False, starts a new tile through
' newTile_MouseDown with the tile type chosen by the handler. Several handlers then read a digit
' from the pressed control's name and write style and pattern values onto cTile(intcurrentTile).
' While Dragging is set, shared MouseMove and MouseUp handlers pass the drag on to TileMouseMove
' and TileMouseUp. Menu items and toolbar buttons mostly go through Menu_Click, keyed by a string;
' toggles flip a Boolean and then call the routine that applies it, and some settings are written
' to the INI file at strPathINI.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Each palette handler passes the pressed box's Tag as the first argument and fills every
    ''' style argument with its None value, so only the tile type differs between Painted, Laminate,
    ''' Accessory, Perforated and Open tiles. The same left-button and runcatalog check guards every
    ''' creating handler, so right clicks and presses during a catalog run create nothing.
    ''' </summary>
    Private Sub Ex_Painted_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Painted2.MouseDown, Painted1.MouseDown, Ex_Painted0.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Painted, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
        End If
    End Sub
    ''' <summary>
    ''' Identical to the Painted handler except for TileTypes.Laminate; all seven laminate boxes
    ''' share one handler because the Tag, not the control, tells the tiles apart.
    ''' </summary>
    Private Sub Ex_Laminate_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate6.MouseDown, Ex_Laminate5.MouseDown, Ex_Laminate4.MouseDown, Ex_Laminate3.MouseDown, Ex_Laminate2.MouseDown, Ex_Laminate1.MouseDown, Ex_Laminate0.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Laminate, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Accessory tiles are created with no extra properties set after the call, unlike the access
    ''' door, architectural and glazed handlers below.
    ''' </summary>
    Private Sub Ex_Accessory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Accessory1.MouseDown, Ex_Accessory0.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Accessory, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
        End If
    End Sub
    ''' <summary>
    ''' The whiteboard option is chosen from the control name rather than the Tag, because the
    ''' option has to be passed into newTile_MouseDown itself instead of being set on the tile
    ''' afterwards.
    ''' </summary>
    Private Sub Ex_Whiteboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Whiteboard2.MouseDown, Ex_Whiteboard1.MouseDown, Ex_Whiteboard4.MouseDown, Ex_Whiteboard3.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then

            Dim tmpcount1 As String = CType(sender, PictureBox).Name
            ' "Ex_Whiteboard" is 13 characters long, so index 13 is the digit after it; for
            ' Ex_Whiteboard3 this gives "3", which selects the tackable NT option.
            tmpcount1 = tmpcount1.Substring(13, 1)
            ' A digit other than 1 to 4 matches no case and creates no tile, because here the
            ' creating call sits inside the cases.
            Select Case tmpcount1
                Case Is = "1", "2"  'button style
                    'Create white board
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Whiteboard, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.NN)
                Case Is = "3", "4"  'tackable style
                    'Create white board
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Whiteboard, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.NT)
            End Select
        End If
    End Sub

    Private Sub Ex_AccessDoor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor2.MouseDown, Ex_AccessDoor1.MouseDown, Ex_AccessDoor3.MouseDown, Ex_AccessDoor4.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            ' "Ex_AccessDoor" is also 13 characters, so the digit at index 13 is converted from
            ' text to Integer; Ex_AccessDoor4 gives 4.
            Dim tmpNum As Integer = CType(sender, PictureBox).Name.Substring(13, 1)
            'Create access door
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Access_Door, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
            ' The tile is created before this Select, so the style and finish are written to
            ' whatever index newTile_MouseDown leaves in intcurrentTile; reversing the two steps
            ' would change the previous tile instead. The finish passed in as none is replaced in
            ' every case here.
            Select Case tmpNum
                ' Digits pair up as style by finish: 1 is S with N, 2 is D with N, 3 is S with S,
                ' 4 is D with S; the odd digits give style S and the upper pair gives finish S.
                Case Is = 1
                    cTile(intcurrentTile).AccessDoorStyle = TileAccessDoorStyles.S
                    cTile(intcurrentTile).AccessDoorFinish = TileAccessDoorFinish.N
                Case Is = 2
                    cTile(intcurrentTile).AccessDoorStyle = TileAccessDoorStyles.D
                    cTile(intcurrentTile).AccessDoorFinish = TileAccessDoorFinish.N
                Case Is = 3
                    cTile(intcurrentTile).AccessDoorStyle = TileAccessDoorStyles.S
                    cTile(intcurrentTile).AccessDoorFinish = TileAccessDoorFinish.S
                Case Is = 4
                    cTile(intcurrentTile).AccessDoorStyle = TileAccessDoorStyles.D
                    cTile(intcurrentTile).AccessDoorFinish = TileAccessDoorFinish.S
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Only Ex_Power3 is wired to this handler, and "Ex_Power" is 8 characters, so Substring(8, 1)
    ''' yields "3" and the D power application is applied.
    ''' </summary>
    Private Sub Power_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Power3.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            ' Unlike the access door handler, the tile is created inside each case, so a digit
            ' other than 2 or 3 creates no tile at all.
            Select Case CInt(CType(sender, PictureBox).Name.Substring(8, 1))
                Case Is = 2
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Power, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    ' PowerApplication is set right after creation, on the tile index the creating
                    ' call left in intcurrentTile.
                    cTile(intcurrentTile).PowerApplication = TilePowerApplications.B
                Case Is = 3
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Power, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).PowerApplication = TilePowerApplications.D
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Perforated tiles take only the type; the shared MouseMove and MouseUp handlers below also
    ''' list Ex_Perforated, so its drag is completed the same way.
    ''' </summary>
    Private Sub Ex_Perforated_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Perforated.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Perforated, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
        End If

    End Sub

    Private Sub Ex_Architectural_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural6.MouseDown, Ex_Architectural5.MouseDown, Ex_Architectural2.MouseDown, Ex_Architectural1.MouseDown, Ex_Architectural8.MouseDown, Ex_Architectural7.MouseDown, Ex_Architectural4.MouseDown, Ex_Architectural3.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            ' "Ex_Architectural" is 16 characters, so index 16 holds the single digit 1 to 8 of
            ' the control name.
            Dim tmpNum As Integer = CType(sender, PictureBox).Name.Substring(16, 1)
            'Create architecture
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
            ' Digits go in pairs: 1 to 4 use SquareCollective and 5 to 8 SquareSolo, with style P
            ' for 1, 2, 5, 6 and E for 3, 4, 7, 8; for example Ex_Architectural7 gives E with
            ' SquareSolo.
            Select Case tmpNum
                Case Is = 1, 2
                    cTile(intcurrentTile).ArchitecturalStyles = TileArchitecturalStyles.P
                    cTile(intcurrentTile).Patterns = TilePatterns.SquareCollective
                Case Is = 5, 6
                    cTile(intcurrentTile).ArchitecturalStyles = TileArchitecturalStyles.P
                    cTile(intcurrentTile).Patterns = TilePatterns.SquareSolo
                Case Is = 3, 4
                    cTile(intcurrentTile).ArchitecturalStyles = TileArchitecturalStyles.E
                    cTile(intcurrentTile).Patterns = TilePatterns.SquareCollective
                Case Is = 7, 8
                    cTile(intcurrentTile).ArchitecturalStyles = TileArchitecturalStyles.E
                    cTile(intcurrentTile).Patterns = TilePatterns.SquareSolo
            End Select
        End If
    End Sub

    Private Sub Ex_Open_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open2.MouseDown, Ex_Open1.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Open, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
        End If

    End Sub

    ''' <summary>
    ''' Twenty glazed boxes map to ten glazing variants, two boxes per variant, and the name number
    ''' decides both the tile type and the values written afterwards.
    ''' </summary>
    Private Sub Glazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed8.MouseDown, Ex_Glazed6.MouseDown, Ex_Glazed4.MouseDown, Ex_Glazed2.MouseDown, Ex_Glazed5.MouseDown, Ex_Glazed7.MouseDown, Ex_Glazed3.MouseDown, Ex_Glazed1.MouseDown, Ex_Glazed10.MouseDown, Ex_Glazed9.MouseDown, Ex_GlazedD20.MouseDown, Ex_Glazed19.MouseDown, Ex_Glazed18.MouseDown, Ex_Glazed16.MouseDown, Ex_Glazed14.MouseDown, Ex_Glazed12.MouseDown, Ex_Glazed15.MouseDown, Ex_Glazed17.MouseDown, Ex_Glazed13.MouseDown, Ex_Glazed11.MouseDown
        If e.Button = MouseButtons.Left And runcatalog = False Then
            ' Substring(9) drops the nine characters of "Ex_Glazed" and keeps the rest, which can
            ' be one or two digits; Replace removes the D of Ex_GlazedD20 so it also yields 20.
            ' For example, Ex_Glazed13 gives "13", then 13, which selects a double-sided Louvered
            ' tile.
            Select Case CInt(CType(sender, PictureBox).Name.Substring(9).Replace("D", ""))
                ' Numbers 1 to 10 give single glazing S and 11 to 20 double glazing D. Within each
                ' half the pairs run None, Louvered, SquareSolo, SquareCollective, SquarePortal,
                ' and only the None pairs, 1-2 and 11-12, use TileTypes.Glazed; all other pairs
                ' use Architectural_Glazed.
                Case Is = 1, 2  'Single solid
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    ' GlazingStyles and Patterns are set after creation on the tile at
                    ' intcurrentTile, overriding the None values passed to newTile_MouseDown.
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.S
                    cTile(intcurrentTile).Patterns = TilePatterns.None
                Case Is = 3, 4  'Architectural Glazed 1 on 1
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural_Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.S
                    cTile(intcurrentTile).Patterns = TilePatterns.Louvered
                Case Is = 5, 6  'Architectural Glazed 1 on 1
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural_Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.S
                    cTile(intcurrentTile).Patterns = TilePatterns.SquareSolo
                Case Is = 7, 8  'Architectural Glazed 1 on 1
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural_Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.S
                    cTile(intcurrentTile).Patterns = TilePatterns.SquareCollective
                Case Is = 9, 10 '6:1 Glazer
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural_Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.S
                    cTile(intcurrentTile).Patterns = TilePatterns.SquarePortal
                Case Is = 11, 12    'solid double sided
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.D
                    cTile(intcurrentTile).Patterns = TilePatterns.None
                Case Is = 13, 14    'architectural double sided
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural_Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.D
                    cTile(intcurrentTile).Patterns = TilePatterns.Louvered
                Case Is = 15, 16    'architectural double sided
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural_Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.D
                    cTile(intcurrentTile).Patterns = TilePatterns.SquareSolo
                Case Is = 17, 18    'architectural double sided
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural_Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.D
                    cTile(intcurrentTile).Patterns = TilePatterns.SquareCollective
                Case 19, 20   '6:1 double sided
                    'Create single pane class and properties;
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TileTypes.Architectural_Glazed, TileArchitecturalStyles.None, TileGlazingStyles.None, TilePatterns.None, TileFinishStyles.None, TileAccessDoorFinish.none, WhiteBoardOptions.None)
                    cTile(intcurrentTile).GlazingStyles = TileGlazingStyles.D
                    cTile(intcurrentTile).Patterns = TilePatterns.SquarePortal
                ' A number outside 1 to 20 creates nothing, since every creating call is inside a
                ' case.
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Leaving any palette box restores the default cursor, undoing the custom cursor that
    ''' MouseMove shows while hovering.
    ''' </summary>
    Private Sub Ex_Acoustic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AccessDoor2.MouseLeave, Ex_AccessDoor1.MouseLeave, Ex_Perforated.MouseLeave, Ex_wood6.MouseLeave, Ex_wood5.MouseLeave, Ex_wood4.MouseLeave, Ex_wood3.MouseLeave, Ex_wood2.MouseLeave, Ex_wood1.MouseLeave, Ex_wood0.MouseLeave, Ex_Laminate6.MouseLeave, Ex_Laminate5.MouseLeave, Ex_Laminate4.MouseLeave, Ex_Laminate3.MouseLeave, Ex_Laminate2.MouseLeave, Ex_Laminate1.MouseLeave, Ex_Laminate0.MouseLeave, Ex_Architectural6.MouseLeave, Ex_Architectural5.MouseLeave, Ex_Architectural2.MouseLeave, Ex_Architectural1.MouseLeave, Ex_Architectural8.MouseLeave, Ex_Architectural7.MouseLeave, Ex_Architectural4.MouseLeave, Ex_Architectural3.MouseLeave, Ex_Glazed8.MouseLeave, Ex_Glazed6.MouseLeave, Ex_Glazed4.MouseLeave, Ex_Glazed2.MouseLeave, Ex_Glazed5.MouseLeave, Ex_Glazed7.MouseLeave, Ex_Glazed3.MouseLeave, Ex_Glazed1.MouseLeave, Ex_Open2.MouseLeave, Ex_Open1.MouseLeave, Ex_Acoustic4.MouseLeave, Ex_Acoustic1.MouseLeave, Ex_Acoustic0.MouseLeave, Ex_Tackable.MouseLeave, Ex_Baseboard3.MouseLeave, Ex_Baseboard2.MouseLeave, Ex_Baseboard1.MouseLeave, Ex_Accessory1.MouseLeave, Ex_Accessory0.MouseLeave, Ex_Whiteboard2.MouseLeave, Ex_Whiteboard1.MouseLeave, Painted2.MouseLeave, Painted1.MouseLeave, Ex_Painted0.MouseLeave, Ex_Power3.MouseLeave, Ex_AccessDoor3.MouseLeave, Ex_AccessDoor4.MouseLeave, Ex_Whiteboard4.MouseLeave, Ex_Whiteboard3.MouseLeave, Ex_Glazed10.MouseLeave, Ex_Glazed9.MouseLeave, Ex_GlazedD20.MouseLeave, Ex_Glazed19.MouseLeave, Ex_Glazed18.MouseLeave, Ex_Glazed16.MouseLeave, Ex_Glazed14.MouseLeave, Ex_Glazed12.MouseLeave, Ex_Glazed15.MouseLeave, Ex_Glazed17.MouseLeave, Ex_Glazed13.MouseLeave, Ex_Glazed11.MouseLeave
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' A Windows Forms control that receives a mouse press captures the mouse until release, so
    ''' while a new tile is being dragged these MouseMove events keep arriving at the pressed
    ''' palette box even when the pointer is over the panel. That is why the drag is forwarded to
    ''' TileMouseMove from here.
    ''' </summary>
    Private Sub Ex_Acoustic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor2.MouseMove, Ex_AccessDoor1.MouseMove, Ex_Perforated.MouseMove, Ex_wood6.MouseMove, Ex_wood5.MouseMove, Ex_wood4.MouseMove, Ex_wood3.MouseMove, Ex_wood2.MouseMove, Ex_wood1.MouseMove, Ex_wood0.MouseMove, Ex_Laminate6.MouseMove, Ex_Laminate5.MouseMove, Ex_Laminate4.MouseMove, Ex_Laminate3.MouseMove, Ex_Laminate2.MouseMove, Ex_Laminate1.MouseMove, Ex_Laminate0.MouseMove, Ex_Architectural6.MouseMove, Ex_Architectural5.MouseMove, Ex_Architectural2.MouseMove, Ex_Architectural1.MouseMove, Ex_Architectural8.MouseMove, Ex_Architectural7.MouseMove, Ex_Architectural4.MouseMove, Ex_Architectural3.MouseMove, Ex_Glazed8.MouseMove, Ex_Glazed6.MouseMove, Ex_Glazed4.MouseMove, Ex_Glazed2.MouseMove, Ex_Glazed5.MouseMove, Ex_Glazed7.MouseMove, Ex_Glazed3.MouseMove, Ex_Glazed1.MouseMove, Ex_Open2.MouseMove, Ex_Open1.MouseMove, Ex_Acoustic4.MouseMove, Ex_Acoustic1.MouseMove, Ex_Acoustic0.MouseMove, Ex_Tackable.MouseMove, Ex_Baseboard3.MouseMove, Ex_Baseboard2.MouseMove, Ex_Baseboard1.MouseMove, Ex_Accessory1.MouseMove, Ex_Accessory0.MouseMove, Ex_Whiteboard2.MouseMove, Ex_Whiteboard1.MouseMove, Painted2.MouseMove, Painted1.MouseMove, Ex_Painted0.MouseMove, Ex_Power3.MouseMove, Ex_AccessDoor3.MouseMove, Ex_AccessDoor4.MouseMove, Ex_Whiteboard4.MouseMove, Ex_Whiteboard3.MouseMove, Ex_Glazed10.MouseMove, Ex_Glazed9.MouseMove, Ex_GlazedD20.MouseMove, Ex_Glazed19.MouseMove, Ex_Glazed18.MouseMove, Ex_Glazed16.MouseMove, Ex_Glazed14.MouseMove, Ex_Glazed12.MouseMove, Ex_Glazed15.MouseMove, Ex_Glazed17.MouseMove, Ex_Glazed13.MouseMove, Ex_Glazed11.MouseMove
        If Dragging Then
            TileMouseMove(intcurrentTile)
        ElseIf runcatalog Then
            ' During a catalog run the palette boxes create nothing, so the plain cursor is shown
            ' instead of the custom one.
            Cursor = Cursors.Default
        Else
            ' Outside a drag or a catalog run, hovering shows the second entry of
            ' cCursors.customCursors, index 1.
            Cursor = cCursors.customCursors(1)
        End If
    End Sub
    ''' <summary>
    ''' Because of the same mouse capture, the release that ends a new-tile drag is raised on the
    ''' palette box, so it is passed to TileMouseUp with the current tile index and False.
    ''' </summary>
    Private Sub Ex_Acoustic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor2.MouseUp, Ex_AccessDoor1.MouseUp, Ex_Perforated.MouseUp, Ex_wood6.MouseUp, Ex_wood5.MouseUp, Ex_wood4.MouseUp, Ex_wood3.MouseUp, Ex_wood2.MouseUp, Ex_wood1.MouseUp, Ex_wood0.MouseUp, Ex_Laminate6.MouseUp, Ex_Laminate5.MouseUp, Ex_Laminate4.MouseUp, Ex_Laminate3.MouseUp, Ex_Laminate2.MouseUp, Ex_Laminate1.MouseUp, Ex_Laminate0.MouseUp, Ex_Architectural6.MouseUp, Ex_Architectural5.MouseUp, Ex_Architectural2.MouseUp, Ex_Architectural1.MouseUp, Ex_Architectural8.MouseUp, Ex_Architectural7.MouseUp, Ex_Architectural4.MouseUp, Ex_Architectural3.MouseUp, Ex_Glazed8.MouseUp, Ex_Glazed6.MouseUp, Ex_Glazed4.MouseUp, Ex_Glazed2.MouseUp, Ex_Glazed5.MouseUp, Ex_Glazed7.MouseUp, Ex_Glazed3.MouseUp, Ex_Glazed1.MouseUp, Ex_Open2.MouseUp, Ex_Open1.MouseUp, Ex_Acoustic4.MouseUp, Ex_Acoustic1.MouseUp, Ex_Acoustic0.MouseUp, Ex_Tackable.MouseUp, Ex_Baseboard3.MouseUp, Ex_Baseboard2.MouseUp, Ex_Baseboard1.MouseUp, Ex_Accessory1.MouseUp, Ex_Accessory0.MouseUp, Ex_Whiteboard2.MouseUp, Ex_Whiteboard1.MouseUp, Painted2.MouseUp, Painted1.MouseUp, Ex_Painted0.MouseUp, Ex_Power3.MouseUp, Ex_AccessDoor3.MouseUp, Ex_AccessDoor4.MouseUp, Ex_Whiteboard4.MouseUp, Ex_Whiteboard3.MouseUp, Ex_Glazed10.MouseUp, Ex_Glazed9.MouseUp, Ex_GlazedD20.MouseUp, Ex_Glazed19.MouseUp, Ex_Glazed18.MouseUp, Ex_Glazed16.MouseUp, Ex_Glazed14.MouseUp, Ex_Glazed12.MouseUp, Ex_Glazed15.MouseUp, Ex_Glazed17.MouseUp, Ex_Glazed13.MouseUp, Ex_Glazed11.MouseUp
        If Dragging Then
            TileMouseUp(intcurrentTile, False)
        End If
    End Sub
    ''' <summary>
    ''' Close raises the form's normal closing sequence; the toolbar Exit button does the same.
    ''' </summary>
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The check mark is flipped first, so the INI file and bool_TAG1 both receive the new state,
    ''' not the old one.
    ''' </summary>
    Private Sub mnuSIFTag1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag1.Click
        mnuSIFTag1.Checked = Not mnuSIFTag1.Checked
        ' The setting is stored under section "Options", key "TAG 1", in the file at strPathINI,
        ' with the Boolean passed as the value.
        cPB.INI_Write("Options", "TAG 1", mnuSIFTag1.Checked, strPathINI)
        bool_TAG1 = mnuSIFTag1.Checked
    End Sub

    ''' <summary>
    ''' The menu wrappers send a fixed key to Menu_Click, so the menu and the toolbar share one
    ''' implementation per command.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Menu_Click("New")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        Menu_Click("Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        Menu_Click("PN")
    End Sub

    ''' <summary>
    ''' Dispatches a command by its exact key; a key that matches no case does nothing. The "Open"
    ''' branch is reached in this file only from the toolbar.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        Select Case mnuName
            Case Is = "Open"
                '************************** Open **************************
                Dim fd As New OpenFileDialog
                With fd
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    .FileName = "" ' used to clear out any previous selectedfilenames
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*" 'This selects only document files to be listed.
                    ' The dialog starts in the project folder held in strTheProjectPath.
                    .InitialDirectory = strTheProjectPath
                End With

                ' Cancelling the dialog leaves everything as it was.
                If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim Position As Integer
                    Dim PositionBegin As Integer

                    ' InStrRev returns the 1-based position of the last ".pty", or 0 if there is
                    ' none. A nonzero result counts as True. A file picked through "All files"
                    ' whose name lacks ".pty", in any letter case, is ignored without a message.
                    Position = InStrRev(fd.FileName, ".pty", -1, CompareMethod.Text)

                    If Position Then
                        Dim filestreamread As System.IO.Stream
                        ' OpenFile opens the selected file for reading; the stream is closed
                        ' further down on both the success and the failure path of Load_PTY.
                        filestreamread = fd.OpenFile()

                        If Not (filestreamread Is Nothing) Then
                            ' Load_PTY reads the file by its full path and reports success as a
                            ' Boolean; only on success are the panel type name and picture
                            ' updated.
                            If Load_PTY(fd.FileName) Then
                                PositionBegin = InStrRev(fd.FileName, IO.Path.DirectorySeparatorChar)
                                ' PositionBegin is the 1-based position of the last path separator. Used as a
                                ' 0-based index, it points at the first character of the file
                                ' name. Subtracting 4 more drops ".pty", so this assumes the path
                                ' ends with those four characters. For example, "C:\p\Wall.pty"
                                ' has length 13 and the last "\" at position 5, so ToCharArray(5,
                                ' 13 - 5 - 4 = 4) gives "Wall". A path with no separator leaves
                                ' strPanelTypeName unchanged.
                                If PositionBegin Then strPanelTypeName = New String(CType(fd.FileName.ToCharArray(PositionBegin, fd.FileName.Length - PositionBegin - 4), Char()))

                                ' PicturePanelType runs after strPanelTypeName has been set from
                                ' the file name, so it works with the name of the file just
                                ' loaded.
                                PicturePanelType()
                            Else
                                ' When loading fails, SelectedListIndex goes back to 0.
                                SelectedListIndex = 0
                            End If

                            filestreamread.Close()
                        End If

                    End If

                End If
                '************************** End Open **********************************
            Case Is = "PN"
                '*************************** PN ****************************
                boolViewPartNumber = Not boolViewPartNumber
                ' The flag is flipped before ViewPN runs, so the call happens with the new value
                ' in place; Graph, OnTop and StatusBar follow the same pattern.
                ViewPN()
                '****************************************************************************
            Case Is = "Graph"
                '*************************** Graph ****************************
                boolViewImgOnTile = Not boolViewImgOnTile
                ViewImg()
                '****************************************************************************
            Case Is = "New"
                '*************************** New ****************************
                'The new Function is the same as the Exit.  Instead of closing the Project
                'The program should be set back to default.
                ClearAll()
                '****************************************************************************
            Case Is = "OnTop"
                '*************************** OnTop ****************************
                boolAlwaysOnTop = Not boolAlwaysOnTop
                ' AllWaysOnTop is called after boolAlwaysOnTop is toggled; other handlers in this
                ' file also set TopMost back from that same flag after showing dialogs.
                AllWaysOnTop()
                '****************************************************************************
            Case Is = "StatusBar"
                '*************************** StatusBar ****************************
                boolViewStatusBar = Not boolViewStatusBar
                ViewStatusbar()
                '****************************************************************************
                '*************************** Help ****************************
            Case Is = "Help"
                ' Help shows the splash image from the project resources, passing True as the
                ' first argument.
                cPB.ShowSplash(True, My.Resources.Resources.Splash)
                '****************************************************************************
        End Select
    End Sub

    Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        ' Only the form's TopMost is restored afterwards; the path is handled entirely by
        ' cPB.ShowProjectPath.
        cPB.ShowProjectPath()
        ' After the path dialog, TopMost follows the always-on-top setting.
        Me.TopMost = boolAlwaysOnTop
    End Sub

    Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Menu_Click("OnTop")
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Menu_Click("Help")
    End Sub

    Private Sub mnuStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")
    End Sub

    ''' <summary>
    ''' Toggles tips directly instead of through Menu_Click; the toolbar Tip button repeats the same
    ''' two steps.
    ''' </summary>
    Private Sub mnuShowTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        boolViewTips = Not boolViewTips
        ShowTips()
    End Sub

    ''' <summary>
    ''' Despite its name this handles mnuSIFTag3SideLevel and passes False to sifOption_Color, while
    ''' the next handler passes True for the color item.
    ''' </summary>
    Private Sub mnuSIFTag1SideLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3SideLevel.Click
        sifOption_Color(False)
    End Sub
    Private Sub mnuSIFTag1Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3Color.Click
        sifOption_Color(True)
    End Sub

    Private Sub mnuSIFTAG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTAG2.Click
        ' TopMost is cleared first so that the always-on-top form cannot cover the input box.
        Me.TopMost = False

        Dim tmpstr As String
        tmpstr = InputBox(vbLf & "Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value")
        ' An empty result, from Cancel or a blank entry, leaves Tag 2 as it was.
        If tmpstr <> "" Then
            txtTag2.Text = tmpstr
            ' Text longer than 20 characters is cut to the first 20; a 25 character entry keeps
            ' characters 1 to 20. The text is assigned twice in that case, and the TextChanged
            ' handler leaves strsifTag2 holding the shortened value.
            If txtTag2.TextLength > 20 Then
                txtTag2.Text = tmpstr.Substring(0, 20)
            End If
            ' Focus moves to the tag box only when a new value was entered.
            txtTag2.Focus()
        End If
        ' TopMost is set back to the value boolAlwaysOnTop holds.
        Me.TopMost = boolAlwaysOnTop
    End Sub

    ''' <summary>
    ''' strsifTag2 follows every change to the box, whether typed by the user or set in code, such
    ''' as by the Tag 2 menu.
    ''' </summary>
    Private Sub txtTag2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTag2.TextChanged
        strsifTag2 = txtTag2.Text
    End Sub

    ''' <summary>
    ''' The panel's StackOnCount is passed as the add-on to remove, so the most recently stacked
    ''' add-on goes; the next handler does the same for the other menu.
    ''' </summary>
    Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        AddOn_Remove(cPanel(0).StackOnCount)
    End Sub

    Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        AddOn_Remove(cPanel(0).StackOnCount)
    End Sub

    ''' <summary>
    ''' Both remove-all menu items call the same routine.
    ''' </summary>
    Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    ''' <summary>
    ''' ClearAllTiles runs only when CheckIfTilesPlaced returns True; the other clear-all item
    ''' repeats the same check.
    ''' </summary>
    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        If CheckIfTilesPlaced() Then
            ClearAllTiles()
        End If
    End Sub

    Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        If CheckIfTilesPlaced() Then
            ClearAllTiles()
        End If
    End Sub

    ''' <summary>
    ''' The panel-level Properties item opens the window and then loads properties with False and
    ''' index 0, while the second Properties item only opens the window.
    ''' </summary>
    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
        ShowPropertyWindow(True)
        ShowTileProperties(False, 0)
    End Sub

    Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
        ShowPropertyWindow(True)
    End Sub

    Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        ' ClearTile empties the current tile first, then CheckForStrays runs over the layout left
        ' after the removal.
        ClearTile(intcurrentTile)
        CheckForStrays()
    End Sub

    Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        ' Here the tile properties are loaded for the current tile before the window is shown, the
        ' opposite order to mnuProperties.
        ShowTileProperties(True, intcurrentTile)
        ShowPropertyWindow(True)
    End Sub

    Private Sub mnuInputSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInput.Click
        ' UseSpecialName is set before the modal input form opens, and execution waits at
        ' ShowDialog until it closes.
        UseSpecialName = True
        frmInput.ShowDialog()
        ' After the dialog, the current tile's part number is rebuilt from its height, converted
        ' to a string, with "xx" as the third argument, and then AssignTilePartnumber applies it;
        ' this runs whatever way the dialog was closed.
        cTile(intcurrentTile).PartNumber = FindPartNumber_Tile(intcurrentTile, ConvertTileHeight_TH_STR(cTile(intcurrentTile).TileHeight), "xx")
        AssignTilePartnumber(intcurrentTile)
    End Sub

    Private Sub mnuMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        ' Both match menu items call MatchInside2Outside with no arguments.
        MatchInside2Outside()
    End Sub

    Private Sub mnuCMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        MatchInside2Outside()
    End Sub

    Private Sub mnuTileToDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        ' The default color shown in the status bar swatch becomes the tile's button color.
        cTile(intcurrentTile).ButtonColor = Me.picStatusBarColor.BackColor
        ' The ACAD color is derived from that same swatch color, so the two color fields stay
        ' consistent.
        cTile(intcurrentTile).ACADColor = cColor.FindACAD_Color(Me.picStatusBarColor.BackColor)
        ' typeChanged is set because the tile's color has changed.
        typeChanged = True
    End Sub

    Private Sub mnuDefaultToTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
        ' Copies the color the other way, from the current tile into the status bar swatch,
        ' without setting typeChanged.
        Me.picStatusBarColor.BackColor = cTile(intcurrentTile).ButtonColor
    End Sub
    Private Sub MnuToolBar_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        ' Any error raised by the actions below stops the action and is reported to the user, so
        ' a failing save, print or open is not mistaken for a success.
        On Error GoTo ToolBarError
        ' Toolbar buttons are told apart by their Tag text; a button whose Tag matches no case, or
        ' has no Tag, does nothing.
        Select Case CType(e.ClickedItem.Tag, String)
            Case Is = "New"
                Menu_Click("New")
            Case Is = "Open"
                Menu_Click("Open")
            Case Is = "Save"
                ' SaveFiles is called with False for Save, while SaveAs uses its own routine.
                SaveFiles(False)
            Case Is = "SaveAs"
                SaveAs()
            Case Is = "Print"
                DoPrint()
            Case Is = "Preview"
                DoPrintPreview()
            Case Is = "PN"
                Menu_Click("PN")
            Case Is = "Graph"
                Menu_Click("Graph")
            Case Is = "OnTop"
                Menu_Click("OnTop")
            Case Is = "Status"
                Menu_Click("StatusBar")
            Case Is = "Help"
                Menu_Click("Help")
            Case Is = "Tip"
                boolViewTips = Not boolViewTips
                ShowTips()
            Case Is = "Exit"
                Me.Close()
            Case Is = "Catalog"
                ' The Catalog button flips its own check state, mirrors it into boolCatalogView
                ' and writes it to the INI file under "Options", key "Catalog View".
                btCatalogView.Checked = Not btCatalogView.Checked
                boolCatalogView = btCatalogView.Checked
                cPB.INI_Write("Options", "Catalog View", boolCatalogView, strPathINI)
        End Select
        ' Exit Sub keeps the normal path from falling into the error block below.
        Exit Sub
ToolBarError:
        ' The message box shows the description of the error that stopped the action.
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
    End Sub


    Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click
        ' Opens the panel options through ShowPanelOption with no arguments.
        ShowPanelOption()
    End Sub
End Class
