' Lets the user edit the options of the first panel in the shared cPanel array, plus the shared
' ShowOptionWindow and CatalogCode settings. On load, the form fills its controls from those
' values and hides groups that do not apply to the panel type. OK writes the controls back, sets
' typeChanged and closes. The OK flag is set only by the OK button and decides the Cancel value
' recorded on closing. Closing any other way leaves the shared values unchanged.
Option Explicit On
Public Class frmOptionsPanel
    Dim OK As Boolean

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The handle choice is saved only for door panels. For other panels the handle group is
        ' hidden and DoorHandle keeps its value.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
            If optBall.Checked = True Then
                cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Ball
            ElseIf optLeverDeadbolt.Checked = True Then
                cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Lever_Deadbolt
            ElseIf optLeverNoLock.Checked = True Then
                cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Lever_NoLock
            ElseIf optNo.Checked = True Then
                cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.None
            End If
        End If

        If optStandard.Checked = True Then
            cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.T
        Else : cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.N
        End If

        If optRight.Checked = True Then
            cPanel(0).DoorSwingRight = True
        Else : cPanel(0).DoorSwingRight = False
        End If

        ' Standard panels never get a raceway cover, whatever the hidden checkbox holds.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
            cPanel(0).RacewayCover = False
        Else : cPanel(0).RacewayCover = optRacewayCover.Checked
        End If

        If chkDisplayWindow.CheckState = CheckState.Checked Then
            ShowOptionWindow = True
        Else : ShowOptionWindow = False
        End If

        ' Any choice other than ESR or SIS falls through to EOS.
        If optESR.Checked = True Then
            CatalogCode = "ESR"
        ElseIf optSIS.Checked = True Then
            CatalogCode = "SIS"
        Else
            CatalogCode = "EOS"
        End If


        ' OK must be set before Close, because the FormClosing handler reads it.
        OK = True
        typeChanged = True
        Me.Close()

    End Sub


    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Standard panels hide all three door and raceway groups and use the shortest height.
        ' Other non-door panels show only the raceway group.
        If cPanel(0).Type <> cGaldaLinPanel.PanelTypes.Door_Panel Then
            If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                Me.Height = 226
                grpHandleStyle.Visible = False
                grpDoorSwing.Visible = False
                grpRacewayCover.Visible = False
                optRacewayCover.Checked = False
            Else
                Me.Height = 270
                grpHandleStyle.Visible = False
                grpDoorSwing.Visible = False
                grpRacewayCover.Visible = True
                optRacewayCover.Checked = cPanel(0).RacewayCover
            End If
        Else
            optRacewayCover.Checked = cPanel(0).RacewayCover
        End If

        optRight.Checked = cPanel(0).DoorSwingRight


        Me.Text = "Panel Options"

        If cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.T Then
            optStandard.Checked = True
        Else : optNone.Checked = True

        End If

        If ShowOptionWindow = False Then
            chkDisplayWindow.CheckState = CheckState.Unchecked
        Else : chkDisplayWindow.CheckState = CheckState.Checked
        End If


        ' An unknown or empty catalog code shows as EOS, so pressing OK would save it as EOS.
        If CatalogCode = "SIS" Then
            optSIS.Checked = True
        ElseIf CatalogCode = "ESR" Then
            optESR.Checked = True
        Else : optEOS.Checked = True
        End If


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmOptionsPanel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel is False only after OK, and True for the Cancel button or any other close.
        If OK Then Cancel = False Else Cancel = True
    End Sub

End Class
