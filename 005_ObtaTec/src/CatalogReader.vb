Module CatalogReader
    ''' <summary>
    ''' The ANSI entry point. The path comes back as a null-terminated string written into the
    ''' buffer passed in.
    ''' </summary>
    Private Declare Function SHGetSpecialFolderPath Lib "SHELL32.DLL" Alias "SHGetSpecialFolderPathA" ( _
    ByVal hWnd As IntPtr, _
    ByVal lpszPath As String, _
    ByVal nFolder As Integer, _
    ByVal fCreate As Boolean) As Boolean

    Enum mceIDLPaths
        'Virtual folders
        CSIDL_BITBUCKET = &HA '// Recycle bin—file system directory containing file objects in the user's recycle bin.

        'file system %SYSTEMROOT% \Fonts
        CSIDL_FONTS = &H14

        'Favorites folder
        CSIDL_FAVORITES = &H6

        'directory for a user.
        CSIDL_PERSONAL = &H5 '// My Documents folder

        'program group of the All Users profile.
        CSIDL_COMMON_PROGRAMS = &H17
        CSIDL_PROGRAMS = &H2 '// Start Menu/Programs

        '%USERPROFILE% \ApplicationData
        CSIDL_APPDATA = 26
        '%USERPROFILE%\Local Settings\Application Data
        CSIDL_LOCAL_APPDATA = 28
        ' %USERPROFILE% \SendTo
        CSIDL_SENDTO = 9
        ' %USERPROFILE% \Start Menu
        CSIDL_STARTMENU = 11
        ' %USERPROFILE%\Start Menu\Programs\Startup
        CSIDL_STARTUP = 7

        'application data for all users. A typical path is C:\Documents and Settings\All Users\Application Data.
        CSIDL_COMMON_APPDATA = 35 '// C:\Documents and Settings\All Users\Application Data
        'file system directory for components that are shared across applications.
        CSIDL_PROGRAM_FILES_COMMON = &H2B

        'file system directory for Internet cookies.
        CSIDL_COOKIES = &H21

        '  Non-localized startup folder
        CSIDL_ALTSTARTUP = &H1D
        CSIDL_COMMON_ALTSTARTUP = &H1E
        CSIDL_COMMON_DESKTOPDIRECTORY = &H19 ' // All Users\Desktop
        CSIDL_COMMON_DOCUMENTS = &H2E ' // All Users\Documents
        CSIDL_COMMON_FAVORITES = &H1F
        CSIDL_COMMON_STARTMENU = &H16 ' // All Users\Start Menu
        CSIDL_COMMON_STARTUP = &H18 ' // All Users\Startup
        CSIDL_COMMON_TEMPLATES = &H2D ' // All Users\Templates
        CSIDL_DESKTOPDIRECTORY = &H10 ' // %USERPROFILE%\Desktop
        CSIDL_HISTORY = &H22 ' // %USERPROFILE%\Local Settings\History
        CSIDL_INTERNET_CACHE = &H20 ' // %USERPROFILE%\Local Settings\Temporary Internet Files
        CSIDL_PROGRAM_FILES = &H26 ' // C:\Program Files
        CSIDL_RECENT = &H8 ' // %USERPROFILE%\Recent
        CSIDL_SYSTEM = &H25 ' // GetSystemDirectory()
        CSIDL_TEMPLATES = &H15
        CSIDL_WINDOWS = &H24 ' // GetWindowsDirectory()
    End Enum
    Public Function GetSpecialFolder_PM(ByVal eSpecialFolder As mceIDLPaths, PM As String) As String
        Try
            Dim r As Long
            Dim sPath As String

            ' 260 characters is the Windows MAX_PATH limit, so the buffer holds any path this call
            ' can return.
            sPath = Space(260)
            r = SHGetSpecialFolderPath(IntPtr.Zero, sPath, eSpecialFolder, False)
            If Trim(sPath) <> vbNullChar Then
                ' Keeps the text before the first null and adds a backslash, so the result is the
                ' folder path, a backslash, then PM. If no null is found, InStr gives 0, Left$
                ' throws, and the Catch shows the message and returns an empty string.
                sPath = Left$(sPath, InStr(sPath, vbNullChar) - 1) & "\"
            End If
            Return sPath & PM
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Reading Catalog")
            Return ""
        End Try
    End Function
    Public Function TempPath() As String
        ' The trailing backslash lets callers append a file name directly onto the result.
        Return GetSpecialFolder_PM(mceIDLPaths.CSIDL_COMMON_APPDATA, "LanleVel\")
    End Function

End Module
