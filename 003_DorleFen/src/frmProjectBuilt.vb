Option Strict Off
Option Explicit On

Public Class frmProjectBuilt

    ''' <summary>
    ''' This holds the width text last selected, or "" when there is none.
    ''' </summary>
    Private LastWidthSelected As String
    ''' <summary>
    ''' True when the form is closed by Place or Design, which keeps the placement file.
    ''' </summary>
    Private DesignPlace As Boolean

#Region "My Form Stuff"
    ''' <summary>
    ''' Clears the shared selection state, so the next opening starts with no type or image.
    ''' </summary>
    Private Sub frmBuilt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not bmpPanelType Is Nothing Then bmpPanelType.Dispose()
        bmpPanelType = Nothing
        picPanelType.Image = Nothing
        strPanelTypeName = ""
        CurrentSelectedType = ""
        bStart = False
        ' Close, Place and Design all end here. Only Close leaves DesignPlace False, so the
        ' written placement file is deleted only when the user closes without placing or
        ' designing.
        If DesignPlace = False Then System.IO.File.Delete(sTempFilePath)
    End Sub

    Private Sub frmBuilt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        lstTypesBuilt.ClearSelected()
    End Sub

    Private Sub frmBuilt_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Any later relative file access resolves against the 3DSYM folder. A blank or missing
        ' folder is ignored.
        On Error Resume Next
        ChDir(strThe3DSym_Dir)
    End Sub

    Private Sub frmBuilt_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Errors are ignored here, so an empty width list leaves LastWidthSelected unchanged
        ' instead of raising.
        On Error Resume Next
        If lstTypeWidths.Items.Count >= 0 Then
            If LastWidthSelected = "" Then LastWidthSelected = lstTypeWidths.Items(0)
        End If
    End Sub

    Private Sub frmBuilt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strTheProjectPath = INI_Read(inifileName, "Project Path", strPathINI, "")
        strTheProjectName = INI_Read(inifileName, "Project Name", strPathINI, "")

        ' ChDir fails when the saved project folder no longer exists. The blanks are then written
        ' back to the INI, so the next start does not retry the same path.
        Try
            If strTheProjectPath = "" Then
                ChDir(myDocument)
            Else
                ChDir(strTheProjectPath)
            End If
        Catch ex As Exception
            strTheProjectName = ""
            strTheProjectPath = ""
            strThe3DSym_Dir = ""
            strTheDrawings_Dir = ""
            strTheSIFFiles_Dir = ""

            INI_Write(inifileName, "Project Path", strTheProjectPath, strPathINI)
            INI_Write(inifileName, "Project Name", strTheProjectName, strPathINI)
        End Try

        ' For example, project path "C:\Jobs\Office.prj" gives "C:\Jobs\Office.prj\3DSYM". After
        ' the reset above, the path is empty, and this yields just "\3DSYM".
        strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
        strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
        strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"

        lstTypeWidths.Items.Clear()
        lstTypeWidths.Refresh()

        Dim i As Integer

        'Reset the Types and Widths list boxes
        With Me.lstTypesBuilt
            Dim strTemp As String
            'Get the panel type to display only panel built routes in (2D typs use Routes)
            'Dir$ only grabs one at a time...
            .Items.Clear()
            .Refresh()

            strTemp = Dir(strThe3DSym_Dir & "\*.msb")       'Get the first file name
            ' Dir() with no pattern continues the last pattern search. Any Dir call made with a
            ' new pattern while this loop runs restarts the enumeration. DoEvents lets handlers
            ' run, and the list's MouseDown handler calls Dir.
            Do While strTemp <> Nothing
                .Items.Add(strTemp)             'Add that file name to the combobox
                strTemp = Dir()                 'Get next file name
                System.Windows.Forms.Application.DoEvents() 'Allow the form to remain active
            Loop

            'Highlight the latest panel type built by catching the message from the panel builder
            HightlightPanelTypeList(lstTypesBuilt, ".msb", strPanelTypeName)
            If strPanelTypeName > "" Then
                UpdatePanelWidthList(strPanelTypeName & ".msb")
                If lstTypeWidths.Items.Count > 0 Then lstTypeWidths.SetSelected(0, True)
            End If
        End With

        'Show the proper type bitmap
        DisplayPanelTypeBitmap()

        'Find the width just selected in the last closing
        With lstTypeWidths
            If .Items.Count > 0 Then
                For i = 0 To .Items.Count - 1
                    If CStr(.Items(i)) = LastWidthSelected Then
                        .SetSelected(i, True)
                        Exit For
                    End If
                Next i
            End If
        End With

        lblProjectName.Text = strTheProjectName
    End Sub

    Private Sub lstTypesBuilt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstTypesBuilt.MouseDown
        Dim strFileLocation As String
        Dim strName As String = ""
        Dim iCount As Integer = 0
        Dim i As Integer
        Dim iMax As Integer = lstTypesBuilt.Items.Count
        ' IndexFromPoint returns -1 when the click lands below the last item.
        Dim iClickIndex As Integer = lstTypesBuilt.IndexFromPoint(e.X, e.Y)

        ' Items come from "*.msb", so each has a dot. The type is the text before the first dot,
        ' for example "Desk.msb" becomes "Desk".
        If Not lstTypesBuilt.SelectedItem Is Nothing Then
            CurrentSelectedType = lstTypesBuilt.SelectedItem.ToString
            CurrentSelectedType = CurrentSelectedType.Substring(0, CurrentSelectedType.IndexOf("."))
        Else
            CurrentSelectedType = ""
        End If

        If iClickIndex = -1 And lstTypesBuilt.SelectedIndex >= 0 Then
            'Clicked below the list, but something is selected, un-select all
            lstTypesBuilt.ClearSelected()

            'Clear the old width list
            lstTypeWidths.Items.Clear()
            picPanelType.Image = Nothing
            If Not bmpPanelType Is Nothing Then bmpPanelType.Dispose()
            bmpPanelType = Nothing
            Exit Sub
        End If

        'Get the number of selected panel, and identify the panel selected
        'Store the selection in the registry
        With lstTypesBuilt
            For i = 0 To iMax - 1
                If .GetSelected(i) Then
                    iCount = iCount + 1
                    ' Each selected index overwrites the last one, so with several selected the
                    ' highest index remains.
                    INI_Write("FileList", "List", i, strPathINI)
                    ' SelectedItem is the first selected item, which matches item i only because
                    ' exactly one item must be selected below.
                    strName = lstTypesBuilt.SelectedItem
                End If
            Next i
        End With

        ' Zero or several selections stop here, and the widths and preview stay as they were.
        If iCount <> 1 Then Exit Sub        'People, only click one at a time...

        'Load the selected panel and see what widths are available
        UpdatePanelWidthList(strName)
        ' Selecting the first width raises SelectedIndexChanged, which updates LastWidthSelected.
        If lstTypeWidths.Items.Count > 0 Then lstTypeWidths.SetSelected(0, True) 'Set the listbox cursor to first item
        strName = strName.Substring(0, strName.IndexOf("."))
        strFileLocation = strTheSIFFiles_Dir & "\" & strName & ".Jpeg"
        'Show the proper type bitmap
        picPanelType.Image = Nothing
        If Not bmpPanelType Is Nothing Then bmpPanelType.Dispose()
        If Dir(strFileLocation, FileAttribute.Normal) <> "" Then
            ' A Bitmap built from a path holds the file open until that Bitmap is disposed.
            ' Read through a file stream: the image library itself would take a path with '\'
            ' separators as one file name.
            Using fs As New IO.FileStream(strFileLocation, IO.FileMode.Open, IO.FileAccess.Read), img As Image = Image.FromStream(fs)
                bmpPanelType = New Bitmap(img)
            End Using
        Else
            bmpPanelType = Nothing
        End If
        DisplayPanelTypeBitmap()
    End Sub

#End Region

#Region "Project Utilities"

    ''' <summary>
    ''' Fills the width list with the unique "PW=" values of a .msb file in 3DSYM. For example, "PW=
    ''' 1200 " adds "1200". A missing file returns early and leaves the old widths listed.
    ''' </summary>
    Private Sub UpdatePanelWidthList(ByVal FileString As String)
        Dim strFilePath, strLine, ssTemp As String

        strFilePath = strThe3DSym_Dir & "\" & FileString

        If Not System.IO.File.Exists(strFilePath) Then Exit Sub

        'Load the selected panel and see what widths are available
        Dim intFile(0) As Integer
        ' FileOpen fails on file number 1 if it is still open, so it is closed first.
        intFile(0) = 1
        FileClose(intFile)                      'Make sure the file is closed

        Try
            FileOpen(1, strFilePath, OpenMode.Input) 'Open the file
            With lstTypeWidths
                .Items.Clear()                  'Clear the list box
                .BeginUpdate()                  'Don't display what we're doing...
                Do While Not EOF(1)
                    strLine = LineInput(1)      'Read a line
                    'If we find a panel width, put it in the listbox
                    If strLine > "" Then
                        If strLine.StartsWith("PW=", StringComparison.Ordinal) Then     'Does it contain a width data???
                            ssTemp = Trim(strLine.Substring(3))     'Just get the width data
                            ' This keeps the first occurrence of each width and skips repeats.
                            If OnList(ssTemp) = False Then .Items.Add(ssTemp)
                        End If
                    End If
                Loop
                .EndUpdate()                    'Get it on the screen already!!!
            End With
            System.Windows.Forms.Application.DoEvents()

            'Make sure the file is closed
            intFile(0) = 1
            FileClose(intFile)
        Catch
            'give the problem text
            MsgBox("Error number: " & Err.Number & Chr(13) & "Error Description: " & Err.Description, MsgBoxStyle.Exclamation, "ProjectPanel - Error")
        End Try
    End Sub

    Private Sub DisplayPanelTypeBitmap()
        'Display the bitmap for the selected panel
        If CurrentSelectedType = Nothing Or bmpPanelType Is Nothing Then Exit Sub
        With picPanelType
            pnlPicContainer.AutoScroll = False
            .Image = Nothing            'Clear the Picture
            ' This is the largest size that fits inside the 238 by 210 container at offset 4,5. A
            ' larger bitmap switches to AutoSize with scrolling, and a smaller one is centred.
            .Size = New Size(222, 198)  'Set size at Max size
            .Location = New Point(4, 5)
            If bmpPanelType.Height > .Height Or bmpPanelType.Width > .Width Then
                'Picture is too big
                pnlPicContainer.AutoScroll = True
                .SizeMode = PictureBoxSizeMode.AutoSize
            Else
                .SizeMode = PictureBoxSizeMode.CenterImage
            End If

            picPanelType.Image = bmpPanelType
        End With
    End Sub

    ''' <summary>
    ''' Returns True when sEntry is already in the width list and False otherwise, including when
    ''' the list is empty.
    ''' </summary>
    Private Function OnList(ByRef sEntry As String) As Boolean
        Dim i As Integer
        With lstTypeWidths
            For i = 0 To .Items.Count - 1
                If CStr(.Items(i)) = sEntry Then
                    OnList = True
                    Exit For
                End If
            Next i
        End With
        Return OnList
    End Function

    Private Function CheckTheProjectFolders(ByRef FolderPathToCheck As String) As Boolean
        'Check if the selected folder is an existing project folder
        '   a ".PRJ" folder that already exists can not be made again
        'Results - True  = Project folder already exists
        '          False = Folder is not a project folder OR did not exist

        Dim strTemp As String

        ' The name must end in ".PRJ", so anything shorter than four characters cannot qualify.
        If Len(FolderPathToCheck) < 4 Then Return False 'Too short to be a project folder

        ' The last four characters are upper-cased, so "Office.prj" and "Office.PRJ" both match.
        strTemp = UCase(FolderPathToCheck.Substring(Len(FolderPathToCheck) - 4, 4))
        If strTemp <> ".PRJ" Then Return False 'Folder selected was not a project folder

        ' Existence is tested by creating the folder. Only an error 75 from MkDir is caught, and
        ' any other error goes to the caller.
        Try
            'First try and make the folders
            MkDir(FolderPathToCheck)
            MkDir(FolderPathToCheck & "\3DSYM")
            MkDir(FolderPathToCheck & "\DRAWINGS")
            MkDir(FolderPathToCheck & "\SIFFILES")
        Catch When Err.Number = 75  '75=AlreadyExists
            Return True
        End Try

        'Second try and delete the folders
        RmDir(FolderPathToCheck)
        RmDir(FolderPathToCheck & "\3DSYM")
        RmDir(FolderPathToCheck & "\DRAWINGS")
        RmDir(FolderPathToCheck & "\SIFFILES")
        Return False
    End Function

    ''' <summary>
    ''' Returns "" when the dialog is cancelled, and callers treat "" as cancel.
    ''' </summary>
    Private Function BrowseForProjectFolder(ByVal Desc As String, ByVal SelectPath As String) As String
        With FolderBrowser
            Dim fbResult As DialogResult
            .Description = Desc
            .SelectedPath = SelectPath
            fbResult = FolderBrowser.ShowDialog()
            ' The callers split the path at "\", so it comes back with that separator.
            If fbResult = DialogResult.OK Then Return .SelectedPath.Replace(IO.Path.DirectorySeparatorChar, "\"c)
        End With
        Return ""
    End Function

    ''' <summary>
    ''' Requires strTheProjectPath and strTheProjectName to be set. An existing folder clears both.
    ''' Any other failure returns False with the new values still set but not saved to the INI.
    ''' </summary>
    Private Function CreateTheProjectFolders() As Boolean
        Try
            'First try and make the folders
            MkDir(strTheProjectPath)
            MkDir(strTheProjectPath & "\3DSYM")
            MkDir(strTheProjectPath & "\DRAWINGS")
            MkDir(strTheProjectPath & "\SIFFILES")
        Catch When Err.Number = 75  '75=AlreadyExists
            MsgBox("The Project  " & Chr(34) & strTheProjectName & Chr(34) & "  already exist." & vbCr & vbCr & _
                     "Please pick a location to place your new project that does not already contain a project," & _
                        " or select a different project name.", MsgBoxStyle.Exclamation, "  Invalid Project Location")
            strTheProjectName = ""
            strTheProjectPath = ""
            lblProjectName.Text = strTheProjectName
            Return False
        Catch ex As Exception
            MsgBox(Err.Source & " caused an error while trying to create your project." & vbCr & vbCr & _
                   "Error Number  =  " & Err.Number & vbCr & _
                   "Error Description  =  " & Err.Description & vbCr & vbCr & _
                   "Would you like to try to continue create the project?", MsgBoxStyle.Information)
            Return False
        End Try


        strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
        strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
        strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"


        ' Saving the path and name makes the next Load reopen this project.
        INI_Write(inifileName, "Project Path", strTheProjectPath, strPathINI)
        INI_Write(inifileName, "Project Name", strTheProjectName, strPathINI)

        Return True
    End Function

#End Region

#Region "Button Controls"
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        DesignPlace = False
        Me.Visible = False
        Me.Close()
    End Sub

    Private Sub cmdDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDesign.Click
        ' Paths are re-derived only while bStart is set. It is cleared before the builder opens,
        ' and again on FormClosed.
        If bStart = True Then
            If strTheProjectPath = "" Or strTheProjectName = "" Then
                MsgBox("There is currently no project selected to work on." & vbCr & _
                       "Click ""Open Projet"" to work on an existing project, or click ""New Project"" to create a new project.", _
                        MsgBoxStyle.Exclamation, "  No Project Selected")
                Exit Sub
            End If

            'A new process is started so,  make sure that all the project paths are correct and up to date
            strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
            strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
            strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"
        End If

        'Clear the bitmap
        If Not bmpPanelType Is Nothing Then bmpPanelType.Dispose()
        bmpPanelType = Nothing
        picPanelType.Image = Nothing

        DesignPlace = True

        ' Close does not end this handler, so the builder opens modally after this form has
        ' closed.
        Me.Visible = False              'make form invisible
        Me.Close()

        bStart = False
        ' The designer is 005's and works on 005's globals, so the chosen project is handed over.
        ObtaTec.mDeclare.strTheProjectName = strTheProjectName
        ObtaTec.mDeclare.strTheProjectPath = strTheProjectPath
        ObtaTec.mDeclare.strThe3DSym_Dir = strThe3DSym_Dir
        ObtaTec.mDeclare.strTheSIFFiles_Dir = strTheSIFFiles_Dir
        ObtaTec.mDeclare.strPathINI = strPathINI
        ObtaTec.mDeclare.cColor = cColor
        Dim MyForm As New frmPanelBuilder()
        MyForm.PlugIn = True
        MyForm.ShowDialog()
        ' Back to the plug-in's project manager, where Place writes the host's file.
        Dim frmBack As New frmProjectBuilt
        frmBack.ShowDialog()
    End Sub

#End Region

#Region "Menu Stuff"


    Private Sub Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim FindDir As Integer, answer As MsgBoxResult, FolderPath, strName, strPath, strFullPath As String
        If strTheProjectPath > "" Then
            FolderPath = BrowseForProjectFolder("Please locate project folder to open :" & vbCr & _
                                                "( Project folder name should end with "".PRJ"" )", strTheProjectPath)
        Else
            FolderPath = BrowseForProjectFolder("Please locate project folder to open :" & vbCr & _
                                                "( Project folder name should end with "".PRJ"" )", myDocument)
        End If

        'Check if the folder picked was a type of folder wanted
        If FolderPath = "" Then Exit Sub
        If CheckTheProjectFolders(FolderPath) = True Then
            ' For example, "C:\Jobs\Office.prj" gives FindDir 8, name "Office.prj" and location
            ' "C:\Jobs". The path rebuilt below equals the folder picked.
            FindDir = InStrRev(FolderPath, "\")                 'Find the folder name
            strName = Mid(FolderPath, FindDir + 1)              'Get the folder name from the path
            strPath = FolderPath.Substring(0, FindDir - 1)    'Get the full path without the folder name

            answer = MsgBox("The selected Project Location  =  " & strPath & vbCr & _
                            "The selected Project Name      =  " & strName & vbCr & vbCr _
                            & "Open this project ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "  Verify Information")
            If answer = MsgBoxResult.Yes Then
                strTheProjectName = strName
                strTheProjectPath = strPath & "\" & strTheProjectName
                strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
                strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
                strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"

                INI_Write(inifileName, "Project Path", strTheProjectPath, strPathINI)
                INI_Write(inifileName, "Project Name", strTheProjectName, strPathINI)
                lblProjectName.Text = strTheProjectName
            End If

            ' This runs on either answer. After No, the list below is refilled from the project
            ' that was already open.
            Call ClearAll()            'Clear any selections and named panels

            With Me.lstTypesBuilt
                'Reset list box here
                'Get the panel type to display only panel built routes in (2D typs use Routes)
                'Dir$ only grabs one at a time...
                .Items.Clear()
                .Refresh()
                strFullPath = Dir(strThe3DSym_Dir & "\*.msb")      'Get the first file name
                Do While strFullPath <> Nothing
                    .Items.Add(strFullPath)        'Add that file name to the listbox
                    strFullPath = Dir()                'Get next file name
                    System.Windows.Forms.Application.DoEvents() 'Allow the form to remain active
                Loop
            End With
        Else
            MsgBox("Invalid project folder was selected.  Can not open the project.", MsgBoxStyle.Exclamation, "  Invalid Folder Selected")
        End If
    End Sub

    Private Sub cmdProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProject.Click
        Dim strNewProjectName As String = "", iNewProjectNameLength As Integer
        Try
            Dim NewProjectPath As String = BrowseForProjectFolder("Please select a folder to put new project in :" & vbCr & _
                                                                "(Folder should NOT end with "".PRJ"" )", myDocument)
            'Check for the existing project names - project name not needed here
            If NewProjectPath = "" Then Exit Sub

            'Check for existence. IF above fails, the folder the user picked can NOT be used
            If UCase(NewProjectPath).EndsWith(".PRJ", StringComparison.Ordinal) Then
                If UCase(NewProjectPath.Substring(Math.Abs(Len(NewProjectPath) - 4), 4)) = ".PRJ" Then
                    MsgBox("Invalid folder was selected to locate the new project in." & vbCr & vbCr, MsgBoxStyle.Exclamation, _
                          "  Invalid Folder Selected")
                    Exit Sub
                End If
            Else
                Do While strNewProjectName = ""
                    ' This lets the input and message boxes appear above this form. It is set back
                    ' to True after the name loop.
                    TopMost = False

                    'Get the name of the new project by a input box
                    strNewProjectName = InputBox("Please enter the name of your new project :" & vbCr & vbCr & _
                                                 "(  i.e.  -  'My Project'  )" & vbCr & vbCr & _
                                                 "* NOTE - Project name length limit = 75 characters", "  Enter The Project Name", "My Project")

                    ' InputBox returns "" for Cancel as well as for an empty entry.
                    If strNewProjectName = "" Then
                        If MsgBox("Are you sure you do not want to create new project?", _
                                    MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Cancel Input New Project") = MsgBoxResult.Yes Then
                            strNewProjectName = ""          'Semaphore to end the process
                            TopMost = True
                            Exit Sub
                        Else
                            strNewProjectName = ""          'Semaphore to loop back
                        End If
                    End If

                    'Check if the ProjectName is too long
                    If Len(strNewProjectName) > 75 Then
                        MsgBox("You can not have a project name longer than 75 characters." & vbCr & _
                                "Your project name was " & Len(strNewProjectName) & _
                                " characters long.  Please limit the size of your project name.", _
                                MsgBoxStyle.Exclamation, "  Project Name Too Long")
                        strNewProjectName = ""          'Semaphore to loop back
                    End If
                Loop
                TopMost = True

                'Project location VERIFY
                Dim msgboxanswer As MsgBoxResult
                msgboxanswer = MsgBox("The selected Project Location  =  " & NewProjectPath & vbCr & _
                                      "The selected Project Name      =  " & strNewProjectName & vbCr & vbCr _
                                      & "Create this project ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "  Verify Information")
                If msgboxanswer = MsgBoxResult.No Then Exit Sub

                'Check that the .PRJ extension is filled in
                iNewProjectNameLength = Len(strNewProjectName)
                ' ".prj" is added unless the name already ends with it in any case. For example,
                ' "ab" becomes "ab.prj", and "Office.PRJ" stays unchanged.
                If iNewProjectNameLength < 4 Then
                    'Project name can not be < 4
                    strNewProjectName = strNewProjectName & ".prj"
                ElseIf UCase(strNewProjectName.Substring(Len(strNewProjectName) - 4, 4)) <> ".PRJ" Then
                    strNewProjectName = strNewProjectName & ".prj"
                End If

                'Locate the drawing folder
                'Make the project and drawing folder
                strTheProjectName = strNewProjectName
                ' A drive root such as "C:\" already ends in "\", so no second separator is added.
                If NewProjectPath.Substring(Len(NewProjectPath) - 1, 1) = "\" Then   'Path ends in a "\"
                    strTheProjectPath = NewProjectPath & strTheProjectName
                Else
                    strTheProjectPath = NewProjectPath & "\" & strTheProjectName
                End If
                If Not CreateTheProjectFolders() Then
                    Exit Sub
                End If

                lblProjectName.Text = strTheProjectName

                Call ClearAll()         'Clear any selections and named panels
            End If

        '*************************************************************************
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ProjectPanel for Selrilia Euro T/O/S")
        End Try

    End Sub

    ''' <summary>
    ''' Empties both lists and the preview, and replaces cPanel with five new panels indexed 0 to 4.
    ''' </summary>
    Private Sub ClearAll()
        'Clear the project types and widths
        With lstTypesBuilt
            .Items.Clear()
            .Refresh()
        End With

        With lstTypeWidths
            .Items.Clear()
            .Refresh()
        End With

        'Clear the image box
        picPanelType.Image = Nothing

        'Reset the variables
        CurrentSelectedType = ""
        LastWidthSelected = ""

        'Clear the Project Arrays
        ReDim cPanel(4)
        Dim i As Short
        For i = 0 To 4
            cPanel(i) = New cGaldaLinPanel()
            cPanel(i).Index = i
        Next i
    End Sub

    ''' <summary>
    ''' LastWidthSelected follows this list and is "" when nothing is selected. Place and Load both
    ''' rely on it.
    ''' </summary>
    Private Sub lstTypeWidths_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTypeWidths.SelectedIndexChanged
        If Not lstTypeWidths.SelectedItem Is Nothing Then
            LastWidthSelected = CStr(lstTypeWidths.SelectedItem)
        Else
            LastWidthSelected = ""
        End If

    End Sub

    Private Sub lstTypesBuilt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTypesBuilt.SelectedIndexChanged

        If Not lstTypesBuilt.SelectedItem Is Nothing Then
            CurrentSelectedType = lstTypesBuilt.SelectedItem.ToString
            CurrentSelectedType = CurrentSelectedType.Substring(0, CurrentSelectedType.IndexOf("."))
        Else
            CurrentSelectedType = ""
        End If
    End Sub

    Private Sub cmdPlace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlace.Click

        Dim i, j, k As Integer
        'Catch if the CurrentSelectedType is nothing
        If CurrentSelectedType = "" Or LastWidthSelected = "" Then
            MsgBox("Please select a panel type to place.", MsgBoxStyle.Information, "ProjectPanel for Selrilia Euro T/O/S")
            Exit Sub
        End If

        'Create/Append the type data to the Project Arrays
        If CurrentSelectedType <> cPanel(0).typeName Then
            'Create the Project Arrays
            Dim strTypeGroupFilename As String = strTheProjectPath & "\" & CurrentSelectedType & ".pty"
            'Try to get the project data from the file 
            If System.IO.File.Exists(strTypeGroupFilename) Then
                'Read the details into the array
                If INI_Read("Panels", "0_Visible", strTypeGroupFilename, "") = "True" Then
                    With cPanel(0)
                        .Visible = True
                        .PartNumber = INI_Read("Panels", "0_pPartNumber", strTypeGroupFilename, "")
                        .FrameON_Counter = ConvertStrToInt(INI_Read("Panels", "0_pONCounter", strTypeGroupFilename, ""))
                        .GTable_Counter = ConvertStrToInt(INI_Read("Panels", "0_pGtableCounter", strTypeGroupFilename, ""))
                        'RePhrase the FrameON_Level array if needed
                        If .GTable_Counter > 0 Then
                            ' Levels are read from index 1 up to GTable_Counter, and index 0 is
                            ' left unused.
                            ReDim .FrameON_Level(.GTable_Counter)
                            For i = 1 To .GTable_Counter
                                .FrameON_Level(i) = ConvertStrToInt(INI_Read("Panels", "0_" & i & "_pONGtableCounter", strTypeGroupFilename, ""))
                            Next i
                        End If

                        'RePhrase the ONs array
                        If .FrameON_Counter > 0 Then ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)

                        For i = 1 To .GTable_Counter
                            For j = 1 To .FrameON_Level(i)
                                ' Keys combine panel, level and ON index. For example, panel 0,
                                ' level 2, ON 3 reads "0_2_3_pON".
                                .sifData.ONs(i, j) = INI_Read("Panels", "0_" & i & "_" & j & "_pON", strTypeGroupFilename, "")
                            Next j
                        Next i
                    End With
                ElseIf INI_Read("Panels", "1_Visible", strTypeGroupFilename, "") = "True" Then
                    'Read the details into the array
                    With cPanel(1)
                        .Visible = True
                        .PartNumber = INI_Read("Panels", "1_pPartNumber", strTypeGroupFilename, "")
                        .FrameON_Counter = ConvertStrToInt(INI_Read("Panels", "1_pONCounter", strTypeGroupFilename, ""))
                        .GTable_Counter = ConvertStrToInt(INI_Read("Panels", "1_pGtableCounter", strTypeGroupFilename, ""))
                        'RePhrase the FrameON_Level array if needed
                        If .GTable_Counter > 0 Then
                            ReDim .FrameON_Level(.GTable_Counter)
                            For i = 1 To .GTable_Counter
                                .FrameON_Level(i) = ConvertStrToInt(INI_Read("Panels", "1_" & i & "_pONGtableCounter", strTypeGroupFilename, ""))
                            Next i
                        End If

                        'RePhrase the ONs array
                        If .FrameON_Counter > 0 Then ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)

                        For i = 1 To .GTable_Counter
                            For j = 1 To .FrameON_Level(i)
                                .sifData.ONs(i, j) = INI_Read("Panels", "1_" & i & "_" & j & "_pON", strTypeGroupFilename, "")
                            Next j
                        Next i
                    End With
                End If
            Else
                'Nothing in the array to place...
                MsgBox("There is no panel type to place.", MsgBoxStyle.Information, "ProjectPanel for Selrilia Euro T/O/S")
                Exit Sub
            End If
        End If

        'Write the INFO_SINGLEPANEL.SIF file ... overwrite the existing file
        Dim fs As System.IO.FileStream = New System.IO.FileStream(sTempFilePath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
        Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(fs)
        Try
            sw.BaseStream.Seek(0, System.IO.SeekOrigin.End)
            'Fill up the file for the A Panel
            For i = 0 To 1
                With cPanel(i)
                    If .Type <> cGaldaLinPanel.PanelTypes.PT_None Or .Visible = True Then
                        sw.WriteLine("PN=" & FindPartNumber_Full(.PartNumber, LastWidthSelected))
                        sw.WriteLine("MC=" & CatalogCode)
                        ' The width comes before the type name. For example, width 1200 and type
                        ' Desk give "<SIFFILES>\1200Desk.typ".
                        sw.WriteLine("TK=" & strTheSIFFiles_Dir & "\" & LastWidthSelected & CurrentSelectedType & ".typ")
                        sw.WriteLine("EC=TEK")
                        'Put in the ONs
                        If .GTable_Counter > 0 Then
                            For j = 1 To .GTable_Counter
                                For k = 1 To .FrameON_Level(j)
                                    sw.WriteLine("ON=" & .sifData.ONs(j, k))
                                Next k
                            Next j
                        End If
                        If i = 0 Then Exit For    'Done with A panel, exit
                    End If
                End With
            Next i


            'End the file
            sw.WriteLine("XX=END")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        Finally
            ' Closing the writer also closes the FileStream underneath it.
            sw.Close()
            sw.Dispose()
        End Try

        DesignPlace = True

        Me.Visible = False              'make form invisible
        Me.Close()

    End Sub

    ''' <summary>
    ''' There is no Handles clause here, so this runs only where it is attached to a menu item.
    ''' </summary>
    Private Sub mnuTypesSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MenuItemNumber As Integer = CType(sender, MenuItem).Index

        Select Case MenuItemNumber
            Case 0          'Delete
                Dim i As Integer
                If CStr(lstTypesBuilt.SelectedItem) = "" Then
                    MsgBox("No type is selected to delete.", MsgBoxStyle.OkOnly, "  No Type Selected")
                    Exit Sub
                End If
                If MsgBox("Are you sure you want to delete the panel type(s)?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                          "  Confirm Delete") <> MsgBoxResult.Yes Then
                    Exit Sub        '***Bale***
                End If

                With lstTypesBuilt
                    ' Names are copied out first, because removing items while walking the
                    ' selection would shift the indexes.
                    Dim TheSelectedType(.Items.Count - 1) As String
                    For i = 0 To .Items.Count - 1
                        If .GetSelected(i) = True Then TheSelectedType(i) = CStr(.Items.Item(i))
                    Next i

                    For i = 0 To .Items.Count - 1
                        Delete_PanelType(TheSelectedType(i), strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
                        .Items.Remove(TheSelectedType(i))
                    Next i
                    .Refresh()
                    lstTypeWidths.Items.Clear()

                End With

            ' Refresh only repaints the list and does not reread the 3DSYM folder.
            Case 3              'REFRESH
                lstTypesBuilt.Refresh()
        End Select
    End Sub

    Private Sub cmdPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlan.Click

        '*****************************************************************
        '*****************This Button is DISABLED at this time**********
        '*****************************************************************

    End Sub

    Private Sub cmdBuild_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuild.Click

        '*****************************************************************
        '*****************This Button is DISABLED at this time**********
        '*****************************************************************

    End Sub

    Private Sub cmdAssign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAssign.Click
        '*****************************************************************
        '*****************This Button is DISABLED at this time**********
        '*****************************************************************

    End Sub

#End Region

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick

    End Sub


End Class
