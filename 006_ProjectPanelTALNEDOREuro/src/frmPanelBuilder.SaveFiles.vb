' Writes a panel type's save files. SaveFiles checks the type name and project path, totals list
' prices through TotalListPrice, then calls Save_PTY. Only when that succeeds does it run the SIF,
' MSB, TYP and bitmap saves and update the types list. SaveAs asks for a new name in a file dialog
' and then hands off to SaveFiles. Save_MSB writes a sectioned key=value text file through VB file
' number 1, with one 2D symbol and one 3D symbol for each allowed panel width. The values written
' come from the shared mDeclare panel and tile arrays.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32.Registry
Imports PanelBuilderLib
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Declarations"


#End Region

#Region "Save"
    '====================================================================================================================================================================== MSB FILE
    Private Sub Save_MSB(ByVal FilePath As String)

        '===================================================================, ===================================================
        'Modified 08/12/05 msb size
        'Modified 04/06/09 msb top trim color
        'Modified to use the correct Elevation color. (4/8/09)
        '========================================================================================================================


        'Purpose:  Write the symbol data to MSB file.

        Dim intPW As Integer
        Dim dblPD As Double
        Dim intMM As Integer
        Dim SymCnt As Integer
        Dim Shape As Integer
        Dim SymbolType As String
        Dim ComponentTotal As Short
        Dim intHeightCompCount As Short
        Dim ii As Short
        Dim tem1, iCount As Integer
        Dim k, i, v As Integer
        Dim TextPlacement As String
        Dim AttrName, AttrPosition, AttrVis, AttrJust As String
        Dim TX, TY, Dir As Short
        Dim z As Integer

        Try

            ' Runs before anything is written; the 3D tile loop further down reads the inside and
            ' outside tile arrays (boolFoundInside, intTileInside and the outside pair).
            FindInsideOutsideTiles()

            ' An empty path stops the save before any file is deleted or opened, so no MSB is
            ' produced.
            If FilePath = "" Then
                VB.MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Exit Sub
            End If

            '** KILL THE FILE **
            If System.IO.File.Exists(FilePath) Then
                Kill(FilePath)
            End If

            '=== Open the msb file for output and include any errors that may occur. ===
            FileClose(1)
            ' Output mode creates the file fresh. Every PrintLine in this method writes to file
            ' number 1, and the FileClose just above frees that number in case an earlier save
            ' left it open.
            FileOpen(1, FilePath, OpenMode.Output)

            'get the total symbol count
            iCount = 0
            ' Counts the widths from 40 to 150 in steps of 10 that WidthOK accepts, up to twelve
            ' of them.
            For z = 40 To 150 Step 10
                If WidthOK(z) Then
                    iCount = iCount + 1
                End If
            Next

            ' Each accepted width gets a 2D and a 3D symbol, so the count doubles; for example, 8
            ' accepted widths give NumSym=16 and sixteen passes of the symbol loop.
            iCount = iCount * 2
            tem1 = iCount
            'so that we can increment as we go along
            'get the first valid panel width
            For z = 40 To 150 Step 10
                ' intPW starts at the smallest accepted width and is only advanced at the end of
                ' each 3D symbol, so each 2D/3D pair shares one width.
                If WidthOK(z) Then
                    intPW = z
                    Exit For
                End If
            Next

            ' The panel depth written to PD and W2 is fixed at 9.5 for every symbol.
            dblPD = 9.5
            'tell Vista what will follow this statement
            PrintLine(1, "[Global]")
            ' write the symbol count 
            PrintLine(1, "NumSym=" & CStr(iCount))
            'assumes a triple width preset name for two wides
            PrintLine(1, "IF=" & mDeclare.CatalogCode)
            ' Trim drops surrounding spaces from the panel type name; the same trimmed name is
            ' reused in each BL line.
            PrintLine(1, "TY=" & Trim(mDeclare.strPanelTypeName))

            PrintLine(1, "MF=TEK")
            PrintLine(1, "SS= ")
            PrintLine(1, "SL=-ETSMT.SYL")
            ' SymCnt doubles as the symbol number in the [Sym_n] and [Attr_n_m] section names.
            For SymCnt = 1 To tem1
                'Get symbol infomation and increment the file numbers
                Shape = SymCnt
                ' The listed odd numbers 1 through 15 get the 2D branch, and every other number
                ' gets the 3D branch. With widths 40 and 60 accepted, for example, symbols 1 and 3
                ' are 2D and 2 and 4 are 3D.
                If SymCnt = 1 Or SymCnt = 3 Or SymCnt = 5 Or SymCnt = 7 Or SymCnt = 9 Or SymCnt = 11 Or SymCnt = 13 Or SymCnt = 15 Then
                    '2D Symbol Type
                    SymbolType = "2D"
                    ComponentTotal = Component2D()
                    ' A 2D symbol declares 11 attributes, matching the eleven [Attr_] sections
                    ' written at the end of this pass; a 3D symbol declares none.
                    intHeightCompCount = 11
                Else
                    SymbolType = "3D"
                    ComponentTotal = Component3D()
                    intHeightCompCount = 0
                End If

                ' The whole symbol, header and components alike, is written only when the current
                ' width passes WidthOK.
                If WidthOK(intPW) Then
                    'tell Vista what will follow this statement
                    PrintLine(1, "")
                    'write the symbol number
                    PrintLine(1, "[Sym_" & CStr(Shape) & "]")
                    ' write the number of components
                    PrintLine(1, "NumComp=" & CStr(ComponentTotal))
                    ' write the number of heights
                    PrintLine(1, "NumAttr=" & CStr(intHeightCompCount))
                    PrintLine(1, "ST=" & SymbolType.Substring(0))
                    PrintLine(1, "PW=" & CStr(intPW))
                    PrintLine(1, "PD=" & CStr(dblPD))
                    PrintLine(1, "W1=-220,-220")
                    ' W2 is the width times ten followed by the depth, formatted with the
                    ' invariant culture so the decimal mark stays a period; width 60 gives
                    ' "W2=600,9.5".
                    PrintLine(1, "W2=" & CStr(intPW * 10) & "," & dblPD.ToString(System.Globalization.CultureInfo.InvariantCulture))

                    If SymbolType = "2D" Then
                        ' The block name is the width followed by the trimmed type name, with "-3"
                        ' added for 3D. Width 60 and type "ABC" give "60ABC" and "60ABC-3".
                        PrintLine(1, "BL=" & intPW.ToString & Trim(mDeclare.strPanelTypeName))
                    Else
                        PrintLine(1, "BL=" & intPW.ToString & Trim(mDeclare.strPanelTypeName) & "-3")
                    End If
                    PrintLine(1, "IP=0,0,0")

                    If SymbolType = "2D" Then
                        'Determine how many available spots there are for symbol height components 
                        'to be entered into the Symbol
                        If mDeclare.cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None Or mDeclare.cPanel(0).Visible = True Then
                            ' intMM is the running component number within this symbol. With a
                            ' main panel it starts at 1, which that panel takes, and otherwise it
                            ' starts at 0, so the first add-on becomes component 1.
                            intMM = 1 'Starting point for 2D components

                            ' Raceway variants ask Symbol2DName for the same name as their base
                            ' panel type.
                            Select Case mDeclare.cPanel(0).Type
                                Case cTALNEDORPanel.PanelTypes.Modular_Panel, cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway
                                    WriteSymbol_2D(intMM, Shape, intPW, "Modular Panel", Symbol2DName(intPW, cTALNEDORPanel.PanelTypes.Modular_Panel), "Panel_201-001")
                                Case cTALNEDORPanel.PanelTypes.Super_Panel, cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
                                    WriteSymbol_2D(intMM, Shape, intPW, "Super Panel", Symbol2DName(intPW, cTALNEDORPanel.PanelTypes.Super_Panel), "Panel_201-001")
                                Case cTALNEDORPanel.PanelTypes.Door_Panel
                                    WriteSymbol_2D(intMM, Shape, intPW, "Door Panel", Symbol2DName(intPW, cTALNEDORPanel.PanelTypes.Door_Panel), "Panel_201-001")
                            End Select
                        Else
                            intMM = 0 'Starting point for 2D components
                        End If

                        ' Positions 1 to 4 of cPanel hold the add-ons. Each visible one takes the
                        ' next component number.
                        For k = 1 To 4
                            If mDeclare.cPanel(k).Visible = True Then
                                'Bumps us off the last symbol heights to start on the next available height component
                                intMM = intMM + 1
                                Select Case mDeclare.cPanel(k).Type
                                    Case cTALNEDORPanel.PanelTypes.AddOn 'the actual Addon
                                        WriteSymbol_2D(intMM, Shape, intPW, "Addon Module", Symbol2DName(intPW, cTALNEDORPanel.PanelTypes.AddOn), "Panel_201-001")
                                    Case cTALNEDORPanel.PanelTypes.AddOn_LayIn
                                        WriteSymbol_2D(intMM, Shape, intPW, "Addon Module_LayIn", Symbol2DName(intPW, cTALNEDORPanel.PanelTypes.AddOn_LayIn), "Panel_201-001")
                                    Case cTALNEDORPanel.PanelTypes.AddOn_TPM42
                                        WriteSymbol_2D(intMM, Shape, intPW, "Addon Module_TPM42", Symbol2DName(intPW, cTALNEDORPanel.PanelTypes.AddOn_TPM42), "Panel_201-001")
                                End Select
                            End If
                        Next

                        ' Any top trim other than N adds one more component, whose block name is
                        ' built from the width: width 60 gives "-TT60TT".
                        If mDeclare.cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
                            intMM = intMM + 1
                            WriteSymbol_2D(intMM, Shape, intPW, "Top Trim", "-TT" & CStr(intPW) & "TT", "Panel_201-001")
                        End If
                    Else
                        ' The 3D main panel follows the same numbering rule as the 2D one. Every
                        ' main panel type is labelled "Power Panel" and placed at the origin with
                        ' rotation 0.
                        If mDeclare.cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None Or mDeclare.cPanel(0).Visible = True Then
                            intMM = 1 'Starting point for 3D components

                            Select Case mDeclare.cPanel(0).Type
                                Case cTALNEDORPanel.PanelTypes.Modular_Panel, cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway
                                    WriteSymbol_3D(intMM, Shape, intPW, "Power Panel", 0, "0,0,0", Symbol3DName(intPW, cTALNEDORPanel.PanelTypes.Modular_Panel), "Panel_201-001")
                                Case cTALNEDORPanel.PanelTypes.Super_Panel, cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
                                    WriteSymbol_3D(intMM, Shape, intPW, "Power Panel", 0, "0,0,0", Symbol3DName(intPW, cTALNEDORPanel.PanelTypes.Super_Panel), "Panel_201-001")
                                Case cTALNEDORPanel.PanelTypes.Door_Panel
                                    WriteSymbol_3D(intMM, Shape, intPW, "Power Panel", 0, "0,0,0", Symbol3DName(intPW, cTALNEDORPanel.PanelTypes.Door_Panel), "Panel_201-001")
                            End Select
                        Else
                            intMM = 0 'Starting point for 3D components
                        End If

                        ' Only the first StackOnCount add-on positions are examined. Unlike the 2D
                        ' loop, the 3D add-on loop does not always scan all four.
                        If mDeclare.cPanel(0).StackOnCount > 0 Then
                            'write a 3d symbol for the matching addon
                            For i = 1 To mDeclare.cPanel(0).StackOnCount
                                If mDeclare.cPanel(i).Visible = True Then

                                    intMM = intMM + 1
                                    'enter a component for the addon
                                    Select Case mDeclare.cPanel(i).Type
                                        Case cTALNEDORPanel.PanelTypes.AddOn 'the actual Addon
                                            ' The stack position i decides which of the four flags
                                            ' passed to AddOnIPZ is true, and its result becomes
                                            ' the z of the insertion point "0,0,z". Symbol3DName
                                            ' receives StackOnCount here as its second argument.
                                            Select Case i
                                                Case 1 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 2 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 3 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 4 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                            End Select
                                        Case cTALNEDORPanel.PanelTypes.AddOn_LayIn 'the actual Addon-lay-in
                                            Select Case i
                                                Case 1 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 2 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 3 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 4 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                            End Select
                                        Case cTALNEDORPanel.PanelTypes.AddOn_TPM42
                                            Select Case i
                                                Case 1 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn - PE42", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 2 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn - PE42", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 3 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn - PE42", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                                Case 4 : WriteSymbol_3D(intMM, Shape, intPW, "AddOn - PE42", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intPW, mDeclare.cPanel(0).StackOnCount), "Panel_201-001")
                                            End Select
                                    End Select
                                End If
                            Next
                        End If

                        ' Eight tile levels, 0 to 7, are checked. Each level can add an inside
                        ' component, an outside component, or both, and each one takes the next
                        ' component number.
                        For v = 0 To 7
                            If boolFoundInside(v) Then
                                With mDeclare.cTile(intTileInside(v))
                                    ' Inside tiles of type None_PT, Glazed_Back, Open_Back or
                                    ' Architectural_Glazed_Back are not written as components and
                                    ' do not use up a component number.
                                    If .Type <> TSTPAD.TileTypes.None_PT And _
                                        .Type <> TSTPAD.TileTypes.Glazed_Back And _
                                        .Type <> TSTPAD.TileTypes.Open_Back And .Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                                        intMM = intMM + 1
                                        WriteSymbol_3D(intMM, Shape, intPW, "In_Tile_" & CStr(intMM), 0, TileInsertionPoint_3D(intPW, 0, NewHeights(intTileInside(v))), Symbol3DName_Elements(intPW, intTileInside(v)), FindTileColorLabel(.ButtonColor, intTileInside(v)) & "-" & .ACADColor)
                                    End If
                                End With
                            End If
                            If boolFoundOutside(v) Then
                                ' Outside tiles are written without a type filter and with
                                ' rotation 180. Their z comes from NewHeights for that tile, like
                                ' the inside tiles.
                                intMM = intMM + 1
                                With mDeclare.cTile(intTileOutside(v))
                                    WriteSymbol_3D(intMM, Shape, intPW, "Out_Tile_" & CStr(intMM), 180, TileInsertionPoint_3D(intPW, 0, NewHeights(intTileOutside(v))), Symbol3DName_Elements(intPW, intTileOutside(v)), FindTileColorLabel(.ButtonColor, intTileOutside(v)) & "-" & .ACADColor)
                                End With
                            End If
                        Next v
                        If mDeclare.cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
                            intMM = intMM + 1
                            ' The 3D top trim is placed at a z equal to the total height label's
                            ' text, on the fixed "TopTrim-254" label rather than a tile color.
                            WriteSymbol_3D(intMM, Shape, intPW, "TopTrim", 0, "0,0," & CStr(lblTotalHeight.Text), Symbol3DName(intPW), "TopTrim-254")  'Top Trim
                        End If
                        ' Advances the width for the next 2D/3D pair, jumping over 50, 70, 110 and
                        ' 130. Starting at 40, the widths run 40, 60, 80, 90, 100, 120, 140, 150,
                        ' and 150 stays put.
                        If intPW < 150 Then
                            intPW = intPW + 10
                            'Skip Panels 50-70 and 110-130
                            If intPW = 50 Or intPW = 70 Or intPW = 110 Or intPW = 130 Then
                                intPW = intPW + 10
                            End If
                        End If
                    End If
                    ' Writes the eleven attribute sections declared by NumAttr=11 for this 2D
                    ' symbol.
                    If SymbolType = "2D" Then
                        'write every component on a symbol
                        For ii = 1 To 11
                            'write the section header
                            PrintLine(1, "")
                            PrintLine(1, "[Attr_" & CStr(Shape) & "_" & CStr(ii) & "]")
                            'set up for the comp being processed
                            If ii = 3 Then
                                ' Attribute 3 is the only one written visible (VI=1) and uses its
                                ' own text layer; the other ten are hidden on the spec attribute
                                ' layer.
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=100")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=1")
                            Else
                                PrintLine(1, "LC=Specattr-003")
                                PrintLine(1, "TH=100")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=0")
                            End If

                            ' TX, TY and Dir are reset to zero before each call, so whatever
                            ' TextPlacementLocation leaves in them is what gets written.
                            TX = 0
                            TY = 0
                            Dir = 0
                            TextPlacementLocation(ii, intPW, dblPD, TX, TY, Dir)
                            ' Joins the three values as x,y,direction; TX=10, TY=-5 and Dir=90
                            ' give "TP=10,-5,90".
                            TextPlacement = Trim(CStr(TX)) & "," & Trim(CStr(TY)) & "," & Trim(CStr(Dir))
                            PrintLine(1, "TP=" & TextPlacement)
                            AttrName = ""
                            AttrPosition = ""
                            AttrVis = ""
                            AttrJust = ""

                            'Find each height attribute values
                            FindAttribute(ii, AttrName, AttrPosition, AttrVis, AttrJust, intPW)

                            ' The four Attr strings are cleared before FindAttribute runs, so an
                            ' index it leaves alone writes empty AT, AP, AV and AJ values.
                            PrintLine(1, "AT=" & AttrName)
                            PrintLine(1, "AP=" & AttrPosition)
                            PrintLine(1, "AV=" & AttrVis)
                            PrintLine(1, "AJ=" & AttrJust)
                        Next ii
                    End If
                End If

            Next SymCnt 'closes the symbol count

        Catch ex As Exception
            ' On any exception the user sees the message, file 1 is closed, and the cursor is
            ' restored; whatever was written before the failure stays in the file.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving File")
            FileClose(1)
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

        'close the file
        FileClose(1)

    End Sub
#End Region

#Region "Save As"
    '=================================================================================================================================================================

    '============================================================= SAVE AS ROUTINE ========================================================================

    Private Function SaveAs() As Boolean

        ' The dialog is offered only when the main panel or the first add-on is visible; otherwise
        ' the function returns its default of False.
        If mDeclare.cPanel(0).Visible Or mDeclare.cPanel(1).Visible Then

            Dim SaveDialog As New SaveFileDialog()
            Dim tempFile As String
            Dim y As Integer

            ' Keeps the name in use before the dialog so the chosen name can be compared with it
            ' afterwards.
            tempFile = mDeclare.strPanelTypeName

            With SaveDialog

                .Title = "Save As"
                .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                .DefaultExt = "pty"
                .InitialDirectory = mDeclare.strTheProjectPath
                ' The dialog opens in the project folder with the current type name as the
                ' suggested file name.
                .FileName = mDeclare.strPanelTypeName & ".pty"

                If .ShowDialog = DialogResult.OK Then

                    ' Takes the text after the last path separator and drops the last four characters,
                    ' which assumes a four-character extension such as ".pty"; "Types\60ABC.pty"
                    ' becomes "60ABC".
                    y = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
                    mDeclare.strPanelTypeName = .FileName.Substring(y)
                    mDeclare.strPanelTypeName = mDeclare.strPanelTypeName.Substring(0, mDeclare.strPanelTypeName.Length - 4)
                    Me.cboTypes.Text = mDeclare.strPanelTypeName

                    ' Choosing the same name flags ReplaceExistingFile; SaveFiles clears that flag
                    ' again after a successful save.
                    If mDeclare.strPanelTypeName = tempFile Then
                        mDeclare.ReplaceExistingFile = True
                    End If

                    ' SaveAs reports exactly what SaveFiles returns.
                    If SaveFiles() Then
                        SaveAs = True
                    Else
                        SaveAs = False
                    End If
                Else
                    ' Cancelling the dialog leaves the name unchanged and returns False.
                    Exit Function
                End If
            End With
        End If

    End Function
    '=================================================================================================================================================================

#End Region

#Region "SaveFiles"

    ''' <summary>
    ''' Adds up the PL list prices of the visible panels and the placed or visible tiles, and
    ''' returns the sum as formatted text.
    ''' </summary>
    Private Function TotalListPrice() As String

        Dim tile As Integer
        Dim tempNumber As Double
        Dim tempDP As Double

        ' Visibility for panels 0 to 4 is taken from the Outsidepanel controls, while the price
        ' comes from the matching mDeclare.cPanel entry.
        For tile = 0 To 4
            With Outsidepanel(tile)
                If .Visible Then
                    If mDeclare.cPanel(tile).sifdata.PL <> "" Then
                        ' An empty PL counts as zero; any other text is converted with CDbl under
                        ' the current culture.
                        tempDP = CDbl(mDeclare.cPanel(tile).sifdata.PL)
                    Else
                        tempDP = 0
                    End If
                    tempNumber += tempDP
                End If
            End With
        Next

        For tile = 0 To 14
            With mDeclare.cTile(tile)
                ' Tiles 0 to 14 count when they are either placed or visible.
                If .Placed Or .Visible Then
                    If mDeclare.cTile(tile).sifData.PL <> "" Then
                        tempDP = CDbl(mDeclare.cTile(tile).sifData.PL)
                    Else
                        tempDP = 0
                    End If
                    tempNumber += tempDP
                End If
            End With
        Next

        ' The total is formatted with group separators and two decimals; 1234.5 becomes "1,234.50"
        ' under a culture that uses a comma for grouping and a period for decimals.
        Return Format(tempNumber, "#,##0.00")


    End Function

    ''' <summary>
    ''' Returns True only when the PTY file saves. ImportedFile skips the name-length and
    ''' project-path checks.
    ''' </summary>
    Private Function SaveFiles(Optional ByVal ImportedFile As Boolean = False) As Boolean

        Dim y As Integer
        Dim boolOK As Boolean
        Dim strHeight As String
        Dim tempPTY As String

        strHeight = Me.lblTotalHeight.Text
        boolOK = True
        ' An empty type name fails at once, before the cursor or the Wait flag change.
        If mDeclare.strPanelTypeName = "" Then
            Return False
        End If

        If ImportedFile = False Then

            y = mDeclare.strPanelTypeName.Length
            'Change made to allow for file names with 20 characters or less
            If y > 20 Then
                ' Length is the only test applied to the name here; a 21-character name fails.
                boolOK = False
            End If
            If Not boolOK Then
                VB.MsgBox("Panel Type name must start with the panel height - '" & strHeight & "' and no longer than 20 characters", MsgBoxStyle.Exclamation, "  Invalid Panel Type Name")
                ' After a rejected name, the combo box is reset to the panel height text.
                Me.cboTypes.Text = strHeight
                Return False
            End If

            ' Without a project path there is nowhere to put the PTY file, so the save stops.
            If mDeclare.strTheProjectPath = "" Then
                VB.MsgBox("There is currently no project path set." & Chr(13) & "Save files are saved to the project directory, so can not continue.", MsgBoxStyle.Exclamation, "  No Project Path Specified - Can Not Save")
                Return False
            End If
        End If

        ' The wait cursor and mDeclare.Wait are set here and cleared on both the success and the
        ' failure path below.
        Cursor = Cursors.WaitCursor
        mDeclare.Wait = True

        ' The PTY save alone decides success. The SIF, MSB, TYP and bitmap saves run only after
        ' it, and their outcomes are not checked. The MSB goes to the 3D symbol folder and the
        ' rest to the SIF folder.
        'calculate list price total
        ListPriceTotal = TotalListPrice()
        ' The PTY path is the project folder and type name with no extension added here; the False
        ' argument is passed through to Save_PTY.
        If Save_PTY(mDeclare.strTheProjectPath & "\" & mDeclare.strPanelTypeName, False) Then

            Save_SIF(mDeclare.strTheSIFFiles_Dir)

            Save_MSB(mDeclare.strThe3DSym_Dir & "\" & mDeclare.strPanelTypeName & ".msb")

            Save_TYP(mDeclare.strTheSIFFiles_Dir)

            SavePanelBMP(mDeclare.strTheSIFFiles_Dir & "\" & mDeclare.strPanelTypeName)

            'Be sure new type is put on the list
            tempPTY = mDeclare.strPanelTypeName & ".pty"

            ' ListBox.FindString matches the first item that begins with the text, ignoring case,
            ' so an entry is added only when nothing on the list starts with the new file name.
            With lstTypesList

                'if it is not already on the list, add the new pty file
                If .FindString(tempPTY) < 0 Then
                    .Items.Add(tempPTY)
                End If

                ' Clears the current selection before selecting the saved type, so the list ends
                ' with only that entry selected.
                For y = 0 To lstTypesList.Items.Count - 1
                    If .SelectedIndex = y Then .SetSelected(y, False)
                Next y
                .SelectedIndex = .FindString(tempPTY)

            End With

            ' Marks the type as no longer new once it is on disk.
            newType = False

            Status_Text_Icon("File Saved", Nothing)

            If mDeclare.typeChanged Then mDeclare.typeChanged = False
            ' Success clears typeChanged and the ReplaceExistingFile flag that SaveAs may have
            ' set.
            SaveFiles = True
            mDeclare.ReplaceExistingFile = False
        Else
            ' On failure typeChanged and ReplaceExistingFile are left as they were, and only the
            ' status text reports the error.
            SaveFiles = False
            Status_Text_Icon("Save file error. File not saved.", Nothing)

        End If

        Cursor = Cursors.Default

        ' Cleared on both paths, so other code that checks mDeclare.Wait resumes after either
        ' outcome.
        mDeclare.Wait = False

        'handles the Enter key bug in preventing activation the Save As dialog
        Me.AcceptButton = Nothing

    End Function
    '=================================================================================================================================================================
    '============================================================= END OF SAVES ======================================================================
#End Region

#Region "Placeholder"
    ''' <summary>
    ''' Writes one IT=ITEM block to an already open file number, filling type, description,
    ''' orientation, side and height from the arguments and leaving IFR, IFS, IMG and ICG empty. The
    ''' block ends with a blank line so blocks written one after another stay apart.
    ''' </summary>
    Private Sub Placeholder(ByVal fileNumber As Integer, ByVal tp As String, ByVal td As String, ByVal vt As String, ByVal sd As String, ByVal H As String)

        'Write out a Temp section 
        PrintLine(fileNumber, "IT=ITEM")
        PrintLine(fileNumber, "ITP=" & tp)
        PrintLine(fileNumber, "ITD=" & td)
        PrintLine(fileNumber, "IOR=" & vt)
        PrintLine(fileNumber, "ISD=" & sd)
        PrintLine(fileNumber, "IHT=" & H)
        PrintLine(fileNumber, "IFR=")
        PrintLine(fileNumber, "IFS=")
        PrintLine(fileNumber, "IMG=")
        PrintLine(fileNumber, "ICG=")
        PrintLine(fileNumber, "END=IT")
        PrintLine(fileNumber, "")

    End Sub
#End Region

#Region "Combo Change"
    'modification for panel height bug 329
    Private Function TheLevelHeight(ByVal L As Integer) As TSTPAD.TileHeights
        ' Maps a level index to a tile height: levels 0 and 3 can give TH_15, and levels 1, 2, 4
        ' and 5 give TH_38. For level 3 the result depends on the main panel height.
        If L = 0 Then
            Return TSTPAD.TileHeights.TH_15
        ElseIf L = 1 Then
            Return TSTPAD.TileHeights.TH_38
        ElseIf L = 2 Then
            Return TSTPAD.TileHeights.TH_38
        ElseIf L = 3 Then
            ' At level 3, a main panel height of PH_107 gives TH_15 and anything above 108 gives
            ' TH_38. Any other height, or an L outside 0 to 5, reaches no Return, so the enum's
            ' default zero value comes back.
            If mDeclare.cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                Return TSTPAD.TileHeights.TH_15
            ElseIf mDeclare.cPanel(0).pHeight > 108 Then
                Return TSTPAD.TileHeights.TH_38
            End If
        ElseIf L = 4 Then
            Return TSTPAD.TileHeights.TH_38
        ElseIf L = 5 Then
            Return TSTPAD.TileHeights.TH_38
        End If
    End Function
#End Region

#Region "Msgbox Routines"
    Private Function ConfirmFileOverwrite(ByVal fileName As String, ByVal txt As String) As Boolean

        ' Shows frmPrompt modally with the current panel type name in the message.
        With frmPrompt
            .Text = txt
            .lblPrompt.Text = "The file '" & Chr(34) & mDeclare.strPanelTypeName & Chr(34) & " already exists."
            .ShowDialog()
        End With

        ' The answer is read from mDeclare.Cancel after the modal prompt closes: Cancel gives
        ' False, and anything else allows the overwrite.
        If mDeclare.Cancel Then Return False Else Return True

    End Function

#End Region

End Class
