' Builds the element type list for the panel form by walking each level of the base panel and
' loading rows into typeItem. Each placed or imported tile on the inside or outside of a level
' gets a row, and each level side with no tile gets a "~" row. After the levels, each visible
' add-on panel gets one row. The level count comes from the base panel height (cPanel(0).pHeight)
' plus the visible outside panels, and add-on rows are stacked above it using FindTheTopLevel and
' FindAddOnTopLevel. LoadPlaceHoldItem and ItemHeight handle 76 height tiles, whose extra "^" row
' and "04"/"08" height code depend on the panel the tile stacks on.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "PRIVATE VARAIBLES"
    '####################################################################################################################
    '###########################################################################################    PRIVATE VARAIBLES()

    '###########################################################################################    TYPE VARAIBLES
    '###########################################################################################    ARRAY VARAIBLES

    '###########################################################################################    CLASS VARAIBLES

    '###########################################################################################    COLLECTION VARAIBLES

    '###########################################################################################    OTHER VARAIBLES

#End Region

#Region "PRIVATE FUNCTIONS"
    '####################################################################################################################
    ' Function Name: FindTheTopLevel
    ' Function Type: Integer
    ' Purpose: To Find Out What the panels top Level is
    '####################################################################################################################
    Private Function FindTheTopLevel() As Integer
        ' Any base height not listed below, such as PH_38, leaves the top level at 0.
        FindTheTopLevel = 0
        Select Case cPanel(0).pHeight
            Case cTALNEDORPanel.PanelHeights.PH_76
                FindTheTopLevel = 2
            Case cTALNEDORPanel.PanelHeights.PH_107, cTALNEDORPanel.PanelHeights.PH_130
                FindTheTopLevel = 3
            Case cTALNEDORPanel.PanelHeights.PH_168
                FindTheTopLevel = 4
            Case cTALNEDORPanel.PanelHeights.PH_206
                FindTheTopLevel = 5
        End Select
    End Function
    '####################################################################################################################
    ' Function Name: FindAddOnTopLevel
    ' Function Type: Integer
    ' Purpose: To Find the top of the Panels including any add-on panels
    '####################################################################################################################
    Private Function FindAddOnTopLevel(ByVal A As Integer) As Integer
        ' Starts from the base panel's top level and adds one for each visible panel from index 1
        ' up to A, so the add-on at A sits above every visible add-on before it. For example, a
        ' PH_168 base (4) with panels 1 and 2 visible gives 6 for A = 2. An A of 0 or less returns
        ' the base level.
        FindAddOnTopLevel = FindTheTopLevel()
        For X = 1 To A
            If cPanel(X).Visible = True Then FindAddOnTopLevel += 1
        Next
    End Function

#End Region

#Region "PRIVATE SUBS"

    '####################################################################################################################
    ' SUB NAME: LoadElementTypes
    ' PURPOSE: TO LOAD THE EXISTING ELEMNTS INTO THE ELEMENT TYPE STRUCTURE
    ' --- UPDATED 012410:1432 ---
    '####################################################################################################################
    Private Sub LoadElementTypes()

        Dim P As Integer
        Dim Top_Level As Integer

        ' Uses the same height-to-level mapping as FindTheTopLevel; an unlisted height leaves
        ' Top_Level at its default of 0.
        Select Case cPanel(0).pHeight
            Case cTALNEDORPanel.PanelHeights.PH_206
                Top_Level = 5
            Case cTALNEDORPanel.PanelHeights.PH_168
                Top_Level = 4
            Case cTALNEDORPanel.PanelHeights.PH_130
                Top_Level = 3
            Case cTALNEDORPanel.PanelHeights.PH_107
                Top_Level = 3
            Case cTALNEDORPanel.PanelHeights.PH_76
                Top_Level = 2
        End Select

        ' Each visible outside panel adds one level, so a PH_130 base (3) with two visible outside
        ' panels is walked up to level 5.
        For X = 1 To 3
            If Outsidepanel(X).Visible = True Then Top_Level = Top_Level + 1
        Next

        ' Level 0 is walked only when the base panel has a type; with PT_None the scan starts at
        ' level 1.
        P = IIf(cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None, 0, 1)

        For X = P To Top_Level
            ' A level side with no tile gets a "~" row at location 1 instead. A side whose tile is
            ' not found, or is neither placed nor imported, gets no row at all.
            If TileOn_InsideLevel(X) = True Then
                If boolFoundInside(X) Then
                    With cTile(intTileInside(X))
                        If .Placed Or .Imported Then
                            ' Glazed back, architectural glazed back and open back tiles are
                            ' listed as a "< >" row of type "None" rather than by part number, and
                            ' they get no "^" row.
                            If (.Type <> TSTPAD.TileTypes.Glazed_Back) And (.Type <> TSTPAD.TileTypes.Architectural_Glazed_Back) And (.Type <> TSTPAD.TileTypes.Open_Back) Then
                                ' The placeholder is loaded before the tile's own row, so the "^"
                                ' entry comes first in typeItem.
                                LoadPlaceHoldItem(intTileInside(X))
                                ' The "xx" is stripped from the part number, and the height code
                                ' comes from ItemHeight, so a 76 tile reflects the panel it stacks
                                ' on.
                                typeItem.LoadItemType(intTileInside(X), _
                                                      Replace(.PartNumber, "xx", ""), _
                                                      mTileInfo.ConvertTileType_TT_STR(.Type), _
                                                      .VeritcalPosition, _
                                                      .PanelLocation, _
                                                      ItemHeight(intTileInside(X), .TileHeight), _
                                                      False, False)
                            Else
                                typeItem.LoadItemType(intTileInside(X), "< >", "None", .VeritcalPosition, .PanelLocation, ItemHeight(intTileInside(X), .TileHeight), True, False)
                            End If
                        End If
                    End With
                End If
            Else
                typeItem.LoadItemType(intTileInside(X), "~", "None", X, 1, ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
            End If

            ' The outside pass mirrors the inside pass but uses location 0 and has no back-type
            ' exclusion, so every placed or imported outside tile is listed by its part number.
            If TileOn_OutsideLevel(X) = True Then
                If boolFoundOutside(X) Then
                    With cTile(intTileOutside(X))
                        If .Placed Or .Imported Then
                            LoadPlaceHoldItem(intTileOutside(X))
                            typeItem.LoadItemType(intTileOutside(X), _
                                                  Replace(.PartNumber, "xx", ""), _
                                                  mTileInfo.ConvertTileType_TT_STR(.Type), _
                                                  .VeritcalPosition, _
                                                  .PanelLocation, _
                                                  ItemHeight(intTileOutside(X), .TileHeight), _
                                                  False, False)
                        End If
                    End With
                End If
            Else
                ' An empty outside level gets a row at location 0, with its height taken from the
                ' level height.
                typeItem.LoadItemType(intTileOutside(X), "~", "None", X, 0, ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
            End If
        Next

        ' Add-ons start at index 1 when the base panel has a type and at 2 otherwise, mirroring
        ' the level 0 rule above.
        P = IIf(cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None, 1, 2)
        For X = P To 4
            ' The last two characters of the part number are dropped. The row uses location 2 and
            ' the add-on's own height string, and its level from FindAddOnTopLevel places it above
            ' the base and any earlier visible add-ons. Only these rows pass True as the last flag
            ' here.
            If cPanel(X).Visible = True Then typeItem.LoadItemType(X, cPanel(X).PartNumber.Substring(0, cPanel(X).PartNumber.Length - 2), "Panel Add-On", FindAddOnTopLevel(X), 2, cPanel(X).pHeightSTR, False, True)
        Next

    End Sub

    '####################################################################################################################
    ' SUB NAME: LoadPlaceHoldItem
    ' PURPOSE: TO LOAD A HIDDEN ELEMNT INTO THE ELEMENT TYPE STRUCTURE
    '####################################################################################################################
    Private Sub LoadPlaceHoldItem(ByVal index As Integer)
        With cTile(index)
            ' Only 76 height tiles get a placeholder; tiles of any other height load nothing.
            Select Case .TileHeight
                Case TSTPAD.TileHeights.TH_76
                    ' A tile that is not stacked (StackOnLevel 0 or less) gets a "^" row one
                    ' vertical position below its own, with height "04". A stacked tile gets one
                    ' only when the panel it stacks on is PH_38.
                    If .StackOnLevel <= 0 Then
                        typeItem.LoadItemType(index, "^", "Above Element", _
                                              .VeritcalPosition - 1, _
                                              .PanelLocation, "04", True, False)
                    Else
                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                            typeItem.LoadItemType(index, "^", "Above Element", _
                                                  .VeritcalPosition - 1, _
                                                  .PanelLocation, "04", True, False)
                        End If
                    End If
            End Select
        End With
    End Sub

    '####################################################################################################################
    ' FUNCTION NAME: ItemHeight
    ' PURPOSE: TO GET THE HEIGHT CODE OF AN ELEMENT
    '####################################################################################################################
    Private Function ItemHeight(ByVal Index As Integer, ByVal H As TSTPAD.TileHeights) As String
        With cTile(Index)
            ' A 76 tile gets "08" when it stacks on a PH_76 panel and "04" otherwise, including
            ' when it is not stacked. Every other height uses the standard conversion.
            Select Case H
                Case TSTPAD.TileHeights.TH_76
                    If .StackOnLevel > 0 Then
                        If cPanel(cTile(Index).StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                            Return "08"
                        Else
                            Return "04"

                        End If
                    Else
                        Return "04"
                    End If
                Case Else
                    Return ConvertTileHeight_TH_STR(H)
            End Select
        End With
    End Function


#End Region

#Region "PRIVATE CONTROL SUBS"
    '####################################################################################################################
    '###########################################################################################    PRIVATE CONTROL SUBS()
#End Region

#Region "PUBLIC SUBS"
    '####################################################################################################################
    '###########################################################################################    PUBLIC SUBS()
#End Region


End Class
