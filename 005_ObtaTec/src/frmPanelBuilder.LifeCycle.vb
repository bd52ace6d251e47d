Option Strict Off
Option Explicit On
Imports PanelBuilderLib

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Life Cycle"
    ''' <summary>
    ''' Load builds the shared state in a fixed order: path fallback, layout measurements, the tile
    ''' pool and the five sections, the control arrays, settings, the type list, colours, the
    ''' registration state, and finally either the passed-in type or an empty design. The timer is
    ''' started last because its tick reads cPanel(0), which exists only once the section loop below
    ''' has run.
    ''' </summary>
    Private Sub frmPanelBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The project paths are the globals that mMain, CloseBuilder or the plug-in has set.
        Wait = False
        ' An empty database path falls back to the project folder.
        If strTheMDBPath = "" Then
            strTheMDBPath = strTheProjectPath
        End If

        ' The passed-in type is copied here, before cPB's copy is cleared further down, so that
        ' both the title and the load below see it.
        CurrentSelectedType = cPB.CurrentSelectedType
        strPanelTypeName = CurrentSelectedType
        ' The type list opens out on MouseEnter and folds back to its designed height.
        lstTypeHeight = lstTypesList.Height
        ' Both form heights are measured once at load, with and without the status bar, so later
        ' code can switch between them without measuring again.
        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - StatusBar.Height
        ' Tiles are children of the form, not of the design panels, so panelLeft adds up the Left
        ' of the three nested containers to turn a design-panel X into a form X. The face lefts
        ' then add the face panel's own Left and a 2-pixel margin. Example: pnlDesign.Left 10,
        ' pnlGroup.Left 5, pnlType.Left 20 and InsidePanel_0.Left 100 give panelLeft 35 and
        ' insidePanelLeft 137.
        panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left
        insidePanelLeft = InsidePanel_0.Left + panelLeft + 2
        outsidePanelLeft = OutsidePanel_0.Left + panelLeft + 2
        Stack_Ok = True
        typeItem = New cTypeStructure
        ' ReDim with upper bound 7 gives eight slots, 0 to 7, matching the level numbers
        ' FindInsideOutsideTiles indexes by.
        ReDim Text_Note(2)
        ReDim intTileInside(7), intTileOutside(7)
        ReDim boolFoundInside(7), boolFoundOutside(7), TileOn_InsideLevel(7), TileOn_OutsideLevel(7)

        ' The tile pool: 15 tiles (0 to 14) live on the form and are shown when dragged from a
        ' catalogue tab.
        ReDim cTile(0 To 14)
        Dim i As Short
        ' Every tile shares the same five handlers. Index is set to the array position so that a
        ' tile can be found in cTile from its own Index, and MatchInside2Outside keeps that rule
        ' when it reuses a slot.
        For i = 0 To 14
            cTile(i) = New GaldaLinPAD
            cTile(i).Index = i
            cTile(i).Visible = False
            cTile(i).ContextMenuStrip = mnuPopupTile
            Me.Controls.Add(cTile(i))
            AddHandler cTile(i).Paint, AddressOf cTile_Paint
            AddHandler cTile(i).MouseDown, AddressOf cTile_MouseDown
            AddHandler cTile(i).MouseLeave, AddressOf cTile_MouseLeave
            AddHandler cTile(i).MouseMove, AddressOf cTile_MouseMove
            AddHandler cTile(i).MouseUp, AddressOf cTile_MouseUp
        Next
        ' Slot 0 is the base frame and slots 1 to 4 hold the add-on sections in stack order,
        ' matching the five face panels that SetControlArray gathers.
        ReDim cPanel(0 To 4)
        For i = 0 To 4
            cPanel(i) = New cGaldaLinPanel
            cPanel(i).Index = i
        Next i
        ' SetControlArray must run before anything that indexes Outsidepanel, Insidepanel or the
        ' other arrays, and both ClearAll and Load_PTY below do that.
        SetControlArray()
        GetPanelSettings()

        With lstTypesList
            .Items.Clear()
            Dim strTempName As String
            ' Dir returns the first matching name, and each later call without an argument returns
            ' the next one, or an empty string when none is left. In VB a string compared with
            ' Nothing equals the empty string, so the loop ends there. DoEvents keeps the form
            ' responsive while a large folder is listed.
            strTempName = Dir(strTheProjectPath & "\*.pty", FileAttribute.Normal)
            Do While strTempName <> Nothing
                .Items.Add(strTempName)
                strTempName = Dir()
                Application.DoEvents()
            Loop
        End With

        ' Colors and their codes are numbered 1 to 10; index 0 is not filled.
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
        End With
        For i = 1 To 10
            ' The codes run FB1 to FB10, one per colour slot, so ColorText(i) names ColorColor(i).
            ColorText(i) = "FB" & i
        Next
        picStatusBarColor.BackColor = cColor.tileColorFabric

        cCursors.LoadCustomCursors()
        ' Without registration, saving, printing and help are disabled (DEMO MODE).
        If cPB.PMRegistered = False Then
            Call DisableProjectPanel()
        Else
            Call EnableProjectPanel()
        End If

        ' The first catalogue tab starts checked. Pages, which holds these buttons, was filled by
        ' SetControlArray above.
        TabG_0.Checked = True

        ' A type passed in from the project manager is loaded once, then cleared.
        If CurrentSelectedType <> "" Then
            ' Whether or not Load_PTY succeeds, the name is cleared in both the form and cPB, so
            ' the next builder opened from the project manager does not load it again.
            Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
            CurrentSelectedType = ""
            cPB.CurrentSelectedType = ""
        Else
            ' With no type passed in, the form starts from an empty frame with no unsaved changes.
            ClearAll()
        End If
        Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Wraps the designer's individually named controls in arrays so that code can address them by
    ''' section, tab or slot number. In the five-slot arrays index 0 is the base frame and 1 to 4
    ''' are the add-ons. The seven-slot add-on arrays share their slot numbers with the counters
    ''' AddOn_Remove uses.
    ''' </summary>
    Private Sub SetControlArray()
        Pages = New RadioButton() {TabG_0, TabG_1, TabG_2, TabG_3, TabG_4, TabG_5, TabG_6, TabG_7, TabG_8, TabG_9, TabG_10, TabG_11, TabG_12}
        Tab_Page = New TabControl() {Tab_Page0, Tab_Page1, Tab_Page2, Tab_Page3, Tab_Page4, Tab_Page5, Tab_Page6, Tab_Page7, Tab_Page8, Tab_Page9, Tab_Page10, Tab_Page11, Tab_Page12}
        Outsidepanel = New Panel() {OutsidePanel_0, OutsidePanel_1, OutsidePanel_2, OutsidePanel_3, OutsidePanel_4}
        Insidepanel = New Panel() {InsidePanel_0, InsidePanel_1, InsidePanel_2, InsidePanel_3, InsidePanel_4}
        outsidePic = New PictureBox() {outsidePic_0, outsidePic_1, outsidePic_2, outsidePic_3, outsidePic_4}
        lblpanelout = New Label() {lblPanelOut0, lblPanelOut1, lblPanelOut2, lblPanelOut3, lblPanelOut4}
        pnlLabel = New Panel() {pnlLablel0, pnlLablel1, pnlLablel2, pnlLablel3, pnlLablel4}
        Ex_PBaseFrame = New PictureBox() {Ex_BaseFrame_P_0, Ex_BaseFrame_P_1, Ex_BaseFrame_P_2, Ex_BaseFrame_P_3, Ex_BaseFrame_P_4, Ex_BaseFrame_P_5, Ex_BaseFrame_P_6}
        Ex_SBaseFrame = New PictureBox() {Ex_BaseFrame_S_0, Ex_BaseFrame_S_1, Ex_BaseFrame_S_2, Ex_BaseFrame_S_3, Ex_BaseFrame_S_4, Ex_BaseFrame_S_5, Ex_BaseFrame_S_6}
        ' Modular power frames and add-on frames exist only at the indexes their Tags name.
        Ex_MPBaseFrame = New PictureBox() {Ex_BaseFrame_MP_0, Nothing, Ex_BaseFrame_MP_2, Nothing, Ex_BaseFrame_MP_4, Nothing, Ex_BaseFrame_MP_6}
        ' The Nothing slots at 2 and 3 here and in lblAddOnNumber are never reached by
        ' AddOn_Remove, whose counters are only 0, 1, 4, 5 and 6.
        Ex_AddFrame = New PictureBox() {Ex_AddFrame_0, Ex_AddFrame_1, Nothing, Nothing, Ex_AddFrame_4, Ex_AddFrame_5, Ex_AddFrame_6}
        lblAddOnNumber = New Label() {lblAddOnNumber0, lblAddOnNumber1, Nothing, Nothing, lblAddOnNumber4, lblAddOnNumber5, lblAddOnNumber6}
        PanelOptions = New PictureBox() {Paneloptions0, PanelOptions1, PanelOptions2, Paneloptions3, PanelOptions4}
    End Sub

    ''' <summary>
    ''' Keeps the title and the top-trim picture in step with the current project and panel.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' This runs on every tick, so the title follows project and type renames without each
        ' rename having to update it. The DEMO MODE title leaves out the type name.
        If Not cPB.PMRegistered Then
            Me.Text = STITLE & " - Panel Builder  [ " & strTheProjectName & " ] - DEMO MODE"
        Else
            Me.Text = STITLE & " - Panel Builder [" & strTheProjectName & " - " & strPanelTypeName & ".pty]"
        End If
        ' The top-trim option picture is shown only while the base frame has a top trim other than
        ' N.
        picTopTrimOption.Visible = (cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N)
    End Sub

    ''' <summary>
    ''' PicturePanelType runs once the form is on screen, after Load has finished, so it sees the
    ''' fully set-up design.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Call PicturePanelType()
    End Sub

    ''' <summary>
    ''' Returns True only when the user cancels; Yes saves and No discards.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        ' When nothing has changed, no question is asked and False is returned.
        Dim Msg As MsgBoxResult
        If typeChanged = True Then
            ' "Untitled" is put in only for the question text and taken out again straight after,
            ' so an unnamed type still goes to SaveAs rather than SaveFiles.
            If strPanelTypeName = "" Then strPanelTypeName = "Untitled"
            Msg = MsgBox("Do you want to save changes to " & Chr(34) & strPanelTypeName & Chr(34) & " ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, STITLE)
            If strPanelTypeName = "Untitled" Then strPanelTypeName = ""
            If Msg = MsgBoxResult.Cancel Then
                Return True
            ElseIf Msg = MsgBoxResult.No Then
                typeChanged = False
            Else
                ' Yes returns False whatever the save does. SaveAs is used when there is no name
                ' yet.
                If strPanelTypeName = "" Then
                    SaveAs()
                Else
                    SaveFiles(False)
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Cancelling the prompt keeps the form open. Yes or No lets it close, and FormClosed then
    ''' hands back to the project manager.
    ''' </summary>
    Private Sub frmBuilder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If PromptForSaving() Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frmBuilder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CloseBuilder()
    End Sub

    ''' <summary>
    ''' Set by the plug-in (003), whose own project manager takes over when the designer closes.
    ''' </summary>
    Friend PlugIn As Boolean

    ''' <summary>
    ''' Back to the project manager; Design there opens a new builder, Close ends the program.
    ''' </summary>
    Private Sub CloseBuilder()
        ' The form is hidden first so that it is off screen while the project manager runs. With
        ' PlugIn set, nothing more is done here.
        Me.Hide()
        If PlugIn Then Exit Sub
        ' The name is cached before any later step can change the globals.
        Dim cachename As String = strPanelTypeName
        Timer.Enabled = False
        bool15cmAdded = False
        ' When cPB already asks to close, the project manager is not shown again. After
        ' ShowProjectBuilt, PanelDesign and PanelClose are read as cPB holds them at that point.
        If cPB.PanelClose = False Then
            cPB.ShowProjectBuilt(cachename, bmpPanelType)
        End If
        Application.DoEvents()
        If cPB.PanelDesign = True Then
            ' The paths are copied from cPB before the new builder is created, because its Load
            ' reads strTheProjectPath. ShowDialog runs the new builder modally inside this
            ' handler, so this method returns only after that builder has closed.
            strThe3DSym_Dir = cPB.The3DSym_Dir
            strTheProjectName = cPB.ThheProjectNam
            strTheProjectPath = cPB.TheProjectPath
            strTheSIFFiles_Dir = cPB.TheSIFFiles_Dir
            Dim frmbuilder As New frmPanelBuilder
            frmbuilder.ShowDialog()
        ElseIf cPB.PanelClose = True Then
            EndTheProgram()
        End If
    End Sub

    ''' <summary>
    ''' This is paired with EnableProjectPanel, which sets the same seven controls back. Load picks
    ''' one of the two from cPB.PMRegistered.
    ''' </summary>
    Private Sub DisableProjectPanel()
        'DISABLE ALL MENUS AND BUTTONS BUT ABOUT
        mnuPrint.Enabled = False
        mnuPrintPreview.Enabled = False
        mnuSave.Enabled = False
        btnSavePanelType.Enabled = False
        cboTypes.Enabled = False
        mnuHelp.Enabled = False
        mnuSaveAs.Enabled = False
    End Sub

    Private Sub EnableProjectPanel()
        'ENABLE MENUS AND BUTTONS
        mnuPrint.Enabled = True
        mnuPrintPreview.Enabled = True
        mnuSave.Enabled = True
        btnSavePanelType.Enabled = True
        cboTypes.Enabled = True
        mnuHelp.Enabled = True
        mnuSaveAs.Enabled = True
    End Sub

    ''' <summary>
    ''' The text always goes to the first status-bar item. With no image, the default button image
    ''' is put back, so a call without one replaces any earlier icon.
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
#End Region

#Region "Panel Frame"
    Private Sub SetPanelOptionLabel()
        ' A left swing shows the In and Out door images on the opposite faces from a right swing.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
            ' A handle other than Ball or None keeps the plain DoorOut and DoorIn images. For
            ' frames that are not doors, the face backgrounds are left as they are.
            Dim imgOut As Image = My.Resources.DoorOut
            Dim imgIn As Image = My.Resources.DoorIn
            If cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Ball Then
                imgOut = My.Resources.DoorOutk
                imgIn = My.Resources.DoorInk
            ElseIf cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.None Then
                imgOut = My.Resources.DoorOutNo
                imgIn = My.Resources.DoorInNo
            End If
            If cPanel(0).DoorSwingRight Then
                lblDoorSwing.Text = "R"
                Outsidepanel(0).BackgroundImage = imgOut
                Insidepanel(0).BackgroundImage = imgIn
            Else
                lblDoorSwing.Text = "L"
                Outsidepanel(0).BackgroundImage = imgIn
                Insidepanel(0).BackgroundImage = imgOut
            End If
        End If
        ' The part number is looked up again on each call, so a change of top trim shows here.
        ' With trim N the text label is blanked.
        cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
        lblTopTrim.Text = cPanel(0).TopTrimPartnumber
        lblTopTrimText.Text = IIf(cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.N, "", "Top Trim")
        ' The top-trim strip (hidden in the designer) stands above every frame but a door.
        pnlTopTrim.Visible = (cPanel(0).Type <> cGaldaLinPanel.PanelTypes.Door_Panel)
    End Sub

    ''' <summary>
    ''' The panel is built in widths 40 to 150; 50, 70, 110 and 130 are not made.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer) As Boolean
        ' Only these four values are rejected, and every other number returns True. Example: 60
        ' gives True and 70 gives False.
        Select Case TheWidth
            Case 50, 70, 110, 130
                Return False
        End Select
        Return True
    End Function

    ''' <summary>
    ''' The bottom line of the lowest section; level 1 is counted up from it.
    ''' </summary>
    Private Tile_Level0 As Integer

    ''' <summary>
    ''' Zero marks a level as unused. CheckTileLevel stops at the first zero level, so clearing all
    ''' eight leaves no level for a tile to snap to.
    ''' </summary>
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
    ''' Each level is the form Y of the top of the elements placed on it, so a tile snaps with its
    ''' top on its level. In a frame the 66 base element comes first, then on power, modular and
    ''' super frames the 16 strip, then the element that fills the frame up to its top; each add-on
    ''' section above takes one more level. A door has no elements of its own.
    ''' </summary>
    Private Sub SetupPanelLevel()
        ' Levels are rebuilt from scratch, so a call that exits early below leaves every level at
        ' zero.
        ClearTileLevel()
        Dim lv As New List(Of Integer)
        Dim k As Integer
        ' With no base type, the bottom line is taken from section 1 and only the tops of the
        ' sections become levels.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
            If Not Outsidepanel(1).Visible Then Exit Sub
            Tile_Level0 = Outsidepanel(1).Top + Outsidepanel(1).Height + panelTop
        Else
            If Not Outsidepanel(0).Visible Then Exit Sub
            ' Form Y is the section's Y in pnlType plus panelTop. Example for a power frame with
            ' one add-on: the list gets Level0 − TH_66, then Level0 − TH_66 − TH_16, then the top
            ' of section 0, then the top of section 1. So levels 1 to 4 are filled and 5 to 7 stay
            ' zero. A standard frame skips the 16 strip, and a door adds only its top.
            Tile_Level0 = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop
            If cPanel(0).Type <> cGaldaLinPanel.PanelTypes.Door_Panel Then
                lv.Add(Tile_Level0 - GaldaLinPAD.TileHeights.TH_66)
                If cPanel(0).Type <> cGaldaLinPanel.PanelTypes.Standard_Panel Then lv.Add(Tile_Level0 - GaldaLinPAD.TileHeights.TH_66 - GaldaLinPAD.TileHeights.TH_16)
            End If
            lv.Add(Outsidepanel(0).Top + panelTop)
        End If
        ' Sections 1 to 4 are taken in order and hidden ones are skipped, so the filled levels
        ' stay contiguous.
        For k = 1 To 4
            If Outsidepanel(k).Visible Then lv.Add(Outsidepanel(k).Top + panelTop)
        Next
        ' At most seven entries can arise, three from the base and four sections. Padding with
        ' zeros keeps the seven reads below inside the list.
        Do While lv.Count < 7
            lv.Add(0)
        Loop
        Tile_Level1 = lv(0)
        Tile_Level2 = lv(1)
        Tile_Level3 = lv(2)
        Tile_Level4 = lv(3)
        Tile_Level5 = lv(4)
        Tile_Level6 = lv(5)
        Tile_Level7 = lv(6)
    End Sub

    ''' <summary>
    ''' Returns the level (1 to 7) whose band holds tileTop, with 3 pixels of slack; 0 when none.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short
        ' Level n covers tops from lv(n) − 3 up to just below lv(n−1), and level 1 also stops 3
        ' pixels short of the bottom line. Example with Level0 500, Level1 434 and Level2 418: a
        ' top of 432 gives 1; a top of 420 gives 2, because 420 ≥ 415 and 420 < 434; a top of 498
        ' gives 0. The scan stops at the first zero level.
        Dim lv() As Integer = {Tile_Level0, Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6, Tile_Level7}
        Dim n As Short
        For n = 1 To 7
            If lv(n) = 0 Then Exit For
            If tileTop >= lv(n) - 3 And tileTop < lv(n - 1) - IIf(n = 1, 3, 0) Then Return n
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Resets the options of all five sections and of the top trim: counters go to zero, level
    ''' tables to Nothing and option strings to empty, and every section is marked incomplete with
    ''' the Incomplete picture. FindAttribute reads the frame level table only when FrameON_Counter
    ''' is above zero, so the zero counter set here keeps it away from the cleared table.
    ''' </summary>
    Private Sub ClearFrameOPtions()
        Dim i As Integer
        For i = 0 To 4
            With cPanel(i)
                .sifData = New cSifDataStructure.SIFDataStructure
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
            .TopTrim_Gtable_Counter = 0
            .TopTrimON_Level = Nothing
            .TopTrimOption = New cSifDataStructure.SIFDataStructure
            .TopTrimOptions = ""
            .TopTrimOptiondescriptions = ""
            picTopTrimOption.Image = My.Resources.Incomplete
        End With
    End Sub

    Private Sub ClearFrame()
        Dim i As Integer
        ' Tiles and add-ons are removed before the cPanel entries are replaced, because
        ' AddOn_Remove reads the current StackOnCount and section types.
        ClearAllTiles()
        RemoveAllAddOns()
        ClearExFrameImage()
        Stack_Ok = True
        FileOpened = False
        ' Each section gets a fresh object with its Index restored, and both of its faces are
        ' hidden.
        For i = 0 To 4
            cPanel(i) = New cGaldaLinPanel
            cPanel(i).Index = i
            Outsidepanel(i).Visible = False
            Insidepanel(i).Visible = False
        Next i
        bmpPanelType = Nothing
        txtPanelTypeDescription.Text = ""
        pnlTopTrim.Visible = False
        bool15cmAdded = False
        boolOverPanel = False
        boolCableLayInAdded = False
    End Sub

    Private Sub ClearAll()
        ' ClearFrame removes add-ons through AddOn_Remove, which sets typeChanged and a
        ' height-based name. typeChanged and cboTypes are reset afterwards, so the empty design
        ' counts as unchanged.
        ClearFrame()
        ClearFrameOPtions()
        lblTotalHeight.Text = "000"
        lblBaseHeight.Text = "00"
        lblAddOnHeight.Text = "00"
        lblNumberOfAddOn.Text = "(0)"
        OutsidePanel_raceway.Visible = False
        InsidePanel_raceway.Visible = False
        lblPanelType.Visible = False
        lblDoorSwing.Visible = False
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
        Next j
    End Sub

    ''' <summary>
    ''' cPanel(0).Type must be set before this is called.
    ''' </summary>
    Private Sub SetBaseFrameInfo(ByVal thePanelType As cGaldaLinPanel.PanelTypes, Optional ByVal newPanel As Boolean = False)
        ' Types not named here, such as the add-on types, leave the label text as it was.
        Select Case thePanelType
            Case cGaldaLinPanel.PanelTypes.Power_Panel : lblPanelType.Text = "Power Panel"
            Case cGaldaLinPanel.PanelTypes.Standard_Panel : lblPanelType.Text = "Standard Panel"
            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel : lblPanelType.Text = "Modular Power Panel"
            Case cGaldaLinPanel.PanelTypes.Super_Panel : lblPanelType.Text = "Super Panel"
            Case cGaldaLinPanel.PanelTypes.Door_Panel : lblPanelType.Text = "Door Panel"
        End Select
        lblPanelType.Visible = True
        ' For a door, the face images are set further down by SetPanelOptionLabel from the handle
        ' and swing.
        If thePanelType <> cGaldaLinPanel.PanelTypes.Door_Panel Then
            Outsidepanel(0).BackgroundImage = My.Resources.Frame
            Insidepanel(0).BackgroundImage = My.Resources.Frame
            OutsidePanel_raceway.Visible = True
            InsidePanel_raceway.Visible = True
            lblDoorSwing.Visible = False
        Else
            OutsidePanel_raceway.Visible = False
            InsidePanel_raceway.Visible = False
            lblDoorSwing.Visible = True
        End If
        SetExFrameImage(thePanelType)
        ' The part-number list is emptied and refilled with the base frame at position 0. Add-ons
        ' are listed later by AddOn_Added.
        ClearPartnumberList()
        cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx")
        ' Frame heights come first, so the option window sees the panel as it is drawn.
        SetPanelFrameHeights(0, cPanel(0).pHeight)
        SetListPanelPartnumber(0, cPanel(0).PartNumber)
        SetPanelOptionLabel()
        ' A frame picked from the catalogue is a new type named after its height; a loaded or
        ' imported one keeps its name and options.
        If newPanel Then
            ' The name is read from lblTotalHeight after the frame heights have been set above.
            strPanelTypeName = lblTotalHeight.Text
            cboTypes.Text = strPanelTypeName
            typeChanged = True
            If ShowOptionWindow Then ShowPanelOption(True)
            ' Then the frame's catalogue options, as an add-on gets its own.
            runcatalog = True
            ' runcatalog is True only while this call runs. mDeclare.Cancel is cleared afterwards
            ' so that a cancel from the catalogue view does not carry over.
            Call CatalogView_Panel(0, boolCatalogView, False)
            runcatalog = False
            mDeclare.Cancel = False
        End If
    End Sub
#End Region

#Region "Panel Type"
    Private Function FileAlreadOpen(ByVal fileName As String) As Boolean
        ' The compared name includes the .pty extension, so a file matches only while FileOpened
        ' is set, and ClearFrame clears that flag.
        If FileOpened = True And fileName = strPanelTypeName & ".pty" Then
            MsgBox("File already opened", MsgBoxStyle.Information, STITLE)
            Return True
        End If
        Return False
    End Function

    Private Sub OpenPanelTypeSelected()
        Dim intTypesSelected As Integer = lstTypesList.SelectedIndex
        Dim filename As String
        ' SelectedIndex is −1 when nothing is selected.
        If intTypesSelected < 0 Then
            MsgBox("Please select a panel type to open.", MsgBoxStyle.Information, STITLE)
        Else
            filename = CType(lstTypesList.Items(intTypesSelected), String)
            ' The open check comes before the save prompt, so reopening the current file asks
            ' nothing. A cancelled prompt leaves the current design untouched.
            If FileAlreadOpen(filename) = True Then Exit Sub
            If PromptForSaving() Then Exit Sub
            ' After a successful load, the mode is switched to One, the entry is selected and the
            ' mode is set back, so the loaded type is the entry selected in the multi-select list.
            ' A failed load blanks the type box.
            If Load_PTY(strTheProjectPath & "\" & filename) = True Then
                lstTypesList.SelectionMode = SelectionMode.One
                lstTypesList.SelectedIndex = intTypesSelected
                lstTypesList.SelectionMode = SelectionMode.MultiExtended
                Application.DoEvents()
                Call PicturePanelType()
            Else
                cboTypes.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills SelectedTypes by list position and returns how many items are selected.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer
        ' Example: items a, b and c with b and c selected give SelectedTypes {Nothing, "b", "c"}
        ' and return 2. Unselected positions stay Nothing, so callers must skip them. An empty
        ' list makes the upper bound −1, which gives an empty array and a result of 0.
        Dim maxNumOfTypes As Integer = (lstTypesList.Items.Count - 1)
        ReDim SelectedTypes(maxNumOfTypes)
        Dim intSelectedTypesCount As Integer
        Dim I As Integer
        For I = 0 To maxNumOfTypes
            If lstTypesList.GetSelected(I) = True Then
                intSelectedTypesCount += 1
                SelectedTypes(I) = CType(lstTypesList.Items(I), String)
            End If
        Next
        Return (intSelectedTypesCount)
    End Function
#End Region

#Region "Add_On Handling"
    Private Sub SetAddOnInfo(ByVal index As Integer)
        ' The label holds the count of add-ons of one kind, and index is that kind's slot in
        ' lblAddOnNumber.
        lblAddOnNumber(index).Text = CStr(ConvertStrToInt(lblAddOnNumber(index).Text) + 1)
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
    End Sub

    Sub AddOn_Added(ByVal index As Integer)
        ' The caller must already have raised StackOnCount and filled cPanel at that position,
        ' since top is read from it.
        Dim top As Integer = cPanel(0).StackOnCount
        SetPanelFrameHeights(top, cPanel(top).pHeight)
        SetExFrameImage(cPanel(top).Type)
        SetAddOnInfo(index)
        SetListPanelPartnumber(top, cPanel(top).PartNumber)
    End Sub

    Private Sub RemoveAllAddOns()
        Dim I As Integer
        ' The upper bound is read once when the loop starts, and each AddOn_Remove call takes off
        ' the current top section, so the loop removes every add-on whatever index it passes.
        For I = 1 To cPanel(0).StackOnCount
            Call AddOn_Remove(I)
        Next
    End Sub

    ''' <summary>
    ''' Always removes the topmost add-on, whatever Index is passed: its tiles, its counter and
    ''' its section, then the heights are rebuilt.
    ''' </summary>
    Public Sub AddOn_Remove(ByVal Index As Integer)
        Dim top As Integer = cPanel(0).StackOnCount
        ' With no add-ons, nothing happens.
        If top = 0 Then Exit Sub
        Dim I As Integer
        ' Only tiles stacked on the section being removed are cleared.
        For I = 0 To 14
            If cTile(I).Placed = True And cTile(I).StackOnLevel = top Then ClearTile(I)
        Next
        ' The counter is the lblAddOnNumber slot of the removed kind: 0 for the 15 add-on, 1 for
        ' other add-ons, 4 for cable lay-in, 5 for a PH_76 over-panel and 6 for other over-panels.
        ' It stays −1 for any other type, and then no count changes.
        Dim counter As Integer = -1
        Select Case cPanel(top).Type
            Case cGaldaLinPanel.PanelTypes.AddOn
                If cPanel(top).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                    counter = 0
                    bool15cmAdded = False
                Else
                    counter = 1
                End If
            Case cGaldaLinPanel.PanelTypes.Cable_LayIn
                counter = 4
                boolCableLayInAdded = False
            Case cGaldaLinPanel.PanelTypes.Over_Panel
                counter = IIf(cPanel(top).pHeight = cGaldaLinPanel.PanelHeights.PH_76, 5, 6)
                boolOverPanel = False
        End Select
        If counter >= 0 Then lblAddOnNumber(counter).Text = CStr(ConvertStrToInt(lblAddOnNumber(counter).Text) - 1)
        ' The frame images are rebuilt from the base type alone.
        ClearExFrameImage()
        SetExFrameImage(cPanel(0).Type)

        Outsidepanel(top).Visible = False
        Insidepanel(top).Visible = False
        cPanel(top).Visible = False
        pnlLabel(top).Visible = False
        ' pnlType shrinks by the removed section and moves down by the same amount, so the
        ' remaining stack keeps its bottom edge in place.
        pnlType.Height = pnlType.Height - Insidepanel(top).Height
        pnlType.Top = pnlType.Top + Insidepanel(top).Height
        cPanel(top).pHeight = cGaldaLinPanel.PanelHeights.PH_0
        cPanel(top).PartNumber = ""
        cPanel(top).Type = cGaldaLinPanel.PanelTypes.PT_None
        cPanel(0).StackOnCount = top - 1

        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()
        lblBaseHeight.Text = cPanel(0).pHeightSTR
        ' Example: an add-on total of 30 and a base of 206 give 236. The type is renamed to that
        ' total, as a new frame is in SetBaseFrameInfo, and the part list is rebuilt for sections
        ' 0 up to the new top.
        lblTotalHeight.Text = CStr(ConvertStrToInt(lblAddOnHeight.Text) + ConvertStrToInt(lblBaseHeight.Text))
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        Call ClearPartnumberList()
        For I = 0 To cPanel(0).StackOnCount
            Call SetListPanelPartnumber(I, cPanel(I).PartNumber)
        Next
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
        ' panelTop must be recomputed from the moved pnlType before SetupPanelLevel runs, because
        ' that method adds it to every level.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        typeChanged = True
        Call SetupPanelLevel()
        pnlDesign.Refresh()
    End Sub
#End Region

#Region "Matching Inside to Outside tiles"
    ''' <summary>
    ''' Replaces the inside tiles with copies of the outside ones. Back tiles of glazed and
    ''' pass-through elements stay where they are.
    ''' </summary>
    Private Sub MatchInside2Outside()
        ' Works in two passes over the pool. First, every inside tile that is not a back tile is
        ' cleared. Then each outside tile other than a glazed or pass-through element gets a copy
        ' on the inside face in a free slot.
        Dim I As Integer
        Dim ini As Short
        For I = 0 To 14
            If cTile(I).Placed And cTile(I).PanelLocation = GaldaLinPAD.PanelLocations.PanelInside Then
                If Not IsBackTile(cTile(I).Type) Then ClearTile(I)
            End If
        Next
        For I = 0 To 14
            If cTile(I).Placed And cTile(I).PanelLocation = GaldaLinPAD.PanelLocations.PanelOutside Then
                If cTile(I).Type <> GaldaLinPAD.TileTypes.Glazed_Centered And cTile(I).Type <> GaldaLinPAD.TileTypes.Glazed_Double And _
                    cTile(I).Type <> GaldaLinPAD.TileTypes.Pass_Through And cTile(I).Type <> GaldaLinPAD.TileTypes.Architectural_Glazed Then
                    ' FindAvailableTileIndex returns 100 when no slot is free. The method then
                    ' stops, and the copies made so far stay in place.
                    ini = FindAvailableTileIndex()
                    If ini = 100 Then
                        MsgBox("Ran out of index", MsgBoxStyle.Critical, STITLE)
                        Exit Sub
                    End If
                    ' Level, Top, Left and face are set before SnapTileIntoPlace, so the copy
                    ' snaps at the outside tile's height on the inside face, and the option data
                    ' is copied after it. The copy is an inside tile, so this loop never copies it
                    ' again.
                    With cTile(ini)
                        .Index = ini
                        .Enabled = True
                        .Type = cTile(I).Type
                        .TileHeight = cTile(I).TileHeight
                        .ButtonColor = cTile(I).ButtonColor
                        .ACADColor = cTile(I).ACADColor
                        .Patterns = cTile(I).Patterns
                        .GlazingStyles = cTile(I).GlazingStyles
                        .ArchitecturalStyles = cTile(I).ArchitecturalStyles
                        .FinishStyle = cTile(I).FinishStyle
                        .WhiteBoardOption = cTile(I).WhiteBoardOption
                        .Picture = cTile(I).Picture
                        .Level = cTile(I).Level
                        .Top = cTile(I).Top
                        .Left = insidePanelLeft
                        .PanelLocation = GaldaLinPAD.PanelLocations.PanelInside
                        SnapTileIntoPlace(ini, GaldaLinPAD.PanelLocations.PanelInside)
                        .PartNumber = cTile(I).PartNumber
                        .TileON_Counter = cTile(I).TileON_Counter
                        .sifData = cTile(I).sifData
                        .GTable_Counter = cTile(I).GTable_Counter
                        .TileON_Level = cTile(I).TileON_Level
                        .TileOptions = cTile(I).TileOptions
                        .TileOptionDescriptions = cTile(I).TileOptionDescriptions
                        .Complete = cTile(I).Complete
                        .BringToFront()
                        .Visible = True
                    End With
                End If
            End If
        Next
        typeChanged = True
    End Sub

    ''' <summary>
    ''' These four back types sit behind the glazed and pass-through elements, which are the same
    ''' fronts that MatchInside2Outside skips when copying.
    ''' </summary>
    Private Function IsBackTile(ByVal t As GaldaLinPAD.TileTypes) As Boolean
        Return t = GaldaLinPAD.TileTypes.Pass_Through_Back Or t = GaldaLinPAD.TileTypes.Architectural_Glazed_Back Or _
            t = GaldaLinPAD.TileTypes.Glazed_Centered_Back Or t = GaldaLinPAD.TileTypes.Glazed_Double_Back
    End Function

    ''' <summary>
    ''' Records, per level 0 to 7, the last placed tile found on each face.
    ''' </summary>
    Private Sub FindInsideOutsideTiles()
        Dim I As Short
        ' Only the found flags are reset. intTileInside and intTileOutside keep their old values,
        ' so a slot may be read only when its flag is True.
        For I = 0 To 7
            boolFoundInside(I) = False
            boolFoundOutside(I) = False
            TileOn_OutsideLevel(I) = False
            TileOn_InsideLevel(I) = False
        Next
        ' Tiles are scanned in index order, so when a level has several tiles on one face the
        ' highest index wins. Tiles whose Level falls outside 0 to 7 are skipped.
        For I = 0 To 14
            With cTile(I)
                If .Placed And .Level >= 0 And .Level <= 7 Then
                    If .PanelLocation = GaldaLinPAD.PanelLocations.PanelInside Then
                        intTileInside(.Level) = I
                        boolFoundInside(.Level) = True
                        TileOn_InsideLevel(.Level) = True
                    ElseIf .PanelLocation = GaldaLinPAD.PanelLocations.PanelOutside Then
                        intTileOutside(.Level) = I
                        boolFoundOutside(.Level) = True
                        TileOn_OutsideLevel(.Level) = True
                    End If
                End If
            End With
        Next
    End Sub
#End Region

#Region "MSB symbols"
    ''' <summary>
    ''' Visible panel sections, plus one for a top trim.
    ''' </summary>
    Private Function Component2D() As Short
        Dim I As Integer
        Dim iComp As Short
        ' Hidden sections are not counted, even in slots 1 to 4.
        For I = 0 To 4
            If cPanel(I).Visible = True Then iComp += 1
        Next
        If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then iComp += 1
        Return iComp
    End Function

    ''' <summary>
    ''' The base, each add-on, a top trim and every placed tile except the back tiles.
    ''' </summary>
    Private Function Component3D() As Short
        Dim I As Short
        Dim iComp As Short
        ' Example: a visible base with two add-ons, a top trim, outside tiles on levels 1 to 3 and
        ' an inside tile on level 1 give 1 + 2 + 1 + 3 + 1 = 8. Level 0 is not counted, and
        ' FindInsideOutsideTiles keeps one tile per face and level, so each level adds at most
        ' two.
        With cPanel(0)
            If .Visible = True Then iComp = 1
            iComp += .StackOnCount
            If .TopTrim <> cGaldaLinPanel.TopTrims.N Then iComp += 1
        End With
        FindInsideOutsideTiles()
        For I = 1 To 7
            ' Inside tiles of type None_PT and back tiles add nothing.
            If boolFoundInside(I) AndAlso cTile(intTileInside(I)).Type <> GaldaLinPAD.TileTypes.None_PT AndAlso Not IsBackTile(cTile(intTileInside(I)).Type) Then iComp += 1
            If boolFoundOutside(I) Then iComp += 1
        Next
        Return iComp
    End Function

    Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, _
        ByVal SymType As String, ByVal RT As Short, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)
        ' Writes one 3D component section to file number 1, which the caller must have opened for
        ' output. The section name joins iSym and MyComp, and the layer is GARDAVAN3 followed by
        ' LayerColor.
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=3D" & SymType)
        PrintLine(1, "LC=GARDAVAN3" & LayerColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & iP)
        PrintLine(1, "RT=" & RT)
        PrintLine(1, "EX=0")
    End Sub

    Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, _
        ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)
        ' This has the same layout as the 3D writer, with the insertion point fixed at 0,0,0, no
        ' rotation and EX=1.
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=2D" & SymType)
        PrintLine(1, "LC=" & LColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=0,0,0")
        PrintLine(1, "RT=0")
        PrintLine(1, "EX=1")
    End Sub

    ''' <summary>
    ''' The plan symbols of the 2D layer: width 90 gives -GARDAVAN09P_ for a panel, -GARDAVAN09DL
    ''' or -GARDAVAN09DR for a door, -GARDAVAN09A_ for an add-on section.
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PT As cGaldaLinPanel.PanelTypes) As String
        ' The width is divided by ten with integer division and padded to two digits, so 90 gives
        ' 09, 120 gives 12 and 45 gives 04.
        Dim w As String = "-GARDAVAN" & Format(PWidth \ 10, "00")
        Select Case PT
            Case cGaldaLinPanel.PanelTypes.Door_Panel
                ' The swing comes from cPanel(0) whichever PT is passed in.
                Return w & IIf(cPanel(0).DoorSwingRight, "DR", "DL")
            Case cGaldaLinPanel.PanelTypes.AddOn, cGaldaLinPanel.PanelTypes.Over_Panel, cGaldaLinPanel.PanelTypes.Cable_LayIn
                Return w & "A_"
            Case cGaldaLinPanel.PanelTypes.PT_None
                Return ""
            Case Else
                Return w & "P_"
        End Select
    End Function

    ''' <summary>
    ''' The base frame's 3D symbol: "-", the base height, the width, a type code, "3". Doors add
    ''' the handle digit and the swing, e.g. -206100PD3R3.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal PT As cGaldaLinPanel.PanelTypes) As String
        ' Example: a power frame with pHeightSTR 206 and width 90 gives -20690PP3. The door handle
        ' digit is the handle enum's numeric value, and types not listed return an empty string.
        Dim s As String = "-" & cPanel(0).pHeightSTR & PWidth
        Select Case PT
            Case cGaldaLinPanel.PanelTypes.Power_Panel : Return s & "PP3"
            Case cGaldaLinPanel.PanelTypes.Standard_Panel : Return s & "PS3"
            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel : Return s & "PM3"
            Case cGaldaLinPanel.PanelTypes.Super_Panel : Return s & "PX3"
            Case cGaldaLinPanel.PanelTypes.Door_Panel
                Return s & "PD" & CInt(cPanel(0).DoorHandle) & IIf(cPanel(0).DoorSwingRight, "R", "L") & "3"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' An add-on section at stack-on position AddOnCounter: its height, the width, S_3.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal AddOnCounter As Integer) As String
        ' Example: cPanel(2).pHeightSTR 15 and width 90 give -1590S_3.
        Return "-" & cPanel(AddOnCounter).pHeightSTR & PWidth & "S_3"
    End Function

    ''' <summary>
    ''' The top trim, one per width.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer) As String
        ' Example: width 90 gives -__90T_3.
        Return "-__" & PWidth & "T_3"
    End Function

    ''' <summary>
    ''' An element: "-", its height, the width, a code of its type, "3", e.g. -38100PA3.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal Index As Integer, ByVal HeightSTR As String) As String
        ' HeightSTR is passed in rather than taken from the tile. Glazed and architectural types
        ' put the style enum's name between the letters, and tile types not listed return an empty
        ' string.
        Dim s As String = "-" & HeightSTR & PWidth
        With cTile(Index)
            Select Case .Type
                Case GaldaLinPAD.TileTypes.Acoustic, GaldaLinPAD.TileTypes.Acoustic_Base, GaldaLinPAD.TileTypes.Acoustic_Square, GaldaLinPAD.TileTypes.Acoustic_Base_Square : Return s & "PA3"
                Case GaldaLinPAD.TileTypes.Tackable, GaldaLinPAD.TileTypes.Tackable_Square : Return s & "PT3"
                Case GaldaLinPAD.TileTypes.Access_Door, GaldaLinPAD.TileTypes.Split_Access_Door, GaldaLinPAD.TileTypes.Architectural_Access_Door : Return s & "PAD3"
                Case GaldaLinPAD.TileTypes.Access_Cover : Return s & "PAV3"
                Case GaldaLinPAD.TileTypes.Power, GaldaLinPAD.TileTypes.Power_Square : Return s & "PPC3"
                Case GaldaLinPAD.TileTypes.Communications, GaldaLinPAD.TileTypes.Communications_Square : Return s & "PC3"
                Case GaldaLinPAD.TileTypes.Glazed_Centered, GaldaLinPAD.TileTypes.Glazed_Double : Return s & "P" & .GlazingStyles.ToString & "G3"
                Case GaldaLinPAD.TileTypes.Architectural_Glazed : Return s & "PR" & .ArchitecturalStyles.ToString & "G3"
                Case GaldaLinPAD.TileTypes.Architectural : Return s & "PR" & .ArchitecturalStyles.ToString & "3"
                Case GaldaLinPAD.TileTypes.Pass_Through : Return s & "PO3"
                Case GaldaLinPAD.TileTypes.Accessory : Return s & "PAC3"
                Case GaldaLinPAD.TileTypes.Grill, GaldaLinPAD.TileTypes.Grill_Base : Return s & "PG3"
                Case GaldaLinPAD.TileTypes.Whiteboard : Return s & "PM3"
                Case GaldaLinPAD.TileTypes.Veneer, GaldaLinPAD.TileTypes.Veneer_Base : Return s & "PW3"
                Case GaldaLinPAD.TileTypes.Painted, GaldaLinPAD.TileTypes.Painted_Base : Return s & "PPT3"
                Case GaldaLinPAD.TileTypes.Laminate, GaldaLinPAD.TileTypes.Laminate_Base : Return s & "PL3"
                Case GaldaLinPAD.TileTypes.CableModule : Return s & "PCM3"
                Case GaldaLinPAD.TileTypes.Special : Return s & "PSP3"
            End Select
        End With
        Return ""
    End Function

    ''' <summary>
    ''' The Z of an add-on section: the base height plus the sections below position 1 to 4.
    ''' </summary>
    Private Function AddOnIPZ(ByVal addOn1 As Boolean, ByVal addOn2 As Boolean, ByVal addOn3 As Boolean, ByVal addOn4 As Boolean) As String
        ' The first True flag sets n, and the heights of the base and of sections 1 to n−1 are
        ' added up. Example: base 206, cPanel(1) 30 and addOn2 True give 236, while addOn1, or all
        ' flags False, give the base height alone.
        Dim n As Integer = IIf(addOn1, 1, IIf(addOn2, 2, IIf(addOn3, 3, IIf(addOn4, 4, 0))))
        Dim z As Integer = ConvertStrToInt(cPanel(0).pHeightSTR)
        Dim I As Integer
        For I = 1 To n - 1
            z += ConvertStrToInt(cPanel(I).pHeightSTR)
        Next
        Return CStr(z)
    End Function

    Private Function TileInsertionPoint_3D(ByVal iWidth As Integer, ByVal Y As Double, ByVal Z As String) As String
        ' X is the middle of the panel: half of ten times the width.
        Return ((iWidth * 10) / 2) & "," & Y & "," & Z
    End Function

    ''' <summary>
    ''' The start height of element i: the sum of the element heights below it on the same face.
    ''' </summary>
    Private Function NewHeights(ByVal i As Short) As String
        ' Example: an element on level 3 with two placed elements below it on the same face, whose
        ' heights convert to 38 and 66, starts at 104. Elements on the other face or on its own
        ' level are ignored, so the lowest element starts at 0.
        Dim iHeight As Integer = 0
        Dim n As Integer
        For n = 0 To 14
            If n <> i AndAlso cTile(n).Placed AndAlso cTile(n).PanelLocation = cTile(i).PanelLocation AndAlso cTile(n).Level < cTile(i).Level Then
                iHeight += ConvertStrToInt(ConvertTileHeight_TH_STR(cTile(n).TileHeight))
            End If
        Next
        Return CStr(iHeight)
    End Function

    Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Integer, ByVal iDepth As Double, ByRef X As Short, ByRef Y As Short, ByRef Z As Short)
        ' Example: width 90 gives X = 45 + 38 = 83, while width 45 gives 60.5, which CShort rounds
        ' to the even 60.
        Select Case iAttribute
            Case 2 'Left outside Bottom
                X = 0
                Y = -1
                Z = 0
            Case 3, 11 'Right outside middle
                X = CShort(iWidth / 2 + 38)
                Y = 125
                Z = 0
            Case Else 'Left Middle Center
                ' All other attributes, including 1, sit at the origin.
                X = 0
                Y = 0
                Z = 0
        End Select
    End Sub

    ''' <summary>
    ''' The 13 attributes of a 2D symbol, numbered as in Save_MSB.
    ''' </summary>
    Public Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Integer)
        ' "BC" applies to every attribute except 3, which uses "MC". A number outside 1 to 13
        ' leaves the other ByRef strings as they came in.
        sAttrAj = "BC"
        Select Case iAttribute
            Case 1
                sAttrTag = "PARTNUMB"
                sAttrPrompt = "Part Number"
                sAttrVal = mPanelBuilder.FindPartNumber_Full(cPanel(0).PartNumber, CStr(iWid))
            Case 2
                sAttrTag = "PSQT"
                sAttrPrompt = "Quantity"
                sAttrVal = "1"
            Case 3
                sAttrTag = "ITEXT"
                sAttrPrompt = "Install Text"
                sAttrVal = iWid.ToString & Trim(strPanelTypeName)
                sAttrAj = "MC"
            Case 4
                sAttrTag = "PSMC"
                sAttrPrompt = "MFG"
                sAttrVal = CatalogCode
            Case 5
                Dim PSON As String = ""
                Dim level, OnCnt As Integer
                With cPanel(0)
                    ' Each option is the entry ONs(level, n), for n up to that level's count in
                    ' FrameON_Level, with a backslash in front, and "?" characters are removed
                    ' afterwards. Example: level 1 with options A and B gives \A\B. Without frame
                    ' options, the value is "\ \ \" followed by the type name.
                    If .FrameON_Counter > 0 Then
                        For level = 1 To .GTable_Counter
                            For OnCnt = 1 To .FrameON_Level(level)
                                PSON = PSON & "\" & .sifData.ONs(level, OnCnt)
                            Next
                        Next
                    Else
                        PSON = "\ \ \" & strPanelTypeName
                    End If
                End With
                sAttrTag = "PSON"
                sAttrPrompt = "PSON"
                sAttrVal = Replace(PSON, "?", "")
            Case 6
                sAttrTag = "PSEC"
                sAttrPrompt = "PSEC"
                sAttrVal = "TEK"
            Case 7
                sAttrTag = "TYPE"
                sAttrPrompt = "TYPE Path"
                ' Example: width 90 and type 236 give the SIF folder followed by \90236.typ.
                sAttrVal = strTheSIFFiles_Dir & "\" & iWid & strPanelTypeName & ".typ"
            Case 8, 9, 10
                ' Attributes 8, 9 and 10 become PST1, PST2 and PST3, with empty values.
                sAttrTag = "PST" & (iAttribute - 7)
                sAttrPrompt = "Tag " & (iAttribute - 7)
                sAttrVal = ""
            Case 11
                sAttrTag = "PANELTYPE"
                sAttrPrompt = "PANELTYPE"
                sAttrVal = "PANELTYPE"
            Case 12
                sAttrTag = "ITEXT1"
                sAttrPrompt = "Type Name"
                sAttrVal = strPanelTypeName
            Case 13
                sAttrTag = "ITEXT2"
                sAttrPrompt = "Height/Width"
                ' Example: a total height of 236 and width 90 give 236/90.
                sAttrVal = lblTotalHeight.Text & "/" & iWid
        End Select
    End Sub
#End Region

End Class
