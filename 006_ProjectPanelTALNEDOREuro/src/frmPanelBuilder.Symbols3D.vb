Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The name is "-", the base height text, the width, then a type suffix. Example: height "35",
    ''' width 24, modular gives "-3524PM3". Doors add handle digit 1, 2, 3 or 9, then R or L from
    ''' DoorSwingRight. An unlisted handle or panel type returns "", which callers must handle.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal PT As cTALNEDORPanel.PanelTypes) As String

        'get back "-#35PM3"

        'THIS IS SET UP FOR THE generic SYMBOL_3D.DWG file
        'THIS IS FOR PANELS/DOORS

        With cPanel(0)

            Select Case PT
                Case cTALNEDORPanel.PanelTypes.Modular_Panel, cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway
                    Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PM3"

                Case cTALNEDORPanel.PanelTypes.Super_Panel, cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
                    Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PX3"

                Case cTALNEDORPanel.PanelTypes.Door_Panel
                    If cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Ball Then
                        'DOOR STYLE IS  BALL WITH CYLINDRICAL THUMBPIECE
                        'DOOR HANDLE TYPE = = BALL
                        If cPanel(0).DoorSwingRight = True Then
                            '-35PD1R3
                            Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PD1R3"
                        Else
                            '-35PD1L3
                            Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PD1L3"
                        End If

                    ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_Deadbolt Then
                        'DOOR STYLE IS LEVER WITH DEAD BOLT (NON-HANDED)
                        'DOOR HANDLE TYPE = LEVER_DEADBOLT
                        If cPanel(0).DoorSwingRight = True Then
                            '-35PD2R3
                            Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PD2R3"
                        Else
                            '-35PD2L3
                            Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PD2L3"
                        End If

                    ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_NoLock Then
                        'DOOR STYLE IS LEVER WITH NO DEAD BOLT (NON-HANDED)
                        'DOOR HANDLE TYPE = LEVER NOLOCK
                        If cPanel(0).DoorSwingRight = True Then
                            '-35PD3R3
                            Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PD3R3"
                        Else
                            '-35PD3L3
                            Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PD3L3"
                        End If

                    ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.None Then
                        'DOOR STYLE IS NOT HANDED...ANY HINGE SIDE
                        'DOOR HANDLE TYPE = NONE
                        If cPanel(0).DoorSwingRight = True Then
                            '-35PD9R3
                            Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PD9R3"
                        Else
                            '-35PD9L3
                            Symbol3DName = "-" & cPanel(0).pHeightSTR & PWidth & "PD9L3"
                        End If
                    Else
                        Symbol3DName = ""
                    End If

                Case Else
                    Symbol3DName = ""
            End Select

        End With

    End Function
    ''' <summary>
    ''' The height comes from the topmost stack-on panel, cPanel(StackOnCount). With StackOnCount at
    ''' 0, that is the base panel.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal AddOnCounter As Integer) As String

        'Get back ?35S_3

        'THIS IS SET UP FOR THE generic SYMBOL_3D.DWG file
        'THIS IS FOR STACK-ON Panels Only....may include STACK-ON Modular Overhead.

        Symbol3DName = "-" & cPanel(cPanel(0).StackOnCount).pHeightSTR & PWidth & "S_3"

    End Function
    ''' <summary>
    ''' Only the width varies, so width 24 yields "-__24T_3" for every cross tile of that width.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer) As String
        'Called only once for all Cross Tiles...i.e. __24T_3
        'get back "__24T_3"

        'THIS IS SET UP FOR THE generic SYMBOL_3D.DWG file
        'THIS IS FOR CROSS-TILES ONLY

        Symbol3DName = "-__" & PWidth & "T_3"

    End Function
    Private Function Symbol3DName_Elements(ByVal PWidth As Integer, ByVal Index As Integer) As String

        'get back #24PA3
        'THIS IS SET UP FOR THE generic SYMBOL_3D.DWG file
        'THIS IS FOR ELEMENTS...Tiles and Cross Tiles

        Dim PHeight As String = ConvertTileHeight_TH_STR(cTile(Index).TileHeight) & PWidth
        PHeight = "-" & PHeight

        Select Case cTile(Index).Type

            Case TSTPAD.TileTypes.Acoustic
                Return PHeight & "PA3"

            Case TSTPAD.TileTypes.Tackable
                Return PHeight & "PT3"

            Case TSTPAD.TileTypes.Painted
                Return PHeight & "PPT3"

            Case TSTPAD.TileTypes.Power
                Return PHeight & "PPC3"

            Case TSTPAD.TileTypes.Access_Door
                ' ToString on an enum gives the member name for defined values. Renaming an
                ' AccessDoorStyle, GlazingStyles or ArchitecturalStyles member therefore changes
                ' the symbol name.
                Return PHeight & "PAD" & cTile(Index).AccessDoorStyle.ToString & "3"

            Case TSTPAD.TileTypes.Glazed, TSTPAD.TileTypes.Architectural_Glazed
                Return PHeight & "P" & cTile(Index).GlazingStyles.ToString & "G3"

            Case TSTPAD.TileTypes.Open
                Return PHeight & "PO3"

            Case TSTPAD.TileTypes.Accessory
                Return PHeight & "PAC3"

            Case TSTPAD.TileTypes.Perforated
                Return PHeight & "PP3"

            Case TSTPAD.TileTypes.Architectural
                Return PHeight & "PR" & cTile(Index).ArchitecturalStyles.ToString & "3"

            Case TSTPAD.TileTypes.Wood
                Return PHeight & "PW3"

            Case TSTPAD.TileTypes.Laminate
                Return PHeight & "PL3"

            Case TSTPAD.TileTypes.BaseBoard
                ' Finish V gets PBW3; every other finish gets PBM3.
                If cTile(Index).FinishStyle = TSTPAD.TileFinishStyles.V Then
                    Return PHeight & "PBW3"
                Else
                    Return PHeight & "PBM3"
                End If

            Case TSTPAD.TileTypes.Whiteboard
                Return PHeight & "PM3"

            ' Tile types without a 3D symbol return "".
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' AddOnHeight is Static, so it keeps its total between calls on this form. addOn1 resets it to
    ''' the base panel height, and each later flag adds one more panel on top. Calls must therefore
    ''' start with addOn1 and go in order. If every flag is False, the last total comes back
    ''' unchanged. Example: heights "35" then "72" give "35", then "107". A non-numeric pHeightSTR
    ''' makes CInt throw.
    ''' </summary>
    Private Function AddOnIPZ(ByVal addOn1 As Boolean, ByVal addOn2 As Boolean, ByVal addOn3 As Boolean, ByVal addOn4 As Boolean) As String
        'Add On Panels 'used for tiles
        'column, IPZ for elements...height only for y-point
        'Example: "35" or "142"

        Static AddOnHeight As Integer

        'determine top height of object
        If addOn1 = True Then
            '#35PS
            AddOnHeight = CInt(cPanel(0).pHeightSTR)
        ElseIf addOn2 = True Then
            '#35PS_#72PS
            AddOnHeight = AddOnHeight + CInt(cPanel(1).pHeightSTR)
        ElseIf addOn3 = True Then
            '#35PS_#72PS_18PS
            AddOnHeight = AddOnHeight + CInt(cPanel(2).pHeightSTR)
        ElseIf addOn4 = True Then
            '#35PS_#72PS_18PS_35PS
            AddOnHeight = AddOnHeight + CInt(cPanel(3).pHeightSTR)
        End If

        Return CStr(AddOnHeight)

    End Function
    Private Function TileInsertionPoint_3D(ByVal iWidth As Integer, ByVal Y As Double, ByVal Z As String) As String
        'CALLED ONLY BY THE TILE OLE OBJECT

        Dim XOffset As Integer = 0
        Dim insertionstr As String

        ' X is half of ten times the width, so width 24 gives 120 and width 25 gives 125. Ten
        ' times any width is even, so X is always whole. X is turned to text in the current
        ' culture's number format and Y in the invariant one before being joined with commas.
        insertionstr = (((iWidth * 10) / 2) + XOffset) & "," & Y.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Z

        Return insertionstr

    End Function
    ''' <summary>
    ''' Returns the start height of a cross tile as text. A StackOnLevel above 3, or a Level outside
    ''' 0 to 5, leaves the height at 0.
    ''' </summary>
    Private Function NewHeights(ByVal i As Short) As String
        'ADDED 11/25/2013
        'OVERALL HEIGHTS FOR CROSS TILES
        Dim iHeight As Integer = 0

        'Use Newheights to determine Start Point of Cross Tiles during a StackON

        Dim strt As Short

        strt = cTile(i).Level

        Dim Over45 As Integer = 15 'Height of Cross Tile Panel

        If cTile(i).StackOnLevel > 0 Then

            'FOR STACKON, MUST CONSIDER Multiple Panels, And Tile Height.
            'AND If the StackOnLevel is > 0 Then We have been STACKED-ON already

            If cTile(i).StackOnLevel = 1 Then
                ' VB's And does not short-circuit, so cPanel(cTile(i).StackOnLevel) is read even
                ' for tiles that are not TH_76. That panel index must exist here and in the two
                ' branches below.
                If cTile(i).TileHeight = TSTPAD.TileHeights.TH_76 And cTile(i).Height <> cPanel(cTile(i).StackOnLevel).pHeight Then
                    'then the Tile is 76 and from StackOn
                    If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                        iHeight = CInt(cPanel(0).pHeightSTR) - 15
                    Else
                        iHeight = CInt(cPanel(0).pHeightSTR) - 38
                    End If
                Else
                    'then the tile is NOT a 76 or is a StackON tile
                    iHeight = CInt(cPanel(0).pHeightSTR)
                End If

            ElseIf cTile(i).StackOnLevel = 2 Then

                If cTile(i).TileHeight = TSTPAD.TileHeights.TH_76 And cTile(i).Height <> cPanel(cTile(i).StackOnLevel).pHeight Then
                    'then the Tile is 76 and from StackOn
                    iHeight = CInt(cPanel(0).pHeightSTR)
                Else
                    iHeight = CInt(cPanel(0).pHeightSTR) + CInt(cPanel(1).pHeightSTR)
                End If

            ElseIf cTile(i).StackOnLevel = 3 Then

                If cTile(i).TileHeight = TSTPAD.TileHeights.TH_76 And cTile(i).Height <> cPanel(cTile(i).StackOnLevel).pHeight Then
                    'then the Tile is 76 and from StackOn
                    iHeight = CInt(cPanel(0).pHeightSTR) + CInt(cPanel(1).pHeightSTR)
                Else
                    iHeight = CInt(cPanel(0).pHeightSTR) + CInt(cPanel(1).pHeightSTR) + CInt(cPanel(2).pHeightSTR)
                End If

            End If

        Else

            Select Case strt

                Case 0 'Lvl 0
                    iHeight = 0

                Case 1 'Lvl 1
                    iHeight = Over45

                Case 2 'Lvl 2
                    If cTile(i).TileHeight = TSTPAD.TileHeights.TH_76 Then
                        iHeight = Over45
                    Else
                        ' A non-76 tile on level 2 starts at 15 + 38 = 53.
                        iHeight = Over45 + 38
                    End If

                Case 3 'Lvl 3

                    If cTile(i).TileHeight = TSTPAD.TileHeights.TH_76 Then
                        iHeight = Over45 + 38
                    Else
                        iHeight = Over45 + 76
                    End If

                Case 4 'Lvl 4

                    If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                        iHeight = Over45 + 76 + 15
                    Else
                        If cTile(i).TileHeight = TSTPAD.TileHeights.TH_76 Then
                            iHeight = Over45 + 76
                        Else
                            iHeight = Over45 + 114
                        End If
                    End If

                Case 5 'Lvl 5

                    If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                        'given the arrangement of the first level and no pedestals
                        If cTile(i).TileHeight = TSTPAD.TileHeights.TH_76 Then
                            iHeight = Over45 + 76 + 15
                        Else
                            ' This branch also needs cPanel(1) to hold a numeric pHeightSTR.
                            iHeight = Over45 + 76 + 15 + CInt(cPanel(1).pHeightSTR)
                        End If
                    Else
                        If cTile(i).TileHeight = TSTPAD.TileHeights.TH_76 Then
                            iHeight = Over45 + 114
                        Else
                            iHeight = Over45 + 152
                        End If
                    End If

            End Select

        End If

        'THIS LINE IDENTIFIES IF THERE IS Or Is Not A PANEL Used

        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            ' With no base panel, the 15 cross-tile allowance is taken off, so a level 0 tile
            ' gives -15.
            iHeight = iHeight - Over45
        End If

        NewHeights = CStr(iHeight)
        Return NewHeights 'returns the new height to the DIVIDER SUB...works for everything
    End Function
    Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Integer, ByVal iDepth As Double, ByRef X As Short, ByRef Y As Short, ByRef Z As Short)
        'Return Insertion Style for Text Placement (X,Y,Z)
        Dim Width As Double
        Width = 38

        ' Attribute numbers outside 1 to 11 leave X, Y and Z as the caller passed them.
        Select Case iAttribute
            Case 1, 4, 5, 6, 7, 8, 9, 10, 11 'Left Middle Center
                X = 0
                Y = 0
                Z = 0

            Case 2 'Left outside Bottom
                X = 0
                Y = -1
                Z = 0

            Case 3 'Right outside middle
                ' The sum is a Double. CShort rounds halves to even and throws OverflowException
                ' past 32767. Example: width 25 gives 12.5 + 38 = 50.5, which becomes 50. Width 24
                ' also gives 50.
                X = CShort(iWidth / 2 + Width)
                Y = 125 'changed from 30.625 to 125? 10-22-2004
                Z = 0

        End Select

    End Sub
    ''' <summary>
    ''' Attribute numbers 1 to 11 each fill all four outputs and match the numbering used by
    ''' TextPlacementLocation. Any other number leaves the outputs as passed in.
    ''' </summary>
    Public Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Integer)
        'Given a Single BasePanel Attribute, reports back the needed text in each attribute

        Select Case iAttribute
            Case 1
                'PANEL PART NUMBER
                sAttrTag = "PARTNUMB"
                sAttrPrompt = "Part Number"
                sAttrVal = mPanelBuilder.FindPartNumber_Full(cPanel(0).PartNumber, CStr(iWid))
                sAttrAj = "BC"
            Case 2
                'PANEL QUANTITY
                sAttrTag = "PSQT"
                sAttrPrompt = "Quantity"
                sAttrVal = "1"
                sAttrAj = "BC"
            Case 3
                'INSTALLATION TEXT
                sAttrTag = "ITEXT"
                sAttrPrompt = "Install Text"
                sAttrVal = iWid.ToString & Trim(strPanelTypeName)
                sAttrAj = "MC"
            Case 4
                'PANEL MFG TEXT
                sAttrTag = "PSMC"
                sAttrPrompt = "MFG"
                sAttrVal = CatalogCode
                sAttrAj = "BC"
            Case 5
                'PANEL ON TEXT
                Dim PSON As String
                Dim Pon1 As String
                Dim level As Integer
                Dim OnCnt As Integer


                With cPanel(0)
                    'IF THERE IS ONE, GET THE CORRECT VARIABLES AND TEXT
                    If .FrameON_Counter > 0 Then

                        For level = 1 To .GTable_Counter
                            For OnCnt = 1 To .FrameON_Level(level)
                                ' Pon1 starts as Nothing, which VB treats as equal to "". Every
                                ' entry, the first included, is therefore prefixed with a
                                ' backslash, as in "\A\B".
                                If Pon1 = "" Then
                                    Pon1 = "\" & .sifdata.ONs(level, OnCnt)
                                Else
                                    Pon1 = Pon1 & "\" & .sifdata.ONs(level, OnCnt)
                                End If
                            Next
                        Next
                        ' If the loops add no entries, PSON stays Nothing.
                        PSON = Pon1
                    Else
                        'IF THERE IS NO PS PANEL, GET THE PANEL TYPE TEXT
                        PSON = "\ \ \" & strPanelTypeName
                    End If
                End With

                ' Question marks are stripped from both the joined list and the fallback text.
                If InStr(PSON, "?") > 0 Then
                    PSON = Replace(PSON, "?", "")
                End If

                sAttrTag = "PSON"
                sAttrPrompt = "PSON"
                sAttrVal = PSON
                sAttrAj = "BC"

            Case 6
                'PANEL SEC TEXT
                sAttrTag = "PSEC"
                sAttrPrompt = "PSEC"
                sAttrVal = "BELTARA"
                sAttrAj = "BC"
            Case 7
                'PANEL TYPE PATH TEXT
                sAttrTag = "TYPE"
                sAttrPrompt = "TYPE Path"
                ' No separator is placed between the width and the type name, e.g. the folder,
                ' "\", "24", the type name, ".typ".
                sAttrVal = strTheSIFFiles_Dir & "\" & iWid & strPanelTypeName & ".typ"
                sAttrAj = "BC"

            Case 8
                'PANEL TEXT LINE 1 TEXT
                sAttrTag = "PST1"
                sAttrPrompt = "Tag 1"
                sAttrVal = ""
                sAttrAj = "BC"

            Case 9
                'PANEL TEXT LINE 2 TEXT
                sAttrTag = "PST2"
                sAttrPrompt = "Tag 2"
                sAttrVal = ""
                sAttrAj = "BC"

            Case 10
                'PANEL TEXT LINE 3 TEXT
                sAttrTag = "PST3"
                sAttrPrompt = "Tag 3"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 11
                'PANEL TYPE TEXT -----added 11/27/2013
                sAttrTag = "PANELTYPE"
                sAttrPrompt = "PANELTYPE"
                sAttrVal = "PANELTYPE"
                sAttrAj = "BC"

        End Select

    End Sub
    ''' <summary>
    ''' Builds "width-total---B or D-base-count", then one height per stack-on panel. Example: width
    ''' 24, total "107", base "35", count 0 gives "24-107---B-35-0". Counts outside 0 to 3 give "".
    ''' Total and base are read from the labels, so they must be current before this runs.
    ''' </summary>
    Public Function FindAtrValue(ByVal Widthh As Integer, ByVal AtrTag As String) As String
        'ADDED 1/21/05
        'FIND THE CORRECT ATTRIBUTE VALUE...IN ORDER TO POPULATE THE GRID

        Dim Wid As String = ""
        Dim totalheight As String = ""
        Dim basewheight As String = ""
        Dim StackOnCnt As String = ""
        Dim HeightPanel1 As String = ""
        Dim HeightPanel2 As String = ""
        Dim HeightPanel3 As String = ""
        Dim PT_Text As String

        Wid = CStr(Widthh)
        totalheight = lblTotalHeight.Text
        basewheight = lblBaseHeight.Text
        StackOnCnt = CStr(cPanel(0).StackOnCount)

        ' Only heights up to the stack-on count are looked up, so cPanel entries above the count
        ' are never read.
        If CDbl(StackOnCnt) = 1 Then
            HeightPanel1 = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, 1)
        ElseIf CDbl(StackOnCnt) = 2 Then
            HeightPanel1 = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, 1)
            HeightPanel2 = ConvertPanelHeight_PH_STR(cPanel(2).pHeight, 2)
        ElseIf CDbl(StackOnCnt) = 3 Then
            HeightPanel1 = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, 1)
            HeightPanel2 = ConvertPanelHeight_PH_STR(cPanel(2).pHeight, 2)
            HeightPanel3 = ConvertPanelHeight_PH_STR(cPanel(3).pHeight, 3)
        End If

        'determine B or D
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            PT_Text = "D"
        Else
            PT_Text = "B" 'Base Panel Actually...BP, Not Just P
        End If

        If CDbl(StackOnCnt) = 1 Then
            FindAtrValue = Wid & "-" & totalheight & "---" & PT_Text & "-" & basewheight & "-" & StackOnCnt & "-" & HeightPanel1
        ElseIf CDbl(StackOnCnt) = 2 Then
            FindAtrValue = Wid & "-" & totalheight & "---" & PT_Text & "-" & basewheight & "-" & StackOnCnt & "-" & HeightPanel1 & "-" & HeightPanel2
        ElseIf CDbl(StackOnCnt) = 3 Then
            FindAtrValue = Wid & "-" & totalheight & "---" & PT_Text & "-" & basewheight & "-" & StackOnCnt & "-" & HeightPanel1 & "-" & HeightPanel2 & "-" & HeightPanel3
        ElseIf CDbl(StackOnCnt) = 0 Then
            FindAtrValue = Wid & "-" & totalheight & "---" & PT_Text & "-" & basewheight & "-" & StackOnCnt
        Else
            FindAtrValue = ""
        End If

    End Function
End Class
