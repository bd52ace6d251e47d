' Event handlers for the panel-builder form's base-frame picker, tab strip, design surface and
' panel-type name box. Choosing a base-frame thumbnail saves the old type in origType and calls
' ClearAll. It then sets the height and type of cPanel(0) and calls SetBaseFrameInfo. Whatever
' lblTotalHeight shows after that becomes both mDeclare.strPanelTypeName and the cboTypes text.
' pnlDesign_Paint reads the same cPanel entries and Outsidepanel controls to draw height dimension
' lines in the left margin. Hover handlers only switch cursors, tooltips and status-bar text, and
' each MouseLeave handler undoes what its matching MouseMove set.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

    Dim dblValue As Double

    ''' <summary>
    ''' Semi-segmented frames come in one height only, so this handler sets a fixed height instead
    ''' of reading the thumbnail's Tag.
    ''' </summary>
    Private Sub Ex_Semi_Segmented_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Semi_Segmented3.MouseDown
        ' The previous type is captured before ClearAll runs, so origType still holds the
        ' pre-click type.
        origType = cPanel(0).Type
        ClearAll()

        cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167


        cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented
        SetBaseFrameInfo(cPanel(0).Type, True)
        ' The label is read only after SetBaseFrameInfo, so the name takes whatever total height
        ' the label then shows. Assigning cboTypes.Text raises cboTypes_TextChanged when the text
        ' differs, which writes strPanelTypeName again and switches the base-frame options.
        mDeclare.strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub
    ''' <summary>
    ''' One handler serves five segmented-rail thumbnails, and each picture's Tag picks the height.
    ''' There is no "4" thumbnail in this group, so the Select has no "4" case.
    ''' </summary>
    Private Sub Ex_SegmentedRail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_SegmentedRail0.MouseDown, Ex_SegmentedRail1.MouseDown, Ex_SegmentedRail2.MouseDown, _
    Ex_SegmentedRail3.MouseDown, Ex_SegmentedRail5.MouseDown

        ' The Tag is compared as a string. For example, Tag "2" selects PH_130.
        Dim index As String = CType(sender, PictureBox).Tag.ToString
        origType = cPanel(0).Type
        ClearAll()
        ' A Tag that matches no case leaves pHeight as ClearAll left it, while the type is still
        ' set to SegmentedRail below.
        Select Case index
            Case "0"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91
            Case "1"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106
            Case "2"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130
            Case "3"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167

            Case "5"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152
        End Select
        cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail
        SetBaseFrameInfo(cPanel(0).Type, True)
        mDeclare.strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub
    ''' <summary>
    ''' This works like the segmented-rail handler but covers six thumbnails, including Tag "4" for
    ''' the PH_76 height.
    ''' </summary>
    Private Sub Ex_Segmented_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Segmented0.MouseDown, Ex_Segmented1.MouseDown, Ex_Segmented2.MouseDown, _
    Ex_Segmented3.MouseDown, Ex_Segmented4.MouseDown, Ex_Segmented5.MouseDown
        Dim index As String = CType(sender, PictureBox).Tag.ToString
        origType = cPanel(0).Type
        ClearAll()
        Select Case index
            Case "0"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91
            Case "1"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106
            Case "2"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130
            Case "3"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167
            Case "4"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76
            Case "5"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152
        End Select
        cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented
        SetBaseFrameInfo(cPanel(0).Type, True)
        mDeclare.strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub
    ''' <summary>
    ''' One shared handler for every base-frame thumbnail restores the default cursor and blanks the
    ''' status bar that Ex_BaseFrame_MouseMove filled.
    ''' </summary>
    Private Sub Ex_BaseFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Ex_Door.MouseLeave, Ex_Standard0.MouseLeave, Ex_Standard1.MouseLeave, Ex_Standard2.MouseLeave, Ex_Standard3.MouseLeave, Ex_Standard4.MouseLeave, _
    Ex_SegmentedRail0.MouseLeave, Ex_SegmentedRail1.MouseLeave, Ex_SegmentedRail2.MouseLeave, Ex_SegmentedRail3.MouseLeave, Ex_SegmentedRail5.MouseLeave, _
    Ex_Segmented0.MouseLeave, Ex_Segmented1.MouseLeave, Ex_Segmented2.MouseLeave, Ex_Segmented3.MouseLeave, Ex_Segmented4.MouseLeave, Ex_Segmented5.MouseLeave, _
    Ex_Semi_Segmented3.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon(StatusBar, "", Nothing)
    End Sub
    ''' <summary>
    ''' Hovering any base-frame thumbnail shows a hand cursor and the click hint in the status bar.
    ''' </summary>
    Private Sub Ex_BaseFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Door.MouseMove, Ex_Standard0.MouseMove, Ex_Standard1.MouseMove, Ex_Standard2.MouseMove, Ex_Standard3.MouseMove, Ex_Standard4.MouseMove, _
    Ex_SegmentedRail0.MouseMove, Ex_SegmentedRail1.MouseMove, Ex_SegmentedRail2.MouseMove, Ex_SegmentedRail3.MouseMove, Ex_SegmentedRail5.MouseMove, _
    Ex_Segmented0.MouseMove, Ex_Segmented1.MouseMove, Ex_Segmented2.MouseMove, Ex_Segmented3.MouseMove, Ex_Segmented4.MouseMove, Ex_Segmented5.MouseMove, _
    Ex_Semi_Segmented3.MouseMove

        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon(StatusBar, "Click to select a base frame.", Nothing)

    End Sub
    ''' <summary>
    ''' Unlike the other thumbnails, the door reacts to Click rather than MouseDown and does not
    ''' record origType before clearing. It also forces Index 0 on cPanel(0).
    ''' </summary>
    Private Sub Ex_Door_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Door.Click

        ClearAll()
        cPanel(0).Index = 0
        cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_205
        cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door
        SetBaseFrameInfo(cPanel(0).Type, True)

        mDeclare.strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
        ' The frame style is reset last, after SetBaseFrameInfo and the name update have run, so
        ' the door always ends with no frame style.
        mDeclare.cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.None
    End Sub
    ''' <summary>
    ''' The fourteen TabG radio buttons act as a tab strip. Each button's Tag is converted to an
    ''' index into Pages and Tab_Page. CheckedChanged fires both for the button being checked and
    ''' for the one being unchecked, so the Flat and Standard styles swap between them.
    ''' </summary>
    Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_1.CheckedChanged, TabG_2.CheckedChanged, _
    TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged, _
    TabG_9.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, TabG_12.CheckedChanged, TabG_13.CheckedChanged, TabG_14.CheckedChanged

        Dim index As Integer
        ' While the form-level Wait flag is True, tab changes are ignored, so setting Checked from
        ' code then changes neither styles nor the page order.
        If Wait = False Then
            index = ConvertStrToInt(CType(sender, RadioButton).Tag.ToString)
            With Pages(index)
                If .Checked Then
                    .FlatStyle = FlatStyle.Flat
                Else
                    .FlatStyle = FlatStyle.Standard
                End If
            End With
            ' The page is raised on every CheckedChanged call, including the one for the button
            ' that was just unchecked.
            Tab_Page(index).BringToFront()
        End If
    End Sub
    ''' <summary>
    ''' Leaving a tab button restores the cursor and clears its tooltip by passing empty text to
    ''' SetToolTips.
    ''' </summary>
    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_1.MouseLeave, TabG_2.MouseLeave, _
    TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, _
    TabG_9.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave, TabG_13.MouseLeave, TabG_14.MouseLeave

        CType(sender, Control).Cursor = Cursors.Default
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' Only the cursor changes on hover here. The index computed from the Tag is not used further.
    ''' </summary>
    Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_1.MouseMove, TabG_2.MouseMove, _
    TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, _
    TabG_9.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove, TabG_13.MouseMove, TabG_14.MouseMove
        Dim index As Integer
        index = ConvertStrToInt((CType(sender, RadioButton).Tag.ToString))
        'CURSORS
        CType(sender, Control).Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' One handler serves all outside and inside panel pictures, their labels and pnlDesign. It
    ''' clears any tooltip that ShowPanelColorOption set on the control.
    ''' </summary>
    Private Sub Panel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles outsidePic_0.MouseLeave, _
     InsidePanel_0.MouseLeave, OutsidePanel_0.MouseLeave, _
     lblPanelOut0.MouseLeave, InsidePanel_1.MouseLeave, _
     InsidePanel_2.MouseLeave, InsidePanel_3.MouseLeave, lblPanelOut1.MouseLeave, OutsidePanel_1.MouseLeave, _
     lblPanelOut2.MouseLeave, OutsidePanel_2.MouseLeave, _
     lblPanelOut3.MouseLeave, OutsidePanel_3.MouseLeave, pnlDesign.MouseLeave, _
     outsidePic_1.MouseLeave, outsidePic_2.MouseLeave, outsidePic_3.MouseLeave

        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' The popup menu is attached only on a right click while the first or second outside panel is
    ''' visible. Once attached it stays on pnlDesign, because nothing here removes it.
    ''' </summary>
    Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown

        If Outsidepanel(0).Visible = True Or Outsidepanel(1).Visible = True Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = mnuPopupPanel
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler is shared by the design panel, the door-swing label and both raceway controls.
    ''' It resets the form's cursor, not the sender's. lblDoorSwing's MouseLeave is also handled by
    ''' lblTopTrim_MouseLeave, and both blank the status bar.
    ''' </summary>
    Private Sub pnlDesign_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles pnlDesign.MouseLeave, lblDoorSwing.MouseLeave, OutsidePanel_raceway.MouseLeave, InsidePanel_raceway.MouseLeave
        'CURSORS
        Me.Cursor = Cursors.Default
        'STATUS BAR
        Status_Text_Icon(StatusBar, "", Nothing)

    End Sub
    Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles pnlDesign.MouseMove, lblDoorSwing.MouseMove, OutsidePanel_raceway.MouseMove, InsidePanel_raceway.MouseMove

        'CURSORS
        If CtrL_Down = True Then
            ' While the form-level CtrL_Down flag is set, the "No" cursor is shown over the design
            ' area.
            Me.Cursor = Cursors.No
        Else
            Me.Cursor = Cursors.Default
        End If

        'STATUSBAR
        Status_Text_Icon(StatusBar, "Right click for Options", Nothing)

    End Sub
    ''' <summary>
    ''' Draws the height annotations on pnlDesign. A vertical line at x = 5 carries the overall
    ''' height label, with a gap left for the text. Stacked vertical lines at x = 24, labelled at x
    ''' = 18, split the frame into its segments. Horizontal ticks run from the margin to
    ''' pnlType.Left. All y values are converted into pnlDesign coordinates by adding pnlType.Top.
    ''' </summary>
    Private Sub pnlDesign_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint
        Dim i As Integer 'loop counter
        Dim linePen As New Pen(System.Drawing.Color.DarkBlue, 1) 'Blueish Line Color
        Dim BlueBrush As Brush = Brushes.DarkBlue ' How the text will be filled 
        Dim e1, e2 As Drawing2D.LineCap
        Dim g As Graphics
        e1 = System.Drawing.Drawing2D.LineCap.ArrowAnchor
        e2 = LineCap.NoAnchor
        Dim Xtop, Xbot As Integer
        g = e.Graphics
        ' Xtop is the top edge of the base-frame picture, measured on pnlDesign.
        Xtop = Outsidepanel(0).Top + pnlType.Top
        ' Xbot is a fixed 90 pixels plus the top-trim height above the raceway's bottom edge.
        ' Segment labels for the lower part of the frame are measured down from this point. For
        ' example, raceway bottom 400, trim height 20 and pnlType.Top 10 give Xbot = 400 - 90 - 20
        ' + 10 - 1 = 299.
        Xbot = OutsidePanel_raceway.Bottom - 90 - pnlTopTrim.Height + pnlType.Top - 1
        ' Outside preview mode, a dashed "Max Height" guide is drawn at a fixed y of 115 across
        ' the first 400 pixels.
        If Preview = False Then
            Dim maxHpen As New Pen(System.Drawing.Color.DeepSkyBlue, 1)
            Dim BlueBrush2 As Brush = Brushes.DeepSkyBlue ' How the text will be filled
            maxHpen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
            g.DrawLine(maxHpen, 0, 115, 400, 115)
            g.DrawString("Max Height", New Font("Arial", 8), BlueBrush2, 280, 100)
        End If



        Dim index As Integer
        Dim lineX As Integer         ' lines X coordinates

        ' With no base-frame type chosen, the second outside panel is checked instead of the
        ' first, and the only base annotation is a single tick at its bottom.
        index = CInt(IIf(mDeclare.cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None, 1, 0))

        ' ****************************** For BaseFrame ****************************** 
        If Outsidepanel(index).Visible Then
            ' These are fixed pixel columns. The overall dimension line sits at x = 5 with its
            ' text at x = 1, and segment lines sit at x = 24 with labels at x = 18. HalfHeight
            ' leaves a 10-pixel gap around the middle text.
            Dim lineY5thX, HalfHeight, label1stX, label2ndX, lineX1st, lineX2nd, lineX3rd, lineX4th As Integer
            Dim pHeight As String
            lineY5thX = 5
            label1stX = 1
            label2ndX = pnlType.Left
            lineX1st = 24
            lineX2nd = 18
            lineX3rd = 22
            lineX4th = 26
            HalfHeight = 5
            ' lineX is the raceway's bottom edge on pnlDesign. It is the lowest point of the frame
            ' annotation, and the bottom 15 segment is drawn just above it.
            lineX = OutsidePanel_raceway.Bottom + pnlType.Top - 1
            ' The overall label text comes from ConvertPanelHeight_PH_STR for the current height
            ' and type. pHeight is then reused as the text of each segment label.
            pHeight = ConvertPanelHeight_PH_STR(mDeclare.cPanel(0).pHeight, mDeclare.cPanel(0).Type)
            If (mDeclare.cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.PT_None) Then
                Select Case mDeclare.cPanel(0).Type
                    Case cTLE_EuroPanel.PanelTypes.Door
                        ' The overall line is split around the vertical middle of the panel
                        ' picture. For example, with Xtop = 50 and a height of 200, the first line
                        ' runs from 50 to 145, the text is drawn at 145, and the second line
                        ' resumes at 155. An odd height gives x.5, which CInt rounds to the
                        ' nearest even integer.
                        g.DrawLine(linePen, lineY5thX, Xtop, lineY5thX, Xtop + CInt(Outsidepanel(0).Height / 2 - HalfHeight))
                        g.DrawLine(linePen, lineY5thX, Xtop + CInt(Outsidepanel(0).Height / 2 + HalfHeight), lineY5thX, lineX)
                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, label1stX, Xtop + CInt(Outsidepanel(0).Height / 2 - HalfHeight))

                        'Draw line from bottom of panel to raceway
                        g.DrawLine(linePen, label1stX, lineX, label2ndX, lineX)
                        'Draw line from top of base to raceway
                        g.DrawLine(linePen, label1stX, Xtop, label2ndX, Xtop)
                    Case Else
                        g.DrawLine(linePen, lineY5thX, Xtop, lineY5thX, Xtop + CInt(Outsidepanel(0).Height / 2 - HalfHeight))
                        g.DrawLine(linePen, lineY5thX, Xtop + CInt(Outsidepanel(0).Height / 2 + HalfHeight), lineY5thX, lineX)
                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, label1stX, Xtop + CInt(Outsidepanel(0).Height / 2 - HalfHeight))
                        'Draw line from bottom of panel to raceway
                        g.DrawLine(linePen, label1stX, lineX, label2ndX, lineX)
                        'Draw line from top of base to raceway
                        g.DrawLine(linePen, label1stX, Xtop, label2ndX, Xtop)
                        ' Every type reaching this Case Else except Symmetric and Non_Symmetric
                        ' gets a 15 segment just above the raceway: ticks at lineX-16..-13 and
                        ' lineX-4..-1, with the label between them.
                        pHeight = "15"
                        If mDeclare.cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.Door Then
                            If (mDeclare.cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.Non_Symmetric) Then
                                If (mDeclare.cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.Symmetric) Then
                                    g.DrawLine(linePen, lineX1st, lineX - 16, lineX1st, lineX - 13)
                                    g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, lineX - 13)
                                    g.DrawLine(linePen, lineX1st, lineX - 4, lineX1st, lineX - 1)
                                End If
                            End If
                        End If
                        Select Case mDeclare.cPanel(0).Type
                            Case cTLE_EuroPanel.PanelTypes.Segmented
                                ' For segmented frames, the segment labels add up to the selected
                                ' height together with the bottom 15. For example, PH_76 draws 23
                                ' + 38 + 15 = 76.
                                Select Case mDeclare.cPanel(0).pHeight
                                    ' For the 76 and 152 heights, the segments are stacked down
                                    ' from Xtop rather than up from Xbot. There is a divider after
                                    ' the 23 segment, at Xtop + 29.
                                    Case cTLE_EuroPanel.PanelHeights.PH_76
                                        pHeight = "23"
                                        g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 8)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 9)
                                        g.DrawLine(linePen, lineX1st, Xtop + 18, lineX1st, Xtop + 29)
                                        g.DrawLine(linePen, lineX2nd, Xtop + 29, label2ndX, Xtop + 29)
                                        pHeight = "38"
                                        g.DrawLine(linePen, lineX1st, Xtop + 29, lineX1st, Xtop + 45)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 46)
                                        g.DrawLine(linePen, lineX1st, Xtop + 56, lineX1st, lineX - 18)
                                        g.DrawLine(linePen, lineX2nd, lineX - 18, label2ndX, lineX - 18)
                                    ' PH_152 stacks 23, 38 and 38 from the top, with dividers at
                                    ' Xtop + 29, + 73 and + 117. It then adds another 38 above the
                                    ' bottom 15, so the labels add to 23 + 38 + 38 + 38 + 15 =
                                    ' 152.
                                    Case cTLE_EuroPanel.PanelHeights.PH_152
                                        pHeight = "23"
                                        g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 8)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 9)
                                        g.DrawLine(linePen, lineX1st, Xtop + 18, lineX1st, Xtop + 29)
                                        g.DrawLine(linePen, lineX2nd, Xtop + 29, label2ndX, Xtop + 29)
                                        pHeight = "38"
                                        g.DrawLine(linePen, lineX1st, Xtop + 29, lineX1st, Xtop + 45)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 46)
                                        g.DrawLine(linePen, lineX1st, Xtop + 56, lineX1st, Xtop + 73)
                                        g.DrawLine(linePen, lineX2nd, Xtop + 73, label2ndX, Xtop + 73)
                                        g.DrawLine(linePen, lineX1st, Xtop + 73, lineX1st, Xtop + 89)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 90)
                                        g.DrawLine(linePen, lineX1st, Xtop + 100, lineX1st, Xtop + 117)
                                        g.DrawLine(linePen, lineX2nd, Xtop + 117, label2ndX, Xtop + 117)
                                        g.DrawLine(linePen, lineX1st, lineX - 60, lineX1st, lineX - 45)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, lineX - 45)
                                        g.DrawLine(linePen, lineX1st, lineX - label2ndX, lineX1st, lineX - 16)
                                        g.DrawLine(linePen, lineX3rd, lineX - 16, lineX4th, lineX - 16)
                                    ' The other segmented heights share a 38 segment hanging from
                                    ' Xbot and another 38 above the bottom 15. The inner Select
                                    ' adds whatever belongs above Xbot. PH_91 adds nothing, which
                                    ' gives 38 + 38 + 15 = 91.
                                    Case Else
                                        pHeight = "38"
                                        g.DrawLine(linePen, lineX1st, Xbot, lineX1st, Xbot + 18)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xbot + 18)
                                        g.DrawLine(linePen, lineX1st, Xbot + 29, lineX1st, Xbot + 45)
                                        g.DrawLine(linePen, lineX2nd, Xbot + 45, label2ndX, Xbot + 45)
                                        ' PH_106 adds a 15 at the top, and PH_130 adds one more
                                        ' 38. PH_167 adds two 38 segments, divided at Xtop + 45,
                                        ' for 38 + 38 + 38 + 38 + 15 = 167.
                                        Select Case mDeclare.cPanel(0).pHeight
                                            Case cTLE_EuroPanel.PanelHeights.PH_106
                                                pHeight = "15"
                                                g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 4)
                                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 4)
                                                g.DrawLine(linePen, lineX1st, Xtop + 14, lineX1st, Xbot)
                                                g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                            Case cTLE_EuroPanel.PanelHeights.PH_130
                                                g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 18)
                                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 18)
                                                g.DrawLine(linePen, lineX1st, Xtop + 27, lineX1st, Xbot)
                                                g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                            Case cTLE_EuroPanel.PanelHeights.PH_167
                                                g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 18)
                                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 18)
                                                g.DrawLine(linePen, lineX1st, Xtop + 27, lineX1st, Xbot - 45)
                                                g.DrawLine(linePen, lineX2nd, Xtop + 45, label2ndX, Xtop + 45)
                                                g.DrawLine(linePen, lineX1st, Xtop + 45, lineX1st, Xtop + 63)
                                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 63)
                                                g.DrawLine(linePen, lineX1st, Xtop + 72, lineX1st, Xbot)
                                                g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                        End Select
                                        ' This second 38 sits between lineX - 60 and lineX - 16
                                        ' and closes with a short tick from x = 22 to 26.
                                        pHeight = "38"
                                        g.DrawLine(linePen, lineX1st, lineX - 60, lineX1st, lineX - 45)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, lineX - 45)
                                        g.DrawLine(linePen, lineX1st, lineX - label2ndX, lineX1st, lineX - 16)
                                        g.DrawLine(linePen, lineX3rd, lineX - 16, lineX4th, lineX - 16)
                                End Select
                            ' For segmented-rail frames, a 61 segment runs from Xbot + 18 down to
                            ' the bottom 15, with a 15 segment above it starting at Xbot. With
                            ' PH_91 nothing is added above Xbot, which gives 15 + 61 + 15 = 91.
                            Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                                pHeight = "61"
                                g.DrawLine(linePen, lineX2nd, Xbot + 18, label2ndX, Xbot + 18)
                                g.DrawLine(linePen, lineX1st, Xbot + 18, lineX1st, Xbot + 58)
                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xbot + 58)
                                g.DrawLine(linePen, lineX1st, Xbot + 69, lineX1st, lineX - 16)
                                g.DrawLine(linePen, lineX3rd, lineX - 16, lineX4th, lineX - 16)
                                pHeight = "15"
                                g.DrawLine(linePen, lineX1st, Xbot, lineX1st, Xbot + 4)
                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xbot + 4)
                                g.DrawLine(linePen, lineX1st, Xbot + 14, lineX1st, Xbot + 16)
                                ' Each height adds its own top part above Xbot. For example,
                                ' PH_106 adds one more 15, giving 106. PH_152 adds 23 + 38, and
                                ' PH_167 adds 38 + 38.
                                Select Case mDeclare.cPanel(0).pHeight
                                    Case cTLE_EuroPanel.PanelHeights.PH_106
                                        g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                        pHeight = "15"
                                        g.DrawLine(linePen, lineX1st, Xbot - 4, lineX1st, Xbot - 6)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xbot - 13)
                                        g.DrawLine(linePen, lineX1st, Xbot - 14, lineX1st, Xbot - 16)
                                    Case cTLE_EuroPanel.PanelHeights.PH_130
                                        g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                        pHeight = "38"
                                        g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 19)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 19)
                                        g.DrawLine(linePen, lineX1st, Xtop + 28, lineX1st, Xbot)
                                    Case cTLE_EuroPanel.PanelHeights.PH_152
                                        g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                        pHeight = "23"
                                        g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 8)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 9)
                                        g.DrawLine(linePen, lineX1st, Xtop + 18, lineX1st, Xtop + 29)
                                        g.DrawLine(linePen, lineX2nd, Xtop + 29, label2ndX, Xtop + 29)
                                        pHeight = "38"
                                        g.DrawLine(linePen, lineX1st, Xtop + 29, lineX1st, Xtop + 45)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 46)
                                        g.DrawLine(linePen, lineX1st, Xtop + 56, lineX1st, Xtop + 73)
                                        g.DrawLine(linePen, lineX2nd, Xtop + 73, label2ndX, Xtop + 73)
                                    Case cTLE_EuroPanel.PanelHeights.PH_167
                                        g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                        pHeight = "38"
                                        g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 19)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 19)
                                        g.DrawLine(linePen, lineX1st, Xtop + 30, lineX1st, Xbot - 45)
                                        g.DrawLine(linePen, lineX2nd, Xbot - 45, label2ndX, Xbot - 45)
                                        g.DrawLine(linePen, lineX1st, Xtop + 45, lineX1st, Xtop + 63)
                                        g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 64)
                                        g.DrawLine(linePen, lineX1st, Xtop + 74, lineX1st, Xbot)
                                End Select
                            ' Semi-segmented frames are always drawn as 76 from Xbot to the bottom
                            ' 15, plus two 38 segments above Xbot: 38 + 38 + 76 + 15 = 167.
                            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                                pHeight = "76"
                                g.DrawLine(linePen, lineX1st, Xbot, lineX1st, Xbot + 40)
                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xbot + 40)
                                g.DrawLine(linePen, lineX1st, Xbot + 51, lineX1st, lineX - 16)
                                g.DrawLine(linePen, lineX3rd, lineX - 16, lineX4th, lineX - 16)

                                pHeight = "38"
                                g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + 19)
                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 19)
                                g.DrawLine(linePen, lineX1st, Xtop + 28, lineX1st, Xbot - 45)
                                g.DrawLine(linePen, lineX2nd, Xtop + 45, label2ndX, Xtop + 45)
                                g.DrawLine(linePen, lineX1st, Xtop + 45, lineX1st, Xtop + 62)
                                g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + 63)
                                g.DrawLine(linePen, lineX1st, Xtop + 73, lineX1st, Xbot)
                            ' For the remaining types, PH_76 shows a single 61 segment starting 18
                            ' pixels below Xbot. PH_91 shows a single 76 segment. Every other
                            ' height shows the 76 segment plus a computed top segment.
                            Case Else
                                If mDeclare.cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                                    pHeight = "61"
                                    g.DrawLine(linePen, lineX1st, Xbot + lineX2nd, lineX1st, Xbot + 55)
                                    g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xbot + 55)
                                    g.DrawLine(linePen, lineX1st, Xbot + 66, lineX1st, lineX - 16)
                                    g.DrawLine(linePen, lineX3rd, lineX - 16, lineX4th, lineX - 16)
                                ElseIf mDeclare.cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91 Then
                                    pHeight = "76"
                                    g.DrawLine(linePen, lineX1st, Xbot, lineX1st, Xbot + 40)
                                    g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xbot + 40)
                                    g.DrawLine(linePen, lineX1st, Xbot + 51, lineX1st, lineX - 16)
                                    g.DrawLine(linePen, lineX3rd, lineX - 16, lineX4th, lineX - 16)
                                Else
                                    pHeight = "76"
                                    g.DrawLine(linePen, lineX1st, Xbot, lineX1st, Xbot + 40)
                                    g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xbot + 40)
                                    g.DrawLine(linePen, lineX1st, Xbot + 51, lineX1st, lineX - 16)
                                    g.DrawLine(linePen, lineX3rd, lineX - 16, lineX4th, lineX - 16)
                                    ' The top label is the converted height minus the 76 and 15
                                    ' already drawn below it. For example, a converted height of
                                    ' 106 gives 106 - 91 = 15. For PH_130 the code subtracts 92
                                    ' instead.
                                    If mDeclare.cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                                        pHeight = CStr(ConvertStrToInt(ConvertPanelHeight_PH_STR(mDeclare.cPanel(0).pHeight, mDeclare.cPanel(0).Type)) - 92)
                                    Else
                                        pHeight = CStr(ConvertStrToInt(ConvertPanelHeight_PH_STR(mDeclare.cPanel(0).pHeight, mDeclare.cPanel(0).Type)) - 91)
                                    End If
                                    g.DrawLine(linePen, lineX2nd, Xbot, label2ndX, Xbot)
                                    ' The computed label is centred between Xtop and Xbot with a
                                    ' 10-pixel gap. For example, Xtop = 40 and Xbot = 140 give a
                                    ' line from 40 to 85, text at 86, and a second line from 95 to
                                    ' 140.
                                    g.DrawLine(linePen, lineX1st, Xtop, lineX1st, Xtop + CInt((Xbot - Xtop) / 2 - 5))
                                    g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, Xtop + CInt((Xbot - Xtop) / 2 - 4))
                                    g.DrawLine(linePen, lineX1st, Xbot - CInt((Xbot - Xtop) / 2 - 5), lineX1st, Xbot)
                                End If
                        End Select
                End Select
            Else
                ' With no type selected, only a tick at the bottom of the second outside panel is
                ' drawn.
                g.DrawLine(linePen, lineX2nd, Outsidepanel(1).Bottom + pnlType.Top, label2ndX, Outsidepanel(1).Bottom + pnlType.Top)
            End If

            ' ****************************** For InsidePanel for Straight Joint Panels Only ****************************** 
            For i = 1 To 3
                ' Straight-joint panels stacked in slots 1 to 3 each get their own tick at the top
                ' and a centred height label. The label is computed from that slot's cPanel height
                ' and type, not from the base frame's.
                If Outsidepanel(i).Visible = True Then
                    Dim panelTop As Integer
                    panelTop = Outsidepanel(i).Top + pnlType.Top
                    pHeight = ConvertPanelHeight_PH_STR(mDeclare.cPanel(i).pHeight, mDeclare.cPanel(i).Type)
                    g.DrawLine(linePen, lineX2nd, panelTop, label2ndX, panelTop)
                    g.DrawLine(linePen, lineX1st, panelTop, lineX1st, panelTop + CInt(Outsidepanel(i).Height / 2 - 5))
                    g.DrawString(pHeight, New Font("Arial", 6.75), BlueBrush, lineX2nd, panelTop + CInt(Outsidepanel(i).Height / 2 - 5))
                    g.DrawLine(linePen, lineX1st, panelTop + CInt(Outsidepanel(i).Height / 2 + 5), lineX1st, panelTop + Outsidepanel(i).Height)
                End If
            Next
            ' e.Graphics belongs to the caller, which paints on with it after this handler (also
            ' for the transparent controls on this panel), so only the pen is disposed here.
            linePen.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' The description is copied into cPanel(0) on every keystroke, so the panel data always
    ''' matches the box.
    ''' </summary>
    Private Sub txtPanelTypeDescription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
    End Sub
    ''' <summary>
    ''' Hovering shows the full description as a tooltip.
    ''' </summary>
    Private Sub txtPanelTypeDescription_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
        SetToolTips(CType(sender, TextBox), txtPanelTypeDescription.Text, "", ToolTipIcon.None)
    End Sub
    ''' <summary>
    ''' The tooltip is cleared when focus leaves the box, not when the mouse does.
    ''' </summary>
    Private Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.Leave
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub
    ''' <summary>
    ''' The click hint appears only while the name is shorter than 20 characters. At 20 or more, the
    ''' key-down warning is what shows instead.
    ''' </summary>
    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        If cboTypes.Text.Length < 20 Then Status_Text_Icon(StatusBar, "Click the combo box to change panel type name.", Nothing)
    End Sub
    ''' <summary>
    ''' The list is rebuilt on every drop-down from the current total height, so it always follows
    ''' the latest frame choice.
    ''' </summary>
    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        Dim ii As Integer
        Dim Item As String
        Item = cboTypes.Text
        cboTypes.Items.Clear()
        ' CDbl throws if the label text is not numeric. A zero or negative total leaves the list
        ' empty.
        If CDbl(lblTotalHeight.Text) > 0 Then
            ' Character codes 65 to 90 append the letters A to Z, so a total of 167 gives the 26
            ' entries "167A" to "167Z".
            For ii = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(ii))
            Next
        End If
        ' The typed text is put back after Clear, so opening the list never changes the current
        ' name.
        cboTypes.Text = Item
    End Sub
    ''' <summary>
    ''' This only warns once the name reaches 20 characters. The key itself is not blocked.
    ''' </summary>
    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        If cboTypes.Text.Length >= 20 Then
            Status_Text_Icon(StatusBar, "Panel Type name must have no space and no longer than 20 characters", Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Every text change, whether typed or set from code by the thumbnail handlers, updates the
    ''' shared panel type name.
    ''' </summary>
    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged

        mDeclare.strPanelTypeName = cboTypes.Text
        ' From here on, runtime errors are skipped, so a failure in the visibility check or in
        ' SwitchBaseFrameOptions is silently ignored.
        On Error Resume Next
        ' Option set 1 is used while the base panel is hidden, and set 0 while it is shown.
        If mDeclare.cPanel(0).Visible = False Then
            SwitchBaseFrameOptions(1)
        Else
            SwitchBaseFrameOptions(0)
        End If
    End Sub
    ''' <summary>
    ''' Builds a tooltip listing a panel's options, with the top-trim option table used when
    ''' isTopTrim is set and the frame table otherwise. It then shows the text on the sender, sets
    ''' the status hint and returns the text. The tables are walked 1-based, by group (up to the
    ''' group counter) and by level within each group.
    ''' </summary>
    Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, _
                                          Optional ByVal Title As String = "", Optional ByVal isTopTrim As Boolean = False) As String

        Dim i, k As Integer


        ' The header row is formatted by OptionsOnToolTip like the data rows, so the columns line
        ' up, and a dashed rule follows it.
        Dim ttt As String = mPanelBuilder.OptionsOnToolTip(1, "Option", "Description") & "-----------------------------------------------------"
        Dim toolTipMsg As String
        With cPanel(index)
            ' A top-trim tooltip uses the TopTrim counters and the ONs/ODs of TopTrimOption. The
            ' frame branch below mirrors it with sifData.
            If isTopTrim = True Then
                toolTipMsg = .TopTrimOption.PD & vbCr & vbCr
                toolTipMsg = toolTipMsg & ttt & vbCr
                ' With no groups, only the product description and header remain in the message.
                If .TopTrim_Gtable_Counter > 0 Then
                    If .TopTrimON_Counter > 0 Then
                        For i = 1 To .TopTrim_Gtable_Counter
                            For k = 1 To .TopTrimON_Level(i)
                                toolTipMsg = toolTipMsg & mPanelBuilder.OptionsOnToolTip(.TopTrimON_Counter, .TopTrimOption.ONs(i, k), .TopTrimOption.ODs(i, k))
                            Next
                        Next
                    Else
                        ' When there are groups but the option counter is zero, the whole message,
                        ' header included, is replaced by an empty string.
                        toolTipMsg = ""
                    End If
                End If
            Else
                ' Frame options: the description from sifData and the rows from sifData.ONs/ODs,
                ' limited by FrameON_Level for each group.
                toolTipMsg = .sifData.PD & vbCr & vbCr
                toolTipMsg = toolTipMsg & ttt & vbCr
                If .GTable_Counter > 0 Then
                    If .FrameON_Counter > 0 Then
                        For i = 1 To .GTable_Counter
                            For k = 1 To .FrameON_Level(i)
                                toolTipMsg = toolTipMsg & mPanelBuilder.OptionsOnToolTip(.FrameON_Counter, .sifData.ONs(i, k), .sifData.ODs(i, k))
                            Next
                        Next
                    Else
                        toolTipMsg = ""
                    End If
                End If
            End If
        End With
        ' The same text is used for the tooltip and for the return value, so callers get exactly
        ' what was shown.
        SetToolTips(CType(sender, Control), toolTipMsg, Title, ToolTipIcon.Info)
        Status_Text_Icon(StatusBar, "Right click for Options", Nothing)
        Return toolTipMsg
    End Function

    ''' <summary>
    ''' The tooltip is attached to the status bar control, not to the colour picture that raised the
    ''' event.
    ''' </summary>
    Private Sub picStatusBarColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStatusBarColor.MouseMove
        SetToolTips(StatusBar, "Default Fabric Color", "", ToolTipIcon.None)
    End Sub
    ''' <summary>
    ''' The swing hint is shown only for door frames. lblDoorSwing's MouseMove is also handled by
    ''' pnlDesign_MouseMove, which writes its own status text as well.
    ''' </summary>
    Private Sub lblDoorSwing_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDoorSwing.MouseMove
        Dim stat As String = " - click to change door swing option."
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
            If cPanel(0).DoorSwingRight = True Then
                stat = "Right Swing" & stat
            Else
                stat = "Left Swing" & stat
            End If
            Status_Text_Icon(StatusBar, stat, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the panel-type label's text into the status bar while hovering.
    ''' </summary>
    Private Sub lblPanelFrameStyle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelType.MouseMove
        Status_Text_Icon(StatusBar, lblPanelType.Text, Nothing)
    End Sub

    ''' <summary>
    ''' TopTrimOption is set before the button test. After a left click the option dialog runs with
    ''' it and it is reset to False. For any other button it stays True while the popup menu is
    ''' attached.
    ''' </summary>
    Private Sub lblTopTrim_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseDown, picTopTrimOption.MouseDown
        TopTrimOption = True
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ShowPanelOption(True, TopTrimOption, False)
            TopTrimOption = False
        Else
            ' The menu is attached to both the label and its picture, so either control opens it.
            ' Attaching it on mouse-down lets the same right click show it.
            lblTopTrim.ContextMenuStrip = mnuPopupPanel
            picTopTrimOption.ContextMenuStrip = mnuPopupPanel
        End If
    End Sub

    ''' <summary>
    ''' A left click on the first outside panel's picture or label opens the panel options. The flag
    ''' arguments differ from the top-trim call, and other buttons are ignored.
    ''' </summary>
    Private Sub outsidePic_0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseDown, _
                                                                                                                      lblPanelOut0.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ShowPanelOption(True, False, True)
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles lblDoorSwing and clears the swing hint written by
    ''' lblDoorSwing_MouseMove.
    ''' </summary>
    Private Sub lblTopTrim_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDoorSwing.MouseLeave
        Status_Text_Icon(StatusBar, "", Nothing)
    End Sub
End Class
