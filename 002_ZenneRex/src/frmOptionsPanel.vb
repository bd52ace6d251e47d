''' <summary>
''' Lets the user edit the options of the first entry in the shared cPanel array. On load it shows
''' either the door controls or the frame-style group, depending on the panel type. It then
''' preselects radio buttons from the panel's handle, swing, frame style and top trim, and from
''' mDeclare.CatalogCode. OK writes the choices back, sets CatalogCode, ShowOptionWindow and
''' typeChanged, marks the form confirmed and closes it. The closing handler turns that mark into
''' mDeclare.Cancel, so any other way of closing counts as a cancel.
''' </summary>
Public Class frmOptionsPanel

    ''' <summary>
    ''' Set only by the OK handler and read when the form closes. Nothing resets it, so once True it
    ''' stays True for this form instance.
    ''' </summary>
    Private OK As Boolean


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click


        ' Door panels get handle and swing choices, and every other type gets a frame style. If no
        ' option in a chain is checked, the panel keeps its previous value.
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
            If optBall.Checked = True Then
                cPanel(0).DoorHandle = cTLE_EuroPanel.DoorHandles.Ball
            ElseIf optLeverDeadbolt.Checked = True Then
                cPanel(0).DoorHandle = cTLE_EuroPanel.DoorHandles.Lever_Deadbolt
            ElseIf optLeverNoLock.Checked = True Then
                cPanel(0).DoorHandle = cTLE_EuroPanel.DoorHandles.Lever_NoLock
            ElseIf optNo.Checked = True Then
                cPanel(0).DoorHandle = cTLE_EuroPanel.DoorHandles.None
            End If

            ' Swing is stored twice, as a Boolean and as a one-letter code. Anything other than
            ' right is saved as left, "L".
            If optRight.Checked = True Then
                cPanel(0).DoorSwingRight = True
                cPanel(0).sDoorSwing = "R"
            Else
                cPanel(0).DoorSwingRight = False
                cPanel(0).sDoorSwing = "L"
            End If

        Else
            If optConventional.Checked = True Then
                cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.W
            ElseIf optUniversal.Checked = True Then
                cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
            ElseIf optElevated.Checked = True Then
                cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.E
            ElseIf opHighElevated.Checked = True Then
                cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H
            ElseIf optFloorFlush.Checked = True Then
                cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X
            ElseIf optHighFloorFlush.Checked Then
                cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y
            End If

        End If

        ' Top trim is written for every panel type, doors included.
        If optTopTrimNone.Checked Then
            cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.N
        ElseIf optTopTrimWood.Checked Then
            cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.W
        ElseIf optTopTrimMetal.Checked Then
            cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.P
        End If

        ' The choice is binary: anything other than SLE, meaning optELE, stores "ELE".
        mDeclare.CatalogCode = IIf(optSLE.Checked = True, "SLE", "ELE")

        If chkDisplayWindow.CheckState = CheckState.Checked Then
            ShowOptionWindow = True
        Else
            ShowOptionWindow = False
        End If

        ' This is raised on every OK, even when no selection was changed.
        typeChanged = True
        OK = True

        Me.Close()

    End Sub


    Private Sub frmOptionsPanel_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, whether from btnCancel, the title bar or btnOK. Only a close after
        ' btnOK leaves Cancel False.
        If OK = True Then
            mDeclare.Cancel = False
        Else
            mDeclare.Cancel = True
        End If
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
            pnlDoor.Visible = True
            pnlDoor.BringToFront()

            optRight.Checked = cPanel(0).DoorSwingRight

            If cPanel(0).DoorHandle = cTLE_EuroPanel.DoorHandles.Lever_NoLock Then
                optLeverNoLock.Checked = True
            ElseIf cPanel(0).DoorHandle = cTLE_EuroPanel.DoorHandles.Ball Then
                optBall.Checked = True
            ElseIf cPanel(0).DoorHandle = cTLE_EuroPanel.DoorHandles.Lever_Deadbolt Then
                optLeverDeadbolt.Checked = True
            Else
                optNo.Checked = True
            End If

            grpStyle.Visible = False
            ' The style group is hidden for doors, so the form uses a fixed shorter height.
            Me.Height = 195

        Else
            grpStyle.Visible = True
            pnlDoor.Visible = False
            pnlDoor.SendToBack()

            ' There are six labels (indexes 0 to 5), in the same order as the frame styles W, U,
            ' E, H, X, Y.
            Dim tmpLabel(5) As Label
            tmpLabel(0) = MKPW
            tmpLabel(1) = MKPU
            tmpLabel(2) = MKPE
            tmpLabel(3) = MKPH
            tmpLabel(4) = MKPX
            tmpLabel(5) = MKPY

            ' Defaults to "T", so a panel type not listed below shows the Standard letter.
            Dim tmpType As String = "T"

            Select Case cPanel(0).Type
                Case cTLE_EuroPanel.PanelTypes.Segmented
                    tmpType = "C"
                Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                    tmpType = "S"
                Case cTLE_EuroPanel.PanelTypes.Standard
                    tmpType = "T"
                Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                    tmpType = "L"
            End Select
            For i = 0 To 5
                ' Each label shows its own control name plus the type letter. For example, a
                ' Semi_Segmented panel gives MKPU the text "MKPUS".
                tmpLabel(i).Text = tmpLabel(i).Name.ToString & tmpType
            Next i

            ' If the stored frame style matches none of these, no style radio is preset here.
            If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.W Then
                optConventional.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U Then
                optUniversal.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.E Then
                optElevated.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H Then
                opHighElevated.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Then
                optFloorFlush.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
                optHighFloorFlush.Checked = True
            End If
        End If

        Select Case cPanel(0).TopTrim
            Case cTLE_EuroPanel.PanelTopTrim.N
                optTopTrimNone.Checked = True
            Case cTLE_EuroPanel.PanelTopTrim.W
                optTopTrimWood.Checked = True
            Case cTLE_EuroPanel.PanelTopTrim.P
                optTopTrimMetal.Checked = True
        End Select
        ' Any catalog code other than exactly "SLE" preselects ELE.
        If mDeclare.CatalogCode = "SLE" Then
            optSLE.Checked = True
        Else
            optELE.Checked = True
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves all six labels, so clicking a label selects its radio. The label's Tag
    ''' chooses which one, with "0" to "5" in W, U, E, H, X, Y order. A label with no Tag would
    ''' throw on ToString, and an unmatched Tag changes nothing.
    ''' </summary>
    Private Sub KPW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MKPW.Click, MKPU.Click, MKPE.Click, _
        MKPH.Click, MKPY.Click, MKPX.Click

        Dim tmpString As String = CType(sender, Label).Tag.ToString


        Select Case tmpString
            Case "0"
                optConventional.Checked = True
            Case "1"
                optUniversal.Checked = True
            Case "2"
                optElevated.Checked = True
            Case "3"
                opHighElevated.Checked = True
            Case "4"
                optFloorFlush.Checked = True
            Case "5"
                optHighFloorFlush.Checked = True
        End Select

    End Sub


    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick

    End Sub
End Class
