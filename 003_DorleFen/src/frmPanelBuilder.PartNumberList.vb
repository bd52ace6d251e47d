' Lays out the stacked panel frames on the design surface. SetPanelFrameHeights sizes and stacks
' one inside/outside frame pair per index and shows the height marker labels that match the first
' panel's type. It then refreshes the base, add-on and total height labels and grows the type
' frame around the stack before calling SetupPanelLevel and repainting. Frames after the first are
' placed by subtracting their height from the top of the frame below, so they are set in ascending
' index order. The other members route tooltip text to the status bar and forward part number
' assignment.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cGaldaLinPanel.PanelHeights)

        cPanel(index).Visible = True
        pnlType.Visible = True

        Dim anchorSetting As AnchorStyles
        Dim top As Integer, H As Integer, pnlTypeTop As Integer
        ' Both branch formulas reduce to raceway Top plus Height for door and PT_None panels and
        ' to raceway Top otherwise; with Top 20 and Height 15 that gives 35 versus 20.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
            pnlTypeTop = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
            pnlTypeTop = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        Else
            pnlTypeTop = pnlType.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        End If

        top = pnlTypeTop - PnlHeight

        ' For PT_None, slots 0 and 1 both start from the base reference; every later slot sits
        ' directly on top of the frame below it.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
            If index > 1 Then top = Outsidepanel(index - 1).Top - PnlHeight
        Else
            If index > 0 Then top = Outsidepanel(index - 1).Top - PnlHeight
        End If

        mnuCPanel.Enabled = cPanel(0).Visible
        mnuPanelOptions.Enabled = cPanel(0).Visible

        Insidepanel(index).Height = PnlHeight
        Insidepanel(index).Top = top
        Outsidepanel(index).Height = PnlHeight
        Outsidepanel(index).Top = top

        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
            lblOutMark3.Visible = False
            lblOutMark2.Visible = False
            lblInMark3.Visible = False
            lblInMark2.Visible = False
            OutsideR.Visible = False
            InsideR.Visible = False
        ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
            ' Marker offsets are measured up from the bottom of frame 0, so a frame 200 high puts
            ' mark 3 at 122.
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

        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel _
        Or cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then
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

        ' Frames of height PH_0 keep their existing Left and BackColor.
        If PnlHeight <> cGaldaLinPanel.PanelHeights.PH_0 Then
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
        ' The total is the add-on and base strings parsed as integers and summed, then converted
        ' back to a PanelHeights value and stored on panel 0.
        lblTotalHeight.Text = CStr(mComm.ConvertStrToInt(lblAddOnHeight.Text) + _
                                mComm.ConvertStrToInt(lblBaseHeight.Text))
        cPanel(0).pHeightTotal = mPanelInfo.ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

        cboTypes.Text = strPanelTypeName

        anchorSetting = AnchorStyles.Bottom Or AnchorStyles.Left
        ' All five slots are visited, so the frame and label arrays must hold at least five
        ' entries; the bottom-left anchor keeps the stack pinned to the bottom when the form
        ' resizes.
        For x As Integer = 0 To 4
            Outsidepanel(x).Anchor = anchorSetting
            Insidepanel(x).Anchor = anchorSetting

            ' Each side label follows its frame's top and visibility.
            pnlLabel(x).Top = Outsidepanel(x).Top
            pnlLabel(x).Visible = Outsidepanel(x).Visible
            pnlLabel(x).Anchor = anchorSetting
        Next

        ' The type frame's bottom edge stays fixed while its height changes, so it grows upward.
        ' With a bottom at 500, index 0 and a non-PT_None frame of 200, top becomes 255 and height
        ' 245.
        pnlTypeTop = pnlType.Height + pnlType.Top

        ' The first frame resets the type frame to its own height plus fixed trim; later frames
        ' add their height to the current total.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
            If index <= 1 Then
                top = pnlTypeTop - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1)
            Else
                top = pnlTypeTop - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        ElseIf index = 0 Then
            top = pnlTypeTop - PnlHeight - 45
            pnlType.Height = PnlHeight + 45
        Else
            top = pnlTypeTop - pnlType.Height - PnlHeight
            pnlType.Height = pnlType.Height + PnlHeight
        End If

        pnlType.Top = top

        ' This is the absolute offset of the type frame, summed through its containing panels.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

        SetupPanelLevel()

        newType = True

        If cPanel(0).Visible = False Then cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.N

        pnlDesign.Refresh()
    End Sub

    Private Sub ClearPartnumberList()
        'Don't clear for Edits

    End Sub

    ''' <summary>
    ''' The title and icon are set on the shared ToolTip before attaching the text. The same text is
    ''' also shown in the status bar.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)

        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(CType(sender, Control), text)
            Status_Text_Icon(text, Nothing)
        End With

    End Sub

    ''' <summary>
    ''' Only listCount is passed on to AssignPanelPartnumber.
    ''' </summary>
    Private Sub SetListPanelPartnumber(ByVal listCount As Int32, ByVal PN As String)
        AssignPanelPartnumber(listCount)
    End Sub


End Class
