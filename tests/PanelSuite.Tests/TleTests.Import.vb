Imports System.IO
Imports System.Reflection
Imports Xunit
Imports ZenneRex

''' <summary>
''' 002_ZenneRex: the designer's Import menu (Order Entry SIF, Project PTY, Xpress DB), each through
''' its own file or folder dialog and the type list of frmImporting.
''' </summary>
Partial Public Class TleTests

    ''' <summary>
    ''' Runs an import: the file dialog titled title gets file (the folder dialog, the folder named
    ''' file in the tests' folder), frmImporting ticks all its types;
    ''' any other window is answered OK and its text returned.
    ''' </summary>
    Private Shared Function Importing(ByVal title As String, ByVal file As String, ByVal call_ As Action) As String
        Dim said As String = ""
        Answering(Function(d)
                      If FilePick(d, title, file) Then Return True
                      Dim tree As TreeView = AllControls(d).OfType(Of TreeView)().FirstOrDefault()
                      If tree IsNot Nothing Then
                          ' The folder dialog's pick (Mono's tree holds the dialog it picks for).
                          Dim dialog As Object = tree.GetType().GetField("parentDialog", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tree)
                          CType(dialog, FolderBrowserDialog).SelectedPath = Path.Combine(root, file)
                          Return Click(d, "OK")
                      End If
                      If d.Name = "frmImporting" Then
                          Click(d, "Select All")
                          Return Click(d, "Import")
                      End If
                      If TypeOf d Is frmPanelBuilder Then Return False
                      ' The panel options each imported base frame shows, taken as they are.
                      If d.Name = "frmOptionsPanel" Then
                          CType(d.Controls.Find("btnOK", True)(0), Button).PerformClick()
                          Return True
                      End If
                      said &= d.Text & ": " & String.Join(" ", d.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & vbLf
                      Return Click(d, "OK")
                  End Function, call_)
        Return said
    End Function

    <Fact>
    Public Sub Import_OrderEntrySif_BuildsAndSavesEachType()
        Dim prj As String = Path.Combine(root, "SifIn.prj")
        Dim sif As String = Path.Combine(root, "ORDER.sif")
        Dim f As frmPanelBuilder = OpenDesigner("SifIn")
        File.WriteAllLines(sif, {"GR=TYPES",
            "TP=TYPE", "TPN=IMP130", "TPD=Imported 130 panel", "TMC=ELE", "TFR=2", "THT=130", "TTH=168",
            "IT=ITEM", "ITP=MKES30", "ITD=Acoustic", "IOR=0", "ISD=0", "IHT=30",
            "ISL=0", "IOG=Fabric", "ION=A1", "IOD=Blue", "IOP=0", "END=IT",
            "IT=ITEM", "ITP=MKEWD30", "ITD=Wood", "IOR=0", "ISD=1", "IHT=30",
            "ISL=0", "IOG=Veneer", "ION=??", "IOD=", "IOP=0", "IOG=Edge", "ION=E1", "IOD=Oak", "IOP=0", "END=IT",
            "IT=ITEM", "ITP=KPOW04", "ITD=Add-on 38", "IOR=1", "ISD=2", "IHT=38",
            "ISL=0", "IOG=Finish", "ION=G2", "IOD=Grey", "IOP=0", "END=IT",
            "IT=ITEM", "ITP=KTRXX", "IOR=2", "ISD=2", "IHT=4.00", "ITD=Metal Top Trim",
            "ISL=0", "IOG=Trim Finish", "ION=TB", "IOD=Trim Black", "IOP=0", "END=IT",
            "END=TP",
            "PN=MKPUT13009", "PD=Standard Panel Frame", "PL=212.00", "WT=10",
            "OSL=0", "OG=Panel Type", "ON=PT1", "OD=Bare Frame", "OP=0",
            "OSL=0", "OG=Finish", "ON=F1", "OD=Grey", "OP=0", "TK=1",
            "END=GR"})
        Try
            ' With the option window (top trim Metal), then without it (no top trim).
            ZenneRex.mDeclare.ShowOptionWindow = True
            Assert.Equal("", Importing("Select sif file for importing", sif, Sub() f.mnuImport_SIF.PerformClick()))
            With ZenneRex.mDeclare.cPanel(0)
                Assert.Equal(cTLE_EuroPanel.PanelTypes.Standard, .Type)
                Assert.Equal("MKPUT130xx", .PartNumber)
                Assert.Equal("PT1 F1 ", .FrameOptions)
                Assert.Equal("TB", .TopTrimOption.ONs(1, 1))
            End With
            Assert.Equal("MKPOW040xx", ZenneRex.mDeclare.cPanel(1).PartNumber)
            Assert.Equal("Add-on 38", ZenneRex.mDeclare.cPanel(1).sifData.PD)
            Assert.Equal("G2", ZenneRex.mDeclare.cPanel(1).sifData.ONs(1, 1))
            ' Panel Matrix names the bare frame after the type; Flattened gives the imported number back.
            CallPrivate(f, "SetFormatSwitch", False)
            Assert.Equal("IMP130", ZenneRex.mDeclare.cPanel(0).sifData.ONs(1, 1))
            CallPrivate(f, "SetFormatSwitch", True)
            Assert.Equal("PT1", ZenneRex.mDeclare.cPanel(0).sifData.ONs(1, 1))
            CallPrivate(f, "SetFormatSwitch", False)
            ' Each item is set up on the tile it was read into.
            With ZenneRex.mDeclare.cTile(0)
                Assert.Equal(TormeNex.TileTypes.Acoustic, .Type)
                Assert.Equal(TormeNex.PanelLocations.PanelOutside, .PanelLocation)
                Assert.Equal("A1", .sifData.ONs(1, 1))
            End With
            Assert.Equal(TormeNex.TileTypes.Wood, ZenneRex.mDeclare.cTile(1).Type)
            Assert.Equal(TormeNex.PanelLocations.PanelInside, ZenneRex.mDeclare.cTile(1).PanelLocation)
            ' An unset option ahead of a set one leaves the item incomplete.
            Assert.False(ZenneRex.mDeclare.cTile(1).Complete)
            Assert.True(ZenneRex.mDeclare.cTile(0).Complete)
            Assert.Equal("168", f.lblTotalHeight.Text)
            Assert.Equal({"IMP130.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
            Dim pty As String() = File.ReadAllLines(Path.Combine(prj, "IMP130.pty"))
            Assert.Contains("Total Height=168", pty)
            ' The order lines hold the imported top trim finish, not the option window's default.
            Dim lines As String() = File.ReadAllLines(Path.Combine(prj, "SIFFILES", "90IMP130.sif"))
            Assert.Contains("ON=TB", lines)
            Assert.DoesNotContain("ON=TS", lines)
            ZenneRex.mDeclare.ShowOptionWindow = False
            Assert.Contains("already exists", Importing("Select sif file for importing", sif, Sub() f.mnuImport_SIF.PerformClick()))
            Assert.Equal(cTLE_EuroPanel.PanelTopTrim.N, ZenneRex.mDeclare.cPanel(0).TopTrim)
            Assert.Equal("168", f.lblTotalHeight.Text)
            ' The SIF readers let go of the file: it can be written again at once.
            Assert.True(ZenneRex.mImportTEKSIF.TypeExist(sif) And ZenneRex.mImportTEKSIF.ToptrimExist(sif, "IMP130"))
            File.AppendAllText(sif, "")
        Finally
            ZenneRex.mDeclare.ShowOptionWindow = False
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Import_OrderEntrySif_ReadsTfr4AsNonSymmetric()
        Dim sif As String = Path.Combine(root, "TFR4.sif")
        Dim f As frmPanelBuilder = OpenDesigner("SifTfr4")
        File.WriteAllLines(sif, {"GR=TYPES",
            "TP=TYPE", "TPN=IMP38", "TPD=Imported 38 add-on", "TMC=ELE", "TFR=4", "THT=38", "TTH=38",
            "END=TP", "END=GR"})
        Try
            Assert.Equal("", Importing("Select sif file for importing", sif, Sub() f.mnuImport_SIF.PerformClick()))
            ' TFR 4 is the code the designer writes for a non-symmetric add-on without KP_080.
            Assert.Equal(cTLE_EuroPanel.PanelTypes.Non_Symmetric, ZenneRex.mDeclare.cPanel(1).Type)
            Assert.Equal("4", ZenneRex.mDeclare.cPanel(1).TFR)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Import_ProjectPty_CopiesTheTypesOfAnotherProject()
        ' A type of another project, as its designer saves it.
        Dim f As frmPanelBuilder = OpenDesigner("PtySrc")
        Try
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard2)
            Mouse(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame_40, MouseButtons.None)
            Mouse(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_40)
            f.cboTypes.Text = "P168"
            Assert.True(CType(CallPrivate(f, "SaveFiles", True), Boolean))
        Finally
            Done(f)
        End Try
        Dim prj As String = Path.Combine(root, "PtyDest.prj")
        f = OpenDesigner("PtyDest")
        Try
            Assert.Equal("", Importing("", "PtySrc.prj", Sub() f.mnuImport_Project.PerformClick()))
            Assert.Equal({"P168.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
            Assert.Contains("Total Height=168", File.ReadAllLines(Path.Combine(prj, "P168.pty")))
            Assert.True(File.Exists(Path.Combine(prj, "SIFFILES", "90P168.sif")))
            Assert.Equal("MKPOW040xx", ZenneRex.mDeclare.cPanel(1).PartNumber)
            Assert.Equal("168", f.lblTotalHeight.Text)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Import_XpressDb_RefusesOtherFiles_AndTellsWhenTheDatabaseCannotBeRead()
        Dim f As frmPanelBuilder = OpenDesigner("Xpress")
        Try
            Dim other As String = Path.Combine(root, "Types.txt")
            Dim mdb As String = Path.Combine(root, "Types.mdb")
            File.WriteAllText(other, "")
            File.WriteAllText(mdb, "")
            Dim title As String = "Open mdb file for importing panel types"
            Assert.Equal("", Importing(title, other, Sub() f.mnuImport_Express.PerformClick()))
            Assert.Null(ZenneRex.mDeclare.importFileName)
            ' An .mdb is taken and its folder kept for the next time; with no Jet engine here its
            ' reading fails, which is told, and nothing is imported.
            Assert.StartsWith(ZenneRex.mDeclare.STITLE & ":", Importing(title, mdb, Sub() f.mnuImport_Express.PerformClick()))
            Assert.Equal(root.Replace(Path.DirectorySeparatorChar, "\"c), ZenneRex.mDeclare.strTheMDBPath)
            Assert.Equal(-1, ZenneRex.mDeclare.ImportPanelTypeIndex)
            Assert.Equal(0, f.lstTypesList.Items.Count)
        Finally
            Done(f)
        End Try
    End Sub
End Class
