' Helpers of the Excel and Word stand-ins. PictureOnClipboard gives the picture that Paste takes:
' Mono's X11 clipboard hands out text only, so where Clipboard.GetImage finds no picture, it is
' taken from the store in which Mono's clipboard keeps what was put on it (XplatUIX11's
' ClipboardData). FileNameOf gives a file's name from a path built with "\" or "/".
Imports System.Reflection

Friend Module Office

    Function PictureOnClipboard() As Image
        Dim found = Clipboard.GetImage()
        If found Is Nothing Then
            Dim x11 = GetType(Clipboard).Assembly.GetType("System.Windows.Forms.XplatUIX11")
            Dim store = x11?.GetField("Clipboard", BindingFlags.NonPublic Or BindingFlags.Static)?.GetValue(Nothing)
            found = TryCast(store?.GetType().GetMethod("GetImage").Invoke(store, Nothing), Image)
        End If
        If found Is Nothing Then Throw New InvalidOperationException("The clipboard holds no picture.")
        Return found
    End Function

    Function FileNameOf(ByVal path As String) As String
        Return path.Substring(path.LastIndexOfAny({"\"c, "/"c}) + 1)
    End Function

End Module
