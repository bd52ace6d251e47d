' Loads the cursor icons embedded as resources in the executing assembly into the public
' customCursors array. Each index matches its file's position in cursorFileName.
Imports System
Imports System.Drawing.Bitmap
Imports System.Drawing.Printing
Imports System.IO
Imports System.Drawing.Image
Imports System.Windows.Forms
Imports System.Reflection

Public Class cCursor

    Public customCursors(NUM_OF_CURSORS) As Cursor
    Public Const NUM_OF_CURSORS As Integer = 8
    Private cursorFileName() As String = {"DragDown.ico", "DragUp.ico", "mouseClick.ico", "noDragDown.ico", "noDragup.ico", "noPointAdd.ico", "noPointClick.ico", "pointAdd.ico"}

    Sub LoadCustomCursors()
        Dim AsmName As String = Assembly.GetExecutingAssembly.GetName.Name.ToString
        Dim st As Stream
        For I As Integer = 0 To NUM_OF_CURSORS - 1
            ' Resource names take the form assembly name, a dot, then the file name.
            st = Assembly.GetExecutingAssembly.GetManifestResourceStream(AsmName & "." & cursorFileName(I))
            customCursors(I) = New Cursor(st)
            st.Dispose()
        Next
    End Sub

End Class
