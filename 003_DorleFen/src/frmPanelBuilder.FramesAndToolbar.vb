' Runs the panel builder's toolbar and menu commands, keeps its view options in sync with the INI
' file, and drives the base-frame and add-on pickers for the panel being designed in cPanel(0).
' Each view option has a helper that copies one Boolean field to its menu item and toolbar button
' and writes it back to the INI file; GetPanelSettings reads these fields at load and runs each
' helper. Clicking a base frame clears the design, sets cPanel(0)'s height and type, then calls
' SetBaseFrameInfo. Add-on placement works in two steps: MouseMove sets the shared Stack_Ok flag
' from the stacking rules, and MouseDown only places an add-on when the last move left Stack_Ok
' True.
Imports System.Windows.Forms.ScrollBars
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports DorleFen.cGaldaLin_DLL
Imports DorleFen.mDeclare
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Dispatches toolbar buttons by their Tag text, and most of them go through the same Menu_Click
  ''' keys as the menu. On Error Resume Next suppresses any error raised here, so a failing command
  ''' gives no message.
  ''' </summary>
  Private Sub MnuToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolBar.ItemClicked
    On Error Resume Next


    Select Case e.ClickedItem.Tag.ToString
      Case "New"
        Menu_Click("New")
      Case "Open"
        Menu_Click("Open")
      Case "Save"
        SaveFiles(False)
      Case "SaveAs"
        SaveAs()
      Case "Print"
        DoPrint()
      Case "Preview"
        DoPrintPreview()
      Case "PN"
        Menu_Click("PN")
      Case "Graph"
        Menu_Click("Graph")
      Case "OnTop"
        Menu_Click("OnTop")
      Case "Status"
        Menu_Click("StatusBar")
      Case "Help"
        Menu_Click("Help")
      ' Flips the flag first, because ShowTips reads it to set the menu check, the button check
      ' and the ToolTip state, then saves it.
      Case "Tip"
        boolViewTips = Not boolViewTips
        Call ShowTips()
      Case "Exit"
        Me.Close()
      ' Catalog view has no helper: the button's own check is toggled and becomes the source of
      ' boolCatalogView, which is then saved.
      Case "Catalog"
        btCatalogView.Checked = Not btCatalogView.Checked
        boolCatalogView = btCatalogView.Checked
        Call INI_Write("Options", "Catalog View", boolCatalogView, strPathINI)

    End Select

  End Sub

  Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click

    Call ShowPanelOption(False)

  End Sub

  ''' <summary>
  ''' Opens the same panel options as mnuPanelOptions, then clears TopTrimOption once the call
  ''' returns.
  ''' </summary>
  Private Sub mnuCPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click

    Call ShowPanelOption(False)
    If TopTrimOption Then
      TopTrimOption = False
    End If

  End Sub

  ''' <summary>
  ''' Opens the color picker with the 10-slot palette, then applies the chosen color either to tiles
  ''' (EditTile True) or to the status-bar swatch. TopMost is off while the picker is open so a
  ''' top-most form cannot cover it, and it is restored from boolAlwaysOnTop at the end on both the
  ''' accept and cancel paths.
  ''' </summary>
  Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
    Dim Cnt As Short
    Dim ColorItemList As String = ""
    Dim TextItemList As String = ""

    TopMost = False

    ' Builds a space-separated list of OLE color integers for slots 1 to 10. Example: red converts
    ' to 255 and pure blue to 16711680, because OLE colors store the bytes in blue-green-red
    ' order.
    For Cnt = 1 To 10
      If ColorItemList = "" Then
        ColorItemList = ColorTranslator.ToOle(ColorColor(Cnt))
      Else
        ColorItemList = ColorItemList & " " & ColorTranslator.ToOle(ColorColor(Cnt))
      End If
    Next Cnt
    ' Builds the matching list of upper-cased slot labels in the same order, so position n in each
    ' list describes the same slot.
    For Cnt = 1 To 10
      If Cnt = 1 Then
        TextItemList = UCase(ColorText(Cnt))
      Else
        TextItemList = TextItemList & " " & UCase(ColorText(Cnt))
      End If
    Next Cnt
    cColor.LoadColorPicker(LoadColor, ColorItemList, TextItemList)

    ' When the picker is cancelled nothing is recolored and typeChanged stays unset; only TopMost
    ' is restored below.
    If cColor.OkToChangeColor Then
      If EditTile Then
        ' Every placed tile among slots 0 to 14 that had the old color moves to the new color,
        ' together with its ACAD color number, so all tiles sharing a color change as a group.
        For Cnt = 0 To 14
          If cTile(Cnt).Placed Then
            If cTile(Cnt).ButtonColor = cColor.PreviouseColor Then
              cTile(Cnt).ButtonColor = cColor.ColorToChangeTo
              cTile(Cnt).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            End If
          End If
        Next Cnt
        ' The current tile is always recolored, even when it is not placed or its color did not
        ' match the old one.
        cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
        cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
      Else
        picStatusBarColor.BackColor = cColor.ColorToChangeTo
      End If
      ' Copies the picker's palette back into the arrays, so palette edits made in the picker are
      ' kept on both paths, including the status-bar path.
      For Cnt = 1 To 10
        ColorColor(Cnt) = cColor.ColorPal_Color(Cnt)
        ColorText(Cnt) = cColor.ColorPal_Label(Cnt)
      Next Cnt

      ' Marks the design as changed.
      typeChanged = True

    End If

    If boolAlwaysOnTop Then
      TopMost = True
    Else
      TopMost = False
    End If

  End Sub

  Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click

    EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
  End Sub

  Private Sub picStatusBarColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
    EditTileColor(picStatusBarColor.BackColor, False)
  End Sub

  Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
    SaveFiles(False)
  End Sub

  Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
    SaveAs()
  End Sub

  Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
    Menu_Click("Open")
  End Sub

  ''' <summary>
  ''' Delete removes the selected panel type. Enter opens it only when SelectedListIndex is 0 or
  ''' more, so Enter on an empty selection does nothing.
  ''' </summary>
  Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
    Select Case e.KeyCode
      Case Keys.Delete
        DeletPanelTypeSelected(lstTypesList)
      Case Keys.Enter
        If SelectedListIndex >= 0 Then
          OpenPanelTypeSelected()
        End If
    End Select
  End Sub

  ''' <summary>
  ''' Unlike the Enter key, a double click opens the selection without checking SelectedListIndex.
  ''' </summary>
  Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
    OpenPanelTypeSelected()
  End Sub

  Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
    DoPrintPreview()
  End Sub
  Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
    DoPrint()
  End Sub

  ''' <summary>
  ''' Loads each option from the INI file with a default, then runs its helper to update the UI.
  ''' Because each helper also writes the value back, a missing key is created with its default.
  ''' Example: with no "Tile Image" entry, "False" is read and ViewImg writes it back.
  ''' </summary>
  Private Sub GetPanelSettings()

    boolAlwaysOnTop = ConvertStrToBool(INI_Read("Options", "Always On Top", strPathINI, "True"))
    Call AllWaysOnTop()
    boolViewStatusBar = ConvertStrToBool(INI_Read("Options", "Status Bar", strPathINI, "True"))
    Call ViewStatusbar()
    boolViewPartNumber = ConvertStrToBool(INI_Read("Options", "Part Number", strPathINI, "True"))
    Call ViewPN()
    boolViewImgOnTile = ConvertStrToBool(INI_Read("Options", "Tile Image", strPathINI, "False"))
    Call ViewImg()

    boolViewTips = ConvertStrToBool(INI_Read("Options", "Show Tip", strPathINI, "True"))
    Call ShowTips()


    ' This option is compared against the exact text "True" and not passed through
    ' ConvertStrToBool, so any other spelling selects the side-level mode.
    If INI_Read("Options", "Tag 3 is color", strPathINI, "True") = "True" Then
      Call sifOption_Color(True)
    Else
      Call sifOption_Color(False)
    End If

    ' The default here is empty text, so a missing "TAG 1" entry leaves the option off.
    If INI_Read("Options", "TAG 1", strPathINI, "") = "True" Then
      mnuSIFTag1.Checked = True
      bool_TAG1 = True
    Else
      mnuSIFTag1.Checked = False
      bool_TAG1 = False
    End If
    ' Catalog view only sets the button check and is not written back during load.
    boolCatalogView = ConvertStrToBool(INI_Read("Options", "Catalog View", strPathINI, "True"))

    btCatalogView.Checked = boolCatalogView
  End Sub
  ''' <summary>
  ''' Sets the form's top-most state and both toggle checks from boolAlwaysOnTop, then saves it.
  ''' EditTileColor later restores TopMost from the same field.
  ''' </summary>
  Private Sub AllWaysOnTop()

    Me.TopMost = boolAlwaysOnTop

    btOnTop.Checked = boolAlwaysOnTop
    mnuOnTop.Checked = boolAlwaysOnTop
    Me.TopMost = boolAlwaysOnTop
    Call INI_Write("Options", "Always On Top", boolAlwaysOnTop, strPathINI)

  End Sub

  ''' <summary>
  ''' Hiding the status bar also shrinks the form to HeightNoStatusbar, so the window does not keep
  ''' an empty strip; showing it restores HeightStatusbar.
  ''' </summary>
  Private Sub ViewStatusbar()

    mnuStatusbar.Checked = boolViewStatusBar
    btStatus.Checked = boolViewStatusBar

    StatusBar.Visible = boolViewStatusBar
    If Not boolViewStatusBar Then
      Me.Height = HeightNoStatusbar
    Else
      Me.Height = HeightStatusbar
    End If
    Call INI_Write("Options", "Status Bar", boolViewStatusBar, strPathINI)

  End Sub

  ''' <summary>
  ''' Saves the part-number setting before AssignAllPartNumber refreshes the tiles to match it.
  ''' </summary>
  Private Sub ViewPN()

    btPN.Checked = boolViewPartNumber
    mnuPN.Checked = boolViewPartNumber

    Call INI_Write("Options", "Part Number", boolViewPartNumber, strPathINI)
    Call AssignAllPartNumber()
  End Sub

  ''' <summary>
  ''' Same pattern as ViewPN, for tile images through AssignAllTileImage.
  ''' </summary>
  Private Sub ViewImg()

    btGraphic.Checked = boolViewImgOnTile
    mnuGraphic.Checked = boolViewImgOnTile
    Call INI_Write("Options", "Tile Image", boolViewImgOnTile, strPathINI)
    Call AssignAllTileImage()

  End Sub

  ''' <summary>
  ''' ToolTip.Active switches off every tip on this ToolTip component at once, not one control's
  ''' tip.
  ''' </summary>
  Private Sub ShowTips()

    mnuShowTip.Checked = boolViewTips
    btToolTip.Checked = boolViewTips
    ToolTip.Active = boolViewTips
    Call INI_Write("Options", "Show Tip", boolViewTips, strPathINI)

  End Sub

  ''' <summary>
  ''' The two tag 3 menu items act as a pair: exactly one is checked, and bool_TAG3_IsColor follows
  ''' the color item.
  ''' </summary>
  Private Sub sifOption_Color(ByVal optionColor As Boolean)

    If optionColor = False Then
      mnuSIFTag3SideLevel.Checked = True
      mnuSIFTag3Color.Checked = False
      bool_TAG3_IsColor = False
      Call INI_Write("Options", "tag 3 is color", "False", strPathINI)
    Else
      mnuSIFTag3Color.Checked = True
      mnuSIFTag3SideLevel.Checked = False
      bool_TAG3_IsColor = True
      Call INI_Write("Options", "tag 3 is color", "True", strPathINI)
    End If

  End Sub

  ''' <summary>
  ''' Power-panel base frames: each picture box's Tag holds 0 to 6, which picks the height.
  ''' ClearFrame runs first so the old design is gone before the new height and type are set. A tag
  ''' outside 0 to 6 leaves pHeight as ClearFrame left it.
  ''' </summary>
  Private Sub Ex_BaseFrame_P_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_P_0.MouseDown, Ex_BaseFrame_P_1.MouseDown, Ex_BaseFrame_P_2.MouseDown, Ex_BaseFrame_P_3.MouseDown, Ex_BaseFrame_P_4.MouseDown, Ex_BaseFrame_P_5.MouseDown, Ex_BaseFrame_P_6.MouseDown

    Dim cnt As Integer = mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

    ClearFrame()
    Select Case cnt
      Case 0
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91
      Case 1
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_107
      Case 2
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130
      Case 3
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_152
      Case 4
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168
      Case 5
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_183
      Case 6
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
    End Select

    ' The type is set after the height, and SetBaseFrameInfo then builds the frame from both
    ' values.
    cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel
    Call SetBaseFrameInfo(cPanel(0).Type, True)

  End Sub

  ''' <summary>
  ''' Hover feedback for the base-frame pictures: a hand cursor and a hint on move, and a reset on
  ''' leave.
  ''' </summary>
  Private Sub Ex_PBaseFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_P_0.MouseLeave, Ex_BaseFrame_P_1.MouseLeave, Ex_BaseFrame_P_2.MouseLeave, Ex_BaseFrame_P_3.MouseLeave, Ex_BaseFrame_P_4.MouseLeave, Ex_BaseFrame_P_5.MouseLeave, Ex_BaseFrame_P_6.MouseLeave

    CType(sender, Control).Cursor = Cursors.Default
    Call Status_Text_Icon("", Nothing)

  End Sub

  Private Sub Ex_PBaseFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_P_0.MouseMove, Ex_BaseFrame_P_1.MouseMove, Ex_BaseFrame_P_2.MouseMove, Ex_BaseFrame_P_3.MouseMove, Ex_BaseFrame_P_4.MouseMove, Ex_BaseFrame_P_5.MouseMove, Ex_BaseFrame_P_6.MouseMove

    CType(sender, Control).Cursor = Cursors.Hand
    Call Status_Text_Icon("Click to select a base frame.", Nothing)

  End Sub

  ''' <summary>
  ''' Standard-panel base frames use the same tag-to-height mapping, 0 to 6, as the power frames.
  ''' </summary>
  Private Sub Ex_BaseFrame_S_0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_S_0.MouseDown, Ex_BaseFrame_S_1.MouseDown, Ex_BaseFrame_S_2.MouseDown, Ex_BaseFrame_S_3.MouseDown, Ex_BaseFrame_S_4.MouseDown, Ex_BaseFrame_S_5.MouseDown, Ex_BaseFrame_S_6.MouseDown

    Dim cnt As Integer = mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

    ClearFrame()
    Select Case cnt
      Case 0
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91
      Case 1
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_107
      Case 2
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130
      Case 3
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_152
      Case 4
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168
      Case 5
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_183
      Case 6
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
    End Select

    cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel
    Call SetBaseFrameInfo(cPanel(0).Type, True)

  End Sub

  Private Sub Ex_BaseFrame_S_0_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_S_0.MouseLeave, Ex_BaseFrame_S_1.MouseLeave, Ex_BaseFrame_S_2.MouseLeave, Ex_BaseFrame_S_3.MouseLeave, Ex_BaseFrame_S_4.MouseLeave, Ex_BaseFrame_S_5.MouseLeave, Ex_BaseFrame_S_6.MouseLeave

    CType(sender, Control).Cursor = Cursors.Default
    Call Status_Text_Icon("", Nothing)

  End Sub

  Private Sub Ex_BaseFrame_S_0_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_S_0.MouseMove, Ex_BaseFrame_S_1.MouseMove, Ex_BaseFrame_S_2.MouseMove, Ex_BaseFrame_S_3.MouseMove, Ex_BaseFrame_S_4.MouseMove, Ex_BaseFrame_S_5.MouseMove, Ex_BaseFrame_S_6.MouseMove

    CType(sender, Control).Cursor = Cursors.Hand
    Call Status_Text_Icon("Click to select a base frame.", Nothing)

  End Sub

  ''' <summary>
  ''' This handler is wired only to the controls named 0, 2, 4 and 6 and sets the
  ''' Modular_Power_Panel type.
  ''' </summary>
  Private Sub Ex_BaseFrame_MP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MP_0.MouseDown, Ex_BaseFrame_MP_2.MouseDown, Ex_BaseFrame_MP_4.MouseDown, Ex_BaseFrame_MP_6.MouseDown

    Dim cnt As Integer = mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

    ClearFrame()
    Select Case cnt
      Case 0
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91
      Case 1
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_107
      Case 2
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130
      Case 4
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168
      Case 6
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
    End Select

    cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel
    Call SetBaseFrameInfo(cPanel(0).Type, True)

  End Sub

  Private Sub Ex_BaseFrame_MP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_MP_0.MouseLeave, Ex_BaseFrame_MP_2.MouseLeave, Ex_BaseFrame_MP_4.MouseLeave, Ex_BaseFrame_MP_6.MouseLeave

    CType(sender, Control).Cursor = Cursors.Default
    Call Status_Text_Icon("", Nothing)

  End Sub

  Private Sub Ex_BaseFrame_MP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MP_0.MouseMove, Ex_BaseFrame_MP_2.MouseMove, Ex_BaseFrame_MP_4.MouseMove, Ex_BaseFrame_MP_6.MouseMove

    CType(sender, Control).Cursor = Cursors.Hand
    Call Status_Text_Icon("Click to select a base frame.", Nothing)

  End Sub

  ''' <summary>
  ''' Super-panel frames use four heights, for tags 0, 2, 4 and 6.
  ''' </summary>
  Private Sub Ex_BaseFrame_S_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_X_0.MouseDown, Ex_BaseFrame_X_2.MouseDown, Ex_BaseFrame_X_4.MouseDown, Ex_BaseFrame_X_6.MouseDown

    Dim cnt As Integer = mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

    ClearFrame()
    Select Case cnt
      Case 0
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91
      Case 2
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130
      Case 4
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168
      Case 6
        cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
    End Select

    cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel
    Call SetBaseFrameInfo(cPanel(0).Type, True)

  End Sub

  Private Sub Ex_BaseFrame_S_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_X_0.MouseLeave, Ex_BaseFrame_X_2.MouseLeave, Ex_BaseFrame_X_4.MouseLeave, Ex_BaseFrame_X_6.MouseLeave

    CType(sender, Control).Cursor = Cursors.Default
    Call Status_Text_Icon("", Nothing)

  End Sub

  Private Sub Ex_BaseFrame_S_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_X_0.MouseMove, Ex_BaseFrame_X_2.MouseMove, Ex_BaseFrame_X_4.MouseMove, Ex_BaseFrame_X_6.MouseMove

    CType(sender, Control).Cursor = Cursors.Hand
    Call Status_Text_Icon("mouseMove to select a base frame.", Nothing)

  End Sub

  ''' <summary>
  ''' The door frame has one fixed height, so it needs no tag.
  ''' </summary>
  Private Sub Ex_Door_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseDown

    ClearFrame()
    cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
    cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel
    Call SetBaseFrameInfo(cPanel(0).Type, True)

  End Sub

  Private Sub Ex_Door_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Door.MouseLeave

    CType(sender, Control).Cursor = Cursors.Default
    Call Status_Text_Icon("", Nothing)

  End Sub

  Private Sub Ex_Door_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseMove

    CType(sender, Control).Cursor = Cursors.Hand
    Call Status_Text_Icon("Click to select a base frame.", Nothing)

  End Sub

  ''' <summary>
  ''' Places an add-on only when the last MouseMove over this control left Stack_Ok True. The Tag
  ''' picks the add-on height and type, and sets the flag that later stacking rules check. Tag 1
  ''' adds a stackable add-on and sets no flag.
  ''' </summary>
  Private Sub Ex_AddFrame_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame_0.MouseDown, Ex_AddFrame_1.MouseDown, Ex_AddFrame_4.MouseDown, Ex_AddFrame_5.MouseDown, Ex_AddFrame_6.MouseDown

    Dim cnt As Integer
    If Not Stack_Ok Then
      Exit Sub
    End If
    cnt = mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString) 'The tag contains the number id.
    Select Case cnt
      Case 6
        boolOverPanel = True
        cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_107, cGaldaLinPanel.PanelTypes.Over_Panel)
      Case 5
        boolOverPanel = True
        cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_76, cGaldaLinPanel.PanelTypes.Over_Panel)
      Case 4
        boolCableLayInAdded = True
        cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_8, cGaldaLinPanel.PanelTypes.Cable_LayIn)
      Case 1
        cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_38, cGaldaLinPanel.PanelTypes.AddOn)
      Case 0
        bool15cmAdded = True
        cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_15, cGaldaLinPanel.PanelTypes.AddOn)
    End Select
    ' Once AddOn_Added has run, the text of lblTotalHeight becomes the panel type name, and the
    ' TextChanged handler of cboTypes stores it as well.
    Call AddOn_Added(cnt)
    strPanelTypeName = lblTotalHeight.Text
    cboTypes.Text = strPanelTypeName
    ' runcatalog is True only during CatalogView_Panel, and CheckOkPlaceAddOn uses it to show the
    ' default cursor. If Cancel comes back set, the add-on just stacked (index StackOnCount) is
    ' removed and Cancel is reset for the next placement.
    runcatalog = True
    Call CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False)
    runcatalog = False
    If Cancel Then
      Call AddOn_Remove(cPanel(0).StackOnCount)
      Cancel = False
    End If
  End Sub

  Private Sub Ex_AddFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddFrame_0.MouseLeave, Ex_AddFrame_1.MouseLeave, Ex_AddFrame_4.MouseLeave, Ex_AddFrame_5.MouseLeave, Ex_AddFrame_6.MouseLeave

    Call Status_Text_Icon("", Nothing)

  End Sub

  ''' <summary>
  ''' Decides whether the add-on under the mouse may be stacked and stores the answer in Stack_Ok
  ''' for MouseDown. It first shows the green "click to place" hint; any rule below that blocks
  ''' replaces it with a red message. The rules are checked in order and the first match wins.
  ''' </summary>
  Private Sub Ex_AddFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame_0.MouseMove, Ex_AddFrame_1.MouseMove, Ex_AddFrame_4.MouseMove, Ex_AddFrame_5.MouseMove, Ex_AddFrame_6.MouseMove

    Dim infoMsg As String = ""
    Dim frameTag As Integer = mComm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

    If Not Wait Then
      Call CheckOkPlaceAddOn(sender, True, "Click to place Add - On to the panel.")

      ' With no base frame yet, tags 4, 5 and 6 are blocked; tags 0 and 1 fall through to the
      ' rules below.
      If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None AndAlso (frameTag = 4 Or frameTag = 5 Or frameTag = 6) Then
        Stack_Ok = False
        Call CheckOkPlaceAddOn(sender, Stack_Ok, "")
        Exit Sub
      End If

      ' After the 15 add-on, only the cable lay-in (tag 4) is allowed, and only once.
      If bool15cmAdded Then '15 cm add on is present. Do not allow any additional ad-on stacking...
        If frameTag <> 4 Then
          Stack_Ok = False
          Call CheckOkPlaceAddOn(sender, Stack_Ok, "No other add-ons can be staked above the 15  Add-On.")
          Exit Sub
        ElseIf boolCableLayInAdded Then
          Stack_Ok = False
          Call CheckOkPlaceAddOn(sender, Stack_Ok, "No other add-ons can be staked above the Cable Lay-In Module.")
          Exit Sub
        Else
          Stack_Ok = True
        End If

      ElseIf boolOverPanel Then
        Stack_Ok = False
        Call CheckOkPlaceAddOn(sender, Stack_Ok, "No other add-ons can be staked above the Over Panel.")
        Exit Sub
      ElseIf boolCableLayInAdded Then
        Stack_Ok = False
        Call CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot stake above the Cable Lay-In Module.")
        Exit Sub

      ElseIf cPanel(0).StackOnCount >= 3 Then
        If frameTag = 4 Then
          Stack_Ok = True
        Else
          Stack_Ok = False
          Call CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot place more that 3 Add - Ons to this panel.")
          Exit Sub
        End If

      ElseIf cPanel(0).pHeight >= 231 Then

        If cPanel(0).StackOnCount >= 1 Then

          If frameTag = 4 Then
            Stack_Ok = True
          Else
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
            Exit Sub
          End If
        Else
          If frameTag = 6 Then 'Check to see if the user can place the 107mm Over Panel over the base frame.
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
          Else
            Stack_Ok = True
          End If
        End If

      ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168 Then

        If cPanel(0).StackOnCount >= 2 Then
          If frameTag = 4 Then
            Stack_Ok = True
          Else
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
            Exit Sub
          End If
        Else
          If frameTag = 6 Then 'Check to see if the user can place the 107mm Over Panel over the base frame.
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
          Else
            Stack_Ok = True
          End If
        End If


      ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_152 Then

        If cPanel(0).StackOnCount >= 2 Then
          If frameTag = 4 Or frameTag = 0 Then
            Stack_Ok = True
          Else
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
            Exit Sub
          End If
        Else
          If frameTag = 6 Then 'Check to see if the user can place the 107mm Over Panel over the base frame.
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
          Else
            Stack_Ok = True
          End If
        End If

      ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_183 Then

        If cPanel(0).StackOnCount >= 2 Then

          If frameTag = 4 Then
            Stack_Ok = True
          Else
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
            Exit Sub
          End If

        ElseIf cPanel(0).StackOnCount = 1 Then

          If frameTag = 4 Then
            Stack_Ok = True
          ElseIf frameTag = 0 Then
            Stack_Ok = True
          Else
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
            Exit Sub
          End If
        Else 'StackOncount = 0
          If frameTag = 6 Then  'Check to see if the user can place the 107mm Over Panel over the base frame.
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
          Else
            Stack_Ok = True
          End If
        End If


      Else
        Stack_Ok = True
      End If

    Else
      Stack_Ok = False
      Call CheckOkPlaceAddOn(sender, Stack_Ok, "")
      Exit Sub
    End If

  End Sub

  ''' <summary>
  ''' Shows the placement verdict with a cursor and a status icon: custom cursor 6 and a red icon
  ''' when blocked, a hand cursor and a green icon when allowed. While runcatalog is True, the
  ''' default cursor is used in both cases.
  ''' </summary>
  Private Sub CheckOkPlaceAddOn(ByVal sender As Object, ByVal Ok As Boolean, ByVal msg As String)

    If Not Ok Then
      If Not runcatalog Then
        CType(sender, Control).Cursor = cCursors.customCursors(6)
      Else
        CType(sender, Control).Cursor = Cursors.Default
      End If
      Call Status_Text_Icon(msg, My.Resources.Button_Red)
    Else
      If Not runcatalog Then
        CType(sender, Control).Cursor = Cursors.Hand
      Else
        CType(sender, Control).Cursor = Cursors.Default
      End If
      Call Status_Text_Icon(msg, My.Resources.Button_Green)
    End If

  End Sub

  ''' <summary>
  ''' Radio buttons act as tabs: the sender's Tag indexes both Pages and Tab_Page. A checked entry
  ''' is drawn flat, and its page is brought to the front. Changes made while Wait is set are
  ''' ignored.
  ''' </summary>
  Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_0.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, TabG_12.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_1.CheckedChanged
    If Not Wait Then
      Dim cnt As Integer = mComm.ConvertStrToInt(CType(sender, RadioButton).Tag.ToString)
      With Pages(cnt)
        If .Checked Then
          .FlatStyle = FlatStyle.Flat
        Else
          .FlatStyle = FlatStyle.Standard
        End If
      End With
      Tab_Page(cnt).BringToFront()
    End If
  End Sub

  Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_0.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_1.MouseLeave
    CType(sender, Control).Cursor = Cursors.Default
  End Sub

  Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_0.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_1.MouseMove
    CType(sender, Control).Cursor = Cursors.Hand
  End Sub

  ''' <summary>
  ''' A right click assigns the popup menu to the design area only when either outside panel is
  ''' visible; otherwise the assignment is left unchanged.
  ''' </summary>
  Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown, lblOutside.MouseDown, lblInside.MouseDown
    If (Outsidepanel(0).Visible Or Outsidepanel(1).Visible) AndAlso e.Button = MouseButtons.Right Then
      pnlDesign.ContextMenuStrip = mnuPopupPanel
    End If
  End Sub

  Private Sub pnlDesign_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDesign.MouseLeave, lblOutside.MouseLeave, lblInside.MouseLeave, lblDoorSwing.MouseLeave, lblPanelType.MouseLeave, InsidePanel_raceway.MouseLeave, OutsidePanel_raceway.MouseLeave
    Me.Cursor = Cursors.Default
    Call Status_Text_Icon("", Nothing)
    Call SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
  End Sub

  ''' <summary>
  ''' Holding Ctrl shows the No cursor over the design area, based on the shared CtrL_Down flag.
  ''' </summary>
  Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseMove, lblOutside.MouseMove, lblInside.MouseMove, lblPanelType.MouseMove, InsidePanel_raceway.MouseMove, OutsidePanel_raceway.MouseMove
    If CtrL_Down Then
      Me.Cursor = Cursors.No
    Else
      Me.Cursor = Cursors.Default
    End If

    Call Status_Text_Icon("Right click for Options", Nothing)
  End Sub

  ''' <summary>
  ''' The hint is shown only while the name is shorter than 20 characters.
  ''' </summary>
  Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove

    If cboTypes.Text.Length < 20 Then
      Call Status_Text_Icon("Click the combobox to change panel type name.", Nothing)
    End If

  End Sub

  ''' <summary>
  ''' Rebuilds the list each time it drops down: the total-height text followed by a letter from A
  ''' to Z. Example: if the label reads 152, the items are 152A through 152Z. The typed text is
  ''' saved first and put back afterwards. No items are added unless OutsidePanel_0 is visible.
  ''' </summary>
  Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown

    Dim cnt As Integer
    Dim CboTxt As String = cboTypes.Text

    cboTypes.Items.Clear()

    If OutsidePanel_0.Visible Then
      For cnt = 65 To 90
        cboTypes.Items.Add(lblTotalHeight.Text & Chr(cnt))
      Next
    End If
    cboTypes.Text = CboTxt

  End Sub

  ''' <summary>
  ''' At 20 characters or more only a status warning is shown; the key press is not blocked.
  ''' </summary>
  Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown

    If cboTypes.Text.Length >= 20 Then
      Call Status_Text_Icon("Panel Type name must have no space and no longer than 20 characters", Nothing)
    End If

  End Sub

  ''' <summary>
  ''' Keeps strPanelTypeName in step with every text change, including text set by code in
  ''' Ex_AddFrame_MouseDown and cboTypes_DropDown.
  ''' </summary>
  Private Sub cboTypes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged

    strPanelTypeName = cboTypes.Text

  End Sub

  ''' <summary>
  ''' Copies the description into cPanel(0) on every keystroke.
  ''' </summary>
  Private Sub txtPanelTypeDiscription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
    cPanel(0).TypeDescription = txtPanelTypeDescription.Text
  End Sub

End Class
