Imports System.IO
Imports System.Reflection
Imports Xunit
Imports ObtaTec

''' <summary>
''' 005_ObtaTec and 003_DorleFen (Selrilia GARDAVAN Euro T/O/S): the exe's start (StartApp in DEMO
''' MODE behind the licence check, the project manager's Design, the globals Main copies), one job
''' a test through the designer's own handlers, and the plug-in as a host launches it. Modal
''' windows are answered by a WinForms timer that runs inside their modal loop.
''' </summary>
<Collection("PanelBuilderLib")>
Public Class SelriliaTests

    ''' <summary>
    ''' Guards Start so that StartApp runs at most once for the whole class.
    ''' </summary>
    Private Shared started As Boolean
    ''' <summary>
    ''' One temporary folder per process, holding projects, host files and the plug-in's INI.
    ''' </summary>
    Private Shared root As String = Path.Combine(Path.GetTempPath(), "selrilia" & Process.GetCurrentProcess().Id)

    ''' <summary>Raises a control's mouse event the way the mouse does.</summary>
    Private Shared Sub Fire(ByVal c As Control, ByVal onEvent As String, Optional ByVal button As MouseButtons = MouseButtons.Left, Optional ByVal y As Integer = 5)
        ' OnMouseDown and the other mouse handlers are protected, so they are called through
        ' reflection. The event is one click of the given button at x 5 and the given y.
        GetType(Control).GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New MouseEventArgs(button, 1, 5, y, 0)})
    End Sub

    Private Shared Function MakeProject() As String
        ' A fresh project for each test, with the three sub folders the library expects.
        Dim prj As String = Path.Combine(root, "Job" & Guid.NewGuid.ToString("N").Substring(0, 6) & ".prj")
        For Each d As String In {"3DSYM", "DRAWINGS", "SIFFILES"}
            Directory.CreateDirectory(Path.Combine(prj, d))
        Next
        Return prj
    End Function

    ''' <summary>mMain.Main's start: StartApp without AutoCAD; the licence stand-in refuses.</summary>
    Private Shared Sub Start()
        If started Then Return
        started = True
        ' iniPath gives "\" separators; after changing them to "/", GetDirectoryName finds the
        ' folder to create.
        Directory.CreateDirectory(Path.GetDirectoryName(cPB.iniPath("PPTOSTest").Replace("\", "/")))
        Dim demo As Boolean
        ' Only the DEMO MODE box is answered here. demo records that it appeared, and Start fails
        ' if it did not.
        Answering(Function(f)
                      If f.Text <> "  ProjectPanelBuilder - DEMO MODE" Then Return False
                      demo = True
                      Return Click(f, "OK")
                  End Function,
                  Sub() Assert.True(cPB.StartApp(False, True, root, "ObtaTec", New Bitmap(20, 20), planSymbol2D, planName2D,
                                                 SystemIcons.Application, 425, "PPTOSTest", CatalogCode, STITLE)))
        Assert.True(demo)
    End Sub

    ''' <summary>The project manager on prj answered with Design, Main's copies, the designer shown.</summary>
    Private Shared Function OpenDesigner(ByVal prj As String, Optional ByVal catalogView As Boolean = False) As frmPanelBuilder
        Start()
        cPB.INI_Write("PPTOSTest", "Project Path", prj, cPB.PathINI)
        cPB.INI_Write("PPTOSTest", "Project Name", Path.GetFileName(prj), cPB.PathINI)
        ' Clicking Design closes the project manager and leaves the project's folders in the
        ' library's properties.
        Answering(Function(f) f.Name = "frmProjectBuilt" AndAlso Click(f, "cmdDesign"), Sub() cPB.ShowProjectBuilt())
        ' These copy the project's folders, name and INI path into the exe's globals, which the
        ' designer reads when it loads.
        strThe3DSym_Dir = cPB.The3DSym_Dir
        strTheProjectName = cPB.ThheProjectNam
        strTheProjectPath = cPB.TheProjectPath
        strPathINI = cPB.PathINI
        strTheSIFFiles_Dir = cPB.TheSIFFiles_Dir
        ' With Catalog View on, a dropped frame or element reads its catalogue options at once (PL
        ' 236.00 and 124.00). With it off they wait for the Catalog View menus, as
        ' CatalogueViewMenus_ReadTheOptionsOfTheTileAndTheFrame shows.
        cPB.INI_Write("Options", "Catalog View", CStr(catalogView), strPathINI)
        ' With this off, picking a frame does not open the options window.
        ' PanelOptions_HandleSwingCatalogueAndTopTrim turns it on for its door.
        ShowOptionWindow = False
        ' cPB is shared, so a type selected in an earlier test is cleared before the designer
        ' opens.
        cPB.CurrentSelectedType = ""
        Dim builder As New frmPanelBuilder
        builder.Show()
        ' DoEvents lets the designer's Load and first paint run before the test touches its
        ' controls.
        Application.DoEvents()
        Return builder
    End Function

    ''' <summary>Closes a designer without its prompt; the project manager it returns to is closed.</summary>
    Private Shared Sub Done(ByVal f As frmPanelBuilder)
        ' With no change recorded, closing the designer asks nothing about saving.
        typeChanged = False
        Answering(Function(m)
                      If m.Name <> "frmProjectBuilt" Then Return False
                      ' mDeclare is found by its assembly-qualified name, and its Design field is
                      ' set False before the manager is closed. Close_AsksToSave does the same.
                      Type.GetType("PanelBuilderLib.mDeclare, PanelBuilderLib").GetField("Design").SetValue(Nothing, False)
                      m.Close()
                      Return True
                  End Function, Sub() f.Close())
    End Sub

    Private Shared Sub Pick(ByVal picture As Control)
        ' The MouseMove comes before the MouseDown that picks the palette item.
        Fire(picture, "OnMouseMove")
        Fire(picture, "OnMouseDown")
    End Sub

    ''' <summary>Drags a catalogue element with its top left onto a level of the outside face.</summary>
    Private Shared Function Drop(ByVal f As frmPanelBuilder, ByVal palette As Control, ByVal level As Integer) As Integer
        ' The MouseDown makes a new tile, whose index is read from IntcurrentTile just after.
        Fire(palette, "OnMouseDown")
        Dim i As Integer = IntcurrentTile
        ' The tile is placed with its top left at the outside face's left edge and at the given
        ' height. MouseMove and MouseUp then drop it there.
        cTile(i).Location = New Point(outsidePanelLeft, level)
        Fire(palette, "OnMouseMove")
        Fire(palette, "OnMouseUp")
        Return i
    End Function

    <Fact>
    Public Sub Start_DesignerOpensOnTheProject_InDemoMode()
        Dim prj As String = MakeProject()
        File.WriteAllText(Path.Combine(prj, "Old.pty"), "")
        Dim f As frmPanelBuilder = OpenDesigner(prj)
        Try
            Assert.Equal({"Old.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
            ' Fifteen GaldaLinPAD controls sit on the designer before anything is picked.
            Assert.Equal(15, f.Controls.OfType(Of GaldaLinPAD)().Count())
            ' In DEMO MODE the Save menu stays disabled.
            Assert.False(f.mnuSave.Enabled)
            ' The timer's handler is what adds "- DEMO MODE" to the caption, so it is run once by
            ' hand.
            CallPrivate(f, "Timer_Tick", f, EventArgs.Empty)
            Assert.EndsWith("- DEMO MODE", f.Text)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub BaseFrame_SetsHeightTypeAndPartNumber_AndReadsItsCatalogueOptions()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), True)
        Try
            Pick(f.Ex_BaseFrame_S_1)
            Assert.Equal(cGaldaLinPanel.PanelHeights.PH_107, cPanel(0).pHeight)
            Assert.Equal(cGaldaLinPanel.PanelTypes.Standard_Panel, cPanel(0).Type)
            Assert.Equal("107", strPanelTypeName)
            ' The part number keeps "xx" until a width is chosen; FindPartNumber_Full fills it in.
            Assert.Equal("MPS11xx", cPanel(0).PartNumber)
            Assert.Equal("236.00", cPanel(0).sifData.PL)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub AddOns_StackOnTheBase_AndRemoveTopTakesTheLastOff()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            Pick(f.Ex_BaseFrame_P_2)
            Pick(f.Ex_AddFrame_1)
            Pick(f.Ex_AddFrame_4)
            ' Two add-on frames are stacked on the base frame, which is cPanel(0).
            Assert.Equal(2, CInt(cPanel(0).StackOnCount))
            Assert.Equal(cGaldaLinPanel.PanelTypes.Cable_LayIn, cPanel(2).Type)
            ' Removing the top frame lowers the total from 176 to 168, so the top add-on
            ' (cPanel(2), Cable_LayIn) adds 8.
            Assert.Equal("176", f.lblTotalHeight.Text)
            f.mnuRemoveTop.PerformClick()
            Assert.Equal(1, CInt(cPanel(0).StackOnCount))
            Assert.Equal("168", f.lblTotalHeight.Text)
            Assert.Equal("1", f.lblAddOnNumber1.Text)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Element_FillsTheFrameAboveTheBase_OnlyInTheHeightThatFrameTakes()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), True)
        Try
            Pick(f.Ex_BaseFrame_S_1)
            ' A 107 standard frame takes a 30 element between its 66 base and its top.
            Dim wrong As Integer = Drop(f, f.Ex_Acoustic5, Tile_Level2 + 2)
            Assert.False(cTile(wrong).Placed)
            Dim i As Integer = Drop(f, f.Ex_Acoustic3, Tile_Level2 + 2)
            Assert.True(cTile(i).Placed)
            Assert.Equal(2, CInt(cTile(i).Level))
            ' The element snaps to the level's top: Tile_Level2 + 2 becomes Tile_Level2.
            Assert.Equal(Tile_Level2, cTile(i).Top)
            Assert.Equal("MPAA03xx", cTile(i).PartNumber)
            Assert.Equal("124.00", cTile(i).sifData.PL)
        Finally
            Done(f)
        End Try
    End Sub

    ''' <summary>The type with a 30 element that Save writes; the test's designer stays open.</summary>
    Private Shared Function SavedType(ByVal prj As String) As frmPanelBuilder
        Dim f As frmPanelBuilder = OpenDesigner(prj, True)
        Pick(f.Ex_BaseFrame_S_1)
        Drop(f, f.Ex_Acoustic3, Tile_Level2 + 2)
        ' In DEMO MODE the Save menu is off; the toolbar's Save is not.
        ToolClick(f.btSave)
        Return f
    End Function

    ''' <summary>A toolbar button's click, as its ToolStrip's ItemClicked hands it on.</summary>
    Private Shared Sub ToolClick(ByVal item As ToolStripItem)
        ' Toolbar handlers listen to the owning ToolStrip's ItemClicked, so that event is raised
        ' on the owner with this item.
        GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(item.Owner, {New ToolStripItemClickedEventArgs(item)})
    End Sub

    <Fact>
    Public Sub Save_WritesTypeSifTypAndMsb_ForEachWidthThePanelIsMadeIn()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = SavedType(prj)
        Try
            ' Files are named width then type: 90107.sif is width 90 of type 107. In it the "xx"
            ' of MPS11xx and MPAA03xx is filled with 09.
            Dim sif As String() = File.ReadAllLines(Path.Combine(prj, "SIFFILES", "90107.sif"))
            Assert.Contains("PN=MPS1109", sif)
            Assert.Contains("PN=MPAA0309", sif)
            ' The type is not made in width 50, so no 50107.sif is written.
            Assert.False(File.Exists(Path.Combine(prj, "SIFFILES", "50107.sif")))
            Assert.True(File.Exists(Path.Combine(prj, "SIFFILES", "90107.typ")))
            Assert.True(File.Exists(Path.Combine(prj, "SIFFILES", "107.Jpeg")))
            Dim msb As String() = File.ReadAllLines(Path.Combine(prj, "3DSYM", "107.msb"))
            ' The msb lists 16 symbols for the frame and its element.
            Assert.Contains("NumSym=16", msb)
            Assert.Contains("SN=-GARDAVAN09P_", msb)
            Assert.Contains("SN=-10790PS3", msb)
            Assert.Contains("Total Height=107", File.ReadAllLines(Path.Combine(prj, "107.pty")))
            ' After Save, the type list shows the new pty.
            Assert.Equal({"107.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Close_AsksToSave_ThenReturnsToTheProjectManager()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Pick(f.Ex_BaseFrame_S_3)
        Dim asked, managerShown As Boolean
        Answering(Function(d)
                      ' The first box captioned STITLE that is not the designer is the save
                      ' question. It is answered No once, so nothing is written.
                      If d.Text = STITLE AndAlso d IsNot f AndAlso Not asked Then
                          asked = True
                          Return Click(d, "No")
                      ElseIf d.Name = "frmProjectBuilt" Then
                          managerShown = True
                          ' The manager the designer returns to is closed the same way Done closes
                          ' it.
                          Type.GetType("PanelBuilderLib.mDeclare, PanelBuilderLib").GetField("Design").SetValue(Nothing, False)
                          d.Close()
                          Return True
                      End If
                      Return False
                  End Function, Sub() f.mnuClose.PerformClick())
        Assert.True(asked)
        Assert.True(managerShown)
        ' Answering No still leaves no change recorded.
        Assert.False(typeChanged)
    End Sub

    <Fact>
    Public Sub TilePopup_CtrlInsertColourPropertiesAndDelete_ActOnThePlacedTile()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), True)
        Try
            ' A power frame's third level takes a 38 element; Ctrl-insert takes level 3 or above.
            Pick(f.Ex_BaseFrame_P_2)
            ' Dropped 2 pixels below level 3 of the power frame; the element gets the tile pop-up
            ' menu.
            Dim i As Integer = Drop(f, f.Ex_Acoustic4, Tile_Level3 + 2)
            Assert.Equal("mnuPopupTile", cTile(i).ContextMenuStrip.Name)
            ' A right click makes it the pop-up's tile; Copy/Insert, Ctrl held, a click inside.
            Fire(cTile(i), "OnMouseDown", MouseButtons.Right)
            f.mnuInsertTile.PerformClick()
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {New KeyEventArgs(Keys.ControlKey)})
            ' The point is moved from the form into the inside panel's own coordinates by taking
            ' off the tops of the panels that contain it. Tile_Level3 + 2 minus those four tops
            ' lands 2 pixels into level 3 there.
            Dim y As Integer = Tile_Level3 + 2 - f.InsidePanel_0.Top - f.pnlDesign.Top - f.pnlGroup.Top - f.pnlType.Top
            Fire(f.InsidePanel_0, "OnMouseMove", MouseButtons.None, y)
            Fire(f.InsidePanel_0, "OnMouseDown", MouseButtons.Left, y)
            ' The copy is the first placed tile on the inside face.
            Dim copy As GaldaLinPAD = cTile.First(Function(t) t.Placed AndAlso t.PanelLocation = GaldaLinPAD.PanelLocations.PanelInside)
            Assert.Equal(3, CInt(copy.Level))
            Assert.Equal(cTile(i).PartNumber, copy.PartNumber)
            ' Edit Color recolours every placed tile of the old colour; Default to Tile takes it.
            Answering(Function(d)
                          If d.Name <> "frmColorPicker" Then Return False
                          ' The picker's current colour is set to red before OK, so red becomes
                          ' the new colour.
                          d.Controls.Find("lblCurrentColor", True)(0).BackColor = Color.Red
                          Return Click(d, "btnOk")
                      End Function, Sub() f.mnuEditColor.PerformClick())
            ' The copy had the old colour, so Edit Color recolours it too.
            Assert.Equal(Color.Red, copy.ButtonColor)
            f.mnuDefaultToTile.PerformClick()
            Assert.Equal(Color.Red, f.picStatusBarColor.BackColor)
            f.mnuTileProperties.PerformClick()
            Assert.IsType(Of cElementProperty)(f.PropertyGrid.SelectedObject)
            f.mnuDeleteTile.PerformClick()
            Assert.False(cTile(i).Placed)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub PrintPreview_ShowsTheSavedTypeWithItsOptionGrid()
        Dim f As frmPanelBuilder = SavedType(MakeProject())
        Dim parts As New List(Of String)
        Try
            ' The preview counts as answered once it is ready. Column 1 of each option row holds a
            ' part number, collected before the preview is closed.
            Answering(Function(d)
                          If Not PreviewReady(d) Then Return False
                          For Each r As DataGridViewRow In CType(d.Controls.Find("grdOption", True)(0), DataGridView).Rows
                              parts.Add(CStr(r.Cells(1).Value))
                          Next
                          d.Close()
                          Return True
                      End Function, Sub() ToolClick(f.btPrintPreview))
            ' Part numbers in the option grid keep their "xx".
            Assert.Contains("MPAA03xx", parts)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub TypeListToolbar_DeletesTheOpenTypesFiles_AndClearsThePanel()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = SavedType(prj)
        Try
            ' Selecting the saved type makes it the type the toolbar's delete acts on.
            f.lstTypesList.SetSelected(0, True)
            Answering(Function(d) d.Text = "  Confirm Delete" AndAlso Click(d, "Yes"), Sub() ToolClick(f.mnuDeleteType))
            Assert.Empty(f.lstTypesList.Items)
            Assert.False(File.Exists(Path.Combine(prj, "107.pty")))
            Assert.False(File.Exists(Path.Combine(prj, "SIFFILES", "90107.sif")))
            ' Deleting the open type also hides its outside face.
            Assert.False(f.OutsidePanel_0.Visible)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub PanelOptions_HandleSwingCatalogueAndTopTrim_ThenMatchAndClearTheTiles()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            ' A new frame opens the options with its system group; the menu opens them without.
            ShowOptionWindow = True
            Answering(Function(d)
                          If d.Name <> "frmOptionsPanel" Then Return False
                          For Each o As String In {"optLeverDeadbolt", "optRight", "optESR"}
                              CType(d.Controls.Find(o, True)(0), RadioButton).Checked = True
                          Next
                          Return Click(d, "btnOK")
                      End Function, Sub() Pick(f.Ex_Door))
            Assert.Equal(cGaldaLinPanel.DoorHandles.Lever_Deadbolt, cPanel(0).DoorHandle)
            Assert.True(cPanel(0).DoorSwingRight)
            ' Choosing ESR changes the shared CatalogCode. The test puts back "EOS" here and again
            ' in Finally, so later tests see "EOS".
            Assert.Equal("ESR", CatalogCode)
            CatalogCode = "EOS"
            ShowOptionWindow = False
            Pick(f.Ex_BaseFrame_S_1)
            ' Opened from the menu, the options window has no system group, and only the top trim
            ' is chosen.
            Answering(Function(d)
                          If d.Name <> "frmOptionsPanel" Then Return False
                          CType(d.Controls.Find("optStandard", True)(0), RadioButton).Checked = True
                          Return Click(d, "btnOK")
                      End Function, Sub() f.mnuPanelOptions.PerformClick())
            Assert.Equal(cGaldaLinPanel.TopTrims.T, cPanel(0).TopTrim)
            Assert.True(f.lblTopTrim.Visible)
            Drop(f, f.Ex_Acoustic3, Tile_Level2 + 2)
            ' Match copies the outside face's elements onto the inside face.
            f.mnuMatch.PerformClick()
            Assert.Contains(cTile, Function(t) t.Placed AndAlso t.PanelLocation = GaldaLinPAD.PanelLocations.PanelInside)
            f.mnuClearAll.PerformClick()
            Assert.DoesNotContain(cTile, Function(t) t.Placed)
        Finally
            CatalogCode = "EOS"
            ShowOptionWindow = False
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub ViewAndSifOptions_AreReadBackByTheNextDesigner()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        ' The INI outlives the run (a run stopped here leaves these two toggled), so each is read first.
        Dim pn As Boolean = f.mnuPN.Checked, tag1 As Boolean = f.mnuSIFTag1.Checked
        f.mnuPN.PerformClick()
        f.mnuSIFTag1.PerformClick()
        ' Tag 3 is switched to side and level. Finally switches it to colour.
        f.mnuSIFTag3SideLevel.PerformClick()
        Done(f)
        f = OpenDesigner(MakeProject())
        Try
            Assert.Equal(Not pn, f.mnuPN.Checked)
            Assert.Equal(Not tag1, f.mnuSIFTag1.Checked)
            Assert.True(f.mnuSIFTag3SideLevel.Checked)
        Finally
            f.mnuPN.PerformClick()
            f.mnuSIFTag1.PerformClick()
            f.mnuSIFTag3Color.PerformClick()
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub CatalogueViewMenus_ReadTheOptionsOfTheTileAndTheFrame()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            Pick(f.Ex_BaseFrame_S_1)
            Dim i As Integer = Drop(f, f.Ex_Acoustic3, Tile_Level2 + 2)
            ' With Catalog View off, the drop does not read the catalogue, so PL is not yet
            ' 124.00.
            Assert.NotEqual("124.00", cTile(i).sifData.PL)
            ' The right click makes this tile the one the Catalog View menu for tiles reads.
            Fire(cTile(i), "OnMouseDown", MouseButtons.Right)
            f.mnuCatalogView_Tile.PerformClick()
            Assert.Equal("124.00", cTile(i).sifData.PL)
            f.mnuCatalogView_Panel.PerformClick()
            Assert.Equal("236.00", cPanel(0).sifData.PL)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub PanelPopup_Properties_ShowsTheFrame_AfterATileIsDropped()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            Pick(f.Ex_BaseFrame_S_1)
            Drop(f, f.Ex_Acoustic3, Tile_Level2 + 2)
            ' After an element has been dropped, the frame's Properties still shows the frame, not
            ' the element.
            f.mnuCProperties.PerformClick()
            Assert.IsType(Of cPanelFrameProperty)(f.PropertyGrid.SelectedObject)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAs_NamesTheTypeAfterTheFile_AndWritesItInTheProject()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = SavedType(prj)
        Try
            ' Save As is answered with a bare file name, and the file is found in the project
            ' folder.
            Answering(Function(d) FilePick(d, "Save As", "Alpha.pty"), Sub() ToolClick(f.btSaveAs))
            Assert.Equal("Alpha", f.cboTypes.Text)
            Assert.Contains("Total Height=107", File.ReadAllLines(Path.Combine(prj, "Alpha.pty")))
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Open_TakesTheTypesNameFromTheFile()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = SavedType(prj)
        Try
            ' A copy of the saved type under another name. After New, opening it must take the
            ' type's name from the file and its height from the content.
            File.Copy(Path.Combine(prj, "107.pty"), Path.Combine(prj, "Beta.pty"))
            f.mnuNew.PerformClick()
            Answering(Function(d) FilePick(d, "Open PTY File", "Beta.pty"), Sub() f.mnuOpen.PerformClick())
            Assert.Equal("Beta", strPanelTypeName)
            Assert.Equal("107", f.lblTotalHeight.Text)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub SaveOverTheType_AsksEachTime_CancelKeepsTheFile_ReplaceWritesIt()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = SavedType(prj)
        Try
            ' Clearing the panel removes the element, so a save that goes through writes a sif
            ' without MPAA0309.
            f.mnuClearAll.PerformClick()
            ' Cancel writes nothing, and the next Save asks again; Replace + OK writes.
            Dim asked As Integer
            For Each answer As String In {"cmdCancel", "cmdOK"}
                Answering({Shown("frmPrompt", Sub(d)
                                                  asked += 1
                                                  Ctl(Of Button)(d, answer).PerformClick()
                                              End Sub)},
                          Sub() ToolClick(f.btSave))
                ' After Cancel the old sif is kept and still holds MPAA0309; after OK it is
                ' rewritten without it.
                Assert.Equal(answer = "cmdCancel", File.ReadAllLines(Path.Combine(prj, "SIFFILES", "90107.sif")).Contains("PN=MPAA0309"))
            Next
            ' Both saves ask, so Cancel does not stop the next save from asking again.
            Assert.Equal(2, asked)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Import_ExpressDb_KeepsItsFolder_AndTellsWhenTheDatabaseCannotBeRead()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Dim mdb As String = Path.Combine(root, "Types.mdb")
        ' An empty file, which can be picked but not read as a database.
        File.WriteAllText(mdb, "")
        Dim said As String = ""
        Try
            Answering(Function(d)
                          If FilePick(d, "Open mdb file for importing panel types", mdb) Then Return True
                          ' Any window other than the designer that has an OK button is answered.
                          ' Its caption and text are collected.
                          If d Is f OrElse Not Click(d, "OK") Then Return False
                          said &= d.Text & ": " & MessageText(d)
                          Return True
                      End Function, Sub() f.mnuImport.PerformClick())
            ' The folder is kept for the next time; with no Jet engine here the database's reading fails, which is told.
            Assert.Equal(root.Replace(Path.DirectorySeparatorChar, "\"c), strTheMDBPath)
            ' The message the failed read gives is captioned with the program's title.
            Assert.StartsWith(STITLE, said)
            Assert.Empty(f.lstTypesList.Items)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub PanelOptions_OkKeepsTheDoorsRightSwing()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            Pick(f.Ex_Door)
            ' The swing is set by hand. OK in the options window must keep it.
            cPanel(0).DoorSwingRight = True
            Answering(Function(d) d.Name = "frmOptionsPanel" AndAlso Click(d, "btnOK"), Sub() f.mnuPanelOptions.PerformClick())
            Assert.True(cPanel(0).DoorSwingRight)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub OverPanel76_PartNumberHasItsHeightCode()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            Pick(f.Ex_BaseFrame_P_2)
            Pick(f.Ex_AddFrame_5)
            ' The 5th add-on picture on a power frame makes an over panel, whose part number
            ' carries its height code.
            Assert.Equal(cGaldaLinPanel.PanelTypes.Over_Panel, cPanel(1).Type)
            Assert.Equal("MPO08XX", cPanel(1).PartNumber)
        Finally
            Done(f)
        End Try
    End Sub

    ''' <summary>The plug-in as a host starts it: its project manager on prj, answered by act.</summary>
    Private Shared Function Launch(ByVal prj As String, ByVal act As Func(Of Form, Boolean)) As String
        ' Windir points at root, where the plug-in's INI PPTOS.ini is written just below.
        Environment.SetEnvironmentVariable("Windir", root)
        Dim ini As String = root & "\PPTOS.ini"
        cPB.INI_Write("PPTOS", "Project Path", prj, ini)
        cPB.INI_Write("PPTOS", "Project Name", Path.GetFileName(prj), ini)
        ' The host's file, left empty. The plug-in writes the placed type into it, and a Close
        ' without Place deletes it.
        Dim tmp As String = Path.Combine(root, Guid.NewGuid.ToString("N") & ".SIF")
        File.WriteAllText(tmp, "")
        ' The plug-in is made by ProgID and called late-bound, as a host would.
        Dim host As Object = CreateObject("DorleFen.Class1")
        ' Only the plug-in's own project manager is handed to act.
        Answering(Function(f) f.GetType() Is GetType(DorleFen.frmProjectBuilt) AndAlso act(f), Sub() Assert.True(host.LaunchPanelBuilder(tmp)))
        Return tmp
    End Function

    <Fact>
    Public Sub PlugIn_NewProject_ThenPlaceWritesTheSavedTypeIntoTheHostsFile()
        ' New Project in the plug-in's own project manager: a folder, a name, Yes; then Close.
        Dim name As String = "Plug" & Guid.NewGuid.ToString("N").Substring(0, 6)
        Dim prj As String = Path.Combine(root, name & ".prj")
        Dim made As Boolean
        Launch(prj, Function(f)
                        ' made lets act answer the manager only the first time it is shown.
                        If made Then Return False
                        made = True
                        Answering(Function(d)
                                      Dim tree As TreeView = AllControls(d).OfType(Of TreeView)().FirstOrDefault()
                                      If tree IsNot Nothing Then
                                          ' The folder browser is answered through its TreeView's
                                          ' non-public parentDialog field, where SelectedPath is
                                          ' set to root.
                                          CType(tree.GetType().GetField("parentDialog", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tree), FolderBrowserDialog).SelectedPath = root
                                          Return Click(d, "OK")
                                      ElseIf d.Text = "  Enter The Project Name" Then
                                          d.Controls.OfType(Of TextBox)().First().Text = name
                                          Return Click(d, "OK")
                                      End If
                                      ' Yes to the check of folder and name makes the project.
                                      Return d.Text = "  Verify Information" AndAlso Click(d, "Yes")
                                  End Function, Sub() Click(f, "cmdProject"))
                        Return Click(f, "cmdClose")
                    End Function)
        ' The new project has exactly the three sub folders.
        Assert.Equal({"3DSYM", "DRAWINGS", "SIFFILES"}, Directory.GetDirectories(prj).Select(AddressOf Path.GetFileName).OrderBy(Function(d) d))
        ' A type is saved into the new project, and its designer is closed at once.
        Done(SavedType(prj))
        Dim placed As Boolean
        Dim tmp As String = Launch(prj, Function(f)
                                            If placed Then Return False
                                            placed = True
                                            ' A click on the type selects it, then its MouseDown lists the widths.
                                            Dim types As ListBox = CType(f.Controls.Find("lstTypesBuilt", True)(0), ListBox)
                                            types.SelectedIndex = 0
                                            ' Selecting the first type and then raising MouseDown
                                            ' lists its widths, from which 90 is chosen.
                                            Fire(types, "OnMouseDown")
                                            CType(f.Controls.Find("lstTypeWidths", True)(0), ListBox).SelectedItem = "90"
                                            Return Click(f, "cmdPlace")
                                        End Function)
        ' Place writes six lines. The part number has its 09 for width 90, the catalogue code is
        ' EOS, and the typ file is named by the project path joined with "\".
        Assert.Equal({"PN=MPS1109", "MC=EOS", "TK=" & prj & "\SIFFILES\90107.typ", "EC=TEK", "ON=FA", "XX=END"}, File.ReadAllLines(tmp))
    End Sub

    <Fact>
    Public Sub PlugIn_CloseWithoutPlace_DeletesTheHostsFile()
        Dim tmp As String = Launch(MakeProject(), Function(f) Click(f, "cmdClose"))
        ' Closing without placing deletes the host's file.
        Assert.False(File.Exists(tmp))
    End Sub

    <Fact>
    Public Sub PlugIn_TypeClick_ListsItsWidthsOnce_AndNoneForATypeWithout()
        Dim prj As String = MakeProject()
        ' Wide lists widths 90, 120 and 90 again; Bare lists none.
        File.WriteAllLines(Path.Combine(prj, "3DSYM", "Wide.msb"), {"PN=MPS1109", "TK", "PW=90", "PW=120", "PW=90"})
        File.WriteAllLines(Path.Combine(prj, "3DSYM", "Bare.msb"), {"PN=MPS1109"})
        Dim listed As New Dictionary(Of String, String())
        Dim failed As Exception = Nothing
        Dim clicked As Boolean
        Launch(prj, Function(f)
                        If clicked Then Return False
                        clicked = True
                        Dim types As ListBox = Ctl(Of ListBox)(f, "lstTypesBuilt")
                        Try
                            For Each name As String In {"Wide.msb", "Bare.msb"}
                                Dim i As Integer = types.Items.IndexOf(name)
                                types.ClearSelected()
                                types.SetSelected(i, True)
                                ' Any message box from the click is answered OK. MouseDown is
                                ' raised 2 pixels inside the selected item.
                                Answering(Function(d) d IsNot f AndAlso Click(d, "OK"), Sub() Fire(types, "OnMouseDown", y:=types.GetItemRectangle(i).Top + 2))
                                listed(name) = Ctl(Of ListBox)(f, "lstTypeWidths").Items.Cast(Of String)().ToArray()
                            Next
                        Catch ex As Exception
                            ' An exception is kept and asserted after Launch returns, so the
                            ' plug-in's window is still closed.
                            failed = ex
                        End Try
                        Return Click(f, "cmdClose")
                    End Function)
        Assert.Null(failed)
        Assert.Equal({"90", "120"}, listed("Wide.msb"))
        ' A type with no PW lines lists no widths; the widths of the type clicked before are not
        ' left behind.
        Assert.Empty(listed("Bare.msb"))
    End Sub

    <Fact>
    Public Sub PlugIn_NewProject_CancelledName_EndsQuietly_AndStaysOnTop()
        Dim said As String = ""
        Dim onTop As Boolean
        Dim asked As Boolean
        Launch(MakeProject(), Function(f)
                                  If asked Then Return False
                                  asked = True
                                  Answering(Function(d)
                                                Dim tree As TreeView = AllControls(d).OfType(Of TreeView)().FirstOrDefault()
                                                If tree IsNot Nothing Then
                                                    CType(tree.GetType().GetField("parentDialog", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tree), FolderBrowserDialog).SelectedPath = root
                                                    Return Click(d, "OK")
                                                ElseIf d.Text = "  Enter The Project Name" Then
                                                    ' Cancel on the name is followed by a question
                                                    ' whether to stop the new project, which is answered
                                                    ' Yes.
                                                    Return Click(d, "Cancel")
                                                ElseIf d.Text = "Cancel Input New Project" Then
                                                    Return Click(d, "Yes")
                                                ElseIf d IsNot f Then
                                                    ' Any other window is recorded. said must stay
                                                    ' empty, so the cancelled name brings no further
                                                    ' message.
                                                    said &= d.Text
                                                    Return Click(d, "OK")
                                                End If
                                                Return False
                                            End Function, Sub() Click(f, "cmdProject"))
                                  ' Read after the cancelled new project: the manager is still on
                                  ' top.
                                  onTop = f.TopMost
                                  Return Click(f, "cmdClose")
                              End Function)
        Assert.Equal("", said)
        Assert.True(onTop)
    End Sub

End Class
