''' <summary>
''' Stand-in for Microsoft.VisualBasic.FileSystem.MkDir, for the library's own calls. On an existing
''' folder the Windows run-time raises error 75 (Path/File access error), which frmProjectBuilt
''' tests for; Mono's run-time raises 57 there instead. Everything else is left to the run-time.
''' </summary>
Module mFileSystem
    Public Sub MkDir(ByVal Path As String)
        If IO.Directory.Exists(Path) Then Err.Raise(75)
        FileSystem.MkDir(Path)
    End Sub
End Module
