Option Strict Off
Option Explicit On
Public Class frmSplash

    Private Sub frmSplash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click

        Me.Close()

    End Sub

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With lblVersion
            .Text = lblVersion.Text & " " & strVersion
            ' Runs after the text change so the auto-sized width is current; Option Strict Off
            ' rounds the result into Left.
            .Left = Me.Width / 2 - .Width / 2
        End With

        ' As a splash the form closes by itself when the timer runs out; as About it waits for a
        ' click.
        tmTimer.Enabled = Not ShowAsAbout

    End Sub

    Private Sub tmTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmTimer.Tick

        tmTimer.Enabled = False
        Me.Close()

    End Sub

    Private Sub picPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPicture.Click

        Me.Close()

    End Sub

End Class
