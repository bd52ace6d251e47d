Option Explicit On
Module mCursor
    Public Const NUM_OF_CURSORS As Integer = 8
    ''' <summary>
    ''' This declares elements 0 to 8. The loop fills only 0 to 7, so element 8 stays Nothing.
    ''' </summary>
    Public customCursors(NUM_OF_CURSORS) As Cursor

    ''' <summary>
    ''' These names must match the embedded resource names, case included, and the count must stay
    ''' equal to NUM_OF_CURSORS.
    ''' </summary>
    Private cursorFileName() As String = {"DragDown.ico", "DragUp.ico", "mouseClick.ico", _
                                          "noDragDown.ico", "noDragup.ico", "noPointAdd.ico", _
                                          "noPointClick.ico", "pointAdd.ico"}

    Public Sub LoadCustomCursors()
        '   THIS IS TO CHANGE FROM COPY TO RESOURCE FILES FOR CUSTOM CRUSOR
        'If the  cursor is load as a resource add the namespace name (default same as project name)
        '   "PanelBuilder.MouseMove.ico"
        '       NAMESPACE
        '- For references to cursor's in same folder as project.. Just the [FILE NAME] of the (.ico)
        '- Make reference in project.
        Dim i As Integer

        ' Resource names are the assembly name, a dot, then the file name.
        Dim strNamespace As String = Reflection.Assembly.GetExecutingAssembly.GetName.Name.ToString
        Dim oStream As System.IO.Stream

        For i = 0 To NUM_OF_CURSORS - 1

            oStream = Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream( _
                strNamespace & _
                "." & cursorFileName(i))

            customCursors(i) = New Cursor(oStream)
        Next i

    End Sub
End Module
