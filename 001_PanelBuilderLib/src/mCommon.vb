Option Strict Off
Option Explicit On 
Module mCommon
	''' <summary>
	''' This always returns True. On Error Resume Next skips any failing Quit or release, so every
	''' later step still runs.
	''' </summary>
	Public Function EndTheProgram() As Boolean
		On Error Resume Next
		If (Not cPnl Is Nothing) Then cPnl = Nothing
		If (Not xlAPP Is Nothing) Then
			' Quit runs while the references are still valid. They are released only after that.
			xlAPP.Quit()
			' The sheet and the book are released before the application that owns them. If one is
			' Nothing the call fails, and that failure is skipped.
			System.Runtime.InteropServices.Marshal.ReleaseComObject(XlSheet)
			System.Runtime.InteropServices.Marshal.ReleaseComObject(XlBOok)
			System.Runtime.InteropServices.Marshal.ReleaseComObject(xlAPP)
			xlAPP = Nothing
			XlBOok = Nothing
			XlSheet = Nothing
		End If
		If (Not wdApp Is Nothing) Then
			wdApp.Quit()
			System.Runtime.InteropServices.Marshal.ReleaseComObject(wdDoc)
			System.Runtime.InteropServices.Marshal.ReleaseComObject(wdDocRng)
			System.Runtime.InteropServices.Marshal.ReleaseComObject(wdApp)
			wdApp = Nothing
			wdDoc = Nothing
			wdDocRng = Nothing
		End If
		' This forces a collection so that wrappers no longer referenced can be finalized.
		GC.Collect()
		EndTheProgram = True
	End Function
	
    Public Function GetMyDocumentsDir() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    End Function

    ' Procedure, UpdateCombobox
    ' This function will sort if the value put into the combobox is new or a previous value
    ' If its new, it will add it to the Combobox list, if not it will ignore it.
    Public Sub UpdateCombobox(ByVal cbo As ComboBox)
        ' FindStringExact ignores case, so "abc" is not added when "ABC" is already listed.
        Dim i As Integer
        Dim itemExists As Boolean
        Dim strComboboxTextValue As String
        ' This will get the value inside of the text box portion of the Combobox
        strComboboxTextValue = cbo.Text

        ' Now compare it against the list of items in the combo box
        i = cbo.FindStringExact(strComboboxTextValue)

        ' Did we find an instance of the new value?
        If i > -1 Then
            ' Yes, so set itemExists to true
            itemExists = True
        Else
            'No, so set itemExists to false
            itemExists = False
        End If

        ' Was it found already, if not then we must process as new, if 
        ' so then we will do nothing as we don't want duplicates
        If itemExists = False Then
            'It wasn't found, so lets add it to the combo box
            cbo.Items.Add(strComboboxTextValue)
        End If
    End Sub	
End Module
