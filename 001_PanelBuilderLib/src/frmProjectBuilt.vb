''' <summary>
''' Provides the project window of the panel builder: it picks, opens or creates a project folder
''' ending in ".PRJ" with 3DSYM, DRAWINGS and SIFFILES subfolders, lists the ".msb" panel types in
''' 3DSYM, and shows each type's widths and its JPEG preview. The current project, its subfolder
''' paths and the chosen type live in shared globals (strTheProjectPath, strThe3DSym_Dir,
''' CurrentType, bmpPanelType) and are saved to an INI file through cPnl, so the form starts again
''' on the last project. Build, Assign, Place and Plan hand the selected types to the CAD host
''' through objACAD, ACADCommand and related helpers, hiding this form while that work runs. Exit
''' paths set the Design and ClosePanelBuilder flags before closing. A timer polls the Escape key
''' and forwards a cancel to the CAD window.
''' </summary>
Public Class frmProjectBuilt

    ''' <summary>
    ''' Set to True only by Timer_Tick when Escape is seen down.
    ''' </summary>
    Private ProcessCanceled As Boolean
    ''' <summary>
    ''' Text of the last width picked. lstTypeWidths_SelectedIndexChanged keeps it current, Shown
    ''' seeds it with the first width, ClearAll blanks it, and Load uses it to reselect a width.
    ''' </summary>
    Private LastWidthSelected As String
    Private DesignPlace As Boolean
    ''' <summary>
    ''' The user's My Documents folder, set in Load. It is the fallback working folder and the
    ''' starting folder of the browse dialogs when no project is open.
    ''' </summary>
    Private myDocument As String


    ''' <summary>
    ''' A Bitmap built from a file keeps that file locked until it is disposed, so the preview is
    ''' released here and detached from the picture box.
    ''' </summary>
    Private Sub frmBuilt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not bmpPanelType Is Nothing Then bmpPanelType.Dispose()
        bmpPanelType = Nothing
        picPanelType.Image = Nothing
    End Sub

    ''' <summary>
    ''' Clicking the form background only drops the type selection. The width list and preview stay
    ''' as they are.
    ''' </summary>
    Private Sub frmBuilt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        lstTypesBuilt.ClearSelected()
    End Sub

    ''' <summary>
    ''' Runs on every activation and is also called directly by cmdAssign_Click. It keeps the form
    ''' on top and makes 3DSYM the working folder. On Error Resume Next skips the folder change when
    ''' that path is blank or missing.
    ''' </summary>
    Private Sub frmBuilt_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        On Error Resume Next
        Me.TopMost = True
        ChDir(strThe3DSym_Dir)
    End Sub

    Private Sub frmBuilt_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        On Error Resume Next
        ' When no width has been chosen yet, the first width becomes the default. With an empty
        ' list, the Items(0) error is skipped by On Error Resume Next.
        If lstTypeWidths.Items.Count >= 0 Then
            If LastWidthSelected = "" Then LastWidthSelected = lstTypeWidths.Items(0)
        End If
    End Sub

    Private Sub frmBuilt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myString As String
        Dim intI As Integer
        Dim strTempTitle As String

        ' A product name from the registry wins. Otherwise the title is built from
        ' ManufacturerCode, and an unlisted code leaves the designer's title.
        Me.Icon = iconIcon
        If strProductName = "" Then    'No product name was found in the registry
            strTempTitle = "ProjectPanel for "
            Select Case ManufacturerCode
                Case "GARDAVAN"  'P/O/S
                    Me.Text = strTempTitle & "T/O/S"
                Case "TLE"  'Leverage
                    Me.Text = strTempTitle & "TLE - Leverage"
                Case "TQL"  'Express Leverage
                    Me.Text = strTempTitle & "TQL - Express Leverage"
                Case "TALNEDOR"  'Transit
                    Me.Text = strTempTitle & "Transit"
                Case "RIE"  'Retail Imaging Environment
                    Me.Text = strTempTitle & "IE"
                Case "TDI"  'Deistrict
                    Me.Text = strTempTitle & "Deistrict"
            End Select
        Else
            Me.Text = strProductName
        End If

        ' Registration gates only the three buttons that drive CAD work. The other buttons keep
        ' their designer state.
        If boolRegistered = False Then
            cmdAssign.Enabled = False
            cmdBuild.Enabled = False
            cmdPlan.Enabled = False
        Else
            cmdAssign.Enabled = True
            cmdBuild.Enabled = True
            cmdPlan.Enabled = True
        End If

        ' The saved project path and name come back from the INI file. The folder change below
        ' doubles as a test that the saved folder still exists.
        cPnl.RemoveCloseButton(Me)
        strTheProjectPath = cPnl.INI_Read(INIFileName, "Project Path", strPathINI, "")
        strTheProjectName = cPnl.INI_Read(INIFileName, "Project Name", strPathINI, "")
        myDocument = GetMyDocumentsDir()

        ' If the folder change fails, every project global is blanked and the blanks are written
        ' back. The next start then begins with no project instead of failing again.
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
            cPnl.INI_Write(INIFileName, "Project Path", strTheProjectPath, strPathINI)
            cPnl.INI_Write(INIFileName, "Project Name", strTheProjectName, strPathINI)
        End Try

        ' The subfolder paths are derived after the Try, so they follow whatever project path
        ' survived.
        strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
        strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
        strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"

        lstTypeWidths.Items.Clear()
        lstTypeWidths.Refresh()

        With lstTypesBuilt
            .Items.Clear()
            .Refresh()
            'Fill listbox with all existing ProjectPanel types in project directory.
            myString = Dir(strThe3DSym_Dir & "\*.msb")
            ' Dir with a pattern starts a listing of bare file names, extension included. Each
            ' later Dir() with no arguments returns the next match, and an empty string once none
            ' are left.
            While myString <> vbNullString
                .Items.Add(myString)
                myString = Dir()
                ' Lets the window repaint while a large folder is listed.
                Application.DoEvents()
            End While
        End With

        cPnl.HightlightPanelTypeList(lstTypesBuilt, ".msb", strPanelTypeName)

        'Display corresponding widths for first panel type
        'which was the one that was previously selected.

        If strPanelTypeName > "" Then
            ' Selecting item 0 raises lstTypeWidths_SelectedIndexChanged, which copies that width
            ' into LastWidthSelected.
            UpdatePanelWidthList(strPanelTypeName & ".msb")
            If lstTypeWidths.Items.Count > 0 Then lstTypeWidths.SetSelected(0, True)
        End If

        ' This does nothing unless both CurrentType and bmpPanelType are set.
        DisplayPanelTypeBitmap()
        With lstTypeWidths
            If .Items.Count > 0 Then
                ' Reselects the width whose text equals LastWidthSelected. When nothing matches,
                ' the selection is left unchanged.
                For intI = 0 To .Items.Count - 1
                    If CStr(.Items.Item(intI)) = LastWidthSelected Then
                        .SetSelected(intI, True)
                        Exit For
                    End If
                Next

            End If
        End With

        ' The shown name includes its ".prj" ending, for example "Mall.prj".
        lblProjectName.Text = strTheProjectName
    End Sub

    Private Sub lstTypesBuilt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstTypesBuilt.MouseDown
        On Error Resume Next
        Dim strTheBitMapName As String
        Dim strTheSelectedPanelTypeFile As String = ""
        Dim SelectedItemCounter As Integer
        Dim intI As Integer
        Dim intTypeCount As Integer = lstTypesBuilt.Items.Count

        'Get the index of the item where the mouse was clicked.
        Dim intIndex As Integer = lstTypesBuilt.IndexFromPoint(e.X, e.Y)

        ' The type name is everything before the first dot, so "Desk.msb" gives "Desk". An empty
        ' selection leaves CurrentType blank, which DisplayPanelTypeBitmap treats as nothing to
        ' show.
        If Not (lstTypesBuilt.SelectedItem Is Nothing) Then
            CurrentType = lstTypesBuilt.SelectedItem.ToString
            CurrentType = CurrentType.Substring(0, CurrentType.IndexOf("."))
        Else
            CurrentType = ""
        End If

        ' A click below the last item (index -1) while something is selected clears the type, the
        ' widths and the preview, and releases the bitmap file.
        If intIndex = -1 And lstTypesBuilt.SelectedIndex >= 0 Then
            lstTypesBuilt.ClearSelected()
            lstTypeWidths.Items.Clear()
            picPanelType.Image = Nothing
            If Not bmpPanelType Is Nothing Then bmpPanelType.Dispose()
            bmpPanelType = Nothing
            Exit Sub
        End If

        ' Each selected index is written to INI section "FileList", key "List". With several
        ' selected, the last one wins, and cmdAssign_Click reads it back to restore the selection.
        ' SelectedItem always returns the first selected item.
        For intI = 0 To intTypeCount - 1
            If lstTypesBuilt.GetSelected(intI) Then
                SelectedItemCounter = SelectedItemCounter + 1
                cPnl.INI_Write("FileList", "List", CStr(intI), strPathINI)
                strTheSelectedPanelTypeFile = lstTypesBuilt.SelectedItem
            End If
        Next

        ' Widths and preview are refreshed only when exactly one type is selected. A
        ' multi-selection keeps what was shown before.
        If SelectedItemCounter = 1 Then
            UpdatePanelWidthList(strTheSelectedPanelTypeFile)
            lstTypeWidths.SetSelected(0, True)

            strTheSelectedPanelTypeFile = strTheSelectedPanelTypeFile.Substring(0, strTheSelectedPanelTypeFile.IndexOf("."))
            ' The preview is expected beside the project as SIFFILES\<type>.Jpeg, so "Desk.msb"
            ' maps to "<project>\SIFFILES\Desk.Jpeg".
            strTheBitMapName = strTheSIFFiles_Dir & "\" & strTheSelectedPanelTypeFile & ".Jpeg"

            picPanelType.Image = Nothing
            ' The image is detached first so the box never paints a disposed bitmap. The old
            ' bitmap is then disposed, which frees its file before another one is opened.
            If Not bmpPanelType Is Nothing Then bmpPanelType.Dispose()
            If Dir(strTheBitMapName) <> "" Then
                ' GDI+ opens the file itself, so the path takes this system's separator.
                bmpPanelType = New Bitmap(strTheBitMapName.Replace("\", IO.Path.DirectorySeparatorChar))
            Else
                ' Without a preview file, the bitmap stays Nothing and DisplayPanelTypeBitmap
                ' exits early, so the box stays empty.
                bmpPanelType = Nothing
            End If
            DisplayPanelTypeBitmap()
        End If
    End Sub
    ''' <summary>
    ''' Fills the width list with the distinct PW= values of one ".msb" file in 3DSYM, in file
    ''' order. When the file is missing, it returns before clearing, so the earlier widths stay.
    ''' </summary>
    Private Sub UpdatePanelWidthList(ByVal FileString As String)
        Dim ProjectFileName As String
        Dim strLineRead As String
        Dim PanelWidth As String

        ProjectFileName = strThe3DSym_Dir & "\" & FileString
        If Not System.IO.File.Exists(ProjectFileName) Then Exit Sub

        ' File number 1 is also used by cmdBuild_Click. Closing it first guarantees the number is
        ' free, and closing an unopened number does nothing.
        FileClose(1)

        Try
            FileOpen(1, ProjectFileName, OpenMode.Input, OpenAccess.Default)

            Dim lb As Windows.Forms.ListBox = lstTypeWidths
            With lb
                .Items.Clear()
                ' BeginUpdate and EndUpdate stop the list from repainting after every added item.
                .BeginUpdate()
                While (Not (EOF(1)))
                    strLineRead = LineInput(1)
                    ' Each width line has the form "PW=<width>", so "PW= 48" adds "48".
                    If strLineRead > "" Then
                        If strLineRead.StartsWith("PW=", StringComparison.Ordinal) Then
                            PanelWidth = Trim(strLineRead.Substring(3))
                            ' A width that appears on several lines is listed once: two "PW=48"
                            ' lines give a single "48".
                            If Not OnList(PanelWidth) Then
                                .Items.Add(PanelWidth)
                            End If
                        End If
                    End If
                End While
                .EndUpdate()
            End With
            Application.DoEvents()

            FileClose(1)
        Catch ex As Exception
            ' After a read error, the message is shown and file number 1 stays open until the next
            ' FileClose(1).
            MsgBox("Error number: " & Err.Number & vbCr & "Error Description: " & Err.Description, vbExclamation, "ProjectPanel - Error")
        End Try
    End Sub

    ''' <summary>
    ''' Each call resets the picture box to 222 by 198 at (4,5), so an earlier AutoSize does not
    ''' carry over. A 300 by 150 image is wider than 222, so the box grows and the container
    ''' scrolls. A 200 by 100 image is centred without scrolling.
    ''' </summary>
    Private Sub DisplayPanelTypeBitmap()

        ' Comparing a String to Nothing with "=" is also True for "", so a blank CurrentType exits
        ' here as well.
        If CurrentType = Nothing Or bmpPanelType Is Nothing Then
            Exit Sub
        End If

        Dim pBox As Windows.Forms.PictureBox = picPanelType
        pnlPicContainer.AutoScroll = False
        With pBox
            .Image = Nothing
            .Size = New Size(222, 198)
            .Location = New Point(4, 5)
            If bmpPanelType.Height > .Height Or bmpPanelType.Width > .Width Then
                pnlPicContainer.AutoScroll = True
                .SizeMode = PictureBoxSizeMode.AutoSize
            Else
                .SizeMode = PictureBoxSizeMode.CenterImage
            End If
            picPanelType.Image = bmpPanelType
        End With
        pBox = Nothing
    End Sub

    ''' <summary>
    ''' Scans the width list in order and returns True at the first exact text match. With no match,
    ''' the function ends without Return and yields the default False.
    ''' </summary>
    Private Function OnList(ByRef sEntry As String) As Boolean
        Dim i As Integer
        With lstTypeWidths
            For i = 0 To .Items.Count - 1
                If CStr(.Items.Item(i)) = sEntry Then Return True
            Next
        End With
    End Function

    Private Function CheckTheProjectFolders(ByRef FolderPathToCheck As String) As Boolean
        '--------------------------------------------------------------------
        Dim str3 As String
        '-------------------------------------------------------------------------------
        '| Purpose - This function is to be used to test to see if a user selected  |
        '|           project folder already exist or not.                           |
        '|                                                                          |
        '| Returns -    True;   Project folder already exist and its name DOES end  |
        '|                      with ".PRJ".                                        |
        '|              False;  Project folder does not exist, or project folder    |
        '|                      name does not end in ".PRJ".                        |
        '-------------------------------------------------------------------------------
        str3 = FolderPathToCheck
        ' Names shorter than four characters cannot end in ".PRJ". The ending test is case-blind,
        ' so "Job.prj" passes.
        If Len(str3) < 4 Then Return False
        Select Case UCase(str3.Substring(Len(str3) - 4, 4))
            Case ".PRJ"
                Try
                    ' The folder's existence is tested by trying to create it. When it exists, the
                    ' first MkDir raises error 75 and True comes back even if its subfolders are
                    ' absent. Any other error passes on to the caller.
                    MkDir(FolderPathToCheck)
                    MkDir(FolderPathToCheck & "\3DSYM")
                    MkDir(FolderPathToCheck & "\DRAWINGS")
                    MkDir(FolderPathToCheck & "\SIFFILES")
                Catch ex As Exception When Err.Number = 75
                    'Error Number 75 means the directory already exist, so use it.
                    Return True
                End Try

                ' Reaching this point means the whole tree was just created. It is removed
                ' children first, because RmDir deletes only empty folders, leaving the disk as it
                ' was found.
                RmDir(FolderPathToCheck & "\3DSYM")
                RmDir(FolderPathToCheck & "\DRAWINGS")
                RmDir(FolderPathToCheck & "\SIFFILES")
                RmDir(FolderPathToCheck)
                Return False
            Case Else
                'Folder selected was not a valid project folder, selected.
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Returns "" when the dialog is not confirmed, and every caller treats "" as a cancel.
    ''' </summary>
    Private Function BrowseForProjectFolder(ByVal Desc As String, ByVal SelectPath As String) As String
        Dim myResults As Windows.Forms.DialogResult

        With FolderBrowser
            .Description = Desc
            .SelectedPath = SelectPath
            myResults = FolderBrowser.ShowDialog
            If myResults = Windows.Forms.DialogResult.OK Then
                ' The callers split the path at "\", so it comes back with that separator.
                Return .SelectedPath.Replace(IO.Path.DirectorySeparatorChar, "\"c)
            Else
                Return ""
            End If
        End With
    End Function

    ''' <summary>
    ''' Builds the folder tree for strTheProjectPath, which the caller must set, together with
    ''' strTheProjectName, before the call.
    ''' </summary>
    Private Function CreateTheProjectFolders() As Boolean

        '------------------------------------------------------
        ' Purpose:  To be used for the process of making new project directory
        '           name for drawing directory.
        '           Directory name will be the same as the project name
        '           theProjectName.
        ' Returns:  CreateTheProjectFolders - False; There is problem creating a directory.
        '                                           Therefore there is not a project directory
        '
        '           CreateTheProjectFolders - True   ; A directory were created.
        '            Global Var.                     ; strThe3DSym_Dir New 3DsymDirectory path
        '                                            ; strTheDrawings_Dir New Drawings directory path
        '-----------------------------------------------------

        Try
            ' The project folder comes first, because MkDir does not create missing parent
            ' folders.
            MkDir(strTheProjectPath)
            MkDir(strTheProjectPath & "\3DSYM")
            MkDir(strTheProjectPath & "\DRAWINGS")
            MkDir(strTheProjectPath & "\SIFFILES")
        Catch ex As Exception When Err.Number = 75
            'Error Number 75 means the directory already exist
            MsgBox("The Project  """ & strTheProjectName & """  already exist." & vbCr & vbCr & "Please pick a location to place your new project that does not already contain a project, or select a different project name.", vbExclamation, "  Invalid Project Location")
            ' Path and name are blanked, so a later Design click reports that no project is open.
            strTheProjectName = ""
            strTheProjectPath = ""
            lblProjectName.Text = strTheProjectName
            Return False
        Catch ex As Exception
            MsgBox(Err.Source & " caused an error while trying to create your project." & vbCr & vbCr _
                    & "Error Number  =  " & Err.Number & vbCr & "Error Description  =  " & Err.Description _
                    & vbCr & vbCr & "Would you like to try to continue create the project?", _
                     MsgBoxStyle.Information, Nothing)
            ' After any other error, the caller gets False and nothing is written to the INI file.
            Return False
        End Try

        strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
        strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
        strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"

        ' Path and name are saved only after all four folders exist, so the INI file never names a
        ' tree that failed to build.
        cPnl.INI_Write(INIFileName, "Project Path", strTheProjectPath, strPathINI)

        cPnl.INI_Write(INIFileName, "Project Name", strTheProjectName, strPathINI)

        Return True
    End Function

    ''' <summary>
    ''' Sets the flags read elsewhere (Design off, ClosePanelBuilder on), then hides and closes the
    ''' form and calls EndTheProgram.
    ''' </summary>
    Private Sub CloseForm()
        Design = False
        ClosePanelBuilder = True
        Me.Visible = False
        Me.Close()
        EndTheProgram()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        CloseForm()
    End Sub

    Private Sub cmdDesign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDesign.Click
        If strTheProjectPath = "" Or strTheProjectName = "" Then
            MsgBox("There is currently no project selected to work on." & vbCr & _
                    "Click ""Open Projet"" to work on an existing project, or click ""New Project"" to create a new project.", _
                     vbExclamation, "  No Project Selected")
        Else
            ' The subfolder paths are refreshed from the project path, and the preview bitmap is
            ' released, before the form closes with Design set.
            strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
            strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
            strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"
            Design = True
            If Not bmpPanelType Is Nothing Then bmpPanelType.Dispose()
            bmpPanelType = Nothing
            picPanelType.Image = Nothing
            Me.Visible = False
            Close()
        End If
    End Sub

    Private Sub Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim msgPromptResult As MsgBoxResult
        Dim i As Integer
        Dim myString As String
        Dim ProjectName As String
        Dim ProjectPath As String
        Dim CurrentPath As String

        ' Browsing starts in the current project when there is one, otherwise in My Documents.
        If strTheProjectPath > "" Then
            CurrentPath = BrowseForProjectFolder("Please locate project folder to open :" & vbCr & _
                                "( Project folder name should end with "".PRJ"" )", strTheProjectPath)
        Else
            CurrentPath = BrowseForProjectFolder("Please locate project folder to open :" & vbCr & _
                                "( Project folder name should end with "".PRJ"" )", myDocument)
        End If

        If CurrentPath = "" Then Exit Sub

        If CheckTheProjectFolders(CurrentPath) Then
            ' InStrRev gives the 1-based position of the last "\". For "C:\Work\Job.PRJ" that is
            ' 8, so Mid gives "Job.PRJ" and Substring(0, 7) gives "C:\Work".
            i = InStrRev(CurrentPath, "\")
            ProjectName = Mid(CurrentPath, i + 1)
            ProjectPath = CurrentPath.Substring(0, i - 1)

            msgPromptResult = MsgBox("The selected Project Location  =  " & ProjectPath & vbCr & _
                                     "The selected Project Name      =  " & ProjectName & vbCr & vbCr & _
                                     "Open this project ?", vbQuestion + MsgBoxStyle.YesNo, "  Verify Information")

            If msgPromptResult = MsgBoxResult.Yes Then
                strTheProjectName = ProjectName
                strTheProjectPath = ProjectPath & "\" & strTheProjectName
                strThe3DSym_Dir = strTheProjectPath & "\3DSYM"
                strTheDrawings_Dir = strTheProjectPath & "\DRAWINGS"
                strTheSIFFiles_Dir = strTheProjectPath & "\SIFFILES"
                cPnl.INI_Write(INIFileName, "Project Path", strTheProjectPath, strPathINI)
                cPnl.INI_Write(INIFileName, "Project Name", strTheProjectName, strPathINI)
                lblProjectName.Text = strTheProjectName
            End If

            ' The type list is refilled from strThe3DSym_Dir. If the user answered No, that still
            ' points to the previous project, whose types are listed again.
            ClearAll()
            With lstTypesBuilt
                'Clear list box of panel types
                .Items.Clear()
                .Refresh()

                'Add to listbox all panel types in new project directory.
                myString = Dir(strThe3DSym_Dir & "\*.msb")
                While myString <> vbNullString
                    .Items.Add(myString) 'myString contains the file names

                    myString = Dir() 'See if there is another file

                    Application.DoEvents()
                End While
            End With
        Else
            MsgBox("Invalid project folder was selected.  Can not open the project.", vbExclamation, "  Invalid Folder Selected")
        End If
    End Sub

    Private Sub cmdProject_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdProject.Click
        Dim msgPromptResult As MsgBoxResult
        Dim temp As String
        Dim i As Integer
        Dim theProjectLocation As String
        Dim theProjectName As String = ""

        Try

            theProjectLocation = BrowseForProjectFolder("Please select a folder to put new project in :" & vbCr & _
                                "(Folder should NOT end with "".PRJ"" )", myDocument)

            If theProjectLocation = "" Then Exit Sub

            'Project path given does not point to a project folder
            'Therefore we will consider the project to be new.
            If UCase(theProjectLocation).EndsWith(".PRJ", StringComparison.Ordinal) Then
                ' A location that already ends in ".PRJ" is refused, because a new project has to
                ' go inside an ordinary folder.
                temp = theProjectLocation.Substring(Math.Abs(Len(theProjectLocation) - 4), 4)
                If UCase(temp) = ".PRJ" Then
                    MsgBox("Invalid folder was selected to locate the new project in." & vbCr & vbCr, _
                           vbExclamation, "  Invalid Folder Selected")
                    Exit Sub
                End If
            Else
                ' Loops until a name is given that has 1 to 75 characters. InputBox returns "" on
                ' Cancel too, so an empty answer asks whether to give up.
                Do While theProjectName = ""
                    'Prompt for the project name
                    TopMost = False
                    theProjectName = InputBox("Please enter the name of your new project :" & vbCr & vbCr & _
                                            "(  i.e.  -  'My Project'  )" & vbCr & vbCr & _
                                            "* NOTE - Project name length limit = 75 characters", _
                                            "  Enter The Project Name", "My Project")

                    'Let user cancel out of the process of creating a new project
                    If theProjectName = "" Then
                        msgPromptResult = MsgBox("Are you sure you do not want to create new project?", vbYesNo + MsgBoxStyle.DefaultButton2, "Cancel Input New Project")
                        If msgPromptResult = MsgBoxResult.Yes Then
                            theProjectName = ""
                            Exit Sub
                        Else
                            theProjectName = ""
                        End If
                    End If
                    If Len(theProjectName) > 75 Then
                        MsgBox("You can not have a project name longer than 75 characters." & _
                               vbCr & "Your project name was " & Len(theProjectName) & " characters long." & _
                               "  Please limit the size of your project name.", vbExclamation, _
                               "  Project Name Too Long")
                        theProjectName = ""
                    End If
                Loop

                TopMost = True

                msgPromptResult = MsgBox("The selected Project Location  =  " & theProjectLocation & vbCr & _
                                         "The selected Project Name      =  " & theProjectName & vbCr & vbCr & _
                                         "Create this project ?", vbQuestion + MsgBoxStyle.YesNo, "  Verify Information")
                'Allow user to change their mind, after seeing the project
                'name and location one more time.
                If msgPromptResult = MsgBoxResult.No Then _
                    Exit Sub

                'Ensure that the project is named with the proper ending.
                i = Len(theProjectName)
                ' The ".prj" ending is added only when missing: "Mall" becomes "Mall.prj", while
                ' "Mall.PRJ" stays as it is.
                If i < 4 Then
                    theProjectName = theProjectName & ".prj"
                ElseIf UCase(theProjectName.Substring(Len(theProjectName) - 4, 4)) <> ".PRJ" Then
                    theProjectName = theProjectName & ".prj"
                End If

                strTheProjectName = theProjectName

                ' Avoids a doubled separator. A drive root such as "C:\" gives "C:\Mall.prj", and
                ' "C:\Work" gives "C:\Work\Mall.prj".
                If theProjectLocation.Substring(Len(theProjectLocation) - 1, 1) = "\" Then
                    strTheProjectPath = theProjectLocation & strTheProjectName
                Else
                    strTheProjectPath = theProjectLocation & "\" & strTheProjectName
                End If

                ' CreateTheProjectFolders has already shown its own message when it fails.
                If Not CreateTheProjectFolders() Then Exit Sub

                lblProjectName.Text = strTheProjectName
                'reset everything since
                'we are creating a new project
                ClearAll()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Create a new project")
        End Try

    End Sub

    ''' <summary>
    ''' Empties both lists and the preview and forgets the chosen type and width. It is used
    ''' whenever another project is opened or created.
    ''' </summary>
    Private Sub ClearAll()
        With lstTypesBuilt
            .Items.Clear()
            .Refresh()
        End With
        With lstTypeWidths
            .Items.Clear()
            .Refresh()
        End With
        picPanelType.Image = Nothing
        CurrentType = ""
        LastWidthSelected = ""
    End Sub

    Private Sub lstTypeWidths_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTypeWidths.SelectedIndexChanged
        ' The width is stored as the item's text.
        If Not (lstTypeWidths.SelectedItem Is Nothing) Then
            LastWidthSelected = lstTypeWidths.SelectedItem
        Else
            LastWidthSelected = ""
        End If
    End Sub

    Private Sub lstTypesBuilt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTypesBuilt.SelectedIndexChanged
        If Not (lstTypesBuilt.SelectedItem Is Nothing) Then
            CurrentType = lstTypesBuilt.SelectedItem.ToString
            CurrentType = CurrentType.Substring(0, CurrentType.IndexOf("."))
        Else
            CurrentType = ""
        End If
    End Sub

    ''' <summary>
    ''' Places one symbol of the selected type at the selected width. A CAD link check comes first.
    ''' </summary>
    Private Sub cmdPlace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPlace.Click
        Dim param As String
        If NoLinkToAutoCAD(boolNoAutoCAD, True) Then Exit Sub
        param = lstTypesBuilt.SelectedItem
        If param = Nothing Then
            MsgBox("Please select a type to place.", vbInformation, Nothing)
            Exit Sub
        End If
        ' The block name is the width followed by the type name without ".msb": "48" and
        ' "Desk.msb" give "48Desk". With no width selected, the empty item adds nothing and the
        ' result is "Desk".
        param = lstTypeWidths.SelectedItem & param.Substring(0, param.Length - 4)
        ' The form is hidden while the symbol is placed and shown again afterwards.
        Me.Visible = False
        PlaceBlockSymbol(param)
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Handles the type-list menu: index 0 deletes the selected types and their files through cPnl,
    ''' and index 2 redraws the list.
    ''' </summary>
    Private Sub mnuTypesSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        With CType(sender, MenuItem)
            Select Case .Index
                ' Menu index 0 is Delete and 2 is Refresh; 1 is the separator.
                Case 0  'Delete Type(s)
                    If CStr(lstTypesBuilt.SelectedItem) = "" Then
                        MsgBox("No type is selected to delete.", , "  No Type Selected")
                    Else
                        If MsgBox("Are you sure you want to delete the panel type(s)?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "  Confirm Delete") = MsgBoxResult.Yes Then
                            Dim lb As Windows.Forms.ListBox = lstTypesBuilt
                            Dim intI As Integer
                            Dim strFileName() As String
                            With lb
                                ' The array matches item positions, so a selected item's name sits
                                ' at its own index and unselected slots stay Nothing.
                                ReDim strFileName(.Items.Count - 1)
                                For intI = 0 To .Items.Count - 1
                                    If (.GetSelected(intI)) Then
                                        strFileName(intI) = .Items.Item(intI)
                                    End If
                                Next
                                For intI = 0 To .Items.Count - 1
                                    cPnl.Delete_PanelType(strFileName(intI), strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)

                                    .Items.Remove(strFileName(intI))
                                Next
                                .Refresh()

                                ' The widths belonged to the deleted type, so they are dropped.
                                lstTypeWidths.Items.Clear()
                            End With
                        End If
                    End If

                Case 2  'Refresh the type list
                    lstTypesBuilt.Refresh()
            End Select
        End With
    End Sub

    Private Sub cmdPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPlan.Click
        Dim myForm As frm2Dplan

        Try 'This will open the 2D Plan Form
            If NoLinkToAutoCAD(boolNoAutoCAD, True) Then Exit Sub
            lstTypeWidths.Items.Clear()
            Me.TopMost = False
            Me.Visible = False
            myForm = New frm2Dplan
            myForm.ShowDialog()
            'This will keep everything halted while 2D Plan form is processing.
            Do While bool2DPlanFinished = False
                Application.DoEvents()
            Loop
            myForm.Dispose()

            ' After a CAD error the form closes with the same flags as CloseForm, but without
            ' calling EndTheProgram.
            If Not AutoCADError Then
                Me.Visible = True
                lstTypesBuilt.ClearSelected()
                cmdBuild.Focus()
            Else
                Design = False
                ClosePanelBuilder = True
                Me.Visible = False
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Plan panel type")
        End Try
    End Sub

    Private Sub cmdBuild_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBuild.Click
        Dim NoOfSymbol As Integer
        Dim CmdLine As String
        Dim filenum As Integer
        Dim tempFileName As String
        Dim Temp_Dir As String

        Dim intTypeCount As Integer
        Dim SelectedTypeList() As String
        Dim Cnt As Integer

        Try
            If NoLinkToAutoCAD(boolNoAutoCAD, True) Then Exit Sub

            'Process the Build
            '================================================================
            intTypeCount = lstTypesBuilt.Items.Count
            ' The upper bound intTypeCount gives one slot past the last item. That slot stays
            ' Nothing, and Nothing <> "" is False in VB, so the write loop running to intTypeCount
            ' skips it.
            ReDim SelectedTypeList(intTypeCount)

            For filenum = 0 To intTypeCount - 1
                If lstTypesBuilt.GetSelected(filenum) And _
                    CStr(lstTypesBuilt.Items(filenum)) <> "" Then
                    SelectedTypeList(filenum) = CStr(lstTypesBuilt.Items(filenum))
                    NoOfSymbol = NoOfSymbol + 1
                Else
                    SelectedTypeList(filenum) = ""
                End If
            Next filenum

            If NoOfSymbol = 0 Then
                MsgBox("You must select a panel type to build first", vbExclamation, "  No Panel Type Selected")
                Exit Sub
            End If

            Temp_Dir = cPnl.GetUserWinTemp
            ' The list file takes an INI-like form. With Desk.msb and Wall.msb selected, it reads
            ' "[List]", "Count=2", "1=<3DSYM>\Desk.msb", "2=<3DSYM>\Wall.msb".
            tempFileName = Temp_Dir & "PPTEMP00.TMP"
            FileClose(1)
            FileOpen(1, tempFileName, OpenMode.Output, OpenAccess.Default)
            PrintLine(1, "[List]")
            PrintLine(1, "Count=" & NoOfSymbol)

            ' The counter restarts so the written keys run 1, 2, 3 and so on.
            NoOfSymbol = 0
            For Cnt = 0 To intTypeCount
                If SelectedTypeList(Cnt) <> "" Then
                    NoOfSymbol = NoOfSymbol + 1
                    PrintLine(1, NoOfSymbol & "=" & strThe3DSym_Dir & "\" & SelectedTypeList(Cnt))
                End If
            Next

            FileClose(1)
            Me.Hide()
            Application.DoEvents()
            Try
                ' The CAD window is brought to the front before the command is sent. If that
                ' fails, the link is treated as lost and the form closes with the exit flags set.
                App_Activate(objACAD.Caption, "", False)
            Catch ex As Exception
                AutoCADError = NoLinkToAutoCAD(True, False)
                Design = False
                ClosePanelBuilder = True
                Me.Visible = False
                Me.Close()
                Exit Sub
            End Try

            ' The command receives the list file's path as its only argument.
            CmdLine = "BuildMultAssyNew " & tempFileName
            ACADCommand(CmdLine)
            Try
                ' Escape ends any prompt still pending in the CAD window. A failure to send the
                ' key is ignored.
                SendKeys.Send("{ESC}")
            Catch
                Err.Clear()
            End Try

            Me.Show()
            cmdAssign.Focus()

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Build panel type")
        End Try
    End Sub

    Private Sub cmdAssign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAssign.Click
        Dim SelectedTypeName As String
        Dim SelectedItemCounter As Integer
        Dim intI As Integer
        Dim intTypeCount As Integer
        Dim theLine As String
        Dim shtLine As Short

        Try

            If NoLinkToAutoCAD(boolNoAutoCAD, True) Then Exit Sub

            'Must make sure that one and only one type is selected
            'in the listbox of panel types
            '======================================================
            intTypeCount = lstTypesBuilt.Items.Count

            ' The count is the same as in cmdBuild_Click, but here exactly one selected type is
            ' required.
            For intI = 0 To intTypeCount - 1
                If lstTypesBuilt.GetSelected(intI) And _
                   CStr(lstTypesBuilt.Items(intI)) <> "" Then
                    SelectedItemCounter = SelectedItemCounter + 1
                End If
            Next intI

            If SelectedItemCounter > 1 Then
                MsgBox("You can not assign more than one panel type at a time." & vbCr & _
                            "Make sure that you only have one panel type selected, then try again.", _
                            vbExclamation, "  Can't Assign Multiple Panel Types")
                lstTypesBuilt.ClearSelected()
                Exit Sub
            ElseIf SelectedItemCounter = 0 Then
                MsgBox("Please select a Panel Type to assign from the 'Available Types' list.", vbInformation, _
                            "  No Panel Type Selected To Assign")
                Exit Sub
            End If

            lstTypeWidths.Items.Clear()
            Me.Hide()
            SelectedTypeName = lstTypesBuilt.SelectedItem
            If SelectedTypeName = "" Then
                MsgBox("You must select a panel type first", vbExclamation, "  No Panel Type Selected")
                Exit Sub
            End If
            ' The last four characters are dropped, so "Desk.msb" becomes "Desk". Unlike the list
            ' handlers, this does not cut at the first dot.
            SelectedTypeName = SelectedTypeName.Substring(0, Len(SelectedTypeName) - 4)    'Strip out .msb
            ' When ReplaceSymbol fails, the form closes with the exit flags set.
            If Not ReplaceSymbol(SelectedTypeName) Then
                Design = False
                ClosePanelBuilder = True
                Me.Visible = False
                Me.Close()
                Exit Sub
            End If
            Me.Show()
            ' Re-runs the activation handler to put the form back on top and return to 3DSYM.
            frmBuilt_Activated(Me, New System.EventArgs)
            cmdDesign.Focus()

            ' Restores the type selection from the index saved by lstTypesBuilt_MouseDown. An
            ' empty or out-of-range value throws, and the Catch shows its message.
            theLine = cPnl.INI_Read("FileList", "List", strPathINI, "")
            shtLine = CShort(theLine)
            lstTypesBuilt.SetSelected(shtLine, True)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Assign panel type")
        End Try
    End Sub

    ''' <summary>
    ''' Polls the keyboard on each timer tick, so Escape is noticed even while the CAD window has
    ''' the focus.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' A negative result means the high bit is set, so the Escape key is down right now.
        If GetAsyncKeyState(KEY_ESCAPE) < 0 Then    'Is ESC key pressed
            ' On Escape: record the cancel, bring the CAD window forward, wait a third of a second
            ' so it can take the focus, then send Escape to it. Errors from the activation and the
            ' key sending are ignored.
            ProcessCanceled = True
            Try
                App_Activate(objACAD.Caption, "", False)
            Catch ex As Exception

            End Try
            System.Threading.Thread.Sleep(333)  ' Pause for a third of a second
            Try
                SendKeys.Send("{ESC}")
            Catch ex As Exception

            End Try
            Application.DoEvents()
        End If
    End Sub

End Class
