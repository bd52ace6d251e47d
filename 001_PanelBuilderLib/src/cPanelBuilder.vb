Imports System
Imports System.Windows.Forms
Imports System.Drawing

Imports System.Drawing.Bitmap
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.IO
Imports System.Drawing.Image
Imports System.Text
Imports Word = Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop

Public Class cPanelBuilder

    'ProjectPanelBuilder 2012 V1.7
    '************************************************************
    'Module : cPanelBuilder
    '************************************************************

    'protect pmaccess.dll
    Private Declare Function CheckAccessCodeVB Lib "pmaccess.dll" (ByVal ProgramCode As Integer) As Integer

    'ini file access
    Private Declare Function WritePrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' An example: "Panel" gives "Panel.ini" in a fixed subfolder of CommonApplicationData. The
    ''' extension is always appended, so "Panel.ini" becomes "Panel.ini.ini".
    ''' </summary>
    Public Function iniPath(ByVal iniFN As String) As String

        Dim pth = System.Environment.
                  GetFolderPath(Environment.SpecialFolder.CommonApplicationData) + "\LanleVel\"

        iniPath = pth + iniFN + ".ini"

    End Function

    ''' <summary>
    ''' Returns True on success. Every abort returns Nothing, which a Boolean caller receives as
    ''' False.
    ''' </summary>
    Public Function StartApp(ByVal registered As Boolean, ByVal NoAutoCAD As Boolean, ByVal AppPath As String, ByVal AppName As String, ByVal Bmp As Bitmap, ByVal planSymbol As String, ByVal planName As String, ByVal panelIcon As Icon,
                              ByVal PMCode As Integer, ByVal iniName As String, ByVal MC As String, Optional ByVal ProductName As String = "") As Boolean
        ' used in cResources
        'This class is going to create a preparation classProgress for form loads, declaration,AutoCAD links
        'to application

        Dim retValue As Integer
        Dim i, lb, TotalPlanSymbols As Integer

        ' Both lists are comma-separated and paired by index. planSymbol needs at least as many
        ' entries as planName. For example, "A, B" with "Alpha,Beta" gives Plan_Symbol {"A","B"}
        ' and Plan_Name {"Alpha","Beta"}.
        Dim PlanSymbol2() As String = Split(planSymbol, ",")
        Dim PlanName2() As String = Split(planName, ",")

        'ProjectPanelBuilder 2012
        iconIcon = panelIcon
        ' These module-level fields must be filled before the checks below, because later steps
        ' read them.
        boolNoAutoCAD = NoAutoCAD
        'must be set first
        'registered code set in pmAccess code
        boolRegistered = registered
        INIFileName = iniName
        ManufacturerCode = MC 'used on printing at utlOLE_Word
        strProductName = ProductName
        strVersion = Application.ProductVersion 'shown by frmSplash


        lb = PlanName2.GetLowerBound(0) 'get the lowerbound of the array.
        TotalPlanSymbols = PlanName2.GetUpperBound(0)
        ' This stores the upper bound, not the count: two names give 1. An empty planName still
        ' splits into one empty entry, which gives 0.
        PlanSymbols = TotalPlanSymbols

        ReDim Plan_Symbol(TotalPlanSymbols)
        ReDim Plan_Name(TotalPlanSymbols)

        For i = lb To TotalPlanSymbols
            Plan_Symbol(i) = Trim(PlanSymbol2(i))
            Plan_Name(i) = Trim(PlanName2(i))
        Next

        ' The access DLL is consulted only when the caller did not pass registered = True. Code 2
        ' registers the copy, 3 continues in demo mode, and any other code ends the program.
        If boolRegistered = False Then

            Try
                retValue = CheckAccessCodeVB(PMCode)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Check PMAccess")
                EndTheProgram()
                Return Nothing
            End Try


            If retValue = 2 Then 'registered
                boolRegistered = True
            ElseIf retValue = 3 Then 'not registered
                boolRegistered = False
                ' ProjectPanelBuilder 2012 temporary.
                MsgBox("ProjectPanelBuilder is now in DEMO MODE." & vbCr & _
                "The following are unavailable until you register your copy of ProjectPanel :" & vbCr & vbCr & _
                "- Save" & vbCr & _
                "- Print" & vbCr & _
                "- Print Preview" & vbCr & _
                "- Paste To AutoCAD" & vbCr & _
                "- Plan   (AutoCAD)" & _
                    vbCr & "- Build   (AutoCAD)" & _
                    vbCr & "- Assign   (AutoCAD)" & _
                    vbCr & vbCr & "Click OK to continue.", MsgBoxStyle.Information, "  ProjectPanelBuilder - DEMO MODE")

            ElseIf retValue = 4 Then 'cancelled
                EndTheProgram()
                Return Nothing
            Else
                EndTheProgram()
                Return Nothing
            End If
        End If


        strPathWin = cPnl.GetWinPath
        strPathWinHelp = strPathWin & "\Help"
        strPathWinSys = cPnl.GetWinSystemPath
        strPathINI = iniPath(iniName)


        ' Start-up ends without a message here when mFont.UsingLargFont is True.
        If mFont.UsingLargFont Then
            EndTheProgram()
            Return Nothing
        End If

        '800 by 600 check
        If Screen.PrimaryScreen.Bounds.Width < 800 Then
            Dim MsgR As MsgBoxResult
            MsgR = MsgBox("Your current screen resolution is " & Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height & "." & Chr(13) + Chr(10) & _
                          "This program is designed to run at 800x600 or higher." & _
                          Chr(13) + Chr(10) + Chr(13) + Chr(10) + "Would you like to continue?", MsgBoxStyle.YesNo, "Screen resolution")
            If MsgR = MsgBoxResult.No Then
                EndTheProgram()
                Return Nothing
            End If

        End If

        'AutoCAD check
        If Not boolNoAutoCAD Then
            If SetACADObject() = False Then
                MsgBox("ACAD link error.", MsgBoxStyle.Information, "AutoCAD - Error")
                EndTheProgram()
                Return Nothing

            End If
        End If

        ' The write happens only after every check has passed. It goes to section iniName, key
        ' RootDir.
        cPnl.INI_Write(iniName, "RootDir", AppPath, strPathINI)

        ''colors & paths
        cClr.SetACADColors()

        ' The splash dialog is modal, so AutoCADError is checked only after the splash is closed.
        Call cPnl.ShowSplash(False, Bmp)

        If AutoCADError Then Return Nothing

        Return True

    End Function

    'generic panel builder function.
    Function ResizedBitmap(ByVal RT As Single, ByVal bmp As Bitmap) As Bitmap

        Dim resizedBmp As Bitmap

        Dim grp As Graphics
        Dim bmp2 As New Bitmap(bmp)   'orig bitmap

        ' RT is the scale factor. For example, 0.5 on a 200x100 bitmap gives 100x50. CType rounds
        ' to even, so 0.5 x 101 gives 50.
        resizedBmp = New Bitmap(CType(bmp2.Width * RT, Integer), CType(bmp2.Height * RT, Integer))
        grp = Graphics.FromImage(resizedBmp)
        grp.DrawImage(bmp2, 0, 0, resizedBmp.Width + 1, resizedBmp.Height + 1)
        grp.Dispose()
        bmp2.Dispose()

        Return resizedBmp

    End Function


    ''' <summary>
    ''' Reusable function that that allows you to prevent users from pressing the CONTROL+X (close) button on your form
    ''' </summary>
    ''' <param name="frmForm">Handle to the form you would like to diable the control button on</param>
    ''' <remarks></remarks>
    ''' 
    'ProjectPanelBuilder 2012

    Private Declare Auto Function GetSystemMenu Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal bRevert As Integer) As IntPtr
    Private Declare Auto Function GetMenuItemCount Lib "user32.dll" (ByVal hMenu As IntPtr) As Integer
    Private Declare Auto Function DrawMenuBar Lib "user32.dll" (ByVal hWnd As IntPtr) As Integer
    Private Declare Auto Function RemoveMenu Lib "user32.dll" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
    Private Const MF_BYPOSITION As Integer = &H400
    Private Const MF_REMOVE As Integer = &H1000

    ''' <summary>
    '''Property ReadOnly Checks if the farmework has been registered or not.
    ''' </summary>
    ''' <remarks></remarks>

    Public ReadOnly Property PMRegistered() As Boolean
        Get
            Return boolRegistered
        End Get
    End Property


    Public Sub RemoveCloseButton(ByVal frmForm As Form)
        Dim hSysMenu As IntPtr
        hSysMenu = GetSystemMenu(frmForm.Handle, False)
        If Not hSysMenu.Equals(IntPtr.Zero) Then
            Dim MenuItemCount As Integer = GetMenuItemCount(hSysMenu)
            If MenuItemCount > 0 Then
                ' The last item is removed first so that the position MenuItemCount - 2 still
                ' points to the intended item on the next call.
                RemoveMenu(hSysMenu, MenuItemCount - 1, MF_BYPOSITION Or MF_REMOVE)
                RemoveMenu(hSysMenu, MenuItemCount - 2, MF_BYPOSITION Or MF_REMOVE)
                DrawMenuBar(frmForm.Handle)
            End If
        End If
    End Sub

    '''ProjectPanelBuilder 2012
    ''' <summary>
    '''Function Reads a specific key from a specific section from the ini file and returns its Values
    ''' </summary>
    ''' <param name="SectionName">Key Holding Section, Mandatory , NO [ ] are needed</param>
    ''' <param name="KeyName">Key Containing the Value ,mandatory</param>
    ''' <param name="INIPath">Ini Path Mandatory</param>
    ''' <param name="DefaultValue">Default Value , OPTIONAL</param>
    ''' <returns>Key Value if found otherwise returns Default Value</returns>
    ''' <remarks></remarks>

    Public Function INI_Read(ByVal SectionName As String, ByVal KeyName As String, ByVal INIPath As String, Optional ByVal DefaultValue As String = "") As String
        Dim ret As Integer
        Dim strTemp As New System.Text.StringBuilder(500)
        Dim strValue As String
        ret = GetPrivateProfileString(SectionName, KeyName, DefaultValue, strTemp, strTemp.Capacity, INIPath)
        strValue = strTemp.ToString
        ' ret is the number of characters copied, not counting the terminator. The buffer holds
        ' 500 characters, so longer values come back truncated. When the key is missing,
        ' DefaultValue is returned.
        Return strValue.Substring(0, ret)

    End Function

    ''' <summary>
    ''' Sub writes Values to a key on a specific section in the ini file.
    ''' </summary>
    ''' <param name="SectionName">Key Holding Section, mandatory , NO [ ] are needed</param>
    ''' <param name="KeyName">Key Containing the Value ,mandatory</param>
    ''' <param name="Value">Value to be Writen to the Key, Set "" for clearing a value</param>
    ''' <param name="INIPath">Ini Path, Mandatory</param>
    ''' <remarks></remarks>


    Public Sub INI_Write(ByVal SectionName As String, ByVal KeyName As String, ByVal Value As String, ByVal INIPath As String)

        Dim rtr As Integer
        rtr = WritePrivateProfileString(SectionName, KeyName, Value, INIPath)


    End Sub
    ''' <summary>
    ''' Always writes through the profile API first. Only for the key "Project Path" may it then
    ''' rewrite the whole file as UTF-16. In that rewrite, every line containing the key name is
    ''' replaced and blank lines are dropped.
    ''' </summary>
    Public Sub INI_Write_test(ByVal SectionName As String, ByVal KeyName As String, ByVal Value As String, ByVal INIPath As String)
        Dim rtr As Integer
        Dim OldStr, NewStr As String
        Dim writeout As Boolean
        Dim myStreamReader As System.IO.StreamReader
        Dim myStreamWriter As System.IO.StreamWriter
        Dim myLine As String
        Dim i, LineCtr As Integer
        Dim NewFileArray() As String
        rtr = WritePrivateProfileString(SectionName, KeyName, Value, INIPath)

        ' This test is case-sensitive, so a path ending in ".INI" skips the rewrite.
        If INIPath.Contains(".ini") = True Then
            MsgBox("value pass to ini  = " & Value)
            NewStr = Value
            OldStr = INI_Read(SectionName, KeyName, INIPath)
            MsgBox("value from ini  = " & OldStr)

            If KeyName = "Project Path" Then
                If OldStr <> NewStr Then
                    MsgBox("save as unicode")
                    myStreamReader = New System.IO.StreamReader(INIPath)
                    LineCtr = -1
                    While myStreamReader.Peek <> -1
                        With myStreamReader
                            myLine = .ReadLine
                            If myLine.Length > 0 Then
                                LineCtr = LineCtr + 1
                                ReDim Preserve NewFileArray(LineCtr)

                                If myLine.Contains(KeyName) Then
                                    NewFileArray(LineCtr) = "Project Path=" & NewStr
                                Else
                                    NewFileArray(LineCtr) = myLine
                                End If
                            End If

                        End With

                    End While

                    myStreamReader.Close()

                    'output to ini file

                    writeout = False
                    myStreamWriter = New System.IO.StreamWriter(INIPath, writeout, System.Text.Encoding.Unicode)

                    For i = 0 To LineCtr
                        myStreamWriter.WriteLine(NewFileArray(i))

                    Next

                    myStreamWriter.Close()
                End If
            End If
        End If


    End Sub

    'used in UtlDefaults
    Public Function GetWinPath() As String
        ' PURPOSE: Retrieves the Windows Directory Path
        GetWinPath = Environ("Windir")
    End Function

    'ProjectPanelBuilder 2012
    Public Function GetWinSystemPath() As String
        ' PURPOSE: Retrieves the system Directory Path
        GetWinSystemPath = Environ("Windir") & "\System"
    End Function

    ''' <summary>
    ''' Lists file names only, without folders or subfolders, and always returns Nothing.
    ''' Directory.GetFiles throws when thePath does not exist.
    ''' </summary>
    Public Function FillFileNameList(ByVal thePath As String, ByVal lstBox As ListBox) As String
        ' PURPOSE: Fills the list box with the names of the files in the directory
        Dim strFileName As String
        Dim strFiles() As String = Directory.GetFiles(thePath)
        Dim theC As Integer
        With lstBox
            .Items.Clear()
            .Refresh()
            For theC = 0 To strFiles.Length - 1
                strFileName = Path.GetFileName(strFiles(theC))
                .Items.Add(strFileName)
            Next
        End With
        Return Nothing
    End Function

    Private Declare Function GetTempPath Lib "kernel32.dll" Alias "GetTempPathA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer

    ''' <summary>
    ''' Uses a 100-character ANSI buffer, and the result is cut at the first null character.
    ''' </summary>
    Public Function GetUserWinTemp() As String
        ' PURPOSE: Retrieves user's temporary Directory Path
        Dim strTemp As String
        strTemp = New String(ChrW(0), 100)
        GetTempPath(100, strTemp)
        strTemp = strTemp.Substring(0, InStr(strTemp, vbNullChar) - 1)
        GetUserWinTemp = strTemp
    End Function


    'used in utlAutoCAD
    Public Function GetACADStylePath(ByRef RegularPath As String) As String
        '''ProjectPanelBuilder 2012
        ' PURPOSE: Converts full path such as "C:\windows\win.com" to a double slash
        '          path required by AutoCAD in SCRIPT or MACRO files:
        '          (e.g. "C:\\Windows\\Win.com"
        ' Last updated: 12 Sept 97

        Dim strTemp As String
        Dim strNewPath As String

        Dim theC As Short
        strNewPath = ""
        ' When theC is 0, Left returns "", which adds nothing, so the loop effectively starts at
        ' the first character.
        For theC = 0 To Len(RegularPath)
            strTemp = Left(RegularPath, theC)
            Dim currentString As String
            currentString = Right(strTemp, 1)

            If currentString = "\" Then
                currentString = "\\"
                strNewPath = Trim(strNewPath) + currentString
            Else
                strNewPath = strNewPath + currentString

            End If
        Next

        GetACADStylePath = strNewPath

    End Function

    'The following function searches for our specific XX part number within a partNumber string
    'and replaces it with the neccessing width.  
    'It is called from cbolttype and cPropertytype
    'used in cBoltType and cPropertyType

    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String

        Dim location As Integer
        location = InStr(UCase(PartNumberToChange), "XX")
        If location > 0 Then
            Mid(PartNumberToChange, location, 2) = TheWidth
            FindPartNumber_Full = PartNumberToChange
        Else
            FindPartNumber_Full = PartNumberToChange
        End If

    End Function

    ''' <summary>
    ''' ShowAsAbout is set before the dialog opens so that frmSplash can read it while it loads.
    ''' </summary>
    Public Sub ShowSplash(ByVal showAbout As Boolean, ByVal btmp As Bitmap)
        'Splash screen
        Dim splash As New frmSplash
        ShowAsAbout = showAbout
        splash.picPicture.Image = btmp
        splash.ShowDialog()
        splash.Dispose()
    End Sub

    Public Sub ShowProjectPath()
        'project explorer
        Dim fmExp As New frmProjectExplorer
        fmExp.ShowDialog()
        fmExp.Dispose()
    End Sub

    ''' <summary>
    ''' The name and bitmap are stored in module fields before the dialog opens, because
    ''' frmProjectBuilt reads them from there.
    ''' </summary>
    Public Sub ShowProjectBuilt(Optional ByVal panelTypeName As String = "", Optional ByVal panelBmp As Bitmap = Nothing)
        'Built Result
        strPanelTypeName = panelTypeName
        bmpPanelType = panelBmp
        Dim fmBuilt As New frmProjectBuilt
        fmBuilt.ShowDialog()
        fmBuilt.Dispose()
    End Sub

    Public Function PanelClose() As Boolean
        'used with ClosePanelBuilder test -- close demo info
        Return ClosePanelBuilder
    End Function
    Public Function PanelDesign() As Boolean
        'used with panel design test
        Return Design
    End Function
    Public Function PrjProject() As Boolean
        'used to set project is open
        Return boolPrjProject
    End Function
    ''' <summary>
    ''' The match is exact and case-sensitive on pnlName &amp; fileExt, so fileExt must include its
    ''' dot. Only the first match is selected. An empty pnlName leaves the current selection as it
    ''' is.
    ''' </summary>
    Public Sub HightlightPanelTypeList(ByVal lstType As ListBox, ByVal fileExt As String, ByVal pnlName As String)
        If pnlName <> "" Then
            With lstType
                Dim i As Integer
                Dim pnlType As String
                .ClearSelected()  'clear the selected items first
                pnlType = pnlName & fileExt
                For i = 0 To .Items.Count - 1
                    If CStr(.Items(i)) = pnlType Then
                        .SetSelected(i, True)
                        ' Lets the list repaint the new selection before control returns to the
                        ' caller.
                        Application.DoEvents()
                        Exit For
                    End If
                Next
            End With
        End If
    End Sub
    Public Property CurrentSelectedType() As String
        Get
            Return CurrentType
        End Get
        Set(ByVal value As String)
            CurrentType = value
        End Set
    End Property
    Public ReadOnly Property ThheProjectNam() As String
        Get
            Return strTheProjectName
        End Get
    End Property
    Public ReadOnly Property TheProjectPath() As String
        Get
            Return strTheProjectPath
        End Get
    End Property
    Public ReadOnly Property The3DSym_Dir() As String
        Get
            Return strThe3DSym_Dir
        End Get
    End Property

    Public ReadOnly Property PathINI() As String
        Get
            Return strPathINI
        End Get
    End Property
    Public ReadOnly Property TheSIFFiles_Dir() As String
        Get
            Return strTheSIFFiles_Dir
        End Get
    End Property
    Public ReadOnly Property SelectedTypesToPrint() As String()
        Get
            Return SelectedTypes
        End Get
    End Property
    Public ReadOnly Property TotalPanelTypeToPrint() As Integer
        Get
            Return TotalPanelType
        End Get
    End Property
    Public ReadOnly Property SelectedListIndexToPrint() As Integer
        Get
            Return SelectedListIndex
        End Get
    End Property

    Public Sub Delete_PanelType(ByVal PanelTypeFileName As String, ByVal strTheProjectPath As String, ByVal strThe3DSym_Dir As String, ByVal strTheSIFFiles_Dir As String)
        'Used in frmProjects/designpanel
        Dim DotLocation As Integer
        Dim PanelFileNameMain As String
        If (PanelTypeFileName <> "") Then
            ' Only the last extension is removed, so "Wall.v2.PTY" gives the base name "Wall.v2".
            DotLocation = InStrRev(PanelTypeFileName, ".")
            If DotLocation > 0 Then
                PanelFileNameMain = Left(PanelTypeFileName, DotLocation - 1)
            End If

            ' Every Kill runs even when an earlier one fails, so a missing file does not stop the
            ' remaining deletions.
            On Error Resume Next
            Kill(strTheProjectPath & "\" & PanelFileNameMain & ".pty")
            Kill(strTheSIFFiles_Dir & "\" & PanelFileNameMain & ".Jpeg")
            Kill(strThe3DSym_Dir & "\" & PanelFileNameMain & ".msb")
            ' The extensions are spelt as the programs write them (x.pty, x.msb, <width>x.sif), which
            ' matters where file names are case-sensitive.
            ' Only a .sif or .typ file whose name is the base name behind a width's digits goes.
            ' For base P1, that is both P1.sif and 48P1.sif, but not 48AP1.sif of type AP1.
            For Each strExt As String In New String() {".sif", ".typ"}
                Dim strFile As String = Dir(strTheSIFFiles_Dir & "\" & "*" & PanelFileNameMain & strExt)
                Do While strFile <> ""
                    If Not Left(strFile, Len(strFile) - Len(PanelFileNameMain & strExt)) Like "*[!0-9]*" Then Kill(strTheSIFFiles_Dir & "\" & strFile)
                    strFile = Dir()
                Loop
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the user answers No. Selected names are collected before anything is
    ''' removed, because removing items shifts the indices the selection is read from.
    ''' </summary>
    Public Function DeletPanelTypeSelected(ByVal lstBox As ListBox, ByVal strTheProjectPath As String, ByVal strThe3DSym_Dir As String, ByVal strTheSIFFiles_Dir As String) As Boolean
        'used in frmProjects delete click
        Dim theC As Integer
        If MsgBox("Are you sure you want to delete the selected panel type(s)?", vbQuestion + vbYesNo, "  Confirm Delete") = vbYes Then
            Dim strListBoxOfThePanelTypesToBeDelete() As String
            ' Slots are indexed by list position. Slots for unselected items stay Nothing, which
            ' compares equal to "", so the delete loop skips them.
            ReDim strListBoxOfThePanelTypesToBeDelete(lstBox.Items.Count - 1)

            For theC = 0 To lstBox.Items.Count - 1
                If lstBox.GetSelected(theC) = True Then
                    strListBoxOfThePanelTypesToBeDelete(theC) = lstBox.Items.Item(theC)
                End If
            Next theC

            ' The end value of a For loop is evaluated only once. The loop therefore keeps the
            ' original count while items are removed, and the array still has one slot per
            ' original position.
            For theC = 0 To lstBox.Items.Count - 1
                If strListBoxOfThePanelTypesToBeDelete(theC) <> "" Then
                    Delete_PanelType(strListBoxOfThePanelTypesToBeDelete(theC), strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
                    lstBox.Items.Remove(strListBoxOfThePanelTypesToBeDelete(theC))

                End If
            Next theC
            Return True
        End If
        Return False
    End Function
End Class
