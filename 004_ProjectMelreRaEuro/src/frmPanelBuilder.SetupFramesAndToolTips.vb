' Sets the example frame images, lays out the stacked panel frames and their mark labels, and
' sends tooltip text to both a ToolTip and the status bar. SetPanelFrameHeights is the main
' routine. It sizes one frame pair and stacks it on the frame below. It places the mark labels by
' the base type in cPanel(0), refreshes the height labels and grows or rebuilds pnlType around the
' stack. It then recomputes panelTop and calls SetupPanelLevel. Every routine reads shared form
' state: cPanel(0) holds the base type and height, and the Insidepanel, Outsidepanel and pnlLabel
' arrays are indexed by frame. Frames must be laid out in rising index order, because each one
' takes its top from the frame beneath it.
#Region " Imports "

Option Explicit On

Imports DragButtonLib


#End Region

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Variables "
#End Region

#Region " Controls "

#End Region

#Region " Setup Images (Source) "

    ''' <summary>
    ''' Changes the Image of at most one example control, chosen by panel type and height. PT_None,
    ''' and any height with no matching Case, leave every image unchanged.
    ''' </summary>
    Private Sub SetExFrameImage(ByVal pnlType As cTLE_EuroPanel.PanelTypes)
        If pnlType <> cTLE_EuroPanel.PanelTypes.PT_None Then
            'Opening frame
            If pnlType = cTLE_EuroPanel.PanelTypes.Standard Then
                Select Case cPanel(0).pHeight
                    Case cTLE_EuroPanel.PanelHeights.PH_76
                        ' Array slots do not follow height order: 76 goes to slot 4 and 152 to
                        ' slot 5, while 91, 106, 130 and 167 use slots 0 to 3.
                        Ex_Standard(4).Image = My.Resources.Standard30_1
                    Case cTLE_EuroPanel.PanelHeights.PH_91
                        Ex_Standard(0).Image = My.Resources.Standard36_1
                    Case cTLE_EuroPanel.PanelHeights.PH_106
                        Ex_Standard(1).Image = My.Resources.Standard42_1
                    Case cTLE_EuroPanel.PanelHeights.PH_130
                        Ex_Standard(2).Image = My.Resources.Standard51_1
                    Case cTLE_EuroPanel.PanelHeights.PH_152
                        Ex_Standard(5).Image = My.Resources.standard150_1
                    Case cTLE_EuroPanel.PanelHeights.PH_167
                        Ex_Standard(3).Image = My.Resources.Standard66_1
                End Select
            ElseIf pnlType = cTLE_EuroPanel.PanelTypes.Segmented Then
                Select Case cPanel(0).pHeight
                    Case cTLE_EuroPanel.PanelHeights.PH_76
                        Ex_Segmented(4).Image = My.Resources.Segmented30_1
                    Case cTLE_EuroPanel.PanelHeights.PH_91
                        Ex_Segmented(0).Image = My.Resources.Segmented36_1
                    Case cTLE_EuroPanel.PanelHeights.PH_106
                        Ex_Segmented(1).Image = My.Resources.Segmented42_1
                    Case cTLE_EuroPanel.PanelHeights.PH_130
                        Ex_Segmented(2).Image = My.Resources.Segmented51_1
                    Case cTLE_EuroPanel.PanelHeights.PH_152
                        Ex_Segmented(5).Image = My.Resources.Segmented150_1
                    Case cTLE_EuroPanel.PanelHeights.PH_167
                        Ex_Segmented(3).Image = My.Resources.Segmented66_1
                End Select

            ElseIf pnlType = cTLE_EuroPanel.PanelTypes.SegmentedRail Then

                ' SegmentedRail has no PH_76 case, so a 76 base height sets no rail image.
                Select Case cPanel(0).pHeight
                    Case cTLE_EuroPanel.PanelHeights.PH_91
                        Ex_SegmentedRail(0).Image = My.Resources.SegmentedRail36_1
                    Case cTLE_EuroPanel.PanelHeights.PH_106
                        Ex_SegmentedRail(1).Image = My.Resources.SegmentedRail42_1
                    Case cTLE_EuroPanel.PanelHeights.PH_130
                        Ex_SegmentedRail(2).Image = My.Resources.SegmentedRail51_1
                    Case cTLE_EuroPanel.PanelHeights.PH_152
                        Ex_SegmentedRail(5).Image = My.Resources.SegmentedRail150_1
                    Case cTLE_EuroPanel.PanelHeights.PH_167
                        Ex_SegmentedRail(3).Image = My.Resources.SegmentedRail66_1
                End Select


            ElseIf pnlType = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                ' Semi_Segmented and Door each have one example control, which gets its image
                ' whatever the height.
                Ex_Semi_Segmented3.Image = My.Resources.Semi_Segmented66_1
            ElseIf pnlType = cTLE_EuroPanel.PanelTypes.Door Then
                Ex_Door.Image = My.Resources.door_81_1


            ElseIf pnlType = cTLE_EuroPanel.PanelTypes.Non_Symmetric Then
                ' Add-on types key on the height of the cPanel entry whose index equals
                ' cPanel(0).StackOnCount. When that count is 0, this reads the base panel itself.
                Select Case cPanel(cPanel(0).StackOnCount).pHeight
                    Case cTLE_EuroPanel.PanelHeights.PHA_23
                        Ex_AddFrame(6).Image = My.Resources.Add_On_12_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_38
                        Ex_AddFrame(0).Image = My.Resources.Add_On_15_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_30
                        ' Several heights share one resource but fill different slots. For
                        ' example, PHA_38 and PHA_30 both use Add_On_15_1, in slots 0 and 8.
                        Ex_AddFrame(8).Image = My.Resources.Add_On_15_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_61
                        Ex_AddFrame(1).Image = My.Resources.Add_On_24_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_53
                        Ex_AddFrame(9).Image = My.Resources.Add_On_24_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_76
                        Ex_AddFrame(2).Image = My.Resources.Add_On_30_1
                End Select
            ElseIf pnlType = cTLE_EuroPanel.PanelTypes.Symmetric Then
                Select Case cPanel(cPanel(0).StackOnCount).pHeight
                    Case cTLE_EuroPanel.PanelHeights.PHA_23
                        Ex_AddFrame(7).Image = My.Resources.Add_On_12_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_38
                        Ex_AddFrame(3).Image = My.Resources.Add_On_15_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_45
                        Ex_AddFrame(6).Image = My.Resources.Add_On_15_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_30
                        Ex_AddFrame(8).Image = My.Resources.Add_On_15_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_61
                        Ex_AddFrame(4).Image = My.Resources.Add_On_24_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_53
                        Ex_AddFrame(9).Image = My.Resources.Add_On_24_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_76
                        ' For a Symmetric PHA_76 the slot depends on bool80Binchadded: slot 2 when
                        ' it is set, otherwise slot 5.
                        If bool80Binchadded Then
                            Ex_AddFrame(2).Image = My.Resources.Add_On_30_1
                        Else
                            Ex_AddFrame(5).Image = My.Resources.Add_On_30_1
                        End If
                End Select
            End If
        End If
    End Sub

#End Region

#Region " Setup Panel "

    ''' <summary>
    ''' Places the three top-trim controls so each one's bottom sits one pixel above newTop. For
    ''' example, newTop 200 and a label height of 13 give Top 186. Only the two labels are made
    ''' visible; the picture box keeps its visibility.
    ''' </summary>
    Private Sub SetTopTrim(ByVal newTop As Integer)
        Me.lblTopTrim.Top = newTop - Me.lblTopTrim.Height - 1
        Me.lblTopTrimText.Top = newTop - Me.lblTopTrimText.Height - 1
        Me.picTopTrimOption.Top = newTop - Me.picTopTrimOption.Height - 1
        Me.lblTopTrim.Visible = True
        Me.lblTopTrimText.Visible = True
    End Sub


    ''' <summary>
    ''' Lays out frame pair index at the given height, using CInt of the PanelHeights value directly
    ''' as pixels. It then rebuilds every dependent label and the pnlType container.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cTLE_EuroPanel.PanelHeights)

        Dim newTop As Integer, newHeight As Integer, pos As AnchorStyles

        cPanel(index).Visible = True
        pnlType.Visible = True

        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
            ' For Door and PT_None this reduces to raceway Top plus raceway Height, so the first
            ' frame ends at the raceway's bottom. For the other types it reduces to raceway Top,
            ' so the frame sits above the raceway.
            newHeight = Me.pnlType.Height + Me.OutsidePanel_raceway.Height - (Me.pnlType.Height - Me.OutsidePanel_raceway.Top)
        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            newHeight = Me.pnlType.Height + Me.OutsidePanel_raceway.Height - (Me.pnlType.Height - Me.OutsidePanel_raceway.Top)
        Else
            newHeight = Me.pnlType.Height - (Me.pnlType.Height - Me.OutsidePanel_raceway.Top)
        End If

        ' The frame's top is its bottom minus its height. For example, a bottom of 300 and a
        ' height value of 91 give a top of 209.
        newTop = newHeight - CInt(PnlHeight)

        ' PT_None disables both panel menus and starts stacking only from index 2, so frames 0 and
        ' 1 share the same bottom. Other types stack every index above 0 on the frame below it.
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            Me.mnuCPanel.Enabled = False
            Me.mnuPanelOptions.Enabled = False
            If index > 1 Then
                newTop = Outsidepanel(index - 1).Top - CInt(PnlHeight)
            End If
        Else
            If index > 0 Then
                newTop = Outsidepanel(index - 1).Top - CInt(PnlHeight)
            End If
        End If

        ' The inside and outside frames get the same height and top so the two views stay aligned.
        Insidepanel(index).Height = CInt(PnlHeight)
        Insidepanel(index).Top = newTop

        Outsidepanel(index).Height = CInt(PnlHeight)
        Outsidepanel(index).Top = newTop

        Me.lblOutMark0.Width = 115
        Me.lblInMark0.Width = 115

        ' Segmented shows four marks 45 pixels apart, going down from mark 0. For any height other
        ' than 106, 76 or 152, mark 0 sits at 45, giving 45, 90, 135 and 180.
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then

            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                Me.lblOutMark0.Top = CInt(cPanel(0).pHeight) - 90
            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                Me.lblOutMark0.Top = CInt(cPanel(0).pHeight) - 45
            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152 Then
                Me.lblOutMark0.Top = CInt(cPanel(0).pHeight) - 135
            Else
                Me.lblOutMark0.Top = 45
            End If

            Me.lblOutMark1.Top = Me.lblOutMark0.Top + 45
            Me.lblOutMark2.Top = Me.lblOutMark1.Top + 45
            Me.lblOutMark3.Top = Me.lblOutMark2.Top + 45
            Me.lblInMark0.Top = Me.lblOutMark0.Top
            Me.lblInMark1.Top = Me.lblOutMark1.Top
            Me.lblInMark2.Top = Me.lblOutMark2.Top
            Me.lblInMark3.Top = Me.lblOutMark3.Top
            Me.lblOutMark3.Visible = True
            Me.lblOutMark2.Visible = True
            Me.lblOutMark1.Visible = True
            Me.lblOutMark0.Visible = True
            Me.lblInMark3.Visible = True
            Me.lblInMark2.Visible = True
            Me.lblInMark1.Visible = True
            Me.lblInMark0.Visible = True

        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
            Me.lblOutMark0.Visible = True
            Me.lblInMark0.Visible = True
            Me.lblOutMark1.Visible = False
            Me.lblInMark1.Visible = False
            Me.lblOutMark2.Visible = False
            Me.lblInMark2.Visible = False
            Me.lblOutMark3.Visible = False
            Me.lblInMark3.Visible = False
            ' SegmentedRail puts mark 0 at 72 above the base height value. At 108 or more, marks 1
            ' and 2 go 18 and then 45 further up. For example, a value of 167 gives 95, 77 and 32.
            ' Below 108, only mark 0 shows.
            Me.lblOutMark0.Top = CInt(cPanel(0).pHeight) - 72
            If CInt(cPanel(0).pHeight) >= 108 Then
                Me.lblOutMark1.Top = Me.lblOutMark0.Top - 18
                Me.lblOutMark1.Visible = True
                Me.lblInMark1.Visible = True

                Me.lblOutMark2.Top = Me.lblOutMark1.Top - 45
                Me.lblOutMark2.Visible = True
                Me.lblInMark2.Visible = True

                Me.lblInMark3.Top = Me.lblOutMark2.Top - 45
                Me.lblOutMark3.Visible = False
                Me.lblInMark3.Visible = False
            End If
            Me.lblInMark0.Top = Me.lblOutMark0.Top
            Me.lblInMark1.Top = Me.lblOutMark1.Top
            Me.lblInMark2.Top = Me.lblOutMark2.Top
            Me.lblInMark3.Top = Me.lblOutMark3.Top

        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
            'It should show 45 &/ 90 no matter what the panel height.
            Me.lblOutMark0.Top = 45
            ' Semi_Segmented always shows exactly two marks, at 45 and 90.
            Me.lblOutMark1.Top = Me.lblOutMark0.Top + 45
            Me.lblOutMark0.Visible = True
            Me.lblOutMark1.Visible = True
            Me.lblOutMark2.Visible = False
            Me.lblOutMark3.Visible = False
            Me.lblInMark0.Top = Me.lblOutMark0.Top
            Me.lblInMark1.Top = Me.lblOutMark1.Top
            Me.lblInMark0.Visible = True
            Me.lblInMark1.Visible = True
            Me.lblInMark2.Visible = False
            Me.lblInMark3.Visible = False
        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then

            ' Standard shows a single mark 90 above the base height, and only when the height
            ' value is at least 108. Otherwise the mark is hidden, though its Top is still copied
            ' to the inside mark.
            If CInt(cPanel(0).pHeight) >= 108 Then
                Dim MarkTop As Integer = CInt(cPanel(0).pHeight) - 90
                Me.lblOutMark0.Top = MarkTop
                Me.lblOutMark0.Visible = True
                Me.lblInMark0.Visible = True
            Else
                Me.lblOutMark0.Visible = False
                Me.lblInMark0.Visible = False
            End If
            Me.lblInMark0.Top = Me.lblOutMark0.Top
            Me.lblOutMark1.Visible = False
            Me.lblInMark1.Visible = False

            Me.lblOutMark2.Visible = False
            Me.lblOutMark3.Visible = False
            Me.lblInMark2.Visible = False
            Me.lblInMark3.Visible = False
        Else
            ' Door, the add-on types and PT_None show no marks.
            Me.lblOutMark3.Visible = False
            Me.lblOutMark2.Visible = False
            Me.lblOutMark1.Visible = False
            Me.lblOutMark0.Visible = False
            Me.lblInMark3.Visible = False
            Me.lblInMark2.Visible = False
            Me.lblInMark1.Visible = False
            Me.lblInMark0.Visible = False
        End If

        ' A PH_0 height hides the frame pair. Any other height aligns its Left with frame 0 and
        ' shows it.
        If PnlHeight = cTLE_EuroPanel.PanelHeights.PH_0 Then
            Me.Insidepanel(index).Visible = False
            Me.Outsidepanel(index).Visible = False
        Else
            Me.Insidepanel(index).Left = Me.Insidepanel(0).Left
            Me.Insidepanel(index).Visible = True
            Me.Outsidepanel(index).Left = Me.Outsidepanel(0).Left
            Me.Outsidepanel(index).Visible = True
        End If

        ' For PT_None the base height label keeps its previous text.
        If Not cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            lblBaseHeight.Text = cPanel(0).pHeightSTR
        End If

        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()

        ' The total is the base height plus the stack-on total, both parsed from strings. A
        ' non-numeric string from either makes CInt throw InvalidCastException. The sum is
        ' converted back into pHeightTotal.
        lblTotalHeight.Text = CStr(CInt(cPanel(0).pHeightSTR) + CInt(cPanel(0).Find_TotalHeight_StackOnsSTR()))

        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text, 0)

        cboTypes.Text = strPanelTypeName

        pos = AnchorStyles.Left Or AnchorStyles.Bottom

        ' All four frame pairs and labels are anchored to the bottom-left, so the stack stays on
        ' the container's bottom edge when it resizes. Each label copies its outside frame's top
        ' and visibility. The fixed 0 to 3 range needs at least four entries in each array.
        For x As Integer = 0 To 3
            Me.Outsidepanel(x).Anchor = pos
            Me.Insidepanel(x).Anchor = pos
            Me.pnlLabel(x).Top = Outsidepanel(x).Top
            Me.pnlLabel(x).Visible = Outsidepanel(x).Visible
            Me.pnlLabel(x).Anchor = pos
        Next

        ' newHeight is now pnlType's bottom edge in its parent. The container grows upward,
        ' keeping that bottom fixed.
        newHeight = pnlType.Height + pnlType.Top

        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            If index <= 1 Then
                ' The first frame (index 0, or 0 or 1 for PT_None) sizes pnlType from scratch:
                ' frame height plus raceway, top trim, side label and 1 pixel. A later frame adds
                ' its height to the current size. For example, bottom 500, height 150 and a new
                ' frame of 60 give top 290 and height 210.
                newTop = (newHeight) - CInt(PnlHeight) - (Me.OutsidePanel_raceway.Height + Me.pnlTopTrim.Height + Me.pnlSideLabel.Height + 1)
                pnlType.Height = CInt(PnlHeight) + (Me.OutsidePanel_raceway.Height + Me.pnlTopTrim.Height + Me.pnlSideLabel.Height + 1)
            Else
                newTop = (newHeight) - pnlType.Height - CInt(PnlHeight)
                pnlType.Height = pnlType.Height + CInt(PnlHeight)
            End If
        Else
            If index = 0 Then
                If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
                    ' Door leaves the raceway height out of the container, matching its frames
                    ' being placed down to the raceway's bottom.
                    newTop = (newHeight) - CInt(PnlHeight) - (Me.pnlTopTrim.Height + Me.pnlSideLabel.Height + 1)
                    pnlType.Height = CInt(PnlHeight) + (Me.pnlTopTrim.Height + Me.pnlSideLabel.Height + 1)
                Else
                    newTop = (newHeight) - CInt(PnlHeight) - (Me.OutsidePanel_raceway.Height + Me.pnlTopTrim.Height + Me.pnlSideLabel.Height + 1)
                    pnlType.Height = CInt(PnlHeight) + (Me.OutsidePanel_raceway.Height + Me.pnlTopTrim.Height + Me.pnlSideLabel.Height + 1)
                End If
            Else
                newTop = (newHeight) - pnlType.Height - CInt(PnlHeight)
                pnlType.Height = pnlType.Height + CInt(PnlHeight)
            End If
        End If

        pnlType.Top = newTop
        ' panelTop adds the nested tops of pnlDesign, pnlGroup and pnlType to give pnlType's
        ' offset within the form's client area.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

        ' SetupPanelLevel is called only after pnlType's bounds and panelTop are final.
        SetupPanelLevel()

        newType = True

        ' If the base panel is hidden, its top trim is reset to N before the design panel
        ' repaints.
        If Not cPanel(0).Visible Then
            cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.N
        End If
        pnlDesign.Refresh()

    End Sub

#End Region

#Region " Setup Tool Tips "

    ''' <summary>
    ''' Sets the title and icon on the single shared ToolTip before attaching the text. Those two
    ''' properties belong to the component, so they apply to every control's tip. sender must be a
    ''' Control, or DirectCast throws InvalidCastException.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, _
            Optional ByVal title As String = "", _
            Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        With Me.ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            Call .SetToolTip(DirectCast(sender, Control), text)
            ' The same text is also shown in the status bar, with no icon.
            Status_Text_Icon(StatusBar, text, Nothing)
        End With

    End Sub

#End Region

End Class
