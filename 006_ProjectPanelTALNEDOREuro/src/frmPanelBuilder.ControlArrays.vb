' Fills the form's control arrays from the individually named designer controls, so other code can
' reach tabs, panels, pictures, labels, add-on frames and tiles by index. A timer keeps the window
' caption, the top-trim picture's visibility and the TPXDAdded flag in step with registration and
' panel state. The Shown and Activated handlers draw the panel type picture and reapply the
' topmost setting. Code that reads these arrays by index depends on SetControlArray having run,
' since each slot gets its control only here.
Imports PanelBuilderLib
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each index matches the numeric suffix of the control's name. The sizes differ by group: 13
    ''' pages and tab pages, 5 of each outside/inside panel, picture, label and base frame, 7 add-on
    ''' frames and numbers, 15 tiles, 3 option panels and 5 panel labels.
    ''' </summary>
    Private Sub SetControlArray()
        Pages(0) = TabG_0
        Pages(1) = TabG_1
        Pages(2) = TabG_2
        Pages(3) = TabG_3
        Pages(4) = TabG_4
        Pages(5) = TabG_5
        Pages(6) = TabG_6
        Pages(7) = TabG_7
        Pages(8) = TabG_8
        Pages(9) = TabG_9
        Pages(10) = TabG_10
        Pages(11) = TabG_11
        Pages(12) = TabG_12
        '  2.  Set tabstrip's TabPages collection into array
        Tab_Page(0) = Tab_Page0
        Tab_Page(1) = Tab_Page1
        Tab_Page(2) = Tab_Page2
        Tab_Page(3) = Tab_Page3
        Tab_Page(4) = Tab_Page4
        Tab_Page(5) = Tab_Page5
        Tab_Page(6) = Tab_Page6
        Tab_Page(7) = Tab_Page7
        Tab_Page(8) = Tab_Page8
        Tab_Page(9) = Tab_Page9
        Tab_Page(10) = Tab_Page10
        Tab_Page(11) = Tab_Page11
        Tab_Page(12) = Tab_Page12

        Outsidepanel(0) = OutsidePanel_0
        Outsidepanel(1) = OutsidePanel_1
        Outsidepanel(2) = OutsidePanel_2
        Outsidepanel(3) = OutsidePanel_3
        Outsidepanel(4) = OutsidePanel_4

        Insidepanel(0) = InsidePanel_0
        Insidepanel(1) = InsidePanel_1
        Insidepanel(2) = InsidePanel_2
        Insidepanel(3) = InsidePanel_3
        Insidepanel(4) = InsidePanel_4


        outsidePic(0) = outsidePic_0
        outsidePic(1) = outsidePic_1
        outsidePic(2) = outsidePic_2
        outsidePic(3) = outsidePic_3
        outsidePic(4) = outsidePic_4

        lblpanelout(0) = lblPanelOut0
        lblpanelout(1) = lblPanelOut1
        lblpanelout(2) = lblPanelOut2
        lblpanelout(3) = lblPanelOut3
        lblpanelout(4) = lblPanelOut4

        Ex_MPBaseFrame(0) = Ex_BaseFrame_MP_0
        Ex_MPBaseFrame(1) = Ex_BaseFrame_MP_1
        Ex_MPBaseFrame(2) = Ex_BaseFrame_MP_2
        Ex_MPBaseFrame(3) = Ex_BaseFrame_MP_3
        Ex_MPBaseFrame(4) = Ex_BaseFrame_MP_4

        Ex_AddFrame(0) = Ex_AddFrame0
        Ex_AddFrame(1) = Ex_AddFrame1
        Ex_AddFrame(2) = Ex_AddFrame2
        Ex_AddFrame(3) = Ex_AddFrame3
        Ex_AddFrame(4) = Ex_AddFrame4
        Ex_AddFrame(5) = Ex_AddFrame5
        Ex_AddFrame(6) = Ex_AddFrame6

        lblAddOnNumber(0) = lblAddOnNumber0
        lblAddOnNumber(1) = lblAddOnNumber1
        lblAddOnNumber(2) = lblAddOnNumber2
        lblAddOnNumber(3) = lblAddOnNumber3
        lblAddOnNumber(4) = lblAddOnNumber4
        lblAddOnNumber(5) = lblAddOnNumber5
        lblAddOnNumber(6) = lblAddOnNumber6

        cTile(0) = Tstpad0
        cTile(1) = Tstpad1
        cTile(2) = Tstpad2
        cTile(3) = Tstpad3
        cTile(4) = Tstpad4
        cTile(5) = Tstpad5
        cTile(6) = Tstpad6
        cTile(7) = Tstpad7
        cTile(8) = Tstpad8
        cTile(9) = Tstpad9
        cTile(10) = Tstpad10
        cTile(11) = Tstpad11
        cTile(12) = Tstpad12
        cTile(13) = Tstpad13
        cTile(14) = Tstpad14

        ' VB names are case-insensitive, so paneloptions0 is the same control as a PanelOptions0
        ' spelling.
        PanelOptions(0) = paneloptions0
        PanelOptions(1) = PanelOptions1
        PanelOptions(2) = PanelOptions2
        pnlLabel(0) = pnlLabel0
        pnlLabel(1) = pnlLabel1
        pnlLabel(2) = pnlLabel2
        pnlLabel(3) = pnlLabel3
        pnlLabel(4) = pnlLabel4

    End Sub
    ''' <summary>
    ''' Recomputed on every tick, so the caption and flags follow changes made elsewhere without
    ''' explicit refresh calls.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' Unregistered shows the project name with a demo marker; registered shows the project
        ' name plus the panel type name with a .pty extension.
        If Not cPB.PMRegistered Then
            Me.Text = "ProjectPanel for Contoso Transit - Panel Builder " & "  [ " & strTheProjectName & " ] - DEMO MODE"
        Else
            Me.Text = "ProjectPanel for Contoso Transit - Panel Builder [" & strTheProjectName & " - " & strPanelTypeName & ".pty]"
        End If

        ' The top-trim picture is hidden only when the first panel's trim is N; any other trim
        ' value shows it.
        If cPanel(0).TopTrim = cTALNEDORPanel.TopTrims.N Then
            picTopTrimOption.Visible = False
        Else : picTopTrimOption.Visible = True
        End If

        ' True only when the second panel is both visible and of type AddOn_TPM42, so hiding that
        ' panel or changing its type clears the flag on the next tick.
        If cPanel(1).Visible = True And cPanel(1).Type = cTALNEDORPanel.PanelTypes.AddOn_TPM42 Then
            mPanelInfo.TPXDAdded = True
        Else
            mPanelInfo.TPXDAdded = False
        End If

    End Sub
    ''' <summary>
    ''' Draws the panel type picture once the form is first displayed.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Call PicturePanelType()

    End Sub
    Private Sub frmPanelBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Set again on every activation from boolAlwaysOnTop, which keeps this window above others
        ' whenever it regains focus while that option is on.
        TopMost = boolAlwaysOnTop
    End Sub


End Class
