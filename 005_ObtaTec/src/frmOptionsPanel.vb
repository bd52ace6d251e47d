' Dialog that edits the options of the first panel in mDeclare.cPanel, along with a few global
' settings held in mDeclare. Load copies the current values into the controls and hides the groups
' that do not apply to the panel's type. OK writes the controls back, sets mDeclare.typeChanged
' and closes the form, while Cancel only closes it. FormClosing turns the OK flag into
' mDeclare.Cancel, so the caller can tell whether the values were saved.
Option Strict On
Option Explicit On 

Imports PanelBuilderLib

Public Class frmOptionsPanel

#Region " Declares "

    ''' <summary>
    ''' Only the OK handler sets this flag. It starts as False, so closing through Cancel or the
    ''' title bar counts as cancelled.
    ''' </summary>
    Private OK As Boolean

#End Region

#Region " Dialog Code "

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        '  Save options
        '  ------------
            ' The handle is written only for door panels; if no handle option is checked,
            ' DoorHandle keeps its previous value.
            If mDeclare.cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
                If optBall.Checked Then
                    mDeclare.cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Ball
                ElseIf optLeverDeadbolt.Checked Then
                    mDeclare.cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Lever_Deadbolt
                ElseIf optLeverNoLock.Checked Then
                    mDeclare.cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Lever_NoLock
                ElseIf optNo.Checked Then
                    mDeclare.cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.None
                End If
            End If

            ' Any choice other than Standard saves as N, which matches Load checking optNone for
            ' anything that is not T.
            If optStandard.Checked Then
                mDeclare.cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.T
            Else
                mDeclare.cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.N
            End If

            ' Swing is written for every panel type; Load restores it from the panel, so it saves as
            ' left unless Right is checked.
            If optRight.Checked Then
                mDeclare.cPanel(0).DoorSwingRight = True
            Else
                mDeclare.cPanel(0).DoorSwingRight = False
            End If

            ' Standard panels always save without a raceway cover, because Load hides that group
            ' for them; other types take the check box.
            If mDeclare.cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                mDeclare.cPanel(0).RacewayCover = False
            Else
                mDeclare.cPanel(0).RacewayCover = optRacewayCover.Checked
            End If

            If chkDisplayWindow.CheckState = CheckState.Checked Then
                mDeclare.ShowOptionWindow = True
            Else
                mDeclare.ShowOptionWindow = False
            End If

            ' When neither ESR nor SIS is checked the code falls back to EOS, the same default
            ' Load uses.
            If optESR.Checked Then
                mDeclare.CatalogCode = "ESR"
            ElseIf optSIS.Checked Then
                mDeclare.CatalogCode = "SIS"
            Else
                mDeclare.CatalogCode = "EOS"
            End If


        ' The flag is set before Close, so FormClosing, which Close raises, sees it and clears
        ' mDeclare.Cancel.
        OK = True
        mDeclare.typeChanged = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' A Standard panel shrinks the form to 226 and hides all three option groups. Other non-door
    ''' types get 270 and show only the raceway group. A door panel keeps the designer's height with
    ''' every group visible.
    ''' </summary>
    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Skip handle style if a standard panel is being used.
        ' ----------------------------------------------------

        If mDeclare.cPanel(0).Type <> cGaldaLinPanel.PanelTypes.Door_Panel Then
            ' small height
            If mDeclare.cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                Me.Height = 226
                Me.grpHandleStyle.Visible = False
                Me.grpDoorSwing.Visible = False
                Me.grpRacewayCover.Visible = False
                Me.optRacewayCover.Checked = False
            Else
                ' large height = max
                Me.Height = 270
                Me.grpHandleStyle.Visible = False
                Me.grpDoorSwing.Visible = False
                Me.grpRacewayCover.Visible = True
                Me.optRacewayCover.Checked = mDeclare.cPanel(0).RacewayCover
            End If
        Else
            Me.optRacewayCover.Checked = mDeclare.cPanel(0).RacewayCover
        End If

        Me.Text = "Panel Options"

        ' Current options
        ' ---------------

        If mDeclare.cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.T Then
            optStandard.Checked = True
        Else
            optNone.Checked = True
        End If

        ' For a left swing nothing is set here, so the designer's initial swing choice stays
        ' checked.
        If mDeclare.cPanel(0).DoorSwingRight Then
            optRight.Checked = True
        End If

        If mDeclare.ShowOptionWindow = False Then
            chkDisplayWindow.CheckState = CheckState.Unchecked
        Else
            chkDisplayWindow.CheckState = CheckState.Checked
        End If

        ' Any unrecognised code, including an empty one, shows as EOS, which OK would then save.
        If mDeclare.CatalogCode = "SIS" Then
            optSIS.Checked = True
        ElseIf mDeclare.CatalogCode = "ESR" Then
            optESR.Checked = True
        Else
            optEOS.Checked = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmOptionsPanel_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancel ends up True for every close that did not go through the OK handler.
        If OK Then
            mDeclare.Cancel = False
        Else : mDeclare.Cancel = True
        End If
    End Sub

#End Region

End Class
