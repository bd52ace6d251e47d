Public Class cCursor
    Public Const NUM_OF_CURSORS As Integer = 8

    ''' <summary>
    ''' A VB array bound is the upper index, so this array has slots 0 to 8. LoadCustomCursors fills
    ''' only 0 to 7, and slot 8 stays Nothing.
    ''' </summary>
    Public customCursors(NUM_OF_CURSORS) As Cursor

    ' This variable allows us to store the file names which correspond to the descriptive
    ' name for the cursor.  Make sure the sizes of the array matches the number of cursors.
    Private cursorFileName() As String = New String() {"DragDown.ico", "DragUp.ico", _
                                                       "mouseClick.ico", "noDragDown.ico", _
                                                       "noDragup.ico", "noPointAdd.ico", _
                                                       "noPointClick.ico", "pointAdd.ico"}
    '
    ' Sub called on formload or when we want to set up the cursor names.  After this function, to access the
    ' cursor, use customCursors(index).
    Public Sub LoadCustomCursors()
        Dim assemblyName As String = Reflection.Assembly.GetExecutingAssembly.GetName.Name.ToString
        Dim resourceStream As System.IO.Stream
        Dim count As Integer = 0

        For count = 0 To NUM_OF_CURSORS - 1
            ' The resource name is the assembly name, a dot and the file name. Each entry in
            ' cursorFileName must match an embedded resource name exactly, including case.
            resourceStream = Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(assemblyName & "." & cursorFileName(count))
            customCursors(count) = New Cursor(resourceStream)
        Next

    End Sub

End Class
