' Builds the panel editor's display and the checks that decide where a dragged tile may go.
' ShowPanelOption runs the options dialog, then rebuilds the part-number list for each visible
' outside panel slot and re-runs the top-trim catalog step. The Assign* routines repaint tile
' pictures and the tile and panel captions from the 15 tile slots (cTile 0–14) and 5 panel slots
' (cPanel 0–4), switching between part numbers and type names with boolViewPartNumber.
' CheckIf_OK_ToPlaceTile is the placement gate: it runs the panel, layout, glazed/open and overlap
' checks in turn, and sets the status bar to red or green.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the options dialog, then brings every panel-dependent display up to date. The Cancel
    ''' flag is checked twice, once after the dialog and once after the catalog step, and is reset
    ''' to False each time so a later check does not see a stale value. TopTrimOption is True only
    ''' while CatalogView_Panel runs and is always False when this returns.
    ''' </summary>
    Private Sub ShowPanelOption(ByVal NewPanel As Boolean)
        ' TopMost is dropped first so that a form kept always on top does not cover the modal
        ' dialog; it is restored from boolAlwaysOnTop once the dialog closes.
        Me.TopMost = False
        Dim frmS As New frmOptionsPanel
        ' The system group can only be changed when a new panel is being set up; every click
        ' handler below passes False.
        If NewPanel = False Then
            frmS.grpSystem.Enabled = False
        Else
            frmS.grpSystem.Enabled = True
        End If

        frmS.ShowDialog()
        frmS.Dispose()

        If boolAlwaysOnTop = True Then
            Me.TopMost = True
        Else : Me.TopMost = False
        End If

        ' On a cancelled dialog the options are marked incomplete, and the top-trim picture is
        ' cleared when panel 0 has no top trim (N) or shown as incomplete otherwise.
        If Cancel = True Then
            IncompleteOptions(False, 0)
            If cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.N Then
                Me.picTopTrimOption.Image = Nothing
            Else
                Me.picTopTrimOption.Image = My.Resources.Resources.Incomplete
            End If
            Cancel = False
        End If
        ' The list is cleared and then filled again, so it ends up holding only the panels whose
        ' outside picture is visible. Each slot from 0 to 4 is checked on its own, so a hidden
        ' middle slot is skipped without stopping the later ones.
        ClearPartnumberList()
        If Outsidepanel(0).Visible = True Then
            cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
            SetListPanelPartnumber(0, cPanel(0).PartNumber)
        End If
        If Outsidepanel(1).Visible = True Then
            cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, ConvertPanelHeight_PH_STR(cPanel(1).pHeight), "xx")
            SetListPanelPartnumber(1, cPanel(1).PartNumber)
        End If
        If Outsidepanel(2).Visible = True Then
            cPanel(2).PartNumber = FindPartNumber_Panel(cPanel(2).Type, ConvertPanelHeight_PH_STR(cPanel(2).pHeight), "xx")
            SetListPanelPartnumber(2, cPanel(2).PartNumber)
        End If
        If Outsidepanel(3).Visible = True Then
            cPanel(3).PartNumber = FindPartNumber_Panel(cPanel(3).Type, ConvertPanelHeight_PH_STR(cPanel(3).pHeight), "xx")
            SetListPanelPartnumber(3, cPanel(3).PartNumber)
        End If

        If Outsidepanel(4).Visible = True Then
            cPanel(4).PartNumber = FindPartNumber_Panel(cPanel(4).Type, ConvertPanelHeight_PH_STR(cPanel(4).pHeight), "xx")
            SetListPanelPartnumber(4, cPanel(4).PartNumber)
        End If
        SetPanelOptionLabel()

        ' With no top trim on panel 0, its top-trim fields are reset to Nothing so they do not
        ' keep values from an earlier choice. Otherwise the catalog view for panel 0 is shown in
        ' top-trim mode.
        If cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.N Then
            With cPanel(0)
                .TopTrimOption = Nothing
                .TopTrimON_Counter = Nothing
                .TopTrim_Gtable_Counter = Nothing
                .TopTrimON_Level = Nothing
            End With
            Me.picTopTrimOption.Image = Nothing
        Else
            TopTrimOption = True
            CatalogView_Panel(0, boolCatalogView, False)
            If Cancel = True Then
                IncompleteOptions(False, 0)
                Cancel = False
            End If
        End If
        TopTrimOption = False
    End Sub

    ''' <summary>
    ''' All five option icons share one handler, so the system group is always disabled when the
    ''' dialog is opened from here.
    ''' </summary>
    Private Sub PanelOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelOptions1.Click, PanelOptions2.Click, Paneloptions3.Click, Paneloptions0.Click, PanelOptions4.Click
        ShowPanelOption(False)
    End Sub

    Private Sub PanelOptions_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelOptions1.MouseLeave, PanelOptions2.MouseLeave, Paneloptions3.MouseLeave, Paneloptions0.MouseLeave, PanelOptions4.MouseLeave
        ' The icon's Tag holds its slot number as text, and that number indexes the PanelOptions
        ' array. A Tag that does not match the array position would resize the wrong icon.
        Dim I As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        CType(sender, Control).Cursor = Cursors.Default
        With PanelOptions(I)
            .Image = My.Resources.Resources.Page_Corner1
            ' Puts the icon back to its folded state (height 16 at x 265), the reverse of the
            ' mouse-move handler.
            .Height = 16
            .Left = 265
        End With
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Runs on every mouse move over the icon, so the same enlarged image, size and hint are set
    ''' again each time. Height 31 at x 190 makes the corner grow to the left.
    ''' </summary>
    Private Sub PanelOptions_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelOptions1.MouseMove, PanelOptions2.MouseMove, Paneloptions3.MouseMove, Paneloptions0.MouseMove, PanelOptions4.MouseMove
        Dim I As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        With PanelOptions(I)
            .Image = My.Resources.Resources.Page_Corner2
            .Height = 31
            .Left = 190
        End With
        Status_Text_Icon("Click to select panel options", Nothing)
        CType(sender, Control).Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Sets the picture of one placed tile from its type and finish. Unplaced tiles are not
    ''' touched. When images are turned off, the picture of a placed tile is cleared.
    ''' </summary>
    Private Sub AssignTileImage(ByVal Index As Integer)
        If cTile(Index).Placed = True Then
            If boolViewImgOnTile = True Then
                Select Case cTile(Index).Type
                    Case GaldaLinPAD.TileTypes.Acoustic
                        cTile(Index).Picture = My.Resources.Fabric
                    Case GaldaLinPAD.TileTypes.Acoustic_Base
                        cTile(Index).Picture = My.Resources.Fabric

                    Case GaldaLinPAD.TileTypes.Acoustic_Square
                        cTile(Index).Picture = My.Resources.Fab_Square
                    Case GaldaLinPAD.TileTypes.Acoustic_Base_Square
                        cTile(Index).Picture = My.Resources.Fab_Square

                    Case GaldaLinPAD.TileTypes.Access_Door
                        If cTile(Index).FinishStyle = GaldaLinPAD.TileFinishStyles.W Then
                            cTile(Index).Picture = My.Resources.Wood
                        Else : cTile(Index).Picture = My.Resources.Fabric
                        End If
                    Case GaldaLinPAD.TileTypes.Split_Access_Door
                        If cTile(Index).FinishStyle = GaldaLinPAD.TileFinishStyles.W Then
                            cTile(Index).Picture = My.Resources.Wood_door6
                        Else : cTile(Index).Picture = My.Resources.access_Door
                        End If
                    Case GaldaLinPAD.TileTypes.Access_Cover
                        cTile(Index).Picture = My.Resources.Fab_Square

                    Case GaldaLinPAD.TileTypes.Power
                        cTile(Index).Picture = My.Resources.Power
                    Case GaldaLinPAD.TileTypes.Communications
                        cTile(Index).Picture = My.Resources.Communications

                    Case GaldaLinPAD.TileTypes.Tackable
                        cTile(Index).Picture = My.Resources.Tackable
                    Case GaldaLinPAD.TileTypes.Tackable_Square
                        cTile(Index).Picture = My.Resources.Tackable_Square

                    Case GaldaLinPAD.TileTypes.Accessory
                        cTile(Index).Picture = My.Resources.accessory

                    ' Only the four pairings of style P or E with the Circle or Dot_Solo pattern
                    ' set a picture. Any other pairing, for example Louvered, leaves the earlier
                    ' picture in place.
                    Case GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileTypes.Architectural_Access_Door
                        If cTile(Index).ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.P And cTile(Index).Patterns = GaldaLinPAD.TilePatterns.Circle Then
                            cTile(Index).Picture = My.Resources.Architectural_Circle
                        ElseIf cTile(Index).ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.E And cTile(Index).Patterns = GaldaLinPAD.TilePatterns.Circle Then
                            cTile(Index).Picture = My.Resources.Architectural_Circle_Emb
                        ElseIf cTile(Index).ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.P And cTile(Index).Patterns = GaldaLinPAD.TilePatterns.Dot_Solo Then
                            cTile(Index).Picture = My.Resources.Architectural_Dot
                        ElseIf cTile(Index).ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.E And cTile(Index).Patterns = GaldaLinPAD.TilePatterns.Dot_Solo Then
                            cTile(Index).Picture = My.Resources.Architectural_Dot_Emb
                        End If

                    ' A glazed tile and its back piece share one picture per pattern. A pattern
                    ' other than the three listed leaves the picture as it was.
                    Case GaldaLinPAD.TileTypes.Architectural_Glazed, GaldaLinPAD.TileTypes.Architectural_Glazed_Back
                        If cTile(Index).Patterns = GaldaLinPAD.TilePatterns.Circle Then
                            cTile(Index).Picture = My.Resources.Glazed_Circled
                        ElseIf cTile(Index).Patterns = GaldaLinPAD.TilePatterns.Dot_Solo Then
                            cTile(Index).Picture = My.Resources.Glazed_Dot
                        ElseIf cTile(Index).Patterns = GaldaLinPAD.TilePatterns.Louvered Then
                            cTile(Index).Picture = My.Resources.Glazed_Louvered
                        End If

                    Case GaldaLinPAD.TileTypes.Laminate, GaldaLinPAD.TileTypes.Laminate_Base
                        cTile(Index).Picture = My.Resources.Laminate
                    ' These pictures are taken from the example controls on the form, one per tile
                    ' height. A height not in the list leaves the picture unchanged.
                    Case GaldaLinPAD.TileTypes.Glazed_Centered, GaldaLinPAD.TileTypes.Glazed_Centered_Back
                        Select Case cTile(Index).TileHeight
                            Case GaldaLinPAD.TileHeights.TH_38
                                cTile(Index).Picture = Ex_Glazed_Centered4.Image
                            Case GaldaLinPAD.TileHeights.TH_53
                                cTile(Index).Picture = Ex_Glazed_Centered5.Image
                            Case GaldaLinPAD.TileHeights.TH_61
                                cTile(Index).Picture = Ex_Glazed_Centered6.Image
                            Case GaldaLinPAD.TileHeights.TH_79
                                cTile(Index).Picture = Ex_Glazed_Centered7.Image
                            Case GaldaLinPAD.TileHeights.TH_76
                                cTile(Index).Picture = Ex_Glazed_Centered8.Image
                            Case GaldaLinPAD.TileHeights.TH_94
                                cTile(Index).Picture = Ex_Glazed_Centered9.Image
                            Case GaldaLinPAD.TileHeights.TH_91
                                cTile(Index).Picture = Ex_Glazed_Centered10.Image
                            Case GaldaLinPAD.TileHeights.TH_107
                                cTile(Index).Picture = Ex_Glazed_Centered11.Image
                            Case GaldaLinPAD.TileHeights.TH_114
                                cTile(Index).Picture = Ex_Glazed_Centered12.Image
                            Case GaldaLinPAD.TileHeights.TH_130
                                cTile(Index).Picture = Ex_Glazed_Centered13.Image
                        End Select

                    Case GaldaLinPAD.TileTypes.Glazed_Double, GaldaLinPAD.TileTypes.Glazed_Double_Back
                        cTile(Index).Picture = My.Resources.Glazed
                    Case GaldaLinPAD.TileTypes.Grill, GaldaLinPAD.TileTypes.Grill_Base
                        cTile(Index).Picture = My.Resources.grill
                    Case GaldaLinPAD.TileTypes.Pass_Through, GaldaLinPAD.TileTypes.Pass_Through_Back
                        cTile(Index).Picture = My.Resources.Open
                    Case GaldaLinPAD.TileTypes.Whiteboard
                        cTile(Index).Picture = My.Resources.Whiteboard
                    Case GaldaLinPAD.TileTypes.Veneer, GaldaLinPAD.TileTypes.Veneer_Base
                        cTile(Index).Picture = My.Resources.Wood
                    Case GaldaLinPAD.TileTypes.Painted, GaldaLinPAD.TileTypes.Painted_Base
                        cTile(Index).Picture = My.Resources.Painted
                    Case GaldaLinPAD.TileTypes.Communications_Square
                        cTile(Index).Picture = My.Resources.CommunicationSquare
                    Case GaldaLinPAD.TileTypes.Power_Square
                        cTile(Index).Picture = My.Resources.PowerSquare
                    Case GaldaLinPAD.TileTypes.Special
                        cTile(Index).Picture = My.Resources.Special45
                End Select
            Else
                cTile(Index).Picture = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the picture of every one of the 15 tile slots; unplaced slots are skipped by
    ''' AssignTileImage.
    ''' </summary>
    Private Sub AssignAllTileImage()
        For n As Integer = 0 To 14
            AssignTileImage(n)
        Next
    End Sub

    ''' <summary>
    ''' Shows either panel I's part number or its type name on the outside label. The raceway cover
    ''' label is written on every call and always comes from panel 0, so with AssignAllPartNumber
    ''' the last panel processed sets it.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal I As Integer)
        Dim strP As String
        If boolViewPartNumber = True Then
            lblpanelout(I).Text = cPanel(I).PartNumber
            ' The raceway cover caption adds "xx" to panel 0's raceway part number.
            lblRacewayCover.Text = cPanel(0).RacewayPartNumber & "xx"
        Else
            Select Case cPanel(I).Type
                Case cGaldaLinPanel.PanelTypes.Power_Panel
                    strP = "Power"
                Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel
                    strP = "Modular"
                Case cGaldaLinPanel.PanelTypes.Super_Panel
                    strP = "Super"
                Case cGaldaLinPanel.PanelTypes.Standard_Panel
                    strP = "Standard"
                Case cGaldaLinPanel.PanelTypes.Door_Panel
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                    Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                    OutsidePanel_raceway.Visible = False
                    InsidePanel_raceway.Visible = False
                    lblDoorSwing.Visible = True
                    strP = "Door"
                Case cGaldaLinPanel.PanelTypes.Cable_LayIn
                    strP = "Cable Lay-In"
                Case cGaldaLinPanel.PanelTypes.AddOn
                    strP = "AddOn"
                Case cGaldaLinPanel.PanelTypes.Over_Panel
                    strP = "Over-Panel"
                Case Else
                    strP = ""
            End Select
            lblpanelout(I).Text = strP
            lblRacewayCover.Text = "Raceway Cv"
        End If
    End Sub

    ''' <summary>
    ''' Sets a placed tile's caption to its part number or its type text, depending on
    ''' boolViewPartNumber. Refresh repaints the tile so the new caption shows at once; unplaced
    ''' tiles keep their caption.
    ''' </summary>
    Private Sub AssignTilePartnumber(ByVal I As Integer)
        Dim strP As String
        If cTile(I).Placed = True Then
            If boolViewPartNumber = True Then
                strP = cTile(I).PartNumber
            Else : strP = cTile(I).TypeSTR
            End If
            cTile(I).Caption = strP
            cTile(I).Refresh()

        End If
    End Sub

    ''' <summary>
    ''' Tiles are updated before panels. The order does not affect the result because the two loops
    ''' write to different controls.
    ''' </summary>
    Private Sub AssignAllPartNumber()
        For n As Integer = 0 To 14
            AssignTilePartnumber(n)
        Next
        For n As Integer = 0 To 4
            AssignPanelPartnumber(n)
        Next
    End Sub

    ''' <summary>
    ''' Marks a tile as rejected. It cannot be placed, its location is reset to both sides and its
    ''' level is cleared. The status bar's location and level fields are emptied.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)
        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.NotPlaceable
        cTile(Index).PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        cTile(Index).Level = Nothing
        With StatusBar
            .Items(2).Text = ""
            .Items(1).Text = ""
            ' The IconRed and IconGreen flags change the status icon only on a switch from green
            ' to red. Repeated rejections during one drag do not reload the image each time.
            If IconRed = False Then
                Status_Text_Icon("", My.Resources.Button_Red)
                IconRed = True
                IconGreen = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns True when tile Index overlaps any other placed tile; when the loop finds none, the
    ''' initial False stands. Vertical overlap has three cases, and two of them allow 3 pixels.
    ''' Example: tile n spans 100–150 and the moving tile starts at 148. Top 148 &gt; 147 fails the
    ''' first case, bottom 198 &gt; 150 fails the second, and 148 &gt; 100 fails the third, so there
    ''' is no clash. At 147 the first case holds and the horizontal test runs.
    ''' </summary>
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean
        'if the Tile is place on another Tile return true 
        CheckIfTileOverTile = False
        Dim L1 As Integer
        Dim R1 As Integer
        Dim T1 As Integer
        Dim B1 As Integer
        Dim L2 As Integer
        Dim R2 As Integer
        Dim T2 As Integer
        Dim B2 As Integer
        Dim n As Integer
        'Assign left top right bottom of other Tile 
        'and the tile being move
        For n = 0 To 14
            If n <> Index Then
                If cTile(n).Placed = True Then
                    L1 = cTile(n).Left
                    R1 = cTile(n).Left + cTile(n).Width
                    T1 = cTile(n).Top
                    B1 = cTile(n).Top + cTile(n).Height

                    L2 = cTile(Index).Left
                    R2 = cTile(Index).Left + cTile(Index).Width
                    T2 = cTile(Index).Top
                    B2 = cTile(Index).Top + cTile(Index).Height

                    If T2 >= T1 And T2 <= B1 - 3 Then        'if the top of Tile2 is inside Tile1        
                        ' Horizontal overlap means the left edge is inside the other tile, the
                        ' tile covers it fully, or the right edge is inside it. Edges that only
                        ' touch (L2 = R1) count as overlapping because the comparisons are
                        ' inclusive.
                        If (L2 >= L1 And L2 <= R1) Or (L2 <= L1 And R2 >= R1) Then
                            Return True
                        ElseIf R2 <= R1 And R2 >= L1 Then 'check left and right side of Tile for overlap
                            Return True
                        End If
                    ElseIf B2 >= T1 + 3 And B2 <= B1 Then 'check if the bottom of Tile 2 is in Tile 1
                        If (L2 >= L1 And L2 <= R1) Or (L2 <= L1 And R2 >= R1) Then
                            Return True
                        ElseIf R2 <= R1 And R2 >= L1 Then
                            Return True
                        End If
                    ElseIf T2 <= T1 And B2 >= B1 Then 'top of Tile2 is higher then Tile1, bottom of Tile 2 is lower
                        If (L2 >= L1 And L2 <= R1) Or (L2 <= L1 And R2 >= R1) Then
                            Return True
                        ElseIf R2 <= R1 And R2 >= L1 Then
                            Return True
                        End If
                    End If
                End If
            End If
        Next n
    End Function

    ''' <summary>
    ''' Returns True only when every check passes. The first failure calls PlaceResultFalse and
    ''' returns at once, so later checks do not run. StackOnLevel and Level are recalculated from
    ''' the tile's current Top before any check, and they stay set even when placement is refused.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As GaldaLinPAD.PanelLocations) As Boolean
        '''''''''''check if Tile is overlapping with another item
        'check if Tile is place in incorrect section
        'check if the Tile can be placed on a lower level

        cTile(Index).StackOnLevel = CheckTileStackOnLevel(Index)
        cTile(Index).Level = CheckTileLevel(cTile(Index).Top)

        'if panel type equal none assign  to panel 1 
        'since the starting panel is Never panel type none
        Dim n As Integer = 0
        ' When panel 0 has no type, panel 1 is used as the reference, and both its outside and
        ' inside pictures must be visible.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then n = 1

        If Outsidepanel(n).Visible = False Or Insidepanel(n).Visible = False Then
            PlaceResultFalse(Index)
            Return False
        End If

        '   Tile Placement is matched with a predefined placement if matched, return true
        ' otherwise if it doesn't match with any predefined configurations then it returns false
        If CheckTilePlacement(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        End If

        ' This check also writes its own status message, so a glazed/open refusal gives the user a
        ' reason that the other failures do not.
        If CheckPlaceOpenGlazedTile(Index) = True Then
            PlaceResultFalse(Index)
            Return False
        End If
        'if the Tile is placed on another Tile return false
        If CheckIfTileOverTile(Index) = True Then
            PlaceResultFalse(Index)
            Return False
        End If

        '''''Tile has been moved.

        cTile(Index).PanelLocation = Location
        If cTile(Index).PanelLocation = GaldaLinPAD.PanelLocations.PanelInside Then
            If StatusBar.Items(1).Text <> "Inside" Then StatusBar.Items(1).Text = "Inside"
        ElseIf cTile(Index).PanelLocation = GaldaLinPAD.PanelLocations.PanelOutside Then
            If StatusBar.Items(1).Text <> "Outside" Then StatusBar.Items(1).Text = "Outside"
        End If
        With StatusBar
            .Items(2).Text = "Level: " & CStr(cTile(Index).Level)
            ' Turns the icon green only on the switch from red, the mirror of CanNotPlace.
            If IconGreen = False Then
                Status_Text_Icon("", My.Resources.Button_Green)
                IconGreen = True
                IconRed = False
            End If
        End With

        Return True
    End Function

    ''' <summary>
    ''' Returns the index of the first other placed tile, in slot order, whose vertical range
    ''' overlaps tile Index; horizontal position is not compared at all. 100 means no match and is
    ''' outside the 0–14 slot range. The cases are: the tile covers the other tile's bottom, the
    ''' tile lies fully inside it, or its bottom falls inside it, with a 3-pixel allowance on the
    ''' first and last.
    ''' </summary>
    Private Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer
        Dim n As Integer
        For n = 0 To 14
            If n <> Index Then
                If cTile(n).Placed = True Then
                    Dim T2 As Integer = cTile(Index).Top
                    Dim B2 As Integer = cTile(Index).Top + cTile(Index).Height
                    Dim T1 As Integer = cTile(n).Top
                    Dim B1 As Integer = cTile(n).Top + cTile(n).Height
                    If T2 <= B1 - 3 And B2 >= B1 Then
                        Return n
                    ElseIf T2 >= T1 And B2 <= B1 Then
                        Return n
                    ElseIf B2 >= T1 + 3 And B2 <= B1 Then
                        Return n
                    End If
                End If
            End If
        Next
        Return 100
    End Function

    ''' <summary>
    ''' Returns True to refuse a front glazed or open tile. It is refused when its right edge goes
    ''' more than 3 pixels past the right side of outside panel 0 (offset by panelLeft), or when a
    ''' vertically overlapping tile is not one of the four matching back pieces. Every other tile
    ''' type gets the default False and is never refused here.
    ''' </summary>
    Private Function CheckPlaceOpenGlazedTile(ByVal Index As Integer) As Boolean
        ' The lookup runs before the type test, so it is done even for tile types that then skip
        ' the checks.
        Dim I As Integer = FindTile_OppositeSide_Index(Index)
        Select Case cTile(Index).Type
            Case GaldaLinPAD.TileTypes.Pass_Through, GaldaLinPAD.TileTypes.Architectural_Glazed, GaldaLinPAD.TileTypes.Glazed_Centered, GaldaLinPAD.TileTypes.Glazed_Double
                If cTile(Index).Left + cTile(Index).Width > Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                    Status_Text_Icon("Glazed / Open Elements cannot be placed on inside frame.", My.Resources.Button_Red)
                    Return True
                ElseIf I <> 100 Then
                    If cTile(I).Type <> GaldaLinPAD.TileTypes.Pass_Through_Back And cTile(I).Type <> GaldaLinPAD.TileTypes.Architectural_Glazed_Back And cTile(I).Type <> GaldaLinPAD.TileTypes.Glazed_Centered_Back And cTile(I).Type <> GaldaLinPAD.TileTypes.Glazed_Double_Back Then
                        Status_Text_Icon("Glazed / Open Elements cannot placed on the side of another Elements.", My.Resources.Button_Red)
                        Return True
                    End If
                End If
        End Select

    End Function
    ''' <summary>
    ''' Returns True only when panel 0 has stacked panels, the tile's height value equals the height
    ''' value of the panel at the tile's StackOnLevel, and the tile's top lies more than 3 pixels
    ''' above that panel's bottom (shifted by panelTop). In every other case it returns the default
    ''' False.
    ''' </summary>
    Private Function CheckCableModulePlacement(ByVal I As Integer) As Boolean

        If cPanel(0).StackOnCount > 0 Then
            If CInt(cTile(I).TileHeight) = CInt(cPanel(cTile(I).StackOnLevel).pHeight) Then
                If cTile(I).Top < Outsidepanel(cTile(I).StackOnLevel).Bottom + panelTop - 3 Then
                    Return True
                End If
            End If
        End If
    End Function
    'Cable Module Place..If the (Tile StackOnLevel > 0) and equal the panel height then Module is inside the panel else outside panel
    'return true if place as expected, if not then return false.

    Private Function CheckTilePlacement_38cm(ByVal I As Integer) As Boolean
        Select Case cPanel(0).Type
            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel, cGaldaLinPanel.PanelTypes.Super_Panel
                If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                Return False
            Case cGaldaLinPanel.PanelTypes.Power_Panel
                If cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91 Or cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130 Then
                    If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then Return True
                    Return False
                Else
                    If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Bottom <= Tile_Level3 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Bottom <= Tile_Level4 + 3 Then Return True
                    If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Bottom <= Tile_Level5 + 3 Then Return True
                    Return False
                End If
            ' A standard panel accepts a tile only when panels are stacked, the tile's height
            ' matches the panel at its StackOnLevel, and that stack level is exactly two below the
            ' tile's level. Every other case falls through to the default False, and so does any
            ' panel type not listed here.
            Case cGaldaLinPanel.PanelTypes.Standard_Panel
                If cPanel(0).StackOnCount > 0 Then
                    Dim L As Integer = 2

                    If CInt(cTile(I).TileHeight) = CInt(cPanel(cTile(I).StackOnLevel).pHeight) Then
                        If cTile(I).StackOnLevel = cTile(I).Level - L Then
                            Return True
                        Else : Return False
                        End If
                    End If
                End If
            ' A panel with no type places no limit, so any position is accepted.
            Case cGaldaLinPanel.PanelTypes.PT_None : Return True
        End Select
    End Function

End Class
