' Draws the height dimension marks beside the stacked panels on pnlDesign, reacts to mouse, scroll
' and text events on the panel and top trim controls, builds option tooltips, and imports panel
' types from an .mdb file. Mouse-down handlers record shared state (TopTrimOption,
' selectedPanelIndex) that the catalog view and tooltip routines read later, so a click must come
' before the popup menu acts. When a panel or its top trim has no options, IncompleteOptions fills
' a single "??" placeholder so counters and tooltip loops still have one row. Importing clears the
' builder, loads frame, options, elements, add-ons and tiles for each chosen type, saves, then
' refreshes the complete/incomplete icons.
Partial Public Class frmPanelBuilder

    Inherits System.Windows.Forms.Form
    'draging declaration
    'To know if isPreview call
#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Paints dimension marks in two columns: x 5 for the full height of panel 0 and x 24 (with
    ''' ticks from x 18 to 34) for the sections inside it and for panels 1 to 3. Each vertical line
    ''' is split around a midpoint to leave a gap where the height text is drawn. Pen and font are
    ''' created on every paint and disposed at the end.
    ''' </summary>
    Private Sub pnlDesign_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint

        Dim i As Integer
        Dim strStandard As String
        Dim g As Graphics
        ' Disposed at the end of the method, unlike myBrush, which is a shared system brush and
        ' must not be disposed.
        Dim MyPen As New System.Drawing.Pen(Color.DarkBlue, 1)


        Dim myBrush As Brush = Brushes.DarkBlue
        g = e.Graphics
        Dim Pfont As New Font("Arial", 6.75)

        'draw top and side vertical measurements based on panel heights
        'draw the vertical measurements lines , arrows and write 
        'the panel heights inside the double arrows

        If Outsidepanel(0).Visible Then
            Dim vertCapStart As Integer
            Dim vertCapEnd As Integer
            ' Fixed pixel row used as the lower end of the section marks below, whatever the
            ' position of panel 0.
            Dim vertCapStart46 As Integer = 290
            Dim CapStyle_Start As Drawing2D.LineCap = Drawing2D.LineCap.ArrowAnchor ' to give the line a start arrow
            Dim CapStyle_End As Drawing2D.LineCap = Drawing2D.LineCap.NoAnchor ' to give the line no end arrow
            ' Outsidepanel positions are offset by pnlType.Top here, and the same offset is
            ' applied to every panel y further down.
            vertCapStart = Outsidepanel(0).Top + pnlType.Top
            ' The measured span covers panel 0 plus the raceway. Example: Top 100, pnlType.Top 20,
            ' Height 200, raceway 30 give start 120 and end 350.
            vertCapEnd = vertCapStart + Outsidepanel(0).Height + OutsidePanel_raceway.Height


            ' Text of panel 0's height, written in the gap of the x 5 line.
            strStandard = mPanelInfo.ConvertPanelHeight_PH_STR(mDeclare.cPanel(0).pHeight, 0)
            strStandard = strStandard & ""

            ''FOR DOOR PANELS ADD DOUBLE ARROW AT BOTTOM OF GLASS
            If mDeclare.cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
                g.DrawLine(MyPen, 5, vertCapStart, 5, vertCapStart + CInt((Outsidepanel(0).Height / 2) - 5))
                g.DrawLine(MyPen, 5, vertCapStart + CInt((Outsidepanel(0).Height / 2) + 5), 5, vertCapEnd - 18) 'Side
                g.DrawString(strStandard, Pfont, myBrush, 1, vertCapStart + CInt((Outsidepanel(0).Height / 2) - 5))
                ' Horizontal ticks from x 1 to 34 close both ends of the door panel dimension.
                g.DrawLine(MyPen, 1, vertCapEnd - 18, 34, vertCapEnd - 18) 'TOP
                g.DrawLine(MyPen, 1, vertCapStart, 34, vertCapStart) 'BOTTOM
            Else
                ' Non-door panels run the side line to one pixel above vertCapEnd instead of 18 px
                ' above it.
                g.DrawLine(MyPen, 5, vertCapStart, 5, vertCapStart + CInt((Outsidepanel(0).Height / 2) - 5))
                g.DrawLine(MyPen, 5, vertCapStart + CInt((Outsidepanel(0).Height / 2) + 5), 5, vertCapEnd - 1)
                g.DrawString(strStandard, Pfont, myBrush, 1, vertCapStart + CInt((Outsidepanel(0).Height / 2) - 5))
                g.DrawLine(MyPen, 1, vertCapEnd - 1, 34, vertCapEnd - 1) 'TOP
                g.DrawLine(MyPen, 1, vertCapStart, 34, vertCapStart) 'BOTTOM
                ''1 PANEL 15 INCHES
                strStandard = "15"
                ' Fixed "15" mark in the bottom 18 px of the span, with the label drawn in the
                ' break between y end-14 and end-4.
                g.DrawLine(MyPen, 24, vertCapEnd - 18, 24, vertCapEnd - 14) 'upper partial gap
                g.DrawString(strStandard, Pfont, myBrush, 18, vertCapEnd - 14)
                g.DrawLine(MyPen, 24, vertCapEnd - 4, 24, vertCapEnd - 1)
                ''2 PANEL 38 INCHES
                strStandard = "38"
                ' Fixed "38" mark from y 290 down to 336, label at 308, break from 308 to 319,
                ' closing tick at 336.
                g.DrawLine(MyPen, 24, vertCapStart46, 24, vertCapStart46 + 18) ' upper partial gap
                g.DrawString(strStandard, Pfont, myBrush, 18, vertCapStart46 + 18)
                g.DrawLine(MyPen, 24, vertCapStart46 + 29, 24, vertCapStart46 + 45) 'lower partial gap
                g.DrawLine(MyPen, 18, vertCapStart46 + 46, 34, vertCapStart46 + 46) 'TOP


                ' Section marks between vertCapStart and y 290 depend on panel 0's height; only
                ' PH_107, PH_130, PH_168 and PH_206 draw anything here.
                If mDeclare.cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                    '' FOR 107 PANEL ONLY
                    '1 PANEL 15 INCHES
                    strStandard = "15"
                    'draw panel heights lines
                    g.DrawLine(MyPen, 24, vertCapStart, 24, vertCapStart + 4) 'lower partial gap
                    g.DrawString(strStandard, Pfont, myBrush, 18, vertCapStart + 4)
                    g.DrawLine(MyPen, 24, vertCapStart + 14, 24, vertCapStart46) 'lower partial gap
                    g.DrawLine(MyPen, 18, vertCapStart46, 34, vertCapStart46) 'BOTTOM
                ElseIf mDeclare.cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_130 Then
                    ''2 PANEL 38 INCHES
                    strStandard = "38"
                    'draw panel heights lines
                    g.DrawLine(MyPen, 24, vertCapStart, 24, vertCapStart + 18) ' upper partial gap
                    g.DrawString(strStandard, Pfont, myBrush, 18, vertCapStart + 18)
                    g.DrawLine(MyPen, 24, vertCapStart + 27, 24, vertCapStart46) 'lower partial gap
                    g.DrawLine(MyPen, 18, vertCapStart46, 34, vertCapStart46) 'BOTTOM
                ElseIf mDeclare.cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_168 Then
                    ''2 PANEL 38 INCHES
                    strStandard = "38"
                    'draw panel heights lines
                    g.DrawLine(MyPen, 24, vertCapStart, 24, vertCapStart + 18) ' upper partial gap
                    g.DrawString(strStandard, Pfont, myBrush, 18, vertCapStart + 18)
                    ' PH_168 stacks two "38" sections of 45 px each: ticks at start+45 and at 290,
                    ' labels at start+18 and start+63.
                    g.DrawLine(MyPen, 24, vertCapStart + 27, 24, vertCapStart46 - 45) 'lower partial gap
                    g.DrawLine(MyPen, 18, vertCapStart + 45, 34, vertCapStart + 45) 'lower partial gap
                    g.DrawLine(MyPen, 24, vertCapStart + 45, 24, vertCapStart + 63) ' lower partial gap
                    g.DrawString(strStandard, Pfont, myBrush, 18, vertCapStart + 63)
                    g.DrawLine(MyPen, 24, vertCapStart + 72, 24, vertCapStart46)
                    g.DrawLine(MyPen, 18, vertCapStart46, 34, vertCapStart46) 'Bottom

                ElseIf mDeclare.cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_206 Then
                    ''2 PANEL 38 INCHES
                    strStandard = "38"
                    'draw panel heights lines
                    g.DrawLine(MyPen, 24, vertCapStart, 24, vertCapStart + 18) ' upper partial gap
                    ' PH_206 stacks three 45 px "38" sections, with ticks at start+45, start+90
                    ' and 290 and labels at start+18, +63 and +108.
                    g.DrawString(strStandard, Pfont, myBrush, 18, vertCapStart + 18)
                    g.DrawLine(MyPen, 24, vertCapStart + 27, 24, vertCapStart46 - 45) ' partial gap after full
                    g.DrawLine(MyPen, 18, vertCapStart + 45, 34, vertCapStart + 45) 'outerlines
                    g.DrawLine(MyPen, 24, vertCapStart + 45, 24, vertCapStart + 63) ' partial gap after full
                    g.DrawString(strStandard, Pfont, myBrush, 18, vertCapStart + 63)
                    g.DrawLine(MyPen, 24, vertCapStart + 72, 24, vertCapStart46)
                    g.DrawLine(MyPen, 18, vertCapStart + 90, 34, vertCapStart + 90) ' upper partial gap
                    g.DrawLine(MyPen, 24, vertCapStart + 90, 24, vertCapStart + 108) 'lower partial gap
                    g.DrawString(strStandard, Pfont, myBrush, 18, vertCapStart + 108)
                    g.DrawLine(MyPen, 24, vertCapStart + 117, 24, vertCapStart46)
                    g.DrawLine(MyPen, 18, vertCapStart46, 34, vertCapStart46) 'Bottom

                End If
                ' inch measurements at fender to leg areas
                strStandard = "38"
                'draw lines and write panel heights
                g.DrawLine(MyPen, 24, vertCapEnd - 60, 24, vertCapEnd - 45) 'lower partial gap
                g.DrawString(strStandard, Pfont, myBrush, 18, vertCapEnd - 45)
                g.DrawLine(MyPen, 24, vertCapEnd - 34, 24, vertCapEnd - 16) 'lower partial gap
                g.DrawLine(MyPen, 22, vertCapEnd - 18, 26, vertCapEnd - 18) 'lower partial gap

            End If
        End If

        ' draw top vertical measurement line for multiple panels
        If mDeclare.cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None And mDeclare.cPanel(1).Visible Then
            ' draw panel heights lines for multiple panels
            g.DrawLine(MyPen, 18, Outsidepanel(1).Top + pnlType.Top + Outsidepanel(1).Height, 34, _
            Outsidepanel(1).Top + pnlType.Top + Outsidepanel(1).Height)
        End If

        For i = 1 To 3
            If Outsidepanel(i).Visible Then
                Dim Ycoordinate As Integer
                Ycoordinate = Outsidepanel(i).Top + pnlType.Top
                ' Passes the panel index i so the height text is built for that panel.
                strStandard = mPanelInfo.ConvertPanelHeight_PH_STR(mDeclare.cPanel(i).pHeight, i)
                strStandard = strStandard & ""
                'draw panel heights lines
                g.DrawLine(MyPen, 18, Ycoordinate, 34, Ycoordinate) ' top vertical measurement line
                g.DrawLine(MyPen, 24, Ycoordinate, 24, Ycoordinate + CInt((Outsidepanel(i).Height / 2) - 4))
                g.DrawString(strStandard, Pfont, myBrush, 18, Ycoordinate + CInt((Outsidepanel(i).Height / 2) - 4))
                g.DrawLine(MyPen, 24, Ycoordinate + CInt((Outsidepanel(i).Height / 2) + 5), 24, Ycoordinate + Outsidepanel(i).Height) 'lower partial gap
            End If
        Next

        ' draw the max height mark line; do not draw it when previewing
        If Not Preview Then
            Dim Height As Integer
            Dim strHeight As String
            Dim DashedLine As New Drawing.Pen(Color.DeepSkyBlue, 1)

            ' Height is used as the label's x position; the longer "At Max Height" text starts at
            ' x 285 instead of 300 when the total height equals PH_206.
            If mPanelInfo.TotalHeight = cTALNEDORPanel.PanelHeights.PH_206 Then
                strHeight = "At Max Height"
                Height = 285
            Else
                strHeight = "Max Height"
                Height = 300
            End If
            DashedLine.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
            ' Dashed line at the fixed y 155 across x 0 to 365, with its label drawn above it at y
            ' 125.
            g.DrawLine(DashedLine, 0, 155, 365, 155)
            ' The label font is released by Using, while the dashed pen is disposed by hand after
            ' it.
            Using labelFont As New Font("Arial", 8)
                g.DrawString(strHeight, labelFont, Brushes.DeepSkyBlue, Height, 125)
            End Using
            DashedLine.Dispose()
        End If

        MyPen.Dispose()
        Pfont.Dispose()
    End Sub


#Region "Mouse click"
    ''' <summary>
    ''' lblTopTrim_MouseDown : 
    ''' allows user to choose top trim color.
    ''' </summary>    
    Private Sub lblTopTrim_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseDown, _
    picTopTrimOption.MouseDown
        ' Set before the button test so any later catalog view call works on the top trim;
        ' outsidePic_MouseDown sets it back to False.
        TopTrimOption = True
        If e.Button = MouseButtons.Left Then
            ShowPanelOption()
        Else
            ' Non-left clicks attach the popup menu to both the label and the picture, so either
            ' control shows it.
            lblTopTrim.ContextMenuStrip = mnuPopupPanel
            picTopTrimOption.ContextMenuStrip = mnuPopupPanel

        End If

    End Sub
#End Region

#Region "Mouse Move"

    ' Purpose: Display the scroll tooltip for the pics in picInfo1 and 2

    Private Sub picInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picInfo1.MouseMove, picInfo2.MouseMove
        ' The hint tooltip is set on the picture the mouse is over.
        SetToolTips(sender, "Use the scroll bar to view more elements.", "", ToolTipIcon.None)
        ' The same hint goes to the status bar as well as the tooltip.
        Status_Text_Icon("Use the scroll bar to view more elements.", Nothing)
    End Sub
    Private Sub picInfo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picInfo1.MouseLeave, picInfo2.MouseLeave
        ' Empty text clears the tooltip set by the MouseMove handler on the same control.
        SetToolTips(sender, "", "", ToolTipIcon.None)
    End Sub

    Private Sub tabSingleGlazed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles tabSingleGlazed.Scroll
        'move the pic back to the left
        picInfo1.Left = 0
        ' AutoScrollPosition.X is zero or negative once scrolled. The hint picture stays visible
        ' only within 15 px of the left edge: X = -10 shows it, X = -16 hides it.
        If (tabSingleGlazed.AutoScrollPosition.X = 0) Or (tabSingleGlazed.AutoScrollPosition.X >= -15) Then
            picInfo1.Visible = True
        Else
            picInfo1.Visible = False
        End If

    End Sub
    Private Sub tabDoubleGlazed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles tabDoubleGlazed.Scroll
        'move the pic back to the left
        picInfo2.Left = 0
        ' Same 15 px rule as the single glazed tab, applied to picInfo2.
        If (tabDoubleGlazed.AutoScrollPosition.X = 0) Or (tabDoubleGlazed.AutoScrollPosition.X >= -15) Then
            picInfo2.Visible = True
        Else
            picInfo2.Visible = False
        End If
    End Sub
    ' Purpose: Shows the top trim options as a tooltip

    Private Sub picTopTrimOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseMove
        ' A counter above zero means top trim options exist, so they are shown as a tooltip built
        ' from panel 0.
        If (mDeclare.cPanel(0).TopTrimON_Counter > 0) Then
            ShowPanelColorOption(0, sender, lblTopTrim.Text, True)
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            ' if there are no options display incomplete and show tooltips
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
            ' With no options, any earlier tooltip on the picture is cleared.
            SetToolTips(sender, "", "", ToolTipIcon.None)
        End If

    End Sub
#End Region

#Region "Text Changed"


    Private Sub txtPanelTypeDiscription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        ' Makes Enter press btnSaveType once the description has been edited; the text is stored
        ' on panel 0 at every keystroke.
        AcceptButton = btnSaveType
        'save the text in the class holding the panels type description
        mDeclare.cPanel(0).TypeDescription = txtPanelTypeDescription.Text
    End Sub

#End Region
#Region "MouseMove"

    Private Sub fraSave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraSave.MouseMove
        ' The property window is hidden over the save frame and shown again over the panel info
        ' frame.
        ShowPropertyWindow(False)
    End Sub
    Private Sub fraPanelInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraPanelInfo.MouseMove
        ShowPropertyWindow(True)
    End Sub
    Private Sub picStatusBarColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStatusBarColor.MouseMove
        ' The tooltip is set on the StatusBar control rather than on the picture under the mouse.
        SetToolTips(StatusBar, "Default Fabric Color", "", ToolTipIcon.None)
    End Sub
#End Region
#Region "Catalog view"
    ''' <summary>
    ''' With CatalogView True, opens the catalog reader for the top trim (by lblTopTrim text) or for
    ''' the frame of panel index (by its part number), then sets the complete/incomplete icon from
    ''' the option counters. With False, replaces the options by the placeholder from
    ''' IncompleteOptions. Which of the two is handled depends on TopTrimOption, set by the last
    ''' mouse-down.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional ByVal edition As Boolean = False)
        If CatalogView Then
            If TopTrimOption Then
                ' A top trim set to N does nothing at all: no reader, no icon change.
                If mDeclare.cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
                    ' The caller's index is passed, but the counters and flags checked afterwards
                    ' are always panel 0's.
                    mReadCatalog.GetCatalogReader(index, lblTopTrim.Text, "09", True, True, edition)
                    If mDeclare.cPanel(0).TopTrimON_Counter > 0 Then
                        If mDeclare.cPanel(0).TopTrimOptionComplete Then
                            picTopTrimOption.Image = My.Resources.Complete
                        Else
                            picTopTrimOption.Image = My.Resources.Incomplete

                        End If

                    Else
                        ' No options after reading means the top trim cannot be complete.
                        mDeclare.cPanel(0).TopTrimOptionComplete = False
                        picTopTrimOption.Image = My.Resources.Incomplete

                    End If
                End If
            Else
                ' Same reader call as the top trim path, but with the part number and False as the
                ' fifth argument.
                mReadCatalog.GetCatalogReader(index, mDeclare.cPanel(index).PartNumber, "09", True, False, edition)
                'autoFrameON, frameON, gTable
                If mDeclare.cPanel(index).FrameON_Counter > 0 Then
                    If mDeclare.cPanel(index).Complete Then
                        outsidePic(index).Image = My.Resources.Complete
                    Else
                        outsidePic(index).Image = My.Resources.Incomplete
                    End If

                Else
                    ' A frame with no options is forced to incomplete whatever its earlier state.
                    mDeclare.cPanel(index).Complete = False
                    outsidePic(index).Image = My.Resources.Incomplete

                End If


            End If
        Else
            If TopTrimOption Then

                IncompleteOptions(False, 0)
                picTopTrimOption.Image = My.Resources.Incomplete

            Else
                'incomplete options
                IncompleteOptions(True, index)
                mDeclare.cPanel(index).Complete = False


                outsidePic(index).Image = My.Resources.Incomplete

            End If
        End If
    End Sub
    ''' <summary>
    ''' Replaces a panel's frame options (isFrame True) or its top trim options (False) with a
    ''' single placeholder row "??" / "INCOMPLETE OPTIONS". ReDim without Preserve drops all earlier
    ''' option data. Counters and level are set to 1 so the tooltip loops, which start at 1, show
    ''' exactly that one row.
    ''' </summary>
    Private Sub IncompleteOptions(ByVal isFrame As Boolean, ByVal Index As Integer)
        Dim mypanel As cTALNEDORPanel
        mypanel = mDeclare.cPanel(Index)
        If Not isFrame Then
            mypanel.TopTrimON_Counter = 1
            mypanel.TopTrim_Gtable_Counter = 1
            ' The doubled quote gives a literal inch mark after 36 in the description.
            mypanel.TopTrimOption.PD = mDeclare.strPanelToptrimDesc & " 36""w"
            ' Bound 1 gives indices 0 and 1; only index 1 is filled, matching the 1-based loops
            ' that read these arrays.
            ReDim mypanel.TopTrimON_Level(1)
            ReDim mypanel.TopTrimOption.ONs(1, 1)
            ReDim mypanel.TopTrimOption.ODs(1, 1)
            ReDim mypanel.TopTrimOption.OGs(1, 1)
            ReDim mypanel.TopTrimOption.OLs(1, 1)
            mypanel.TopTrimON_Level(1) = 1
            mypanel.TopTrimOption.ONs(1, 1) = "??"
            mypanel.TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
            mypanel.TopTrimOption.OGs(1, 1) = ""
            mypanel.TopTrimOption.OLs(1, 1) = ""
            picTopTrimOption.Image = My.Resources.Incomplete


        Else
            mypanel.FrameON_Counter = 1
            mypanel.GTable_Counter = 1
            ' The frame description is rebuilt from the panel's type and height text rather than
            ' kept from earlier data.
            mypanel.sifdata.PD = mPanelInfo.PanelDescriptionToolTip(mDeclare.cPanel(Index).Type, mDeclare.cPanel(Index).pHeightSTR, "09")
            ReDim mypanel.FrameON_Level(1)
            ReDim mypanel.sifdata.ONs(1, 1)
            ReDim mypanel.sifdata.ODs(1, 1)
            ReDim mypanel.sifdata.OGs(1, 1)
            ReDim mypanel.sifdata.OLs(1, 1)
            mypanel.FrameON_Level(1) = 1
            mypanel.sifdata.ONs(1, 1) = "??"
            mypanel.sifdata.ODs(1, 1) = "INCOMPLETE OPTIONS"
            ' The frame branch also clears Complete; the top trim branch leaves
            ' TopTrimOptionComplete untouched.
            mypanel.Complete = False
            mypanel.sifdata.OGs(1, 1) = ""
            mypanel.sifdata.OLs(1, 1) = ""
            outsidePic(Index).Image = My.Resources.Incomplete


        End If
        mypanel = Nothing
    End Sub
    Private Sub mnuCatalogView_Panel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Panel.Click
        ' Works on the panel picked by the last mouse-down and passes True as edition.
        CatalogView_Panel(selectedPanelIndex, True, True)

    End Sub
    Private Sub mnuCatalogView_Tile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click
        ' The edition flag passed to the reader is True only when the current tile already has
        ' options.
        If mDeclare.cTile(mTileInfo.IntcurrentTile).TileON_Counter > 0 Then
            ' this is to put the selected option in catalog view
            mReadCatalog.GetCatalogReader(mTileInfo.IntcurrentTile, mDeclare.cTile(mTileInfo.IntcurrentTile).PartNumber, "09", False, False, True)
        Else
            mReadCatalog.GetCatalogReader(mTileInfo.IntcurrentTile, mDeclare.cTile(mTileInfo.IntcurrentTile).PartNumber, "09", False, False, False)
        End If
        ' Checked again after the reader returns, so a tile still without options is marked
        ' incomplete.
        If mDeclare.cTile(mTileInfo.IntcurrentTile).TileON_Counter <= 0 Then
            mDeclare.cTile(mTileInfo.IntcurrentTile).Complete = False
        End If
    End Sub
#End Region

#Region "MouseDown"
    Private Sub lblPanelOut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelOut0.MouseDown, _
                              lblPanelOut1.MouseDown, lblPanelOut2.MouseDown, lblPanelOut3.MouseDown, lblPanelOut4.MouseDown
        ' The label's Tag holds the panel index used by later menu handlers.
        selectedPanelIndex = CInt(CType(sender, Label).Tag)
    End Sub
    Private Sub outsidePic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseDown, _
                              outsidePic_1.MouseDown, outsidePic_2.MouseDown, outsidePic_3.MouseDown, outsidePic_4.MouseDown
        ' Clearing the flag makes later catalog view and tooltip calls act on this panel's frame
        ' instead of the top trim.
        TopTrimOption = False
        selectedPanelIndex = CInt(CType(sender, PictureBox).Tag)

    End Sub
    ''' <summary>
    ''' Builds the tooltip text: the description, a blank line, a header row, a dashed rule, then
    ''' one row per option found by walking table rows i and levels j. Shows it on sender with Title
    ''' and returns it. In the frame path the description comes from index but the rows from
    ''' selectedPanelIndex, so both match only when the caller passes that index.
    ''' </summary>
    Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, Optional ByVal Title As String = "", Optional ByVal isTopTrim As Boolean = False) As String

        Dim i As Integer, j As Integer
        Dim tooltip_s As String, strValues As String

        tooltip_s = mMain.OptionsOnToolTip(1, "Option", "Description")
        tooltip_s = tooltip_s & "-----------------------------------------------------"

        If isTopTrim Then
            strValues = mDeclare.cPanel(0).TopTrimOption.PD & vbCr & vbCr
            strValues = strValues & tooltip_s & vbCr

            ' With no table rows the text keeps the description and header but no options; with
            ' rows but no selected options it becomes empty, so the tooltip is blank.
            If mDeclare.cPanel(0).TopTrim_Gtable_Counter > 0 Then 'panel selected and has a Gtable
                If mDeclare.cPanel(0).TopTrimON_Counter > 0 Then 'if there are options selected
                    For i = 1 To mDeclare.cPanel(0).TopTrim_Gtable_Counter
                        For j = 1 To mDeclare.cPanel(0).TopTrimON_Level(i)
                            ' The total option counter is passed with each row, whereas the header
                            ' call passes 1.
                            strValues = strValues & mMain.OptionsOnToolTip(mDeclare.cPanel(0).TopTrimON_Counter, mDeclare.cPanel(0).TopTrimOption.ONs(i, j), mDeclare.cPanel(0).TopTrimOption.ODs(i, j))

                        Next j
                    Next i

                Else
                    strValues = ""
                End If
            End If

        Else

            strValues = mDeclare.cPanel(index).sifdata.PD & vbCr & vbCr
            strValues = strValues & tooltip_s & vbCr

            If mDeclare.cPanel(selectedPanelIndex).GTable_Counter > 0 Then 'panel selected and has a Gtable
                If mDeclare.cPanel(selectedPanelIndex).FrameON_Counter > 0 Then 'if there are options selected
                    For i = 1 To mDeclare.cPanel(selectedPanelIndex).GTable_Counter
                        For j = 1 To mDeclare.cPanel(selectedPanelIndex).FrameON_Level(i)
                            strValues = strValues & mMain.OptionsOnToolTip(mDeclare.cPanel(selectedPanelIndex).FrameON_Counter, mDeclare.cPanel(selectedPanelIndex).sifdata.ONs(i, j), mDeclare.cPanel(selectedPanelIndex).sifdata.ODs(i, j))

                        Next j
                    Next i

                Else
                    strValues = ""
                End If
            End If
        End If

        ' Called even when the text is empty, which clears the tooltip.
        SetToolTips(sender, strValues, Title, ToolTipIcon.Info)

        Status_Text_Icon("Right click for Options", Nothing)

        Return strValues

    End Function

#End Region

#Region "Read Information"

    ''' <summary>
    ''' Adds one row: item_title as the main text, then each extra argument as a subitem. With no
    ''' extra arguments the array has bounds 0 to -1 and the loop does not run.
    ''' </summary>
    Private Sub ListViewMakeRow(ByVal lvw As System.Windows.Forms.ListView, ByVal item_title As String, ByVal ParamArray subitem_titles() As String)
        ' Add a list view item with item_title's text.
        Dim lvi As System.Windows.Forms.ListViewItem = lvw.Items.Add(item_title)
        ' Add the subitems.
        Dim i As Integer
        For i = subitem_titles.GetLowerBound(0) To subitem_titles.GetUpperBound(0)
            lvi.SubItems.Add(subitem_titles(i))
        Next i
    End Sub
    ''' <summary>
    ''' Reads add-on row r: column 1 is the type, column 2 the trimmed part number. Types containing
    ''' "MTPX" add an add-on panel to panel 0, with "04" giving PH_38, "02" giving PH_15 and any
    ''' other number PH_76, each followed by AddOn_Added with its slot.
    ''' </summary>
    Private Sub ImportingAddOnFrame(ByVal r As Integer)
        Dim addOnType As String
        Dim PartNumber As String
        addOnType = PanelAddOnData(1, r)
        PartNumber = Trim(PanelAddOnData(2, r))
        If (addOnType IsNot Nothing) Then
            ' InStr returns a 1-based position or 0, so "MTPX" matches anywhere in the type text.
            If InStr(addOnType, "MTPX") > 0 Then
                If PartNumber = "04" Then
                    mDeclare.cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_38, cTALNEDORPanel.PanelTypes.AddOn)
                    AddOn_Added(1)
                ElseIf PartNumber = "02" Then
                    mDeclare.cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_15, cTALNEDORPanel.PanelTypes.AddOn)
                    AddOn_Added(0)
                Else
                    mDeclare.cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_76, cTALNEDORPanel.PanelTypes.AddOn)
                    AddOn_Added(2)
                End If


            End If
            ' Checked for every non-null type, MTPX or not; any part number other than "08" resets
            ' the flag.
            If PartNumber = "08" Then 'Panel with aluminum bottom trim
                bool30InchAdded = True
            Else
                bool30InchAdded = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Imports panel types from a chosen .mdb file: loads its panel types, lets frmImporting pick
    ''' them, then for each chosen name rebuilds the builder from the file's frame, option, element,
    ''' add-on and tile rows and saves it. The last imported type stays on screen, and icons and
    ''' tabs are refreshed to match it.
    ''' </summary>
    Private Sub mnuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport.Click
        Dim importFile As OpenFileDialog = Nothing

        Dim iLoc As Integer
        Dim j As Integer
        Dim r As Integer
        Dim i As Integer
        Dim k As Integer
        Try
            '<summary>
            'Create the OpenFileDialog and give it an 'initial filter, title, 
            'and initial directory. 
            '</summary>    
            importFile = New OpenFileDialog
            With importFile
                .DefaultExt = "mdb"
                .Title = "Open mdb file for importing panel types"
                .FileName = ""
                .Filter = "mdb files (*. mdb) |*.mdb|All files (*.*)|*.*"
                .InitialDirectory = strTheMDBPath

                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    If .FileName <> "" Then

                        ' Case-insensitive search for ".mdb" anywhere in the path; a file chosen
                        ' through "All files" without it only clears importFileName.
                        iLoc = InStrRev(.FileName, ".mdb", -1, CompareMethod.Text) 'SHORT file name position
                        If iLoc > 0 Then
                            importFileName = .FileName.Replace(IO.Path.DirectorySeparatorChar, "\"c)
                            r = InStrRev(importFileName, "\")
                            ' r is the 1-based position of the last backslash, so Substring(0, r -
                            ' 1) keeps the folder. Example: "C:\data\a.mdb" gives r = 8 and
                            ' "C:\data", used as the next InitialDirectory.
                            strTheMDBPath = importFileName.Substring(0, r - 1)
                            Dim Accdata As cXpressPanelTypeData
                            Accdata = New cXpressPanelTypeData(importFileName)
                            ' The new data object becomes the shared DataModule before any table
                            ' is read, so the later mXpressPanelTypeData calls read this file.
                            cXpressPanelTypeData.DataModule = Accdata
                            dsPanelTypes = cXpressPanelTypeData.DataModule.GetPanelTypes
                            If mXpressPanelTypeData.tableRows("panelTypes") > 0 Then
                                ' After this modal dialog returns, ImportPanelTypeIndex and Cancel
                                ' decide whether the import goes on.
                                frmImporting.ShowDialog()
                            Else
                                MsgBox("No panel type found in file - '" & importFileName & "'", MsgBoxStyle.Critical, "Importing panel types")
                                ' Return still runs Finally, which disposes the dialog, but skips
                                ' the cursor reset after the Try, hence the reset here.
                                Me.Cursor = Cursors.Default
                                Return
                            End If


                            ' check if there's anything in the ImportPanelTypeName()
                            ' array and if there is not then exit without any
                            ' further processing

                            If ImportPanelTypeIndex < 0 Or Cancel Then
                                ' Cancel is reset so the next import does not start already
                                ' cancelled.
                                Cancel = False
                                Return
                            End If

                            'additional statusbar info
                            Status_Text_Icon("Importing panel type...", My.Resources.Button_Green)

                            Me.Cursor = Cursors.WaitCursor
                            ' Wait stays True for the whole import and is cleared after the Try,
                            ' also when an exception was caught.
                            Wait = True
                            Dim highestRowGElement As Integer
                            highestRowGElement = mXpressPanelTypeData.tableRows("TypeElements")
                            Dim highestRowAddOnPanel As Integer
                            highestRowAddOnPanel = mXpressPanelTypeData.tableRows("AddOnPanels")


                            ' Only names equal to the frame row with the same index j are
                            ' imported. Each match clears the builder first and is saved at the
                            ' end, so several types are built one after another.
                            For j = 0 To ImportPanelTypeIndex
                                If ImportPanelTypeName(j) = PanelFrameData(0, j) Then
                                    Me.ClearAll()
                                    mXpressPanelTypeData.ImportingPanelFrame(j)
                                    mXpressPanelTypeData.ImportingPanelFrameOptions(j)
                                    ' Frame options are imported before this check, so the
                                    ' placeholder goes only on a frame that came without options.
                                    If mDeclare.cPanel(0).FrameON_Counter = 0 Then
                                        Me.IncompleteOptions(True, 0)
                                    End If
                                    mXpressPanelTypeData.ImportingToptrimOptions(j)
                                    If mDeclare.cPanel(0).TopTrimON_Counter = 0 Then
                                        Me.IncompleteOptions(False, 0)
                                    End If

                                    ClearAllTiles()
                                    ' Every element row whose first column names this type is
                                    ' imported, in row order.
                                    For i = 0 To highestRowGElement - 1
                                        If ImportPanelTypeName(j) = PanelElementData(0, i) Then
                                            mXpressPanelTypeData.ImportingElementType(i)
                                        End If
                                    Next i
                                    ' Base frame info and the option label are set after the
                                    ' elements are in place.
                                    Me.SetBaseFrameInfo(mDeclare.cPanel(0).Type, True)
                                    Me.SetPanelOptionLabel() 'setting frame label
                                    If highestRowAddOnPanel > 0 Then
                                        For r = 0 To highestRowAddOnPanel - 1
                                            If ImportPanelTypeName(j) = PanelAddOnData(0, r) Then
                                                Me.ImportingAddOnFrame(r)
                                                mXpressPanelTypeData.ImportingAddOnPanelOptions(j, r)
                                                ' The add-on's options are checked on the panel at
                                                ' index cPanel(0).StackOnCount.
                                                If mDeclare.cPanel(mDeclare.cPanel(0).StackOnCount).FrameON_Counter = 0 Then
                                                    Me.IncompleteOptions(True, mDeclare.cPanel(0).StackOnCount)
                                                End If

                                            End If
                                        Next
                                    End If

                                    ' Walks all 15 tiles: imported ones get a placeholder if they
                                    ' have no options, are snapped to their panel location, and
                                    ' glazed, open or architectural glazed ones also get their
                                    ' back placed. Imported is cleared on every tile so the next
                                    ' type does not place them again.
                                    For k = 0 To 14
                                        With cTile(k)
                                            If .Imported Then
                                                If .TileON_Counter = 0 Then
                                                    mPanelBuilder.IncompleteOptions_Tile(k)
                                                End If
                                                Me.SnapTileIntoPlace(k, .PanelLocation)

                                                If .Type = TSTPAD.TileTypes.Glazed Or .Type = TSTPAD.TileTypes.Open _
                                                Or .Type = TSTPAD.TileTypes.Architectural_Glazed Then
                                                    Me.PlaceGlazeOpenBack(k)
                                                End If
                                            End If
                                            .Imported = False

                                        End With
                                    Next k

                                    ' Saves the rebuilt type before the description box and type
                                    ' combo are updated.
                                    Me.SaveFiles(True)
                                    txtPanelTypeDescription.Text = cPanel(0).TypeDescription
                                    cboTypes.Text = strPanelTypeName
                                End If
                            Next j

                            ' Icons are refreshed once after the loop from the last imported type;
                            ' And evaluates both sides.
                            If mDeclare.cPanel(0).TopTrimON_Counter > 0 And mDeclare.cPanel(0).TopTrimOptionComplete Then
                                picTopTrimOption.Image = My.Resources.Complete
                            Else
                                picTopTrimOption.Image = My.Resources.Incomplete

                            End If

                            ' iLoc is reused here as the loop variable over the five panels.
                            For iLoc = 0 To 4
                                If mDeclare.cPanel(iLoc).FrameON_Counter > 0 And cPanel(iLoc).Complete Then
                                    outsidePic(iLoc).Image = My.Resources.Complete
                                Else
                                    outsidePic(iLoc).Image = My.Resources.Incomplete
                                End If

                            Next iLoc
                            SetPanelOptionLabel()
                            TabG_5.Checked = True

                            ' Brings the tab matching panel 0's type to the front; other types
                            ' leave the tabs as they are.
                            If mDeclare.cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel Or mDeclare.cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Then
                                tbModular.Focus()
                                tbModular.BringToFront()
                            ElseIf mDeclare.cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel Or mDeclare.cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                                tbSuper.BringToFront()
                            End If

                        Else
                            importFileName = Nothing
                        End If


                    End If
                End If

            End With

        Catch er As Exception

            ' Any failure during import is only reported; the cursor and Wait are still reset
            ' below.
            MsgBox(er.Message, MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Importing panel type")
        Finally
            If importFile IsNot Nothing Then importFile.Dispose()
        End Try
        Me.Cursor = Cursors.Default
        Wait = False
    End Sub
#Region "Insert Tile"

    ''' <summary>
    ''' Sets Ctrl_Insert and the status text from goodPoint and returns the matching cursor:
    ''' customCursors(5) when insertion is refused, customCursors(7) when allowed.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As Cursor
        If Not goodPoint Then
            Ctrl_Insert = False
            Status_Text_Icon("Cannot insert tile.", My.Resources.Button_Red)
            Return cCursors.customCursors(5)
        Else
            Ctrl_Insert = True
            Status_Text_Icon("Click to insert tile.", My.Resources.Button_Green)
            Return cCursors.customCursors(7)
        End If

    End Function

#End Region
    ''' <summary>
    ''' Records which tile was pressed and raises the Captured flag.
    ''' </summary>
    Public Sub CaptureTile(ByVal Index As Integer)
        Captured_Index = Index
        Captured = True  ''mouse down in Tileimgarray

    End Sub
#End Region
End Class
