' Shared helpers for the forms: INI file reads and writes through the kernel32 profile calls,
' folder and assembly lookups, lenient text-to-number and text-to-Boolean conversion, checking and
' replacing characters that are not allowed in file names, bitmap scaling, tooltip line padding,
' and removing a form's close box through user32 menu calls. The module keeps no state of its own,
' and each routine works only from its arguments and the system. The Win32 declarations below are
' private, so other code reaches them only through these wrappers.
Imports System.Drawing.Drawing2D
Imports System.Text
Imports Microsoft.Win32
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Module mComm
#Region "Declarations"
    ''' <summary>
    ''' Declared without Auto and aliased to the "A" entry points, so strings are passed as ANSI
    ''' text.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias _
        "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As _
        String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias _
        "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, _
        ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Integer, _
        ByVal lpFileName As String) As Integer

    Private Declare Function GetTempPath Lib "kernel32" Alias "GetTempPathA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer

    Private Declare Function CheckAccessCodeVB Lib "pmaccess.dll" Alias "CheckAccessCodeVB" (ByVal ProgramCode As Integer) As Integer

    Private Declare Auto Function GetSystemMenu Lib "user32.dll" (ByVal hWnd As IntPtr, _
                                     ByVal bRevert As Integer) As IntPtr

    Private Declare Auto Function GetMenuItemCount Lib "user32.dll" (ByVal hMenu As IntPtr) _
                                                As Integer

    Private Declare Auto Function DrawMenuBar Lib "user32.dll" (ByVal hWnd As IntPtr) _
                                                As Integer

    ''' <summary>
    ''' Both flags are ORed together in RemoveCloseButton so that the position argument is read as a
    ''' zero-based index, not as a command ID.
    ''' </summary>
    Const MF_REMOVE As Int32 = &H1000
    Const MF_BYPOSITION As Int32 = &H400

    Private Declare Auto Function RemoveMenu Lib "user32.dll" (ByVal hMenu As IntPtr, _
                                   ByVal nPosition As Integer, _
                                   ByVal wFlags As Integer) As Integer

#End Region

    Public Function GetMyDocumentsDir() As String
        GetMyDocumentsDir = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
    End Function

    ' Returns App Path
    Public Function AppPath() As String
        AppPath = AppDomain.CurrentDomain.BaseDirectory
    End Function

    ' Returns Application Name
    Public Function AppName() As String
        AppName = System.Reflection.Assembly.GetExecutingAssembly.GetName.Name
    End Function

    Public Function GetWinPath() As String
        'Returns the path for the Windows directory of the current computer in the form: c:\windows
        GetWinPath = Environ("Windir")
    End Function
    Public Function GetWinSystemPath() As String
        'Returns the path for the Windows System directory of the current computer in the form: c:\windows\System

        GetWinSystemPath = Environ("Windir") & "\System"
    End Function
    ''' <summary>
    ''' The 256-character buffer holds at most 255 characters plus the terminator, so longer values
    ''' come back cut short. A missing key or section returns DefaultValue, because the API copies
    ''' that value into the buffer.
    ''' </summary>
    Public Function INI_Read(ByVal SectionName As String, ByVal KeyName As String, ByVal INIPath As String, Optional ByVal DefaultValue As String = "") As String

        Dim intCharCount As Integer
        Dim strTemp As String
        Dim objResult As New StringBuilder(256)

        ' Capacity is still 256 here. The return value is the number of characters copied, not
        ' counting the terminating null.
        intCharCount = GetPrivateProfileString(SectionName, KeyName, DefaultValue, objResult, objResult.Capacity, INIPath)

        strTemp = objResult.ToString()

        ' Keeps only the characters the API reported. For the stored value abc the count is 3 and
        ' the result is "abc".
        Return strTemp.Substring(0, intCharCount)

    End Function
    Public Sub INI_Write(ByVal SectionName As String, ByVal KeyName As String, ByVal Value As String, ByVal INIPath As [String])
        ' The API result is discarded, so a failed write, such as to a read-only path, goes
        ' unnoticed.
        WritePrivateProfileString(SectionName, KeyName, Value, INIPath)
    End Sub
    ''' <summary>
    ''' Rt is parsed with the current culture, and text that is not a number throws FormatException.
    ''' For example, Rt "0.5" on a 200x100 bitmap gives 100x50. CInt rounds half to even, so a width
    ''' of 101 at 0.5 becomes 50. The caller's bitmap is left untouched and the caller owns the
    ''' returned bitmap.
    ''' </summary>
    Public Function ResizedBitmap(ByVal Rt As String, ByVal bmp As Bitmap) As Bitmap
        Dim mybmp As Bitmap
        Dim mgraphics As Graphics
        Dim rate As Single
        Dim kbmpNew As Bitmap
        rate = Single.Parse(Rt)
        kbmpNew = New Bitmap(bmp)
        mybmp = New Bitmap(CInt(kbmpNew.Width * rate), CInt(kbmpNew.Height * rate))
        mgraphics = Graphics.FromImage(mybmp)
        ' The copy is drawn one pixel wider and taller than the target so the right and bottom
        ' edges are covered; the overflow is clipped.
        mgraphics.DrawImage(kbmpNew, 0, 0, (mybmp.Width + 1), (mybmp.Height + 1))
        mgraphics.Dispose()
        kbmpNew.Dispose()
        ResizedBitmap = mybmp
    End Function
    ''' <summary>
    ''' IsNumeric accepts decimals and large values. "2.6" becomes 3, while "3000000000" passes the
    ''' check but makes CInt throw OverflowException. Text that is not numeric returns 0.
    ''' </summary>
    Public Function ConvertStrToInt(ByVal str As String) As Integer
        If IsNumeric(str) Then
            If str = "0" Then
                Return 0
            Else
                Return CInt(str)
            End If
        Else
            Return 0
        End If
    End Function
    Public Function ConvertStrToDbl(ByVal str As String) As Double
        If IsNumeric(str) Then
            If str = "0" Then
                Return 0
            Else
                Return CDbl(str)
            End If
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Numeric text goes through CBool, so "0" gives False and any other number, such as "2", gives
    ''' True. Other text is True only for "true" in any letter case, so "Yes" gives False.
    ''' </summary>
    Public Function ConvertStrToBool(ByVal str As String) As Boolean
        If Not IsNumeric(str) Then
            Select Case UCase(str)
                Case "FALSE"
                    Return False
                Case "TRUE"
                    Return CBool(str)
                Case Else
                    Return False
            End Select
        Else
            Return CBool(str)
        End If
    End Function
    Public Function CheckSpecialChar(ByVal StringToCheck As String) As Integer
        ' Used to look for any number of character in a string
        ' Tested for any character either in, or not in the string
        ' Return value of 0 indicates none of the characters is in the string

        Dim i As Integer

        ' Positions are combined with a bitwise Or, so only zero versus nonzero has meaning. A
        ' space at 3 and "*" at 4 give 7, which is not a position.
        i = InStr(StringToCheck, " ") Or InStr(StringToCheck, "*") Or InStr(StringToCheck, "/") Or InStr(StringToCheck, "\") Or InStr(StringToCheck, ":") Or InStr(StringToCheck, "?") Or InStr(StringToCheck, Chr(34)) Or InStr(StringToCheck, "<") Or InStr(StringToCheck, ">") Or InStr(StringToCheck, "|")
        CheckSpecialChar = i
    End Function
    ''' <summary>
    ''' Replaces the same ten characters that CheckSpecialChar tests, each with "_". For example, "a
    ''' b:c" becomes "a_b_c".
    ''' </summary>
    Public Function FindreplaceSpecialChar(ByVal StringToCheck As String) As String

        Dim sTempSpec As String
        sTempSpec = StringToCheck
        ' Replace each character with a "_"
        sTempSpec = ReplaceSpecialChar(sTempSpec, " ", "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, "*", "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, "/", "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, "\", "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, ":", "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, "?", "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, Chr(34), "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, "<", "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, ">", "_")
        sTempSpec = ReplaceSpecialChar(sTempSpec, "|", "_")

        FindreplaceSpecialChar = sTempSpec

    End Function

    ''' <summary>
    ''' Replace already swaps every occurrence in one pass. The loop repeats until strFind no longer
    ''' occurs, so strReplace must not contain strFind.
    ''' </summary>
    Public Function ReplaceSpecialChar(ByVal strSource As String, ByVal strFind As String, ByVal strReplace As String) As String

        Dim ThePos As Integer
        Dim TheLine As String

        TheLine = strSource
        'Get the position from where we are going to remove the characters
        Do
            ThePos = InStr(TheLine, strFind)
            If ThePos = 0 Then
                Exit Do
            End If

            TheLine = Replace(TheLine, strFind, strReplace)

        Loop

        'Return the value
        ReplaceSpecialChar = TheLine

    End Function
    ''' <summary>
    ''' Pads the option name to 15 columns before a tab, the description and a carriage return.
    ''' "ABC" gets 12 spaces. Names longer than 15 characters take the absolute difference, so a
    ''' 20-character name gets 5 spaces. A counter of zero or less returns an empty string.
    ''' </summary>
    Public Function OptionsOnToolTip(ByVal ONCounter As Integer, ByVal sON As String, ByVal sOD As String) As String
        Dim SpaceLength As Integer
        Dim ReqLenght As Integer
        Dim AddSpace As Integer
        Dim StrToolTip As String


        If ONCounter > 0 Then
            SpaceLength = 15
            ReqLenght = sON.Length
            'Find the required space
            AddSpace = SpaceLength - ReqLenght
            AddSpace = Math.Abs(AddSpace)

            StrToolTip = sON & Space(AddSpace) & vbTab & sOD & vbCr
            OptionsOnToolTip = StrToolTip
        Else
            OptionsOnToolTip = ""
        End If
    End Function
    Public Sub RemoveCloseButton(ByVal frmForm As System.Windows.Forms.Form)
        Dim hsysmenu As IntPtr
        ' With bRevert 0 this returns the form's own copy of the system menu, which can be edited.
        ' Reading Handle creates the window if it does not exist yet.
        hsysmenu = GetSystemMenu(frmForm.Handle, 0)

        If (Not hsysmenu.Equals(IntPtr.Zero)) Then
            Dim cnt As Integer
            cnt = GetMenuItemCount(hsysmenu)
            If cnt > 0 Then
                ' The last item is removed first so that index cnt - 2 still refers to the item
                ' just before it. The title bar close box follows the last item, and DrawMenuBar
                ' shows the change.
                RemoveMenu(hsysmenu, cnt - 1, MF_REMOVE Or MF_BYPOSITION)
                RemoveMenu(hsysmenu, cnt - 2, MF_REMOVE Or MF_BYPOSITION)
                DrawMenuBar(frmForm.Handle)
            End If
        End If
    End Sub

End Module
