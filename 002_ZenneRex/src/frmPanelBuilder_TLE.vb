Option Strict Off
Option Explicit On
Imports System.IO
Imports ZenneRex.TormeNex
''' <summary>
''' The TLE designer's start, its control arrays, its add-on, level and symbol helpers and the parts
''' that only the exe edition's copy of this form held (Timer_Tick, Shown, Activated).
''' </summary>
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Form start"
    Private Sub frmPanelBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        Wait = False
        strThe3DSym_Dir = cPB.The3DSym_Dir
        strTheProjectName = cPB.ThheProjectNam
        strTheProjectPath = cPB.TheProjectPath
        strTheSIFFiles_Dir = cPB.TheSIFFiles_Dir
        If strTheMDBPath = "" Then strTheMDBPath = strTheProjectPath
        strPanelTypeName = cPB.CurrentSelectedType
        ' The type list opens out on MouseEnter and folds back to its designed height.
        lstTypeHeight = lstTypesList.Height

        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - StatusBar.Height
        panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left
        insidePanelLeft = InsidePanel_0.Left + panelLeft + 2
        outsidePanelLeft = OutsidePanel_0.Left + panelLeft + 2
        Stack_Ok = True
        typeItem = New cTypeStructure
        ' Ctrl reaches frmBuilder_KeyDown/KeyUp whichever control has the focus (Ctrl-click insert).
        KeyPreview = True

        ' 15 tiles (0 to 14) and 5 panels (0 to 4): the loops of this form are bound to these.
        ReDim cTile(0 To 14)
        For i = 0 To 14
            cTile(i) = New TormeNex
            cTile(i).Index = i
            cTile(i).Visible = False
            ' As wide as the catalogue tiles, so a tile fits between the frame's sides.
            cTile(i).Width = Ex_Acoustic0.Width
            cTile(i).ContextMenuStrip = mnuPopupTile
            AddHandler cTile(i).MouseDown, AddressOf cTile_MouseDown
            AddHandler cTile(i).MouseMove, AddressOf cTile_MouseMove
            AddHandler cTile(i).MouseUp, AddressOf cTile_MouseUp
            AddHandler cTile(i).MouseLeave, AddressOf cTile_MouseLeave
            Me.Controls.Add(cTile(i))
        Next
        ReDim cPanel(0 To 4)
        For i = 0 To 4
            cPanel(i) = New cTLE_EuroPanel
            cPanel(i).Index = i
        Next i
        SetControlArray()
        GetPanelSettings()

        With lstTypesList
            .Items.Clear()
            Dim strTempName As String
            strTempName = Dir(strTheProjectPath & "\*.pty", FileAttribute.Normal)
            Do While strTempName <> Nothing
                .Items.Add(strTempName)
                strTempName = Dir()
            Loop
        End With

        ' Colours and their codes are numbered 1 to 10.
        With cColor
            ColorColor(1) = .Color_1
            ColorColor(2) = .Color_2
            ColorColor(3) = .Color_3
            ColorColor(4) = .Color_4
            ColorColor(5) = .Color_5
            ColorColor(6) = .Color_6
            ColorColor(7) = .Color_7
            ColorColor(8) = .Color_8
            ColorColor(9) = .Color_9
            ColorColor(10) = .Color_10
        End With
        For i = 1 To 10
            ColorText(i) = "FB" & i
        Next
        picStatusBarColor.BackColor = cColor.tileColorFabric

        cCursors.LoadCustomCursors()

        ClearAll()
        SetPanelOptionLabel()
        TabG_1.Checked = True

        ' A type picked in the project manager is opened once.
        If strPanelTypeName <> "" Then
            Load_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty")
            cPB.CurrentSelectedType = ""
        End If
        Timer.Enabled = True
    End Sub

    Private Sub SetControlArray()
        Pages = New RadioButton() {Nothing, TabG_1, TabG_2, TabG_3, TabG_4, TabG_5, TabG_6, TabG_7, TabG_8, TabG_9, TabG_10, TabG_11, TabG_12, TabG_13, TabG_14}
        Tab_Page = New TabControl() {Nothing, Tab_Page1, Tab_Page2, Tab_Page3, Tab_Page4, Tab_Page5, Tab_Page6, Tab_Page7, Tab_Page8, Tab_Page9, Tab_Page10, Tab_Page11, Tab_Page12, Tab_Page13, Tab_Page14}
        ' Index 4 is the add-on slot the form has no fifth frame for; it takes the top add-on's frame.
        Outsidepanel = New Panel() {OutsidePanel_0, OutsidePanel_1, OutsidePanel_2, OutsidePanel_3, OutsidePanel_3}
        Insidepanel = New Panel() {InsidePanel_0, InsidePanel_1, InsidePanel_2, InsidePanel_3, InsidePanel_3}
        outsidePic = New PictureBox() {outsidePic_0, outsidePic_1, outsidePic_2, outsidePic_3, outsidePic_3}
        lblpanelout = New Label() {lblPanelOut0, lblPanelOut1, lblPanelOut2, lblPanelOut3, lblPanelOut3}
        pnlLabel = New Panel() {pnlLablel0, pnlLablel1, pnlLablel2, pnlLablel3, pnlLablel3}
        Ex_Standard = New PictureBox() {Ex_Standard0, Ex_Standard1, Ex_Standard2, Ex_Standard3, Ex_Standard4, Ex_Standard5}
        Ex_Segmented = New PictureBox() {Ex_Segmented0, Ex_Segmented1, Ex_Segmented2, Ex_Segmented3, Ex_Segmented4, Ex_Segmented5}
        Ex_SegmentedRail = New PictureBox() {Ex_SegmentedRail0, Ex_SegmentedRail1, Ex_SegmentedRail2, Ex_SegmentedRail3, Nothing, Ex_SegmentedRail5}
        ' The add-on frames by their Tag.
        Ex_AddFrame = New PictureBox() {Ex_AddFrame_0, Ex_AddFrame_1, Ex_AddFrame_80B, Ex_AddFrame_40, Ex_AddFrame_60, Ex_AddFrame_80, Ex_AddFrame_45, Ex_AddFrame_25, Ex_AddFrame_30, Ex_AddFrame_50}
        lblAddOnNumber = New Label() {lblAddOnNumber0, lblAddOnNumber1, lblAddOnNumber80B, lblAddOnNumber40, lblAddOnNumber60, lblAddOnNumber80, lblAddOnNumber45, lblAddOnNumber25, lblAddOnNumber30, lblAddOnNumber50}
        PanelOptions = New PictureBox() {Paneloptions0, PanelOptions1, PanelOptions2, Paneloptions3, PanelOptions4}
        ReDim intTileInside(7)
        ReDim intTileOutside(7)
        ReDim boolFoundInside(7)
        ReDim boolFoundOutside(7)
        ReDim TileOn_InsideLevel(7)
        ReDim TileOn_OutsideLevel(7)
        ReDim Text_Note(2)
    End Sub

    ''' <summary>
    ''' Rebuilt on every tick, so the title picks up a changed catalog, project or panel type.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Dim strNameHead As String = "ProjectPanel for Selrilia Euro Leverage - " & CatalogCode & " - Panel Builder [ " & strTheProjectName

        If cPB.PMRegistered = False Then
            Me.Text = strNameHead & " ] - DEMO MODE"
        Else
            Me.Text = strNameHead & " - " & strPanelTypeName & ".pty]"
        End If

        ''set no image for none option
        If cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.N Then
            picTopTrimOption.Image = Nothing
        End If
    End Sub

    Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        PicturePanelType()
    End Sub

    Private Sub frmPanelBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Set again on each activation from boolAlwaysOnTop, to keep the builder above other windows
        ' while that option is on.
        Me.TopMost = boolAlwaysOnTop
    End Sub

    ''' <summary>
    ''' Asks to save a changed panel type. True when the user cancels, so the form stays open.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        If typeChanged Then
            Dim Msg As MsgBoxResult = MsgBox("Do you want to save changes to " & Chr(34) & strPanelTypeName & Chr(34) & " ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, STITLE)
            If Msg = MsgBoxResult.Cancel Then Return True
            If Msg = MsgBoxResult.Yes Then
                If strPanelTypeName = "" Then SaveAs() Else SaveFiles(False)
            End If
            typeChanged = False
        End If
        Return False
    End Function

    Private Sub frmPanelBuilder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If PromptForSaving() Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Back to the project manager, which opens the designer again (Design) or ends the program.
    ''' </summary>
    Private Sub frmPanelBuilder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer.Enabled = False
        Me.Hide()
        If cPB.PanelClose = False Then cPB.ShowProjectBuilt(strPanelTypeName, bmpPanelType)
        If cPB.PanelDesign Then
            Dim frmbuilder As New frmPanelBuilder
            frmbuilder.ShowDialog()
        ElseIf cPB.PanelClose Then
            mMain.EndTheProgram()
        End If
    End Sub
#End Region

#Region "Base frame"
    ''' <summary>
    ''' Shows the chosen base frame: its picture, its part number and TFR, and its height.
    ''' </summary>
    Private Sub SetBaseFrameInfo(ByVal thePanelType As cTLE_EuroPanel.PanelTypes, Optional ByVal newPanel As Boolean = False)
        ClearExFrameImage()
        SetExFrameImage(thePanelType)
        cPanel(0).Visible = True
        If thePanelType = cTLE_EuroPanel.PanelTypes.Door Then cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.None
        If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.None And thePanelType <> cTLE_EuroPanel.PanelTypes.Door Then
            cPanel(0).panelFrameStyle = PrePanelFrameStyle
            If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.None Then cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
        End If
        cPanel(0).TFR = LN_Value_TFR(0)
        cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx", 0)
        OutsidePanel_raceway.Visible = (thePanelType <> cTLE_EuroPanel.PanelTypes.Door)
        InsidePanel_raceway.Visible = OutsidePanel_raceway.Visible
        lblDoorSwing.Visible = (thePanelType = cTLE_EuroPanel.PanelTypes.Door)
        pnlType.ContextMenuStrip = mnuPopupPanel
        SetPanelFrameHeights(0, cPanel(0).pHeight)
        If newPanel And ShowOptionWindow Then ShowPanelOption()
        SetPanelOptionLabel()
        typeChanged = True
    End Sub

    ''' <summary>
    ''' Door images follow the swing and handle; the top trim label follows the trim.
    ''' </summary>
    Private Sub SetPanelOptionLabel()
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
            If cPanel(0).DoorSwingRight Then
                lblDoorSwing.Text = "R"
                cPanel(0).sDoorSwing = "R"
            Else
                lblDoorSwing.Text = "L"
                cPanel(0).sDoorSwing = "L"
            End If
            If cPanel(0).DoorHandle = cTLE_EuroPanel.DoorHandles.None Then
                Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                Insidepanel(0).BackgroundImage = My.Resources.DoorInNo
            ElseIf cPanel(0).DoorSwingRight Then
                Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                Insidepanel(0).BackgroundImage = My.Resources.DoorIn
            Else
                Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                Insidepanel(0).BackgroundImage = My.Resources.DoorOut
            End If
        Else
            Outsidepanel(0).BackgroundImage = Nothing
            Insidepanel(0).BackgroundImage = Nothing
        End If
        cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
        lblTopTrim.Text = cPanel(0).TopTrimPartnumber
        lblTopTrimText.Text = ConvertPanelToptrim_Str(cPanel(0).TopTrim)
    End Sub

    ''' <summary>
    ''' A panel type is made in widths 60 to 160 (cm, steps of 10). A special size gives one width
    ''' through MakeSpecial; every listed width is allowed here.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer) As Boolean
        Return TheWidth >= 60 And TheWidth <= 160 And TheWidth Mod 10 = 0
    End Function

    Private Sub ClearFrame()
        Dim i As Integer
        ClearAllTiles()
        RemoveAllAddOns()
        ClearExFrameImage()
        Stack_Ok = True
        FileOpened = False
        For i = 0 To 4
            cPanel(i) = New cTLE_EuroPanel
            cPanel(i).Index = i
            ' A new frame takes the SIF format in force (Flattened or Panel Matrix).
            cPanel(i).Flattened = boolFlattened
            Outsidepanel(i).Visible = False
            Insidepanel(i).Visible = False
        Next i
        For i = 0 To lblAddOnNumber.Length - 1
            lblAddOnNumber(i).Text = "0"
        Next
        bmpPanelType = Nothing
        txtPanelTypeDescription.Text = ""
        bool23inchadded = False
        bool30inchadded = False
        bool45inchadded = False
        bool53inchadded = False
        bool61inchadded = False
        bool76inchadded = False
        bool80Binchadded = False
        boolNon_stackable_Add_On = False
    End Sub

    ''' <summary>
    ''' Resets the frame options of the panels (Frame) and of the top trim (TopTrim).
    ''' </summary>
    Private Sub ClearFrameOptions(ByVal Frame As Boolean, ByVal TopTrim As Boolean)
        Dim i As Integer
        If Frame Then
            For i = 0 To 4
                With cPanel(i)
                    .sifData = New cSifDataStructure.SIFDataStructure
                    .FrameON_Counter = 0
                    .GTable_Counter = 0
                    .FrameON_Level = Nothing
                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    .Complete = False
                End With
                outsidePic(i).Image = My.Resources.Incomplete
            Next i
        End If
        If TopTrim Then
            With cPanel(0)
                .TopTrimON_Counter = 0
                .TopTrim_Gtable_Counter = 0
                .TopTrimON_Level = Nothing
                .TopTrimOption = New cSifDataStructure.SIFDataStructure
                .TopTrimOptions = ""
                .TopTrimOptiondescriptions = ""
                .TopTrimOptionComplete = False
            End With
            picTopTrimOption.Image = My.Resources.Incomplete
        End If
    End Sub

    Private Sub ClearAllTiles()
        Dim j As Short
        For j = 0 To 14
            ClearTile(j)
        Next j
    End Sub
#End Region

#Region "Levels"
    ''' <summary>
    ''' The level lines (form Y) from the bottom up: the base frame's row marks, the top of the base
    ''' frame and the top of each add-on. Tile_Level1 is the top of the bottom row.
    ''' </summary>
    Private Sub SetupPanelLevel()
        Dim Lines As New List(Of Integer)
        Dim Base As Integer = 0
        Dim i As Integer
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then Base = 1
        If Outsidepanel(Base).Visible Then
            Dim FrameTop As Integer = Outsidepanel(Base).Top + panelTop
            For Each Mark As Label In New Label() {lblOutMark0, lblOutMark1, lblOutMark2, lblOutMark3}
                If Base = 0 AndAlso Mark.Visible AndAlso Mark.Top > 0 AndAlso Mark.Top < Outsidepanel(0).Height Then Lines.Add(FrameTop + Mark.Top)
            Next
            Lines.Sort()
            Lines.Reverse()
            Lines.Add(FrameTop)
            For i = Base + 1 To cPanel(0).StackOnCount
                If Outsidepanel(i).Visible Then Lines.Add(Outsidepanel(i).Top + panelTop)
            Next
        End If
        Do While Lines.Count < 6
            Lines.Add(0)
        Loop
        Tile_Level1 = Lines(0)
        Tile_Level2 = Lines(1)
        Tile_Level3 = Lines(2)
        Tile_Level4 = Lines(3)
        Tile_Level5 = Lines(4)
        Tile_Level6 = Lines(5)
    End Sub

    ''' <summary>
    ''' The level (1 to 6) of the row a tile top sits in, counted from the bottom; 0 when it is above
    ''' every row. A top up to 3 pixels above a line still counts as that row.
    ''' </summary>
    Private Function CheckTileLevel(ByVal tileTop As Integer) As Short
        Dim Levels() As Integer = {Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6}
        Dim i As Short
        For i = 0 To 5
            If Levels(i) <> 0 AndAlso tileTop >= Levels(i) - TILEDRIFTALLOWANCE Then Return i + 1
        Next
        Return 0
    End Function

    ''' <summary>
    ''' The add-on (1 to StackOnCount) a tile sits on, or 0 for the base frame.
    ''' </summary>
    Private Function CheckTileStackOnLevel(ByVal Index As Integer) As Short
        Dim i As Short
        For i = cPanel(0).StackOnCount To 1 Step -1
            If cTile(Index).Top < Outsidepanel(i).Top + Outsidepanel(i).Height + panelTop - TILEDRIFTALLOWANCE Then Return i
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Sends the tile to the rules of the base frame's style; a frame without its own rules (no
    ''' style, conventional, door) takes any tile that lies on it.
    ''' </summary>
    Private Function CheckTilePlacement(ByVal Index As Integer) As Boolean
        Select Case cPanel(0).panelFrameStyle
            Case cTLE_EuroPanel.PanelFrameStyles.U
                Return CheckTilePlacedOnUnversal(Index)
            Case cTLE_EuroPanel.PanelFrameStyles.E
                Return CheckTilePlacedOnElevatedPanel(Index)
            Case cTLE_EuroPanel.PanelFrameStyles.H
                Return CheckTilePlacedOnHightCapacityElevatedPanel(Index)
            Case cTLE_EuroPanel.PanelFrameStyles.X
                Return CheckTilePlacedOnFloorFlushPanel(Index)
            Case cTLE_EuroPanel.PanelFrameStyles.Y
                Return CheckTilePlacedOnHighCapacityFloorFlushPanel(Index)
        End Select
        Return TileWithinFrame(Index, cTile(Index).StackOnLevel)
    End Function

    ''' <summary>
    ''' As the 40, 80, 90 and 120 rules, with their 3 of slack: the tile's top is no higher than the
    ''' top of the frame it sits on (the base, or the add-on StackOnLevel), and from the level line
    ''' it snaps to, the tile ends within that frame.
    ''' </summary>
    Private Function TileWithinFrame(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        Dim Frame As Integer = StackOnLevel
        If Frame = 0 And cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then Frame = 1
        Dim Levels() As Integer = {cTile(index).Top, Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6}
        Dim FrameTop As Integer = Outsidepanel(Frame).Top + panelTop
        If cTile(index).Top >= FrameTop - TILEDRIFTALLOWANCE And _
           Levels(CheckTileLevel(cTile(index).Top)) + cTile(index).Height <= FrameTop + Outsidepanel(Frame).Height + TILEDRIFTALLOWANCE Then Return True
        Status_Text_Icon(StatusBar, "The element does not fit on the frame here.", My.Resources.Button_Red)
        Return False
    End Function

    Private Function Check15HeightTilePlacement(ByVal index As Integer) As Boolean
        Return TileWithinFrame(index, cTile(index).StackOnLevel)
    End Function

    Private Function Check23HeightTilePlacement(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        Return TileWithinFrame(index, StackOnLevel)
    End Function

    Private Function Check30HeightTilePlacement(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        Return TileWithinFrame(index, StackOnLevel)
    End Function

    Private Function Check53HeightTilePlacement(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        Return TileWithinFrame(index, StackOnLevel)
    End Function

    Private Function Check61HeightTilePlacement(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        Return TileWithinFrame(index, StackOnLevel)
    End Function

    Private Function Check76HeightTilePlacement(ByVal index As Integer) As Boolean
        Return TileWithinFrame(index, cTile(index).StackOnLevel)
    End Function

    Private Function Check91HeightTilePlacement(ByVal index As Integer) As Boolean
        Return TileWithinFrame(index, cTile(index).StackOnLevel)
    End Function

    Private Function Check114HeightTilePlacement(ByVal index As Integer) As Boolean
        Return TileWithinFrame(index, cTile(index).StackOnLevel)
    End Function

    ''' <summary>
    ''' A tile stacked on an add-on fits only on an add-on at least as high as the tile.
    ''' </summary>
    Private Function CheckAddOnTileHeight(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        If StackOnLevel > 0 AndAlso CInt(cPanel(StackOnLevel).pHeight) >= CInt(cTile(index).TileHeight) Then
            Return TileWithinFrame(index, StackOnLevel)
        End If
        Status_Text_Icon(StatusBar, "The element does not fit on this Add-On.", My.Resources.Button_Red)
        Return False
    End Function

    Private Function Check38HeightTilePlacement_AddOn(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        Return CheckAddOnTileHeight(index, StackOnLevel)
    End Function

    Private Function Check45HeightTilePlacement_AddOn(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        Return CheckAddOnTileHeight(index, StackOnLevel)
    End Function

    Private Function Check76HeightTilePlacement_AddOn(ByVal index As Integer, ByVal StackOnLevel As Integer) As Boolean
        Return CheckAddOnTileHeight(index, StackOnLevel)
    End Function
#End Region

#Region "Add-On"
    ''' <summary>
    ''' The add-on frame picture (Ex_AddFrame index) of add-on I, by its type and height.
    ''' </summary>
    Private Function SetAddonIndex(ByVal I As Integer) As Integer
        Dim Sym As Boolean = (cPanel(I).Type = cTLE_EuroPanel.PanelTypes.Symmetric)
        Select Case cPanel(I).pHeightSTR
            Case "38" : Return If(Sym, 3, 0)
            Case "61" : Return If(Sym, 4, 1)
            Case "76" : Return If(Sym, If(cPanel(I).KP_080, 2, 5), 2)
            Case "23" : Return 7
            Case "45" : Return 6
            Case "30" : Return 8
            Case "53" : Return 9
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Counts the add-on on its frame picture (Remove takes one off) and shows the add-on count.
    ''' </summary>
    Private Sub SetAddOnNumberInfo(ByVal index As Integer, ByVal Remove As Boolean)
        lblAddOnNumber(index).Text = CStr(ConvertStrToInt(lblAddOnNumber(index).Text) + If(Remove, -1, 1))
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
    End Sub

    ''' <summary>
    ''' Shows the add-on just stacked by AddOn_Add: its frame, its picture, its count and its TFR.
    ''' </summary>
    Private Sub AddOn_Added(ByVal index As Integer)
        Dim n As Integer = cPanel(0).StackOnCount
        cPanel(n).Visible = True
        cPanel(n).TFR = LN_Value_TFR(n)
        SetPanelFrameHeights(n, cPanel(n).pHeight)
        SetExFrameImage(cPanel(n).Type)
        SetAddOnNumberInfo(index, False)
        typeChanged = True
    End Sub

    ''' <summary>
    ''' Takes off the topmost add-on with the elements on it.
    ''' </summary>
    Private Sub AddOn_Remove()
        Dim n As Integer = cPanel(0).StackOnCount
        Dim I As Integer
        If n = 0 Then Exit Sub
        For I = 0 To 14
            If cTile(I).Placed AndAlso cTile(I).StackOnLevel = n Then ClearTile(I)
        Next
        SetAddOnNumberInfo(SetAddonIndex(n), True)
        If cPanel(n).pHeight = cTLE_EuroPanel.PanelHeights.PHA_76 Then bool80Binchadded = False
        Outsidepanel(n).Visible = False
        Insidepanel(n).Visible = False
        pnlLabel(n).Visible = False
        pnlType.Height = pnlType.Height - Outsidepanel(n).Height
        pnlType.Top = pnlType.Top + Outsidepanel(n).Height
        cPanel(n) = New cTLE_EuroPanel
        cPanel(n).Index = n
        cPanel(0).StackOnCount = n - 1
        ' Only a 38 Add-On is left below the removed one, and it takes another above it.
        boolNon_stackable_Add_On = False
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()
        lblTotalHeight.Text = CStr(CInt(cPanel(0).pHeightSTR) + CInt(lblAddOnHeight.Text))
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text, 0)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
        ClearExFrameImage()
        SetExFrameImage(cPanel(0).Type)
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        SetupPanelLevel()
        typeChanged = True
        pnlDesign.Refresh()
    End Sub

    Private Sub RemoveAllAddOns()
        Dim I As Integer
        For I = 1 To cPanel(0).StackOnCount
            AddOn_Remove()
        Next
    End Sub

    ''' <summary>
    ''' Hover over an add-on frame: Stack_Ok tells MouseDown whether it may be stacked.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Ex_AddFrame_25.MouseMove, Ex_AddFrame_30.MouseMove, Ex_AddFrame_40.MouseMove, Ex_AddFrame_45.MouseMove, _
        Ex_AddFrame_50.MouseMove, Ex_AddFrame_60.MouseMove, Ex_AddFrame_80.MouseMove, Ex_AddFrame_80B.MouseMove, _
        Ex_AddFrame_0.MouseMove, Ex_AddFrame_1.MouseMove
        If Wait Then Exit Sub
        Stack_Ok = True
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
            Stack_Ok = False
            Status_Text_Icon(StatusBar, "Choose a base frame first; a door takes no Add-On.", My.Resources.Button_Red)
        ElseIf cPanel(0).StackOnCount >= 3 Then
            Stack_Ok = False
            Status_Text_Icon(StatusBar, "No more than three Add-Ons can be placed.", My.Resources.Button_Red)
        ElseIf boolNon_stackable_Add_On Then
            Stack_Ok = False
            Status_Text_Icon(StatusBar, "No other Add-On can be placed above this Add-On.", My.Resources.Button_Red)
        Else
            Status_Text_Icon(StatusBar, "Click to place Add-On to the panel.", My.Resources.Button_Green)
        End If
        CType(sender, PictureBox).Cursor = If(Stack_Ok, Cursors.Hand, Cursors.No)
    End Sub

    Private Sub Ex_AddFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Ex_AddFrame_25.MouseLeave, Ex_AddFrame_30.MouseLeave, Ex_AddFrame_40.MouseLeave, Ex_AddFrame_45.MouseLeave, _
        Ex_AddFrame_50.MouseLeave, Ex_AddFrame_60.MouseLeave, Ex_AddFrame_80.MouseLeave, Ex_AddFrame_80B.MouseLeave, _
        Ex_AddFrame_0.MouseLeave, Ex_AddFrame_1.MouseLeave
        Status_Text_Icon(StatusBar, "", Nothing)
    End Sub

    ''' <summary>
    ''' Stacks the add-on of the clicked frame (its Tag, as ImportingAddOnFrame numbers them).
    ''' </summary>
    Private Sub Ex_AddFrame_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Ex_AddFrame_25.MouseDown, Ex_AddFrame_30.MouseDown, Ex_AddFrame_40.MouseDown, Ex_AddFrame_45.MouseDown, _
        Ex_AddFrame_50.MouseDown, Ex_AddFrame_60.MouseDown, Ex_AddFrame_80.MouseDown, Ex_AddFrame_80B.MouseDown, _
        Ex_AddFrame_0.MouseDown, Ex_AddFrame_1.MouseDown
        If Not Stack_Ok Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then Exit Sub
        Dim index As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag)
        Select Case index
            Case 0 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_38, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
            Case 1 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_61, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
            Case 2 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_76, cTLE_EuroPanel.PanelTypes.Symmetric, True)
                bool80Binchadded = True
            Case 3 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_38, cTLE_EuroPanel.PanelTypes.Symmetric, False)
            Case 4 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_61, cTLE_EuroPanel.PanelTypes.Symmetric, False)
            Case 5 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_76, cTLE_EuroPanel.PanelTypes.Symmetric, False)
            Case 6 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_45, cTLE_EuroPanel.PanelTypes.Symmetric, False)
            Case 7 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_23, cTLE_EuroPanel.PanelTypes.Symmetric, False)
            Case 8 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_30, cTLE_EuroPanel.PanelTypes.Symmetric, False)
            Case 9 : cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_53, cTLE_EuroPanel.PanelTypes.Symmetric, False)
        End Select
        AddOn_Added(index)
        ' Only the 38 Add-On takes another one above it.
        boolNon_stackable_Add_On = (cPanel(cPanel(0).StackOnCount).pHeight <> cTLE_EuroPanel.PanelHeights.PHA_38)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub
#End Region

#Region "Panel type list"
    Private Sub OpenPanelTypeSelected()
        Dim intTypesSelected As Integer = lstTypesList.SelectedIndex
        If intTypesSelected < 0 Then
            MsgBox("Please select a panel type to open.", MsgBoxStyle.Information, STITLE)
            Exit Sub
        End If
        If Load_PTY(strTheProjectPath & "\" & CStr(lstTypesList.Items(intTypesSelected))) Then
            PicturePanelType()
        Else
            cboTypes.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Fills SelectedTypes by list position with the selected names and returns how many are
    ''' selected.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer
        Dim I As Integer
        Dim Count As Integer
        ReDim SelectedTypes(lstTypesList.Items.Count - 1)
        For I = 0 To lstTypesList.Items.Count - 1
            If lstTypesList.GetSelected(I) Then
                Count += 1
                SelectedTypes(I) = CStr(lstTypesList.Items(I))
            End If
        Next
        Return Count
    End Function

    ''' <summary>
    ''' Deletes the files this panel type wrote to a folder before (one a width, or the special)
    ''' and returns the path of the special-width file.
    ''' </summary>
    Private Function KillExistingFile(ByVal FolderPath As String, ByVal ext As String) As String
        Dim Name As String
        For Each OldFile As String In Directory.GetFiles(FolderPath, "*" & strPanelTypeName & ext)
            Name = Path.GetFileNameWithoutExtension(OldFile)
            If IsNumeric(Name.Substring(0, Name.Length - strPanelTypeName.Length)) Then File.Delete(OldFile)
        Next
        Return FolderPath & "\" & SpecialWidth() & strPanelTypeName & ext
    End Function
#End Region

#Region "Print"
    Private Sub DoPrint()
        If newType Then
            MsgBox("To print, You must save this panel type.", MsgBoxStyle.Information, STITLE)
        ElseIf cPrint.DoPrint() Then
            SelectedListIndex = cPB.SelectedListIndexToPrint
            SetPrintVariables(cPB.TotalPanelTypeToPrint, cPB.SelectedTypesToPrint)
        End If
    End Sub

    Private Sub DoPrintPreview()
        Dim Index As Integer
        If newType Then
            MsgBox("To print preview, You must save this panel type.", MsgBoxStyle.Information, STITLE)
            Exit Sub
        End If
        ReDim SelectedTypes(lstTypesList.Items.Count - 1)
        For Index = 0 To lstTypesList.Items.Count - 1
            If strPanelTypeName & ".pty" = CStr(lstTypesList.Items(Index)) Then SelectedTypes(Index) = strPanelTypeName & ".pty"
        Next
        SelectedListIndex = 1
        SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
    End Sub

    ''' <summary>
    ''' Loads each named type in turn and gathers its picture, colour labels, legend, notes and
    ''' description for the preview.
    ''' </summary>
    Private Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)
        Dim Index As Integer
        Dim k As Integer
        Dim PanelCount As Integer = 1
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)
        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)
        ReDim PreviewPanelTypeDescription(SelectedListIndex - 1)
        ReDim PreviewPanelType(SelectedListIndex - 1)
        ReDim PanelOptionPreview(0)
        Preview = True
        For Index = 0 To pnlIndex
            If pnlTypeName(Index) <> "" Then
                If Load_PTY(strTheProjectPath & "\" & pnlTypeName(Index)) = False Then Exit For
                Application.DoEvents()
                ' The preview takes the type's name from its picture's path.
                PreviewPanelType(PanelCount - 1) = strTheProjectPath & "\" & strPanelTypeName & ".bmp"
                PreviewPanelTypeDescription(PanelCount - 1) = cPanel(0).TypeDescription
                TileColorTextLabel(PanelCount) = ColorTextLabel(False)
                TileColorTextLabelTop(PanelCount) = ColorTextLabel(True)
                PanelTypeBitmap(PanelCount - 1) = cCopy.GetFormImage(pnlDesign)
                SetupPanelOptionStructure(PanelCount - 1)
                For k = 0 To 1
                    strFabricLegend(PanelCount - 1, k) = FabricColorLegend()
                Next
                For k = 0 To 2
                    Text_Notes(PanelCount - 1, k) = Text_Note(k)
                Next
                PanelCount += 1
            End If
        Next
        Visible = False
        ShowPrintPreview(PanelCount - 1)
        Visible = True
        Preview = False
    End Sub

    ''' <summary>
    ''' The option rows of print type m: the top trim, the visible panels, then the placed tiles
    ''' with options. ItemCount is the last row, -1 when there is none.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer)
        Dim I, Index, JJ As Integer
        ReDim Preserve PanelOptionPreview(m)
        PanelOptionPreview(m).ItemCount = -1
        With cPanel(0)
            If .TopTrim_Gtable_Counter > 0 And .TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then
                AddPanelOption(m, .TopTrimPartnumber, " ", 10)
                For Index = 1 To .TopTrim_Gtable_Counter
                    For JJ = 1 To .TopTrimON_Level(Index)
                        AddPanelOptionText(m, .TopTrimOption.ONs(Index, JJ), .TopTrimOption.ODs(Index, JJ), .TopTrimOption.OLs(Index, JJ))
                    Next
                Next
            End If
        End With
        For I = 0 To 4
            With cPanel(I)
                If .Visible And .GTable_Counter > 0 Then
                    AddPanelOption(m, .PartNumber, " ", I + 6)
                    For Index = 1 To .GTable_Counter
                        For JJ = 1 To .FrameON_Level(Index)
                            If .sifData.ONs(Index, JJ) <> "" Then AddPanelOptionText(m, .sifData.ONs(Index, JJ), .sifData.ODs(Index, JJ), .sifData.OLs(Index, JJ))
                        Next
                    Next
                End If
            End With
        Next
        For I = 0 To 14
            With cTile(I)
                If .Placed And .GTable_Counter > 0 Then
                    AddPanelOption(m, .PartNumber, ConvertTileLocation_Str(.PanelLocation), .VeritcalPosition)
                    For Index = 1 To .GTable_Counter
                        For JJ = 1 To .TileON_Level(Index)
                            AddPanelOptionText(m, .sifData.ONs(Index, JJ), .sifData.ODs(Index, JJ), .sifData.OLs(Index, JJ))
                        Next
                    Next
                End If
            End With
        Next
    End Sub

    ''' <summary>A new option row of print type m; its six arrays grow together.</summary>
    Private Sub AddPanelOption(ByVal m As Integer, ByVal PN As String, ByVal Side As String, ByVal Level As Integer)
        Dim K As Integer = PanelOptionPreview(m).ItemCount + 1
        PanelOptionPreview(m).ItemCount = K
        ReDim Preserve PanelOptionPreview(m).PN(K)
        ReDim Preserve PanelOptionPreview(m).OC(K)
        ReDim Preserve PanelOptionPreview(m).OD(K)
        ReDim Preserve PanelOptionPreview(m).UL(K)
        ReDim Preserve PanelOptionPreview(m).Side(K)
        ReDim Preserve PanelOptionPreview(m).IndexLevel(K)
        PanelOptionPreview(m).PN(K) = PN
        PanelOptionPreview(m).Side(K) = Side
        PanelOptionPreview(m).IndexLevel(K) = Level
    End Sub

    ''' <summary>Adds one option to the last row of print type m, each value on its own line.</summary>
    Private Sub AddPanelOptionText(ByVal m As Integer, ByVal OC As String, ByVal OD As String, ByVal UL As String)
        With PanelOptionPreview(m)
            If .OC(.ItemCount) = "" Then .OC(.ItemCount) = OC Else .OC(.ItemCount) &= Environment.NewLine & OC
            If .OD(.ItemCount) = "" Then .OD(.ItemCount) = OD Else .OD(.ItemCount) &= Environment.NewLine & OD
            If .UL(.ItemCount) = "" Then .UL(.ItemCount) = UL Else .UL(.ItemCount) &= Environment.NewLine & UL
        End With
    End Sub

    ''' <summary>
    ''' The placed tiles' colour labels (or, with Top, their distances from the top), outside and
    ''' inside joined with "|".
    ''' </summary>
    Private Function ColorTextLabel(ByVal Top As Boolean) As String
        Dim Index As Integer
        Dim Side(1) As String
        Dim s As Integer
        Dim Item As String
        For Index = 0 To 14
            If cTile(Index).Placed Then
                s = If(cTile(Index).PanelLocation = TormeNex.PanelLocations.PanelInside, 1, 0)
                Item = If(Top, CStr(cTile(Index).Top - 40), FindTileColorLabel(cTile(Index).ButtonColor, Index))
                Side(s) = If(Side(s) = "", Item, Side(s) & "," & Item)
            End If
        Next
        Return Side(0) & "|" & Side(1)
    End Function

    ''' <summary>
    ''' A fabric colour's code (FB1 to FB10) for the coloured tiles, the tile type's name for the
    ''' others.
    ''' </summary>
    Private Function FindTileColorLabel(ByVal TilesColor As Color, ByVal Index As Integer) As String
        Dim position As Short
        Select Case cTile(Index).Type
            Case TileTypes.Acoustic, TileTypes.Acoustic_Corridor, TileTypes.Acoustic_FloorFlush, TileTypes.Acoustic_FloorFlush_Corridor, _
                 TileTypes.Acoustic_PowerComm, TileTypes.Fabric, TileTypes.Fabric_Corridor, TileTypes.Fabric_FloorFlush, _
                 TileTypes.Fabric_FloorFlush_Corridor, TileTypes.Fabric_PowerComm, TileTypes.International_PowerComm
                For position = 1 To 10
                    If TilesColor.ToArgb = ColorColor(position).ToArgb Then Return ColorText(position)
                Next position
                Return ""
        End Select
        Return ConvertTileType_TT_STR(cTile(Index).Type)
    End Function
#End Region

#Region "Symbols (.msb)"
    ''' <summary>
    ''' Marks intTileInside/intTileOutside with the placed tiles by side and level (1 to 7).
    ''' </summary>
    Private Sub FindInsideOutsideTiles()
        Dim I As Short
        For I = 0 To 7
            boolFoundInside(I) = False
            boolFoundOutside(I) = False
            TileOn_InsideLevel(I) = False
            TileOn_OutsideLevel(I) = False
        Next
        For I = 0 To 14
            With cTile(I)
                If .Placed AndAlso .Level >= 0 AndAlso .Level <= 7 Then
                    If .PanelLocation = TormeNex.PanelLocations.PanelInside Then
                        intTileInside(.Level) = I
                        boolFoundInside(.Level) = True
                        TileOn_InsideLevel(.Level) = True
                    ElseIf .PanelLocation = TormeNex.PanelLocations.PanelOutside Then
                        intTileOutside(.Level) = I
                        boolFoundOutside(.Level) = True
                        TileOn_OutsideLevel(.Level) = True
                    End If
                End If
            End With
        Next
    End Sub

    ''' <summary>
    ''' The 2D components: the base, each add-on and a top trim.
    ''' </summary>
    Private Function Component2D() As Short
        Dim iComp As Short = 1 + cPanel(0).StackOnCount
        If cPanel(0).TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then iComp += 1
        Return iComp
    End Function

    ''' <summary>
    ''' The 3D components: the 2D ones and each placed tile that is not a glazed back.
    ''' </summary>
    Private Function Component3D() As Short
        Dim I As Short
        Dim iComp As Short = Component2D()
        For I = 0 To 14
            If cTile(I).Placed AndAlso cTile(I).Type < TileTypes.Glazed_Back Or cTile(I).Placed AndAlso cTile(I).Type > TileTypes.Double_Architectural_Glazed_Corridor_Back Then iComp += 1
        Next
        Return iComp
    End Function

    Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=2D" & SymType)
        PrintLine(1, "LC=" & LColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=0,0,0")
        PrintLine(1, "RT=0")
        PrintLine(1, "EX=1")
    End Sub

    Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal SymType As String, ByVal RT As Short, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=3D" & SymType)
        PrintLine(1, "LC=" & LayerColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & iP)
        PrintLine(1, "RT=" & RT)
        PrintLine(1, "EX=0")
    End Sub

    ''' <summary>
    ''' The plan symbol of a panel type, as the 2D plan names go: width 60 gives "-TLE06P_".
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PT As cTLE_EuroPanel.PanelTypes) As String
        Dim Head As String = "-TLE" & Format(PWidth \ 10, "00")
        Select Case PT
            Case cTLE_EuroPanel.PanelTypes.Door
                Return Head & "D" & cPanel(0).sDoorSwing
            Case cTLE_EuroPanel.PanelTypes.Symmetric, cTLE_EuroPanel.PanelTypes.Non_Symmetric
                Return Head & "A_"
        End Select
        Return Head & "P_"
    End Function

    ''' <summary>
    ''' The 3D symbol of the base frame: height, width and type code.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As String, ByVal PT As cTLE_EuroPanel.PanelTypes) As String
        Select Case PT
            Case cTLE_EuroPanel.PanelTypes.Door
                Return "-" & cPanel(0).pHeightSTR & PWidth & "PD" & CInt(cPanel(0).DoorHandle) & cPanel(0).sDoorSwing & "3"
            Case cTLE_EuroPanel.PanelTypes.Segmented
                Return "-" & cPanel(0).pHeightSTR & PWidth & "PC3"
            Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                Return "-" & cPanel(0).pHeightSTR & PWidth & "PL3"
            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                Return "-" & cPanel(0).pHeightSTR & PWidth & "PS3"
        End Select
        Return "-" & cPanel(0).pHeightSTR & PWidth & "PT3"
    End Function

    ''' <summary>
    ''' The 3D symbol of add-on AddOnIndex.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal AddOnIndex As Integer) As String
        Return "-" & cPanel(AddOnIndex).pHeightSTR & PWidth & If(cPanel(AddOnIndex).Type = cTLE_EuroPanel.PanelTypes.Symmetric, "AW3", "AF3")
    End Function

    ''' <summary>
    ''' The 3D symbol of tile Index: its height, the width and its type.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal Index As Integer, ByVal TileHeight As String) As String
        Return "-" & TileHeight & PWidth & "E" & CInt(cTile(Index).Type) & "3"
    End Function

    ''' <summary>
    ''' The 3D symbol of the top trim.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer) As String
        Return "-__" & PWidth & "T_3"
    End Function

    ''' <summary>
    ''' The Z of an add-on's insertion point (cm): the base height, then each add-on below it.
    ''' </summary>
    Private Function AddOnIPZ(ByVal addOn1 As Boolean, ByVal addOn2 As Boolean, ByVal addOn3 As Boolean, ByVal addOn4 As Boolean) As String
        Static AddOnHeight As Integer
        If addOn1 Then
            AddOnHeight = CInt(cPanel(0).pHeightSTR)
        ElseIf addOn2 Then
            AddOnHeight += CInt(cPanel(1).pHeightSTR)
        ElseIf addOn3 Then
            AddOnHeight += CInt(cPanel(2).pHeightSTR)
        ElseIf addOn4 Then
            AddOnHeight += CInt(cPanel(3).pHeightSTR)
        End If
        Return CStr(AddOnHeight)
    End Function

    ''' <summary>
    ''' A tile's insertion point: X at half the width (mm), then Y and Z.
    ''' </summary>
    Private Function TileInsertionPoint_3D(ByVal iWidth As Integer, ByVal Y As Double, ByVal Z As String) As String
        Return ((iWidth * 10) / 2) & "," & Y & "," & Z
    End Function
#End Region

End Class
