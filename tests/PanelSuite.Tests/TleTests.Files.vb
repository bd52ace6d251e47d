Imports System.IO
Imports System.Reflection
Imports Xunit
Imports ZenneRex

''' <summary>
''' 002_ZenneRex: the TLE designer's files and print jobs: opening a type
''' from the File menu and the type list, Save / Save As with the replace prompt, the special and
''' Flattened branches of the save, print and print preview, and the type list's toolbar.
''' </summary>
Partial Public Class TleTests

    ''' <summary>A 91 standard frame, saved from the toolbar as type 91 of a new project.</summary>
    Private Shared Function FilesSavedType(ByVal name As String) As frmPanelBuilder
        Dim f As frmPanelBuilder = OpenDesigner(name)
        Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0)
        ' Nothing is to be answered here; Answering only keeps a stray window from hanging the run.
        Answering(Function(d) False, Sub() ToolClick(f.btSave))
        Return f
    End Function

    ''' <summary>Answers the file dialog titled title with the file name, once: a question it asks then is answered in turn.</summary>
    Private Shared Function FilesPick(ByVal d As Form, ByVal title As String, ByVal file As String) As Boolean
        If d.Text <> title OrElse filesPicked.Contains(d) Then Return False
        Dim all As List(Of Control) = AllControls(d)
        Dim name As ComboBox = all.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
        If name Is Nothing Then Return False
        filesPicked.Add(d)
        name.Text = file
        Dim ok As Button = all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = title.Split(" "c)(0))
        ' Clicked once this tick is over: a question the dialog asks then gets its own ticks.
        d.BeginInvoke(New Action(AddressOf ok.PerformClick))
        Return True
    End Function

    ''' <summary>File dialogs already answered: each is answered once.</summary>
    Private Shared filesPicked As New HashSet(Of Form)

    ''' <summary>Closes the preview window once it has drawn its first page, noting "type of count".</summary>
    Private Shared Function FilesPreview(ByVal d As Form, ByVal seen As List(Of String)) As Boolean
        If Not PreviewReady(d) Then Return False
        seen.Add(d.Controls.Find("lblPanelType", True)(0).Text & " of " & d.Controls.Find("lblN", True)(0).Text)
        d.Close()
        Return True
    End Function

    <Fact>
    Public Sub OpenType_FromTheMenuAndTheTypeList_RefusesAPtyOfAnotherProgram()
        Dim prj As String = Path.Combine(root, "Opening.prj")
        Dim f As frmPanelBuilder = FilesSavedType("Opening")
        Try
            File.WriteAllLines(Path.Combine(prj, "Other.pty"), {"[PanelBuilder Info]", "Name=Another program", "Panel Type=Other"})
            f.mnuNew.PerformClick()
            Assert.Equal("000", f.lblTotalHeight.Text)
            Dim said As String = ""
            Answering(Function(d)
                          If FilesPick(d, "Open PTY File", "Other.pty") Then Return True
                          If d Is f OrElse Not Click(d, "OK") Then Return False
                          said &= d.Text
                          Return True
                      End Function, Sub() f.mnuOpen.PerformClick())
            Assert.Equal("  Invalid File", said)
            Assert.False(f.OutsidePanel_0.Visible)
            Answering(Function(d) FilesPick(d, "Open PTY File", "91.pty"), Sub() f.mnuOpen.PerformClick())
            Assert.Equal("91", f.lblTotalHeight.Text)
            Assert.Equal("91", ZenneRex.mDeclare.strPanelTypeName)
            ' Enter on the list opens the selected type.
            f.mnuNew.PerformClick()
            f.lstTypesList.SelectedIndex = 0
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.lstTypesList, {New KeyEventArgs(Keys.Enter)})
            Assert.Equal("91", f.lblTotalHeight.Text)
            Assert.True(f.OutsidePanel_0.Visible)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAs_NamesTheTypeAfterTheFile_AndOntoAnExistingTypeAsksToReplaceIt()
        Dim prj As String = Path.Combine(root, "SavingAs.prj")
        Dim f As frmPanelBuilder = OpenDesigner("SavingAs")
        Try
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0)
            ' The pointer on its way to the menu crosses the catalogue, which folds the type list.
            CallPrivate(f, "pnlGroup_MouseEnter", f.pnlGroup, EventArgs.Empty)
            f.mnuSave.PerformClick()
            Assert.Equal({"91.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
            Answering(Function(d) FilesPick(d, "Save As", "Lobby.pty"), Sub() f.mnuSaveAs.PerformClick())
            Assert.Equal("Lobby", f.cboTypes.Text)
            Assert.Contains("Panel Type=Lobby", File.ReadAllLines(Path.Combine(prj, "Lobby.pty")))
            Assert.True(File.Exists(Path.Combine(prj, "SIFFILES", "90Lobby.sif")))
            Assert.True(File.Exists(Path.Combine(prj, "3DSYM", "Lobby.msb")))
            ' A 106 frame saved over type 91: the dialog's own question, then the program's.
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard4)
            Dim asked As Boolean
            Answering(Function(d)
                          If FilesPick(d, "Save As", "91.pty") Then Return True
                          If d.Name = "frmPrompt" Then
                              asked = True
                              CType(d.Controls.Find("optReplace", True)(0), RadioButton).Checked = True
                          ElseIf d Is f Then
                              Return False
                          End If
                          Return Click(d, "OK")
                      End Function, Sub() f.mnuSaveAs.PerformClick())
            Assert.True(asked)
            Dim pty As String() = File.ReadAllLines(Path.Combine(prj, "91.pty"))
            Assert.Contains("Panel Type=91", pty)
            Assert.Contains("Total Height=" & f.lblTotalHeight.Text, pty)
            Assert.NotEqual("91", f.lblTotalHeight.Text)
            Assert.Equal(2, f.lstTypesList.Items.Count)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Save_OfASpecialTile_WritesOneSpcSif_AndAFlattenedTypeNoTyp()
        Dim sif As String = Path.Combine(root, "Special.prj", "SIFFILES")
        Dim f As frmPanelBuilder = OpenDesigner("Special")
        Try
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0)
            Dim i As Integer = DropTileAt(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic2, f.OutsidePanel_0.Height - 30)
            ' The tile's right click, which opens its pop-up, makes it the current tile.
            ZenneRex.mTileInfo.IntcurrentTile = i
            SpecialTile(f, "85", "CR7")
            ' Flattened, as its menu sets it.
            CallPrivate(f, "SetFormatSwitch", True)
            ToolClick(f.btSave)
            Assert.Equal({"8591.sif"}, Directory.GetFiles(sif, "*.sif").Select(Function(p) Path.GetFileName(p)).ToArray())
            Assert.Contains("MC=SPC", File.ReadAllLines(Path.Combine(sif, "8591.sif")))
            Assert.Empty(Directory.GetFiles(sif, "*.typ"))
        Finally
            ' Back to Panel Matrix (kept in the INI) without the menu's question.
            CallPrivate(f, "SetFormatSwitch", False)
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Save_OfAn18InchOutsideTile_PutsTheTopTrimOfTheMsbAboveIt()
        Dim f As frmPanelBuilder = OpenDesigner("Trim45")
        Dim catalog As Boolean = f.btCatalogView.Checked
        Try
            ' A conventional 91 frame with a metal top trim takes any tile that lies on it; with the
            ' catalogue view off the 45 tile is placed without a catalogue look-up.
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0)
            PanelOptions({"optConventional", "optTopTrimMetal"}, Sub() f.mnuPanelOptions.PerformClick())
            If catalog Then ToolClick(f.btCatalogView)
            Dim i As Integer = DropTileAt(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic14, 30)
            Assert.True(ZenneRex.mDeclare.cTile(i).Placed)
            ToolClick(f.btSave)
            ' The 3D top trim sits on the 18" (457.2 mm) tile, then 127 and 27.5 higher.
            Assert.Contains("IP=0,0,611.7", File.ReadAllLines(Path.Combine(root, "Trim45.prj", "3DSYM", "91.msb")))
        Finally
            If f.btCatalogView.Checked <> catalog Then ToolClick(f.btCatalogView)
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub PrintAndPreview_ShowTheSavedTypeInThePreviewWindow()
        Dim f As frmPanelBuilder = FilesSavedType("Printing")
        Try
            Dim seen As New List(Of String)
            Answering(Function(d) FilesPreview(d, seen), Sub() f.mnuPreviewPanelType.PerformClick())
            Assert.Equal("91 of 1", seen(0))
            Assert.True(f.Visible)
            ' Print asks which types, then shows them in the preview, from which a printer prints.
            seen.Clear()
            Answering(Function(d)
                          If d.Name = "frmPrintSelection" Then Return Click(d, "Check All") And Click(d, "OK")
                          Return FilesPreview(d, seen)
                      End Function, Sub() f.mnuPrint.PerformClick())
            Assert.Equal("91 of 1", seen(0))
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub TypeListToolbar_SelectsAndPreviewsAll_OpensOne_AndDeletesTheOpenType()
        Dim prj As String = Path.Combine(root, "Listing.prj")
        Dim f As frmPanelBuilder = FilesSavedType("Listing")
        Try
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard4)
            ToolClick(f.btnSavePanelType)
            ToolClick(f.ToolStripButton6)
            Assert.Equal(2, f.lstTypesList.SelectedItems.Count)
            Dim seen As New List(Of String)
            Answering(Function(d) FilesPreview(d, seen), Sub() ToolClick(f.btnPreviewPanelType))
            Assert.Equal("91 of 2", seen(0))
            f.lstTypesList.ClearSelected()
            f.lstTypesList.SetSelected(0, True)
            ToolClick(f.btnOpenPanelType)
            Assert.Equal("91", f.lblTotalHeight.Text)
            Answering(Function(d) d.Text = "  Confirm Delete" AndAlso Click(d, "Yes"), Sub() ToolClick(f.mnuDeleteType))
            Assert.Equal(1, f.lstTypesList.Items.Count)
            Assert.False(File.Exists(Path.Combine(prj, "91.pty")))
            Assert.Empty(Directory.GetFiles(Path.Combine(prj, "SIFFILES"), "*91.*"))
            Assert.False(f.OutsidePanel_0.Visible)
        Finally
            Done(f)
        End Try
    End Sub
End Class
