Imports System.IO
Imports System.Reflection
Imports Xunit
Imports PanelBuilderLib

''' <summary>
''' 001_PanelBuilderLib: one test a job through the library's own code, started as the programs
''' start it (StartApp, in DEMO MODE behind the licence check), then the rules the jobs rest on.
''' Modal windows are answered by a WinForms timer that runs inside their modal loop.
''' </summary>
Public Class PanelBuilderLibTests

    ''' <summary>
    ''' Section name under which the project path and name are kept, and the INI name handed to
    ''' StartApp. Start compares cPB.PathINI with iniPath of it to tell whether this class's start
    ''' still holds.
    ''' </summary>
    Private Const IniName As String = "PBLibTest"
    ''' <summary>
    ''' Shared by every test in the class, so the library's state (PathINI, project folders, the
    ''' selected type) carries from one test to the next. Each test that needs a project opens its
    ''' own before relying on it.
    ''' </summary>
    Private Shared cPB As New cPanelBuilder
    Private Shared cPrint As New cPanelTypePreview
    ''' <summary>
    ''' started stops StartApp from running more than once for this INI name. startResult keeps its
    ''' return value for StartApp_RunsInDemoMode, which may run after another test has already
    ''' started the library.
    ''' </summary>
    Private Shared started As Boolean
    Private Shared startResult As Boolean
    ''' <summary>
    ''' One folder per process id, so runs of the suite in separate processes do not share projects
    ''' or palettes. Nothing removes it afterwards.
    ''' </summary>
    Private Shared root As String = Path.Combine(Path.GetTempPath(), "pblib" & Process.GetCurrentProcess().Id)

    '--- answering modal windows ---------------------------------------------------------------

    Private Shared Function MenuItem(ByVal f As Form, ByVal name As String) As ToolStripItem
        ' Menu items are read through a non-public instance property of the form, found by name. A
        ' wrong name makes GetProperty return Nothing, and GetValue then throws.
        Return CType(f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), ToolStripItem)
    End Function

    ''' <summary>Clicks the button once this tick is over, so a window it opens gets its own ticks.</summary>
    Private Shared Sub Later(ByVal f As Form, ByVal button As String)
        f.BeginInvoke(New Action(Sub() Click(f, button)))
    End Sub

    ''' <summary>Answers the file dialog titled title with the file's full path, once.</summary>
    Private Shared Function Picking(ByVal title As String, ByVal file As String) As Rule
        ' The dialog is recognised by its caption alone, so the title must match exactly, trailing
        ' space included, as in "Save color ".
        Return New Rule With {.Match = Function(d) d.Text = title, .Once = True, .Act = Sub(d) FilePick(d, title, file)}
    End Function

    '--- the program's start and an open project ----------------------------------------------

    ''' <summary>
    ''' StartApp as the programs call it, without AutoCAD (-NOACAD): the licence stand-in answers
    ''' "not registered", so the DEMO MODE message comes first. The INI folder is made first, as the
    ''' installer would.
    ''' </summary>
    Private Shared Sub Start()
        ' Another test class may have started the library under its own INI name since.
        If started AndAlso cPB.PathINI = cPB.iniPath(IniName) Then Return
        ' Set before StartApp runs, so a start that fails is not tried again by later tests.
        started = True
        ' iniPath joins its parts with "\" (see
        ' IniPath_IsTheNameUnderLanleVelInCommonApplicationData). Turning those into "/" lets
        ' GetDirectoryName find the folder on a "/" file system. For example,
        ' ".../LanleVel\PBLibTest.ini" gives the folder ".../LanleVel", which is then created.
        Directory.CreateDirectory(Path.GetDirectoryName(cPB.iniPath(IniName).Replace("\", "/")))
        ' The DEMO MODE box is answered OK and the screen-resolution question Yes. StartApp's
        ' result is stored rather than asserted, so only the first test checks it.
        Answering({Box("  ProjectPanelBuilder - DEMO MODE", "OK"), Box("Screen resolution", "Yes")},
                  Sub() startResult = cPB.StartApp(False, True, root, "PBLib", New Bitmap(20, 20), "P1,P2", "Plan 1,Plan 2",
                                                   SystemIcons.Application, 1, IniName, "TALNEDOR"))
    End Sub

    ''' <summary>A project Job.prj with type T100 (two widths and a preview) and type Q2.</summary>
    Private Shared Function MakeProject() As String
        ' A random six-character suffix gives each test a fresh project folder under root. The
        ' folder itself carries the .prj ending.
        Dim prj As String = Path.Combine(root, "Job" & Guid.NewGuid.ToString("N").Substring(0, 6) & ".prj")
        Directory.CreateDirectory(Path.Combine(prj, "3DSYM"))
        Directory.CreateDirectory(Path.Combine(prj, "DRAWINGS"))
        Directory.CreateDirectory(Path.Combine(prj, "SIFFILES"))
        ' Widths 24, 36 and 24 again: the repeated 24 lets the manager test show that each width
        ' is listed once, giving {"24", "36"}.
        File.WriteAllLines(Path.Combine(prj, "3DSYM", "T100.msb"), {"[Type]", "PW=24", "PH=60", "PW=36", "PW=24"})
        ' Holds one old note, Notes_0=old. The print preview test expects Save to overwrite it and
        ' add notes 1 and 2.
        File.WriteAllLines(Path.Combine(prj, "T100.pty"), {"[Panel]", "Name=T100", "[Notes]", "Notes_0=old"})
        ' Only T100 gets a real image, so the manager's picture box has something to load when
        ' T100 is picked. Q2's files below are all empty.
        Call New Bitmap(30, 20).Save(Path.Combine(prj, "SIFFILES", "T100.Jpeg"), Imaging.ImageFormat.Jpeg)
        ' Path.Combine keeps the "/" inside these names, so the files land in the sub folders on a
        ' "/" file system. DeletePanelTypes expects every one of Q2's files to survive.
        For Each f As String In {"Q2.pty", "3DSYM/Q2.msb", "SIFFILES/Q2.Jpeg", "SIFFILES/24Q2.sif", "SIFFILES/Q2.typ"}
            File.WriteAllText(Path.Combine(prj, f), "")
        Next
        Return prj
    End Function

    ''' <summary>Opens the project manager on prj (as saved in the INI) and goes to Design.</summary>
    Private Shared Sub OpenProject(ByVal prj As String, Optional ByVal inManager As Action(Of Form) = Nothing)
        ' Start comes first so that PathINI names this class's INI before the project is written
        ' into it.
        Start()
        cPB.INI_Write(IniName, "Project Path", prj, cPB.PathINI)
        cPB.INI_Write(IniName, "Project Name", Path.GetFileName(prj), cPB.PathINI)
        ' inManager runs while the manager is shown with its lists filled, and before Design is
        ' clicked. That is the only point where the manager's controls can be read.
        Answering({Shown("frmProjectBuilt", Sub(f)
                                                If inManager IsNot Nothing Then inManager(f)
                                                Ctl(Of Button)(f, "cmdDesign").PerformClick()
                                            End Sub)},
                  Sub() cPB.ShowProjectBuilt())
    End Sub

    ''' <summary>The print preview of type T100 with one option row, as a designer opens it.</summary>
    Private Shared Sub ShowPreview()
        ' One option row. Each of its per-item arrays holds a single entry.
        Dim view(0) As cPanelTypePreview.PanelOptionPreviewType
        With view(0)
            .ItemCount = 0 : .Side = {"In"} : .PN = {"PN-24"} : .OC = {"OC1"} : .OD = {"Option"} : .UL = {"0"} : .IndexLevel = {0}
        End With
        ' The notes test later finds its notes in the open project's T100.pty, not in a folder
        ' "x". So only the file name of "x\T100.pty" decides where Save writes. Three notes are
        ' given for the single type, and 0 and 1 are the start index and the type count.
        cPrint.LoadPrintPreview({New Bitmap(40, 30)}, "10|20", "C1|C2", {"x\T100.pty"}, {{"Fab A,Fab B", "Fab A,Fab B"}},
                                600, New Bitmap(40, 10), {{"n1", "n2", "n3"}}, 0, 1, {"A type"}, view)
    End Sub

    '--- one test a job -------------------------------------------------------------------------

    <Fact>
    Public Sub StartApp_RunsInDemoMode_AndWritesRootDir()
        ' Under the shared state, StartApp ran at most once for this INI name; startResult is the
        ' value from that run.
        Start()
        Assert.True(startResult)
        ' False is what DEMO MODE leaves: the licence check refused.
        Assert.False(cPB.PMRegistered)
        Assert.Equal(root, cPB.INI_Read(IniName, "RootDir", cPB.PathINI))
    End Sub

    <Fact>
    Public Sub ProjectManager_PickingAType_ShowsItsWidthsAndPreview_ThenDesign()
        Dim prj As String = MakeProject()
        Dim types, widths As String() : Dim preview As Image = Nothing
        OpenProject(prj, Sub(f)
                             Dim lst As ListBox = Ctl(Of ListBox)(f, "lstTypesBuilt")
                             ' The list is sorted before comparing, so the expected result does
                             ' not depend on the order the directory returns.
                             types = lst.Items.Cast(Of String).OrderBy(Function(s) s).ToArray()
                             ' Selecting alone does not fill the widths. The list's protected
                             ' OnMouseDown, raised 2 pixels inside the selected item's rectangle,
                             ' is what lists them.
                             lst.SetSelected(lst.Items.IndexOf("T100.msb"), True)
                             Dim r As Rectangle = lst.GetItemRectangle(lst.SelectedIndex)
                             GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(lst, {New MouseEventArgs(MouseButtons.Left, 1, r.X + 2, r.Y + 2, 0)})
                             widths = Ctl(Of ListBox)(f, "lstTypeWidths").Items.Cast(Of String).ToArray()
                             preview = Ctl(Of PictureBox)(f, "picPanelType").Image
                         End Sub)
        ' Only the .msb files in 3DSYM appear, one for each type.
        Assert.Equal({"Q2.msb", "T100.msb"}, types)
        ' The three PW lines give two widths: the second 24 is dropped.
        Assert.Equal({"24", "36"}, widths)
        Assert.NotNull(preview)
        Assert.True(cPB.PanelDesign)
        Assert.Equal("T100", cPB.CurrentSelectedType)
        ' The 3DSYM folder is joined with "\" whatever the platform's separator is.
        Assert.Equal(prj & "\3DSYM", cPB.The3DSym_Dir)
    End Sub

    <Fact>
    Public Sub ProjectPath_ShowsTheOpenProject()
        Dim prj As String = MakeProject()
        Dim shownPath As String = ""
        OpenProject(prj)
        Answering({Shown("frmProjectExplorer", Sub(f)
                                                   shownPath = Ctl(Of Label)(f, "lblProjectPath").Text
                                                   Ctl(Of Button)(f, "cmdClose").PerformClick()
                                               End Sub)},
                  Sub() cPB.ShowProjectPath())
        Assert.Equal(prj, shownPath)
    End Sub

    <Fact>
    Public Sub PrintPreview_SavesNotesIntoThePty_AndTheBitmap()
        Dim prj As String = MakeProject()
        OpenProject(prj)
        ' The acts run in order. Save writes the notes to the pty, Bitmap writes T100.bmp beside
        ' it, and Exit closes the preview so LoadPrintPreview returns.
        Answering({New Rule With {
                      .Match = AddressOf PreviewReady, .Once = True,
                      .Act = Sub(f)
                                 Ctl(Of TextBox)(f, "txtNote_1").Text = "Hello"
                                 MenuItem(f, "mnuSave").PerformClick()
                                 MenuItem(f, "mnuBitmap").PerformClick()
                                 MenuItem(f, "mnuExit").PerformClick()
                             End Sub}},
                  AddressOf ShowPreview)
        Dim pty As String() = File.ReadAllLines(Path.Combine(prj, "T100.pty"))
        ' txtNote_1 is saved as Notes_0, so "Hello" replaces "old". Notes_1 and Notes_2 take n2
        ' and n3 from the notes passed in; n1 is not saved.
        Assert.Equal({"[Panel]", "Name=T100", "[Notes]", "Notes_0=Hello", "Notes_1=n2", "Notes_2=n3"}, pty)
        Assert.True(File.Exists(Path.Combine(prj, "T100.bmp")))
        ' Save also records in the INI, under Print, that the note box is on.
        Assert.Equal("True", cPB.INI_Read("Print", "Note TextBox", cPB.PathINI))
    End Sub

    <Fact>
    Public Sub PrintPreview_ColourTextOfTheFirstType_ShowsAgainAfterATypeWithout()
        Start()
        ' Two identical option rows, one for each of the two types.
        Dim view(1) As cPanelTypePreview.PanelOptionPreviewType
        For k As Integer = 0 To 1
            view(k) = New cPanelTypePreview.PanelOptionPreviewType With {.ItemCount = 0, .Side = {"In"}, .PN = {"PN"}, .OC = {"OC"}, .OD = {"Option"}, .UL = {"0"}, .IndexLevel = {0}}
        Next
        Dim shown As Boolean
        ' The rule acts only once lblN reads "2". The colour label is read at that moment.
        Answering({New Rule With {
                      .Match = Function(f) PreviewReady(f) AndAlso Ctl(Of Label)(f, "lblN").Text = "2", .Once = True,
                      .Act = Sub(f)
                                 shown = Ctl(Of Label)(f, "lblColorText_Out0").Visible
                                 MenuItem(f, "mnuExit").PerformClick()
                             End Sub}},
                  Sub() cPrint.LoadPrintPreview({New Bitmap(40, 30), New Bitmap(40, 30)}, "10|20;|", "Red|Grey;|", {"x\T100.pty", "x\Q2.pty"},
                                                {{"Fab A,Fab B", "Fab A,Fab B"}, {"Fab A,Fab B", "Fab A,Fab B"}}, 600, New Bitmap(40, 10),
                                                {{"n1", "n2", "n3"}, {"n1", "n2", "n3"}}, 0, 2, {"A type", "Q type"}, view))
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub PrintPreview_ExportToExcelAndWord_ExportIntoTheFilePicked()
        Dim prj As String = MakeProject()
        OpenProject(prj)
        ' The file picked sits in a sub folder of the project. Export is expected to write to this
        ' file, not to a file in the project folder.
        Dim other As String = Path.Combine(prj, "files", "Other")
        Directory.CreateDirectory(other)
        For Each export As String() In {({"Excel", "txtBook", "Browse for Excel file...", "Old.xls"}), ({"Word", "txtDoc", "Browse for Existing Document", "Old.doc"})}
            Dim picked As String = Path.Combine(other, export(3))
            File.WriteAllText(picked, "")
            ' An export form counts as ready once the file picked has filled its file-name box.
            ' Its OK, Save and Close are then clicked in that order.
            Dim named As Func(Of Form, Boolean) = Function(f) f.Name = "frmExportTo" & export(0) AndAlso Ctl(Of TextBox)(f, export(1)).Text <> ""
            ' Exist opens the file picked; Export pastes the type into it and Save writes it there.
            Answering({New Rule With {.Match = AddressOf PreviewReady, .Once = True, .Act = Sub(f) f.BeginInvoke(New Action(AddressOf MenuItem(f, "mnu" & export(0)).PerformClick))},
                       Shown("frmExportTo" & export(0), Sub(f) Later(f, "bntExist")),
                       Picking(export(2), picked),
                       New Rule With {.Match = named, .Once = True, .Act = Sub(f) Array.ForEach({"bntOk", "bntSave", "bntClose"}, Sub(b) Click(f, b))},
                       New Rule With {.Match = AddressOf PreviewReady, .Once = True, .Act = Sub(f) MenuItem(f, "mnuExit").PerformClick()}},
                      AddressOf ShowPreview)
            ' Both writers put the picture as PNG data into the file, as "data:image/png" in the
            ' HTML table and "\pngblip" in the RTF. Finding "png" shows the pasted type reached
            ' the file picked.
            Assert.Contains("png", File.ReadAllText(picked))
        Next
    End Sub

    <Fact>
    Public Sub PrintSelection_CheckedTypesBecomeTheTypesToPrint()
        Dim prj As String = MakeProject()
        OpenProject(prj)
        ' Q2 is checked and T100 unchecked, so whatever was checked before, Q2 is the only type
        ' chosen.
        Answering({Shown("frmPrintSelection", Sub(f)
                                                  Dim lst As CheckedListBox = Ctl(Of CheckedListBox)(f, "chklstPanelType")
                                                  lst.SetItemChecked(lst.Items.IndexOf("Q2.pty"), True)
                                                  lst.SetItemChecked(lst.Items.IndexOf("T100.pty"), False)
                                                  Ctl(Of Button)(f, "bntOK").PerformClick()
                                              End Sub)},
                  Sub() Assert.True(cPrint.DoPrint()))
        ' The array may keep Nothing in slots it does not use, so those are dropped before
        ' comparing.
        Assert.Equal({"Q2.pty"}, cPB.SelectedTypesToPrint.Where(Function(s) s IsNot Nothing).ToArray())
        Assert.Equal(1, cPB.SelectedListIndexToPrint)
    End Sub

    <Fact>
    Public Sub ColorPicker_OkReturnsThePaletteAndTheColour()
        Start()
        Dim clr As New cACADColor
        ' The ten palette colours and ten labels are space-separated and read in order. Position
        ' 2, 65280, is the colour asserted below as (0, 255, 0), with label GREEN.
        Answering({Shown("frmColorPicker", Sub(f) Ctl(Of Button)(f, "btnOk").PerformClick())},
                  Sub() clr.LoadColorPicker(Color.Red, "255 65280 16711680 0 0 0 0 0 0 0", "RED GREEN BLUE D E F G H I J"))
        Assert.True(clr.OkToChangeColor)
        Assert.Equal(Color.Red.ToArgb, clr.ColorToChangeTo.ToArgb)
        Assert.Equal(Color.FromArgb(0, 255, 0).ToArgb, clr.ColorPal_Color(2).ToArgb)
        ' A new cACADColor still gives "BLUE", so the palette labels are shared by all instances
        ' rather than kept per object.
        Assert.Equal("BLUE", New cACADColor().ColorPal_Label(3))
    End Sub

    <Fact>
    Public Sub ColorPicker_SaveColorThenOpenColor_BringsThePaletteBack()
        Start()
        Directory.CreateDirectory(root)
        ' A unique palette file for each run of the test.
        Dim pal As String = Path.Combine(root, "pal" & Guid.NewGuid.ToString("N").Substring(0, 6) & ".pbp")
        Dim clr As New cACADColor
        Dim changed As Boolean
        ' Save is queued through Later so that its file dialog gets timer ticks of its own.
        Answering({Shown("frmColorPicker", Sub(f) Later(f, "btnSave")),
                   Picking("Save color ", pal),
                   New Rule With {.Match = Function(f) f.Name = "frmColorPicker" AndAlso File.Exists(pal), .Once = True,
                                  .Act = Sub(f)
                                             Ctl(Of TextBox)(f, "txtColor_1").BackColor = Color.Black
                                             Ctl(Of TextBox)(f, "txtColor_1").Text = "CHANGED"
                                             changed = True
                                             Later(f, "btnLoad")
                                         End Sub},
                   Picking("Open color", pal),
                   New Rule With {.Match = Function(f) f.Name = "frmColorPicker" AndAlso changed AndAlso Ctl(Of TextBox)(f, "txtColor_1").Text = "RED", .Once = True,
                                  .Act = Sub(f) Click(f, "btnOk")}},
                  Sub() clr.LoadColorPicker(Color.Red, "255 65280 16711680 0 0 0 0 0 0 0", "RED GREEN BLUE D E F G H I J"))
        ' All ten slots are written, and a slot with no code gets an empty "Code_10=".
        Assert.Contains("Label_10=J", File.ReadAllLines(pal))
        Assert.Contains("Code_10=", File.ReadAllLines(pal))
        Assert.Equal(Color.Red.ToArgb, clr.ColorPal_Color(1).ToArgb)
        Assert.Equal("RED", clr.ColorPal_Label(1))
    End Sub

    <Fact>
    Public Sub ColorPicker_CancelAfterOpenColor_LeavesThePaletteAsItWas()
        Start()
        Directory.CreateDirectory(root)
        Dim pal As String = Path.Combine(root, "pal" & Guid.NewGuid.ToString("N").Substring(0, 6) & ".pbp")
        ' A palette file is built by hand: all ten colours 0, slot 1 labelled OTHER with code C1.
        cPB.INI_Write("Program", "Name", IniName, pal)
        For i As Integer = 1 To 10
            cPB.INI_Write("Palette Colors", "Color_" & i, "0", pal)
        Next
        cPB.INI_Write("Palette Labels", "Label_1", "OTHER", pal)
        cPB.INI_Write("Palette Codes", "Code_1", "C1", pal)
        Dim clr As New cACADColor
        ' ColorPal_Code is read from the class itself, so it is shared. Its value is taken before
        ' the picker opens, to compare afterwards.
        Dim code As String = cACADColor.ColorPal_Code(1)
        Answering({Shown("frmColorPicker", Sub(f) Later(f, "btnLoad")),
                   Picking("Open color", pal),
                   New Rule With {.Match = Function(f) f.Name = "frmColorPicker" AndAlso Ctl(Of TextBox)(f, "txtColor_1").Text = "OTHER", .Once = True,
                                  .Act = Sub(f) Click(f, "btnCancel")}},
                  Sub() clr.LoadColorPicker(Color.Red, "255 65280 16711680 0 0 0 0 0 0 0", "RED GREEN BLUE D E F G H I J"))
        Assert.False(clr.OkToChangeColor)
        ' Cancel drops what was loaded: label 1 is still RED from the palette passed in, and code
        ' 1 is unchanged.
        Assert.Equal("RED", clr.ColorPal_Label(1))
        Assert.Equal(code, cACADColor.ColorPal_Code(1))
    End Sub

    <Fact>
    Public Sub DeletePanelTypes_RemovesTheTypeFilesOnly()
        Dim prj As String = MakeProject()
        Dim sif As String = Path.Combine(prj, "SIFFILES")
        ' T100's widths 24 and 36 and its typ file are all expected to go. 24AT100.sif is expected
        ' to stay, so the deletion does not take every file whose name ends in T100.sif.
        File.WriteAllText(Path.Combine(sif, "24T100.sif"), "")
        File.WriteAllText(Path.Combine(sif, "36T100.sif"), "")
        File.WriteAllText(Path.Combine(sif, "T100.typ"), "")
        File.WriteAllText(Path.Combine(sif, "24AT100.sif"), "")
        ' MultiExtended lets SetSelected add to the selection. Index 1 is T100.pty.
        Dim lst As New ListBox With {.SelectionMode = SelectionMode.MultiExtended}
        lst.Items.AddRange({"Q2.pty", "T100.pty"})
        lst.SetSelected(1, True)
        Dim deleted As Boolean
        Answering({Box("  Confirm Delete", "Yes")},
                  Sub() deleted = cPB.DeletPanelTypeSelected(lst, prj, prj & "\3DSYM", prj & "\SIFFILES"))
        Assert.True(deleted)
        Assert.Equal({"Q2.pty"}, lst.Items.Cast(Of String).ToArray())
        ' Paths are made relative to the project and sorted. On a "/" file system they read as
        ' "SIFFILES/...".
        Dim left As String() = Directory.GetFiles(prj, "*", SearchOption.AllDirectories).Select(Function(p) p.Substring(prj.Length + 1)).OrderBy(Function(s) s).ToArray()
        ' All of T100's files are gone (msb, pty, preview, both sifs and typ); Q2's files and the
        ' other sif remain.
        Assert.Equal({"3DSYM/Q2.msb", "Q2.pty", "SIFFILES/24AT100.sif", "SIFFILES/24Q2.sif", "SIFFILES/Q2.Jpeg", "SIFFILES/Q2.typ"}, left)
    End Sub

    '--- the rules the jobs rest on -------------------------------------------------------------

    <Fact>
    Public Sub IniWriteThenRead_RoundTrips_AndMissingKeyGivesTheDefault()
        Directory.CreateDirectory(root)
        Dim ini As String = Path.Combine(root, "rt.ini")
        cPB.INI_Write("Print", "Charge", "False", ini)
        cPB.INI_Write("Print", "Page Label", "True", ini)
        ' A second write to the same key replaces the value, so "True" is read back.
        cPB.INI_Write("Print", "Charge", "True", ini)
        ' The default "x" is used only when the key is missing; here the key is found.
        Assert.Equal("True", cPB.INI_Read("Print", "Charge", ini, "x"))
        Assert.Equal("True", cPB.INI_Read("Print", "Page Label", ini))
        Assert.Equal("dflt", cPB.INI_Read("Print", "Surface Color", ini, "dflt"))
    End Sub

    <Fact>
    Public Sub IniPath_IsTheNameUnderLanleVelInCommonApplicationData()
        ' The folder and file name are joined with "\" on every platform.
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\LanleVel\Panel.ini", cPB.iniPath("Panel"))
    End Sub

    <Fact>
    Public Sub FindPartNumberFull_PutsTheWidthInPlaceOfXX()
        ' The "xx" in the part number is replaced by the width: "ab-xx-9" with 36 becomes
        ' "ab-36-9".
        Assert.Equal("ab-36-9", cPB.FindPartNumber_Full("ab-xx-9", "36"))
        ' A part number with no "xx" comes back unchanged.
        Assert.Equal("PN-100", cPB.FindPartNumber_Full("PN-100", "36"))
    End Sub

    <Fact>
    Public Sub FindACADColor_GivesTheNearestColourIndex()
        Dim clr As New cACADColor
        ' SetACADColors is called before any lookup, to fill the colours that FindACAD_Color
        ' searches.
        clr.SetACADColors()
        Assert.Equal("1", clr.FindACAD_Color(Color.Red))
        Assert.Equal("7", clr.FindACAD_Color(Color.White))
        ' The colour has no exact match in the table, and index "20" is the nearest one.
        Assert.Equal("20", clr.FindACAD_Color(Color.FromArgb(255, 63, 0)))
        Assert.Equal("250", clr.FindACAD_Color(Color.FromArgb(50, 52, 51)))
    End Sub

End Class
