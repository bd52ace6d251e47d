' Updates the frame-preview pictures and the stacked panel layout on this form. ClearExFrameImage
' resets every frame picture to its plain image. SetExFrameImage then swaps in the "_1" variant
' for the single picture that matches a panel type and height, so calling the reset first leaves
' only one picture marked. SetPanelFrameHeights shows, sizes and stacks the inside and outside
' panel controls for one index, grows pnlType to hold them and refreshes the height labels and
' stored total height. It then calls SetupPanelLevel and AssignPanelPartnumber. The smaller
' helpers align the top trim controls, clear and fill the part-number list, and set tooltips with
' matching status text.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Subroutines "
    ''' <summary>
    ''' Puts every frame picture (modular, add-on, super, raceway, modular raceway and door) back to
    ''' its plain image, so any picture that SetExFrameImage marked earlier is unmarked.
    ''' </summary>
    Private Sub ClearExFrameImage()
        'M_Panel
        Ex_MPBaseFrame(0).Image = My.Resources.Base36
        Ex_MPBaseFrame(1).Image = My.Resources.Base42
        Ex_MPBaseFrame(2).Image = My.Resources.Base51
        Ex_MPBaseFrame(3).Image = My.Resources.Base66
        Ex_MPBaseFrame(4).Image = My.Resources.Base81

        'Add_ON
        Ex_AddFrame(0).Image = My.Resources.add_on_6
        ' Add-on slots share images in pairs: 0 and 4 use add_on_6, 1, 3 and 5 use add_on_15, and
        ' 2 and 6 use add_on_30. The slot index, not the image, tells SetExFrameImage which one to
        ' mark.
        Ex_AddFrame(1).Image = My.Resources.add_on_15

        Ex_AddFrame(2).Image = My.Resources.add_on_30

        Ex_AddFrame(3).Image = My.Resources.add_on_15

        Ex_AddFrame(4).Image = My.Resources.add_on_6
        Ex_AddFrame(5).Image = My.Resources.add_on_15

        Ex_AddFrame(6).Image = My.Resources.add_on_30

        'Base Frames 
        Ex_BaseFrame_S0.Image = My.Resources.Base36
        Ex_BaseFrame_S1.Image = My.Resources.Base42
        Ex_BaseFrame_S2.Image = My.Resources.Base51
        Ex_BaseFrame_S3.Image = My.Resources.Base66
        Ex_BaseFrame_S4.Image = My.Resources.Base81

        'Raceway
        Ex_BaseFrame_SR0.Image = My.Resources.Base36_raceway
        Ex_BaseFrame_SR1.Image = My.Resources.Base42_raceway
        Ex_BaseFrame_SR2.Image = My.Resources.Base51_raceway
        Ex_BaseFrame_SR3.Image = My.Resources.Base66_raceway
        Ex_BaseFrame_SR4.Image = My.Resources.Base81_raceway

        'Modular Panel Raceway
        Ex_BaseFrame_MPR_0.Image = My.Resources.Base36_raceway
        Ex_BaseFrame_MPR_1.Image = My.Resources.Base42_raceway
        Ex_BaseFrame_MPR_2.Image = My.Resources.Base51_raceway
        Ex_BaseFrame_MPR_3.Image = My.Resources.Base66_raceway
        Ex_BaseFrame_MPR_4.Image = My.Resources.Base81_raceway

        'door
        Ex_Door.Image = My.Resources.door_81
    End Sub

    ''' <summary>
    ''' Only sets images and never resets any, so pictures marked by earlier calls stay marked
    ''' unless ClearExFrameImage runs first. A height with no matching Case leaves every picture
    ''' unchanged.
    ''' </summary>
    Private Sub SetExFrameImage(ByVal pnlType As cTALNEDORPanel.PanelTypes)
        ' PT_None marks nothing.
        If pnlType = cTALNEDORPanel.PanelTypes.PT_None Then Return

        Select Case pnlType
            Case cTALNEDORPanel.PanelTypes.Modular_Panel
                ' Base panel types take the height of cPanel(0). PH_76 through PH_206 map in order
                ' to slots 0 through 4.
                Select Case cPanel(0).pHeight
                    Case cTALNEDORPanel.PanelHeights.PH_76
                        'M_Panel
                        Ex_MPBaseFrame(0).Image = My.Resources.Base36_1
                    Case cTALNEDORPanel.PanelHeights.PH_107
                        'M_Panel
                        Ex_MPBaseFrame(1).Image = My.Resources.Base42_1
                    Case cTALNEDORPanel.PanelHeights.PH_130
                        'M_Panel
                        Ex_MPBaseFrame(2).Image = My.Resources.Base51_1
                    Case cTALNEDORPanel.PanelHeights.PH_168
                        'M_Panel
                        Ex_MPBaseFrame(3).Image = My.Resources.Base66_1
                    Case cTALNEDORPanel.PanelHeights.PH_206
                        'M_Panel
                        Ex_MPBaseFrame(4).Image = My.Resources.Base81_1
                End Select
            Case cTALNEDORPanel.PanelTypes.Super_Panel
                Select Case cPanel(0).pHeight
                    Case cTALNEDORPanel.PanelHeights.PH_76
                        Ex_BaseFrame_S0.Image = My.Resources.Base36_1
                    Case cTALNEDORPanel.PanelHeights.PH_107
                        Ex_BaseFrame_S1.Image = My.Resources.Base42_1
                    Case cTALNEDORPanel.PanelHeights.PH_130
                        Ex_BaseFrame_S2.Image = My.Resources.Base51_1
                    Case cTALNEDORPanel.PanelHeights.PH_168
                        Ex_BaseFrame_S3.Image = My.Resources.Base66_1
                    Case cTALNEDORPanel.PanelHeights.PH_206
                        Ex_BaseFrame_S4.Image = My.Resources.Base81_1
                End Select
            Case cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway
                Select Case cPanel(0).pHeight
                    Case cTALNEDORPanel.PanelHeights.PH_76
                        Ex_BaseFrame_MPR_0.Image = My.Resources.Base36_raceway1
                    Case cTALNEDORPanel.PanelHeights.PH_107
                        Ex_BaseFrame_MPR_1.Image = My.Resources.Base42_raceway1
                    Case cTALNEDORPanel.PanelHeights.PH_130
                        Ex_BaseFrame_MPR_2.Image = My.Resources.Base51_raceway1
                    Case cTALNEDORPanel.PanelHeights.PH_168
                        Ex_BaseFrame_MPR_3.Image = My.Resources.Base66_raceway1
                    Case cTALNEDORPanel.PanelHeights.PH_206
                        Ex_BaseFrame_MPR_4.Image = My.Resources.Base81_raceway1
                End Select
            Case cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
                Select Case cPanel(0).pHeight
                    Case cTALNEDORPanel.PanelHeights.PH_76
                        Ex_BaseFrame_SR0.Image = My.Resources.Base36_raceway1
                    Case cTALNEDORPanel.PanelHeights.PH_107
                        Ex_BaseFrame_SR1.Image = My.Resources.Base42_raceway1
                    Case cTALNEDORPanel.PanelHeights.PH_130
                        Ex_BaseFrame_SR2.Image = My.Resources.Base51_raceway1
                    Case cTALNEDORPanel.PanelHeights.PH_168
                        Ex_BaseFrame_SR3.Image = My.Resources.Base66_raceway1
                    Case cTALNEDORPanel.PanelHeights.PH_206
                        Ex_BaseFrame_SR4.Image = My.Resources.Base81_raceway1
                End Select
            Case cTALNEDORPanel.PanelTypes.Door_Panel
                'door
                Ex_Door.Image = My.Resources.door_81_1
            Case cTALNEDORPanel.PanelTypes.AddOn
                ' Add-ons read the height of the entry that cPanel(0).StackOnCount points to. For
                ' example, with StackOnCount = 2, cPanel(2).pHeight decides. PH_15, PH_38 and
                ' PH_76 map to slots 0, 1 and 2.
                Select Case cPanel(cPanel(0).StackOnCount).pHeight
                    Case cTALNEDORPanel.PanelHeights.PH_15
                        'Add_ON
                        Ex_AddFrame(0).Image = My.Resources.add_on_6_1
                    Case cTALNEDORPanel.PanelHeights.PH_38
                        'Add_ON
                        Ex_AddFrame(1).Image = My.Resources.add_on_15_1
                    Case cTALNEDORPanel.PanelHeights.PH_76
                        'Add_ON
                        Ex_AddFrame(2).Image = My.Resources.add_on_30_1
                End Select
            ' A lay-in add-on always marks slot 3, whatever its height.
            Case cTALNEDORPanel.PanelTypes.AddOn_LayIn
                'Add_ON
                Ex_AddFrame(3).Image = My.Resources.add_on_15_1
            Case cTALNEDORPanel.PanelTypes.AddOn_TPM42
                ' Same height mapping as the plain add-on, shifted to slots 4, 5 and 6.
                Select Case cPanel(cPanel(0).StackOnCount).pHeight
                    Case cTALNEDORPanel.PanelHeights.PH_15
                        'Add_ON
                        Ex_AddFrame(4).Image = My.Resources.add_on_6_1
                    Case cTALNEDORPanel.PanelHeights.PH_38
                        'Add_ON
                        Ex_AddFrame(5).Image = My.Resources.add_on_15_1
                    Case cTALNEDORPanel.PanelHeights.PH_76
                        'Add_ON
                        Ex_AddFrame(6).Image = My.Resources.add_on_30_1
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Bottom-aligns the three top trim controls on newTop, because each Top is newTop minus that
    ''' control's own height. For example, a 20-pixel label with newTop 100 gets Top 80.
    ''' </summary>
    Private Sub SetTopTrim(ByVal newTop As Integer)
        lblTopTrim.Top = newTop - lblTopTrim.Height
        lblTopTrimText.Top = newTop - lblTopTrimText.Height
        picTopTrimOption.Top = newTop - picTopTrimOption.Height
    End Sub

    ''' <summary>
    ''' Uses the numeric value of PnlHeight directly as the pixel height of Insidepanel(index) and
    ''' Outsidepanel(index). Each panel after the first is stacked directly above the outside panel
    ''' at index - 1.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cTALNEDORPanel.PanelHeights)
        Dim P As Integer
        Dim TThreight As Integer

        cPanel(index).Visible = True
        pnlType.Visible = True

        ' TThreight reduces to OutsidePanel_raceway.Top + OutsidePanel_raceway.Height for
        ' Door_Panel and PT_None, and to OutsidePanel_raceway.Top otherwise. For example, with
        ' raceway Top 40 and Height 30, a door gives 70 and other types give 40.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            TThreight = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
            pnlTopTrim.Visible = False
        ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            TThreight = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
            pnlTopTrim.Visible = False
        Else
            TThreight = pnlType.Height - (pnlType.Height - OutsidePanel_raceway.Top)
            pnlTopTrim.Visible = True
        End If
        ' The default Top puts the panel's bottom edge at TThreight.
        P = TThreight - PnlHeight

        ' For PT_None, index 1 keeps the base position and stacking starts at index 2. Other types
        ' stack from index 1. For example, a previous top of 200 with PnlHeight 76 gives P = 124.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            If index > 1 Then
                P = Outsidepanel(index - 1).Top - PnlHeight
            End If
        Else
            If index > 0 Then
                P = Outsidepanel(index - 1).Top - PnlHeight
            End If
        End If

        ' Both menus follow the base panel's visibility.
        mnuCPanel.Enabled = cPanel(0).Visible
        mnuPanelOptions.Enabled = cPanel(0).Visible

        Insidepanel(index).Height = PnlHeight
        Insidepanel(index).Top = P
        Outsidepanel(index).Height = PnlHeight
        Outsidepanel(index).Top = P

        ' The mark labels are spaced 45 pixels apart. They start at 45, or at 18 when the base
        ' height is PH_107, giving 18, 63, 108 and 153. Door panels hide all eight labels.
        If Not cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            lblOutMark0.Top = 45
            If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then lblOutMark0.Top = 18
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

        Else
            lblOutMark3.Visible = False
            lblOutMark2.Visible = False
            lblOutMark1.Visible = False
            lblOutMark0.Visible = False
            lblInMark3.Visible = False
            lblInMark2.Visible = False
            lblInMark1.Visible = False
            lblInMark0.Visible = False
        End If

        ' Lines each stacked panel up with the base panel's left edge.
        Insidepanel(index).Left = Insidepanel(0).Left
        Outsidepanel(index).Left = Outsidepanel(0).Left

        Insidepanel(index).Visible = True
        Outsidepanel(index).Visible = True

        lblBaseHeight.Text = cPanel(0).pHeightSTR
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()
        ' The total is the parsed sum of the base label and the add-on label.
        lblTotalHeight.Text = CStr(ConvertStrToInt(lblAddOnHeight.Text) + ConvertStrToInt(lblBaseHeight.Text))

        ' Bumps the sums 129, 167 and 205 up by one before ConvertPanelHeight_STR_PH turns the
        ' text into pHeightTotal.
        Select Case lblTotalHeight.Text
            Case "129"
                lblTotalHeight.Text = "130"
            Case "167"
                lblTotalHeight.Text = "168"
            Case "205"
                lblTotalHeight.Text = "206"
        End Select

        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

        cboTypes.Text = strPanelTypeName

        Dim mAnChor As AnchorStyles
        mAnChor = AnchorStyles.Bottom Or AnchorStyles.Left
        ' Covers all five slots whatever the index. Each pnlLabel copies its outside panel's Top
        ' and visibility. Bottom-left anchoring keeps the controls fixed to the container's bottom
        ' edge when it resizes.
        For U As Integer = 0 To 4
            Outsidepanel(U).Anchor = mAnChor
            Insidepanel(U).Anchor = mAnChor
            pnlLabel(U).Top = Outsidepanel(U).Top
            pnlLabel(U).Visible = Outsidepanel(U).Visible
            pnlLabel(U).Anchor = mAnChor
        Next

        ' TThreight is reused as pnlType's bottom edge, so the changes below grow pnlType upward
        ' while its bottom stays put.
        TThreight = pnlType.Height + pnlType.Top

        ' The first panel (index 0 or 1 for PT_None, index 0 otherwise) resets pnlType's height to
        ' the panel plus raceway, top trim, side label and one extra pixel; doors leave out the
        ' raceway. Later panels add PnlHeight to the current height. For example, with bottom 500,
        ' height 300 and PnlHeight 76, P is 124 and the new height is 376.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            If index <= 1 Then
                P = TThreight - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
            Else
                P = TThreight - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        Else
            If index = 0 Then
                If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
                    P = TThreight - PnlHeight - (pnlTopTrim.Height + pnlSideLabel.Height + 1)
                    pnlType.Height = PnlHeight + (pnlTopTrim.Height + pnlSideLabel.Height + 1)
                Else
                    P = TThreight - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                    pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                End If
            Else
                P = TThreight - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        End If

        pnlType.Top = P

        ' Converts pnlType's Top to the coordinates of the containers around it by adding the
        ' offsets of pnlDesign and pnlGroup.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

        SetupPanelLevel()

        ' Places OutsideR so its bottom sits 45 pixels above the bottom of the base outside panel.
        ' InsideR follows at the same height.
        OutsideR.Top = Outsidepanel(0).Height - 45 - OutsideR.Height
        InsideR.Top = OutsideR.Top
        ' newType is set before AssignPanelPartnumber runs for this index. The final Refresh
        ' repaints the design area.
        newType = True
        AssignPanelPartnumber(index)
        pnlDesign.Refresh()

    End Sub

    ''' <summary>
    ''' Empties the part-number list.
    ''' </summary>
    Private Sub ClearPartnumberList()
        With lstPanelPartnumber
            If .Items.Count >= 0 Then .Items.Clear()
        End With
    End Sub

    ''' <summary>
    ''' ToolTipTitle and ToolTipIcon belong to the ToolTip component as a whole, so each call
    ''' changes them for every control it serves. sender must be a Control, or the CType cast
    ''' throws. The same text is also passed to Status_Text_Icon without an icon.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As System.Object, ByVal text As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(CType(sender, Control), text)
            Status_Text_Icon(text, Nothing)
        End With
    End Sub

    ''' <summary>
    ''' Entry 0 is labelled "Base" and every other entry "Add-On". The text comes from
    ''' cPanel(listCount).PartNumber.
    ''' </summary>
    Private Sub SetListPanelPartnumber(ByVal listCount As Integer, ByVal PN As String)
        If listCount = 0 Then
            lstPanelPartnumber.Items.Add("Base: " & cPanel(listCount).PartNumber)
        Else
            lstPanelPartnumber.Items.Add("Add-On: " & cPanel(listCount).PartNumber)
        End If

    End Sub

#End Region

End Class
