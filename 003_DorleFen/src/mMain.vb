' Runs the startup checks and global setup, and returns False to stop the launch. StartPB refuses
' a second running copy, creates the shared cPanel objects, sets the temp and INI paths, and
' checks font size and screen width. It then records the version and install folder in the INI
' file and loads colors.
Option Strict Off
Option Explicit On
Imports System.Reflection
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports System.Math

Module mMain
	
	Public Function StartPB(ByVal tmpPath As String) As Boolean
        Dim I As Short

        ' Find Out if the project is running more than once ???
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            ' GetProcessesByName includes this process, so an upper bound above zero means another
            ' copy with the same process name is running.
            MsgBox("This program has already been run.", MsgBoxStyle.Information)
            StartPB = False
            Exit Function
        End If

        Try
            ' cPanel gets indices 0 to 4, and each panel is given its own index.
            ReDim cPanel(0 To 4)

            For I = 0 To 4
                cPanel(I) = New cGaldaLinPanel
                cPanel(I).Index = I
            Next

            sTempFilePath = tmpPath

            strPathINI = GetWinPath() & "\" & inifileName & ".ini"

            If UsingLargFont() Then
                StartPB = False
                Exit Function
            End If
            ' The message offers Yes and No, but the answer is not read, so startup continues
            ' either way.
            If Screen.PrimaryScreen.Bounds.Width < 800 Then
                MsgBox("Your current screen resolution is " _
                            & Screen.PrimaryScreen.Bounds.Width & "x" _
                            & Screen.PrimaryScreen.Bounds.Height & "." _
                            & vbCrLf _
                            & "This program is designed to run at 800x600 or higher.", MsgBoxStyle.YesNo, "Screen resolution")
            End If

            myDocument = GetMyDocumentsDir()
            strVersion = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
            ' strPathINI must already be set before these writes, which store the assembly version
            ' and AppPath.
            INI_Write(inifileName, "Version", strVersion, strPathINI)
            INI_Write(inifileName, "RootDir", AppPath, strPathINI)

            cColor.SetACADColors()
        Catch ex As Exception
            ' Any exception during setup is shown and stops startup; True is returned only after
            ' every step has run.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "ProjectPanel for Selrilia Euro T/O/S")
            StartPB = False
            Exit Function
        End Try
        Return True
    End Function
	
End Module
