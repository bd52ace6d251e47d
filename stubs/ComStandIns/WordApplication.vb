' Stand-in for Word's automation server ("Word.Application"), which can't be had here, with only
' the members that 001's frmExportToWord and mCommon call and Documents.Add/Open to start a
' document. A document keeps the pictures pasted into it, in order; Save and SaveAs write it as an
' RTF document with those pictures, a form Word opens. A document opened from a file starts empty
' here, and saving it writes it anew.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop.Word

<ProgId("Word.Application")>
Public Class WordApplication

    Public Property Visible As Boolean
    Public Property DisplayAlerts As WdAlertLevel = WdAlertLevel.wdAlertsAll
    Public ReadOnly Property Documents As New WordDocuments

    Public ReadOnly Property ActiveDocument As WordDocument
        Get
            Return Documents.Active
        End Get
    End Property

    Public Sub Quit()
    End Sub

End Class

Public Class WordDocuments

    Friend Active As WordDocument
    Private Started As Integer

    Public Function Add() As WordDocument
        Started += 1
        Active = New WordDocument With {.Name = "Document" & Started}
        Return Active
    End Function

    Public Function Open(ByVal FileName As Object) As WordDocument
        Active = New WordDocument With {.Name = FileNameOf(CStr(FileName)), .FullName = CStr(FileName)}
        Return Active
    End Function

End Class

Public Class WordDocument

    Public Property Name As String
    Public Property FullName As String
    Public ReadOnly Property Bookmarks As New WordBookmarks With {.Document = Me}
    Friend ReadOnly Pictures As New List(Of Image)

    ''' <summary>
    ''' Pasting goes to the end of the document, where the selection always is here.
    ''' </summary>
    Public Function Range() As WordRange
        Return New WordRange With {.Document = Me}
    End Function

    Public Sub Save()
        If FullName Is Nothing Then SaveAs(Name) Else Write()
    End Sub

    ''' <summary>
    ''' A name without an extension gets ".doc", as Word gives it.
    ''' </summary>
    Public Sub SaveAs(ByVal FileName As Object)
        FullName = CStr(FileName)
        If Not FileNameOf(FullName).Contains(".") Then FullName &= ".doc"
        Name = FileNameOf(FullName)
        Write()
    End Sub

    Private Sub Write()
        Dim rtf As New Text.StringBuilder("{\rtf1\ansi" & vbCrLf)
        For Each picture In Pictures
            Dim png As New IO.MemoryStream
            picture.Save(png, Imaging.ImageFormat.Png)
            rtf.AppendFormat("{{\pict\pngblip\picw{0}\pich{1}\picwgoal{2}\pichgoal{3} ", picture.Width, picture.Height, picture.Width * 15, picture.Height * 15)
            rtf.Append(BitConverter.ToString(png.ToArray()).Replace("-", "")).Append("}\par" & vbCrLf)
        Next
        IO.File.WriteAllText(FullName, rtf.Append("}").ToString())
    End Sub

End Class

''' <summary>
''' The built-in bookmarks ("\EndOfSel", "\EndOfDoc") all stand at the end of the document here.
''' </summary>
Public Class WordBookmarks

    Friend Document As WordDocument

    Public Function Item(ByVal Index As Object) As WordBookmark
        Return New WordBookmark With {.Range = Document.Range()}
    End Function

End Class

Public Class WordBookmark
    Public Property Range As WordRange
End Class

Public Class WordRange
    Implements Range

    Friend Document As WordDocument

    ''' <summary>
    ''' Pastes the picture on the clipboard.
    ''' </summary>
    Public Sub Paste() Implements Range.Paste
        Document.Pictures.Add(PictureOnClipboard())
    End Sub

End Class
