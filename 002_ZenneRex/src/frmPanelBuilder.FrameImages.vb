' Drives the panel builder's frame preview. One routine puts the frame example pictures back to
' their plain images. Another swaps in the highlighted "_1" image for the frame that matches the
' current panel type and height. The rest place and size the drawn panels, their marker labels and
' the top trim. Panel state comes from the cPanel array, where element 0 is the base panel and its
' StackOnCount gives the index of the topmost stack-on, while the Insidepanel, Outsidepanel and
' pnlLabel arrays hold the drawn parts per level. SetExFrameImage changes only one picture, so an
' earlier highlight stays until ClearExFrameImage runs, and SetPanelFrameHeights grows the pnlType
' container upward, one level per call, before handing off to SetupPanelLevel.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Form Declarations "

#End Region

#Region " Form Level Functions "
    ''' <summary>
    ''' Restores the unselected image on the frame example pictures and the first five panel option
    ''' buttons. Slot order is not height order: in the standard and segmented sets, index 4 carries
    ''' the 30 image and index 5 the 150 image, while add-on slots 3, 4, 6, 7 and 8 share the 15
    ''' image and slots 5 and 9 share the 30 image.
    ''' </summary>
    Private Sub ClearExFrameImage()
        '' Standard Frame 'STDFrame
        Ex_Standard(0).Image = My.Resources.Standard36
        Ex_Standard(1).Image = My.Resources.Standard42
        Ex_Standard(2).Image = My.Resources.Standard51
        Ex_Standard(3).Image = My.Resources.Standard66
        Ex_Standard(4).Image = My.Resources.Standard30
        Ex_Standard(5).Image = My.Resources.standard150

        '' Addon Frame 'AddFrame
        Ex_AddFrame(0).Image = My.Resources.Add_On_15
        Ex_AddFrame(1).Image = My.Resources.Add_On_24
        Ex_AddFrame(2).Image = My.Resources.Add_On_30
        Ex_AddFrame(3).Image = My.Resources.Add_On_15
        Ex_AddFrame(4).Image = My.Resources.Add_On_15
        Ex_AddFrame(5).Image = My.Resources.Add_On_30
        Ex_AddFrame(6).Image = My.Resources.Add_On_15
        Ex_AddFrame(7).Image = My.Resources.Add_On_15
        Ex_AddFrame(8).Image = My.Resources.Add_On_15
        Ex_AddFrame(9).Image = My.Resources.Add_On_30

        '' Segment Frame
        Ex_Segmented(0).Image = My.Resources.Segmented36
        Ex_Segmented(1).Image = My.Resources.Segmented42
        Ex_Segmented(2).Image = My.Resources.Segmented51
        Ex_Segmented(3).Image = My.Resources.Segmented66
        Ex_Segmented(4).Image = My.Resources.Segmented30
        Ex_Segmented(5).Image = My.Resources.Segmented150

        '' Segment Rail Frame
        Ex_SegmentedRail(0).Image = My.Resources.SegmentedRail36
        Ex_SegmentedRail(1).Image = My.Resources.SegmentedRail42
        Ex_SegmentedRail(2).Image = My.Resources.SegmentedRail51
        Ex_SegmentedRail(5).Image = My.Resources.SegmentedRail150
        Ex_SegmentedRail(3).Image = My.Resources.SegmentedRail66

        '' Semi Segmented Frame
        Ex_Semi_Segmented3.Image = My.Resources.Semi_Segmented66

        '' Door Frame
        Ex_Door.Image = My.Resources.door_81

        '' Panel Options Buttons
        For i As Integer = 0 To 4
            ' Indices 0 to 4 are fixed, so PanelOptions must hold at least five elements or this
            ' loop throws IndexOutOfRangeException.
            With PanelOptions(i)
                .Image = My.Resources.Page_Corner1
            End With
        Next i

    End Sub

    ''' <summary>
    ''' Highlights the frame example for the given type by giving it its "_1" image. Base types
    ''' choose the slot by the height of cPanel(0), and the two add-on types choose it by the height
    ''' of the topmost stack-on. A height with no Case, or a type not listed, leaves every picture
    ''' unchanged.
    ''' </summary>
    Private Sub SetExFrameImage(ByVal pnlType As cTLE_EuroPanel.PanelTypes)

        If pnlType = cTLE_EuroPanel.PanelTypes.PT_None Then Exit Sub
        Select Case pnlType
            Case cTLE_EuroPanel.PanelTypes.Standard
                ' Example: a Standard panel with base height PH_76 highlights Ex_Standard(4) with
                ' Standard30_1, the same slot ClearExFrameImage fills with Standard30.
                Select Case cPanel(0).pHeight
                    Case cTLE_EuroPanel.PanelHeights.PH_76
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
            Case cTLE_EuroPanel.PanelTypes.Segmented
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
            Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                ' Rail frames have no PH_76 case, so that height highlights nothing here.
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
            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                Ex_Semi_Segmented3.Image = My.Resources.Semi_Segmented66_1
            Case cTLE_EuroPanel.PanelTypes.Door
                Ex_Door.Image = My.Resources.door_81_1
            Case cTLE_EuroPanel.PanelTypes.Non_Symmetric
                ' StackOnCount is used as an index into cPanel, so the height read is that of the
                ' last stacked add-on; a count of 0 reads the base panel itself.
                Select Case cPanel(cPanel(0).StackOnCount).pHeight
                    ' Both add-on lists share slots: PHA_30 lights slot 8 and PHA_53 lights slot 9
                    ' in each, while slot 6 goes to PHA_23 here but to PHA_45 in the symmetric
                    ' list.
                    Case cTLE_EuroPanel.PanelHeights.PHA_23
                        Ex_AddFrame(6).Image = My.Resources.Add_On_12_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_38
                        Ex_AddFrame(0).Image = My.Resources.Add_On_15_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_30
                        Ex_AddFrame(8).Image = My.Resources.Add_On_15_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_61
                        Ex_AddFrame(1).Image = My.Resources.Add_On_24_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_53
                        Ex_AddFrame(9).Image = My.Resources.Add_On_24_1
                    Case cTLE_EuroPanel.PanelHeights.PHA_76
                        Ex_AddFrame(2).Image = My.Resources.Add_On_30_1
                End Select
            Case cTLE_EuroPanel.PanelTypes.Symmetric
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
                        ' For a symmetric PHA_76 add-on, bool80Binchadded picks between the two 30
                        ' slots: slot 2 when it is set, slot 5 otherwise.
                        If bool80Binchadded Then
                            Ex_AddFrame(2).Image = My.Resources.Add_On_30_1
                        Else
                            Ex_AddFrame(5).Image = My.Resources.Add_On_30_1
                        End If
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Moves the top-trim label, its text and its option picture so each bottom edge sits one pixel
    ''' above newTop. Example: newTop 200 with a control 20 pixels high gives Top 179 and a bottom
    ''' edge at 199. Only the two labels are made visible; the picture's visibility is left as it
    ''' is.
    ''' </summary>
    Private Sub SetTopTrim(ByVal newTop As Integer)
        lblTopTrim.Top = newTop - lblTopTrim.Height - 1
        lblTopTrimText.Top = newTop - lblTopTrimText.Height - 1
        picTopTrimOption.Top = newTop - picTopTrimOption.Height - 1

        lblTopTrim.Visible = True
        lblTopTrimText.Visible = True
    End Sub


    ''' <summary>
    ''' Places level index of the drawn panel, using the PanelHeights value itself as the pixel
    ''' height. It then sets the marker labels for the base type, refreshes the height labels, and
    ''' grows pnlType upward to hold the new level. Levels must be built from index 0 upward, since
    ''' each higher level is positioned from Outsidepanel(index - 1).Top.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cTLE_EuroPanel.PanelHeights)
        cPanel(index).Visible = True
        pnlType.Visible = True
        Dim pTop As Integer
        Dim pBottom As Integer

        ' Both formulas reduce algebraically. For Door and PT_None the bottom is the raceway's Top
        ' plus its Height, so the panel covers the raceway strip. For other types the bottom is
        ' the raceway's Top, so the panel sits on the raceway.
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
            pBottom = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            pBottom = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        Else
            pBottom = pnlType.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        End If

        pTop = pBottom - PnlHeight

        ' In PT_None mode the base panel menus are disabled, and levels 0 and 1 both start from
        ' the raceway bottom; only level 2 and above stack on the level below.
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            mnuCPanel.Enabled = False
            mnuPanelOptions.Enabled = False
            If index > 1 Then
                pTop = Outsidepanel(index - 1).Top - PnlHeight
            End If
        Else
            ' Example: if level 0's Outsidepanel has Top 100 and PnlHeight is 38, level 1 gets Top
            ' 62 and touches level 0 with no gap.
            If index > 0 Then
                pTop = Outsidepanel(index - 1).Top - PnlHeight
            End If
        End If

        Insidepanel(index).Height = PnlHeight
        Insidepanel(index).Top = pTop
        Outsidepanel(index).Height = PnlHeight
        Outsidepanel(index).Top = pTop

        ' The marker labels follow only cPanel(0), whichever level is being placed, so every call
        ' recomputes them.
        lblOutMark0.Width = 115
        lblInMark0.Width = 115
        ' Segmented panels show four marks 45 pixels apart. The first mark sits at pHeight minus
        ' 90, 45 or 135 for the three listed heights, and at 45 otherwise, which gives 45, 90, 135
        ' and 180 in the default case.
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                lblOutMark0.Top = cPanel(0).pHeight - 90
            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                lblOutMark0.Top = cPanel(0).pHeight - 45
            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152 Then
                lblOutMark0.Top = cPanel(0).pHeight - 135
            Else
                lblOutMark0.Top = 45
            End If

            lblOutMark1.Top = lblOutMark0.Top + 45
            lblOutMark2.Top = lblOutMark1.Top + 45
            lblOutMark3.Top = lblOutMark2.Top + 45

            lblInMark0.Top = lblOutMark0.Top
            lblInMark1.Top = lblOutMark1.Top
            lblInMark2.Top = lblOutMark2.Top
            lblInMark3.Top = lblOutMark3.Top

            lblOutMark3.Visible = True
            lblOutMark2.Visible = True
            lblOutMark1.Visible = True
            lblOutMark0.Visible = True

            lblInMark3.Visible = True
            lblInMark2.Visible = True
            lblInMark1.Visible = True
            lblInMark0.Visible = True

        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
            lblOutMark0.Visible = True
            lblInMark0.Visible = True

            lblOutMark1.Visible = False
            lblInMark1.Visible = False
            lblOutMark2.Visible = False
            lblInMark2.Visible = False
            lblOutMark3.Visible = False
            lblInMark3.Visible = False

            ' Rail frames show one mark at pHeight minus 72. From a height of 108 up, two more
            ' marks appear, 18 and then a further 45 pixels higher. Example: a pHeight of 152
            ' gives marks at 80, 62 and 17.
            lblOutMark0.Top = cPanel(0).pHeight - 72
            If cPanel(0).pHeight >= 108 Then
                lblOutMark1.Top = lblOutMark0.Top - 18
                lblOutMark1.Visible = True
                lblInMark1.Visible = True

                lblOutMark2.Top = lblOutMark1.Top - 45
                lblOutMark2.Visible = True
                lblInMark2.Visible = True

                lblInMark3.Top = lblOutMark2.Top - 45
                lblOutMark3.Visible = False
                lblInMark3.Visible = False
            End If

            ' The inside marks copy the outside tops after the branch, so both faces show the same
            ' lines.
            lblInMark0.Top = lblOutMark0.Top
            lblInMark1.Top = lblOutMark1.Top
            lblInMark2.Top = lblOutMark2.Top
            lblInMark3.Top = lblOutMark3.Top

        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
            ' Semi-segmented frames show exactly two marks, at 45 and 90.
            lblOutMark0.Top = 45
            lblOutMark1.Top = lblOutMark0.Top + 45

            lblOutMark0.Visible = True
            lblOutMark1.Visible = True
            lblOutMark2.Visible = False
            lblOutMark3.Visible = False

            lblInMark0.Top = lblOutMark0.Top
            lblInMark1.Top = lblOutMark1.Top

            lblInMark0.Visible = True
            lblInMark1.Visible = True
            lblInMark2.Visible = False
            lblInMark3.Visible = False

        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
            ' Standard frames show a single mark at pHeight minus 90, and only from a height of
            ' 108 up; for example, 130 puts it at 40.
            If cPanel(0).pHeight >= 108 Then
                Dim pTopIC As Integer = cPanel(0).pHeight - 90
                lblOutMark0.Top = pTopIC

                lblOutMark0.Visible = True
                lblInMark0.Visible = True
            Else
                lblOutMark0.Visible = False
                lblInMark0.Visible = False
            End If
            lblInMark0.Top = lblOutMark0.Top
            lblOutMark1.Visible = False
            lblInMark1.Visible = False
            lblOutMark2.Visible = False
            lblOutMark3.Visible = False
            lblInMark2.Visible = False
            lblInMark3.Visible = False
        Else
            ' Any other type, such as Door or PT_None, shows no marks.
            lblOutMark3.Visible = False
            lblOutMark2.Visible = False
            lblOutMark1.Visible = False
            lblOutMark0.Visible = False

            lblInMark3.Visible = False
            lblInMark2.Visible = False
            lblInMark1.Visible = False
            lblInMark0.Visible = False

        End If

        ' A PH_0 height hides the level rather than drawing a zero-height strip; otherwise the
        ' level's left edge is aligned with level 0.
        If PnlHeight = cTLE_EuroPanel.PanelHeights.PH_0 Then
            Insidepanel(index).Visible = False
            Outsidepanel(index).Visible = False
        Else
            Insidepanel(index).Left = Insidepanel(0).Left
            Insidepanel(index).Visible = True
            Outsidepanel(index).Left = Outsidepanel(0).Left
            Outsidepanel(index).Visible = True
        End If

        ' In PT_None mode the base height label keeps its previous text.
        If cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.PT_None Then
            lblBaseHeight.Text = cPanel(0).pHeightSTR
        End If
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()
        ' The total is the integer sum of the two height strings, and CInt throws
        ' InvalidCastException if either one is not numeric. Example: "106" and "38" give "144",
        ' which is converted back to a PanelHeights value for pHeightTotal.
        lblTotalHeight.Text = CStr(CInt(cPanel(0).pHeightSTR) + CInt(cPanel(0).Find_TotalHeight_StackOnsSTR()))
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text, 0)
        cboTypes.Text = strPanelTypeName

        ' Anchoring to Bottom and Left before pnlType is resized below keeps each level at a fixed
        ' distance from pnlType's bottom edge when its height changes. Each pnlLabel takes its
        ' Outsidepanel's top and visibility. Indices 0 to 3 are fixed, so all three arrays need
        ' four elements.
        Dim Anch As AnchorStyles = AnchorStyles.Bottom Or AnchorStyles.Left
        For l As Integer = 0 To 3
            Outsidepanel(l).Anchor = Anch
            Insidepanel(l).Anchor = Anch
            pnlLabel(l).Top = Outsidepanel(l).Top
            pnlLabel(l).Visible = Outsidepanel(l).Visible
            pnlLabel(l).Anchor = Anch
        Next l

        ' pBottom is reused as pnlType's current bottom edge, which stays put while the top moves
        ' up.
        pBottom = pnlType.Height + pnlType.Top
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then 'Panel Type = "None" 
            If index <= 1 Then
                ' The first level sets the container height from scratch: panel height plus
                ' raceway, top trim, side label and one pixel. Door leaves out the raceway because
                ' its panel already covers it.
                pTop = pBottom - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
            Else
                ' Later levels add PnlHeight to the current height and raise the top by the same
                ' amount. Example: bottom 500, height 200 and PnlHeight 38 give Top 262 and Height
                ' 238, keeping the bottom at 500.
                pTop = pBottom - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        Else
            If index = 0 Then
                If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then 'Panel Type = "Door" 
                    pTop = pBottom - PnlHeight - (pnlTopTrim.Height + pnlSideLabel.Height + 1)
                    pnlType.Height = PnlHeight + (pnlTopTrim.Height + pnlSideLabel.Height + 1)
                Else
                    pTop = pBottom - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                    pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                End If
            Else
                pTop = pBottom - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        End If

        pnlType.Top = pTop
        ' panelTop adds the tops of pnlDesign, pnlGroup and pnlType, giving pnlType's top in the
        ' coordinates of pnlDesign's container.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

        SetupPanelLevel()

        newType = True

        ' A base panel that is still hidden is given no top trim (N).
        If cPanel(0).Visible = False Then
            cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.N
        End If

        pnlDesign.Refresh()

    End Sub

    ''' <summary>
    ''' Sets the hover tip for sender and shows the same text in the status bar. Title and icon
    ''' belong to the single ToolTip component, so each call replaces them for every control it
    ''' serves, not only for sender.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(sender, text)
            Status_Text_Icon(StatusBar, text, Nothing)
        End With
    End Sub

#End Region

End Class
