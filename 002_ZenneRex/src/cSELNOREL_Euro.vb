''' <summary>
''' Lets COM clients start the panel builder on a project file. The start-up result is stored in
''' mDeclare.bStart, and only if start-up succeeds is the project dialog shown, followed by the
''' panel designer when cPB.PanelDesign is set.
''' </summary>
<ComClass(cSELNOREL_Euro.ClassId, cSELNOREL_Euro.InterfaceId, cSELNOREL_Euro.EventsId)> _
Public Class cSELNOREL_Euro

#Region "COM GUIDs"
    Public Const ClassId As String = "88e8fc54-eef6-42b5-80aa-a73bd54813a4"
    Public Const InterfaceId As String = "fa37a957-7a9f-470f-8e8d-843d79743908"
    Public Const EventsId As String = "09a84230-e636-4a53-9aae-df48d1f37e5f"
#End Region

    ' A creatable COM class must have a Public Sub New() with no parameters
    Public Sub New()
        MyBase.New()
    End Sub

    Public Function LaunchPanelBuilder(ByVal tmpFilePath As String) As Boolean
        mDeclare.bStart = mMain.StartPB(tmpFilePath)
        If mDeclare.bStart Then
            Dim frm As New frmProjectBuilt
            frm.ShowDialog()
            If mDeclare.cPB.PanelDesign Then mMain.ShowPanelBuilder("PPTFE", New frmPanelBuilder)
            ' True means start-up succeeded, whether or not the designer was opened.
            Return True
        End If
        Return False
    End Function

End Class
