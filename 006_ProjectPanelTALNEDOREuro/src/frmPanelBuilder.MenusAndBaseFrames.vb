' Handles the panel builder form's menus, toolbar and option toggles, tile and status-bar colour
' editing, and the picture boxes that pick a base frame or stack add-ons onto it. Every option
' toggle follows one pattern: a Boolean field is set, a routine mirrors it onto the matching
' toolbar button and menu item, and the same routine writes it back to the INI file at strPathINI.
' Every base-frame click runs the same sequence: ClearAll, set cPanel(0)'s height and type,
' SetBaseFrameInfo, copy lblTotalHeight into the type name, then CatalogView_Panel with runcatalog
' raised. Add-on clicks rely on Stack_Ok, which only the add-on MouseMove handler sets, and use
' cPanel(0).StackOnCount as the slot of the newest add-on.
Imports System.IO
Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Defined Variables"

#Region "Window Height"
#End Region
    'View Option Vars' 

    'frame Pages vars'

    'Catalog'
#End Region

    '############################################################################
    'VIEW MENU
    '############################################################################
    'VIEW BUTTON
    '############################################################################

    Private Sub mnuCPanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
        ' The panel options view opens from this menu item and also from a click on lblDoorSwing.
        ShowPanelOption()
    End Sub

#Region "Color Dialog"
    ''' <summary>
    ''' LoadColor is the colour the picker starts on. EditTile chooses the target: True recolours
    ''' tiles, False recolours the status bar swatch. The ten palette slots (indexes 1 to 10) are
    ''' passed to the picker and copied back afterwards, so any palette edits made in the dialog
    ''' persist.
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As Color, ByVal EditTile As Boolean)
        ' x is a Short because it only walks the palette slots (1 to 10) and the tile slots (0 to
        ' 14).
        Dim x As Short, clr As String = "", clrText As String = ""
        ' The form drops out of topmost mode while the picker is open so the picker window is not
        ' held behind it; the last step of this method restores the user's setting.
        TopMost = False

        'Load Color 
        For x = 1 To 10
            ' Builds a space-separated list of OLE colour integers, so slots 1 to 3 give "n1 n2
            ' n3". The first value is written without a leading space.
            If clr = "" Then
                clr = CStr(ColorTranslator.ToOle(ColorColor(x)))
            Else
                clr &= " " & CStr(ColorTranslator.ToOle(ColorColor(x)))
            End If
        Next x

        'Load Color Text
        For x = 1 To 10
            ' The labels go into a parallel space-separated list, upper-cased, in the same slot
            ' order as the colour list.
            If x = 1 Then
                clrText = UCase(ColorText(x))
            Else
                clrText &= " " & UCase(ColorText(x))
            End If
        Next x

        'Load Color Picker Form'
        cColor.LoadColorPicker(LoadColor, clr, clrText)

        'Change color?'
        If cColor.OkToChangeColor Then

            'EditTile mode?'
            If EditTile Then
                'Change all tiles color that matchs the selected one'
                For x = 0 To 14
                    ' Only placed tiles take part; an unplaced slot keeps its colour even if it
                    ' matches.
                    If cTile(x).Placed Then
                        ' Every placed tile whose colour equals the colour the picker started from
                        ' gets the new colour, so recolouring one tile recolours all tiles that
                        ' share its old colour.
                        If cTile(x).ButtonColor = cColor.PreviouseColor Then
                            ' ButtonColor and ACADColor are always assigned together, with
                            ' ACADColor derived from the new colour through FindACAD_Color, so the
                            ' on-screen colour and the drawing colour stay in step.
                            cTile(x).ButtonColor = cColor.ColorToChangeTo
                            cTile(x).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next x
                'change selected tile's color'
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                ' The selected tile is set again outside the loop, so it is recoloured even when
                ' its Placed flag is False.
                cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)

            Else 'change status bar color'
                ' In status-bar mode no tile is touched; only the swatch's BackColor changes.
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If

            'Save Color Panel'
            For x = 1 To 10
                ' Copies the picker's possibly edited palette back into the form's arrays so the
                ' next call to this method starts from it.
                ColorColor(x) = cColor.ColorPal_Color(x)
                ColorText(x) = cColor.ColorPal_Label(x)
            Next x
            ' Marks the current type as modified. This only happens when the user accepted a
            ' colour; cancelling leaves every value and typeChanged as they were.
            typeChanged = True
        End If

        ' Restores topmost mode from boolAlwaysOnTop whether or not a colour was chosen.
        If boolAlwaysOnTop Then
            TopMost = True
        Else
            TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' This handler is empty, so the tile popup menu opens with no extra logic.
    ''' </summary>
    Private Sub mnuPopupTile_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupTile.Opening

    End Sub

    ''' <summary>
    ''' Starts the picker on the selected tile's colour in tile mode, so every placed tile sharing
    ''' that colour is recoloured too.
    ''' </summary>
    Private Sub mnuEditColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
    End Sub

    ''' <summary>
    ''' Starts the picker on the swatch's current colour in status-bar mode.
    ''' </summary>
    Private Sub picStatusBarColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        EditTileColor(picStatusBarColor.BackColor, False)
    End Sub
#End Region

#Region "Toolbar Buttons on Click Events"
    ''' <summary>
    ''' Saves with False passed to SaveFiles; Save As goes through its own routine.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveFiles(False)
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        SaveAs()
    End Sub

    ''' <summary>
    ''' Open is routed through the shared Menu_Click dispatcher by its command name.
    ''' </summary>
    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Menu_Click("Open")
    End Sub

    ''' <summary>
    ''' Delete removes the selected type files from the project, 3D symbol and SIF folders through
    ''' cPB. Enter opens the selection only when SelectedListIndex is zero or more.
    ''' </summary>
    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode
            ' The delete here does not compare the selection with the type being edited, unlike
            ' the Delete menu item, so the editor is not cleared.
            Case Keys.Delete : cPB.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
            Case Keys.Enter
                If SelectedListIndex >= 0 Then OpenPanelTypeSelected()
        End Select
    End Sub

    ''' <summary>
    ''' A double-click opens the selection without checking SelectedListIndex first.
    ''' </summary>
    Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub

    Private Sub mnuCOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCOpen.Click
        ' A negative SelectedListIndex means nothing is selected, so the user is told to pick a
        ' type and nothing opens.
        If SelectedListIndex < 0 Then
            MsgBox("Please select one type to open.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ProjectPanel for Selrilia - Transit")
        Else
            OpenPanelTypeSelected()
        End If
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        ' Repaints the list control only; the list's items are not reloaded from disk here.
        lstTypesList.Refresh()
    End Sub

    Private Sub mnuDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDelete.Click
        ' findFile stays Nothing unless the type being edited is among the selected files.
        Dim index As Integer, findFile As String = Nothing
        ' SelectedListIndex is refreshed from the current multi-selection before it is tested.
        SelectedListIndex = MultiselectedIndex()
        ' The scan runs only when SelectedListIndex is greater than zero, so a result of zero
        ' skips it and findFile stays Nothing.
        If SelectedListIndex > 0 Then
            For index = 0 To lstTypesList.Items.Count - 1
                ' A selected entry matches when it equals the edited type's name plus ".pty", for
                ' example "130A.pty" while strPanelTypeName is "130A".
                If SelectedTypes(index) = (strPanelTypeName & ".pty") Then findFile = SelectedTypes(index)
            Next index
        End If

        'Delete file
        cPB.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)

        'file not in the list so delete the file that is being edited'
        If findFile = (strPanelTypeName & ".pty") Then
            ' The type open in the editor was just deleted, so the editor is cleared and
            ' typeChanged reset, and the deleted type is not treated as holding unsaved edits.
            ClearAll()
            typeChanged = False
        End If
    End Sub

    Private Sub mnuCPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCPreview.Click
        'Find out how many panels we will be printing out'
        SelectedListIndex = MultiselectedIndex()
        ' Printing goes ahead only when MultiselectedIndex returned more than zero; any other
        ' result shows the selection message.
        If SelectedListIndex > 0 Then
            ' Passes the last list index together with the selected type names so the print setup
            ' knows the range of entries to print.
            SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
        Else
            MsgBox("Please select panel type to print.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ProjectPanel for Selrilia - Transit")
        End If
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        ' Print preview and print each hand straight off to their own routines.
        DoPrintPreview()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        DoPrint()
    End Sub
#End Region

#Region "Form Options"
    ''' <summary>
    ''' Reads each option from the "Options" section of the INI file, falling back to the default
    ''' given when the key is missing. Each apply routine it calls writes the value back, so after
    ''' loading the file holds every key these routines write, even ones that were missing. CBool
    ''' raises an exception if a stored value is not a Boolean string.
    ''' </summary>
    Private Sub GetPanelSettings()
        'Get always on top''
        boolAlwaysOnTop = CBool(cPB.INI_Read("Options", "Always On Top", strPathINI, "True"))
        ' Each option is applied immediately after it is read, so the controls match the file
        ' before the next option is loaded.
        AllWaysOnTop()
        'GET STATUSBAR'
        boolViewStatusBar = CBool(cPB.INI_Read("Options", "Status Bar", strPathINI, "True"))
        ' The status bar option also resizes the form, choosing between its two stored heights.
        ViewStatusbar()
        'GET VIEWPARTNUMBER'
        boolViewPartNumber = CBool(cPB.INI_Read("Options", "Part Number", strPathINI, "True"))
        ' Part number and tile image options redraw every tile, so they run after the earlier UI
        ' options.
        ViewPN()
        'GET IMAGE ON TILE'
        boolViewImgOnTile = CBool(cPB.INI_Read("Options", "Tile Image", strPathINI, "False"))
        ViewImg()
        'GET TIP OR NOT'
        boolViewTips = CBool(cPB.INI_Read("Options", "Show Tip", strPathINI, "True"))
        ShowTips()
        'GET TAG 3 VIEW'
        If cPB.INI_Read("Options", "TAG 3 Is Color", strPathINI, "True") = "True" Then sifOption_Color(True) Else sifOption_Color(False)
        'GET SIF TAG 1 OPTION'
        If cPB.INI_Read("Options", "TAG 1", strPathINI, "") = "True" Then mnuSIFTag1.Checked = True : bool_TAG1 = True Else mnuSIFTag1.Checked = False : bool_TAG1 = False

        'GET CATALOG VIEW'
        boolCatalogView = CBool(cPB.INI_Read("Options", "Catalog View", strPathINI, "True"))
        ' Catalog view is only reflected on the toolbar button here; this method does not write it
        ' back to the INI file.
        btCatalogView.Checked = boolCatalogView
    End Sub

    ''' <summary>
    ''' Applies boolAlwaysOnTop to the form's TopMost, the toolbar button and the menu item, then
    ''' saves it. Toggles call it after flipping the field, and the colour dialog reads the same
    ''' field to restore topmost mode.
    ''' </summary>
    Private Sub AllWaysOnTop()
        TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        TopMost = boolAlwaysOnTop

        'Save option that always on top'
        cPB.INI_Write("Options", "Always On Top", CStr(boolAlwaysOnTop), strPathINI)
    End Sub

    ''' <summary>
    ''' Shows or hides the status bar and sets the form height to HeightNoStatusbar or
    ''' HeightStatusbar to match, then saves the choice.
    ''' </summary>
    Private Sub ViewStatusbar()
        'Check by default is to show Statusbar'
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        StatusBar.Visible = boolViewStatusBar
        If boolViewStatusBar = False Then Me.Height = HeightNoStatusbar Else Me.Height = HeightStatusbar
        'Save Option the defualt for viewing is the statusbar'
        cPB.INI_Write("Options", "Status Bar", CStr(boolViewStatusBar), strPathINI)
    End Sub

    ''' <summary>
    ''' Syncs the part number button and menu, saves the setting, then calls AssignAllPartNumber so
    ''' every tile shows or hides its part number to match.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        'Save Setting Showing'
        cPB.INI_Write("Options", "Part Number", CStr(boolViewPartNumber), strPathINI)
        'View objects on the tiles'
        AssignAllPartNumber()
    End Sub

    ''' <summary>
    ''' Syncs the tile image button and menu, saves the setting, then calls AssignAllTileImage so
    ''' every tile's picture follows the new setting.
    ''' </summary>
    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        'Save Setting Showing'
        cPB.INI_Write("Options", "Tile Image", CStr(boolViewImgOnTile), strPathINI)
        'View objects on the tiles'
        AssignAllTileImage()
    End Sub

    ''' <summary>
    ''' Turns the form's ToolTip component on or off as a whole, syncs the menu and button, and
    ''' saves the setting.
    ''' </summary>
    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips
        ToolTip.Active = boolViewTips
        'save user's selection'
        cPB.INI_Write("Options", "Show Tip", CStr(boolViewTips), strPathINI)

    End Sub

    ''' <summary>
    ''' Keeps the two TAG 3 menu items mutually exclusive: False checks side level and clears
    ''' colour, True does the reverse. It stores the mode in bool_TAG1_IsColor and writes "True" or
    ''' "False" under the TAG 3 key.
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        If optionColor = False Then
            ' The item is checked on the line before, so the branch under this condition always
            ' runs.
            mnuSIFTag3SideLevel.Checked = True
            If mnuSIFTag3SideLevel.Checked Then
                mnuSIFTag3Color.Checked = False
                bool_TAG1_IsColor = False

                'Save as image for tag 1' 
                cPB.INI_Write("Options", "TAG 3 Is Color", "False", strPathINI)
            End If
        Else
            ' Same pattern for colour mode: the item is checked first, so the inner branch always
            ' runs.
            mnuSIFTag3Color.Checked = True
            If mnuSIFTag3Color.Checked Then
                mnuSIFTag3SideLevel.Checked = False
                bool_TAG1_IsColor = True

                'Save as color info for tag 1' 
                cPB.INI_Write("Options", "TAG 3 Is Color", "True", strPathINI)
            End If
        End If
    End Sub
#End Region


#Region "Main Form Click Events"
#Region "Design tabpage"

#Region "Base Frame Tab Events"

#Region " Design: FrmBD (main panel form) - Page 1 Base Frame Events "

#Region "EX_BaseFrame 'MPR'"

    ''' <summary>
    ''' Each of the five MPR picture boxes carries its position 0 to 4 in Tag. The position picks
    ''' the base height from PH_76 up to PH_206, and the type is Modular_Panel_Raceway.
    ''' </summary>
    Private Sub Ex_BaseFrame_MPR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MPR_0.MouseDown, Ex_BaseFrame_MPR_1.MouseDown, Ex_BaseFrame_MPR_2.MouseDown, Ex_BaseFrame_MPR_3.MouseDown, Ex_BaseFrame_MPR_4.MouseDown
        ' Tag is converted to Integer; a tag outside 0 to 4 matches no Case and leaves pHeight as
        ' it was.
        Dim index As Integer = CType(CType(sender, PictureBox).Tag, Integer)

        'Panel index always ZERO ONLY one panel can hold base'
        cPanel(0).Index = 0

        'Hide all buttons 
        ClearAll()

        'Set Panel Height'
        Select Case index
            ' Tag 0 is the shortest height and tag 4 the tallest. The same mapping is repeated in
            ' the MP, SR and S handlers.
            Case 0 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_76
            Case 1 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107
            Case 2 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_130
            Case 3 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_168
            Case 4 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_206
        End Select
        'Set Panel Type' 
        cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway 'set to be modular panel'
        ' SetBaseFrameInfo runs before lblTotalHeight is read just below, so the label it leaves
        ' behind becomes the default type name.
        SetBaseFrameInfo(cPanel(0).Type, False)

        'Set Type name'
        strPanelTypeName = lblTotalHeight.Text
        ' Assigning cboTypes.Text fires its TextChanged handler, which upper-cases the text and
        ' stores it in strPanelTypeName again.
        cboTypes.Text = strPanelTypeName

        ' runcatalog is True only while the catalog view runs; CheckOkPlaceAddOn reads it to
        ' choose a cursor.
        runcatalog = True
        'Catalog View??? And skip check for button click'
        CatalogView_Panel(0, boolCatalogView, False)
        ' If Cancel was raised during the catalog view, it is cleared and the panel is marked with
        ' incomplete options instead of being undone.
        If Cancel Then
            Cancel = False
            IncompleteOptions(True, 0)
        End If
        ' Lowered again after the Cancel check, so runcatalog is still True while
        ' IncompleteOptions runs.
        runcatalog = False
    End Sub

#End Region

#Region "EX_BaseFrame 'MP'"

    ''' <summary>
    ''' Same as the MPR handler, except the type is Modular_Panel.
    ''' </summary>
    Private Sub Ex_BaseFrame_MP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MP_0.MouseDown, Ex_BaseFrame_MP_1.MouseDown, Ex_BaseFrame_MP_2.MouseDown, Ex_BaseFrame_MP_3.MouseDown, Ex_BaseFrame_MP_4.MouseDown
        Dim index As Integer = CType(CType(sender, PictureBox).Tag, Integer)
        'Panel index always ZERO ONLY one panel can hold base'
        cPanel(0).Index = 0

        'Hide all buttons 
        ClearAll()

        'Set Panel Height'
        Select Case index
            Case 0 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_76
            Case 1 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107
            Case 2 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_130
            Case 3 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_168
            Case 4 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_206
        End Select
        'Set Panel Type' 
        cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel 'set to be modular panel'
        ' Called only after both height and type are set on cPanel(0).
        SetBaseFrameInfo(cPanel(0).Type, False)

        'Set Type name'
        strPanelTypeName = lblTotalHeight.Text
        ' The label text becomes the type name here, as in the other base-frame handlers.
        cboTypes.Text = strPanelTypeName

        ' The catalog view is shown for panel slot 0, the base frame.
        runcatalog = True
        'Catalog View??? And skip check for button click'
        CatalogView_Panel(0, boolCatalogView, False)
        ' A cancelled catalog choice leaves the new base frame in place and flags incomplete
        ' options.
        If Cancel Then
            Cancel = False
            IncompleteOptions(True, 0)
        End If
        ' runcatalog goes back to False whether or not the catalog was cancelled.
        runcatalog = False
    End Sub

    ''' <summary>
    ''' Shared by the MP and MPR boxes: leaving one restores the default cursor and clears the
    ''' status text.
    ''' </summary>
    Private Sub Ex_BaseFrame_MP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_MP_0.MouseLeave, Ex_BaseFrame_MP_1.MouseLeave, Ex_BaseFrame_MP_2.MouseLeave, Ex_BaseFrame_MP_3.MouseLeave, Ex_BaseFrame_MP_4.MouseLeave, Ex_BaseFrame_MPR_0.MouseLeave, Ex_BaseFrame_MPR_1.MouseLeave, Ex_BaseFrame_MPR_2.MouseLeave, Ex_BaseFrame_MPR_3.MouseLeave, Ex_BaseFrame_MPR_4.MouseLeave
        ' The sender is cast to Control, so any control listed in Handles can share this handler.
        CType(sender, Control).Cursor = Cursors.Default
        ' Empty text with Nothing as the icon clears the status bar message and picture.
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Hovering over any MP or MPR box shows a hand cursor and the selection hint.
    ''' </summary>
    Private Sub Ex_BaseFrame_MP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MP_0.MouseMove, Ex_BaseFrame_MP_1.MouseMove, Ex_BaseFrame_MP_2.MouseMove, Ex_BaseFrame_MP_3.MouseMove, Ex_BaseFrame_MP_4.MouseMove, Ex_BaseFrame_MPR_0.MouseMove, Ex_BaseFrame_MPR_1.MouseMove, Ex_BaseFrame_MPR_2.MouseMove, Ex_BaseFrame_MPR_3.MouseMove, Ex_BaseFrame_MPR_4.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub

#End Region

#Region "EX_BaseFrame 'SR'"

    ''' <summary>
    ''' Super_Panel_Raceway variant. Here ClearAll runs before cPanel(0).Index is set, the reverse
    ''' of the MP and MPR handlers.
    ''' </summary>
    Private Sub Ex_BaseFrame_SR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_SR0.MouseDown, Ex_BaseFrame_SR1.MouseDown, Ex_BaseFrame_SR2.MouseDown, Ex_BaseFrame_SR3.MouseDown, Ex_BaseFrame_SR4.MouseDown
        ' Tag gives the position 0 to 4 of the clicked SR box.
        Dim index As Integer = CType(CType(sender, PictureBox).Tag, Integer)

        'Hide all buttons 
        ClearAll()

        'Panel index always ZERO ONLY one panel can hold base'
        cPanel(0).Index = 0

        'Set Panel Height'
        Select Case index
            ' Same height mapping as the other base-frame families.
            Case 0 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_76
            Case 1 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107
            Case 2 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_130
            Case 3 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_168
            Case 4 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_206
        End Select

        'Set Panel Type' 
        cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway

        ' SetBaseFrameInfo is given the type just stored and False, as in every base-frame
        ' handler.
        SetBaseFrameInfo(cPanel(0).Type, False)

        'Set Type name'
        strPanelTypeName = lblTotalHeight.Text
        ' Setting the combo text also updates strPanelTypeName through TextChanged.
        cboTypes.Text = strPanelTypeName

        ' Catalog view runs for slot 0 with the saved catalog option.
        runcatalog = True
        'Catalog View??? And skip check for button click'
        CatalogView_Panel(0, boolCatalogView, False)
        ' A cancelled catalog choice leaves the frame in place and flags incomplete options.
        If Cancel Then
            Cancel = False
            IncompleteOptions(True, 0)
        End If
        ' runcatalog is cleared once the catalog step has finished.
        runcatalog = False
    End Sub

#End Region

#Region "EX_BaseFrame 'S'"
    ''' <summary>
    ''' Super_Panel variant, again with ClearAll before the Index assignment.
    ''' </summary>
    Private Sub Ex_BaseFrame_S_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_S0.MouseDown, Ex_BaseFrame_S1.MouseDown, Ex_BaseFrame_S2.MouseDown, Ex_BaseFrame_S3.MouseDown, Ex_BaseFrame_S4.MouseDown
        ' Tag gives the position 0 to 4 of the clicked S box.
        Dim index As Integer = CType(CType(sender, PictureBox).Tag, Integer)

        'Hide all buttons 
        ClearAll()

        'Panel index always ZERO ONLY one panel can hold base'
        cPanel(0).Index = 0

        'Set Panel Height'
        Select Case index
            ' Same height mapping as the other base-frame families.
            Case 0 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_76
            Case 1 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107
            Case 2 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_130
            Case 3 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_168
            Case 4 : cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_206
        End Select

        'Set Panel Type' 
        cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel
        ' Called with the Super_Panel type just stored.
        SetBaseFrameInfo(cPanel(0).Type, False)

        'Set Type name'
        strPanelTypeName = lblTotalHeight.Text
        ' The combo box is loaded with the default name taken from the label.
        cboTypes.Text = strPanelTypeName

        ' runcatalog is raised around the catalog call, as in the other handlers.
        runcatalog = True
        'Catalog View??? And skip check for button click'
        CatalogView_Panel(0, boolCatalogView, False)
        ' Cancelling in the catalog keeps the frame and flags its options as incomplete.
        If Cancel Then
            Cancel = False
            IncompleteOptions(True, 0)
        End If
        ' runcatalog is lowered after the Cancel check.
        runcatalog = False
    End Sub

    ''' <summary>
    ''' Shared by the S and SR boxes: restores the default cursor and clears the status text.
    ''' </summary>
    Private Sub Ex_BaseFrame_S_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_S0.MouseLeave, Ex_BaseFrame_S1.MouseLeave, Ex_BaseFrame_S2.MouseLeave, Ex_BaseFrame_S3.MouseLeave, Ex_BaseFrame_S4.MouseLeave, Ex_BaseFrame_SR0.MouseLeave, Ex_BaseFrame_SR1.MouseLeave, Ex_BaseFrame_SR2.MouseLeave, Ex_BaseFrame_SR3.MouseLeave, Ex_BaseFrame_SR4.MouseLeave
        ' The sender is cast to Control rather than PictureBox, so any listed control works here.
        CType(sender, Control).Cursor = Cursors.Default
        ' Clearing the status text and icon mirrors the MP leave handler.
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Hovering over any S or SR box shows the hand cursor and the selection hint.
    ''' </summary>
    Private Sub Ex_BaseFrame_S_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_S0.MouseMove, Ex_BaseFrame_S1.MouseMove, Ex_BaseFrame_S2.MouseMove, Ex_BaseFrame_S3.MouseMove, Ex_BaseFrame_S4.MouseMove, Ex_BaseFrame_SR0.MouseMove, Ex_BaseFrame_SR1.MouseMove, Ex_BaseFrame_SR2.MouseMove, Ex_BaseFrame_SR3.MouseMove, Ex_BaseFrame_SR4.MouseMove
        ' Hand cursor while over the box.
        CType(sender, Control).Cursor = Cursors.Hand
        ' Same hint text as the MP and MPR boxes.
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub
#End Region

#Region "EX_BaseFrame DOOR"
    ''' <summary>
    ''' The door has a single box and uses Click rather than MouseDown. Its height is fixed at
    ''' PH_206, and it does not set cPanel(0).Index.
    ''' </summary>
    Private Sub Ex_Door_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Door.Click
        'Hide all buttons 
        ClearAll()

        'Set Panel Height'
        cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_206
        'Set Panel Type' 
        cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel
        ' The door type is passed to SetBaseFrameInfo.
        SetBaseFrameInfo(cPanel(0).Type, False)

        'Set Type name'
        strPanelTypeName = lblTotalHeight.Text
        ' The combo box is loaded with the label text, as for the other frames.
        cboTypes.Text = strPanelTypeName

        ' Same catalog sequence as the base-frame handlers.
        runcatalog = True
        'Catalog View??? And skip check for button click'
        CatalogView_Panel(0, boolCatalogView, False)
        ' A cancelled catalog choice flags incomplete options for slot 0.
        If Cancel Then
            Cancel = False
            IncompleteOptions(True, 0)
        End If
        ' runcatalog is lowered after the Cancel check.
        runcatalog = False

    End Sub

    ''' <summary>
    ''' Restores the default cursor and clears the status text.
    ''' </summary>
    Private Sub Ex_Door_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Door.MouseLeave
        ' Cast to Control, as in the other leave handlers.
        CType(sender, Control).Cursor = Cursors.Default
        ' Clears the status text and icon.
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Hovering over the door shows the hand cursor and the same hint as the frame boxes.
    ''' </summary>
    Private Sub Ex_Door_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseMove
        ' Hand cursor while over the door box.
        CType(sender, Control).Cursor = Cursors.Hand
        ' Same hint text as the other base frames.
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub

#End Region
#End Region
#Region "EX_AddFrame"
    ''' <summary>
    ''' Places an add-on only when Stack_Ok is True. Only Ex_AddFrame_MouseMove sets that flag, so
    ''' the click uses the verdict from the last hover over an add-on box.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame0.MouseDown, Ex_AddFrame1.MouseDown, Ex_AddFrame2.MouseDown, Ex_AddFrame3.MouseDown, Ex_AddFrame4.MouseDown, Ex_AddFrame5.MouseDown, Ex_AddFrame6.MouseDown
        If Stack_Ok Then
            ' Tags 0 to 2 are plain add-ons, tag 3 is a lay-in add-on, and tags 4 to 6 are TPM42
            ' add-ons. Within the plain and TPM42 groups the height rises with the tag.
            Dim index As Integer = CType(CType(sender, PictureBox).Tag, Integer)

            ' A tag outside 0 to 6 adds nothing, but the lines after this block still run on the
            ' current StackOnCount slot.
            Select Case index
                Case 6 : cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_76, cTALNEDORPanel.PanelTypes.AddOn_TPM42)
                Case 5 : cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_38, cTALNEDORPanel.PanelTypes.AddOn_TPM42)
                Case 4 : cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_15, cTALNEDORPanel.PanelTypes.AddOn_TPM42)
                Case 3 : cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_38, cTALNEDORPanel.PanelTypes.AddOn_LayIn)
                Case 2 : cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_76, cTALNEDORPanel.PanelTypes.AddOn)
                Case 1 : cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_38, cTALNEDORPanel.PanelTypes.AddOn)
                Case 0 : cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_15, cTALNEDORPanel.PanelTypes.AddOn)
            End Select

            ' After AddOn_Add, StackOnCount is the slot of the newest add-on in cPanel, so the new
            ' slot's Index is set to its own position.
            cPanel(CInt(cPanel(0).StackOnCount)).Index = CInt(cPanel(0).StackOnCount)

            ' TFR_Value is applied to the new add-on's own type.
            cPanel(CInt(cPanel(0).StackOnCount)).TFR = TFR_Value(cPanel(CInt(cPanel(0).StackOnCount)).Type)

            ' AddOn_Added relies on StackOnCount already pointing at the new slot.
            AddOn_Added(index)

            ' Reads lblTotalHeight after AddOn_Added, so the type name reflects the height with
            ' the new add-on included.
            strPanelTypeName = lblTotalHeight.Text

            ' Setting the combo text updates strPanelTypeName through TextChanged.
            cboTypes.Text = strPanelTypeName

            ' Here runcatalog is lowered before the Cancel check, unlike the base-frame handlers.
            runcatalog = True
            'Catalog View'
            CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False)
            runcatalog = False

            'Check if cancel was click for catalog view no need to run button click event
            If Cancel Then
                ' A cancelled catalog choice removes the add-on just placed, using its slot from
                ' StackOnCount.
                AddOn_Remove(cPanel(0).StackOnCount)
                ' Cancel is reset so it does not carry over into the next catalog view.
                Cancel = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Finishes placing the add-on in slot StackOnCount, in this order: frame heights, frame image,
    ''' add-on info for the clicked tag, then the slot's part number in the list.
    ''' </summary>
    Sub AddOn_Added(ByVal index As Integer)
        'set panel total height' 
        SetPanelFrameHeights(CInt(cPanel(0).StackOnCount), cPanel(CInt(cPanel(0).StackOnCount)).pHeight)
        'set ex frame picture, icons, and others'
        SetExFrameImage(cPanel(CInt(cPanel(0).StackOnCount)).Type)
        'set panel name'
        SetAddOnInfo(index)
        'part number'
        SetListPanelPartnumber(CInt(cPanel(0).StackOnCount), cPanel(CInt(cPanel(0).StackOnCount)).PartNumber)

    End Sub

    ''' <summary>
    ''' Clears the status text; the cursor set during hover is left unchanged.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddFrame0.MouseLeave, Ex_AddFrame1.MouseLeave, Ex_AddFrame2.MouseLeave, Ex_AddFrame3.MouseLeave, Ex_AddFrame4.MouseLeave, Ex_AddFrame5.MouseLeave, Ex_AddFrame6.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Decides whether the hovered add-on may be stacked and stores the answer in Stack_Ok for the
    ''' MouseDown handler. It first marks the box as allowed, then replaces that with a refusal if a
    ''' rule fails. No rules are checked while Wait is True, so Stack_Ok stays True.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame0.MouseMove, Ex_AddFrame1.MouseMove, Ex_AddFrame2.MouseMove, Ex_AddFrame3.MouseMove, Ex_AddFrame4.MouseMove, Ex_AddFrame5.MouseMove, Ex_AddFrame6.MouseMove
        Dim msg As String = "", index As Integer, addOnheight As cTALNEDORPanel.PanelHeights
        ' Tag gives the add-on position 0 to 6.
        index = CInt(CType(sender, PictureBox).Tag)
        ' Stack_Ok starts as True on every hover; only a failed rule below clears it.
        Stack_Ok = True
        ' While Wait is True none of the rules below run.
        If Wait = False Then
            ' Shows the green "allowed" state first; a failing rule below overwrites both cursor
            ' and message.
            CheckOkPlaceAddOn(sender, True, "Click to place Add-On to the panel.")
            ' Three or more stacked add-ons refuse any further add-on.
            If cPanel(0).StackOnCount < 3 Then
                ' A 15cm add-on already on the stack blocks any add-on above it.
                If bool6InchAdded = True Then             'if there is a 6 inch addon stacked on the panel'
                    Stack_Ok = False
                    CheckOkPlaceAddOn(sender, Stack_Ok, "No other Add-On can be placed above the 15cm Add-On.")
                Else
                    ' A 107cm base is refused outright, whatever the add-on height.
                    If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The 107cm high panel has a 15cm addon already attached, no other Add-On can be placed above the 15cm Add-On.")
                    Else
                        ' A 206cm base is refused outright, whatever the add-on height.
                        If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_206 Then
                            Stack_Ok = False
                            CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 206cm.")
                        Else
                            ' Only tags 0 to 2 set addOnheight. For tags 3 to 6 it keeps the
                            ' default enum value 0, so the check below compares pHeightTotal alone
                            ' against 225.
                            Select Case index
                                Case 0 : addOnheight = cTALNEDORPanel.PanelHeights.PH_15
                                Case 1 : addOnheight = cTALNEDORPanel.PanelHeights.PH_38
                                Case 2 : addOnheight = cTALNEDORPanel.PanelHeights.PH_76
                            End Select

                            ' Adds the add-on's numeric enum value to the panel's total. For
                            ' example, a total of 200 with an add-on value of 30 gives 230, which
                            ' is over 225 and refused.
                            If cPanel(0).pHeightTotal + CInt(addOnheight) > 225 Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 206cm.")
                            End If
                        End If
                    End If
                End If
            Else ' end if on addon number check of 3
                ' The refusal for a full stack.
                Stack_Ok = False
                CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot place more Add-On to this panel.")
            End If 'end addon number less than three check'
        End If ' last wait check end'
    End Sub
    ''' <summary>
    ''' Shows the verdict from the add-on hover check. A refusal uses a red icon and custom cursor
    ''' 6, or the default cursor while runcatalog is True. An acceptance uses a green icon.
    ''' </summary>
    Private Sub CheckOkPlaceAddOn(ByVal sender As Object, ByVal Ok As Boolean, ByVal msg As String)
        If Ok = False Then
            If runcatalog = False Then
                ' The custom cursor is taken from cCursors.customCursors.
                CType(sender, Control).Cursor = cCursors.customCursors(6)
            Else
                CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Default
            End If
            ' The message and red icon are shown whichever cursor was chosen.
            Status_Text_Icon(msg, My.Resources.Button_Red)
        Else
            'Catalog view??
            If Not runcatalog Then
                ' The branch on runcatalog sets a cursor here, but the hand cursor is set again
                ' right after the If block.
                CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Hand
            Else
                CType(sender, Control).Cursor = Cursors.Default
            End If
            ' Because of this assignment the accepted case always ends with the hand cursor,
            ' whatever runcatalog is.
            CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Hand
            Status_Text_Icon(msg, My.Resources.Button_Green)
        End If
    End Sub
#End Region

#Region " RadioButtons for Picturebox Pages "

    ''' <summary>
    ''' Each radio button's Tag indexes both Pages and Tab_Page. CheckedChanged fires for the button
    ''' that loses the check and the one that gains it, so each restyles itself: Flat when checked,
    ''' Standard when not. Nothing happens while Wait is True.
    ''' </summary>
    Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_0.CheckedChanged, TabG_1.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, TabG_12.CheckedChanged

        ' While Wait is True the tab buttons keep their style and no page is raised.
        If Wait = False Then
            ' Index defaults to 0 before the Tag is read.
            Dim index As Integer = 0
            ' Tag is read from the sender cast to RadioButton.
            index = CType(CType(sender, RadioButton).Tag, Integer)
            ' Pages(index) and the sender share one Tag value, so they are assumed to be the same
            ' button.
            With Pages(index)
                If .Checked Then
                    .FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Else
                    .FlatStyle = System.Windows.Forms.FlatStyle.Standard
                End If
            End With
            ' Brings the page to the front for both the losing and the gaining button, so the page
            ' for whichever event fires last ends up on top.
            Tab_Page(index).BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Restores the default cursor on the tab buttons.
    ''' </summary>
    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_0.MouseLeave, TabG_1.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows the hand cursor over the tab buttons.
    ''' </summary>
    Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_0.MouseMove, TabG_1.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
    End Sub

#End Region

    ''' <summary>
    ''' Runs only when panel slot 0 or 1 is visible. Any click on the design area hides the tile
    ''' properties. A right click attaches the panel popup menu to both pnlDesign and pnlType.
    ''' </summary>
    Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown
        If cPanel(0).Visible = True Or cPanel(1).Visible = True Then
            ' False with index 0 hides the tile properties.
            ShowTileProperties(False, 0)
            ' Only the right button sets the context menus.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = mnuPopupPanel
                pnlType.ContextMenuStrip = mnuPopupPanel
            End If
        End If
    End Sub
#End Region

#Region "Types tabpage"

#Region "Combobox Events"
    ''' <summary>
    ''' The hint appears only while the name is shorter than 20 characters; the KeyDown handler
    ''' covers longer names.
    ''' </summary>
    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        If cboTypes.Text.Length < 20 Then Status_Text_Icon("Click to change panel type name.", Nothing)
    End Sub

    Private Sub cboTypes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.Click
        ' Moves the caret to the end of the text when the combo box is clicked.
        SendKeys.Send("{END}")
    End Sub

    ''' <summary>
    ''' Rebuilds the suggestions each time the list opens: the height label followed by one letter,
    ''' A through Z (Chr 65 to 90), giving 26 entries such as "130A" to "130Z". With no panel
    ''' visible the list is left empty. The typed text is saved first and put back after the list is
    ''' cleared.
    ''' </summary>
    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        Dim index As Integer, curText As String = cboTypes.Text
        ' The old suggestions are cleared first so each opening shows only the fresh list.
        cboTypes.Items.Clear()
        ' Suggestions are offered only when panel slot 0 or 1 is visible.
        If cPanel(0).Visible = True Or cPanel(1).Visible = True Then
            For index = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(index))
            Next index
        End If
        ' Puts back the text saved before the list was cleared.
        cboTypes.Text = curText
    End Sub

    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        ' Only warns at 20 or more characters; the key is still accepted.
        If cboTypes.Text.Length >= 20 Then Status_Text_Icon("Panel type name cannot be longer than 20 characters.", Nothing)
    End Sub
    Private Sub cboTypes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.MouseLeave
        ' Clears the status text.
        Status_Text_Icon("", Nothing)
    End Sub
    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
        ' Upper-cases the text and keeps strPanelTypeName equal to it on every change. Assigning
        ' different text fires this handler once more, and that second pass stops because the text
        ' is already upper case.
        cboTypes.Text = UCase(cboTypes.Text)
        strPanelTypeName = cboTypes.Text
    End Sub

    Private Sub cboTypes_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextUpdate
        ' Once the user types, Enter triggers btnSaveType.
        AcceptButton = btnSaveType
        ' Moves the caret back to the end after an edit.
        SendKeys.Send("{END}")
    End Sub
#End Region

#Region "Design Tab"
#Region "Design PAGE 1 _ Top option"
    ''' <summary>
    ''' Shows the swing direction only for door panels; hovering over other panel types leaves the
    ''' status text unchanged.
    ''' </summary>
    Private Sub lblDoorSwing_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDoorSwing.MouseMove
        Dim strTipTxt As String = " - click to change door options."
        ' Only door panels get the hint.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            ' DoorSwingRight picks the "Right Swing" or "Left Swing" prefix for the hint.
            If cPanel(0).DoorSwingRight Then strTipTxt = "Right Swing" & strTipTxt Else strTipTxt = "Left Swing" & strTipTxt
            Status_Text_Icon(strTipTxt, Nothing)
        End If
    End Sub

    Private Sub lblDoorSwing_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDoorSwing.Click
        ' Opens the same options view as the panel menu item.
        ShowPanelOption()
    End Sub
#End Region

#End Region                            'END DESIGN PAGE
#End Region                            'END TYPES PAGE

#Region "Option page"
#Region "option PAGE 1 Sif Image"
    ''' <summary>
    ''' Clears the status text.
    ''' </summary>
    Private Sub lblTopTrim_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTopTrim.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub
    ''' <summary>
    ''' TopTrims.R puts "Top Trim, Standard." in front of the click hint. TopTrims.N replaces the
    ''' whole text with "Top Trim, None.", with no click hint. Any other value shows the click hint
    ''' alone.
    ''' </summary>
    Private Sub lblTopTrim_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseMove
        Dim txt As String = "  - Right click to change top trim type; left click for more options."
        ' The text depends only on cPanel(0)'s TopTrim.
        Select Case cPanel(0).TopTrim
            Case cTALNEDORPanel.TopTrims.R : txt = "Top Trim, Standard." & txt
            Case cTALNEDORPanel.TopTrims.N : txt = "Top Trim, None."
        End Select
        Status_Text_Icon(txt, Nothing)
    End Sub
#End Region
#End Region

#Region "Group Panels"
    ''' <summary>
    ''' Clears the status text whenever the mouse moves over the group panel.
    ''' </summary>
    Private Sub pnlGroup_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlGroup.MouseMove
        Status_Text_Icon("", Nothing)
    End Sub

#End Region

#End Region

#End Region

End Class
