''' <summary>
''' Keeps import state and opens the import file dialog, remembering the folder used.
''' </summary>
Module mImport
    Public ImportPanelType As ImportInfo
    Public PanelTypeName() As String
    Public PanelTypeInfo() As cTypeStructure.PanelType
    Public ElementInfo() As cTypeStructure.ItemType
    Public MultiFileImport() As String
    Private ImportFolder As String     '' to keep track of the importing folder.
    Public Function ImportFile(ByVal defExt As String, ByVal Title As String, ByVal Filter As String, _
                                ByVal multiSel As Boolean) As String
        Dim TmpName As String
        Dim tmpPos As Integer
        ' The first call starts in the project path and saves the folder with its trailing
        ' backslash. An empty result leaves ImportFolder empty, so the next call starts there
        ' again.
        If ImportFolder = "" Then
            TmpName = mPanelBuilder.FileOpenDialog(defExt, Title, Filter, strTheProjectPath, multiSel)
            tmpPos = InStrRev(TmpName, "\")
            ImportFolder = TmpName.Substring(0, tmpPos)
        Else
            TmpName = mPanelBuilder.FileOpenDialog(defExt, Title, Filter, ImportFolder, multiSel)
        End If
        Return TmpName
    End Function

    Enum ImportInfo
        Xpress
        TEKSif
        ProjectPty
    End Enum
End Module
