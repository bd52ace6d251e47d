' Handles the base-frame, tab and naming controls of the panel builder form, and paints the
' dimension annotations of the design area. Clicking a base-frame thumbnail resets the design with
' ClearAll and writes a type and height into cPanel(0). It then calls SetBaseFrameInfo and copies
' lblTotalHeight's text into strPanelTypeName and cboTypes, whose TextChanged handler then picks a
' set of base-frame options. pnlDesign_Paint reads cPanel(0) to cPanel(3) and the positions of the
' outside panels to draw height dimensions and segment labels. Shared form state includes the
' cPanel array, origType, strPanelTypeName and the Wait and CtrL_Down flags.
Option Strict Off
Option Explicit On
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "base frames"
    ''' <summary>
    ''' Each of the six standard thumbnails carries its height choice in its Tag, "0" to "5". Order
    ''' matters here: lblTotalHeight is read only after SetBaseFrameInfo has run, and its text then
    ''' becomes both strPanelTypeName and the combo text.
    ''' </summary>
    Private Sub Ex_Standard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Standard0.MouseDown, Ex_Standard1.MouseDown, Ex_Standard2.MouseDown, Ex_Standard3.MouseDown, Ex_Standard4.MouseDown, Ex_Standard5.MouseDown
        ' The Tag is compared as text, so any tag other than "0" to "5" matches no case and
        ' pHeight keeps whatever value it had after ClearAll.
        Dim indx As String = CType(sender, PictureBox).Tag.ToString
        ' origType is captured before ClearAll, so the type in force before this selection is
        ' still known after the reset.
        origType = cPanel(0).Type
        ClearAll()
        ' The tag numbers do not follow the order of the heights: for example, tag "4" selects
        ' PH_76 while tag "5" selects PH_152.
        Select Case indx
            Case "0"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_91
            Case "1"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_106
            Case "2"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_130
            Case "3"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_167
            Case "4"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_76
            Case "5"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_152
        End Select
        cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.Standard
        ' The type is passed explicitly here, while the other handlers pass cPanel(0).Type, which
        ' holds the same value at that point.
        SetBaseFrameInfo(cMELNORA_EuroPanel.PanelTypes.Standard, True)
        strPanelTypeName = lblTotalHeight.Text
        ' Assigning cboTypes.Text raises cboTypes_TextChanged when the text differs, which stores
        ' the name again and calls SwitchBaseFrameOptions.
        cboTypes.Text = strPanelTypeName
    End Sub

    ''' <summary>
    ''' Semi-segmented has a single thumbnail, so no Tag is read and the height is always PH_167.
    ''' </summary>
    Private Sub Ex_Semi_Segmented_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Semi_Segmented3.MouseDown
        origType = cPanel(0).Type
        ClearAll()
        cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_167
        cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
        SetBaseFrameInfo(cPanel(0).Type, True)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub
    ''' <summary>
    ''' Segmented-rail thumbnails exist only for tags 0, 1, 2, 3 and 5, and there is no "4" case, so
    ''' PH_76 is never chosen from this handler.
    ''' </summary>
    Private Sub Ex_SegmentedRail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SegmentedRail0.MouseDown, Ex_SegmentedRail1.MouseDown, Ex_SegmentedRail2.MouseDown, Ex_SegmentedRail3.MouseDown, Ex_SegmentedRail5.MouseDown
        Dim indx As String = CType(sender, PictureBox).Tag.ToString
        origType = cPanel(0).Type
        ClearAll()

        Select Case indx
            Case "0"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_91
            Case "1"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_106
            Case "2"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_130
            Case "3"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_167
            Case "5"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_152
        End Select
        cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.SegmentedRail
        SetBaseFrameInfo(cPanel(0).Type, True)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub

    ''' <summary>
    ''' Works like the standard handler but sets the Segmented type; all six tags map to the same
    ''' heights as the standard thumbnails.
    ''' </summary>
    Private Sub Ex_Segmented_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Segmented0.MouseDown, Ex_Segmented1.MouseDown, Ex_Segmented2.MouseDown, Ex_Segmented3.MouseDown, Ex_Segmented4.MouseDown, Ex_Segmented5.MouseDown
        Dim indx As String = CType(sender, PictureBox).Tag.ToString
        origType = cPanel(0).Type
        ClearAll()

        Select Case indx
            Case "0"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_91
            Case "1"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_106
            Case "2"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_130
            Case "3"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_167
            Case "4"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_76
            Case "5"
                cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_152
        End Select
        cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.Segmented
        SetBaseFrameInfo(cPanel(0).Type, True)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub

    ''' <summary>
    ''' Shared hover-exit handler for every base-frame thumbnail and the door. It restores the
    ''' default cursor and clears the status text set by Ex_BaseFrame_MouseMove.
    ''' </summary>
    Private Sub Ex_BaseFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Standard0.MouseLeave, Ex_Standard1.MouseLeave, Ex_Standard2.MouseLeave, Ex_Standard3.MouseLeave, Ex_Standard4.MouseLeave, Ex_Standard5.MouseLeave, Ex_SegmentedRail0.MouseLeave, Ex_SegmentedRail1.MouseLeave, Ex_SegmentedRail2.MouseLeave, Ex_SegmentedRail3.MouseLeave, Ex_SegmentedRail5.MouseLeave, Ex_Segmented0.MouseLeave, Ex_Segmented1.MouseLeave, Ex_Segmented2.MouseLeave, Ex_Segmented3.MouseLeave, Ex_Segmented4.MouseLeave, Ex_Segmented5.MouseLeave, Ex_Semi_Segmented3.MouseLeave, Ex_Door.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon(StatusBar, "", Nothing)
    End Sub

    ''' <summary>
    ''' Hover feedback for the same controls, paired with Ex_BaseFrame_MouseLeave.
    ''' </summary>
    Private Sub Ex_BaseFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Standard0.MouseMove, Ex_Standard1.MouseMove, Ex_Standard2.MouseMove, Ex_Standard3.MouseMove, Ex_Standard4.MouseMove, Ex_Standard5.MouseMove, Ex_SegmentedRail0.MouseMove, Ex_SegmentedRail1.MouseMove, Ex_SegmentedRail2.MouseMove, Ex_SegmentedRail3.MouseMove, Ex_SegmentedRail5.MouseMove, Ex_Segmented0.MouseMove, Ex_Segmented1.MouseMove, Ex_Segmented2.MouseMove, Ex_Segmented3.MouseMove, Ex_Segmented4.MouseMove, Ex_Segmented5.MouseMove, Ex_Semi_Segmented3.MouseMove, Ex_Door.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon(StatusBar, "Click to select a base frame.", Nothing)
    End Sub

    ''' <summary>
    ''' Door selection uses Click rather than MouseDown and does not update origType, so origType
    ''' keeps its earlier value. Index is forced to 0 and the height to PH_205.
    ''' </summary>
    Private Sub Ex_Door_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ex_Door.Click
        ClearAll()
        cPanel(0).Index = 0
        cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_205
        cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.Door
        SetBaseFrameInfo(cPanel(0).Type, True)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
        ' The frame style is set after SetBaseFrameInfo, so None is what remains on cPanel(0)
        ' whatever that call assigned.
        cPanel(0).panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.None
    End Sub
#End Region

#Region "Tab Pages"
    ''' <summary>
    ''' These radio buttons act as tab headers, and each Tag holds the numeric index into Pages and
    ''' Tab_Page. CheckedChanged fires both for the button being checked and for the one being
    ''' cleared. Each call therefore restyles its own Pages entry: Flat while checked, Standard once
    ''' cleared.
    ''' </summary>
    Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_1.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, TabG_12.CheckedChanged, TabG_13.CheckedChanged, TabG_14.CheckedChanged
        Dim indx As Integer
        ' While Wait is set, Checked states can change without restyling or reordering the tab
        ' pages.
        If Wait Then Exit Sub
        ' ConvertStrToInt turns the Tag text into an array index, so Pages and Tab_Page need an
        ' entry for every tag used by TabG_1 to TabG_14.
        indx = ConvertStrToInt(CType(sender, RadioButton).Tag.ToString)

        With Pages(indx)
            If .Checked Then
                .FlatStyle = FlatStyle.Flat
            Else
                .FlatStyle = FlatStyle.Standard
            End If
        End With
        ' BringToFront runs on both the check and the uncheck call, so the page raised by the
        ' later of the two events ends up on top.
        Tab_Page(indx).BringToFront()

    End Sub

    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_1.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave, TabG_13.MouseLeave, TabG_14.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' Sets the hand cursor while the pointer is over a tab header; TabG_MouseLeave restores it and
    ''' clears the tooltip.
    ''' </summary>
    Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_1.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove, TabG_13.MouseMove, TabG_14.MouseMove
        Dim indx As Integer
        indx = ConvertStrToInt(CType(sender, RadioButton).Tag.ToString)
        CType(sender, Control).Cursor = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Clears any tooltip when the pointer leaves the inside panels, outside panels, their labels
    ''' and pictures, or the design area.
    ''' </summary>
    Private Sub Panel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsidePanel_0.MouseLeave, InsidePanel_1.MouseLeave, InsidePanel_2.MouseLeave, InsidePanel_3.MouseLeave, lblPanelOut0.MouseLeave, lblPanelOut1.MouseLeave, lblPanelOut2.MouseLeave, lblPanelOut3.MouseLeave, outsidePic_0.MouseLeave, outsidePic_1.MouseLeave, outsidePic_2.MouseLeave, outsidePic_3.MouseLeave, OutsidePanel_0.MouseLeave, OutsidePanel_1.MouseLeave, OutsidePanel_2.MouseLeave, OutsidePanel_3.MouseLeave, pnlDesign.MouseLeave
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown
        ' The popup menu is attached only on a right-button press while the first or second
        ' outside panel is visible. Nothing here detaches it, so after one such press the menu
        ' stays on pnlDesign. Or evaluates both Visible checks.
        If (Outsidepanel(0).Visible = True Or Outsidepanel(1).Visible = True) AndAlso e.Button = Windows.Forms.MouseButtons.Right Then
            pnlDesign.ContextMenuStrip = mnuPopupPanel
        End If
    End Sub

    Private Sub pnlDesign_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDesign.MouseLeave, InsidePanel_raceway.MouseLeave, lblDoorSwing.MouseLeave, OutsidePanel_raceway.MouseLeave
        Cursor = Cursors.Default
        Status_Text_Icon(StatusBar, "", Nothing)
    End Sub

    Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseMove, InsidePanel_raceway.MouseMove, lblDoorSwing.MouseMove, OutsidePanel_raceway.MouseMove
        ' CtrL_Down is a form-level flag; while it is set, the form's own cursor (not the
        ' sender's) becomes Cursors.No over the design area.
        If CtrL_Down Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If
        Status_Text_Icon(StatusBar, "Right click for Options", Nothing)
    End Sub
    ''' <summary>
    ''' Draws the dimension annotations to the left of the panel preview. Outside preview mode it
    ''' adds a dashed limit line. It always draws a full-height dimension at x = 5 with the height
    ''' label in a gap at its middle. Depending on type and height it then stacks segment dimensions
    ''' at x = 24 with fixed labels. Positions come from Outsidepanel(0) and OutsidePanel_raceway,
    ''' shifted by pnlType.Top into pnlDesign coordinates.
    ''' </summary>
    Private Sub pnlDesign_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint

        Dim myPen As New Drawing.Pen(Color.DarkBlue, 1)
        Dim myFont As New Drawing.Font("Arial", 6.75)
        ' myBrush comes from the shared Brushes class, so unlike myPen and myFont it is not
        ' disposed at the end.
        Dim myBrush As Brush = Brushes.DarkBlue
        Dim myGraphic As Graphics, capStyleArrow As Drawing2D.LineCap, capStyleNone As Drawing2D.LineCap, i As Integer
        Dim pnlTP As Integer, pnlBP As Integer
        capStyleArrow = Drawing2D.LineCap.ArrowAnchor
        capStyleNone = Drawing2D.LineCap.NoAnchor
        myGraphic = e.Graphics
        ' pnlTP is the top of the first outside panel in pnlDesign coordinates, found by adding
        ' pnlType.Top.
        pnlTP = Outsidepanel(0).Top + pnlType.Top
        pnlBP = OutsidePanel_raceway.Bottom - 90 - pnlTopTrim.Height + pnlType.Top - 1

        ' In preview mode the dashed line is skipped. Otherwise a DeepSkyBlue line runs from x 0
        ' to 400 at y = 115, with its caption at (280, 100), and the temporary pen and font are
        ' disposed right away.
        If Preview = False Then
            Dim aPen As New Drawing.Pen(Color.DeepSkyBlue, 1)
            Dim aFont As New Drawing.Font("Arial", 8)
            aPen.DashStyle = Drawing2D.DashStyle.Dash
            myGraphic.DrawLine(aPen, 0, 115, 400, 115)
            myGraphic.DrawString("Max Height", aFont, Brushes.DeepSkyBlue, 280, 100)
            aFont.Dispose()
            aPen.Dispose()
        End If
        ' Paints The outsidepanel fromwhere the basepanel comes from
        i = IIf(cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.PT_None, 1, 0)
        If Outsidepanel(i).Visible Then
            ' Layout offsets in pixels. aX1 is the x of the overall dimension line and textH the x
            ' where its label and extension lines start. topH is the x of segment lines and
            ' anchorH the x of segment labels and extensions. dotH to anchorDotH span a short
            ' bottom tick, and pOH is half the gap left for the overall label.
            Dim pOL As Integer, pOH As Integer, str As String, aX1 As Integer, textH As Integer, leftH As Integer, topH As Integer, dotH As Integer, anchorH As Integer, anchorDotH As Integer
            aX1 = 5
            textH = 1
            leftH = pnlType.Left
            topH = 24
            anchorH = 18
            dotH = 22
            anchorDotH = 26
            pOH = 5
            ' pOL is the raceway bottom in pnlDesign coordinates and is the lower end of every
            ' bottom-anchored dimension.
            pOL = OutsidePanel_raceway.Bottom + pnlType.Top - 1
            ' str starts as the total-height label for cPanel(0), built from its height and type.
            str = ConvertPanelHeight_PH_STR(cPanel(0).pHeight, cPanel(0).Type)

            If cPanel(0).Type <> cMELNORA_EuroPanel.PanelTypes.PT_None Then
                If cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.Door Then
                    ' For a door, the vertical line is split around the middle of Outsidepanel(0),
                    ' leaving a 10-pixel gap for the label. Example: with pnlTP at 50 and a panel
                    ' height of 200, the line runs from 50 to 145, the label sits at 145, and a
                    ' second line runs from 155 down to pOL.
                    myGraphic.DrawLine(myPen, aX1, pnlTP, aX1, pnlTP + CInt(Outsidepanel(0).Height / 2 - pOH))
                    myGraphic.DrawLine(myPen, aX1, pnlTP + CInt(Outsidepanel(0).Height / 2 + pOH), aX1, pOL)
                    myGraphic.DrawString(str, myFont, myBrush, textH, pnlTP + CInt(Outsidepanel(0).Height / 2 - pOH))

                    ' Horizontal extension lines from x = 1 to pnlType's left edge mark the bottom
                    ' and top of the overall dimension.
                    myGraphic.DrawLine(myPen, textH, pOL, leftH, pOL)
                    myGraphic.DrawLine(myPen, textH, pnlTP, leftH, pnlTP)
                Else
                    ' Non-door types draw the same overall dimension before adding their segment
                    ' dimensions.
                    myGraphic.DrawLine(myPen, aX1, pnlTP, aX1, pnlTP + CInt(Outsidepanel(0).Height / 2 - pOH))
                    myGraphic.DrawLine(myPen, aX1, pnlTP + CInt(Outsidepanel(0).Height / 2 + pOH), aX1, pOL)
                    myGraphic.DrawString(str, myFont, myBrush, textH, pnlTP + CInt(Outsidepanel(0).Height / 2 - pOH))

                    myGraphic.DrawLine(myPen, textH, pOL, leftH, pOL)
                    myGraphic.DrawLine(myPen, textH, pnlTP, leftH, pnlTP)


                    ' The segment labels below are fixed strings; drawing them does not consult
                    ' the actual height values.
                    str = "15"

                    ' Draws a small "15" mark just above pOL: ticks from pOL - 16 to - 13 and from
                    ' pOL - 4 to - 1, with the label between them. Door is already excluded by the
                    ' enclosing Else, and Non_Symmetric and Symmetric also skip this mark.
                    If cPanel(0).Type <> cMELNORA_EuroPanel.PanelTypes.Door And cPanel(0).Type <> cMELNORA_EuroPanel.PanelTypes.Non_Symmetric And cPanel(0).Type <> cMELNORA_EuroPanel.PanelTypes.Symmetric Then
                        myGraphic.DrawLine(myPen, topH, pOL - 16, topH, pOL - 13)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pOL - 13)
                        myGraphic.DrawLine(myPen, topH, pOL - 4, topH, pOL - 1)
                    End If
                    ' Segmented PH_76 and PH_152 draw segments measured down from pnlTP. Every
                    ' other height draws a "38" segment below pnlBP, a height-specific part above
                    ' pnlBP, and a "38" segment ending at pOL - 16.
                    If cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.Segmented Then
                        If cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_76 Then
                            ' Each segment draws a line from its top to just above the label, then
                            ' the label, then a line from just below the label to the segment
                            ' bottom, plus an extension at that bottom. Here "23" spans pnlTP to
                            ' pnlTP + 29, and "38" then runs down to pOL - 18.
                            str = "23"
                            myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 8)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 9)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 18, topH, pnlTP + 29)
                            myGraphic.DrawLine(myPen, anchorH, pnlTP + 29, leftH, pnlTP + 29)


                            str = "38"
                            myGraphic.DrawLine(myPen, topH, pnlTP + 29, topH, pnlTP + 45)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 46)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 56, topH, pOL - 18)
                            myGraphic.DrawLine(myPen, anchorH, pOL - 18, leftH, pOL - 18)
                        ElseIf cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_152 Then
                            str = "23"
                            myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 8)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 9)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 18, topH, pnlTP + 29)
                            myGraphic.DrawLine(myPen, anchorH, pnlTP + 29, leftH, pnlTP + 29)

                            str = "38"
                            myGraphic.DrawLine(myPen, topH, pnlTP + 29, topH, pnlTP + 45)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 46)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 56, topH, pnlTP + 73)
                            myGraphic.DrawLine(myPen, anchorH, pnlTP + 73, leftH, pnlTP + 73)

                            ' str still holds "38" from the previous segment, so this label
                            ' repeats it.
                            myGraphic.DrawLine(myPen, topH, pnlTP + 73, topH, pnlTP + 89)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 90)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 100, topH, pnlTP + 117)
                            myGraphic.DrawLine(myPen, anchorH, pnlTP + 117, leftH, pnlTP + 117)

                            myGraphic.DrawLine(myPen, topH, pOL - 60, topH, pOL - 45)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pOL - 45)
                            myGraphic.DrawLine(myPen, topH, pOL - leftH, topH, pOL - 16)
                            myGraphic.DrawLine(myPen, dotH, pOL - 16, anchorDotH, pOL - 16)
                        Else
                            str = "38"
                            myGraphic.DrawLine(myPen, topH, pnlBP, topH, pnlBP + 18)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlBP + 18)
                            myGraphic.DrawLine(myPen, topH, pnlBP + 29, topH, pnlBP + 45)
                            myGraphic.DrawLine(myPen, anchorH, pnlBP + 45, leftH, pnlBP + 45)


                            ' Only PH_106, PH_130 and PH_167 add an upper part; any other height,
                            ' such as PH_91, gets only the segment below pnlBP and the bottom one.
                            If cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_106 Then
                                str = "15"
                                ' For PH_106, the upper part between pnlTP and pnlBP carries the
                                ' label "15".
                                myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 4)
                                myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 4)
                                myGraphic.DrawLine(myPen, topH, pnlTP + 14, topH, pnlBP)
                                myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                            ElseIf cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_130 Then
                                ' PH_130 reuses the "38" still in str for its upper segment.
                                myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 18)
                                myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 18)
                                myGraphic.DrawLine(myPen, topH, pnlTP + 27, topH, pnlBP)
                                myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                            ElseIf cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_167 Then
                                ' PH_167 splits the upper part into two "38" segments divided near
                                ' pnlTP + 45.
                                myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 18)
                                myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 18)
                                myGraphic.DrawLine(myPen, topH, pnlTP + 27, topH, pnlBP - 45)
                                myGraphic.DrawLine(myPen, anchorH, pnlTP + 45, leftH, pnlTP + 45)

                                myGraphic.DrawLine(myPen, topH, pnlTP + 45, topH, pnlTP + 63)
                                myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 63)
                                myGraphic.DrawLine(myPen, topH, pnlTP + 72, topH, pnlBP)
                                myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                            End If

                            str = "38"
                            myGraphic.DrawLine(myPen, topH, pOL - 60, topH, pOL - 45)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pOL - 45)
                            myGraphic.DrawLine(myPen, topH, pOL - leftH, topH, pOL - 16)
                            myGraphic.DrawLine(myPen, dotH, pOL - 16, anchorDotH, pOL - 16)
                        End If
                    ElseIf cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.SegmentedRail Then
                        ' SegmentedRail draws "61" from pnlBP + 18 down to the tick at pOL - 16
                        ' and "15" between pnlBP and pnlBP + 16, then adds height-specific upper
                        ' segments.
                        str = "61"

                        myGraphic.DrawLine(myPen, anchorH, pnlBP + 18, leftH, pnlBP + 18)
                        myGraphic.DrawLine(myPen, topH, pnlBP + 18, topH, pnlBP + 58)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlBP + 58)
                        myGraphic.DrawLine(myPen, topH, pnlBP + 69, topH, pOL - 16)
                        myGraphic.DrawLine(myPen, dotH, pOL - 16, anchorDotH, pOL - 16)

                        str = "15"
                        myGraphic.DrawLine(myPen, topH, pnlBP, topH, pnlBP + 4)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlBP + 4)
                        myGraphic.DrawLine(myPen, topH, pnlBP + 14, topH, pnlBP + 16)

                        ' Each matched height also draws the extension at pnlBP. A height with no
                        ' case here, such as PH_91 or PH_76, gets only the two lower segments.
                        If cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_106 Then
                            myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                            str = "15"
                            myGraphic.DrawLine(myPen, topH, pnlBP - 4, topH, pnlBP - 6)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlBP - 13)
                            myGraphic.DrawLine(myPen, topH, pnlBP - 14, topH, pnlBP - 16)
                        ElseIf cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_130 Then
                            myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                            str = "38"
                            myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 19)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 19)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 28, topH, pnlBP)
                        ElseIf cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_152 Then
                            myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                            str = "23"
                            myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 8)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 9)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 18, topH, pnlTP + 29)
                            myGraphic.DrawLine(myPen, anchorH, pnlTP + 29, leftH, pnlTP + 29)

                            str = "38"
                            myGraphic.DrawLine(myPen, topH, pnlTP + 29, topH, pnlTP + 45)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 46)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 56, topH, pnlTP + 73)
                            myGraphic.DrawLine(myPen, anchorH, pnlTP + 73, leftH, pnlTP + 73)
                        ElseIf cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_167 Then
                            myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                            str = "38"
                            myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 19)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 19)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 30, topH, pnlBP - 45)
                            myGraphic.DrawLine(myPen, anchorH, pnlBP - 45, leftH, pnlBP - 45)

                            myGraphic.DrawLine(myPen, topH, pnlTP + 45, topH, pnlTP + 63)
                            myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 64)
                            myGraphic.DrawLine(myPen, topH, pnlTP + 74, topH, pnlBP)
                        End If

                    ElseIf cPanel(0).Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented Then
                        ' Semi_Segmented, which its handler always sets with PH_167, draws "76"
                        ' below pnlBP and two "38" segments above it divided at pnlTP + 45.
                        str = "76"
                        myGraphic.DrawLine(myPen, topH, pnlBP, topH, pnlBP + 40)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlBP + 40)
                        myGraphic.DrawLine(myPen, topH, pnlBP + 51, topH, pOL - 16)
                        myGraphic.DrawLine(myPen, dotH, pOL - 16, anchorDotH, pOL - 16)

                        str = "38"
                        myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                        myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + 19)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 19)
                        myGraphic.DrawLine(myPen, topH, pnlTP + 28, topH, pnlBP - 45)
                        myGraphic.DrawLine(myPen, anchorH, pnlTP + 45, leftH, pnlTP + 45)
                        myGraphic.DrawLine(myPen, topH, pnlTP + 45, topH, pnlTP + 62)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + 63)
                        myGraphic.DrawLine(myPen, topH, pnlTP + 73, topH, pnlBP)
                    ElseIf cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_76 Then
                        str = "61"
                        ' The start offset is anchorH, so this segment begins at pnlBP + 18.
                        myGraphic.DrawLine(myPen, topH, pnlBP + anchorH, topH, pnlBP + 55)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlBP + 55)
                        myGraphic.DrawLine(myPen, topH, pnlBP + 66, topH, pOL - 16)
                        myGraphic.DrawLine(myPen, dotH, pOL - 16, anchorDotH, pOL - 16)
                    ElseIf cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_91 Then
                        str = "76"
                        myGraphic.DrawLine(myPen, topH, pnlBP, topH, pnlBP + 40)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlBP + 40)
                        myGraphic.DrawLine(myPen, topH, pnlBP + 51, topH, pOL - 16)
                        myGraphic.DrawLine(myPen, dotH, pOL - 16, anchorDotH, pOL - 16)
                    Else
                        ' Other heights draw the lower "76" segment plus a computed label for the
                        ' span between pnlTP and pnlBP.
                        str = "76"
                        myGraphic.DrawLine(myPen, topH, pnlBP, topH, pnlBP + 40)
                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlBP + 40)
                        myGraphic.DrawLine(myPen, topH, pnlBP + 51, topH, pOL - 16)
                        myGraphic.DrawLine(myPen, dotH, pOL - 16, anchorDotH, pOL - 16)

                        ' The upper label is the total height text parsed as a number, minus 92
                        ' for PH_130 and 91 for other heights. For example, a total of "200" would
                        ' give "109".
                        If cPanel(0).pHeight = cMELNORA_EuroPanel.PanelHeights.PH_130 Then
                            str = CStr(ConvertStrToInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight, cPanel(0).Type)) - 92)
                        Else
                            str = CStr(ConvertStrToInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight, cPanel(0).Type)) - 91)
                        End If
                        myGraphic.DrawLine(myPen, anchorH, pnlBP, leftH, pnlBP)
                        ' The vertical is split around the midpoint of pnlTP to pnlBP, with a gap
                        ' for the label. CInt rounds halves to even, so a span of 101 gives 50.5 -
                        ' 5 = 45.5, which rounds to 46.
                        myGraphic.DrawLine(myPen, topH, pnlTP, topH, pnlTP + CInt((pnlBP - pnlTP) / 2 - 5))

                        myGraphic.DrawString(str, myFont, myBrush, anchorH, pnlTP + CInt((pnlBP - pnlTP) / 2 - 4))
                        myGraphic.DrawLine(myPen, topH, pnlBP - CInt((pnlBP - pnlTP) / 2 - 5), topH, pnlBP)
                    End If
                End If
            Else
                ' With no base type, only one extension line is drawn, at the bottom of
                ' Outsidepanel(1) in pnlDesign coordinates.
                myGraphic.DrawLine(myPen, anchorH, Outsidepanel(1).Bottom + pnlType.Top, leftH, Outsidepanel(1).Bottom + pnlType.Top)
            End If
            ' Each visible stacked outside panel from 1 to 3 gets its own dimension, labelled from
            ' cPanel(j): an extension at its top and a vertical split at its midpoint around the
            ' label.
            For j = 1 To 3
                If Outsidepanel(j).Visible Then
                    Dim pIH As Integer
                    pIH = Outsidepanel(j).Top + pnlType.Top
                    str = ConvertPanelHeight_PH_STR(cPanel(j).pHeight, cPanel(j).Type)
                    myGraphic.DrawLine(myPen, anchorH, pIH, leftH, pIH)
                    myGraphic.DrawLine(myPen, topH, pIH, topH, pIH + CInt(Outsidepanel(j).Height / 2 - 5))
                    myGraphic.DrawString(str, myFont, myBrush, anchorH, pIH + CInt(Outsidepanel(j).Height / 2 - 5))
                    myGraphic.DrawLine(myPen, topH, pIH + CInt(Outsidepanel(j).Height / 2 + 5), topH, pIH + Outsidepanel(j).Height)

                End If
            Next
        End If
        myFont.Dispose()
        myPen.Dispose()
    End Sub

#End Region

#Region "txtPanelTypeDescription"

    Private Sub txtPanelTypeDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        ' Every edit is copied straight into cPanel(0).TypeDescription, so the panel object
        ' follows the textbox as the user types.
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
    End Sub

    Private Sub txtPanelTypeDescription_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
        ' The tooltip shows the full description, which lets text wider than the box be read.
        SetToolTips(CType(sender, TextBox), txtPanelTypeDescription.Text, "", ToolTipIcon.None)
    End Sub

    Private Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.Leave
        ' The tooltip is cleared when focus leaves the box, not when the mouse does.
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

#End Region

#Region "cboTypes"

    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        ' The hint appears only while the name is shorter than 20 characters; from 20 on,
        ' cboTypes_KeyDown shows its warning instead.
        If cboTypes.Text.Length < 20 Then
            Status_Text_Icon(StatusBar, "Click the combo box to change panel type name.", Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list on every open with 26 entries: lblTotalHeight's text followed by each
    ''' letter A to Z (codes 65 to 90). For example, a label of 167 gives "167A" through "167Z".
    ''' CDbl needs numeric text in lblTotalHeight, and a value of zero or below leaves the list
    ''' empty.
    ''' </summary>
    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        Dim i As Integer
        Dim strText As String = cboTypes.Text
        ' The current text is saved before Items.Clear and put back afterwards, so opening the
        ' list keeps a typed name.
        cboTypes.Items.Clear()
        If CDbl(lblTotalHeight.Text) > 0 Then
            For i = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(i))
            Next
        End If
        cboTypes.Text = strText
    End Sub

    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        ' KeyDown sees the text before the pressed key is applied, so the warning shows on the key
        ' press after the length reaches 20. Only the length is checked, and the keystroke itself
        ' is not blocked.
        If cboTypes.Text.Length >= 20 Then
            Status_Text_Icon(StatusBar, "Panel Type name must have no space and no longer than 20 characters", Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Runs both for typed edits and for the assignments made in the base-frame handlers. It keeps
    ''' strPanelTypeName in step with the combo, then chooses option set 1 when cPanel(0) is hidden
    ''' and 0 when it is shown.
    ''' </summary>
    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
        strPanelTypeName = cboTypes.Text
        ' From here on, run-time errors are skipped, and strPanelTypeName has already been stored
        ' before this point.
        On Error Resume Next
        If Not cPanel(0).Visible Then
            SwitchBaseFrameOptions(1)
        Else
            SwitchBaseFrameOptions(0)
        End If
    End Sub

#End Region


End Class
