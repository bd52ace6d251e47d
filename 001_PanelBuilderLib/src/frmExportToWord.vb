' Exports bitmaps of the checked panel types into a Word document through COM automation. The user
' either starts a new document (bntNew) or browses to an existing file (bntExist, bntOpen,
' BrowseWordFile, OpenExistingWordDoc); both paths go through GetWord, which reuses or starts
' wdApp. OK counts the checked items, and ExportToWordApp then resizes each checked bitmap by the
' cmbSize percentage and pastes it into Word's active document through the clipboard. The shared
' state is wdApp and wdDoc, DocName (kept equal to the trimmed txtDoc text), FilePath (the folder
' SaveDoc and OpenExistingWordDoc prefix to the name) and the PanelTypeDocument arrays.
Imports System.IO

Public Class frmExportToWord
    ''' <summary>
    ''' Number of checked list items, counted in bntOk_Click; zero stops the export before Word is
    ''' touched.
    ''' </summary>
    Dim selectedItem As Integer

    Public Sub New()
        InitializeComponent()
        ' Load is wired by hand here, so frmExportToWord_Load rebuilds the list every time the
        ' form loads.
        AddHandler Load, AddressOf frmExportToWord_Load
    End Sub

    Private Sub bntClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntClose.Click
        Me.Close()
    End Sub

    Private Sub bntOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntOpen.Click
        ' The wait cursor is reset by OpenExistingWordDoc on success, by the Else branch
        ' otherwise.
        Cursor = Cursors.WaitCursor
        If BrowseWordFile() Then
            OpenExistingWordDoc()
            bntOk.Focus()
            Application.DoEvents()
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub bntExist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntExist.Click
        ' bntNew disables bntOpen, so it is enabled again before its handler is called directly.
        bntOpen.Enabled = True
        bntOpen_Click(bntOpen, e)
    End Sub
    ''' <summary>
    ''' Folder part of the document path, ending with a separator, and set by BrowseWordFile or
    ''' CreateNewWordDocument.
    ''' </summary>
    Dim FilePath As String
    Private Function BrowseWordFile() As Boolean
        Dim myStream As Stream = Nothing
        Dim openFileDialog As New OpenFileDialog()
        With openFileDialog
            .Title = "Browse for Existing Document"
            .Filter = "All Microsoft Office Document Files (*.doc)|*.doc|All Files  (*.*)|*.*"
            .InitialDirectory = strTheProjectPath
            .DefaultExt = ".doc"
            If .ShowDialog() = DialogResult.OK Then
                Dim iPos As Integer
                Dim fn As String
                ' Example: for "C:\Proj\a.doc", InStrRev gives the 1-based position 8 of the last
                ' "\", Substring(8) gives "a.doc" and ToCharArray(0, 8) gives "C:\Proj\".
                iPos = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
                fn = .FileName.Substring(iPos)
                FilePath = New String(.FileName.ToCharArray(0, iPos))
                ' Picking the document already shown returns False, so the caller does not open it
                ' a second time.
                If fn = txtDoc.Text Then ' see if we are still on the same Word document.
                    Cursor = Cursors.Default
                    Return False
                End If
                Try
                    ' The stream only checks that the file can be opened; it is closed at once and
                    ' Word later opens the file by path.
                    myStream = .OpenFile()
                Catch ex As Exception
                    Application.DoEvents()
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Export to Word - Error")
                    Return False
                End Try
                If myStream IsNot Nothing Then
                    ' Setting txtDoc also updates DocName through txtDoc_TextChanged.
                    txtDoc.Text = fn
                    myStream.Close()
                End If
                Return True
            End If
        End With
        Return False
    End Function

    Private Sub bntOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntOk.Click
        Cursor = Cursors.WaitCursor
        ' DocName stays empty until a document has been created, opened or named in txtDoc.
        If DocName <> "" Then
            PreDocName = DocName
            selectedItem = 0
            With lstPanelTypes
                Dim i As Integer
                For i = 0 To .Items.Count - 1
                    If .GetItemChecked(i) Then
                        selectedItem += 1
                    End If
                Next
            End With
            If selectedItem = 0 Then
                MsgBox("No panel type was selected to export.", MsgBoxStyle.Information, "Export to Word")
                Cursor = Cursors.Default
                Exit Sub
            End If
            ExportToWordApp()
            Dim i2 As Integer
            ' Copies PanelTypeDocument_tmp back into PanelTypeDocument, so the resized bitmaps
            ' assigned during the export do not replace the stored ones.
            For i2 = 0 To TypeIndex - 1
                PanelTypeDocument(i2) = PanelTypeDocument_tmp(i2)
            Next
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub ExportToWordApp()
        Dim SizePercent As String
        Dim Num As Integer
        Dim PanelCheck As Integer
        Dim Num2 As Integer = lstPanelTypes.Items.Count - 1

        ' The last character is taken to be the "%" that cmbSize_LostFocus guarantees; "75%"
        ' becomes "75", and dividing by 100 gives 0.75, which is converted back to a string.
        SizePercent = New String(cmbSize.Text.ToCharArray(0, Len(cmbSize.Text) - 1))
        SizePercent = SizePercent / 100
        Try
            ' The export goes to whatever document is active in Word, and txtDoc is updated to
            ' that document's name.
            wdDoc = wdApp.ActiveDocument
            wdDocRng = wdDoc.Range
            txtDoc.Text = wdDoc.Name
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Word - Error")
            Cursor = Cursors.Default
            Exit Sub
        End Try
        For Num = 0 To Num2
            If lstPanelTypes.GetItemChecked(Num) Then
                PanelCheck += 1
                ' List index Num matches the PanelTypeDocument index because the list is filled in
                ' that order on load.
                PanelTypeDocument(Num) = cPnl.ResizedBitmap(SizePercent, PanelTypeDocument_tmp(Num))
                Clipboard.SetDataObject(PanelTypeDocument(Num))
                Try
                    ' "\EndOfSel" is Word's predefined bookmark for the end of the current
                    ' selection, so each image is pasted there.
                    wdDocRng = wdDoc.Bookmarks.Item("\EndOfSel").Range
                    wdDocRng.Paste()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Word - Error")
                    ' A failed paste ends the loop, and any remaining checked panels are not
                    ' exported.
                    Exit Sub
                End Try
            End If
        Next
        If PanelCheck = 0 Then
            MsgBox("Select a panel type to export.", MsgBoxStyle.Information, "Export to Word")
        End If
    End Sub

    Private Sub bntNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntNew.Click
        Cursor = Cursors.WaitCursor
        bntOpen.Enabled = False
        CreateNewWordDocument()
        bntOk.Focus()
        Application.DoEvents()
    End Sub

    Private Sub txtDoc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoc.TextChanged
        DocName = Trim(txtDoc.Text)
    End Sub

    Private Sub cmbSize_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSize.LostFocus
        ' Adds the percent sign that ExportToWordApp strips off, so "80" becomes "80%".
        If cmbSize.Text.IndexOf("%") = -1 Then
            cmbSize.Text = cmbSize.Text & "%"
        End If
        cmbSize.Text = Trim(cmbSize.Text)
        UpdateCombobox(cmbSize)
    End Sub

    Private Sub SaveDoc()
        ' String comparison; true for any non-empty name.
        If DocName > "" Then
            Cursor = Cursors.WaitCursor
            Dim FileName As String
            Try
                FileName = FilePath & DocName
                ' Word's prompts are suppressed while saving.
                wdApp.DisplayAlerts = Microsoft.Office.Interop.Word.WdAlertLevel.wdAlertsNone
                ' A file that already exists is saved in place with TopMost cleared during the
                ' save; otherwise the document is saved as FilePath & DocName.
                If System.IO.File.Exists(FileName) Then
                    TopMost = False
                    wdApp.Activedocument.Save()
                    Application.DoEvents()
                    TopMost = True
                Else
                    wdApp.ActiveDocument.Saveas(FileName)
                End If
                bntOk.Focus()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Export to Word - Error")
            End Try
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub bntSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntSave.Click
        SaveDoc()
    End Sub

    Private Sub frmExportToWord_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        lstPanelTypes.Items.Clear()
        ' Fills entries 0 to TypeIndex - 1 in the same order as the PanelTypeDocument arrays.
        For i As Integer = 0 To TypeIndex - 1
            lstPanelTypes.Items.Add(PanelTypeName(i))
        Next
        ' The current page starts selected and checked; CurrentPage must be below TypeIndex or
        ' these calls fail.
        lstPanelTypes.SetSelected(CurrentPage, True)
        lstPanelTypes.SetItemChecked(CurrentPage, True)
    End Sub

    ''' <summary>
    ''' Starts Word when it is not running yet, so both New and Open work on wdApp.
    ''' </summary>
    Private Function GetWord() As Boolean
        Try
            ' An existing wdApp is reused; otherwise Word is started by late-bound CreateObject.
            If wdApp Is Nothing Then wdApp = CreateObject("Word.Application")
            wdApp.Visible = True
            DetectWord = True
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Word - Error")
            Return False
        End Try
    End Function

    Private Sub CreateNewWordDocument()
        If GetWord() Then
            Try
                wdDoc = wdApp.Documents.Add()
                ' A new document is saved into the project folder under its own name.
                FilePath = strTheProjectPath & "\"
                ' Word's own name for the new document becomes DocName through txtDoc_TextChanged.
                txtDoc.Text = wdDoc.Name
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Word - Error")
            End Try
        End If
        ' Resets the wait cursor set by bntNew_Click, whether or not Word was reached.
        Cursor = Cursors.Default
    End Sub

    Private Sub OpenExistingWordDoc()
        If GetWord() Then
            Try
                ' BrowseWordFile has set FilePath and txtDoc to the file picked.
                wdDoc = wdApp.Documents.Open(FilePath & txtDoc.Text)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Word - Error")
            End Try
        End If
        ' Resets the wait cursor set by bntOpen_Click.
        Cursor = Cursors.Default
    End Sub

    Private Sub bntOk_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bntOk.MouseMove
        ' Errors, for example when wdApp is Nothing or no document is open, are ignored, so moving
        ' over OK just keeps txtDoc synced with Word's active document when it can.
        On Error Resume Next
        txtDoc.Text = wdApp.ActiveDocument.Name
    End Sub
End Class
