''' <summary>
''' The class a host creates (CreateObject("DorleFen.Class1")): LaunchPanelBuilder starts the
''' plug-in on the host's temp SIF file and shows its project manager, where Place writes that file.
''' </summary>
Public Class Class1

    Public Function LaunchPanelBuilder(ByVal tmpFilePath As String) As Boolean
        bStart = mMain.StartPB(tmpFilePath)
        If bStart Then
            Dim frm As New frmProjectBuilt
            frm.ShowDialog()
            Return True
        End If
        Return False
    End Function

End Class
