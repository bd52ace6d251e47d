Option Strict Off
Option Explicit On
Module mACADLink
    Public Structure COPYDATASTRUCT
        Dim dwData As Integer
        Dim cdData As Integer
        Dim lpData As String
    End Structure
    ''' <summary>
    ''' The values are AutoCAD major version numbers, matched as strings in SetACADObject.
    ''' </summary>
    Enum ACADVersions
        AV_2000 = 15
        AV_2001_2006 = 16
        AV_2007_2008 = 17
    End Enum
    Public Const ACAD_CLASS As String = "AutoCAD.Application"
    ''' <summary>
    ''' 74 is the Windows WM_COPYDATA message, 0x4A.
    ''' </summary>
    Public Const WM_COPYDATA As Short = 74
    Public Const SW_HIDE As Short = 0
    Public Const SW_MAXIMIZE As Short = 3
    Public Const SW_MINIMIZE As Short = 6
    Public Const SW_RESTORE As Short = 9
    Public Const SW_SHOW As Short = 5
    Public Const SW_SHOWDEFAULT As Short = 10
    Public Const SW_SHOWMAXIMIZED As Short = 3
    Public Const SW_SHOWMINIMIZED As Short = 2
    Public Const SW_SHOWMINNOACTIVE As Short = 7
    Public Const SW_SHOWNA As Short = 8
    Public Const SW_SHOWNOACTIVATE As Short = 4
    Public Const SW_SHOWNORMAL As Short = 1
    Public ACADVersion As ACADVersions
    Public CustomColor As Integer 'return 1-255 inclusive for a custom AutoCAD color selected by the user
    Public AssignCanceled As Boolean 'used by frmAssign

    Public ACAD_CLASS_CurVer As String 'run-time class for AutoCAD

    Public Function GetOrCreateAcadInstance() As Object

        'for win xp. check to see if an instance of acad is already open. If none, create one
        Dim frm As New frmStatus

        'cannot refer to late bound object with early bound code, so create late bound here and convert to early within the calling code later as declared in mDeclare.bas
        '"Dim objACAD As AutoCAD.AcadApplication" <- cannot do this during design. PB needs early bound to Acad objects in some places
        Dim objACAD As Object = Nothing

        Try
            ' GetObject with no path attaches to a running instance and throws if there is none,
            ' which falls through to starting one. If both fail, Nothing is returned.
            objACAD = GetObject(, ACAD_CLASS)
            frm.Show("Linking to AutoCAD...")
            ' DoEvents lets the status form paint before Sleep blocks the UI thread.
            Application.DoEvents()
            System.Threading.Thread.Sleep(300)
        Catch
            Try
                objACAD = CreateObject(ACAD_CLASS)   'Start AutoCAD
                frm.Show("Starting AutoCAD...")
                Application.DoEvents()
                System.Threading.Thread.Sleep(100)
            Catch
            End Try
            frm.Close()
            Return objACAD
        End Try
        frm.Close()
        Return objACAD

    End Function

    Public Function GetACAD_CurrentVersion(Optional ByVal ClassID As String = "AutoCAD.Application") As String
        'supply the ClassID (e.g. "Word.Application" or "AutoCAD.Application"), and get the latest version of that ClassID. Will return empty ClassID does not exist

        Return GetString("HKEY_CLASSES_ROOT\" & ClassID & "\CurVer")

    End Function

    Private Function IsAutoCADOpen() As Boolean
        'uses a late bound objACAD for GetObject that determines if ACAD is open. ACAD_CLASS_CurVer must be set before using.

        On Error Resume Next
        ' This replaces the shared objACAD and then sets it to Nothing, so calling this drops any
        ' existing link. The caller must assign objACAD again afterwards.
        objACAD = GetObject(, ACAD_CLASS_CurVer)
        IsAutoCADOpen = (Err.Number = 0)
        objACAD = Nothing
        Err.Clear()

    End Function
    Public Function SetACADObject() As Boolean
        'This will set the objACAD object that is declared in the mDeclare.bas module
        'Used ONLY for late binding to AutoCAD. To early bind alot of routines needed to be redesigned
        'there was only a few that needed to be, since objACAD was already made.
        Dim frm As frmStatus
        Dim iFound As Integer
        Dim vers As Object


        'check new registry location for version key
        ACAD_CLASS_CurVer = GetACAD_CurrentVersion(ACAD_CLASS)
        If ACAD_CLASS_CurVer = vbNullString Then
            'no versions of AutoCAD is installed then
            MsgBox("Could not start AutoCAD.  This is most likely because AutoCAD is not installed on your computer.", MsgBoxStyle.Critical, "  AutoCAD Could Not Be Found")
            ' If EndTheProgram returns, this branch ends without a Return, so the function returns
            ' False.
            Call EndTheProgram()
        Else
            frm = New frmStatus
            ' The probe releases its reference, so GetObject is called again. AutoCAD may close in
            ' between, which the Catch reports.
            If IsAutoCADOpen() Then
                'need to use the Late bound object here, because Early bound objects do nnot connect to currently running
                'AutoCAD applications, as designed
                Try
                    objACAD = GetObject(, ACAD_CLASS_CurVer)
                Catch ex As System.Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Linking to AutoCAD - error")
                    Return False
                End Try
                frm.Show("Linking to AutoCAD...")
                Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
            Else
                ' The status form is shown before CreateObject because starting AutoCAD blocks
                ' this thread until it is running.
                frm.Show("Starting AutoCAD...")
                Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                Try
                    objACAD = CreateObject(ACAD_CLASS_CurVer) 'Start AutoCAD
                Catch ex As System.Exception
                    frm.Close()
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Starting AutoCAD - error")
                    Return False
                End Try
            End If


            ' An instance started by CreateObject is not visible until this is set. objACADDoc is
            ' read once here and does not follow later document switches.
            objACAD.Visible = True 'set AutoCAD window to visible
            objACADDoc = objACAD.ActiveDocument
            vers = objACAD.Version
            ' Keeps only the major number, so "17.1" becomes "17" and "16.2" becomes "16"; a
            ' version string without a dot is compared whole.
            iFound = InStr(vers, ".")
            If iFound > 0 Then
                'abbreviate the version so it does not show minor updates
                'this is independent of the 4th level version number
                vers = Left(vers, iFound - 1)
            End If

            ' Major versions other than 15, 16 or 17 match no case and leave ACADVersion at its
            ' previous value, which is 0 if it was never set.
            Select Case vers
                Case "15"
                    ACADVersion = ACADVersions.AV_2000
                Case "16"
                    ACADVersion = ACADVersions.AV_2001_2006
                Case "17"
                    ACADVersion = ACADVersions.AV_2007_2008
            End Select

            Application.DoEvents()
            ' The match is on the exact window caption, and the result is ignored.
            App_Activate(objACAD.Caption) 'display AutoCAD window
            frm.Close()
            Return True
        End If

    End Function

    Public Function App_Activate(Optional ByVal Title As String = "", Optional ByVal ClassName As String = "", Optional ByVal RestoreWindow As Boolean = False) As Boolean

        Dim Ret As Integer
        Dim pointer As String

        Try
            If ClassName <> "" Then
                pointer = vbNullString
                Ret = FindWindow(ClassName, pointer)
                ' FindWindow returns 0 when no window matches; 1 is treated the same way. A failed
                ' class lookup falls back to the title when one is given.
                If (Ret = 0 Or Ret = 1) And Title = "" Then
                    'No app by that name is running or window minimized
                    App_Activate = False
                    Exit Function
                ElseIf (Ret = 0 Or Ret = 1) And Title <> "" Then
                    pointer = vbNullString
                    Ret = FindWindow(pointer, Title)
                    If Ret = 0 Or Ret = 1 Then
                        'No app be found running or window minimized
                        App_Activate = False
                        Exit Function
                    End If
                End If
            ElseIf Title <> "" Then
                pointer = vbNullString
                Ret = FindWindow(pointer, Title)
                If Ret <> 0 And Ret <> 1 Then GoTo keepgoing
                'No app by that name is running or window minimized
                App_Activate = False
                Exit Function
            Else
                'No app by that name is running or window minimized
                App_Activate = False
                Exit Function
            End If

keepgoing:

            If RestoreWindow Then
                ' SW_SHOW then SW_RESTORE brings back a hidden or minimized window before it is
                ' made foreground.
                ShowWindow(Ret, SW_SHOW)
                ShowWindow(Ret, SW_RESTORE)
            End If

            Application.DoEvents()

            ' Windows can refuse the foreground change, and it returns 0 when it does.
            Ret = SetForegroundWindow(Ret)
            If Ret = 0 Then
                'Could not set app to foreground
                App_Activate = False
                Exit Function
            End If

            App_Activate = True

        Catch
            Err.Clear()
            App_Activate = False
        End Try

    End Function
    Public Sub ACADCommand(ByRef ACADCmd As String)
        Try
            ' AutoCAD is activated first, and the appended vbCr acts as Enter to run the command.
            ' Errors are only shown, so callers cannot detect a failed send.
            App_Activate(objACAD.Caption)
34:         objACADDoc.SendCommand(ACADCmd & vbCr)
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Send Command to ACAD - Error")
        End Try

    End Sub

    Public Function ReplaceSymbol(ByVal strPanelType As String) As Boolean
        'This function, when called, will replace the existing panel type with the type that was selected.
        'It re-uses the TAG information that was created when the old panel was drawn.
        'The code will loop through the selected symbols until it finds and TAGS with or without "ITEXT".
        'The ITEXT, which may have sysmbols around it will be used to build the new panel type string.
        'The symbol surrounding the ITEXT will be used to loocate the quantity value of the panel type.
        'there had to be two different layer names used for CP2000 because the first layer in CP2000 for final works
        'is already been used by AutoCAD to implement simple sub-directories inside a .dwg file.

        Dim sTextData As String = ""
        Dim iCtr As Integer
        Dim objSymBuild As Object
        Dim objBuild As Object
        Dim objAttributes As Object
        Dim objTempBlk As Object
        Dim objSS As Object
        Dim ptInsPnt As Object
        Dim dRot As Double
        Dim dScaleX As Double
        Dim dScaleY As Double
        Dim dScaleZ As Double
        Dim sPanelType As String = "", sTagExpanded As String
        Dim bBlk As Boolean
        Dim frmP As frmProgress

        'insure the autocad window is shown and activated.
        Try
            ' Reading Caption throws when objACAD is Nothing or the link is lost; this is the only
            ' link check before the drawing is changed.
            Call App_Activate(objACAD.Caption)
        Catch ex As System.Exception
            AutoCADError = NoLinkToAutoCAD(True, False)
            Return False
        End Try

        Try
            'NOTE:  THE SECTION THAT PLACES SYMBOL BELONGS IN mACADlineart.bas module
            'determine if a selection set exist, if not, a new selection set will be made.
            For Each objSS In objACADDoc.SelectionSets
                'delete the selection set if it exists
                If objSS.Name = "NewSS" Then
                    ' SelectionSets.Add fails when the name already exists, so a leftover "NewSS"
                    ' is removed first. Names are unique, so the loop can stop at the first match.
                    objSS.Delete()
                    Exit For
                End If
            Next

            'create a new selection set called NewSS
            objSS = objACADDoc.SelectionSets.Add("NewSS")

            'let user make selection
            objSS.SelectOnScreen()

            'show and arm me for progress bar activities
            frmP = New frmProgress
            With frmP
                .ProgressBar.Minimum = 0
                ' Value is raised once per selected entity, so it reaches Maximum exactly and
                ' never exceeds it. An empty selection skips the loop.
                .ProgressBar.Maximum = objSS.Count
                .ProgressBar.Value = 0
                .Show()
            End With

            'trying to search for the symbol(S) that contains the PANEL TYPE information and TAG information
            For Each objBuild In objSS


                'Update progress bar
                frmP.ProgressBar.Value += 1
                Application.DoEvents()

                sPanelType = ""
                sTextData = ""
                objSymBuild = objBuild

                ' Placement is copied before Erase below, because the replacement must reuse the
                ' point, rotation and scale of the erased block.
                ptInsPnt = objSymBuild.InsertionPoint
                dRot = objSymBuild.Rotation
                dScaleX = objSymBuild.XScaleFactor
                dScaleY = objSymBuild.YScaleFactor
                dScaleZ = objSymBuild.ZScaleFactor
                'NOTE:  THE SECTION THAT PLACES SYMBOL BELONGS IN mACADlineart.bas module
                'obtain the current attributes.
                objAttributes = objSymBuild.GetAttributes
                ' GetAttributes returns an empty array (UBound -1) for a block without attributes,
                ' and the tag scan is skipped. An entity that is not a block reference raises an
                ' error on the reads above, which ends the whole loop in the Catch. Blocks already
                ' swapped stay swapped.
                If UBound(objAttributes) > -1 Then
                    'know which attribute is which TAG STRING value
                    'trying to find the symbol with the text type of information using CAP letters for searching
                    For iCtr = LBound(objAttributes) To UBound(objAttributes)
                        'check earler version that uses "ITEXT1"
                        If UCase(objAttributes(iCtr).TagString) = "ITEXT1" Then
                            'build the ITEXT1 tag string so the current PANEL TYPE
                            'description can be found
                            sTextData = UCase(objAttributes(iCtr).TextString)
                        End If
                        'check latest version that uses "ITEXT"
                        If UCase(objAttributes(iCtr).TagString) = "ITEXT" Then
                            'build the ITEXT tag string so the current PANEL TYPE
                            'description can be found
                            sTagExpanded = UCase(objAttributes(iCtr).TextString)


                            'Grab the PANEL TYPE information so it can be replaced portion only
                            'that displays the existing PANEL TYPE
                            If sTagExpanded.Contains(sTextData) Then
                                ' The new text is the part before the ITEXT1 text, so "P1 4 V.36H
                                ' X 24W" with ITEXT1 "4 V.36H X 24W" gives "P1 ". If sTextData is
                                ' empty, Contains is true and IndexOf returns 0, so sPanelType
                                ' becomes empty and the block is skipped. Both texts are
                                ' upper-cased, so the match does not depend on case.
                                sPanelType = sTagExpanded.Substring(0, sTagExpanded.IndexOf(sTextData))
                            Else
                                sPanelType = sTagExpanded
                            End If

                        End If

                    Next

                End If

                'OK, now for the purpose of this module we only want to modify the PANEL TYPE portion
                'of the TAG STRING (PANELTYPE & QUANITY V.INCHES Hx W.INCHES W) BLOCK or Block with out the Quantity data.
                'Replacement TAG information will need to be captured from the base_TAGxxx block and placed in the ITEXT
                'Base_TAGxxx blocks are symbol blocks used in the PPN cad routine:

                'Now, the SymbolName which is the PANEL TYPE and not the QUANTITY V.INCHES Hx W.INCHES W values
                'replace symbol will search for the panel without the tag data, include the tag data and if the tag data is the same the operator will have
                'a message stating so. There are tow modes depending if the tag data is included or not included.

                If sPanelType <> "" Then 'if sPanelType is blank then the current symbol is not one of our PPN uilt blocks, and it is OK to skip over the symbol
                    ' The new block name is the kept prefix followed by the chosen type, e.g. "P1
                    ' " & "B" gives "P1 B". The name must match an existing block definition
                    ' exactly.
                    Dim sCleanPanelType As String = sPanelType & strPanelType
                    bBlk = False
                    For Each objTempBlk In objACADDoc.Blocks
                        Application.DoEvents()

                        If objTempBlk.Name = sCleanPanelType Then
                            bBlk = True
                            Exit For
                        End If
                    Next
                    ' When no definition has that name, the selected symbol is left as it is and
                    ' nothing is reported.
                    If bBlk Then                                            'if True enter Then statement
                        'delete block no longer needed
                        objSymBuild.Erase()

                        'Insert relavent block
                        objSymBuild = objACADDoc.ModelSpace.InsertBlock(ptInsPnt, sCleanPanelType, dScaleX, dScaleY, dScaleZ, dRot)

                        bBlk = False
                    End If
                End If
            Next

            'insure the autocad window is shown and activated.
            Call App_Activate(objACAD.Caption)

            frmP.Visible = False
            frmP.Close()

        Catch ex As System.Exception
            If frmP IsNot Nothing Then frmP.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "ProjetPanel - Error")
            Return False
        End Try
        Return True

    End Function
    Private Function CheckIfKeysPressed() As Boolean

        ' Check state of CTRL, ALT and SHIFT keys
        If mCaptureKey.GetAsyncKeyState(KEY_CONTROL) < 0 AndAlso mCaptureKey.GetAsyncKeyState(KEY_MENU) < 0 AndAlso mCaptureKey.GetAsyncKeyState(KEY_SHIFT) < 0 Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Function NoLinkToAutoCAD(ByVal noACAD As Boolean, Optional ByVal built As Boolean = False) As Boolean
        'the command line parameter -NoACAD needs to be used to force PaneBuilder to start without a link to AutoCAD
        'no link to AutoCAD for this mode

        If noACAD Then
            ' The return value always equals noACAD; built only chooses which message is shown.
            If built Then
                MsgBox("You currently have no link to AutoCAD so you can not plan, build or assign." & vbCr & vbCr & "If you wish to plan, build or assign a panel type, restart ProjectPanel with out the '-NoACAD' command line parameter.", MsgBoxStyle.Exclamation, "Not Connected To AutoCAD")
            Else
                MsgBox("You are currently not connected to AutoCAD or AutoCAD object has been lost." & vbCr & vbCr & _
                       "PanelBuilder will be closed.", MsgBoxStyle.Critical, "Not Connected To AutoCAD")
            End If
            Return True
        End If
        Return False
    End Function
    Public Function BlockExists(ByVal blockName As String) As Boolean

        Dim objTest As Object

        On Error Resume Next

        'if the symbol does not exist an error will be thrown by the 'objACADDoc.Blocks.item()
        'if the error is thrown the boolean result becomes False
        objTest = objACADDoc.Blocks.item(blockName)
        ' Err is reset by On Error Resume Next, so 0 here means the lookup by name succeeded.
        BlockExists = (Err.Number = 0)

    End Function
    Public Sub PlaceBlockSymbol(ByVal BlkName As String)
        'this sub takes the passed block name in the AutoCAD drawing and places it inthe AutoCAD drawing


        Dim cmd As String

        'insure that the AutoCAD drawing is the active window first
        Try
            Call App_Activate(objACAD.Caption)
        Catch ex As System.Exception
            AutoCADError = NoLinkToAutoCAD(True, False)
            Exit Sub
        End Try

        If BlockExists(BlkName) Then            'previously this mCommod sub, PlaceBlockSymbol BlkName parameter name was IBlockName
            ' A block named "X1" gives "PPN X1 N".
            cmd = "PPN " & BlkName & " N"       'Insert PPN symbol with tags, N (0) is the current point in Autocad
            'issue here. if lineart is being inserted for a previously inserted symbol then the layer variable
            'is designed to not become incrimented with letter suffix
            Call ACADCommand(cmd)
        Else
            'this error should never occur unless the ProjectPanel.dwg file was accidently modified and PPN.dwg is corrupt
            MsgBox("Block - (" & BlkName & ") does not exist.")
            Exit Sub
        End If

    End Sub


End Module
