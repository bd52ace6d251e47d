' Manages tile placement on the panel builder form: panel frame and top-trim options, tile images,
' part-number labels, and the snapping and validation of tiles dragged onto the inside or outside
' frame. ShowPanelOption opens the options dialog and then runs SetOptions once for the top trim
' and once for the frame. SetOptions can call CheckChangePanelFrameStyles, which compares the
' style saved in PrePanelFrameStyle before the dialog with the current one. For dragging,
' CheckIf_OK_ToPlaceTile runs the frame, glazing, overlap and placement checks in turn, and
' SnapTileIntoPlace fixes an accepted tile at its level. All of these share the 15-slot cTile
' array (indexes 0 to 14), cPanel(0), the status bar and the Cancel flag.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Declaration"

#End Region

#Region "panel builder option"

    ''' <summary>
    ''' Confirms or reverts a frame-style change made in the options dialog. It relies on
    ''' ShowPanelOption having stored the pre-dialog style in PrePanelFrameStyle. The user is asked
    ''' only when that saved style is not None, differs from the current style, and there is
    ''' something to lose: a placed tile or a visible Outsidepanel(1).
    ''' </summary>
    Private Sub CheckChangePanelFrameStyles()
        Dim boolChangeOption As Boolean
        Dim x As Integer

        If PrePanelFrameStyle <> cTLE_EuroPanel.PanelFrameStyles.None _
                                                        Then

            If PrePanelFrameStyle <> cPanel(0).panelFrameStyle _
                                                        Then
                If TilePlaced() Then
                    boolChangeOption = True
                ElseIf Outsidepanel(1).Visible Then
                    boolChangeOption = True
                Else
                    boolChangeOption = False
                End If
            Else
                boolChangeOption = False
            End If

        Else
            boolChangeOption = False
        End If

        ' Yes clears every placed tile and removes the add-ons. No writes the saved style back
        ' into cPanel(0). When no question was needed, the saved style is brought up to date with
        ' the current one.
        If boolChangeOption Then
            If MsgBox("Changing the panel frame style will result in" _
            & " the removal all of the placed tiles the" _
            & " Stacking Frame." _
            & vbCr & vbCr _
            & "Are you sure you want to change the panel frame style?", _
                     MsgBoxStyle.Question + MsgBoxStyle.YesNo, STITLE) _
                                = vbYes Then

                For x = 0 To 14
                    If cTile(x).Placed Then
                        ClearTile(x)
                    End If
                Next x

                ' The For bound is evaluated once, so AddOn_Remove runs StackOnCount times even if
                ' each call lowers StackOnCount. For example, a count of 2 gives two removals.
                If cPanel(0).StackOnCount > 0 Then
                    For x = 1 To cPanel(0).StackOnCount
                        AddOn_Remove()
                    Next x
                End If

            Else
                cPanel(0).panelFrameStyle = PrePanelFrameStyle
            End If
        Else
            PrePanelFrameStyle = cPanel(0).panelFrameStyle
        End If


    End Sub

    ''' <summary>
    ''' Opens frmOptionsPanel modally in one of three layouts and then applies the result through
    ''' SetOptions. The original top trim and frame style are captured before the dialog can change
    ''' them, so SetOptions can tell whether anything changed. When newOption is False, a panel
    ''' frame must already be shown. When newOption is True, a top trim of N is turned into P before
    ''' the dialog opens.
    ''' </summary>
    Private Sub ShowPanelOption(ByVal Optional newOption As Boolean = True, _
                                ByVal Optional toptrimOnly As Boolean = False, _
                                ByVal Optional frameOnly As Boolean = False)
        Dim PanelOption As frmOptionsPanel
        Dim orignTopTrim As cTLE_EuroPanel.PanelTopTrim
        Dim orignStyle As cTLE_EuroPanel.PanelFrameStyles
        orignTopTrim = cPanel(0).TopTrim
        orignStyle = cPanel(0).panelFrameStyle
        If newOption = False Then
            If Outsidepanel(0).Visible = False Then
                MsgBox("Please select panel frame first.", vbInformation)
                Exit Sub
            End If
        Else
            '########## 10/12 ####################
            If cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.N _
                Then
                cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.P
            End If
            '######################################
        End If

        ' CheckChangePanelFrameStyles compares against this saved style after the dialog closes,
        ' so it must be set before ShowDialog.
        PrePanelFrameStyle = orignStyle
        ' TopMost is turned off so the modal dialog is not covered by this form. It is restored
        ' afterwards according to boolAlwaysOnTop.
        Me.TopMost = False
        PanelOption = New frmOptionsPanel

        With PanelOption
            ' The form height matches the groups that are shown: 120 for the top trim only, 245
            ' for style and system, and 285 for all three. The door panel is hidden in every
            ' layout.
            If toptrimOnly Then

                .grpTopTrims.Visible = True
                .Height = 120
                .Text = "Panel Toptrim Options"


                .grpStyle.Visible = False
                .pnlDoor.Visible = False
                .grpSystem.Visible = False
                ' The top-trim-only layout refreshes the top-trim part number before the dialog so
                ' that the dialog opens with a current value.
                cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")

            ElseIf frameOnly Then
                .grpStyle.Anchor = AnchorStyles.Left + AnchorStyles.Bottom
                .grpSystem.Anchor = AnchorStyles.Left + AnchorStyles.Bottom

                .grpTopTrims.Visible = False
                .grpStyle.Visible = True
                .pnlDoor.Visible = False
                .grpSystem.Visible = True
                .Height = 245
                .Text = "Panel Frame Style Options"
            Else
                .grpStyle.Anchor = AnchorStyles.Left + AnchorStyles.Top
                .grpSystem.Anchor = AnchorStyles.Left + AnchorStyles.Bottom

                .grpTopTrims.Visible = True
                .grpStyle.Visible = True
                .pnlDoor.Visible = False
                .grpSystem.Visible = True
                .Height = 285
                .Text = "Panel Options"
            End If
            .ShowDialog()
        End With

        If boolAlwaysOnTop Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

        ' SetOptions(False, …) applies the top trim and SetOptions(True, …) applies the frame. In
        ' the full layout the top trim is skipped for Door panels, but the frame is always
        ' applied.
        If toptrimOnly Then
            SetOptions(False, orignTopTrim, orignStyle, origType)
        ElseIf frameOnly Then
            SetOptions(True, orignTopTrim, orignStyle, origType)
        Else
            If cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.Door Then
                SetOptions(False, orignTopTrim, orignStyle, origType)
            End If
            SetOptions(True, orignTopTrim, orignStyle, origType)
        End If

        If frameOnly AndAlso _
           newOption = False Then
            AssignPanelPartnumber(0)
        End If

        SetPanelOptionLabel()
        AssignPanelPartnumber(0)
        ' SetOptions reads Cancel, so Cancel is cleared only after both SetOptions calls have
        ' finished. The next dialog then starts from False.
        Cancel = False
    End Sub


    ''' <summary>
    ''' Applies the dialog result for one part: the frame when frame is True, otherwise the top
    ''' trim. When Cancel is set, the tooltip text is rebuilt from the current values. The panel is
    ''' flagged through IncompleteOptions only if the style, type or top trim differs from the
    ''' originals that were passed in. Otherwise part numbers, the catalog view and frame properties
    ''' are recalculated from the new choices.
    ''' </summary>
    Private Sub SetOptions(ByVal frame As Boolean, _
                           ByVal origToptrim As cTLE_EuroPanel.PanelTopTrim, _
                           ByVal origFramestyle As cTLE_EuroPanel.PanelFrameStyles, _
                           ByVal origType As cTLE_EuroPanel.PanelTypes)

        If frame Then
            If Cancel Then
                cPanel(0).sifData.PD = _
                    PanelDescriptionToolTip(cPanel(0).Type, _
                                                cPanel(0).pHeightSTR, "09")

                'changes was made in panel option form
                If origFramestyle <> cPanel(0).panelFrameStyle Then
                    IncompleteOptions(True, 0)
                ElseIf origType <> cPanel(0).Type Then
                    IncompleteOptions(True, 0)
                End If

            Else
                ' The TFR value is set before CheckChangePanelFrameStyles runs. The part number is
                ' looked up only after any confirmed style change has cleared the tiles.
                cPanel(0).TFR = LN_Value_TFR(0)

                CheckChangePanelFrameStyles()

                cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, _
                                         ConvertPanelHeight_PH_STR(cPanel(0).pHeight, cPanel(0).Type), "xx", 0)

                CatalogView_Panel(0, boolCatalogView, False, False)

                UpdateFrameProperty(0)
            End If
        Else
            ' A top trim of N means there is none. The frame options for it are cleared and its
            ' picture is blanked, whether or not the dialog was cancelled.
            If cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.N Then
                ClearFrameOptions(True, False)
                picTopTrimOption.Image = Nothing
            Else
                If Cancel Then
                    cPanel(0).TopTrimOption.PD = _
                      ConvertPanelToptrim_Str(cPanel(0).TopTrim) & " 90""w"
                    If origToptrim <> cPanel(0).TopTrim Then
                        IncompleteOptions(False, 0)
                    End If
                Else
                    cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
                    CatalogView_Panel(0, boolCatalogView, False, True)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all five page-corner picture boxes. Clicking any of them opens the
    ''' options dialog for an existing frame (newOption False), which first checks that a frame is
    ''' visible.
    ''' </summary>
    Private Sub PanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Paneloptions3.Click, Paneloptions0.Click, PanelOptions1.Click, PanelOptions2.Click, PanelOptions4.Click

        ShowPanelOption(False)

    End Sub

    ''' <summary>
    ''' Each picture box's Tag holds its index in the PanelOptions array. On mouse leave, the box
    ''' shrinks back to the small corner image: 16 high, at left 275. The status text is also
    ''' cleared.
    ''' </summary>
    Private Sub PanelOptions_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Paneloptions3.MouseLeave, Paneloptions0.MouseLeave, PanelOptions1.MouseLeave, PanelOptions2.MouseLeave, PanelOptions4.MouseLeave
        Dim R As Integer

        R = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

        CType(sender, Control).Cursor = Cursors.Default
        With PanelOptions(R)
            .Image = My.Resources.Page_Corner1
            .Height = 16
            .Left = 275
        End With

        Status_Text_Icon(StatusBar, "", Nothing)

    End Sub

    ''' <summary>
    ''' On hover, the box grows to the larger corner image: 31 high, moved left to 200. This is the
    ''' reverse of MouseLeave, which restores the small image.
    ''' </summary>
    Private Sub PanelOptions_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Paneloptions3.MouseMove, Paneloptions0.MouseMove, PanelOptions1.MouseMove, PanelOptions2.MouseMove, PanelOptions4.MouseMove
        Dim R As Integer

        R = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        With PanelOptions(R)
            .Image = My.Resources.Page_Corner2
            .Height = 31
            .Left = 200
        End With

        Status_Text_Icon(StatusBar, "Click to select panel options", Nothing)

        CType(sender, Control).Cursor = Cursors.Hand

    End Sub

#End Region

#Region "images and pictures"

    ''' <summary>
    ''' Sets the picture on one tile from its type, and for some types also from its finish, glazing
    ''' finish, pattern and height. Tiles that are not placed are left alone. When boolViewImgOnTile
    ''' is off, a placed tile's picture is cleared. If a combination has no matching case, the
    ''' existing picture is kept. For example, a BaseBoard whose finish is not F, M or W keeps its
    ''' picture, and so does a glazed tile whose height is not TH_38, TH_61 or TH_76.
    ''' </summary>
    Private Sub AssignTileImage(ByVal Index As Integer)
        Dim cTemp As TormeNex

        cTemp = cTile(Index)

        If cTile(Index).Placed = True Then
            If boolViewImgOnTile = True Then
                Select Case cTile(Index).Type
                    Case TormeNex.TileTypes.Acoustic, _
                         TormeNex.TileTypes.Acoustic_Corridor, _
                         TormeNex.TileTypes.Acoustic_FloorFlush, _
                         TormeNex.TileTypes.Acoustic_FloorFlush_Corridor

                        cTile(Index).Picture = My.Resources.Fabric()

                    Case TormeNex.TileTypes.Fabric, _
                         TormeNex.TileTypes.Fabric_Corridor, _
                         TormeNex.TileTypes.Fabric_FloorFlush, _
                         TormeNex.TileTypes.Fabric_FloorFlush_Corridor

                        cTile(Index).Picture = My.Resources.Tackable()

                    Case TormeNex.TileTypes.Wood, _
                         TormeNex.TileTypes.Wood_Corridor

                        cTile(Index).Picture = My.Resources.wood()

                    Case TormeNex.TileTypes.BaseBoard, _
                         TormeNex.TileTypes.BaseBoard_Corridor

                        If cTile(Index).FinishStyle = TormeNex.TileFinishStyles.F Then
                            cTile(Index).Picture = My.Resources.Fabric()
                        ElseIf cTile(Index).FinishStyle = TormeNex.TileFinishStyles.M Then
                            cTile(Index).Picture = My.Resources.Steel()
                        ElseIf cTile(Index).FinishStyle = TormeNex.TileFinishStyles.W Then
                            cTile(Index).Picture = My.Resources.wood()
                        End If

                    Case TormeNex.TileTypes.Acoustic_PowerComm

                        cTile(Index).Picture = My.Resources.AcousticPower()

                    Case TormeNex.TileTypes.Fabric_PowerComm
                        cTile(Index).Picture = My.Resources.AcousticPower()

                    Case TormeNex.TileTypes.Metal, _
                         TormeNex.TileTypes.Metal_Corridor
                        cTile(Index).Picture = My.Resources.Metal

                    Case TormeNex.TileTypes.Wood_PowerComm, _
                         TormeNex.TileTypes.Wood_Power_FloorFlush
                        cTile(Index).Picture = My.Resources.WoodPower()

                    Case TormeNex.TileTypes.International_PowerComm
                        cTile(Index).Picture = My.Resources.AcousticPower()

                    Case TormeNex.TileTypes.Accessory
                        cTile(Index).Picture = My.Resources.accessory()

                    Case TormeNex.TileTypes.Whiteboard
                        cTile(Index).Picture = My.Resources.WhiteBoard()

                    Case TormeNex.TileTypes.Glazed, _
                         TormeNex.TileTypes.Glazed_Corridor, _
                         TormeNex.TileTypes.Double_Glazed, _
                         TormeNex.TileTypes.Double_Glazed_Corridor, _
                         TormeNex.TileTypes.Glazed_Back, _
                         TormeNex.TileTypes.Glazed_Corridor_Back, _
                         TormeNex.TileTypes.Double_Glazed_Back, _
                         TormeNex.TileTypes.Double_Glaze_Corridor_Back

                        ' Plain glazed tiles choose by finish first, then by height. For example,
                        ' Frost at TH_61 gives Glazed_Frost_24.
                        Select Case cTile(Index).GlazingFinish
                            Case TormeNex.GlazingFinishStyles.Clear

                                Select Case cTile(Index).TileHeight
                                    Case TormeNex.TileHeights.TH_38

                                        cTile(Index).Picture = My.Resources.Glazed_15()

                                    Case TormeNex.TileHeights.TH_61

                                        cTile(Index).Picture = My.Resources.Glazed_24()

                                    Case TormeNex.TileHeights.TH_76

                                        cTile(Index).Picture = My.Resources.Glazed_30()

                                End Select
                            Case TormeNex.GlazingFinishStyles.Frost

                                Select Case cTile(Index).TileHeight
                                    Case TormeNex.TileHeights.TH_38

                                        cTile(Index).Picture = My.Resources.Glazed_Frost_15()

                                    Case TormeNex.TileHeights.TH_61

                                        cTile(Index).Picture = My.Resources.Glazed_Frost_24()

                                    Case TormeNex.TileHeights.TH_76

                                        cTile(Index).Picture = My.Resources.Glazed_Frost_30()

                                End Select
                        End Select

                    Case TormeNex.TileTypes.Architectural_Glazed, _
                          TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                          TormeNex.TileTypes.Double_Architectural_Glazed, _
                          TormeNex.TileTypes.Double_Architectural_Glazed_Corridor, _
                          TormeNex.TileTypes.Architectural_Glazed_Back, _
                          TormeNex.TileTypes.Architectural_Glazed_Corridor_Back, _
                          TormeNex.TileTypes.Double_Architectural_Glazed_Back, _
                          TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back

                        ' Architectural glazed tiles choose by pattern first, then by height. For
                        ' example, Louvered at TH_76 gives Glazed_Louvered30. Patterns other than
                        ' DotSolo, Louvered and SquareSolo leave the picture unchanged.
                        Select Case cTile(Index).Patterns
                            Case TormeNex.TilePatterns.DotSolo

                                Select Case cTile(Index).TileHeight
                                    Case TormeNex.TileHeights.TH_38

                                        cTile(Index).Picture = My.Resources.Glazed_Dot15()

                                    Case TormeNex.TileHeights.TH_61

                                        cTile(Index).Picture = My.Resources.Glazed_Dot24()

                                    Case TormeNex.TileHeights.TH_76

                                        cTile(Index).Picture = My.Resources.Glazed_Dot30()

                                End Select

                            Case TormeNex.TilePatterns.Louvered

                                Select Case cTile(Index).TileHeight
                                    Case TormeNex.TileHeights.TH_38

                                        cTile(Index).Picture = My.Resources.Glazed_Louvered15()

                                    Case TormeNex.TileHeights.TH_61

                                        cTile(Index).Picture = My.Resources.Glazed_Louvered24()

                                    Case TormeNex.TileHeights.TH_76

                                        cTile(Index).Picture = My.Resources.Glazed_Louvered30()

                                End Select

                            Case TormeNex.TilePatterns.SquareSolo

                                Select Case cTile(Index).TileHeight
                                    Case TormeNex.TileHeights.TH_38

                                        cTile(Index).Picture = My.Resources.Glazed_Square15()

                                    Case TormeNex.TileHeights.TH_61

                                        cTile(Index).Picture = My.Resources.Glazed_Square24()

                                    Case TormeNex.TileHeights.TH_76

                                        cTile(Index).Picture = My.Resources.Glazed_Square30()

                                End Select
                        End Select

                    Case TormeNex.TileTypes.Architectural, _
                         TormeNex.TileTypes.Architectural_Corridor, _
                         TormeNex.TileTypes.Architectural_FloorFlush, _
                         TormeNex.TileTypes.Architectural_FloorFlush_Corridor

                        Select Case cTile(Index).Patterns
                            Case TormeNex.TilePatterns.LargeDot
                                cTile(Index).Picture = My.Resources.Architectural_Circle45()

                            Case TormeNex.TilePatterns.DotSolo
                                cTile(Index).Picture = My.Resources.Architectural_Dot_Solo()

                            Case TormeNex.TilePatterns.LouverSolo
                                cTile(Index).Picture = My.Resources.Architectural_Louvered()

                            Case TormeNex.TilePatterns.SquareSolo
                                cTile(Index).Picture = My.Resources.Architectural_Square_Solo()

                        End Select

                    Case TormeNex.TileTypes.Laminate_FloorFlush, _
                         TormeNex.TileTypes.Laminate_FloorFlush_Corridor
                        cTile(Index).Picture = My.Resources.Laminate()

                    ' Any tile type not listed above has its picture removed.
                    Case Else '3/11/10 clear all picture

                        cTile(Index).Picture = Nothing

                End Select

            Else
                cTile(Index).Picture = Nothing
            End If
        End If

        cTemp = Nothing

    End Sub

    ''' <summary>
    ''' Refreshes the pictures of all 15 tile slots. Unplaced slots are skipped inside
    ''' AssignTileImage.
    ''' </summary>
    Private Sub AssignAllTileImage()
        Dim I As Integer

        For I = 0 To 14
            AssignTileImage(I)
        Next I

    End Sub

#End Region

#Region "Labels"

    ''' <summary>
    ''' The panel label shows the part number when boolViewPartNumber is on, and otherwise the name
    ''' of the panel type enum value.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal I As Integer)

        If boolViewPartNumber = True Then
            lblpanelout(I).Text = cPanel(I).PartNumber
        Else
            lblpanelout(I).Text = cPanel(I).Type.ToString
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the labels of all 15 tiles and the four panel labels (indexes 0 to 3).
    ''' </summary>
    Private Sub AssignAllPartNumber()
        Dim I As Integer

        For I = 0 To 14
            AssignTilePartnumber(I)
        Next I

        For I = 0 To 3
            AssignPanelPartnumber(I)
        Next I

    End Sub

#End Region

#Region "Level And location"

    ''' <summary>
    ''' Moves a dropped tile to the fixed position for its level on the inside or outside frame,
    ''' then records it as placed. The left edge comes from insidePanelLeft or outsidePanelLeft, and
    ''' the top comes from the row for the level (1 to 6). Level 0 is the baseboard row, and only
    ''' BaseBoard types may use it. Any other tile at level 0 leaves without being marked placed. A
    ''' level outside 0 to 6, or a Panel2sides location, keeps the current position but still goes
    ''' on to be marked placed.
    ''' </summary>
    Public Sub SnapTileIntoPlace(ByVal Index As Integer, _
                                 ByVal TileLocation As TormeNex.PanelLocations)
        Dim cTemp As TormeNex

        cTemp = cTile(Index)

        If TileLocation = TormeNex.PanelLocations.PanelInside Then

            Select Case cTemp.Level
                Case 0

                    If cTemp.Type = TormeNex.TileTypes.BaseBoard Or _
                       cTemp.Type = TormeNex.TileTypes.BaseBoard_Corridor Then
                        cTemp.Left = insidePanelLeft
                        cTemp.Top = BaseBoardLevel

                    Else
                        Exit Sub
                    End If
                Case 1
                    cTemp.Left = insidePanelLeft
                    cTemp.Top = Tile_Level1

                Case 2
                    cTemp.Left = insidePanelLeft
                    cTemp.Top = Tile_Level2

                Case 3
                    cTemp.Left = insidePanelLeft
                    cTemp.Top = Tile_Level3

                Case 4
                    cTemp.Left = insidePanelLeft
                    cTemp.Top = Tile_Level4

                Case 5
                    cTemp.Left = insidePanelLeft
                    cTemp.Top = Tile_Level5

                Case 6
                    cTemp.Left = insidePanelLeft
                    cTemp.Top = Tile_Level6

            End Select
        ElseIf TileLocation = TormeNex.PanelLocations.PanelOutside Then

            Select Case cTemp.Level
                Case 0
                    If cTemp.Type = TormeNex.TileTypes.BaseBoard Or _
                       cTemp.Type = TormeNex.TileTypes.BaseBoard_Corridor Then
                        cTemp.Left = outsidePanelLeft
                        cTemp.Top = BaseBoardLevel
                    Else
                        Exit Sub
                    End If
                Case 1
                    cTemp.Left = outsidePanelLeft
                    cTemp.Top = Tile_Level1

                Case 2
                    cTemp.Left = outsidePanelLeft
                    cTemp.Top = Tile_Level2

                Case 3
                    cTemp.Left = outsidePanelLeft
                    cTemp.Top = Tile_Level3

                Case 4
                    cTemp.Left = outsidePanelLeft
                    cTemp.Top = Tile_Level4

                Case 5
                    cTemp.Left = outsidePanelLeft
                    cTemp.Top = Tile_Level5

                Case 6
                    cTemp.Left = outsidePanelLeft
                    cTemp.Top = Tile_Level6

            End Select
        End If

        ' The Placed* fields keep a copy of the accepted position, level and location.
        cTemp.Placeable = TormeNex.PlacementConstants.Place_Default
        cTemp.Placed = True
        cTemp.Place_Type = cTemp.Type

        cTemp.PlacedLeft = cTemp.Left
        cTemp.PlacedTop = cTemp.Top
        cTemp.PlacedLevel = cTemp.Level
        cTemp.PlacedLocation = cTemp.PanelLocation

        ' The part number lookup needs the tile's height code and special width. It must run after
        ' Placed is set.
        cTemp.PartNumber = FindPartNumber_Tile(Index, _
                    ConvertTileHeight_TH_STR(cTemp.TileHeight), cTemp.Specials.sWidth)

        ' For frame styles X and Y the vertical position equals the level. For other styles it is
        ' one lower. For example, level 3 gives 3 for X or Y and 2 for any other style.
        If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X _
           Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y _
            Then
            cTemp.VeritcalPosition = cTemp.Level
        Else
            cTemp.VeritcalPosition = cTemp.Level - 1
        End If
        cTemp.ACADColor = cColor.FindACAD_Color(cTemp.ButtonColor)

        cTemp.StackOnLevel = CheckTileStackOnLevel(Index)

        ' The tile is brought to the front so it draws above the frames. The label and image are
        ' refreshed last, once the part number and Placed are set.
        cTemp.BringToFront()
        cTemp.Visible = True

        AssignTilePartnumber(Index)

        AssignTileImage(Index)

        cTemp = Nothing

        With StatusBar
            .Items(1).Text = ""
            .Items(2).Text = ""
        End With

    End Sub

    ''' <summary>
    ''' Marks a tile as not placeable and resets its location to Panel2sides and its level to 0. The
    ''' status icon is switched to red only if it is not red already. IconRed and IconGreen are kept
    ''' opposite so that Status_Text_Icon is not called on every drag move.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)

        cTile(Index).Placeable = TormeNex.PlacementConstants.Place_NotOK

        cTile(Index).PanelLocation = TormeNex.PanelLocations.Panel2sides
        cTile(Index).Level = 0
        With StatusBar
            .Items(2).Text = ""
            .Items(1).Text = ""
        End With

        If IconRed = False Then
            Status_Text_Icon(StatusBar, _
                      "", My.Resources.Button_Red)
            IconRed = True
            IconGreen = False
        End If

    End Sub

    ''' <summary>
    ''' Decides whether a dragged tile may be dropped at its current spot. The checks run in order:
    ''' both frames visible, glazed-tile rules, no overlap with another placed tile, and
    ''' CheckTilePlacement. The first failure calls PlaceResultFalse and returns False. On success,
    ''' the location and the level worked out from Top are stored on the tile and shown in the
    ''' status bar, and the icon turns green.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, _
                                            ByVal Location As TormeNex.PanelLocations) As Boolean
        Dim FrameStyle As Integer

        ' The stack-on level is refreshed first so that the checks below see the current value.
        cTile(Index).StackOnLevel = CheckTileStackOnLevel(Index)

        ' Frame index 0 is normally checked. Index 1 is used when the panel type is PT_None.
        FrameStyle = 0
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            FrameStyle = 1
        End If

        '2nd 7/2/2010 check if both frames are not visible ==> nothing to place
        If Outsidepanel(FrameStyle).Visible = False _
            Or Insidepanel(FrameStyle).Visible = False Then
            PlaceResultFalse(Index)
            Return (False)
        End If

        '3rd check of glazed tile try to place on inside frame - 12/28/2009
        If CheckPlaceOpenGlazedTile(Index) Then
            PlaceResultFalse(Index)
            Return (False)
        End If

        'check if tile is on the Tile
        If CheckIfTileOverTile(Index) Then
            PlaceResultFalse(Index)
            Return (False)
        End If

        If CheckTilePlacement(Index) = False Then
            PlaceResultFalse(Index)
            Return (False)
        End If

        cTile(Index).PanelLocation = Location

        If cTile(Index).PanelLocation = TormeNex.PanelLocations.PanelInside Then

            ' The status text is written only when it changes. This avoids repainting on every
            ' drag move.
            If StatusBar.Items(1).Text <> "Inside" Then
                StatusBar.Items(1).Text = "Inside"
            End If

        Else

            If cTile(Index).PanelLocation = TormeNex.PanelLocations.PanelOutside Then

                If StatusBar.Items(1).Text <> "Outside" Then
                    StatusBar.Items(1).Text = "Outside"
                End If
            End If

        End If

        cTile(Index).Level = CheckTileLevel(cTile(Index).Top)
        StatusBar.Items(2).Text = CType(cTile(Index).Level, String)

        If IconGreen = False Then
            Status_Text_Icon(StatusBar, _
                        "", My.Resources.Button_Green)
            IconGreen = True
            IconRed = False
        End If

        Return (True)

    End Function

    ''' <summary>
    ''' Returns True if the tile at Index overlaps any other placed tile. When nothing overlaps, the
    ''' function ends without a Return and so gives the default False. Vertically, the tile overlaps
    ''' when its top falls inside the other tile, its bottom falls inside it, or it covers the other
    ''' tile from top to bottom. There is a 3-pixel allowance where the edges meet. Horizontally,
    ''' the tile's left or right edge must fall within the other tile. For example, with the other
    ''' tile at Top 100 and Height 50 (bottom 150), a tile with Top 140 overlaps. A tile with Top
    ''' 148 and Height 50 passes all three tests and does not.
    ''' </summary>
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean
        Dim K As Integer
        Dim B1 As Integer
        Dim B2 As Integer
        Dim T1 As Integer
        Dim T2 As Integer
        Dim L1 As Integer
        Dim L2 As Integer
        Dim R1 As Integer
        Dim R2 As Integer

        For K = 0 To 14
            If K <> Index Then
                If cTile(K).Placed = True Then
                    L1 = cTile(K).Left
                    R1 = cTile(K).Left + cTile(K).Width
                    T1 = cTile(K).Top
                    B1 = cTile(K).Top + cTile(K).Height

                    L2 = cTile(Index).Left
                    R2 = cTile(Index).Left + cTile(Index).Width
                    T2 = cTile(Index).Top
                    B2 = cTile(Index).Top + cTile(Index).Height

                    If T2 >= T1 And T2 <= B1 - 3 Then
                        If L2 >= L1 And L2 <= R1 Then
                            Return True
                        ElseIf R2 <= R1 And R2 >= L1 Then
                            Return True
                        End If
                    ElseIf B2 >= T1 + 3 And B2 <= B1 Then
                        If L2 >= L1 And L2 <= R1 Then
                            Return True
                        ElseIf R2 <= R1 And R2 >= L1 Then
                            Return True
                        End If
                    ElseIf T2 <= T1 And B2 >= B1 Then
                        If L2 >= L1 And L2 <= R1 Then
                            Return True
                        ElseIf R2 <= R1 And R2 >= L1 Then
                            Return True
                        End If

                    End If
                End If
            End If
        Next

    End Function

    ''' <summary>
    ''' Returns True when a front glazed tile may not go where it is: either it extends onto the
    ''' inside frame, or the tile on the opposite side is not a matching glazed _Back type. The
    ''' status bar shows the reason. The _Back types themselves, and all non-glazed types, fall
    ''' through to the default False.
    ''' </summary>
    Private Function CheckPlaceOpenGlazedTile(ByVal Index As Integer) As Boolean
        Dim OppositeIndex As Integer

        OppositeIndex = FindTile_OppositeSide_Index(Index)

        Select Case cTile(Index).Type
            Case TormeNex.TileTypes.Glazed, _
                 TormeNex.TileTypes.Glazed_Corridor, _
                 TormeNex.TileTypes.Double_Glazed, _
                 TormeNex.TileTypes.Double_Glazed_Corridor, _
                 TormeNex.TileTypes.Double_Architectural_Glazed, _
                 TormeNex.TileTypes.Double_Architectural_Glazed_Corridor, _
                 TormeNex.TileTypes.Architectural_Glazed, _
                 TormeNex.TileTypes.Architectural_Glazed_Corridor

                ' The tile counts as being on the inside frame when its right edge passes the
                ' outside frame's right edge, plus panelLeft, by more than 3 pixels.
                If cTile(Index).Left + cTile(Index).Width > _
                   Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                    Status_Text_Icon(StatusBar, _
                        "Glazed tile cannot be placed on inside frame.", My.Resources.Button_Red)
                    Return True
                End If

                ' FindTile_OppositeSide_Index returns 100 when there is no opposite tile. In that
                ' case the pairing check is skipped.
                If OppositeIndex <> 100 Then
                    If Not (cTile(OppositeIndex).Type = TormeNex.TileTypes.Glazed_Back) And _
                       Not (cTile(OppositeIndex).Type = TormeNex.TileTypes.Glazed_Corridor_Back) And _
                       Not (cTile(OppositeIndex).Type = TormeNex.TileTypes.Double_Glazed_Back) And _
                       Not (cTile(OppositeIndex).Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back) And _
                       Not (cTile(OppositeIndex).Type = TormeNex.TileTypes.Architectural_Glazed_Back) And _
                       Not (cTile(OppositeIndex).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back) And _
                       Not (cTile(OppositeIndex).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back) And _
                       Not (cTile(OppositeIndex).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back) Then
                        Status_Text_Icon(StatusBar, _
                            "Glazed tile cannot placed on the side of another tile.", My.Resources.Button_Red)
                        Return True
                    End If
                End If
        End Select

    End Function

#End Region

End Class
