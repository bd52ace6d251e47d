' Stand-in for AutoCAD's automation server ("AutoCAD.Application"), which can't be had here, with
' only the members that 001's mACADLink, frm2Dplan, frmPasteACAD, frmProjectBuilt and frmPreview
' call. It draws nothing: each command, insert, erase, zoom and pick it is sent is appended to its
' record, RecordFile ("AutoCAD.Application.log" in the temp folder, begun anew by each start), so a
' run can read what the program asked AutoCAD to do.
Imports System.Globalization
Imports System.Runtime.InteropServices

<ProgId("AutoCAD.Application")>
Public Class AcadApplication

    Public Shared ReadOnly RecordFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "AutoCAD.Application.log")

    Public Property Visible As Boolean
    Public ReadOnly Property Version As String = "17.1"
    Public ReadOnly Property Caption As String = "AutoCAD 2008 - [Drawing1.dwg]"
    Public ReadOnly Property ActiveDocument As New AcadDocument

    Public Sub New()
        IO.File.WriteAllText(RecordFile, "")
    End Sub

    Friend Shared Sub Record(ByVal line As String)
        IO.File.AppendAllText(RecordFile, line & Environment.NewLine)
    End Sub

    Friend Shared Function PointText(ByVal p As Object) As String
        Return String.Format(CultureInfo.InvariantCulture, "{0},{1},{2}", p(0), p(1), p(2))
    End Function

    Public Sub ZoomWindow(ByVal LowerLeft As Object, ByVal UpperRight As Object)
        Record("ZoomWindow " & PointText(LowerLeft) & " " & PointText(UpperRight))
    End Sub

    Public Sub ZoomPrevious()
        Record("ZoomPrevious")
    End Sub

End Class

''' <summary>
''' The version-dependent ProgId, which the registration names as AutoCAD.Application's CurVer.
''' </summary>
<ProgId("AutoCAD.Application.17")>
Public Class AcadApplication17
    Inherits AcadApplication
End Class

Public Class AcadDocument

    Public ReadOnly Property ModelSpace As New AcadModelSpace
    Public ReadOnly Property Blocks As New AcadBlocks
    Public ReadOnly Property SelectionSets As New AcadSelectionSets
    Public ReadOnly Property Utility As New AcadUtility

    Public Sub New()
        ModelSpace.Document = Me
        SelectionSets.Document = Me
    End Sub

    Public Sub SendCommand(ByVal Command As String)
        AcadApplication.Record("SendCommand " & Command.TrimEnd(ChrW(13)))
    End Sub

End Class

Public Class AcadModelSpace
    Implements IEnumerable

    Friend Document As AcadDocument
    Friend ReadOnly Items As New List(Of AcadBlockReference)

    Public Function InsertBlock(ByVal InsertionPoint As Object, ByVal Name As String, ByVal Xscale As Double,
                                ByVal Yscale As Double, ByVal ZScale As Double, ByVal Rotation As Double) As AcadBlockReference
        Dim ref As New AcadBlockReference With {.Owner = Me, .Name = Name, .InsertionPoint = InsertionPoint, .XScaleFactor = Xscale,
                                                .YScaleFactor = Yscale, .ZScaleFactor = ZScale, .Rotation = Rotation}
        Document.Blocks.Define(Name)
        Items.Add(ref)
        AcadApplication.Record(String.Format(CultureInfo.InvariantCulture, "InsertBlock {0} at {1} scale {2},{3},{4} rotation {5}",
                                             Name, AcadApplication.PointText(InsertionPoint), Xscale, Yscale, ZScale, Rotation))
        Return ref
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Items.ToArray().GetEnumerator()
    End Function

End Class

Public Class AcadBlockReference

    Friend Owner As AcadModelSpace
    Public Property Name As String
    Public Property InsertionPoint As Object
    Public Property Rotation As Double
    Public Property XScaleFactor As Double
    Public Property YScaleFactor As Double
    Public Property ZScaleFactor As Double

    ''' <summary>
    ''' Blocks here carry no attributes.
    ''' </summary>
    Public Function GetAttributes() As Object
        Return New Object() {}
    End Function

    Public Sub [Erase]()
        Owner.Items.Remove(Me)
        AcadApplication.Record("Erase " & Name)
    End Sub

End Class

Public Class AcadBlock
    Public Property Name As String
End Class

''' <summary>
''' The drawing's block definitions: a block is defined by its first insert.
''' </summary>
Public Class AcadBlocks
    Implements IEnumerable

    Private ReadOnly Items As New List(Of AcadBlock)

    Friend Sub Define(ByVal Name As String)
        If Items.Find(Function(b) b.Name = Name) Is Nothing Then Items.Add(New AcadBlock With {.Name = Name})
    End Sub

    Public Function Item(ByVal Index As Object) As AcadBlock
        Dim found = Items.Find(Function(b) String.Equals(b.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
        If found Is Nothing Then Throw New ArgumentException("Key not found: " & CStr(Index))
        Return found
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Items.ToArray().GetEnumerator()
    End Function

End Class

Public Class AcadSelectionSets
    Implements IEnumerable

    Friend Document As AcadDocument
    Friend ReadOnly Items As New List(Of AcadSelectionSet)

    Public Function Add(ByVal Name As String) As AcadSelectionSet
        Dim ss As New AcadSelectionSet With {.Owner = Me, .Name = Name}
        Items.Add(ss)
        Return ss
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Items.ToArray().GetEnumerator()
    End Function

End Class

''' <summary>
''' With no one to pick on screen, SelectOnScreen selects every block reference in model space.
''' </summary>
Public Class AcadSelectionSet
    Implements IEnumerable

    Friend Owner As AcadSelectionSets
    Private ReadOnly Items As New List(Of AcadBlockReference)
    Public Property Name As String

    Public ReadOnly Property Count As Integer
        Get
            Return Items.Count
        End Get
    End Property

    Public Sub SelectOnScreen()
        Items.Clear()
        Items.AddRange(Owner.Document.ModelSpace.Items)
        AcadApplication.Record("SelectOnScreen " & Items.Count)
    End Sub

    Public Sub Delete()
        Owner.Items.Remove(Me)
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Items.ToArray().GetEnumerator()
    End Function

End Class

''' <summary>
''' With no one to pick a point, GetPoint answers the drawing's origin.
''' </summary>
Public Class AcadUtility

    Public Function GetPoint(Optional ByVal Point As Object = Nothing, Optional ByVal Prompt As Object = Nothing) As Object
        AcadApplication.Record("GetPoint " & If(CStr(Prompt), "").Trim())
        Return New Double() {0, 0, 0}
    End Function

End Class
