' Builds the list of element rows for the current panel assembly. LoadElementTypes first works out
' how many vertical levels the base panel and the visible outside add-on panels give. For each
' level it then passes typeItem.LoadItemType either the placed or imported tile on the inside and
' outside faces, or a "~" placeholder whose height comes from TheLevelHeight. After the levels it
' adds one row per visible add-on panel, at the level FindAddOnTopLevel derives from
' FindBaseTopLevel. All of these read shared form state (cPanel, cTile, Insidepanel, Outsidepanel
' and the per-level tile lookups), so that state must be filled before LoadElementTypes runs.
Imports System.Drawing.Printing.PrinterSettings
Imports DragButtonLib.LoggingCls
Imports System.Drawing.Printing
Imports System.Data.Odbc

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '###################################################################################
    '#####################  Declarations for Input/Output    ###########################
    '###################################################################################


    '############################################################################
    '################# Global variables for Loading Elements ####################
    '############################################################################

    '#################################################################
    '###################### Element Loading FUNC #####################
    '#################################################################
    Private Function TheLevelHeight(ByVal L As Integer) As GaldaLinPAD.TileHeights
        'called by LoadElementTypes to setup the level in full detail
        Select Case L
            ' Any branch that assigns nothing leaves the return at the enum's default zero value:
            ' an unlisted height, a hidden inside panel or an unmatched type. Level 1 is TH_66 for
            ' every panel.
            Case 1
                TheLevelHeight = GaldaLinPAD.TileHeights.TH_66
            Case 2
                ' For a standard base, level 2 follows the base height, e.g. PH_152 gives TH_79;
                ' every other base type gets TH_15.
                If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                    Select Case cPanel(0).pHeight
                        Case cGaldaLinPanel.PanelHeights.PH_107
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_30
                        Case cGaldaLinPanel.PanelHeights.PH_130
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_53
                        Case cGaldaLinPanel.PanelHeights.PH_152
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_79
                        Case cGaldaLinPanel.PanelHeights.PH_168
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_94
                        Case cGaldaLinPanel.PanelHeights.PH_183
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_107
                        Case cGaldaLinPanel.PanelHeights.PH_206
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_130
                    End Select
                Else
                    TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                End If
            Case 3
                ' A PH_91 base is tested before the type, so at that height level 3 is sized by
                ' the first inside add-on, cPanel(1), whatever the type. PH_38 and PH_15 map to
                ' the matching tile heights and anything else falls to TH_8. With Insidepanel(1)
                ' hidden nothing is assigned.
                If cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91 Then
                    If Insidepanel(1).Visible = True Then
                        If cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    End If
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                    ' Power bases use their own table for level 3, e.g. PH_152 gives TH_61 here,
                    ' where a standard base gets TH_79 at level 2.
                    Select Case cPanel(0).pHeight
                        Case cGaldaLinPanel.PanelHeights.PH_107
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Case cGaldaLinPanel.PanelHeights.PH_130
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        Case cGaldaLinPanel.PanelHeights.PH_152
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_61
                        Case cGaldaLinPanel.PanelHeights.PH_168
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_76
                        Case cGaldaLinPanel.PanelHeights.PH_183
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_91
                        Case cGaldaLinPanel.PanelHeights.PH_206
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_114
                    End Select
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                    If Insidepanel(1).Visible = True Then
                        If cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    End If
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then '12-16-10
                    ' Modular power and super bases get a fixed TH_38 at level 3.
                    TheLevelHeight = GaldaLinPAD.TileHeights.TH_38 '12-16-10
                End If
            Case 4
                ' From level 4 on, which add-on is read depends on the base type. A power base
                ' reads cPanel(L-3) and a standard base reads cPanel(L-2), each only while the
                ' matching Insidepanel is visible.
                If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                    If Insidepanel(1).Visible = True Then
                        If cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    End If
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                    If Insidepanel(2).Visible = True Then
                        If cPanel(2).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(2).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    End If
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then '12-16-10
                    ' Modular and super bases read cPanel(1) here and fall back to TH_38 when
                    ' Insidepanel(1) is hidden.
                    If Insidepanel(1).Visible = True Then
                        If cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    Else
                        TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                    End If
                End If
            Case 5
                If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                    If Insidepanel(2).Visible = True Then
                        If cPanel(2).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(2).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    End If
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                    If Insidepanel(3).Visible = True Then
                        If cPanel(3).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(3).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    End If
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then '12-16-10
                    ' Level 5 of a modular or super base reads cPanel(1) again, the same add-on as
                    ' level 4, with the same TH_38 fallback.
                    If Insidepanel(1).Visible = True Then
                        If cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    Else
                        TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                    End If
                End If
            Case 6
                If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                    If Insidepanel(3).Visible = True Then
                        If cPanel(3).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(3).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    End If
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                    ' A standard base always gets TH_8 at level 6, without checking any add-on.
                    TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then '12-16-10
                    ' Insidepanel(2) takes priority over Insidepanel(1) here; with both hidden
                    ' nothing is assigned.
                    If Insidepanel(2).Visible = True Then
                        If cPanel(2).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(2).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    ElseIf Insidepanel(1).Visible = True Then
                        If cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_38 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_38
                        ElseIf cPanel(1).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_15
                        Else
                            TheLevelHeight = GaldaLinPAD.TileHeights.TH_8
                        End If
                    End If
                End If
        End Select

    End Function


    ''' <summary>
    ''' Returns the stored height text of tile Index. LoadElementTypes uses it for real tiles, while
    ''' placeholders take their height from TheLevelHeight instead.
    ''' </summary>
    Private Function ItemHeight(ByVal Index As Integer) As String
        Return (cTile(Index).HeightSTR)
    End Function

    ''' <summary>
    ''' The level for add-on A is the base top level plus one for each visible cPanel from 1 through
    ''' A, A included. Example: a standard base (2) with add-ons 1 and 2 visible puts add-on 2 at
    ''' level 4.
    ''' </summary>
    Private Function FindAddOnTopLevel(ByVal A As Integer) As Integer
        Dim L As Integer
        Dim X As Integer
        X = FindBaseTopLevel()
        For L = 1 To A
            If cPanel(L).Visible Then
                X = X + 1
            End If
        Next

        Return (X)
    End Function

    ''' <summary>
    ''' Heights not listed and PT_None match no branch and return 0. Power panels with a height
    ''' above 97 return 2.
    ''' </summary>
    Private Function FindBaseTopLevel() As Integer
        ' For modular, super and power bases the result is one below the starting TopL that
        ' LoadElementTypes picks for the same panel; for standard bases both are 2. Power heights
        ' are compared numerically against 97 through the enum's underlying value.
        Select Case cPanel(0).Type
            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel, cGaldaLinPanel.PanelTypes.Super_Panel
                Select Case cPanel(0).pHeight
                Case cGaldaLinPanel.PanelHeights.PH_91
                    Return (1)
                Case cGaldaLinPanel.PanelHeights.PH_107, cGaldaLinPanel.PanelHeights.PH_130
                    Return (2)
                Case cGaldaLinPanel.PanelHeights.PH_168, cGaldaLinPanel.PanelHeights.PH_183
                    Return (3)
                Case cGaldaLinPanel.PanelHeights.PH_206
                    Return (4)
                End Select
            Case cGaldaLinPanel.PanelTypes.Power_Panel
                Select Case cPanel(0).pHeight
                    Case Is <= 97
                        Return (1)
                    Case Is > 97
                        Return (2)
                End Select
            Case cGaldaLinPanel.PanelTypes.Standard_Panel
                Return (2)
        End Select

    End Function

    ''' <summary>
    ''' Rows are loaded in a fixed order: for each level an inside row, then an outside row, then
    ''' the add-on rows. The per-level arrays (TileOn_InsideLevel, boolFoundInside, intTileInside
    ''' and their outside twins) are indexed up to TopL, so they must cover that range.
    ''' </summary>
    Private Sub LoadElementTypes()
        Dim L As Integer
        Dim N As Integer
        Dim TopL As Integer
        'setup and load the Information objects into the Item class array

        'set top level
        Select Case cPanel(0).Type
            Case cGaldaLinPanel.PanelTypes.Power_Panel
                ' Power bases up to 97 start with two levels and taller ones with three.
                If cPanel(0).pHeight <= 97 Then
                    TopL = 2
                Else
                    TopL = 3
                End If
            Case cGaldaLinPanel.PanelTypes.Standard_Panel
                TopL = 2
            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel, cGaldaLinPanel.PanelTypes.Super_Panel '12-16-10
                ' An unlisted modular or super height, or a PT_None base, leaves TopL at 0, so
                ' only add-on levels are counted.
                Select Case cPanel(0).pHeight
                    Case cGaldaLinPanel.PanelHeights.PH_91
                        TopL = 2
                    Case cGaldaLinPanel.PanelHeights.PH_107, cGaldaLinPanel.PanelHeights.PH_130
                        TopL = 3
                    Case cGaldaLinPanel.PanelHeights.PH_168, cGaldaLinPanel.PanelHeights.PH_183
                        TopL = 4
                    Case cGaldaLinPanel.PanelHeights.PH_206
                        TopL = 5
                End Select
        End Select
            '12-16-10
            For N = 1 To 4
                ' Each visible outside add-on adds one level. Example: a PH_130 modular base (3)
                ' with two visible add-ons gives TopL 5, so levels 1 to 5 are loaded.
                If Outsidepanel(N).Visible Then
                    TopL = TopL + 1
                End If
            Next

            For L = 1 To TopL
                ' A level marked as holding a tile yields an inside row only if the tile was found
                ' and is placed or imported; otherwise that level gets no inside row at all. An
                ' empty level gets a "~" placeholder of type None at vertical position L-1 and
                ' location 1, with the first flag True and its height from TheLevelHeight(L).
                If TileOn_InsideLevel(L) Then
                    '12-16-10
                    If boolFoundInside(L) Then
                        With cTile(intTileInside(L)) '1-1-12
                            If .Placed Or .Imported Then '11-3-13
                                ' Back-face glazing and pass-through tiles are listed with the "<
                                ' >" marker, type None and the first flag True, not under their
                                ' own part number. Other tiles use their part number with every
                                ' "xx" removed (e.g. "ABxx12" becomes "AB12"), their type text and
                                ' ItemHeight.
                                If .Type = GaldaLinPAD.TileTypes.Architectural_Glazed_Back Or _
                                    .Type = GaldaLinPAD.TileTypes.Pass_Through_Back Or _
                                        .Type = GaldaLinPAD.TileTypes.Glazed_Centered_Back Or _
                                        .Type = GaldaLinPAD.TileTypes.Glazed_Double_Back Then
                                    typeItem.LoadItemType(intTileInside(L), "< >", "None", .VeritcalPosition, .PanelLocation, .HeightSTR, True, False)
                                Else '9-22-09
                                    '7-20-15
                                    typeItem.LoadItemType(intTileInside(L), Replace(.PartNumber, "xx", ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(intTileInside(L)), False, False)
                                End If
                            End If '12-16-10
                        End With
                    End If
                Else
                    '8-8-15
                    typeItem.LoadItemType(intTileInside(L), "~", "None", L - 1, 1, _
                                          ConvertTileHeight_TH_STR(TheLevelHeight(L)), True, False)
                    
                End If
                '12-16-10
                If TileOn_OutsideLevel(L) Then
                    ' Outside tiles follow the same rules without the back-glazing special case;
                    ' outside placeholders use location 0 where inside ones use 1.
                    If boolFoundOutside(L) Then
                        With cTile(intTileOutside(L))
                            If .Placed Or .Imported Then '11-3-13
                                '7-20-15
                                typeItem.LoadItemType(intTileOutside(L), Replace(.PartNumber, "xx", ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(intTileOutside(L)), False, False)
                            End If
                        End With
                    End If
                Else
                    '11-8-08
                    typeItem.LoadItemType(intTileOutside(L), "~", "None", L - 1, 0, _
                                          ConvertTileHeight_TH_STR(TheLevelHeight(L)), True, False)
                End If
            Next L
            '12-16-10
            If cPanel(0).Type <> cGaldaLinPanel.PanelTypes.PT_None Then
                ' With a PT_None base the add-on loop starts at 2, skipping Outsidepanel(1).
                N = 1
            Else
                N = 2
            End If
            For N = N To 4
                If Outsidepanel(N).Visible = True Then
                    ' Add-on rows drop the last two characters of the panel part number, so a part
                    ' number shorter than two characters makes Substring throw. Unlike tile rows,
                    ' they use location 2, the add-on's own height text and the final flag True.
                    typeItem.LoadItemType(N, cPanel(N).PartNumber.Substring(0, cPanel(N).PartNumber.Length - 2), "Panel Add-On", FindAddOnTopLevel(N), 2, cPanel(N).pHeightSTR, False, True)

                End If
            Next
        End Sub

    ''' <summary>
    ''' Writes one option block as six KEY=value lines in the fixed order ISL, ION, IOD, IOG, IOP,
    ''' END. fileNumber must already be open for output through FileOpen. Values are concatenated as
    ''' given, with no quoting or escaping.
    ''' </summary>
    Private Sub PrintOptionToTYP(ByVal fileNumber As Integer, _
                                 ByVal ISL As String, _
                                 ByVal ION As String, _
                                 ByVal IOD As String, _
                                 ByVal IOG As String, _
                                 ByVal IOP As String, _
                                 ByVal soEND As String)

        PrintLine(fileNumber, "ISL=" & ISL)
        PrintLine(fileNumber, "ION=" & ION)
        PrintLine(fileNumber, "IOD=" & IOD)
        PrintLine(fileNumber, "IOG=" & IOG)
        PrintLine(fileNumber, "IOP=" & IOP)
        PrintLine(fileNumber, "END=" & soEND)
    End Sub

End Class
