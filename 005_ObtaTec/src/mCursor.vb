Option Strict Off
Option Explicit On
Module mCursor

    '   Custom Cursors

    '   file list order is very important arrangement must follow the
    'assign index number. You have to match the cursor filename with
    'your customCursor object
    ' filename extension should be *.ico
    '
    ' Custom Cursors are embedded resources of the executing assembly

    Public Const NUM_OF_CURSORS As Integer = 8
    ''' <summary>
    ''' Holds 9 slots, 0 to 8; the loop fills 0 to 7, so the last slot stays Nothing.
    ''' </summary>
    Public customCursors(NUM_OF_CURSORS) As System.Windows.Forms.Cursor
    ''' <summary>
    ''' The order sets each cursor's index in customCursors, and the count must equal
    ''' NUM_OF_CURSORS.
    ''' </summary>
    Private cursorFileName() As String = {"DragDown.ico", "DragUp.ico", "mouseClick.ico", "noDragDown.ico", "noDragup.ico", "noPointAdd.ico", "noPointClick.ico", "pointAdd.ico"}

    Public Sub LoadCustomCursors()

        Dim streamCursor As System.IO.Stream
        Dim fileName As String
        Dim cI As Integer

        ' Grab the local assembly name
        fileName = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name.ToString()

        For cI = 0 To NUM_OF_CURSORS - 1
            ' The resource name is the assembly name, a dot and the file name;
            ' GetManifestResourceStream returns Nothing when that name is not found.
            streamCursor = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(fileName + "." + cursorFileName(cI))
            Using streamCursor
                customCursors(cI) = New System.Windows.Forms.Cursor(streamCursor)
            End Using
        Next

    End Sub

End Module
