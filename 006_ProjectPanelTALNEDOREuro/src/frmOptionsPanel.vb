''' <summary>
''' Dialog for editing the options of the first panel in the shared cPanel array: handle style and
''' swing side for door panels, top trim, and the shared ShowOptionWindow flag. Load copies the
''' panel's current values into the controls, and OK writes them back, sets typeChanged and closes.
''' Cancel closes without writing anything. On closing, the shared Cancel flag is set to True unless
''' the form was closed through OK.
''' </summary>
Public Class frmOptionsPanel
    ''' <summary>
    ''' Set only by btnOK_Click and False for each new form instance, so closing by Cancel or the
    ''' title bar leaves it False.
    ''' </summary>
    Dim OK As Boolean

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Handle style is written only for door panels; if no handle option is checked, DoorHandle
        ' keeps its previous value.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            If Me.optBall.Checked Then
                cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Ball
            Else
                If Me.optLeverDeadbolt.Checked Then
                    cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_Deadbolt
                Else
                    If Me.optLeverNoLock.Checked Then
                        cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_NoLock
                    Else
                        If Me.optNo.Checked Then
                            cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.None
                        End If
                    End If
                End If
            End If
        End If

        ' Swing is written for every panel type, even when its group is hidden, so a non-door
        ' panel gets False unless optRight was checked.
        If Me.optRight.Checked Then
            cPanel(0).DoorSwingRight = True
        Else
            cPanel(0).DoorSwingRight = False
        End If

        If optRadius.Checked Then
            cPanel(0).TopTrim = cTALNEDORPanel.TopTrims.R
        Else
            cPanel(0).TopTrim = cTALNEDORPanel.TopTrims.N
        End If

        If Me.chkDisplayWindow.CheckState = CheckState.Checked Then
            ShowOptionWindow = True
        Else
            ShowOptionWindow = False
        End If

        ' Set on every OK, whether or not any value actually changed.
        typeChanged = True
        OK = True

        Me.Close()
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            ' A DoorHandle outside these four cases leaves every handle option unchecked.
            Select Case cPanel(0).DoorHandle
                Case cTALNEDORPanel.DoorHandles.Ball
                    Me.optBall.Checked = True
                Case cTALNEDORPanel.DoorHandles.Lever_Deadbolt
                    Me.optLeverDeadbolt.Checked = True
                Case cTALNEDORPanel.DoorHandles.Lever_NoLock
                    Me.optLeverNoLock.Checked = True
                Case cTALNEDORPanel.DoorHandles.None
                    Me.optNo.Checked = True
            End Select
            If cPanel(0).DoorSwingRight Then
                Me.optRight.Checked = True
            Else
                Me.optLeft.Checked = True
            End If
            ' The taller form makes room for the two door-only groups; non-door panels get the
            ' shorter form with both groups hidden.
            Me.Height = 298
            Me.grpHandleStyle.Visible = True
            Me.grpDoorSwing.Visible = True

        Else
            Me.Height = 140
            Me.grpHandleStyle.Visible = False
            Me.grpDoorSwing.Visible = False
        End If

        ' Only trim R selects the radius option; every other trim shows as none.
        If cPanel(0).TopTrim = cTALNEDORPanel.TopTrims.R Then
            Me.optRadius.Checked = True
        Else
            Me.optNone.Checked = True
        End If


        If ShowOptionWindow = False Then
            chkDisplayWindow.CheckState = CheckState.Unchecked
        Else
            chkDisplayWindow.CheckState = CheckState.Checked
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmOptionsPanel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If OK Then
            Cancel = False
        Else
            Cancel = True
        End If
    End Sub

End Class
