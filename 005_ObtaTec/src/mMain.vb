' Starts the application and holds shared helper functions. Main refuses to run a second copy and
' reads the -SNAFOO and -NOACAD switches. It then hands start-up to the cPB library along with the
' splash bitmap, the icon and the 2D plan lists. Next it copies the project paths reported by cPB
' into module variables and shows the panel builder form modally. A start-up exception, a False
' result from StartApp or a True result from PanelClose ends the process through EndTheProgram.
' The remaining functions format colour legends, error messages, part numbers and tooltip text.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Threading
Imports Microsoft.Win32

Module mMain

    Public Sub Main()
        Dim frmPB As frmPanelBuilder
        Dim bmp As Bitmap = My.Resources.Splash

        Dim ico2 As System.Drawing.Icon = My.Resources.PPTOS

        Dim APP_NAME As String
        Dim bNoACAD As Boolean
        Dim SpashTimer As Integer = 425
        ' The form is created here but shown only at the end, after the module path variables are
        ' set.
        frmPB = New frmPanelBuilder()
        APP_NAME = "PPTOS"
        ' GetProcessesByName includes this process, so an upper bound above zero means another
        ' copy with the same name is running.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            MsgBox("This program has already been run.", MsgBoxStyle.Information)
            EndTheProgram()
        End If
        Dim bSnafooArgument As Boolean
        Dim strCmdLnArguments As String
        ' Matching is case-insensitive and looks anywhere inside an argument, so -snafoo, or a
        ' longer argument containing it, also counts.
        For Each strCmdLnArguments In System.Environment.GetCommandLineArgs()
            If InStr(UCase(strCmdLnArguments), "-SNAFOO") > 0 Then
                bSnafooArgument = True
                Exit For
            End If
        Next
        For Each strCmdLnArguments In System.Environment.GetCommandLineArgs()
            If InStr(UCase(strCmdLnArguments), "-NOACAD") > 0 Then
                bNoACAD = True
                Exit For
            End If
        Next

        ' Symbols and names pair by position, 12 of each, for example -GARDAVAN09DL with 90cm Wide Door
        ' (Left Swing).
        planSymbol2D = "-GARDAVAN04P_,-GARDAVAN06P_,-GARDAVAN08P_,-GARDAVAN09P_,-GARDAVAN10P_,-GARDAVAN12P_,-GARDAVAN14P_,-GARDAVAN15P_,-GARDAVAN09DL,-GARDAVAN10DL,-GARDAVAN09DR,-GARDAVAN10DR"
        planName2D = "40cm Wide Plan,60cm Wide Plan,80cm Wide Plan,90cm Wide Plan,100cm Wide Plan,120cm Wide Plan,140cm Wide Plan,150cm Wide Plan,90cm Wide Door (Left Swing),100cm Wide Door (Left Swing),90cm Wide Door (Right Swing),100cm Wide Door (Right Swing)"

        Try 'try to run the programm
            'start the application
            If cPB.StartApp(bSnafooArgument, bNoACAD, AppPath(), AppName(), bmp, planSymbol2D, planName2D, ico2, SpashTimer, APP_NAME, CatalogCode, STITLE) = False Then EndTheProgram()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Panel Builder - Error")
            EndTheProgram()
        End Try
        ' The short pause and DoEvents let pending window messages be handled before the project
        ' panel is shown.
        Thread.Sleep(300) 'milliseconds
        System.Windows.Forms.Application.DoEvents()
        Try
            ' Shows the project panel with an empty name; if PanelClose then reports True, the
            ' program ends instead of opening the builder.
            cPB.ShowProjectBuilt("", Nothing)
            If cPB.PanelClose() Then
                EndTheProgram()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Panel Builder - Error")
            EndTheProgram()
        End Try
        ' Paths are copied from cPB only after the project panel step. The running version is then
        ' written to the INI file under APP_NAME with the Version key.
        strThe3DSym_Dir = cPB.The3DSym_Dir
        strTheProjectName = cPB.ThheProjectNam
        strTheProjectPath = cPB.TheProjectPath
        strPathINI = cPB.PathINI
        strTheSIFFiles_Dir = cPB.TheSIFFiles_Dir
        strVersion = Application.ProductVersion.ToString()
        cPB.INI_Write(APP_NAME, "Version", strVersion, strPathINI)
        System.Windows.Forms.Application.DoEvents()
        ' ShowDialog blocks until the builder closes, and Main returns after that.
        frmPB.ShowDialog()
    End Sub
    ''' <summary>
    ''' Releases the module's library objects, then End stops the process at once, so no code after
    ''' a call to this routine runs.
    ''' </summary>
    Public Sub EndTheProgram()
        cPB = Nothing
        cColor = Nothing
        cCopy = Nothing
        cPrint = Nothing
        End
    End Sub

#Region "Common Functions"

    Public Function AppPath() As String
        Return System.AppDomain.CurrentDomain.BaseDirectory

    End Function

    Public Function AppName() As String
        Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Name
    End Function

    ''' <summary>
    ''' Joins ColorText entries 1 to 10 as text=ColorN pairs separated by four spaces, with a comma
    ''' before entry 6 instead. For example, A=Color1    B=Color2 ... E=Color5,F=Color6.
    ''' ColorText(0) is not used.
    ''' </summary>
    Public Function FabricColorLegend() As String
        Dim intC As Integer
        Dim strFabric As String
        Dim strColorNames As String
        strFabric = ""
        For intC = 1 To 10
            ' The accumulated string is never empty after the first pass, so only entry 1 has no
            ' leading separator.
            If strFabric = "" Then
                strFabric = ColorText(intC) & "=Color" & intC
            Else
                If intC <= 5 Then
                    strColorNames = strFabric & "    " & ColorText(intC) & "=Color" & intC
                    strFabric = strColorNames
                ElseIf intC = 6 Then
                    strColorNames = strFabric & "," & ColorText(intC) & "=Color" & intC
                    strFabric = strColorNames
                Else
                    strColorNames = strFabric & "    " & ColorText(intC) & "=Color" & intC
                    strFabric = strColorNames
                End If
            End If
        Next
        Return strFabric
    End Function
    ''' <summary>
    ''' Reads the description, number and source from the current Err object, then clears it, so it
    ''' must be called before anything else resets Err.
    ''' </summary>
    Public Sub ErrMsg(ByVal Text As String)
        MsgBox("An Error Occured when  " & Text & vbCr & vbCr & "Error Description = " & Err.Description & vbCr & "Error Number = " & Err.Number, MsgBoxStyle.Exclamation, Err.Source & " - Error ")
        Err.Clear()
    End Sub

    ''' <summary>
    ''' Forces the sixth character to a lowercase x; for example, ABCDE1GH becomes ABCDExGH. Because
    ''' of On Error Resume Next, a part number shorter than six characters comes back unchanged, and
    ''' an empty one returns an empty string.
    ''' </summary>
    Public Function PartNumber_XXChange(ByVal PartNumberToChange As String) As String
        On Error Resume Next
        Dim strR As String
        Dim strNewPartNumber As String
        If PartNumberToChange > "" Then
            strR = Mid(PartNumberToChange, 6, 1)
            strNewPartNumber = PartNumberToChange
            If Trim(strR) <> "x" Then
                Mid(PartNumberToChange, 6, 1) = "x"
                strNewPartNumber = PartNumberToChange
            End If
            Return strNewPartNumber
        Else
            strNewPartNumber = ""
            Return strNewPartNumber
        End If
    End Function
    ''' <summary>
    ''' Returns the final character; an empty string makes Substring throw.
    ''' </summary>
    Function LastChar(ByVal s As String) As String

        Return s.Substring(s.Length - 1)

    End Function

    ''' <summary>
    ''' Wraps text at spaces: each word is appended with a trailing space, and once a line passes 70
    ''' characters it is closed with CrLf. If the leftover tail is under 8 characters, the last CrLf
    ''' is removed so the tail joins the previous line; a 75-character line followed by the word end
    ''' therefore stays one line.
    ''' </summary>
    Friend Function SplitToolTip(ByVal strOrig As String) As String
        Dim cDelim As String
        cDelim = " "
        Const cCrLf As String = vbCrLf
        Const iCHRLIMIT As Integer = 70
        Dim astrWords As String()
        Dim strLine As String = Nothing
        Dim strWord As String
        Dim strNewFormat As String = Nothing
        astrWords = strOrig.Split(CChar(cDelim))
        For Each strWord In astrWords
            strLine = strLine & strWord & cDelim
            If Len(strLine) > iCHRLIMIT Then
                strNewFormat = strNewFormat & strLine & cCrLf
                strLine = ""
            End If
        Next
        If Len(strLine) < 8 AndAlso strNewFormat IsNot Nothing Then
            strNewFormat = strNewFormat.Substring(0, strNewFormat.Length - 2)
        End If
        Return strNewFormat & strLine
    End Function

    ''' <summary>
    ''' Pads the option name toward 15 characters, then adds a tab, the description and a carriage
    ''' return. Because of Math.Abs, a longer name is padded too; an 18-character name gets 3
    ''' spaces. A counter of zero or less returns an empty string.
    ''' </summary>
    Public Function OptionsOnToolTip(ByVal ONCounter As Integer, ByVal sON As String, ByVal sOD As String) As String
        Dim iLoop As Integer
        Dim strONpName As Integer
        If ONCounter > 0 Then
            iLoop = 15
            strONpName = sON.Length
            strONpName = Math.Abs(iLoop - strONpName)
            Return sON & Space(strONpName) & vbTab & sOD & vbCr
        End If
        Return ""
    End Function
#End Region

End Module
