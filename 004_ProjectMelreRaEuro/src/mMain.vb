' Starts the application: it refuses to run beside a second instance, reads two command-line
' switches and passes the splash image, icon, plan lists and settings to CPB.StartApp. It then
' shows the built project and opens the panel builder form, calling EndTheProgram instead when a
' step returns a stop value or throws.
Imports System.Drawing.Color
Imports System.Drawing.Bitmap
Imports System.Array
Imports System.Math
Imports System.Reflection

Module mMain

#Region "Main"
    Sub Main()

        Dim MyImage As Bitmap = My.Resources.Splash

        Dim MyIcon As Icon
        MyIcon = My.Resources.PPTLE

        Dim PageLimit As Integer = 425

        Dim frmTileMenu As New frmPanelBuilder

        Dim AppProdName As String = "PPTFE"
        'Check if another instance of this program is already running
        If UBound(System.Diagnostics.Process.GetProcessesByName(Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then

            MsgBox("This program has already been run.", MsgBoxStyle.Information)
            EndTheProgram()

        End If

        Dim BIMConfiguration As Boolean
        Dim CmdLine As String
        For Each CmdLine In Environment.GetCommandLineArgs()
            ' Upper-casing and InStr match -SNAFOO anywhere inside any argument, in any letter
            ' case, including the executable path that comes first.
            If (InStr(UCase(CmdLine), "-SNAFOO") > 0) Then
                BIMConfiguration = True
                Exit For
            End If
        Next

        Dim OpenProjectOption As Boolean
        Dim NoAcad As String
        For Each CmdLine In Environment.GetCommandLineArgs()
            If (InStr(UCase(CmdLine), "-NOACAD") > 0) Then
                OpenProjectOption = True
                Exit For
            End If
        Next
        ' The two lists hold eleven comma-separated entries each, in the same order of sizes.
        planSymbol2D = "-TLE06P_,-TLE07P_,-TLE08P_,-TLE09P_,-TLE10P_,-TLE11P_,-TLE12P_,-TLE13P_,-TLE14P_,-TLE15P_,-TLE16P_"
        planName2D = "60cm Wide Plan,70cm Wide Plan,80cm Wide Plan,90cm Wide Plan,100cm Wide Plan,110cm Wide Plan,120cm Wide Plan,130cm Wide Plan,140cm Wide Plan,150cm Wide Plan,160cm Wide Plan"
        Try
            If CPB.StartApp(BIMConfiguration, OpenProjectOption, AppPath(), AppName(), MyImage, planSymbol2D, planName2D, MyIcon, PageLimit, AppProdName, CatalogCode, STITLE) = False Then
                EndTheProgram()
            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Panel Builder - Error")
            EndTheProgram()
        End Try

        ' The pause and DoEvents let pending window messages be handled before the project view is
        ' shown.
        Threading.Thread.Sleep(300)
        Application.DoEvents()

        Try
            CPB.ShowProjectBuilt("", Nothing)
            ' When PanelClose returns True, the program ends instead of opening the panel builder.
            If CPB.PanelClose() = True Then
                EndTheProgram()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Panel Builder - Error")
            EndTheProgram()
        End Try
        
        ShowPanelBuilder(AppProdName, frmTileMenu)

    End Sub
    Public Function AppPath() As String

        AppPath = AppDomain.CurrentDomain.BaseDirectory

    End Function

    Public Function AppName() As String

        Return System.Reflection.Assembly.GetExecutingAssembly.GetName.Name

    End Function

#End Region

End Module
