' Switches the side-frame thumbnails between plain and highlighted images and lays out the stacked
' panel preview. ClearExFrameImage puts every thumbnail it covers back to its plain image.
' SetExFrameImage then highlights the one image matching the chosen panel type and the height held
' in cPanel. SetPanelFrameHeights sizes and stacks the inside and outside panel controls at one
' index, grows pnlType upward so its bottom edge stays fixed, updates the height labels and marks,
' and then calls SetupPanelLevel. The remaining routines pass tooltip text to the status bar and
' hand part-number assignment to AssignPanelPartnumber.
Imports PanelBuilderLib

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


    '*************************************************************
    'ClearExFrameImage
    Private Sub ClearExFrameImage()
        'sets the side images to non activated
        Ex_MPBaseFrame(0).Image = My.Resources.Base36
        ' Only even slots of the modular array are reset here; the plain image set depends on the
        ' slot index.
        Ex_MPBaseFrame(2).Image = My.Resources.Power_Basics51
        Ex_MPBaseFrame(4).Image = My.Resources.Power_Basics_M66
        Ex_MPBaseFrame(6).Image = My.Resources.Power_Basics_M81

        ' All seven power and standard slots are reset, so any highlighted height in those arrays
        ' returns to its plain image.
        Ex_PBaseFrame(0).Image = My.Resources.Base36
        Ex_PBaseFrame(1).Image = My.Resources.Power_Basics42
        Ex_PBaseFrame(2).Image = My.Resources.Power_Basics51
        Ex_PBaseFrame(3).Image = My.Resources.Power_Basics60
        Ex_PBaseFrame(4).Image = My.Resources.Power_Basics66
        Ex_PBaseFrame(5).Image = My.Resources.Power_Basics72
        Ex_PBaseFrame(6).Image = My.Resources.Power_Basics81

        Ex_SBaseFrame(0).Image = My.Resources.Base36
        Ex_SBaseFrame(1).Image = My.Resources.Standard_Basics42
        Ex_SBaseFrame(2).Image = My.Resources.Standard_Basics51
        Ex_SBaseFrame(3).Image = My.Resources.Standard_Basics60
        Ex_SBaseFrame(4).Image = My.Resources.Standard_Basics66
        Ex_SBaseFrame(5).Image = My.Resources.Standard_Basics72
        Ex_SBaseFrame(6).Image = My.Resources.Standard_Basics81

        ' Add-on slots 0 and 1, the cable slot 4 and over-panel slots 5 and 6 are reset; slots 2
        ' and 3 are not touched.
        Ex_AddFrame(0).Image = My.Resources.Add_On_6
        Ex_AddFrame(1).Image = My.Resources.Add_On_15 '15
        Ex_AddFrame(4).Image = My.Resources.Add_On_6 '6
        Ex_AddFrame(5).Image = My.Resources.Over_panel_18 '18
        Ex_AddFrame(6).Image = My.Resources.Over_panel_30 '30

        ' These separate X_ controls hold the thumbnails highlighted for Super_Panel, apart from
        ' the indexed arrays.
        Ex_BaseFrame_X_0.Image = My.Resources.Base36
        Ex_BaseFrame_X_2.Image = My.Resources.Power_Basics51 '51
        Ex_BaseFrame_X_4.Image = My.Resources.Power_Basics_M66
        Ex_BaseFrame_X_6.Image = My.Resources.Power_Basics_M81

        Ex_Door.Image = My.Resources.door_81

    End Sub
    '*************************************************************
    'SetExFrameImage
    Private Sub SetExFrameImage(ByVal pnlType As cGaldaLinPanel.PanelTypes)
        'sets the side image of the chosen panel to activated

        If pnlType = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Then
            ' Sets one image and clears none, so an earlier highlight stays until
            ' ClearExFrameImage resets it; a height with no Case leaves every image as it was.
            Select Case cPanel(0).pHeight
                Case cGaldaLinPanel.PanelHeights.PH_91
                    Ex_MPBaseFrame(0).Image = My.Resources.Base36_1
                Case cGaldaLinPanel.PanelHeights.PH_107
                    Ex_MPBaseFrame(1).Image = My.Resources.Power_Basics42_1
                Case cGaldaLinPanel.PanelHeights.PH_130
                    Ex_MPBaseFrame(2).Image = My.Resources.Power_Basics51_1
                Case cGaldaLinPanel.PanelHeights.PH_168
                    Ex_MPBaseFrame(4).Image = My.Resources.Power_Basics_M66_1
                Case cGaldaLinPanel.PanelHeights.PH_206
                    Ex_MPBaseFrame(6).Image = My.Resources.Power_Basics_M81_1
            End Select

        ElseIf pnlType = cGaldaLinPanel.PanelTypes.Super_Panel Then
            ' Super panels offer four heights, which map onto the X_0, X_2, X_4 and X_6 controls.
            Select Case cPanel(0).pHeight
                Case cGaldaLinPanel.PanelHeights.PH_91
                    Ex_BaseFrame_X_0.Image = My.Resources.Base36_1
                Case cGaldaLinPanel.PanelHeights.PH_130
                    Ex_BaseFrame_X_2.Image = My.Resources.Power_Basics51_1
                Case cGaldaLinPanel.PanelHeights.PH_168
                    Ex_BaseFrame_X_4.Image = My.Resources.Power_Basics_M66_1
                Case cGaldaLinPanel.PanelHeights.PH_206
                    Ex_BaseFrame_X_6.Image = My.Resources.Power_Basics_M81_1
            End Select

        ElseIf pnlType = cGaldaLinPanel.PanelTypes.Power_Panel Then

            ' Power and standard panels use all seven slots, from index 0 for PH_91 up to index 6
            ' for PH_206.
            Select Case cPanel(0).pHeight
                Case cGaldaLinPanel.PanelHeights.PH_91
                    Ex_PBaseFrame(0).Image = My.Resources.Base36_1
                Case cGaldaLinPanel.PanelHeights.PH_107
                    Ex_PBaseFrame(1).Image = My.Resources.Power_Basics42_1
                Case cGaldaLinPanel.PanelHeights.PH_130
                    Ex_PBaseFrame(2).Image = My.Resources.Power_Basics51_1
                Case cGaldaLinPanel.PanelHeights.PH_152
                    Ex_PBaseFrame(3).Image = My.Resources.Power_Basics60_1
                Case cGaldaLinPanel.PanelHeights.PH_168
                    Ex_PBaseFrame(4).Image = My.Resources.Power_Basics66_1
                Case cGaldaLinPanel.PanelHeights.PH_183
                    Ex_PBaseFrame(5).Image = My.Resources.Power_Basics72_1
                Case cGaldaLinPanel.PanelHeights.PH_206
                    Ex_PBaseFrame(6).Image = My.Resources.Power_Basics81_1
            End Select

        ElseIf pnlType = cGaldaLinPanel.PanelTypes.Standard_Panel Then

            Select Case cPanel(0).pHeight
                Case cGaldaLinPanel.PanelHeights.PH_91
                    Ex_SBaseFrame(0).Image = My.Resources.Base36_1
                Case cGaldaLinPanel.PanelHeights.PH_107
                    Ex_SBaseFrame(1).Image = My.Resources.Standard_Basics42_1
                Case cGaldaLinPanel.PanelHeights.PH_130
                    Ex_SBaseFrame(2).Image = My.Resources.Standard_Basics51_1
                Case cGaldaLinPanel.PanelHeights.PH_152
                    Ex_SBaseFrame(3).Image = My.Resources.Standard_Basics60_1
                Case cGaldaLinPanel.PanelHeights.PH_168
                    Ex_SBaseFrame(4).Image = My.Resources.Standard_Basics66_1
                Case cGaldaLinPanel.PanelHeights.PH_183
                    Ex_SBaseFrame(5).Image = My.Resources.Standard_Basics72_1
                Case cGaldaLinPanel.PanelHeights.PH_206
                    Ex_SBaseFrame(6).Image = My.Resources.Standard_Basics81_1
            End Select

        ElseIf pnlType = cGaldaLinPanel.PanelTypes.Door_Panel Then
            ' A door has a single thumbnail, so its height is not checked.
            Ex_Door.Image = My.Resources.door_81_1

        ElseIf pnlType = cGaldaLinPanel.PanelTypes.AddOn Then
            ' The height is read from the cPanel entry at index cPanel(0).StackOnCount, not from
            ' the base entry 0.
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cGaldaLinPanel.PanelHeights.PH_15
                    Ex_AddFrame(0).Image = My.Resources.Add_On_6_1
                Case cGaldaLinPanel.PanelHeights.PH_38
                    Ex_AddFrame(1).Image = My.Resources.Add_On_15_1
            End Select

        ElseIf pnlType = cGaldaLinPanel.PanelTypes.Cable_LayIn Then
            ' Cable lay-in reuses the same image as add-on slot 0 but shows it in slot 4, whatever
            ' the height.
            Ex_AddFrame(4).Image = My.Resources.Add_On_6_1

        ElseIf pnlType = cGaldaLinPanel.PanelTypes.Over_Panel Then
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cGaldaLinPanel.PanelHeights.PH_76
                    Ex_AddFrame(5).Image = My.Resources.Over_panel_18_1
                Case cGaldaLinPanel.PanelHeights.PH_107
                    Ex_AddFrame(6).Image = My.Resources.Over_panel_30_1
            End Select
        End If

    End Sub
    '*************************************************************
    'SetPanelFrameHeights
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cGaldaLinPanel.PanelHeights)

        ' Both the entry and the container are made visible before any sizes or positions are
        ' worked out.
        cPanel(index).Visible = True
        pnlType.Visible = True

        Dim x As Integer
        Dim y As Integer
        Dim total As Integer

        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
            ' Simplifies to raceway Top + raceway Height: with Top 40 and Height 20, total is 60,
            ' so door and PT_None panels sit below the raceway.
            total = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top) 'height of add-on/over
        ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
            total = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top) 'height of add-on/over
        Else
            ' Simplifies to the raceway Top alone: with Top 40, total is 40, so other types end
            ' where the raceway starts.
            total = pnlType.Height - (pnlType.Height - OutsidePanel_raceway.Top) 'height of add-on/over

        End If
        y = total - PnlHeight

        ' PT_None keeps indices 0 and 1 on the base line; from index 2 each panel sits directly on
        ' top of the one below it. Other types start stacking from index 1. With a previous Top of
        ' 200 and a PnlHeight of 50, y becomes 150.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
            If index > 1 Then
                y = Outsidepanel(index - 1).Top - PnlHeight
            End If
        Else
            If index > 0 Then
                y = Outsidepanel(index - 1).Top - PnlHeight
            End If
        End If

        ' Both menus stay disabled until the base entry is visible.
        mnuCPanel.Enabled = cPanel(0).Visible
        mnuPanelOptions.Enabled = cPanel(0).Visible

        Insidepanel(index).Height = PnlHeight
        Insidepanel(index).Top = y

        Outsidepanel(index).Height = PnlHeight
        Outsidepanel(index).Top = y

        ' Door hides marks 2 and 3 and the R pair; Standard shows only mark 3; every other type,
        ' PT_None included, shows marks 2 and 3 and the R pair.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
            lblOutMark3.Visible = False
            lblOutMark2.Visible = False
            lblInMark3.Visible = False
            lblInMark2.Visible = False

            OutsideR.Visible = False
            InsideR.Visible = False
        ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
            ' The marks are placed at fixed offsets up from the base panel's bottom: with a height
            ' of 300, mark 3 sits at Top 222.
            lblOutMark3.Top = Outsidepanel(0).Height - 78
            lblInMark3.Top = lblOutMark3.Top

            lblOutMark3.Visible = True
            lblOutMark2.Visible = False
            lblInMark3.Visible = True
            lblInMark2.Visible = False

            OutsideR.Visible = False
            InsideR.Visible = False
        Else
            lblOutMark3.Top = Outsidepanel(0).Height - 78
            lblInMark3.Top = lblOutMark3.Top

            lblOutMark2.Top = Outsidepanel(0).Height - 97
            lblInMark2.Top = lblOutMark2.Top

            lblOutMark3.Visible = True
            lblOutMark2.Visible = True
            lblInMark3.Visible = True
            lblInMark2.Visible = True

            OutsideR.Visible = True
            InsideR.Visible = True
        End If

        ' Marks 0 and 1 only appear for modular power and super panels and are hidden for all
        ' other types.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then
            lblOutMark0.Visible = True
            lblInMark0.Visible = True
            lblOutMark1.Visible = True
            lblInMark1.Visible = True

            lblOutMark1.Top = Outsidepanel(0).Height - 141
            lblInMark1.Top = lblOutMark1.Top

            lblOutMark0.Top = Outsidepanel(0).Height - 186
            lblInMark0.Top = lblOutMark0.Top
        Else
            lblOutMark0.Visible = False
            lblInMark0.Visible = False
            lblOutMark1.Visible = False
            lblInMark1.Visible = False
        End If


        ' A zero height skips left alignment and colouring, but the panel is still made visible
        ' below.
        If Not PnlHeight = cGaldaLinPanel.PanelHeights.PH_0 Then
            Insidepanel(index).Left = Insidepanel(0).Left
            Outsidepanel(index).Left = Outsidepanel(0).Left
            If cPanel(index).Type = cGaldaLinPanel.PanelTypes.Over_Panel Then
                Outsidepanel(index).BackColor = cColor.tileColorGlazed
                Insidepanel(index).BackColor = cColor.tileColorGlazed
            Else
                Insidepanel(index).BackColor = Color.Transparent
                Outsidepanel(index).BackColor = Color.Transparent
            End If

        End If

        Insidepanel(index).Visible = True
        Outsidepanel(index).Visible = True

        If cPanel(0).Type <> cGaldaLinPanel.PanelTypes.PT_None Then
            lblBaseHeight.Text = cPanel(0).pHeightSTR
        End If

        lblBaseHeight.Text = cPanel(0).pHeightSTR
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()

        ' Both label texts are converted to integers and added, so "10" and "20" give a total text
        ' of "30". That text is then mapped back to a height value for pHeightTotal.
        lblTotalHeight.Text = mPanelBuilder.ConvertStrToInt(lblAddOnHeight.Text) + mPanelBuilder.ConvertStrToInt(lblBaseHeight.Text)
        cPanel(0).pHeightTotal = mPanelInfo.ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        cboTypes.Text = strPanelTypeName
        Dim loc As AnchorStyles
        loc = AnchorStyles.Left Or AnchorStyles.Bottom
        ' Five slots, 0 to 4, are set whatever the index. Bottom anchoring keeps the children in
        ' place on screen when pnlType is resized below. Each label takes its panel's Top and
        ' visibility.
        For x = 0 To 4
            Outsidepanel(x).Anchor = loc
            Insidepanel(x).Anchor = loc
            pnlLabel(x).Top = Outsidepanel(x).Top
            pnlLabel(x).Visible = Outsidepanel(x).Visible
            pnlLabel(x).Anchor = loc
        Next

        Dim btm As Integer
        ' btm is pnlType's bottom edge. Every branch below grows the height and lowers Top by the
        ' same amount, so btm does not change.
        btm = (pnlType.Height + pnlType.Top)

        If (cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None) Then
            If index <= 1 Then
                y = btm - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)

            Else
                y = btm - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If

        Else
            'If pnltype height is 0
            If index = 0 Then
                ' First panel of a typed stack: with btm 300 and PnlHeight 50, y is 205 and the
                ' height is 95, so the bottom stays at 300.
                y = btm - PnlHeight - 45
                pnlType.Height = PnlHeight + 45
            Else
                ' Later panels add their height on top: with a height of 95 and a PnlHeight of 30,
                ' y is 175 and the height becomes 125.
                y = btm - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        End If


        pnlType.Top = y

        ' Adds the Tops of the nested containers to get pnlType's offset within the parent of
        ' pnlDesign.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

        ' Runs only after pnlType's final Top and panelTop have been set.
        Call SetupPanelLevel() 'set panel extentions lower

        newType = True

        ' When the base entry is hidden, its top trim is reset to N.
        If Not cPanel(0).Visible Then cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.N

        pnlDesign.Refresh()
    End Sub

    '*************************************************************
    'ClearPartnumberList
    Private Sub ClearPartnumberList()

    End Sub
    '*************************************************************
    'SetToolTips
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = System.Windows.Forms.ToolTipIcon.None)

        ' Title and icon are properties of the shared ToolTip component, so they apply to every
        ' tooltip it shows, not only to sender's.
        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(sender, text)
            ' The same text is also sent to the status display, with no icon.
            Status_Text_Icon(text, Nothing)
        End With
    End Sub
    '*************************************************************
    'SetListPanelPartnumber
    Private Sub SetListPanelPartnumber(ByVal listCount As Integer, ByVal PN As String)

        ' The count is passed on to AssignPanelPartnumber.
        AssignPanelPartnumber(listCount)

    End Sub


End Class
