''' <summary>
''' The project manager's MkDir is the library's (error 75 on an existing folder, as its callers
''' test); this name in the plug-in's own namespace keeps it from clashing with the run-time's.
''' </summary>
Module mFileSystem
    Public Sub MkDir(ByVal Path As String)
        PanelBuilderLib.mFileSystem.MkDir(Path)
    End Sub
End Module
