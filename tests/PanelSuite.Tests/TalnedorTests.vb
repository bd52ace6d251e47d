Imports System.IO
Imports System.Reflection
Imports Xunit
Imports PanelBuilderLib
Imports ProjectPanelTALNEDOR_Euro

''' <summary>
''' 006_ProjectPanelTALNEDOREuro: the TALNEDOR designer, started as mMain.Main starts it (StartApp
''' in DEMO MODE behind the licence check, the project manager's Design, the globals Main copies),
''' then one job a test through the designer's own handlers. Modal windows are answered by a
''' WinForms timer that runs inside their modal loop.
''' </summary>
Public Class TalnedorTests

    ''' <summary>
    ''' Drives the TALNEDOR panel designer from start-up to saved files. Start runs the program's
    ''' start-up once per process. OpenDesigner then takes a fresh project folder through the
    ''' project manager into a shown frmPanelBuilder. Each Fact works the form through its menus,
    ''' toolbar and raised mouse events, then checks the shared globals, the form's controls and the
    ''' files written. Modal windows are answered by handing Answering the rules and the action that
    ''' opens them, so the rules act while that action is still blocked. Designer state lives in
    ''' shared globals such as cPanel, cTile and typeChanged, so each test closes its designer,
    ''' mostly through Done, before the next one opens.
    ''' </summary>
    Private Shared started As Boolean
    ''' <summary>
    ''' Named after the process id so separate runs don't share folders; every project folder and
    ''' the import file are made under it, and StartApp is given it as its root.
    ''' </summary>
    Private Shared root As String = Path.Combine(Path.GetTempPath(), "talnedor" & Process.GetCurrentProcess().Id)

    '--- answering modal windows ---------------------------------------------------------------

    ''' <summary>Raises a control's event the way a mouse does (OnMouseDown and the like).</summary>
    Private Shared Sub Fire(ByVal c As Control, ByVal onEvent As String, Optional ByVal x As Integer = 5, Optional ByVal y As Integer = 5)
        ' Invokes the protected On... method by reflection, so whatever handlers are attached to
        ' that event run without a real pointer. The args are always one left-button click at (x,
        ' y) in the control's client coordinates, (5, 5) by default. OnClick accepts them too,
        ' because MouseEventArgs derives from EventArgs.
        GetType(Control).GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    Private Shared Function Field(Of T)(ByVal f As frmPanelBuilder, ByVal name As String) As T
        ' The name must be a non-public instance field declared on frmPanelBuilder; otherwise
        ' GetField returns Nothing and the GetValue call throws NullReferenceException.
        Return CType(GetType(frmPanelBuilder).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), T)
    End Function

    '--- the program's start, as mMain.Main runs it ---------------------------------------------

    ''' <summary>
    ''' StartApp with Main's arguments, without AutoCAD (-NOACAD) and under a test INI name: the
    ''' licence stand-in refuses, so the DEMO MODE message comes first.
    ''' </summary>
    Private Shared Sub Start()
        ' The shared flag makes every later call return at once, so only the first test that opens
        ' a designer meets the DEMO MODE window and the resolution question.
        If started Then Return
        started = True
        strIniName = "PPTST_EuroTest"
        ' iniPath derives the file's place from strIniName, so the name is set first; the
        ' backslashes become slashes so GetDirectoryName can split the path whichever separator
        ' the platform uses.
        Directory.CreateDirectory(Path.GetDirectoryName(cPB.iniPath(strIniName).Replace("\", "/")))
        Dim demo As Boolean
        ' Both rules must be in place before StartApp runs, because its windows are modal and
        ' block the call. The caption must match exactly, leading spaces included; demo records
        ' that this window really appeared.
        Answering({New Rule With {.Match = Function(f) f.Text = "  ProjectPanelBuilder - DEMO MODE",
                                  .Act = Sub(f)
                                             demo = True
                                             f.Controls.OfType(Of Button)().First().PerformClick()
                                         End Sub},
                   Box("Screen resolution", "Yes")},
                  Sub() Assert.True(cPB.StartApp(False, True, root, "PPTST_Euro", New Bitmap(20, 20), "-TALNEDOR18P_", "18"" Wide Plan",
                                                 SystemIcons.Application, 425, strIniName, CatalogCode, STITLE)))
        Assert.True(demo)
    End Sub

    ''' <summary>A new project folder, as the project manager's New Project makes it.</summary>
    Private Shared Function MakeProject() As String
        ' Six hex digits of a new GUID give each test its own folder, so one test's .pty and .sif
        ' files don't show up in another test's type list.
        Dim prj As String = Path.Combine(root, "Job" & Guid.NewGuid.ToString("N").Substring(0, 6) & ".prj")
        ' The saves write into these folders: 3DSYM takes the .msb symbol, SIFFILES the .sif, .typ
        ' and picture files.
        For Each d As String In {"3DSYM", "DRAWINGS", "SIFFILES"}
            Directory.CreateDirectory(Path.Combine(prj, d))
        Next
        Return prj
    End Function

    ''' <summary>
    ''' The project manager on prj, answered with Design; then Main's copies of its paths and the
    ''' designer, shown. catalogView is the INI [Options] setting the designer reads at load.
    ''' </summary>
    Private Shared Function OpenDesigner(ByVal prj As String, Optional ByVal catalogView As Boolean = True, Optional ByVal type As String = "") As frmPanelBuilder
        ' Start must run first, because the INI writes below use the strIniName it sets.
        Start()
        ' The project manager takes the project's path and name from the INI, so both are written
        ' before it is shown.
        cPB.INI_Write(strIniName, "Project Path", prj, cPB.PathINI)
        cPB.INI_Write(strIniName, "Project Name", Path.GetFileName(prj), cPB.PathINI)
        ' ShowProjectBuilt is modal. Pressing cmdDesign once frmProjectBuilt is shown ends that
        ' call, and PanelDesign must then be True.
        Answering({Shown("frmProjectBuilt", Sub(f) Ctl(Of Button)(f, "cmdDesign").PerformClick())}, Sub() cPB.ShowProjectBuilt())
        Assert.True(cPB.PanelDesign)
        ' The designer reads these globals rather than cPB, so they are copied before it is
        ' constructed.
        strThe3DSym_Dir = cPB.The3DSym_Dir
        strTheProjectName = cPB.ThheProjectNam
        strTheProjectPath = cPB.TheProjectPath
        strPathINI = cPB.PathINI
        strTheSIFFiles_Dir = cPB.TheSIFFiles_Dir
        ' Written before the form exists, because the designer reads Catalog View at load.
        ' ShowOptionWindow False keeps picking a base from opening frmOptionsPanel. A non-empty
        ' type such as "107" makes the designer open that saved type at load.
        cPB.INI_Write("Options", "Catalog View", CStr(catalogView), strPathINI)
        ShowOptionWindow = False
        cPB.CurrentSelectedType = type
        Dim builder As New frmPanelBuilder
        ' Show followed by DoEvents lets Load and the first layout run, so the controls and the
        ' cTile array are filled before the test touches them.
        builder.Show()
        Application.DoEvents()
        Return builder
    End Function

    ''' <summary>Closes a designer without the close path's prompt and project manager.</summary>
    Private Shared Sub Done(ByVal f As frmPanelBuilder)
        ' With typeChanged cleared, the close path has no unsaved change to ask about. The manager
        ' it then shows has the Design flag in mDeclare cleared by reflection and is closed, so
        ' f.Close returns with no window left open.
        typeChanged = False
        Answering({Shown("frmProjectBuilt", Sub(m)
                                                Type.GetType("PanelBuilderLib.mDeclare, PanelBuilderLib").GetField("Design").SetValue(Nothing, False)
                                                m.Close()
                                            End Sub)}, Sub() f.Close())
    End Sub

    ''' <summary>Clicks a toolbar button: the toolbar tells its buttons apart by their Tag.</summary>
    Private Shared Sub ToolBar(ByVal f As frmPanelBuilder, ByVal button As ToolStripItem)
        ' Goes through the owning ToolStrip's protected OnItemClicked rather than the item's own
        ' click, so the ItemClicked handler receives this button in its args; f itself isn't used.
        GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button.Owner, {New ToolStripItemClickedEventArgs(button)})
    End Sub

    ''' <summary>Picks a base frame from its catalogue picture, as a click does.</summary>
    Private Shared Sub PickFrame(ByVal f As frmPanelBuilder, ByVal picture As PictureBox)
        ' The move comes before the press, as under a real pointer, so the picture's move handler
        ' has run when the press arrives; both use the point (5, 5).
        Fire(picture, "OnMouseMove")
        Fire(picture, "OnMouseDown")
    End Sub

    ''' <summary>
    ''' Drags a new tile from a catalogue picture and drops it with its top left at level 1 of the
    ''' outside base panel: the palette picture keeps the mouse while the tile moves.
    ''' </summary>
    Private Shared Function DropTile(ByVal f As frmPanelBuilder, ByVal palette As PictureBox) As Integer
        ' The press on the palette picture creates the new tile and makes it IntcurrentTile, so
        ' the index can only be read afterwards.
        Fire(palette, "OnMouseDown")
        Dim i As Integer = IntcurrentTile
        Dim panelLeft As Integer = Field(Of Integer)(f, "panelLeft")
        ' The tile is set straight onto the drop point. x is the outside panel's Left plus the
        ' private panelLeft offset plus 2 pixels in from its edge, and y is Tile_Level1. For
        ' example, Left 10 and panelLeft 40 give x = 52. The move and release on the palette then
        ' drop and snap it there.
        cTile(i).Location = New Point(f.OutsidePanel_0.Left + panelLeft + 2, Tile_Level1)
        Fire(palette, "OnMouseMove")
        Fire(palette, "OnMouseUp")
        Return i
    End Function

    '--- one test a job -------------------------------------------------------------------------

    <Fact>
    Public Sub Start_DesignerOpensOnTheProject_InDemoMode()
        Dim prj As String = MakeProject()
        ' An empty .pty file is enough to be listed; the list shows file names only.
        File.WriteAllText(Path.Combine(prj, "Old.pty"), "")
        Dim f As frmPanelBuilder = OpenDesigner(prj)
        Try
            Assert.Equal({"Old.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
            ' Slot 14 of the shared cTile array holds the form's own Tstpad14 control, not a copy.
            Assert.Same(f.Tstpad14, cTile(14))
            Assert.True(f.Timer.Enabled)
            ' DEMO gating: saving, printing and help stay off.
            Assert.False(f.mnuSave.Enabled)
            Assert.False(f.mnuPrint.Enabled)
            ' The tick is run directly through CallPrivate rather than waited for; the caption
            ' must end in the demo suffix once it has run.
            CallPrivate(f, "Timer_Tick", f, EventArgs.Empty)
            Assert.EndsWith("- DEMO MODE", f.Text)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub BaseFrame_SetsHeightAndTypeName_AndFetchesItsOptionsFromTheCatalogue()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            ' Picking this base fills cPanel(0) from the catalogue: height 107, the modular type,
            ' type name "107", PL 228.00 and "SL" as its first option.
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            Assert.Equal(cTALNEDORPanel.PanelHeights.PH_107, cPanel(0).pHeight)
            Assert.Equal(cTALNEDORPanel.PanelTypes.Modular_Panel, cPanel(0).Type)
            Assert.Equal("107", strPanelTypeName)
            Assert.Equal("228.00", cPanel(0).sifdata.PL)
            Assert.Equal("SL", cPanel(0).sifdata.ONs(1, 1))
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub AddOns_StackOnTheBase_AndRemoveTopTakesTheLastOff()
        ' Catalogue view is off (False) for this designer.
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_2)
            ' The totals trace each add-on: the base alone reads 130 (see
            ' RemoveAll_TakesEveryAddOnOff), one add-on 168 and two 206, so each of these add-ons
            ' adds 38.
            PickFrame(f, f.Ex_AddFrame1)
            PickFrame(f, f.Ex_AddFrame3)
            Assert.Equal(2, CInt(cPanel(0).StackOnCount))
            ' cPanel(2) holds the second add-on, AddFrame3, which is a lay-in.
            Assert.Equal(cTALNEDORPanel.PanelTypes.AddOn_LayIn, cPanel(2).Type)
            Assert.Equal("206", f.lblTotalHeight.Text)
            f.mnuRemoveTop.PerformClick()
            Assert.Equal(1, CInt(cPanel(0).StackOnCount))
            Assert.Equal("168", f.lblTotalHeight.Text)
            ' At the highest base no add-on is accepted.
            PickFrame(f, f.Ex_BaseFrame_MP_4)
            PickFrame(f, f.Ex_AddFrame0)
            Assert.Equal(0, CInt(cPanel(0).StackOnCount))
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Tile_DroppedOnTheBase_SnapsToItsLevel_AndGetsItsCatalogueData()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            ' DropTile returns the new tile's index, so the checks read that exact slot of cTile.
            Dim i As Integer = DropTile(f, f.Ex_Acoustic1)
            Assert.True(cTile(i).Placed)
            Assert.Equal(TSTPAD.PanelLocations.PanelOutside, cTile(i).PanelLocation)
            Assert.Equal(1, CInt(cTile(i).Level))
            Assert.Equal("MTHA04xx", cTile(i).PartNumber)
            Assert.Equal("127.00", cTile(i).sifData.PL)
            ' typeChanged marks the design as unsaved; this is what makes the close path ask to
            ' save.
            Assert.True(typeChanged)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Save_WritesTypeSifTypMsbAndPicture_ForEachAllowedWidth()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = OpenDesigner(prj)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            DropTile(f, f.Ex_Acoustic1)
            f.txtTag2.Text = "ROOM 12"
            ' In DEMO MODE the Save menu is off; the toolbar's Save is not.
            ToolBar(f, f.btSave)
            ' One .sif is written per allowed width, and the type name is part of its file name.
            ' 90107.sif exists and 50107.sif must not. The tile's MTHA04xx part number comes out
            ' as PN=MTHA0490 in this file.
            Dim sif As String() = File.ReadAllLines(Path.Combine(prj, "SIFFILES", "90107.sif"))
            Assert.Equal("TL=355.00", sif(1))
            Assert.Contains("PN=MTPMN1190", sif)
            Assert.Contains("PN=MTHA0490", sif)
            Assert.Contains("T2=ROOM 12", sif)
            Assert.False(File.Exists(Path.Combine(prj, "SIFFILES", "50107.sif")))
            Assert.Contains("ITP=MTHA04", File.ReadAllLines(Path.Combine(prj, "SIFFILES", "90107.typ")))
            Assert.Contains("TY=107", File.ReadAllLines(Path.Combine(prj, "3DSYM", "107.msb")))
            ' The type's picture is saved beside the SIF files under the type name with a .Jpeg
            ' ending.
            Assert.True(File.Exists(Path.Combine(prj, "SIFFILES", "107.Jpeg")))
            Assert.Contains("Total Height=107", File.ReadAllLines(Path.Combine(prj, "107.pty")))
            ' After the save the type list is refreshed and shows the new 107.pty.
            Assert.Equal({"107.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Save_UnderACommaDecimalLocale_KeepsTheSymbolWidthPointInTwoFields()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = OpenDesigner(prj, False)
        ' The thread's culture is saved first and put back in Finally, so later tests on this
        ' thread don't format numbers with commas.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            ' Only the save runs under de-DE, where numbers format with a comma decimal. The W2
            ' line must still separate its two fields with a comma and keep the point in 9.5.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            ToolBar(f, f.btSave)
            Assert.Contains("W2=900,9.5", File.ReadAllLines(Path.Combine(prj, "3DSYM", "107.msb")))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub SavedType_OpensAgainFromTheProjectManager()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = OpenDesigner(prj)
        ' Turned on after OpenDesigner, so picking the base opens frmOptionsPanel; choosing radius
        ' there gives the top trim option its PL of 36.00.
        ShowOptionWindow = True
        Answering({Shown("frmOptionsPanel", Sub(d)
                                                Ctl(Of RadioButton)(d, "optRadius").Checked = True
                                                Ctl(Of Button)(d, "btnOK").PerformClick()
                                            End Sub)},
                  Sub() PickFrame(f, f.Ex_BaseFrame_MP_1))
        DropTile(f, f.Ex_Acoustic1)
        Assert.Equal("36.00", cPanel(0).TopTrimOption.PL)
        ToolBar(f, f.btSave)
        Done(f)
        ' Passing "107" reopens the saved type at load. The trim, its option and the placed tile
        ' must all come back, and CurrentSelectedType is empty afterwards.
        f = OpenDesigner(prj, True, "107")
        Try
            Assert.Equal(cTALNEDORPanel.PanelHeights.PH_107, cPanel(0).pHeight)
            Assert.Equal(cTALNEDORPanel.TopTrims.R, cPanel(0).TopTrim)
            Assert.Equal("36.00", cPanel(0).TopTrimOption.PL)
            ' Single fails unless exactly one tile is placed, so no extra tile may appear on
            ' reload.
            Dim placed As TSTPAD = cTile.Single(Function(t) t.Placed)
            Assert.Equal("MTHA04xx", placed.PartNumber)
            Assert.Equal("127.00", placed.sifData.PL)
            Assert.Equal("", cPB.CurrentSelectedType)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub SpecialName_FromTheTilePopUp_IsThisPartsName()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            ' mnuInput acts on IntcurrentTile, so it is pointed at the dropped tile.
            ' SpecialTileName is cleared so the assert sees only the name typed into frmInput.
            IntcurrentTile = CShort(DropTile(f, f.Ex_Acoustic1))
            SpecialTileName = ""
            Answering({Shown("frmInput", Sub(d)
                                             Ctl(Of TextBox)(d, "txtInput").Text = "GLASS A"
                                             Ctl(Of Button)(d, "cmdOK").PerformClick()
                                         End Sub)},
                      Sub() f.mnuInput.PerformClick())
            Assert.Equal("GLASS A", SpecialTileName)
            Assert.True(UseSpecialName)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Close_AsksToSave_ThenReturnsToTheProjectManager()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        PickFrame(f, f.Ex_BaseFrame_MP_0)
        DropTile(f, f.Ex_Acoustic1)
        ' With typeChanged True, closing must ask to save before anything else.
        Assert.True(typeChanged)
        Dim asked, managerShown As Boolean
        ' d IsNot f keeps the rule off the designer itself. Once lets the rule fire a single time.
        ' The ampersand is stripped from the caption because it only marks a mnemonic.
        Answering({New Rule With {.Match = Function(d) d.Text = "ProjectPanel for Selrilia - Transit" AndAlso d IsNot f, .Once = True,
                                  .Act = Sub(d)
                                             asked = True
                                             d.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "No").PerformClick()
                                         End Sub},
                   Shown("frmProjectBuilt", Sub(m)
                                                managerShown = True
                                                Type.GetType("PanelBuilderLib.mDeclare, PanelBuilderLib").GetField("Design").SetValue(Nothing, False)
                                                m.Close()
                                            End Sub)},
                  Sub() f.mnuClose.PerformClick())
        Assert.True(asked)
        Assert.True(managerShown)
        ' Answering No still leaves typeChanged cleared once the close has gone through.
        Assert.False(typeChanged)
    End Sub

    <Fact>
    Public Sub PrintPreview_OfTheSavedType_ShowsItsPictureAndColourLabels()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = OpenDesigner(prj)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            DropTile(f, f.Ex_Acoustic1)
            ToolBar(f, f.btSave)
            Dim shownPreview As Boolean
            ' The preview is closed as soon as PreviewReady accepts it. The globals it filled stay
            ' set for the checks: the bitmap path under the project folder, the colour label and
            ' the panel bitmap.
            Answering({New Rule With {.Match = AddressOf PreviewReady, .Once = True,
                                      .Act = Sub(d)
                                                 shownPreview = True
                                                 d.Close()
                                             End Sub}},
                      Sub() ToolBar(f, f.btPrintPreview))
            Assert.True(shownPreview)
            Assert.Equal(prj & "\107.bmp", str_Prj_Pnl_Name(0))
            Assert.Equal("FB1|", TileColorTextLabel(1))
            Assert.NotNull(PanelTypeBitmap(0))
            ' Closing the preview must leave the designer showing.
            Assert.True(f.Visible)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub PanelOptions_OfADoor_SetHandleAndSwing_IntoItsPartNumber()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            ' The door is chosen through OnClick on Ex_Door rather than PickFrame's move and
            ' press.
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.Ex_Door, {EventArgs.Empty})
            Answering({Shown("frmOptionsPanel", Sub(d)
                                                    Ctl(Of RadioButton)(d, "optBall").Checked = True
                                                    Ctl(Of RadioButton)(d, "optRight").Checked = True
                                                    Ctl(Of Button)(d, "btnOK").PerformClick()
                                                End Sub)},
                      Sub() f.mnuPanelOptions.PerformClick())
            Assert.True(cPanel(0).DoorSwingRight)
            Assert.Equal(cTALNEDORPanel.DoorHandles.Ball, cPanel(0).DoorHandle)
            ' The part number is built as text: "MTPD" followed by the Ball handle's enum value as
            ' a number, ending in "R" for a right swing.
            Assert.EndsWith("R", cPanel(0).PartNumber)
            Assert.StartsWith("MTPD" & CInt(cTALNEDORPanel.DoorHandles.Ball), cPanel(0).PartNumber)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub ViewPartNumbers_TogglesAndIsKeptInTheIni()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject())
        Try
            Dim before As Boolean = f.mnuPN.Checked
            f.mnuPN.PerformClick()
            Assert.Equal(Not before, f.mnuPN.Checked)
            ' The setting is stored as CStr of the Boolean, "True" or "False", under Part Number
            ' in [Options].
            Assert.Equal(CStr(Not before), cPB.INI_Read("Options", "Part Number", strPathINI))
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub DesignPanel_DrawsTheHeightDimensionOfTheBase()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_3)
            ' Paint is run into an off-screen bitmap the size of pnlDesign, so its pixels can be
            ' read back. top converts the outside panel's Top into pnlDesign coordinates by adding
            ' pnlType's Top. The two dark blue points sit on the drawn height dimension.
            Dim bmp As New Bitmap(f.pnlDesign.Width, f.pnlDesign.Height)
            Using g As Graphics = Graphics.FromImage(bmp)
                CallPrivate(f, "pnlDesign_Paint", f.pnlDesign, New PaintEventArgs(g, f.pnlDesign.ClientRectangle))
            End Using
            Dim top As Integer = f.OutsidePanel_0.Top + f.pnlType.Top
            Assert.Equal(Color.DarkBlue.ToArgb(), bmp.GetPixel(5, top + 3).ToArgb())
            Assert.Equal(Color.DarkBlue.ToArgb(), bmp.GetPixel(20, top).ToArgb())
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub TypesList_Delete_RemovesTheOpenTypesFiles_AndClearsTheDesign()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = OpenDesigner(prj, False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            ToolBar(f, f.btSave)
            Assert.True(File.Exists(Path.Combine(prj, "SIFFILES", "90107.sif")))
            f.lstTypesList.SetSelected(0, True)
            ' The confirmation is answered Yes. Every file under the project must then be gone,
            ' the .sif included, and the total height must reset to "000".
            Answering({Box("  Confirm Delete", "Yes")}, Sub() f.mnuDelete.PerformClick())
            Assert.Empty(f.lstTypesList.Items)
            Assert.Empty(Directory.GetFiles(prj, "*", SearchOption.AllDirectories))
            Assert.Equal("000", f.lblTotalHeight.Text)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub TilePopUp_EditColor_TileToDefault_CtrlClickInsert_AndDelete()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            Dim i As Integer = DropTile(f, f.Ex_Acoustic1)
            IntcurrentTile = CShort(i)
            Answering({Shown("frmColorPicker", Sub(d)
                                                   ' Clicking the third colour box selects
                                                   ' ColorColor(2); both the tile's button colour and
                                                   ' its back colour must take it.
                                                   Fire(Ctl(Of TextBox)(d, "txtColor_2"), "OnClick")
                                                   Ctl(Of Button)(d, "btnOk").PerformClick()
                                               End Sub)},
                      Sub() f.mnuEditColor.PerformClick())
            Assert.Equal(ColorColor(2).ToArgb(), cTile(i).ButtonColor.ToArgb())
            Assert.Equal(ColorColor(2).ToArgb(), cTile(i).BackColor.ToArgb())
            f.mnuTileToDefault.PerformClick()
            ' Tile To Default sets the tile back to the status bar's colour.
            Assert.Equal(f.picStatusBarColor.BackColor, cTile(i).ButtonColor)
            ' Insert Element captures the tile; Ctrl and a click one level up place a copy there.
            f.mnuInsertTile.PerformClick()
            ' KeyDown with ControlKey arms the copy. The move's y turns Tile_Level2 + 1 from form
            ' coordinates into the panel's client coordinates by taking off its Top and the
            ' private panelTop. For example, 200 + 1 − 50 − 30 = 121, one pixel below level 2's
            ' line.
            CallPrivate(f, "frmBuilder_KeyDown", f, New KeyEventArgs(Keys.ControlKey))
            Fire(f.OutsidePanel_0, "OnMouseMove", 5, Tile_Level2 + 1 - f.OutsidePanel_0.Top - Field(Of Integer)(f, "panelTop"))
            Fire(f.OutsidePanel_0, "OnMouseDown")
            Dim copy As TSTPAD = cTile.Single(Function(t) t.Placed AndAlso t IsNot cTile(i))
            Assert.Equal(2, CInt(copy.Level))
            Assert.Equal("MTHA04xx", copy.PartNumber)
            ' Set again so Delete Element acts on the original tile, whatever tile the insert left
            ' current.
            IntcurrentTile = CShort(i)
            f.mnuDeleteTile.PerformClick()
            Assert.False(cTile(i).Placed)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub PanelPopUp_TopTrimOptions_MatchInsideToOutside_AndClearAll()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            DropTile(f, f.Ex_Acoustic1)
            Answering({Shown("frmOptionsPanel", Sub(d)
                                                    Ctl(Of RadioButton)(d, "optRadius").Checked = True
                                                    Ctl(Of Button)(d, "btnOK").PerformClick()
                                                End Sub)},
                      Sub() Fire(f.picTopTrimOption, "OnMouseDown"))
            Assert.Equal(cTALNEDORPanel.TopTrims.R, cPanel(0).TopTrim)
            ' Match copies the outside tiles to the inside, so the inside tile carries the same
            ' part number; Clear All then removes every placed tile on both sides.
            f.mnuCMatch.PerformClick()
            Dim inside As TSTPAD = cTile.Single(Function(t) t.Placed AndAlso t.PanelLocation = TSTPAD.PanelLocations.PanelInside)
            Assert.Equal("MTHA04xx", inside.PartNumber)
            f.mnuCClearAll.PerformClick()
            Assert.DoesNotContain(cTile, Function(t) t.Placed)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub RemoveAll_TakesEveryAddOnOff()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_2)
            PickFrame(f, f.Ex_AddFrame1)
            PickFrame(f, f.Ex_AddFrame3)
            Assert.Equal(2, CInt(cPanel(0).StackOnCount))
            f.mnuCRemoveAll.PerformClick()
            Assert.Equal(0, CInt(cPanel(0).StackOnCount))
            ' With no add-ons the MP_2 base alone reads 130, and the first add-on panel is hidden.
            Assert.Equal("130", f.lblTotalHeight.Text)
            Assert.False(cPanel(1).Visible)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub SavingAgain_AsksToReplace_ThenTheListOpensTheType()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = OpenDesigner(prj, False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            ToolBar(f, f.btSave)
            DropTile(f, f.Ex_Acoustic1)
            ' Cancel writes nothing, and the next Save asks again; Replace + OK writes.
            Dim asked As Integer
            ' Each pass answers frmPrompt differently. Cancel leaves the earlier save, made
            ' without the tile, so its PN line is missing; OK replaces it, so the line appears.
            For Each answer As String In {"cmdCancel", "cmdOK"}
                Answering({Shown("frmPrompt", Sub(d)
                                                  asked += 1
                                                  Ctl(Of Button)(d, answer).PerformClick()
                                              End Sub)},
                          Sub() ToolBar(f, f.btSave))
                Assert.Equal(answer = "cmdOK", File.ReadAllLines(Path.Combine(prj, "SIFFILES", "90107.sif")).Contains("PN=MTHA0490"))
            Next
            Assert.Equal(2, asked)
            ' New clears the design to "000". Select All picks the one listed type, and a
            ' double-click opens it again with its height, name and tile.
            f.mnuNew.PerformClick()
            Assert.Equal("000", f.lblTotalHeight.Text)
            f.mnuSelectAll.PerformClick()
            Assert.Equal(1, f.lstTypesList.SelectedItems.Count)
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.lstTypesList, {EventArgs.Empty})
            Assert.Equal("107", f.lblTotalHeight.Text)
            Assert.Equal("107", f.cboTypes.Text)
            Assert.Equal("MTHA04xx", cTile.Single(Function(t) t.Placed).PartNumber)
            ' Save As names the type after the file picked in the project folder.
            Answering({New Rule With {.Match = Function(d) d.Text = "Save As", .Once = True,
                                      .Act = Sub(d)
                                                 Dim all As List(Of Control) = AllControls(d)
                                                 all.OfType(Of ComboBox)().First(Function(c) c.Text.EndsWith(".pty")).Text = "107B.pty"
                                                 all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                                             End Sub}},
                      Sub() ToolBar(f, f.btSaveAs))
            Assert.Equal("107B", f.cboTypes.Text)
            Assert.True(File.Exists(Path.Combine(prj, "107B.pty")))
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAs_UnderTheOfferedName_WritesTheNewType()
        Dim prj As String = MakeProject()
        Dim f As frmPanelBuilder = OpenDesigner(prj, False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            ' The offered name is the type's own, so the save replaces a file not written yet.
            Answering({New Rule With {.Match = Function(d) d.Text = "Save As", .Once = True,
                                      .Act = Sub(d) AllControls(d).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()}},
                      Sub() ToolBar(f, f.btSaveAs))
            Assert.True(File.Exists(Path.Combine(prj, "107.pty")))
            Assert.Equal({"107.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub OpeningAnInvalidType_KeepsTheOpenDesign()
        Dim prj As String = MakeProject()
        File.WriteAllText(Path.Combine(prj, "Old.pty"), "")
        Dim f As frmPanelBuilder = OpenDesigner(prj, False)
        Try
            PickFrame(f, f.Ex_BaseFrame_MP_1)
            f.lstTypesList.SetSelected(0, True)
            ' An empty .pty can't be read. After OK on the error, the design picked before must
            ' still be showing at 107.
            Answering({Box("  Invalid File", "OK")}, Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.lstTypesList, {EventArgs.Empty}))
            Assert.Equal("107", f.lblTotalHeight.Text)
            Assert.True(cPanel(0).Visible)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Import_XpressDb_KeepsItsFolder_AndTellsWhenTheDatabaseCannotBeRead()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            ' An empty file with a .mdb ending is given to Import, so the reading fails.
            Dim mdb As String = Path.Combine(root, "Types.mdb")
            File.WriteAllText(mdb, "")
            Dim told As Boolean
            ' A function is passed here instead of rules. It returns True when it has handled a
            ' window: it fills the open dialog with the path, and answers the import message with
            ' OK, recording in told whether that click happened.
            Answering(Function(d)
                          If FilePick(d, "Open mdb file for importing panel types", mdb) Then Return True
                          If d.Text <> "Importing panel type" Then Return False
                          told = Click(d, "OK")
                          Return True
                      End Function, Sub() f.mnuImport.PerformClick())
            ' The folder is kept for the next time; with no Jet engine here the reading fails, which is told.
            Assert.Equal(root.Replace(Path.DirectorySeparatorChar, "\"c), strTheMDBPath)
            Assert.True(told)
            Assert.Empty(f.lstTypesList.Items)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub SifOptions_Tag2FromItsInputBox_Tag1AndTag3KeptInTheIni()
        Dim f As frmPanelBuilder = OpenDesigner(MakeProject(), False)
        Try
            Answering({New Rule With {.Match = Function(d) d.Text = "SIF Tag 2 Value", .Once = True,
                                      .Act = Sub(d)
                                                 d.Controls.OfType(Of TextBox)().First().Text = "ROOM 5 WEST WING NORTH SIDE"
                                                 d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                             End Sub}},
                      Sub() f.mnuSIFTAG2.PerformClick())
            ' 27 characters are typed and the first 20 are kept: "ROOM 5 WEST WING NOR".
            Assert.Equal("ROOM 5 WEST WING NOR", f.txtTag2.Text)
            Dim tag1 As Boolean = f.mnuSIFTag1.Checked
            f.mnuSIFTag1.PerformClick()
            Assert.Equal(CStr(Not tag1), cPB.INI_Read("Options", "TAG 1", strPathINI))
            ' Choosing side/level for tag 3 unchecks the colour choice and writes "False" under
            ' TAG 3 Is Color.
            f.mnuSIFTag3SideLevel.PerformClick()
            Assert.False(f.mnuSIFTag3Color.Checked)
            Assert.Equal("False", cPB.INI_Read("Options", "TAG 3 Is Color", strPathINI))
        Finally
            Done(f)
        End Try
    End Sub

End Class
