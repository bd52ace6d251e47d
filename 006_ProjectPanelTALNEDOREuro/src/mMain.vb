' Starts the application and hosts small shared helpers. Main refuses a second running copy, reads
' the -SNAFOO and -NOACAD switches, and passes the plan lists and the INI name to cPB.StartApp. It
' then shows the project step, copies the resulting paths into mDeclare globals, records the
' version and opens the main form modally. Any failure or cancel goes to EndTheProgram, which
' stops the process at once. The remaining functions build display strings for the print preview,
' the color legend and option tooltips, and patch part numbers.
Option Explicit On
Module mMain
    ''' <summary>
    ''' Releases the library objects, then the End statement stops the process immediately, so no
    ''' code after a call to this runs.
    ''' </summary>
    Public Sub EndTheProgram()
        cPB = Nothing
        cColor = Nothing
        cCopy = Nothing
        cPrint = Nothing
        End
    End Sub
    Public Sub Main()
        Dim SplashBitmap As Bitmap = My.Resources.Splash
        Dim Icon As Icon = My.Resources.PPTST
        Dim blnIsInDevelopment As Boolean
        Dim intSplashLeftMargin As Integer = 425
        Dim FormPanelBuilder As New frmPanelBuilder
        ' Counts processes sharing this executable's name; an upper bound above 0 means at least
        ' one copy is running besides this one.
        If UBound(System.Diagnostics.Process.GetProcessesByName _
             (System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then
            MsgBox("Application is already running.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            EndTheProgram()
        End If

        Dim SnafooFound As Boolean
        Dim Arg As String
        ' Checking for Snafoo
        For Each Arg In Environment.GetCommandLineArgs
            ' The match is case-insensitive and by substring, so any argument containing the
            ' switch, e.g. "/x-snafoo", counts.
            If InStr(UCase(Arg), "-SNAFOO") > 0 Then
                SnafooFound = True
                Exit For
            End If
        Next
        ' Checking for NoACAD mode
        Dim StrNOACAD As String
        For Each StrNOACAD In Environment.GetCommandLineArgs
            ' The -NOACAD switch sets blnIsInDevelopment, which is passed to StartApp.
            If InStr(UCase(StrNOACAD), "-NOACAD") > 0 Then
                blnIsInDevelopment = True
                Exit For
            End If
        Next

        ' The two lists are parallel: the nth symbol pairs with the nth display name, twelve
        ' entries each, eight plan widths followed by four door entries.
        planSymbol2D = "-TALNEDOR18P_,-TALNEDOR24P_,-TALNEDOR30P_,-TALNEDOR36P_,-TALNEDOR42P_,-TALNEDOR48P_,-TALNEDOR54P_,-TALNEDOR60P_,-TALNEDOR36DL,-TALNEDOR36DR,-TALNEDOR42DL,-TALNEDOR42DR"
        planName2D = "18"" Wide Plan,24"" Wide Plan,30"" Wide Plan,36"" Wide Plan,42""Wide Plan,48"" Wide Plan,54"" Wide Plan,60"" Wide Plan,36"" Wide Door (Left Swing),36"" Wide Door (Right Swing),42"" Wide Door (Left Swing),42"" Wide Door (Right Swing)"

        Try
            ' A False return or any exception ends the program before any window opens.
            If cPB.StartApp(SnafooFound, blnIsInDevelopment, AppPath(), AppName(), SplashBitmap, planSymbol2D, planName2D, Icon, intSplashLeftMargin, strIniName, CatalogCode, STITLE) = False Then
                EndTheProgram()
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Panel Builder - Error")
            EndTheProgram()
        End Try

        ' Waits 300 ms and pumps pending window messages before the project step is shown.
        System.Threading.Thread.Sleep(300)
        System.Windows.Forms.Application.DoEvents()

        Try
            cPB.ShowProjectBuilt("", Nothing)
            ' When PanelClose is True the project step was closed without continuing, so the
            ' program stops.
            If cPB.PanelClose = True Then
                EndTheProgram()
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Panel Builder - Error")
            EndTheProgram()
        End Try

        strThe3DSym_Dir = cPB.The3DSym_Dir
        strTheProjectName = cPB.ThheProjectNam
        strTheProjectPath = cPB.TheProjectPath
        strPathINI = cPB.PathINI
        strTheSIFFiles_Dir = cPB.TheSIFFiles_Dir

        strVersion = Application.ProductVersion.ToString
        ' Stores the running build's version under the key "Version" in the INI file at
        ' strPathINI.
        cPB.INI_Write(strIniName, "Version", strVersion, strPathINI)

        System.Windows.Forms.Application.DoEvents()

        ' The call is modal, so Main returns only after the main form closes.
        FormPanelBuilder.ShowDialog()
    End Sub
    Public Function AppPath() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function
    Public Function AppName() As String
        Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Name
    End Function
    ''' <summary>
    ''' Joins the tile labels for panels 1 to pnlIndex into two semicolon-separated strings and
    ''' hands them to cPrint along with the mDeclare preview fields; a False result or an exception
    ''' ends the program.
    ''' </summary>
    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)
        Dim SurfaceBitmap As Bitmap = My.Resources.Surface

        Try
            Dim TileC As Integer
            Dim TileTextTemp, TileTextTemp2 As String
            With cPrint
                TileTextTemp = ""
                TileTextTemp2 = ""
                For TileC = 1 To pnlIndex
                    ' An empty accumulator means no separator is added yet, so empty leading
                    ' labels add nothing: labels "", "B", "C" give "B;C".
                    If TileTextTemp = "" Then
                        TileTextTemp = TileColorTextLabel(TileC)
                        TileTextTemp2 = TileColorTextLabelTop(TileC)
                    Else
                        TileTextTemp = TileTextTemp & ";" & TileColorTextLabel(TileC)
                        TileTextTemp2 = TileTextTemp2 & ";" & TileColorTextLabelTop(TileC)
                    End If

                Next
                ' The top-row label string is passed before the main label string.
                If .LoadPrintPreview(PanelTypeBitmap, TileTextTemp2, TileTextTemp, str_Prj_Pnl_Name, strFabricLegend, 800, SurfaceBitmap, Text_Notes, 9, pnlIndex, TypeDescription, mPanelBuilder.PanelOptionPreview, 525, Not True) = False Then EndTheProgram()
            End With
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Preview - Error")
            EndTheProgram()
        End Try
    End Sub
    ''' <summary>
    ''' With colors A to J the result is "A=Color1    B=Color2 ... E=Color5,F=Color6    G=Color7 ...
    ''' J=Color10"; a comma replaces the spacing before entry 6.
    ''' </summary>
    Public Function FabricColorLegend() As String
        Dim StrTemp As String
        Dim I As Integer
        StrTemp = ""
        For I = 1 To 10
            If StrTemp = "" Then
                StrTemp = ColorText(I) & "=Color" & I
            Else
                If I <= 5 Then
                    StrTemp = StrTemp & "    " & ColorText(I) & "=Color" & I
                ElseIf I = 6 Then
                    StrTemp = StrTemp & "," & ColorText(I) & "=Color" & I
                Else
                    StrTemp = StrTemp & "    " & ColorText(I) & "=Color" & I
                End If
            End If
        Next
        Return StrTemp
    End Function
    Public Function PartNumber_XXChange(ByVal PartNumberToChange As String) As String
        On Error Resume Next
        Dim CharChange As String
        Dim PartNumberTemp As String

        ' Any non-empty string compares greater than "", so only empty input returns "".
        If PartNumberToChange > "" Then
            CharChange = Mid$(PartNumberToChange, 6, 1)
            PartNumberTemp = PartNumberToChange
            ' The check is case-sensitive, so "X" is also rewritten; "MTPMN0836" becomes
            ' "MTPMNx836". The Mid$ statement edits the local ByVal copy.
            If Trim(CharChange) <> "x" Then
                Mid$(PartNumberToChange, 6, 1) = "x"
                PartNumberTemp = PartNumberToChange
            End If
            Return PartNumberTemp
        Else
            PartNumberTemp = ""
            Return PartNumberTemp
        End If
    End Function
    Public Function LastChar(ByVal s As String) As String
        ' An empty string throws, because Substring gets a start of -1.
        Return s.Substring(s.Length - 1)
    End Function
    ''' <summary>
    ''' Pads sON to a 15-character column, then adds a tab, sOD and a carriage return; a counter of
    ''' 0 or less yields "".
    ''' </summary>
    Public Function OptionsOnToolTip(ByVal ONCounter As Integer, ByVal sON As String, ByVal sOD As String) As String
        If ONCounter > 0 Then
            Dim strLeft As Integer = 15
            Dim strLen As Integer = sON.Length
            Dim strTemp As String

            ' Because of Abs, a name longer than 15 still gets padding: length 5 gets 10 spaces,
            ' length 18 gets 3.
            strLen = Math.Abs(strLeft - strLen)
            strTemp = sON & Space(strLen) & vbTab & sOD & Chr(13)
            Return strTemp
        Else
            Return ""
        End If
    End Function
End Module
