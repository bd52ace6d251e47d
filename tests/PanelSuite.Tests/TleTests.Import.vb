Imports System.IO
Imports Xunit
Imports ZenneRex

''' <summary>
''' 002_ZenneRex: the designer's Import menu (Order Entry SIF, Project PTY, Xpress DB), each through
''' its own file or folder dialog and the type list of frmImporting.
''' </summary>
Partial Public Class TleTests

    ''' <summary>Types name into a file dialog's name box and opens it.</summary>
    Private Shared Function ImportPick(ByVal d As Form, ByVal name As String) As Boolean
        Dim all As New List(Of Control)
        Dim walk As Action(Of Control) = Sub(c)
                                             all.Add(c)
                                             For Each k As Control In c.Controls : walk(k) : Next
                                         End Sub
        walk(d)
        all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = name
        all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
        Return True
    End Function

    ''' <summary>
    ''' Runs an import: the file dialog titled title gets file, frmImporting ticks all its types;
    ''' any other window is answered OK and its text returned.
    ''' </summary>
    Private Shared Function Importing(ByVal title As String, ByVal file As String, ByVal call_ As Action) As String
        Dim said As String = ""
        Dim listed As String = ""
        Answering(Function(d)
                      If d.Text = title Then Return ImportPick(d, file)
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
            "IT=ITEM", "ITP=MKEWD30", "ITD=Wood", "IOR=0", "ISD=1", "IHT=30", "END=IT",
            "IT=ITEM", "ITP=KPOW04", "ITD=Add-on 38", "IOR=1", "ISD=2", "IHT=38",
            "ISL=0", "IOG=Finish", "ION=G2", "IOD=Grey", "IOP=0", "END=IT",
            "IT=ITEM", "ITP=KTRXX", "IOR=2", "ISD=2", "IHT=4.00", "ITD=Metal Top Trim",
            "ISL=0", "IOG=Colour", "ION=T1", "IOD=Silver", "IOP=0", "END=IT",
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
                Assert.Equal("T1", .TopTrimOption.ONs(1, 1))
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
            Assert.Equal("168", f.lblTotalHeight.Text)
            Assert.Equal({"IMP130.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
            Dim pty As String() = File.ReadAllLines(Path.Combine(prj, "IMP130.pty"))
            Assert.Contains("Total Height=168", pty)
            ZenneRex.mDeclare.ShowOptionWindow = False
            Assert.Contains("already exists", Importing("Select sif file for importing", sif, Sub() f.mnuImport_SIF.PerformClick()))
            Assert.Equal(cTLE_EuroPanel.PanelTopTrim.N, ZenneRex.mDeclare.cPanel(0).TopTrim)
            Assert.Equal("168", f.lblTotalHeight.Text)
        Finally
            ZenneRex.mDeclare.ShowOptionWindow = False
            Done(f)
        End Try
    End Sub
End Class
