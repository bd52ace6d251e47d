Imports System.IO
Imports System.Reflection
Imports Xunit
Imports ZenneRex

''' <summary>
''' 002_ZenneRex / 004_ProjectMelreRaEuro: the TLE plug-in start (cSELNOREL_Euro, in DEMO MODE
''' behind the licence check), the designer as the project manager's Design opens it, and the rules
''' of the panel class. Modal windows are answered by a WinForms timer inside their modal loop.
''' </summary>
Partial Public Class TleTests

    Private Shared root As String = Path.Combine(Path.GetTempPath(), "tle" & Process.GetCurrentProcess().Id)

    ''' <summary>
    ''' The host's call: the plug-in starts on the project file (DEMO MODE message answered) and shows
    ''' the project manager, here answered with Design when design is set, else closed. The designer
    ''' Design opens is closed again, its project noted in designed; the project manager it goes back
    ''' to is closed.
    ''' </summary>
    Private Shared Function Launch(ByVal csn As String, ByVal design As Boolean, ByRef demo As Boolean, Optional ByRef designed As String = Nothing) As Boolean
        Dim seen As Boolean
        Dim result As Boolean
        Dim shownOn As String = Nothing
        Answering(Function(f)
                      If f.Text.Contains("DEMO MODE") AndAlso Click(f, "OK") Then
                          seen = True
                      ElseIf f.Name = "frmProjectBuilt" Then
                          If design AndAlso shownOn Is Nothing Then
                              CType(f.Controls.Find("cmdDesign", True)(0), Button).PerformClick()
                          Else
                              CloseManager(f)
                          End If
                      ElseIf TypeOf f Is frmPanelBuilder Then
                          If shownOn Is Nothing Then
                              shownOn = ZenneRex.mDeclare.strTheProjectName
                              ZenneRex.mDeclare.typeChanged = False
                              f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                          End If
                      Else
                          Click(f, "Yes")
                      End If
                      Return True
                  End Function,
                  Sub() result = CType(CreateObject("ZenneRex.cSELNOREL_Euro"), Object).LaunchPanelBuilder(csn))
        demo = seen
        designed = shownOn
        Return result
    End Function

    ''' <summary>The project manager closed with Design off, as its Close leaves it, but the process kept.</summary>
    Private Shared Sub CloseManager(ByVal m As Form)
        Type.GetType("PanelBuilderLib.mDeclare, PanelBuilderLib").GetField("Design").SetValue(Nothing, False)
        m.Close()
    End Sub

    <Fact>
    Public Sub PlugIn_OnACsnFileOnly_DesignOpensTheDesignerOnTheProject()
        Dim demo As Boolean
        Dim designed As String = Nothing
        Assert.False(Launch(Path.Combine(root, "Job.txt"), False, demo))
        Dim csn As String = NewProject("Plug")
        Assert.True(Launch(csn, True, demo, designed))
        Assert.True(demo)
        Assert.Equal(csn, ZenneRex.mDeclare.TmpProjectFile)
        Assert.Equal("TLE", ZenneRex.mDeclare.PBwintype)
        Assert.Equal("Plug.prj", designed)
    End Sub

    ''' <summary>A project as New Project leaves it (its folders, and in the INI), and the host's file on it.</summary>
    Private Shared Function NewProject(ByVal name As String) As String
        Directory.CreateDirectory(root)
        Dim csn As String = Path.Combine(root, name & ".csn")
        File.WriteAllText(csn, "[Project]")
        Dim prj As String = Path.Combine(root, name & ".prj")
        For Each d As String In {"3DSYM", "DRAWINGS", "SIFFILES"}
            Directory.CreateDirectory(Path.Combine(prj, d))
        Next
        Dim ini As String = ZenneRex.mDeclare.cPB.iniPath("PPTFE")
        Directory.CreateDirectory(Path.GetDirectoryName(ini.Replace("\", "/")))
        ZenneRex.mDeclare.cPB.INI_Write("PPTFE", "Project Path", prj, ini)
        ZenneRex.mDeclare.cPB.INI_Write("PPTFE", "Project Name", name & ".prj", ini)
        Return csn
    End Function

    ''' <summary>
    ''' The plug-in on a new project, its project manager closed, then the designer as
    ''' ShowPanelBuilder shows it, but not modal, on type when the project manager picked one.
    ''' </summary>
    Private Shared Function OpenDesigner(ByVal name As String, Optional ByVal type As String = "") As frmPanelBuilder
        Dim demo As Boolean
        Assert.True(Launch(NewProject(name), False, demo))
        ' What ShowPanelBuilder copies once the project manager has closed.
        ZenneRex.mDeclare.strPathINI = ZenneRex.mDeclare.cPB.PathINI
        ZenneRex.mDeclare.ShowOptionWindow = False
        ' The type picked in the project manager (an earlier test's pick stays in the library).
        ZenneRex.mDeclare.cPB.CurrentSelectedType = type
        Dim f As New frmPanelBuilder
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Closes the designer without its save prompt; the project manager it goes back to is closed too.</summary>
    Private Shared Sub Done(ByVal f As frmPanelBuilder)
        ZenneRex.mDeclare.typeChanged = False
        Answering(Function(m)
                      If m.Name = "frmProjectBuilt" Then CloseManager(m)
                      Return True
                  End Function, Sub() f.Close())
    End Sub

    ''' <summary>A toolbar button's click, as its ToolStrip raises ItemClicked.</summary>
    Private Shared Sub ToolClick(ByVal item As ToolStripItem)
        GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(item.Owner, {New ToolStripItemClickedEventArgs(item)})
    End Sub

    Private Shared Sub Mouse(ByVal f As frmPanelBuilder, ByVal handler As String, ByVal sender As Control, Optional ByVal button As MouseButtons = MouseButtons.Left)
        CallPrivate(f, handler, sender, New MouseEventArgs(button, 1, 5, 5, 0))
    End Sub

    <Fact>
    Public Sub Designer_PicksABaseFrame_ThenStacksAnAddOn()
        Dim f As frmPanelBuilder = OpenDesigner("Design")
        Try
            CallPrivate(f, "Timer_Tick", f, EventArgs.Empty)
            Assert.EndsWith("- DEMO MODE", f.Text)
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard2)
            With ZenneRex.mDeclare.cPanel(0)
                Assert.Equal(cTLE_EuroPanel.PanelTypes.Standard, .Type)
                Assert.Equal(cTLE_EuroPanel.PanelHeights.PH_130, .pHeight)
                Assert.Equal("MKPUT130xx", .PartNumber)
                Assert.Equal("2", .TFR)
            End With
            Assert.Equal(153, f.OutsidePanel_0.Height)
            Assert.Equal("130", f.lblTotalHeight.Text)

            Mouse(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame_40, MouseButtons.None)
            Mouse(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_40)
            Assert.Equal(1, ZenneRex.mDeclare.cPanel(0).StackOnCount)
            Assert.Equal("MKPOW040xx", ZenneRex.mDeclare.cPanel(1).PartNumber)
            Assert.Equal("168", f.lblTotalHeight.Text)
            Assert.Equal("1", f.lblAddOnNumber40.Text)
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Save_WritesTypeSifMsbTypAndPicture_ThenTheTypeOpensAgain()
        Dim prj As String = Path.Combine(root, "Saved.prj")
        Dim f As frmPanelBuilder = OpenDesigner("Saved")
        Try
            ' A conventional 91 frame, as its option window sets it: a part the catalogue prices.
            ZenneRex.mDeclare.ShowOptionWindow = True
            Answering(Function(d)
                          If d.Name <> "frmOptionsPanel" Then Return False
                          CType(d.Controls.Find("optConventional", True)(0), RadioButton).Checked = True
                          CType(d.Controls.Find("btnOK", True)(0), Button).PerformClick()
                          Return True
                      End Function, Sub() Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0))
            ' The .typ files are written in the Panel Matrix format only.
            Answering(Function(m) m IsNot f AndAlso Click(m, "Yes"), Sub() f.mnuPanelMatrix.PerformClick())
            ' In DEMO MODE the toolbar's Save is the way in; a message box here would be an error.
            Dim said As String = ""
            Answering(Function(m)
                          If m Is f Then Return False
                          said &= m.Text & vbLf
                          Return Click(m, "OK")
                      End Function,
                      Sub() ToolClick(f.btSave))
            Assert.Equal("", said)
            Assert.Contains("Total Height=91", File.ReadAllLines(Path.Combine(prj, "91.pty")))
            Assert.True(File.Exists(Path.Combine(prj, "3DSYM", "91.msb")))
            Assert.True(File.Exists(Path.Combine(prj, "SIFFILES", "9091.typ")))
            Assert.True(New FileInfo(Path.Combine(prj, "SIFFILES", "91.Jpeg")).Length > 0)
            Dim sif As String() = File.ReadAllLines(Path.Combine(prj, "SIFFILES", "9091.sif"))
            Assert.Equal({"PN=MKPWT09009", "PD=Standard Panel Frame 91h x 90w", "PL=212.00"}, sif.Skip(1).Take(3).ToArray())
            Assert.Equal({"91.pty"}, f.lstTypesList.Items.Cast(Of String)().ToArray())
        Finally
            ZenneRex.mDeclare.ShowOptionWindow = False
            Done(f)
        End Try
        ' Picked in the project manager, the type opens with the designer.
        f = OpenDesigner("Saved", "91")
        Try
            Assert.Equal(cTLE_EuroPanel.PanelHeights.PH_91, ZenneRex.mDeclare.cPanel(0).pHeight)
            Assert.Equal("MKPWT090xx", ZenneRex.mDeclare.cPanel(0).PartNumber)
            Assert.Equal("91", f.lblTotalHeight.Text)
            Assert.True(f.OutsidePanel_0.Visible)
        Finally
            ' The style the option window set is kept for the next frame; the next test starts on U.
            ZenneRex.mDeclare.PrePanelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Designer_DragsACatalogueTileOntoTheStandardPanel()
        Dim f As frmPanelBuilder = OpenDesigner("Drag")
        Try
            Mouse(f, "Ex_Standard_MouseDown", f.Ex_Standard0)
            ' The 30 acoustic tile (catalogue part MKES03009), grabbed at 5,5, follows the pointer onto
            ' the bottom of the frame.
            Mouse(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic2)
            Cursor.Position = f.OutsidePanel_0.PointToScreen(New Point(5, f.OutsidePanel_0.Height - 30))
            Dim i As Integer = ZenneRex.mTileInfo.IntcurrentTile
            ' The first move brings the new tile into the work area, the next onto the pointer, the
            ' third judges it there.
            For k As Integer = 1 To 3
                Mouse(f, "Wood_MouseMove", f.Ex_Acoustic2)
            Next
            Assert.Equal(TormeNex.PlacementConstants.Place_OK, ZenneRex.mDeclare.cTile(i).Placeable)
            Mouse(f, "Wood_MouseUp", f.Ex_Acoustic2)
            With ZenneRex.mDeclare.cTile(i)
                Assert.True(.Placed)
                Assert.Equal(TormeNex.PanelLocations.PanelOutside, .PanelLocation)
                Assert.Equal(1S, .Level)
                Assert.Equal(ZenneRex.mDeclare.Tile_Level1, .Top)
                Assert.Equal("MKES030xx", .PartNumber)
            End With
        Finally
            Done(f)
        End Try
    End Sub

    <Fact>
    Public Sub Specials_AWidthThatIsNoNumber_GetsTheWidthMessage()
        Dim said As String = ""
        Using s As New frmSpecials
            s.txtWidth.Text = "1..5"
            Answering(Function(d)
                          said &= MessageText(d)
                          Return Click(d, "OK")
                      End Function, Sub() CallPrivate(s, "btnOk_Click", s.btnOk, EventArgs.Empty))
        End Using
        Assert.Contains("Width cannot", said)
    End Sub

    <Fact>
    Public Sub PanelClass_StacksAtMostFourAddOns_AndSumsTheirHeights()
        Dim panels(4) As cTLE_EuroPanel
        For i As Integer = 0 To 4
            panels(i) = New cTLE_EuroPanel
        Next
        Dim kept() As cTLE_EuroPanel = ZenneRex.mDeclare.cPanel
        ZenneRex.mDeclare.cPanel = panels
        Try
            panels(0).Type = cTLE_EuroPanel.PanelTypes.Standard
            panels(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106
            panels(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_38, cTLE_EuroPanel.PanelTypes.Symmetric, False)
            panels(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_76, cTLE_EuroPanel.PanelTypes.Symmetric, True)
            Assert.Equal("MKPOBW080xx", panels(2).PartNumber)
            Assert.Equal("114", panels(0).Find_TotalHeight_StackOnsSTR())
            panels(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_23, cTLE_EuroPanel.PanelTypes.Symmetric, False)
            panels(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_30, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
            panels(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_61, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
            Assert.Equal(4, panels(0).StackOnCount)
            Assert.Equal("167", panels(0).Find_TotalHeight_StackOnsSTR())
            ' The stack's total height is one value for the panel; the frame heights are pixels.
            panels(0).pHeightTotal = cTLE_EuroPanel.PanelHeights.PH_144
            Assert.Equal("144", panels(0).pHeightTotalSTR)
            Assert.Equal(panels(0).pHeightTotal, ZenneRex.mPanelInfo.ConvertPanelHeight_STR_PH("144"))
            Assert.Equal(CInt(TormeNex.TileHeights.TH_76), CInt(cTLE_EuroPanel.PanelHeights.PH_76))
        Finally
            ZenneRex.mDeclare.cPanel = kept
            ZenneRex.mDeclare.typeChanged = False
        End Try
    End Sub
End Class
