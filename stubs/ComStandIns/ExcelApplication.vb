' Stand-in for Excel's automation server ("Excel.Application"), which can't be had here, with only
' the members that 001's frmExportToExcel and mCommon call and Workbooks.Add/Open to start a book.
' A workbook's sheet keeps each picture pasted into it with its cell; Save and SaveAs write the
' workbook as an HTML table of those cells and pictures, a form Excel opens. A workbook opened from
' a file starts empty here, and saving it writes it anew.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

<ProgId("Excel.Application")>
Public Class ExcelApplication

    Public Property Visible As Boolean
    Public Property DisplayAlerts As Boolean = True
    Public ReadOnly Property Workbooks As New ExcelWorkbooks

    Public ReadOnly Property ActiveWorkbook As ExcelWorkbook
        Get
            Return Workbooks.Active
        End Get
    End Property

    Public ReadOnly Property ActiveCell As ExcelRange
        Get
            Return Workbooks.Active.ActiveSheet.Selection
        End Get
    End Property

    Public Sub Quit()
    End Sub

End Class

Public Class ExcelWorkbooks

    Friend Active As ExcelWorkbook
    Private Started As Integer

    Public Function Add() As ExcelWorkbook
        Started += 1
        Active = New ExcelWorkbook With {.Name = "Book" & Started}
        Return Active
    End Function

    Public Function Open(ByVal Filename As String) As ExcelWorkbook
        Active = New ExcelWorkbook With {.Name = FileNameOf(Filename), .FullName = Filename}
        Return Active
    End Function

End Class

Public Class ExcelWorkbook

    Public Property Name As String
    Public Property FullName As String
    Public ReadOnly Property ActiveSheet As New ExcelWorksheet

    Public Sub Save()
        If FullName Is Nothing Then SaveAs(Name) Else ActiveSheet.Write(FullName)
    End Sub

    ''' <summary>
    ''' A name without an extension gets ".xls", as Excel gives it.
    ''' </summary>
    Public Sub SaveAs(ByVal Filename As String)
        If Not FileNameOf(Filename).Contains(".") Then Filename &= ".xls"
        FullName = Filename
        Name = FileNameOf(Filename)
        ActiveSheet.Write(FullName)
    End Sub

End Class

Public Class ExcelWorksheet

    Public ReadOnly Property Name As String = "Sheet1"
    Friend Selection As New ExcelRange With {.Sheet = Me, .Address = "$A$1"}
    Private ReadOnly Pictures As New List(Of KeyValuePair(Of String, Image))

    ''' <summary>
    ''' A cell address such as "B3" or "$B$3"; Address gives it back as "$B$3".
    ''' </summary>
    Public Function Range(ByVal Cell1 As Object) As ExcelRange
        Dim m = Regex.Match(CStr(Cell1), "^\$?([A-Za-z]+)\$?(\d+)$")
        If Not m.Success Then Throw New ArgumentException("Not a cell: " & CStr(Cell1))
        Return New ExcelRange With {.Sheet = Me, .Address = "$" & m.Groups(1).Value.ToUpper() & "$" & m.Groups(2).Value}
    End Function

    ''' <summary>
    ''' Pastes the picture on the clipboard at the selected cell.
    ''' </summary>
    Public Sub PasteSpecial(Optional ByVal Format As Object = Nothing)
        Pictures.Add(New KeyValuePair(Of String, Image)(Selection.Address, PictureOnClipboard()))
    End Sub

    Friend Sub Write(ByVal Filename As String)
        Dim html As New Text.StringBuilder("<html><body><table border=""1"">" & vbCrLf)
        For Each p In Pictures
            Dim png As New IO.MemoryStream
            p.Value.Save(png, Imaging.ImageFormat.Png)
            html.Append("<tr><td>" & p.Key.Replace("$", "") & "</td><td><img src=""data:image/png;base64,")
            html.Append(Convert.ToBase64String(png.ToArray())).Append("""></td></tr>" & vbCrLf)
        Next
        IO.File.WriteAllText(Filename, html.Append("</table></body></html>").ToString())
    End Sub

End Class

Public Class ExcelRange

    Friend Sheet As ExcelWorksheet
    Public Property Address As String

    Public Sub [Select]()
        Sheet.Selection = Me
    End Sub

End Class
