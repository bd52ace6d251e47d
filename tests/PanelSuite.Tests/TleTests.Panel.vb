Imports Xunit
Imports ZenneRex

''' <summary>
''' The TLE designer's base frames, add-on removal, panel pop-up and Options menu, View menu and
''' toolbar with their INI read-back, and the Flattened / Panel Matrix switch.
''' </summary>
Partial Public Class TleTests

    Private Shared Function PanelIni(ByVal key As String) As String
        Return ZenneRex.mDeclare.cPB.INI_Read("Options", key, ZenneRex.mDeclare.strPathINI, "")
    End Function

    ''' <summary>Stacks the add-on of frame as the pointer does: over it, then a press.</summary>
    Private Shared Sub PanelStack(ByVal f As frmPanelBuilder, ByVal frame As PictureBox)
        Mouse(f, "Ex_AddFrame_MouseMove", frame, MouseButtons.None)
        Mouse(f, "Ex_AddFrame_MouseDown", frame)
    End Sub

    ''' <summary>Runs call_ while the panel option window is answered: pick checks its buttons, then OK.</summary>
    Private Shared Sub PanelOptions(ByVal pick As String(), ByVal call_ As Action)
        Answering(Function(d)
                      If d.Name <> "frmOptionsPanel" Then Return False
                      For Each name As String In pick
                          CType(d.Controls.Find(name, True)(0), RadioButton).Checked = True
                      Next
                      CType(d.Controls.Find("btnOK", True)(0), Button).PerformClick()
                      Return True
                  End Function, call_)
    End Sub

    <Fact>
    Public Sub Panel_BaseFrames_SetTypeAndHeight_AndNameTheType()
        Dim f As frmPanelBuilder = OpenDesigner("Frames")
        Try
            Dim frames As Object()() = {
                New Object() {"Ex_Segmented_MouseDown", f.Ex_Segmented4, cTLE_EuroPanel.PanelTypes.Segmented, "76", "MKPUC080xx"},
                New Object() {"Ex_SegmentedRail_MouseDown", f.Ex_SegmentedRail5, cTLE_EuroPanel.PanelTypes.SegmentedRail, "152", "MKPUL150xx"},
                New Object() {"Ex_Semi_Segmented_MouseDown", f.Ex_Semi_Segmented3, cTLE_EuroPanel.PanelTypes.Semi_Segmented, "167", "MKPUS170xx"}}
            For Each fr As Object() In frames
                Mouse(f, CStr(fr(0)), CType(fr(1), Control))
                Assert.Equal(fr(2), ZenneRex.mDeclare.cPanel(0).Type)
                Assert.Equal(CStr(fr(3)), ZenneRex.mDeclare.cPanel(0).pHeightSTR)
                Assert.Equal(CStr(fr(4)), ZenneRex.mDeclare.cPanel(0).PartNumber)
                Assert.Equal(CStr(fr(3)), f.lblTotalHeight.Text)
                Assert.Equal(CStr(fr(3)), f.cboTypes.Text)
                Assert.True(f.OutsidePanel_0.Visible)
            Next
            CallPrivate(f, "Ex_Door_Click", f.Ex_Door, EventArgs.Empty)
            With ZenneRex.mDeclare.cPanel(0)
                Assert.Equal(cTLE_EuroPanel.PanelTypes.Door, .Type)
                Assert.Equal("206", f.cboTypes.Text)
                Assert.Equal(cTLE_EuroPanel.PanelFrameStyles.None, .panelFrameStyle)
            End With
            Assert.True(f.lblDoorSwing.Visible)
            ' The type-name list: the total height with a letter A to Z.
            CallPrivate(f, "cboTypes_DropDown", f.cboTypes, EventArgs.Empty)
            Assert.Equal(26, f.cboTypes.Items.Count)
            Assert.Equal("206Z", f.cboTypes.Items(25))
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Panel_RemovesTheTopAddOn_ThenAll_AndStacksAgainAboveA38()
        Dim f As frmPanelBuilder = OpenDesigner("AddOns")
        Try
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard2)
            PanelStack(f, f.Ex_AddFrame_40)
            PanelStack(f, f.Ex_AddFrame_60)
            Assert.Equal("229", f.cboTypes.Text)
            ' Nothing goes above the 61 Add-On.
            PanelStack(f, f.Ex_AddFrame_40)
            Assert.Equal(2, ZenneRex.mDeclare.cPanel(0).StackOnCount)
            ' The pop-up's Remove Top takes the 61 off; the 38 left takes another.
            f.mnuCRemoveTop.PerformClick()
            Assert.Equal(1, ZenneRex.mDeclare.cPanel(0).StackOnCount)
            Assert.Equal("0", f.lblAddOnNumber60.Text)
            Assert.Equal("168", f.cboTypes.Text)
            PanelStack(f, f.Ex_AddFrame_40)
            Assert.Equal(2, ZenneRex.mDeclare.cPanel(0).StackOnCount)
            ' The Options menu's Remove All.
            f.mnuRemoveAll.PerformClick()
            Assert.Equal(0, ZenneRex.mDeclare.cPanel(0).StackOnCount)
            Assert.Equal("130", f.lblTotalHeight.Text)
            Assert.Equal("0", f.lblAddOnNumber40.Text)
            Assert.False(f.OutsidePanel_1.Visible)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Panel_PopUpAndOptionsMenu_SetFrameDoorPropertiesAndClear()
        Dim f As frmPanelBuilder = OpenDesigner("Options")
        Try
            ' Options menu before any frame: a message, no window.
            Dim said As String = ""
            Answering(Function(m)
                          If m Is f Then Return False
                          said &= m.Name
                          Return Click(m, "OK")
                      End Function, Sub() f.mnuPanelOptions.PerformClick())
            Assert.DoesNotContain("frmOptionsPanel", said)
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0)
            ' The pop-up's Panel Options: the frame style, priced from the catalogue.
            PanelOptions({"optConventional"}, Sub() f.mnuCPanel.PerformClick())
            With ZenneRex.mDeclare.cPanel(0)
                Assert.Equal(cTLE_EuroPanel.PanelFrameStyles.W, .panelFrameStyle)
                Assert.Equal("MKPWT090xx", .PartNumber)
                Assert.Equal("Standard Panel Frame 91h x 90w", .sifData.PD)
            End With
            ' The Options menu's Panel Options: top trim and system too.
            PanelOptions({"optTopTrimNone", "optSLE"}, Sub() f.mnuPanelOptions.PerformClick())
            Assert.Equal(cTLE_EuroPanel.PanelTopTrim.N, ZenneRex.mDeclare.cPanel(0).TopTrim)
            Assert.Equal("SLE", ZenneRex.mDeclare.CatalogCode)
            ' Properties and the Catalog View of the frame.
            f.mnuCProperties.PerformClick()
            Assert.IsType(Of cPanelFrameProperty)(f.PropertyGrid.SelectedObject)
            f.mnuCatalogView_Panel.PerformClick()
            Assert.True(ZenneRex.mDeclare.cPanel(0).FrameON_Counter > 0)
            ' A door, with the option window that OK left on for a new frame: handle and swing.
            Assert.True(ZenneRex.mDeclare.ShowOptionWindow)
            PanelOptions({"optRight", "optBall"}, Sub() CallPrivate(f, "Ex_Door_Click", f.Ex_Door, EventArgs.Empty))
            Assert.Equal(cTLE_EuroPanel.DoorHandles.Ball, ZenneRex.mDeclare.cPanel(0).DoorHandle)
            Assert.Equal("R", f.lblDoorSwing.Text)
            ' The door's stored top trim outlasts an OK without changes.
            ZenneRex.mDeclare.cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.W
            PanelOptions({}, Sub() f.mnuPanelOptions.PerformClick())
            Assert.Equal(cTLE_EuroPanel.PanelTopTrim.W, ZenneRex.mDeclare.cPanel(0).TopTrim)
            f.mnuCClearAll.PerformClick()
            Assert.Equal(cTLE_EuroPanel.PanelTypes.PT_None, ZenneRex.mDeclare.cPanel(0).Type)
            Assert.Equal("000", f.lblTotalHeight.Text)
            ' A type file that cannot be opened leaves the option window on for the next frame.
            Assert.True(ZenneRex.mDeclare.ShowOptionWindow)
            Answering(Function(m) m IsNot f AndAlso Click(m, "OK"), Sub() CallPrivate(f, "Load_PTY", IO.Path.Combine(root, "None.pty")))
            Assert.True(ZenneRex.mDeclare.ShowOptionWindow)
        Finally
            ZenneRex.mDeclare.CatalogCode = "ELE"
            ZenneRex.mDeclare.PrePanelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Panel_MatchesSides_ClearsElements_SetsSifTags_ShowsPathAndAbout()
        Dim f As frmPanelBuilder = OpenDesigner("Match")
        Try
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0)
            Mouse(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic2)
            Cursor.Position = f.OutsidePanel_0.PointToScreen(New Point(5, f.OutsidePanel_0.Height - 30))
            For k As Integer = 1 To 3
                Mouse(f, "Wood_MouseMove", f.Ex_Acoustic2)
            Next
            Mouse(f, "Wood_MouseUp", f.Ex_Acoustic2)
            ' Match Inside to Outside: the inside gets a copy of the outside tile.
            f.mnuCMatch.PerformClick()
            Dim inside = ZenneRex.mDeclare.cTile.Where(Function(t) t.Placed AndAlso t.PanelLocation = TormeNex.PanelLocations.PanelInside).ToList()
            Assert.Single(inside)
            Assert.Equal("MKES030xx", inside(0).PartNumber)
            f.mnuCClearAllElements.PerformClick()
            Assert.DoesNotContain(ZenneRex.mDeclare.cTile, Function(t) t.Placed)
            ' SIF Tag 2 from its input box, Tag 4 and Tag 5 kept in the INI.
            Answering(Function(m)
                          If m Is f Then Return False
                          Dim t As TextBox = m.Controls.OfType(Of TextBox)().FirstOrDefault()
                          If t IsNot Nothing Then t.Text = "ROOM 12"
                          Return Click(m, "OK")
                      End Function, Sub() f.mnuSIFTAG2.PerformClick())
            Assert.Equal("ROOM 12", CType(f.PropertyGrid.SelectedObject, cPanelFrameProperty).Tag2)
            Dim tag4 As Boolean = f.mnuSIFTag4.Checked
            f.mnuSIFTag4.PerformClick()
            Assert.Equal(CStr(Not tag4), PanelIni("TAG 4"))
            f.mnuSIFTag4.PerformClick()
            f.mnuSIFTag5SideLevel.PerformClick()
            Assert.Equal("False", PanelIni("TAG 5 Is Color"))
            f.mnuSIFTag5Color.PerformClick()
            Assert.Equal("True", PanelIni("TAG 5 Is Color"))
            ' Path shows the project explorer and About the library's splash until it is closed.
            Dim shown As String = ""
            Answering(Function(m)
                          If m Is f Then Return False
                          shown &= m.Name & " "
                          m.Close()
                          Return True
                      End Function, Sub()
                                        f.mnuPath.PerformClick()
                                        f.mnuAbout.PerformClick()
                                    End Sub)
            Assert.Equal("frmProjectExplorer frmSplash ", shown)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Panel_ViewOptions_AreSavedAndReadBackAtTheNextStart()
        Dim f As frmPanelBuilder = OpenDesigner("View")
        Dim pn As Boolean = f.mnuPN.Checked
        Dim catalog As Boolean = f.btCatalogView.Checked
        Try
            f.mnuPN.PerformClick()
            f.mnuGraphic.PerformClick()
            f.mnuStatusbar.PerformClick()
            f.mnuOnTop.PerformClick()
            f.mnuShowTip.PerformClick()
            ToolClick(f.btCatalogView)
            Assert.Equal(CStr(Not pn), PanelIni("Part Number"))
            Assert.Equal(CStr(Not catalog), PanelIni("Catalog View"))
        Finally
            Done(f)
        End Try
        Dim statusBar As Boolean = CBool(PanelIni("Status Bar"))
        f = OpenDesigner("View")
        Try
            Assert.Equal(Not pn, f.mnuPN.Checked)
            Assert.Equal(statusBar, f.mnuStatusbar.Checked)
            Assert.Equal(statusBar, f.StatusBar.Visible)
            Assert.Equal(CBool(PanelIni("Always On Top")), f.TopMost)
            Assert.Equal(CBool(PanelIni("Show Tip")), f.ToolTip.Active)
            Assert.Equal(Not catalog, f.btCatalogView.Checked)
            ' The toolbar's buttons, by their Tag, put each option back.
            For Each b As ToolStripItem In {f.btPN, f.btGraphic, f.btStatus, f.btOnTop, f.btToolTip, f.btCatalogView}
                ToolClick(b)
            Next
            Assert.Equal(pn, f.mnuPN.Checked)
            Assert.Equal(Not statusBar, f.StatusBar.Visible)
            Assert.Equal(catalog, f.btCatalogView.Checked)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Panel_FormatSwitch_SetsTheBareFrameOption_AndTheIni_WhichAFrameKeeps()
        Dim f As frmPanelBuilder = OpenDesigner("Format")
        Try
            f.mnuFlattened.PerformClick()
            Assert.Equal("True", PanelIni("Flattened"))
            ' A frame picked later keeps the format (it once turned the INI to Panel Matrix).
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0)
            PanelOptions({"optConventional"}, Sub() f.mnuCPanel.PerformClick())
            Assert.Equal("True", PanelIni("Flattened"))
            Assert.True(ZenneRex.mDeclare.cPanel(0).Flattened)
            Assert.Equal("BF", ZenneRex.mDeclare.cPanel(0).sifData.ONs(1, 1))
            ' Panel Matrix, once confirmed: the Bare Frame option takes the type name.
            Answering(Function(m) m IsNot f AndAlso Click(m, "Yes"), Sub() f.mnuPanelMatrix.PerformClick())
            Assert.Equal("False", PanelIni("Flattened"))
            Assert.Equal("Panel Matrix", f.stbFormate.Text)
            Assert.Equal("91", ZenneRex.mDeclare.cPanel(0).sifData.ONs(1, 1))
            f.mnuFlattened.PerformClick()
            Assert.Equal("BF", ZenneRex.mDeclare.cPanel(0).sifData.ONs(1, 1))
            Assert.Equal("True", PanelIni("Flattened"))
        Finally
            ZenneRex.mDeclare.PrePanelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
            Done(f)
        End Try
    End Sub
End Class
