Imports System.Reflection
Imports Xunit
Imports ZenneRex

''' <summary>
''' 002_ZenneRex / 004_ProjectMelreRaEuro, the TLE designer's tiles: catalogue pages, every kind of
''' catalogue tile starting a drag, placed tiles moved and popped up, the tile pop-up's jobs,
''' Ctrl-click insert and the placement rules by tile height.
''' </summary>
Partial Public Class TleTests

    ''' <summary>A catalogue tile pressed as the user does: its own MouseDown event runs.</summary>
    Private Shared Sub PressCatalogueTile(ByVal c As Control)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        If TypeOf c Is TormeNex Then
            GetType(TormeNex).GetMethod("lnTop_MouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {c, e})
        Else
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
        End If
    End Sub

    ''' <summary>Drags a catalogue tile (grabbed at 5,5) onto the outside frame at y; its slot.</summary>
    Private Shared Function DropTileAt(ByVal f As frmPanelBuilder, ByVal handler As String, ByVal tile As Control, ByVal y As Integer) As Integer
        Mouse(f, handler, tile)
        Dim i As Integer = ZenneRex.mTileInfo.IntcurrentTile
        Cursor.Position = f.OutsidePanel_0.PointToScreen(New Point(5, y))
        For k As Integer = 1 To 3
            Mouse(f, "Wood_MouseMove", tile)
        Next
        Mouse(f, "Wood_MouseUp", tile)
        Return i
    End Function

    ''' <summary>Make Specials on the current tile, frmSpecials answered with a width and a customer request.</summary>
    Private Shared Sub SpecialTile(ByVal f As frmPanelBuilder, ByVal width As String, ByVal request As String)
        Answering(Function(d)
                      If d.Name <> "frmSpecials" Then Return False
                      d.Controls.Find("txtWidth", True)(0).Text = width
                      d.Controls.Find("txtcustomerRequest", True)(0).Text = request
                      Return Click(d, "btnOk")
                  End Function, Sub() f.mnuMakeSpecials.PerformClick())
    End Sub

    <Fact>
    Public Sub Tiles_PagesSwitch_EveryKindStartsADrag_APlacedTileMovesAndPopsUp()
        Dim f As frmPanelBuilder = OpenDesigner("Tiles")
        Try
            ' A page button brings its catalogue page to the front.
            f.TabG_9.Checked = True
            Assert.Equal(0, f.pnlGroup.Controls.GetChildIndex(f.Tab_Page9))
            ' Glazed, whiteboard, floor-flush and power tiles each start a new tile of their kind.
            For Each k As KeyValuePair(Of Control, TormeNex.TileTypes) In New Dictionary(Of Control, TormeNex.TileTypes) From {
                    {f.Ex_DoubleGlazedCorridor2, TormeNex.TileTypes.Double_Glazed_Corridor}, {f.Ex_Whiteboard2, TormeNex.TileTypes.Whiteboard},
                    {f.Ex_Acoustic_FloorFlush20, TormeNex.TileTypes.Acoustic_FloorFlush}, {f.Ex_WoodPower, TormeNex.TileTypes.Wood_PowerComm},
                    {f.Ex_ArchGlazedCorridor14, TormeNex.TileTypes.Architectural_Glazed_Corridor}}
                PressCatalogueTile(k.Key)
                Assert.Equal(k.Value, ZenneRex.mDeclare.cTile(ZenneRex.mTileInfo.IntcurrentTile).Type)
                ZenneRex.mTileInfo.ClearTile(ZenneRex.mTileInfo.IntcurrentTile)
            Next
            CallPrivate(f, "TileMouseUp", ZenneRex.mTileInfo.IntcurrentTile, False)

            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard2)
            Dim i As Integer = DropTileAt(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic2, f.OutsidePanel_0.Height - 40)
            Dim t As TormeNex = ZenneRex.mDeclare.cTile(i)
            Assert.True(t.Placed)
            ' Right-click: the pop-up shows the colour items of a fabric-coloured tile, not the glazing ones.
            CallPrivate(f, "cTile_MouseDown", t, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            Assert.Equal("mnuPopupTile", t.ContextMenuStrip.Name)
            Assert.True(f.mnuTileColor.Available)
            Assert.False(f.mnuGlazingFinish.Available)
            ' Left press, move and release take the tile to the inside face at its level.
            CallPrivate(f, "cTile_MouseDown", t, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Cursor.Position = f.InsidePanel_0.PointToScreen(New Point(5, f.InsidePanel_0.Height - 40))
            For k As Integer = 1 To 3
                CallPrivate(f, "cTile_MouseMove", t, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Next
            CallPrivate(f, "cTile_MouseUp", t, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.True(t.Placed)
            Assert.Equal(TormeNex.PanelLocations.PanelInside, t.PanelLocation)
            Assert.Equal(1S, t.Level)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub TilePopup_CatalogPropertiesColoursSpecialsPatternGlazingFinishAndDelete()
        Dim f As frmPanelBuilder = OpenDesigner("Popup")
        Try
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard2)
            Dim i As Integer = DropTileAt(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic2, f.OutsidePanel_0.Height - 40)
            Dim t As TormeNex = ZenneRex.mDeclare.cTile(i)
            CallPrivate(f, "cTile_MouseDown", t, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            ' The catalogue's options stay on the tile when it is looked up again.
            Dim options As String = t.TileOptions
            f.mnuCatalogView_Tile.PerformClick()
            Assert.True(t.TileON_Counter > 0)
            Assert.Equal(options, t.TileOptions)
            f.mnuTileProperties.PerformClick()
            Assert.IsType(Of cElementProperty)(f.PropertyGrid.SelectedObject)
            ' A Tag 2 typed into the grid is kept for the next element shown.
            Dim grid As GridItem = f.PropertyGrid.SelectedGridItem
            Do While grid.Parent IsNot Nothing
                grid = grid.Parent
            Loop
            Dim tag2 As GridItem = grid.GridItems.Cast(Of GridItem)().SelectMany(Function(c) c.GridItems.Cast(Of GridItem)()).First(Function(g) g.PropertyDescriptor IsNot Nothing AndAlso g.PropertyDescriptor.Name = "Tag2")
            tag2.PropertyDescriptor.SetValue(f.PropertyGrid.SelectedObject, "T2")
            GetType(PropertyGrid).GetMethod("OnPropertyValueChanged", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.PropertyGrid, {New PropertyValueChangedEventArgs(tag2, "")})
            Assert.Equal("T2", GetType(frmPanelBuilder).GetField("strsifTag2", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Static).GetValue(f))
            ' Tile to default and default to tile.
            f.picStatusBarColor.BackColor = Color.Red
            f.mnuTileToDefault.PerformClick()
            Assert.Equal(Color.Red, t.ButtonColor)
            f.picStatusBarColor.BackColor = Color.Blue
            f.mnuDefaultToTile.PerformClick()
            Assert.Equal(Color.Red, f.picStatusBarColor.BackColor)
            ' A special: a width and a customer request number.
            SpecialTile(f, "75", "CR1")
            Assert.True(t.Specials.special)
            Assert.Equal("75", t.Specials.sWidth)
            Assert.Equal("CR1", t.Specials.sCustomerRequest)
            f.mnuDeleteTile.PerformClick()
            Assert.False(t.Placed)

            ' An architectural tile's pattern (frmTileOptions) gives its part number; with the
            ' catalogue view off the tile is placed without a catalogue look-up.
            GetType(frmPanelBuilder).GetField("boolCatalogView", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, False)
            i = DropTileAt(f, "Ex_Architectural_MouseDown", f.Ex_Architectural3, 5)
            t = ZenneRex.mDeclare.cTile(i)
            Assert.True(t.Placed)
            Dim before As String = t.PartNumber
            CallPrivate(f, "cTile_MouseDown", t, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            Assert.True(f.mnuPattern.Available)
            Answering(Function(d)
                          If d.Name <> "frmTileOptions" Then Return False
                          d.Controls.Find("optLouvered", True).Cast(Of RadioButton)().Concat(d.Controls.Find("optLouveredSolo", True).Cast(Of RadioButton)()).First(Function(r) r.Visible).Checked = True
                          CType(d.Controls.Find("btnOK", True)(0), Button).PerformClick()
                          Return True
                      End Function, Sub() f.mnuPattern.PerformClick())
            Assert.NotEqual(before, t.PartNumber)

            ' In its place a glazed tile, with its back on the inside: its Glazing Finish goes to
            ' both, and still to the tile once the back is deleted.
            f.mnuDeleteTile.PerformClick()
            Answering(Function(d) d.Name = "frmTileOptions" AndAlso Click(d, "btnOK"), Sub() i = DropTileAt(f, "Ex_Glazed_MouseDown", f.Ex_Glazed3, 5))
            t = ZenneRex.mDeclare.cTile(i)
            Dim back As TormeNex = ZenneRex.mDeclare.cTile(ZenneRex.mTileInfo.FindTile_OppositeSide_Index(i))
            Dim Finish = Sub(opt As String)
                             CallPrivate(f, "cTile_MouseDown", t, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                             Answering(Function(d)
                                           If d.Name <> "frmTileOptions" Then Return False
                                           Ctl(Of RadioButton)(d, opt).Checked = True
                                           Return Click(d, "btnOK")
                                       End Function, Sub() f.mnuGlazingFinish.PerformClick())
                         End Sub
            Finish("optFrost")
            Assert.Equal("MKETS6040xx", t.PartNumber)
            Assert.Equal(TormeNex.GlazingFinishStyles.Frost, back.GlazingFinish)
            CallPrivate(f, "cTile_MouseDown", back, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            f.mnuDeleteTile.PerformClick()
            Finish("optClear")
            Assert.Equal("MKETS5040xx", t.PartNumber)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub CtrlClick_InsertsACopyOfTheLastTile_OnlyWhereTheRulesAllow()
        Dim f As frmPanelBuilder = OpenDesigner("Insert")
        Try
            ' A 152 segmented frame: a 38 tile at the bottom, then Ctrl-click one row up.
            Mouse(f, "Ex_Segmented_MouseDown", f.Ex_Segmented5)
            Dim i As Integer = DropTileAt(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0.Height - 40)
            Assert.Equal(1S, ZenneRex.mDeclare.cTile(i).Level)
            Dim KeyDown As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
            KeyDown.Invoke(f, {New KeyEventArgs(Keys.ControlKey)})
            CallPrivate(f, "OutsidePanel_MouseMove", f.OutsidePanel_0, New MouseEventArgs(MouseButtons.None, 0, 5, f.OutsidePanel_0.Height - 85, 0))
            Assert.Equal("Click to insert tile.", f.StatusBar.Items(0).Text)
            CallPrivate(f, "OutPanel_MouseDown", f.OutsidePanel_0, New MouseEventArgs(MouseButtons.Left, 1, 5, f.OutsidePanel_0.Height - 85, 0))
            Dim copy As TormeNex = ZenneRex.mDeclare.cTile.First(Function(c) c.Placed AndAlso c.Index <> i)
            Assert.Equal(2S, copy.Level)
            Assert.Equal(ZenneRex.mDeclare.cTile(i).Type, copy.Type)
            Assert.Equal(ZenneRex.mDeclare.cTile(i).PartNumber, copy.PartNumber)
            ' Over the copy the insert is refused; releasing Ctrl ends insert mode.
            CallPrivate(f, "OutsidePanel_MouseMove", f.OutsidePanel_0, New MouseEventArgs(MouseButtons.None, 0, 5, f.OutsidePanel_0.Height - 100, 0))
            Assert.Equal("Cannot insert tile.", f.StatusBar.Items(0).Text)
            GetType(Control).GetMethod("OnKeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {New KeyEventArgs(Keys.ControlKey)})
            Assert.False(CBool(GetType(frmPanelBuilder).GetField("CtrL_Down", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub TileRules_ATileEndsWithinTheFrameItSitsOn()
        Dim f As frmPanelBuilder = OpenDesigner("Rules")
        Try
            ' Standard 130: a 63 high top row (level 2) over a 90 high bottom row (level 1).
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard2)
            Dim i As Integer = ZenneRex.mTileInfo.FindAvailableTileIndex()
            Dim t As TormeNex = ZenneRex.mDeclare.cTile(i)
            Dim Fits = Function(rule As String, height As TormeNex.TileHeights, top As Integer) As Boolean
                           t.TileHeight = height
                           t.Top = top
                           t.StackOnLevel = CShort(CallPrivate(f, "CheckTileStackOnLevel", i))
                           Dim m As MethodInfo = GetType(frmPanelBuilder).GetMethod("Check" & rule & "HeightTilePlacement" & If(rule = "38", "_AddOn", ""), BindingFlags.Instance Or BindingFlags.NonPublic)
                           Return CBool(m.Invoke(f, New Object() {i, CInt(t.StackOnLevel)}.Take(m.GetParameters().Length).ToArray()))
                       End Function
            Dim L1 As Integer = ZenneRex.mDeclare.Tile_Level1
            Dim L2 As Integer = ZenneRex.mDeclare.Tile_Level2
            Assert.True(Fits("76", TormeNex.TileHeights.TH_76, L1 + 2))
            ' A 91 tile hangs out of the frame from the bottom row, fits from the top row, and no
            ' tile starts above the frame.
            Assert.False(Fits("91", TormeNex.TileHeights.TH_91, L1))
            Assert.True(Fits("91", TormeNex.TileHeights.TH_91, L2))
            Assert.True(Fits("114", TormeNex.TileHeights.TH_114, L2 + 10))
            Assert.False(Fits("15", TormeNex.TileHeights.TH_15, L2 - 10))
            ' On a U frame the rules go by the dropped tile's own type, not by the first slot's: a
            ' 38 power tile is refused where a 38 fabric tile fits.
            Dim style As cTLE_EuroPanel.PanelFrameStyles = ZenneRex.mDeclare.cPanel(0).panelFrameStyle
            ZenneRex.mDeclare.cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
            Dim u As TormeNex = ZenneRex.mDeclare.cTile(i + 1)
            t.Type = TormeNex.TileTypes.Acoustic
            u.TileHeight = TormeNex.TileHeights.TH_38
            u.Top = L2
            u.StackOnLevel = 0
            u.Type = TormeNex.TileTypes.Acoustic_PowerComm
            Assert.False(CBool(CallPrivate(f, "CheckTilePlacedOnUnversal", i + 1)))
            u.Type = TormeNex.TileTypes.Acoustic
            Assert.True(CBool(CallPrivate(f, "CheckTilePlacedOnUnversal", i + 1)))
            ZenneRex.mDeclare.cPanel(0).panelFrameStyle = style
            ' On a 23 add-on a 23 tile fits; a 30 tile does not, nor a 38.
            Mouse(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame_25, MouseButtons.None)
            Mouse(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_25)
            Assert.Equal(cTLE_EuroPanel.PanelHeights.PHA_23, ZenneRex.mDeclare.cPanel(1).pHeight)
            Dim L3 As Integer = ZenneRex.mDeclare.Tile_Level3
            Assert.True(Fits("23", TormeNex.TileHeights.TH_23, L3))
            Assert.False(Fits("30", TormeNex.TileHeights.TH_30, L3))
            Assert.False(Fits("38", TormeNex.TileHeights.TH_38, L3))
        Finally
            Done(f)
        End Try
    End Sub
End Class
