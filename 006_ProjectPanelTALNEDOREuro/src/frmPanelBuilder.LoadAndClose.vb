' Sets up, resets and tears down the panel builder form. On load it copies project settings from
' cPB, creates 15 tile objects and 5 panel objects, lists the .pty files in the project folder,
' and either loads the type cPB names or clears the design. Closing runs through FormClosing,
' which may ask to save and cancel the close, and then FormClosed, which reports back to cPB and
' may open a fresh builder or end the program. The other routines compute vertical tile levels for
' the base panel, map a tile's top to a level, check widths against placed access doors, and reset
' frame, option and tile state.
Option Strict Off
Option Explicit On
Imports PanelBuilderLib

Imports System.Drawing
Imports DragButtonLib
Imports System.Windows.Forms
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of steps matters here: cTile and cPanel must exist before SetPanelOptionLabel
    ''' reads cPanel(0), and the type list, colors and cursors are ready before a type is loaded or
    ''' the design is cleared.
    ''' </summary>
    Private Sub frmPanelBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Wait = False
        strThe3DSym_Dir = cPB.The3DSym_Dir
        strTheProjectName = cPB.ThheProjectNam
        strTheProjectPath = cPB.TheProjectPath
        ' The MDB path falls back to the project folder only when it is still empty.
        If strTheMDBPath = "" Then
            strTheMDBPath = strTheProjectPath
        End If

        CurrentSelectedType = cPB.CurrentSelectedType 'ADDED FOR SAVE PROPERTY  
        strPanelTypeName = CurrentSelectedType
        '*****BUILD OBJECTS******    
        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - StatusBar.Height
        ' Adds the Left offsets of the three nested panels to get the left edge of pnlType. For
        ' example, 10 + 5 + 8 gives 23.
        panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left

        ' The master panel positions add that offset plus 2 pixels. For example,
        ' InsidePanel_0.Left 40 with panelLeft 23 gives 65.
        insidePanelLeft = InsidePanel_0.Left + panelLeft + 2
        outsidePanelLeft = OutsidePanel_0.Left + panelLeft + 2       'PANELS WE USE AS MASTERS
        Stack_Ok = True
        ' There are fifteen tiles, indexed 0 to 14, and each one stores its own index. WidthOK and
        ' ClearAllTiles loop over exactly this range.
        ReDim cTile(0 To 14)
        Dim i As Short
        For i = 0 To 14
            cTile(i) = New TSTPAD
            cTile(i).Index = i
        Next
        ' There are five panels, indexed 0 to 4. Index 0 is the base panel that the level, label
        ' and option routines read.
        ReDim cPanel(0 To 4)
        For i = 0 To 4
            cPanel(i) = New cTALNEDORPanel
            cPanel(i).Index = i
        Next i
        SetControlArray()
        GetPanelSettings()
        'FILL LIST WITH ALL TYPES
        With lstTypesList
            .Items.Clear()
            .Refresh()
            Dim strTempName As String
            ' Dir with a pattern returns the first match, and Dir() with no argument returns the
            ' next one. An empty result equals Nothing in a VB string comparison, so that ends the
            ' loop.
            strTempName = Dir(strTheProjectPath & "\*.pty", FileAttribute.Normal)
            Do While strTempName <> Nothing
                .Items.Add(strTempName)
                strTempName = Dir()
                ' DoEvents keeps the form responsive while a large folder is listed.
                Application.DoEvents()
            Loop
        End With

        ' The ten fabric colors go into slots 1 to 10, and slot 0 is left unused here. Each
        ' ColorText label FBn sits at the same index as its color.
        With cColor
            ColorColor(1) = .Color_1
            ColorColor(2) = .Color_2
            ColorColor(3) = .Color_3
            ColorColor(4) = .Color_4
            ColorColor(5) = .Color_5
            ColorColor(6) = .Color_6
            ColorColor(7) = .Color_7
            ColorColor(8) = .Color_8
            ColorColor(9) = .Color_9
            ColorColor(10) = .Color_10
            ColorText(1) = "FB1"
            ColorText(2) = "FB2"
            ColorText(3) = "FB3"
            ColorText(4) = "FB4"
            ColorText(5) = "FB5"
            ColorText(6) = "FB6"
            ColorText(7) = "FB7"
            ColorText(8) = "FB8"
            ColorText(9) = "FB9"
            ColorText(10) = "FB10"
        End With
        'DEFAULT STATUBAR TO FABRIC COLOR
        picStatusBarColor.BackColor = cColor.tileColorFabric

        cCursors.LoadCustomCursors()
        ' An unregistered copy gets its print, save, type and help controls disabled.
        If cPB.PMRegistered = False Then
            Call DisableProjectPanel()
        Else
            Call EnableProjectPanel()

        End If
        Call SetPanelOptionLabel()
        Call ShowTileProperties(False)

        TabG_5.Checked = True                            'SET DEFAULT TILE GROUP SECTION


        ' If loading the type fails, the design is cleared. The selection is reset on both the
        ' form and cPB, so a builder reopened by CloseBuilder starts empty instead of reloading
        ' the same type.
        If CurrentSelectedType <> "" Then                       'IF STARTED FROM PROJECT MANAGER, LOAD TYPE 
            If Not Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty") Then ClearAll()
            CurrentSelectedType = ""
            cPB.CurrentSelectedType = ""
        Else
            ClearAll()
        End If

        ' The timer starts only after every piece of state above has been set.
        Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns True only when the user picks Cancel, which tells FormClosing to abort the close. No
    ''' clears typeChanged and returns False. Yes saves and also returns False. With no changes, the
    ''' function returns its default False without asking.
    ''' </summary>
    Private Function PromptForSaving() As Boolean

        ' Save the panelbuilder type if any changes were made
        Dim Msg As MsgBoxResult

        If typeChanged = True Then
            ' "Untitled" is used only for the prompt text. It is reverted straight away so that an
            ' unnamed type still goes to SaveAs.
            If strPanelTypeName = "" Then strPanelTypeName = "Untitled"
            Msg = MsgBox("Do you want to save changes to " & Chr(34) & strPanelTypeName & Chr(34) & " ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            If strPanelTypeName = "Untitled" Then strPanelTypeName = ""
            If Msg = MsgBoxResult.Cancel Then
                PromptForSaving = True
                Exit Function
            ElseIf Msg = MsgBoxResult.No Then
                typeChanged = False
                PromptForSaving = False
                Exit Function
            Else
                If strPanelTypeName = "" Then
                    SaveAs()
                Else
                    SaveFiles(False)
                End If
                ' The Yes path leaves the result at False, so the close goes ahead after saving.
                Exit Function
            End If
        End If
    End Function

    ''' <summary>
    ''' Cancelling here keeps the form open, and FormClosed and CloseBuilder do not run.
    ''' </summary>
    Private Sub frmBuilder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If PromptForSaving() Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Runs from FormClosed. The type name is kept before the flags are reset and cPB is told which
    ''' type was built.
    ''' </summary>
    Private Sub CloseBuilder()
        Me.Hide()

        Me.Close()

        Dim cachename As String = strPanelTypeName

        bool6InchAdded = False
        bool30InchAdded = False
        ' ShowProjectBuilt is skipped when cPB reports PanelClose. Otherwise it gets the type
        ' name, plus the panel bitmap, or Nothing if none was made.
        If cPB.PanelClose = False Then
            If bmpPanelType Is Nothing Then
                cPB.ShowProjectBuilt(cachename, Nothing)
            Else
                cPB.ShowProjectBuilt(cachename, bmpPanelType)
            End If
        End If

        Application.DoEvents()
        ' A new builder is shown modally from inside this closed handler, so this call does not
        ' return until that dialog closes. Its Load reads cPB again, and cPB's selected type was
        ' cleared during this form's load.
        If cPB.PanelDesign = True Then
            Using frmbuilder As New frmPanelBuilder
                frmbuilder.ShowDialog()
            End Using
        ElseIf cPB.PanelClose = True Then

            EndTheProgram()
        End If

    End Sub

    Private Sub frmBuilder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed


        CloseBuilder()


    End Sub
    ''' <summary>
    ''' DisableProjectPanel and EnableProjectPanel must switch the same set of controls so that they
    ''' stay mirror images.
    ''' </summary>
    Private Sub DisableProjectPanel()
        'DISABLE ALL MENUS AND BUTTONS BUT ABOUT
        mnuPrint.Enabled = False
        mnuPrintPreview.Enabled = False
        mnuSave.Enabled = False
        btnSaveType.Enabled = False
        cboTypes.Enabled = False
        mnuHelp.Enabled = False
        mnuSaveAs.Enabled = False
    End Sub

    Private Sub EnableProjectPanel()
        'ENABLE MENUS AND BUTTONS
        mnuPrint.Enabled = True
        mnuPrintPreview.Enabled = True
        mnuSave.Enabled = True
        btnSaveType.Enabled = True
        cboTypes.Enabled = True
        mnuHelp.Enabled = True
        mnuSaveAs.Enabled = True
    End Sub
    ''' <summary>
    ''' Only door panels change the swing label and images. A right swing puts the "Out" image on
    ''' the outside. A left swing swaps the pair for Ball and lever handles, while the "No" handle
    ''' images stay unswapped in both swings.
    ''' </summary>
    Private Sub SetPanelOptionLabel()

        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            If cPanel(0).DoorSwingRight Then
                lblDoorSwing.Text = "R"

                If cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Ball Then

                    Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorOutk
                    Me.Insidepanel(0).BackgroundImage = My.Resources.DoorInk
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_Deadbolt Then
                    Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                    Me.Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_NoLock Then
                    Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                    Me.Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.None Then
                    Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                    Me.Insidepanel(0).BackgroundImage = My.Resources.DoorInNo
                End If
            Else
                lblDoorSwing.Text = "L"
                If cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Ball Then

                    Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorInk
                    Me.Insidepanel(0).BackgroundImage = My.Resources.DoorOutk
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_Deadbolt Then
                    Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                    Me.Insidepanel(0).BackgroundImage = My.Resources.DoorOut
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_NoLock Then
                    Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                    Me.Insidepanel(0).BackgroundImage = My.Resources.DoorOut
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.None Then
                    Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                    Me.Insidepanel(0).BackgroundImage = My.Resources.DoorInNo
                End If
            End If
        End If

        ' The top trim part number is worked out again on every call, whatever the panel type.
        cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
        lblTopTrim.Text = cPanel(0).TopTrimPartnumber
        lblTopTrimText.Text = strPanelToptrimDesc


    End Sub
    ''' <summary>
    ''' Widths 50, 70, 110 and 130 are always rejected. Any other width passes unless a placed
    ''' access door of style D exists, and then only 90, 100, 120, 140 or 150 pass. For example, 80
    ''' passes with no D door and fails with one.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer) As Boolean
        Dim i As Short
        WidthOK = True
        If TheWidth = 50 Or TheWidth = 70 Or TheWidth = 110 Or TheWidth = 130 Then
            WidthOK = False
        Else
            If WidthOK Then
                For i = 0 To 14
                    ' Once a D door has failed the width, the remaining tiles are skipped. Every D
                    ' door applies the same test anyway.
                    If WidthOK = True Then
                        If cTile(i).Placed Then
                            If cTile(i).Type = TSTPAD.TileTypes.Access_Door Then
                                If cTile(i).AccessDoorStyle = TSTPAD.TileAccessDoorStyles.D Then
                                    Select Case TheWidth
                                        Case 90, 100, 120, 140, 150
                                            WidthOK = True
                                        Case Else
                                            WidthOK = False
                                    End Select
                                End If
                            End If
                        End If
                    End If
                Next i
            End If
        End If

    End Function

    Private Sub ClearTileLevel()
        Tile_Level7 = 0
        Tile_Level6 = 0
        Tile_Level5 = 0
        Tile_Level4 = 0
        Tile_Level3 = 0
        Tile_Level2 = 0
        Tile_Level1 = 0
        Tile_Level0 = 0
    End Sub

    ''' <summary>
    ''' Levels are y coordinates in which a smaller value sits higher, so each level is above the
    ''' one before it. Levels that a panel type does not reach stay at 0 from ClearTileLevel.
    ''' </summary>
    Private Sub SetupPanelLevel()
        ClearTileLevel()

        If Outsidepanel(0).Visible Then
            ' Level 0 is one pixel below the bottom edge of the outside base panel, offset by
            ' panelTop. If that panel is hidden, it stays 0 and the non-door levels below are
            ' measured from 0.
            Tile_Level0 = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop + 1
        End If

        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            ' For a door, level 1 shares the base line, level 2 is the top of the inside door
            ' panel, and level 3 is one inside add-on height above that.
            Tile_Level1 = Tile_Level0
            Tile_Level2 = InsidePanel_0.Top + panelTop
            Tile_Level3 = Tile_Level2 - Insidepanel(1).Height + 1
        ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            ' With no panel type, levels follow the visible outside add-on panels, and each one is
            ' needed before the next.
            If Outsidepanel(1).Visible Then
                Tile_Level1 = Outsidepanel(1).Top + panelTop + 1
                If Outsidepanel(2).Visible Then
                    Tile_Level2 = Tile_Level1 - Outsidepanel(2).Height
                    If Outsidepanel(3).Visible Then
                        Tile_Level3 = Tile_Level2 - Outsidepanel(3).Height
                    End If
                End If

            End If


        Else
            ' Framed types start with two fixed 45-pixel steps. For example, a Level 0 of 500
            ' gives Level 1 = 455 and Level 2 = 410.
            Tile_Level1 = Tile_Level0 - 45
            Tile_Level2 = Tile_Level1 - 45
            ' PH_76 stacks the four inside add-on heights straight away and only reaches level 6,
            ' so Level 7 stays 0.
            If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                Tile_Level3 = Tile_Level2 - Insidepanel(1).Height
                Tile_Level4 = Tile_Level3 - Insidepanel(2).Height
                Tile_Level5 = Tile_Level4 - Insidepanel(3).Height
                Tile_Level6 = Tile_Level5 - Insidepanel(4).Height
            ElseIf cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                ' PH_107 adds an 18-pixel step, so Level 3 is 410 - 18 = 392 in the example above,
                ' before the add-on heights. PH_130 adds one 45-pixel step, PH_168 adds two and
                ' PH_206 adds three, each before stacking the add-on heights.
                Tile_Level3 = Tile_Level2 - 18
                Tile_Level4 = Tile_Level3 - Insidepanel(1).Height
                Tile_Level5 = Tile_Level4 - Insidepanel(2).Height
                Tile_Level6 = Tile_Level5 - Insidepanel(3).Height
                Tile_Level7 = Tile_Level6 - Insidepanel(4).Height

            ElseIf cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_130 Then
                Tile_Level3 = Tile_Level2 - 45
                Tile_Level4 = Tile_Level3 - Insidepanel(1).Height
                Tile_Level5 = Tile_Level4 - Insidepanel(2).Height
                Tile_Level6 = Tile_Level5 - Insidepanel(3).Height
                Tile_Level7 = Tile_Level6 - Insidepanel(4).Height

            ElseIf cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_168 Then
                Tile_Level3 = Tile_Level2 - 45
                Tile_Level4 = Tile_Level3 - 45
                Tile_Level5 = Tile_Level4 - Insidepanel(1).Height
                Tile_Level6 = Tile_Level5 - Insidepanel(2).Height
                Tile_Level7 = Tile_Level6 - Insidepanel(3).Height

            ElseIf cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_206 Then
                Tile_Level3 = Tile_Level2 - 45
                Tile_Level4 = Tile_Level3 - 45
                Tile_Level5 = Tile_Level4 - 45
                Tile_Level6 = Tile_Level5 - Insidepanel(1).Height
                Tile_Level7 = Tile_Level6 - Insidepanel(2).Height

            End If
        End If

    End Sub
    ''' <summary>
    ''' Maps a tile's top to the level band it falls in. Each lower bound has a 3-pixel tolerance,
    ''' and the earlier test wins where bands overlap. For example, with Level 0 = 500 and Level 1 =
    ''' 455, a top of 453 gives 1 and a top of 450 gives 2.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short

        If Outsidepanel(0).Visible Then
            If tileTop >= Tile_Level1 - 3 And tileTop < Tile_Level0 - 3 Then
                Return 1
            ElseIf tileTop >= Tile_Level2 - 3 And tileTop < Tile_Level1 Then
                Return 2
            ElseIf tileTop >= Tile_Level3 - 3 And tileTop < Tile_Level2 Then
                Return 3
            ElseIf tileTop >= Tile_Level4 - 3 And tileTop < Tile_Level3 Then
                Return 4
            ElseIf tileTop >= Tile_Level5 - 3 And tileTop < Tile_Level4 Then
                Return 5
            ElseIf tileTop >= Tile_Level6 - 3 And tileTop < Tile_Level5 Then
                Return 6
            ElseIf tileTop >= Tile_Level7 - 3 And tileTop < Tile_Level6 Then
                Return 7

            End If
            ' With the outside panel shown, a top outside every band returns 0.
            Return 0
        Else
            ' With no outside base panel, anything at or below Level 1 - 3 counts as level 1, and
            ' no match also falls back to 1.
            If tileTop >= Tile_Level1 - 3 Then
                Return 1
            ElseIf tileTop >= Tile_Level2 - 3 And tileTop < Tile_Level1 Then
                Return 2
            ElseIf tileTop >= Tile_Level3 - 3 And tileTop < Tile_Level2 Then
                Return 3
            ElseIf tileTop >= Tile_Level4 - 3 And tileTop < Tile_Level3 Then
                Return 4
            ElseIf tileTop >= Tile_Level5 - 3 And tileTop < Tile_Level4 Then
                Return 5
            ElseIf tileTop >= Tile_Level6 - 3 And tileTop < Tile_Level5 Then
                Return 6
            ElseIf tileTop >= Tile_Level7 - 3 And tileTop < Tile_Level6 Then
                Return 7

            End If
            Return 1

        End If
    End Function
    ''' <summary>
    ''' Writes to the first status strip item and uses the default button image when no image is
    ''' passed.
    ''' </summary>
    Private Sub Status_Text_Icon(ByVal txt As String, Optional ByVal imgName As System.Drawing.Image = Nothing)
        With StatusBar.Items(0)
            .Text = txt
            If imgName Is Nothing Then
                .Image = My.Resources.Button_Default
            Else
                .Image = imgName
            End If
        End With

    End Sub
    ''' <summary>
    ''' Resets frame-on and option data for all five panels and marks each one incomplete through
    ''' its outsidePic image. The top trim option state is kept only on panel 0.
    ''' </summary>
    Private Sub ClearFrameOPtions()
        Dim i As Integer
        For i = 0 To 4
            With cPanel(i)
                .sifdata = New cSifDataStructure.SIFDataStructure
                .FrameON_Counter = 0
                .GTable_Counter = 0
                .FrameON_Level = Nothing
                .FrameOptions = ""
                .FrameOptionDescriptions = ""
                .Complete = False
                outsidePic(i).Image = My.Resources.Incomplete
            End With
        Next i
        With cPanel(0)
            .TopTrimON_Counter = 0
            .sifdata = New cSifDataStructure.SIFDataStructure
            .TopTrim_Gtable_Counter = 0
            .TopTrimON_Level = Nothing
            .TopTrimOption = New cSifDataStructure.SIFDataStructure
            .TopTrimOptions = ""
            .TopTrimOptiondescriptions = ""
            picTopTrimOption.Image = My.Resources.Incomplete
        End With
    End Sub
    ''' <summary>
    ''' Tiles and add-ons are cleared first. Then all five panel objects are replaced, so any
    ''' reference to an old cPanel is dropped and each panel's Type returns to its default.
    ''' </summary>
    Private Sub ClearFrame()
        Dim i As Integer
        ClearAllTiles()
        RemoveAllAddOns()
        ClearExFrameImage()
        ShowTileProperties(False)
        Stack_Ok = True
        FileOpened = False
        For i = 0 To 4
            cPanel(i) = New cTALNEDORPanel
            Outsidepanel(i).Visible = False
            Insidepanel(i).Visible = False
        Next i
        bmpPanelType = Nothing
        txtPanelTypeDescription.Text = ""
        pnlTopTrim.Visible = False
        bool6InchAdded = False
        bool30InchAdded = False
    End Sub
    Private Sub ClearAll()
        ' ClearFrame must run first, so that ClearFrameOPtions writes into the freshly created
        ' panel objects.
        ClearFrame()
        ClearFrameOPtions()
        lstPanelPartnumber.Items.Clear()
        lblTotalHeight.Text = "000"
        lblBaseHeight.Text = "00"
        lblAddOnHeight.Text = "00"
        lblNumberOfAddOn.Text = "(0)"
        OutsidePanel_raceway.Visible = False
        InsidePanel_raceway.Visible = False
        lblPanelType.Visible = False
        lblDoorSwing.Visible = False
        ' Clearing typeChanged means that closing right after a clear does not ask to save.
        typeChanged = False


        cboTypes.Text = ""
        pnlType.Visible = False
        pnlType.ContextMenuStrip = Nothing
        pnlDesign.ContextMenuStrip = Nothing
        pnlDesign.Refresh()

    End Sub

    Private Sub ClearAllTiles()
        Dim j As Short

        For j = 0 To 14
            ClearTile(j)
            ' Hiding the properties inside the loop has the same effect as hiding them once.
            Call ShowTileProperties(False)
        Next j

    End Sub

    ''' <summary>
    ''' Index defaults to 0, so a call with only True shows tile 0.
    ''' </summary>
    Public Sub ShowTileProperties(ByVal ProVisible As Boolean, Optional ByVal Index As Integer = 0)

        Dim ThSelectedColor As Color
        If ProVisible = True Then
            lblPropPanelType.Text = cTile(Index).TypeSTR
            lblPropPanelSide.Text = cTile(Index).PanelLocation.ToString
            lblPropPanelLevel.Text = cTile(Index).Level
            lblPropPanelHeight.Text = ConvertTileHeight_TH_STR(cTile(Index).TileHeight) & " in."
            lblPropPanelColor.BackColor = cTile(Index).ButtonColor
            lblPropPanelLocation.Text = cTile(Index).tStackOnLevelSTR
            lblPropPanelPartnum.Text = cTile(Index).PartNumber


            lblPropPanelType.Visible = True
            lblPropPanelSide.Visible = True
            lblPropPanelLevel.Visible = True
            lblPropPanelHeight.Visible = True
            lblPropPanelColor.Visible = True
            lblPropPanelLocation.Visible = True
            lblPropPanelPartnum.Visible = True

        Else
            lblPropPanelType.Text = ""
            lblPropPanelSide.Text = ""
            lblPropPanelLevel.Text = ""
            lblPropPanelHeight.Text = ""
            ' ThSelectedColor is never assigned, so it holds the default Color.Empty.
            lblPropPanelColor.BackColor = ThSelectedColor
            lblPropPanelLocation.Text = ""
            lblPropPanelPartnum.Text = ""

            lblPropPanelType.Visible = False
            lblPropPanelSide.Visible = False
            lblPropPanelLevel.Visible = False
            lblPropPanelHeight.Visible = False
            lblPropPanelColor.Visible = False
            lblPropPanelPartnum.Visible = False
            lblPropPanelLocation.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' setBasePanelTypes receives cPanel(0).Type, while SetExFrameImage receives the argument. An
    ''' existing panel either opens the option window or gets its TFR and part number computed
    ''' directly. A new panel gets only its TFR. Frame heights are always set for panel 0.
    ''' </summary>
    Private Sub SetBaseFrameInfo(ByVal thePanelType As cTALNEDORPanel.PanelTypes, Optional ByVal newPanel As Boolean = False)

        setBasePanelTypes(cPanel(0).Type)
        SetExFrameImage(thePanelType)
        ClearPartnumberList()


        If newPanel = False Then
            If ShowOptionWindow Then
                ShowPanelOption()
            Else
                cPanel(0).TFR = TFR_Value(cPanel(0).Type)
                cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx")
            End If
        Else
            cPanel(0).TFR = TFR_Value(cPanel(0).Type)

        End If
        SetPanelFrameHeights(0, cPanel(0).pHeight)
    End Sub
    ''' <summary>
    ''' The parameter is not used, and the code reads cPanel(0).Type instead. PT_None leaves the
    ''' label text unchanged but still gets the frame images, because it is not a door.
    ''' </summary>
    Private Sub setBasePanelTypes(ByVal pnlType As cTALNEDORPanel.PanelTypes)
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel Then
            lblPanelType.Text = "Super Panel without Raceway (MTPXN)"
        ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
            lblPanelType.Text = "Super Panel with Raceway (MTPX)"
        ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel Then
            lblPanelType.Text = "Modular Panel without Raceway (MTPMN)"
        ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Then
            lblPanelType.Text = "Modular Panel with Raceway (MTPM)"
        ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            lblPanelType.Text = "Door Panel"
        End If
        If cPanel(0).Type <> cTALNEDORPanel.PanelTypes.Door_Panel Then
            Me.Outsidepanel(0).BackgroundImage = My.Resources.Frame
            Me.Insidepanel(0).BackgroundImage = My.Resources.Frame
            OutsidePanel_raceway.Visible = True
            InsidePanel_raceway.Visible = True
            lblDoorSwing.Visible = False
            OutsideR.Visible = False
            InsideR.Visible = False
            ' The raceway strips show for every framed type, but the R markers show only for the
            ' two raceway variants.
            If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                InsideR.Visible = True
                OutsideR.Visible = True
            End If


        Else
            Me.Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
            Me.Insidepanel(0).BackgroundImage = My.Resources.DoorIn
            OutsidePanel_raceway.Visible = False
            InsidePanel_raceway.Visible = False
            lblDoorSwing.Visible = True
            OutsideR.Visible = False
            InsideR.Visible = False
        End If

    End Sub


End Class
