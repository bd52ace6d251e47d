' Builds a print preview for several panel types. LoadPrintPreview first stores the type and
' color-label counts. It then parses the caller's color text, legends, names, bitmaps and notes
' into shared arrays through the private Get helpers, copies and reorders each panel's option list
' with Swap, and shows frmPreview modally. TypeIndex and ColorLabelIndex must be set before any
' helper runs, because every helper sizes its arrays from them. DoPrint is separate and opens a
' print selection dialog only when the project folder holds files.
Option Strict Off
Option Explicit On

Imports System.IO
Imports Microsoft.Office.Interop

Public Class cPanelTypePreview

    Public Tile_Top_In(,,) As Integer

    Public Tile_Top_Out(,,) As Integer

    Public Color_Text_In(,,) As String

    Public Color_Text_Out(,,) As String

    Public Pages As Short

    Public bmpMultiType() As Bitmap

    Public FileName As String

    Private frm As New frmPreview

    ''' <summary>
    ''' Parallel per-item arrays for one panel's options; valid indexes run from 0 to ItemCount
    ''' inclusive, so each array holds ItemCount + 1 entries.
    ''' </summary>
    Public Structure PanelOptionPreviewType
        Public ItemCount As Integer
        Public Side() As String
        Public PN() As String
        Public OC() As String
        Public OD() As String
        Public UL() As String
        Public IndexLevel() As Integer

    End Structure

    'revision: 10.14.10, validation, add parameter, show color label, and formWidth
    Private Sub GetColorText(ByVal colorText As String, ByVal colorTextLabelTop As String)

        Dim strTemp(1) As String
        Dim strArray() As String
        Dim strColorText() As String
        Dim strArrayTop() As String
        Dim loop1 As Integer
        Dim loop2 As Integer
        Dim l1, k1 As Integer
        Dim strTemp1(1) As String

        ' colorText is split on ';' into one entry per panel type, each entry on '|' into an
        ' outside part (0) and an inside part (1), and each part on ',' into labels;
        ' colorTextLabelTop must use the same layout. For example, with TypeIndex 2 and
        ' "R,G|B;W|K", type 0 gets outside labels R and G and inside label B.
        ReDim strArray(TypeIndex - 1)
        ReDim strColorText(TypeIndex - 1)
        'revision
        ReDim mDeclare.OutsideColorTextLabel(TypeIndex - 1, 1, ColorLabelIndex)
        ReDim mDeclare.OutsideColorTextTop(TypeIndex - 1, 1, ColorLabelIndex)
        ReDim mDeclare.InsideColorTextLabel(TypeIndex - 1, 1, ColorLabelIndex)
        ReDim mDeclare.InsideColorTextTop(TypeIndex - 1, 1, ColorLabelIndex)

        Dim k2 As Integer
        Dim strArrayOut() As String
        Dim strArrayIn() As String
        Dim strArrayOutTop() As String
        Dim strArrayInTop() As String
        Dim k3 As Integer

        ' With several types, both split results need at least TypeIndex entries; without a ';',
        ' only slot 0 is filled (loop1 is still 0 here), which matches the single-type case.
        If InStr(colorText, ";") > 0 Then
            strArrayOut = Split(colorText, ";")
            strArrayOutTop = Split(colorTextLabelTop, ";")
            For k3 = 0 To TypeIndex - 1
                strArray(k3) = strArrayOut(k3)
                strColorText(k3) = strArrayOutTop(k3)
            Next
        Else
            strArray(loop1) = colorText
            strColorText(loop1) = colorTextLabelTop
        End If


        For k3 = 0 To TypeIndex - 1

            strArrayIn = Split(strArray(k3), "|")
            strArrayInTop = Split(strColorText(k3), "|")

            For loop2 = 0 To 1

                ' Every type entry needs a '|' so that both index 0 and index 1 exist; an entry
                ' without an inside part throws.
                strTemp(loop2) = strArrayIn(loop2)
                strTemp1(loop2) = strArrayInTop(loop2)

                Dim strArrayInOrOut() As String
                Dim strArrayInOrOutTop() As String

                strArrayInOrOut = Split(strTemp(loop2), ",")
                ' The top list needs at least as many comma items as the label list, or indexing
                ' it in the loops below throws.
                strArrayInOrOutTop = Split(strArrayInTop(loop2), ",")

                l1 = strArrayInOrOut.GetLowerBound(0)
                k2 = strArrayInOrOut.GetUpperBound(0)

                If loop2 = 0 Then
                    For k1 = l1 To k2
                        ' Outside values go only to slot [type, 0, n] and inside values only to
                        ' [type, 1, n].
                        mDeclare.OutsideColorTextLabel(k3, loop2, k1) = strArrayInOrOut(k1)
                        mDeclare.OutsideColorTextTop(k3, loop2, k1) = strArrayInOrOutTop(k1)
                    Next
                Else
                    For k1 = l1 To k2
                        mDeclare.InsideColorTextLabel(k3, loop2, k1) = strArrayInOrOut(k1)
                        mDeclare.InsideColorTextTop(k3, loop2, k1) = strArrayInOrOutTop(k1)
                    Next
                End If
            Next
        Next
    End Sub

    Private Sub GetNotes(ByVal sNote(,) As String)

        Dim i As Integer
        Dim j As Integer

        ' Copies three note columns (0 to 2) per type, so sNote needs at least TypeIndex rows and
        ' three columns.
        ReDim Notes(TypeIndex - 1, 2)

        For i = 0 To TypeIndex - 1
            For j = 0 To 2
                Notes(i, j) = sNote(i, j)
            Next
        Next

    End Sub

    Private Sub GetColorLegend(ByVal fabColorLabel(,) As String)

        Dim i As Integer
        Dim j As Integer
        Dim colorLegendArray() As String
        Dim colorLegend(TypeIndex - 1, 1) As String

        ' Each fabColorLabel cell is a comma list, and column j keeps only item j: a cell (0, 1)
        ' holding "Blue,Gray" gives "Gray". A column-1 cell without a comma throws.
        ReDim Fabric_Color_Legend(TypeIndex - 1, 1)

        For i = 0 To TypeIndex - 1
            For j = 0 To 1
                colorLegend(i, j) = fabColorLabel(i, j)
            Next
        Next

        For i = 0 To TypeIndex - 1
            For j = 0 To 1
                colorLegendArray = Split(colorLegend(i, j), ",")
                Fabric_Color_Legend(i, j) = colorLegendArray(j)
            Next
        Next

    End Sub

    Private Sub GetTypesBitmap(ByVal bmpTypes() As Bitmap)

        Dim loop1 As Integer

        ' Both arrays receive the same Bitmap references, not copies, so a change to one bitmap
        ' shows in both entries.
        For loop1 = 0 To TypeIndex - 1
            PanelTypeDocument(loop1) = bmpTypes(loop1)
            PanelTypeDocument_tmp(loop1) = bmpTypes(loop1)
        Next

    End Sub

    'revision
    Public Function LoadPrintPreview( _
        ByVal bmpTypes() As Bitmap, _
        ByVal colorTop As String, _
        ByVal colorText As String, _
        ByVal prjName() As String, _
        ByVal fabColorLegend(,) As String, _
        ByVal frmHeight As Integer, _
        ByVal bmpSurface As Bitmap, _
        ByVal note(,) As String, _
        ByVal color_Label_Index As Integer, _
        ByVal pnlIndex As Integer, _
        ByVal typeDescription() As String, _
        ByVal OptionView() As PanelOptionPreviewType, _
        Optional ByVal frmWidth As Integer = 525, _
        Optional ByVal showColorLbl As Boolean = True) As Boolean

        Dim k As Integer
        Dim maxItemCount As Integer
        Dim i As Integer
        Dim cnt As Integer

        'Set Preview Form Height
        ColorLabelIndex = color_Label_Index
        ' TypeIndex and ColorLabelIndex drive every ReDim in the helpers below, so they must be
        ' set before any Get call.
        TypeIndex = pnlIndex

        ReDim PanelTypeDocument(TypeIndex - 1)
        ReDim PanelTypeDocument_tmp(TypeIndex - 1)
        ReDim OptionGridRows(TypeIndex - 1)
        ReDim OptionGridColWidth(TypeIndex - 1, 5)

        ' A single form instance is reused across calls; a new one is created only after the old
        ' one has been disposed.
        If frm.IsDisposed Then frm = New frmPreview

        With frm
            FormPreviewHeight = frmHeight

            '*** Set Preview Form Width (9.22.10)
            FormPreviewWidth = frmWidth

            'get surface image (2.23.11)
            .pnlSurface.BackgroundImage = bmpSurface
            surfaceImage = bmpSurface

            'vadidation (2/24/11)
            .SetControlArray(showColorLbl)

            GetColorText(colorText, colorTop)
            GetColorLegend(fabColorLegend)
            GetProjectTypeNames(prjName)
            GetTypesBitmap(bmpTypes)
            GetNotes(note)

            '*** panel Option for print preview
            For k = 0 To TypeIndex - 1

                ' Each panel's entry grows by one through ReDim Preserve. The item loop copies
                ' indexes 0 to ItemCount inclusive, so each OptionView(k) array must hold
                ' ItemCount + 1 entries.
                ReDim Preserve PanelOptionsView(k)
                PanelOptionsView(k).ItemCount = OptionView(k).ItemCount

                'Get the Maximum Number of Items per panel
                If maxItemCount < PanelOptionsView(k).ItemCount Then
                    ' Keeps the largest ItemCount, which later sizes the item dimension of
                    ' OptionGridData and OptionGridRowHeight; counts of 3, 7 and 5 give 7, which
                    ' allows item indexes 0 to 7.
                    maxItemCount = PanelOptionsView(k).ItemCount
                End If

                For i = 0 To PanelOptionsView(k).ItemCount

                    ReDim Preserve PanelOptionsView(k).OC(i)
                    ReDim Preserve PanelOptionsView(k).Side(i)
                    ReDim Preserve PanelOptionsView(k).OD(i)
                    ReDim Preserve PanelOptionsView(k).PN(i)
                    ReDim Preserve PanelOptionsView(k).UL(i)
                    ReDim Preserve PanelOptionsView(k).IndexLevel(i)

                    PanelOptionsView(k).OC(i) = OptionView(k).OC(i)
                    PanelOptionsView(k).OD(i) = OptionView(k).OD(i)
                    PanelOptionsView(k).PN(i) = OptionView(k).PN(i)
                    PanelOptionsView(k).UL(i) = OptionView(k).UL(i)
                    PanelOptionsView(k).Side(i) = OptionView(k).Side(i)
                    PanelOptionsView(k).IndexLevel(i) = OptionView(k).IndexLevel(i)

                Next

                Swap(k)

            Next

            ReDim OptionGridData(TypeIndex - 1, 5, maxItemCount)
            ReDim OptionGridRowHeight(TypeIndex - 1, maxItemCount)
            ReDim PanelTypeDescription(TypeIndex - 1)

            For cnt = 0 To TypeIndex - 1
                PanelTypeDescription(cnt) = typeDescription(cnt)
            Next

            ' Blocks until the preview closes, and only then is AutoCADError checked to decide
            ' whether the load reports failure.
            .ShowDialog()

            If AutoCADError Then
                .Visible = False
                .Close()
                Return False
            End If
        End With

        Return True

    End Function

    ''' <summary>
    ''' Sorts one panel's items in two bubble passes and swaps all six parallel arrays together, so
    ''' each item stays whole. The first pass orders items by IndexLevel, highest first. The outer
    ''' loop runs ItemCount + 1 times, which is enough passes for a full sort.
    ''' </summary>
    Private Sub Swap(ByVal m As Integer)

        Dim i As Integer
        Dim j As Integer
        Dim tmp_OC As String
        Dim tmp_Side As String
        Dim tmp_OD As String
        Dim tmp_PN As String
        Dim tmp_UL As String
        Dim tmp_IL As Integer

        'Order By Parent
        For i = 0 To PanelOptionsView(m).ItemCount
            For j = 0 To PanelOptionsView(m).ItemCount - 1
                If PanelOptionsView(m).IndexLevel(j) < PanelOptionsView(m).IndexLevel(j + 1) Then
                    tmp_OC = PanelOptionsView(m).OC(j)
                    PanelOptionsView(m).OC(j) = PanelOptionsView(m).OC(j + 1)
                    PanelOptionsView(m).OC(j + 1) = tmp_OC
                    tmp_OD = PanelOptionsView(m).OD(j)
                    PanelOptionsView(m).OD(j) = PanelOptionsView(m).OD(j + 1)
                    PanelOptionsView(m).OD(j + 1) = tmp_OD
                    tmp_PN = PanelOptionsView(m).PN(j)
                    PanelOptionsView(m).PN(j) = PanelOptionsView(m).PN(j + 1)
                    PanelOptionsView(m).PN(j + 1) = tmp_PN
                    tmp_UL = PanelOptionsView(m).UL(j)
                    PanelOptionsView(m).UL(j) = PanelOptionsView(m).UL(j + 1)
                    PanelOptionsView(m).UL(j + 1) = tmp_UL
                    tmp_Side = PanelOptionsView(m).Side(j)
                    PanelOptionsView(m).Side(j) = PanelOptionsView(m).Side(j + 1)
                    PanelOptionsView(m).Side(j + 1) = tmp_Side
                    tmp_IL = PanelOptionsView(m).IndexLevel(j)
                    PanelOptionsView(m).IndexLevel(j) = PanelOptionsView(m).IndexLevel(j + 1)
                    PanelOptionsView(m).IndexLevel(j + 1) = tmp_IL
                End If
            Next
        Next

        ' The second pass orders items by Side length, shortest first, and swaps only on a
        ' strictly longer length, so equal lengths keep their level order. For example, (3,"In"),
        ' (2,"Out"), (1,"In") become (3,"In"), (1,"In"), (2,"Out"). A Nothing Side entry throws
        ' here.
        For i = 0 To PanelOptionsView(m).ItemCount
            For j = 0 To PanelOptionsView(m).ItemCount - 1
                If PanelOptionsView(m).Side(j).Length > _
                PanelOptionsView(m).Side(j + 1).Length Then
                    tmp_OC = PanelOptionsView(m).OC(j)
                    PanelOptionsView(m).OC(j) = PanelOptionsView(m).OC(j + 1)
                    PanelOptionsView(m).OC(j + 1) = tmp_OC
                    tmp_OD = PanelOptionsView(m).OD(j)
                    PanelOptionsView(m).OD(j) = PanelOptionsView(m).OD(j + 1)
                    PanelOptionsView(m).OD(j + 1) = tmp_OD
                    tmp_PN = PanelOptionsView(m).PN(j)
                    PanelOptionsView(m).PN(j) = PanelOptionsView(m).PN(j + 1)
                    PanelOptionsView(m).PN(j + 1) = tmp_PN
                    tmp_UL = PanelOptionsView(m).UL(j)
                    PanelOptionsView(m).UL(j) = PanelOptionsView(m).UL(j + 1)
                    PanelOptionsView(m).UL(j + 1) = tmp_UL
                    tmp_Side = PanelOptionsView(m).Side(j)
                    PanelOptionsView(m).Side(j) = PanelOptionsView(m).Side(j + 1)
                    PanelOptionsView(m).Side(j + 1) = tmp_Side
                    tmp_IL = PanelOptionsView(m).IndexLevel(j)
                    PanelOptionsView(m).IndexLevel(j) = PanelOptionsView(m).IndexLevel(j + 1)
                    PanelOptionsView(m).IndexLevel(j + 1) = tmp_IL
                End If
            Next
        Next

    End Sub

    Private Sub GetProjectTypeNames(ByVal prj_Name() As String)

        Dim k As Integer
        Dim iPos As Integer
        Dim tmp As String = ""

        Dim panel_Name() As String
        ReDim panel_Name(TypeIndex - 1)
        ReDim PanelTypeName(TypeIndex - 1)

        For k = 0 To TypeIndex - 1
            panel_Name(k) = prj_Name(k)
        Next

        For k = 0 To TypeIndex - 1

            ' Keeps the text after the last backslash and drops its last four characters. InStrRev
            ' gives a 1-based position, which, used as a 0-based start, begins just after the
            ' backslash. For "Jobs\TypeA.dwg" (14 characters), iPos is 5, the 9 characters from
            ' index 5 are "TypeA.dwg", and trimming four gives "TypeA". With no backslash, iPos is
            ' 0 and the whole name is kept.
            iPos = InStrRev(panel_Name(k), "\")

            If (iPos > -1) Then
                tmp = New String(panel_Name(k).ToCharArray(iPos, (Len(panel_Name(k)) - iPos)))
            End If
            ' A name shorter than four characters gives a negative length, and ToCharArray throws.
            PanelTypeName(k) = New String(tmp.ToCharArray(0, (Len(tmp) - 4)))
        Next

    End Sub

    Public Function DoPrint() As Boolean
        ' GetFiles lists files only, not subfolders, and throws if strTheProjectPath does not
        ' exist. With at least one file, the selection dialog is shown and then disposed by Using;
        ' otherwise the method beeps. In both cases bPrint is returned as it stands.
        Dim dir() As String = IO.Directory.GetFiles(strTheProjectPath)
        If dir.Length > 0 Then
            Using myPrint As New frmPrintSelection
                myPrint.ShowDialog()
            End Using
        Else
            Beep()
        End If
        Return bPrint
    End Function

End Class
