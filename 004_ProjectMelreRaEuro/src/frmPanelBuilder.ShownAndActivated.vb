' On each Timer tick the caption is rebuilt from the catalog code and project name, ending in a
' demo marker when unregistered or the panel type file name otherwise, and the top trim picture is
' cleared when the first panel's trim is N; the Shown method redraws the panel type picture.
Partial Public Class frmPanelBuilder
  Inherits System.Windows.Forms.Form

  Private WithEvents _TLEPAd As ProjectMelreRa_Euro.TormeNex

  Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
    Dim strNameHead As String = "ProjectPanel for Selrilia Euro Leverage - " & CatalogCode & " - Panel Builder [ " & strTheProjectName


    If cPB.PMRegistered = False Then
      Me.Text = strNameHead & " ] - DEMO MODE"
    Else
      ' Both branches close the bracket opened in strNameHead, so a type named X ends the caption
      ' with "- X.pty]".
      Me.Text = strNameHead & " - " & strPanelTypeName & ".pty]"
    End If

    ''set no image for none option
    If cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.N Then
      picTopTrimOption.Image = Nothing
    End If

  End Sub

  Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
    PicturePanelType()
  End Sub
  Private Sub frmPanelBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
    Me.TopMost = True
  End Sub
End Class
