''' <summary>
''' Small status window shown by mACADLink while the link to AutoCAD is made.
''' </summary>
Public Class frmStatus
    Inherits System.Windows.Forms.Form

    Private lblStatus As New Label

    Public Sub New()
        With lblStatus
            .Dock = DockStyle.Fill
            .TextAlign = ContentAlignment.MiddleCenter
        End With
        Controls.Add(lblStatus)
        FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
        ControlBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(260, 80)
        TopMost = True
        Text = "ProjectPanel"
    End Sub

    Public Overloads Sub Show(ByVal message As String)
        lblStatus.Text = message
        Show()
        Refresh()
    End Sub

End Class
