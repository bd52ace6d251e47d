' Loads the custom cursors from icon files embedded in this assembly. Slot i of customCursors is
' built from the i-th name in cursorFileName, so both must keep the same order.
Imports System.IO
Imports System.Windows.Forms
Public Class cCursor

    Public Const NUM_OF_CURSORS As Integer = 8
    Public customCursors(NUM_OF_CURSORS) As System.Windows.Forms.Cursor
    Private cursorFileName() As String = {"DragDown.ico", "DragUp.ico", "mouseClick.ico", "noDragDown.ico", "noDragup.ico", "noPointAdd.ico", "noPointClick.ico", "pointAdd.ico"}

    Public Sub LoadCustomCursors()
        Dim strNameSpace As String = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name.ToString()
        Dim MyStream As Stream


        For i As Integer = 0 To NUM_OF_CURSORS - 1
            ' Resource names are the assembly name, a dot and the file name, so each icon must be
            ' embedded under that root.
            MyStream = System.Reflection.Assembly. _
                GetExecutingAssembly().GetManifestResourceStream(strNameSpace & "." & cursorFileName(i))
            customCursors(i) = New Cursor(MyStream)
            MyStream.Dispose()

        Next

    End Sub

End Class
