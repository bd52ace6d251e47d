' Wraps the user32 WinHelp API for one help file and one owner window. The caller sets
' CallingHandle and HelpFile first. Each opening method then checks that a file is set, passes a
' command code with its data, and stores the result in lngReturnValue, which ErrorOccured reads.
' Three declarations bind the same WinHelpA entry point and differ only in the type of the data
' argument.
Option Explicit On

Imports System.Runtime.InteropServices

Public Class cHelp

    Private Structure MULTIKEYHELP

        Dim mkSize As Integer

        Dim mkKeylist As Byte

        <VBFixedString(256)> _
        Public szKeyphrase As String

    End Structure

    ''' <summary>
    ''' Pos fills wStructSize from Len(hwi), which counts rgchMember as the two characters that
    ''' VBFixedString fixes.
    ''' </summary>
    Private Structure HELPWININFO

        Dim wStructSize As Integer

        Dim X As Integer

        Dim Y As Integer

        Dim dX As Integer

        Dim dY As Integer

        Dim wMax As Integer

        <VBFixedString(2)> _
        Public rgchMember As String

    End Structure

    ''' <summary>
    ''' WinHelp command codes passed as wCommand; those typed Short widen to Integer at the call.
    ''' </summary>
    Const HELP_COMMAND As Integer = &H102

    Const HELP_CONTENTS As Integer = &H3

    Const HELP_CONTEXT As Short = &H1

    Const HELP_CONTEXTPOPUP As Integer = &H8

    Const HELP_FORCEFILE As Integer = 9

    Const HELP_HELPONHELP As Short = 4

    Const HELP_INDEX As Short = &H3

    Const HELP_KEY As Short = &H101

    Const HELP_MULTIKEY As Integer = &H201

    Const HELP_PARTIALKEY As Integer = &H105

    Const HELP_QUIT As Short = &H2

    Const HELP_SETCONTENTS As Integer = &H5

    Const HELP_SETINDEX As Short = &H5

    Const HELP_SETWINPOS As Integer = &H203

    Const HELP_TAB As Short = 15

    Const SW_HIDE As Short = 0

    Const SW_MINIMIZE As Short = 6

    Const SW_RESTORE As Short = 9

    Const SW_SHOW As Short = 5

    Const SW_SHOWMAXIMIZED As Short = 3

    Const SW_SHOWMINIMIZED As Short = 2

    Const SW_SHOWMINNOACTIVE As Short = 7

    Const SW_SHOWNA As Short = 8

    Const SW_SHOWNOACTIVATE As Short = 4

    Const SW_SHOWNORMAL As Short = 1

    Private lngHelpHandle As Integer
    ' Property used to return the calling window's handle

    Private lngCallingHandle As IntPtr
    ' Property used to store path and name of the help file

    Private strHelpFile As String
    ' Property used to return errors

    Private lngReturnValue As Integer

    ''' <summary>
    ''' Passes a HELPWININFO by reference as the data, and only Pos uses it. VBByRefStr marshals the
    ''' file name as the ANSI string that WinHelpA takes.
    ''' </summary>
    <DllImport("user32", EntryPoint:="WinHelpA", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, SetLastError:=True)> _
    Private Shared Function WinHelp( _
    ByVal hwnd As IntPtr, _
    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef lpHelpFile As String, _
    ByVal wCommand As Integer, _
    ByRef dwData As cHelp.HELPWININFO) As Integer
    End Function

    ''' <summary>
    ''' Takes numeric data, such as a context ID, or zero when the command needs none.
    ''' </summary>
    <DllImport("user32", EntryPoint:="WinHelpA", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, SetLastError:=True)> _
    Private Shared Function WinHelp_Long( _
    ByVal hwnd As IntPtr, _
    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef lpHelpFile As String, _
    ByVal wCommand As Integer, _
    ByVal dwData As Integer) As Integer
    End Function

    ''' <summary>
    ''' Takes text data, used for macros and index keywords.
    ''' </summary>
    <DllImport("user32", EntryPoint:="WinHelpA", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, CallingConvention:=System.Runtime.InteropServices.CallingConvention.StdCall, SetLastError:=True)> _
    Private Shared Function WinHelp_String( _
    ByVal hwnd As IntPtr, _
    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef lpHelpFile As String, _
    ByVal wCommand As Integer, _
    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef dwData As String) As Integer
    End Function

    Public Property CallingHandle() As IntPtr
        Get
            Return lngCallingHandle
        End Get
        Set(ByVal value As IntPtr)
            lngCallingHandle = value
        End Set
    End Property

    ''' <summary>
    ''' True when the last stored result is zero, which WinHelp returns on failure. A new instance
    ''' reports True before any call, since lngReturnValue starts at zero. The setter only shows a
    ''' message and stores nothing.
    ''' </summary>
    Public Property ErrorOccured() As Boolean
        Get
            If lngReturnValue = 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            MsgBox("This property is Read-Only.", MsgBoxStyle.Exclamation, "  Can't Change This Property")
        End Set
    End Property

    Public Property HelpFile() As String
        Get
            Return strHelpFile
        End Get
        Set(ByVal value As String)
            ' Only the last four characters are compared, ignoring case: "Guide.hlp" passes, while
            ' "Guide.chm" or any value under four characters is rejected and the previous file
            ' stays.
            If UCase(Right(value, 4)) <> ".HLP" Then
                MsgBox("The specified help file is not a valid WinHelp help file.", MsgBoxStyle.Exclamation, "  Invalid Help File Selected")
                ' A rejected file makes ErrorOccured report True; an accepted one stores 1 so it
                ' reports False.
                lngReturnValue = 0
            Else
                strHelpFile = value
                lngReturnValue = 1
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other commands, this skips the HelpFile check and sends HELP_QUIT even when no
    ''' file is set.
    ''' </summary>
    Public Sub CloseHelp()
        ' PURPOSE: CLoses the currently open WinHelp window

        lngReturnValue = WinHelp_Long(lngCallingHandle, strHelpFile, HELP_QUIT, 0)
    End Sub

    Public Sub OpenHelp()
        ' PURPOSE: Opens the WinHelp window to the Help Topics

        If CheckIfHelpOpen = False Then Return
        ' Zero is passed as data, and the result replaces any earlier one in lngReturnValue.
        lngReturnValue = WinHelp_Long(lngCallingHandle, strHelpFile, HELP_FORCEFILE, 0)
    End Sub

    Public Sub HowToUseHelp()
        ' PURPOSE: Launches a WinHelp window for explanation of help

        If CheckIfHelpOpen = False Then Return
        ' The file argument is empty, so the stored HelpFile never reaches WinHelp here, yet the
        ' check above still requires one.
        lngReturnValue = WinHelp_Long(lngCallingHandle, "", HELP_HELPONHELP, 0)
    End Sub

    Public Sub OpenContents()
        ' PURPOSE: Opens the WinHelp Help Topics tab

        If CheckIfHelpOpen = False Then Return
        lngReturnValue = WinHelp_Long(lngCallingHandle, strHelpFile, HELP_TAB, 0)
    End Sub

    Public Sub OpenTopic(ByVal lngContextID As Integer)
        ' PURPOSE: Opens the WinHelp window to the specified Help
        '          Topic Context ID

        If CheckIfHelpOpen = False Then Return

        ' The context ID passes through unchanged as the data argument.
        lngReturnValue = WinHelp_Long(lngCallingHandle, strHelpFile, HELP_CONTEXT, lngContextID)
    End Sub


    Public Sub PopUpTopic(ByVal lngTopicID As Integer)
        ' PURPOSE: Opens a WinHelp Popup window to the specified help
        '          Topic Context ID

        If CheckIfHelpOpen = False Then Return
        ' Same data as OpenTopic, but HELP_CONTEXTPOPUP shows the topic in a popup window.
        lngReturnValue = WinHelp_Long(lngCallingHandle, strHelpFile, HELP_CONTEXTPOPUP, lngTopicID)
    End Sub

    Public Sub RunMacro(ByVal strMacro As String)
        ' PURPOSE: Runs an Application Macro
        '          Macro should contain a list of commands;
        '          See Microsoft Knowledge Base (www.msn.com)
        '          Article in MSDN (2001) for examples

        If CheckIfHelpOpen = False Then Return
        lngReturnValue = WinHelp_String(lngCallingHandle, strHelpFile, HELP_COMMAND, strMacro)
    End Sub

    Public Sub OpenIndex(ByVal strSearch As String)
        ' PURPOSE: Opens an Index search of phrase.  If more than
        '          one article matches, then a 'disambiguation'
        '          dialog pops up

        If CheckIfHelpOpen = False Then Return
        ' The search text goes to WinHelp as a keyword with HELP_PARTIALKEY.
        lngReturnValue = WinHelp_String(lngCallingHandle, strHelpFile, HELP_PARTIALKEY, strSearch)
    End Sub

    ''' <summary>
    ''' Arguments arrive as top, left, height, width but are stored as left, top, width, height. For
    ''' example, Pos(10, 20, 300, 400) sets X=20, Y=10, dX=400, dY=300. wMax is set to 1 on every
    ''' call.
    ''' </summary>
    Public Sub Pos(ByVal lngTop As Integer, _
                    ByVal lngLeft As Integer, _
                    ByVal lngHeight As Integer, _
                    ByVal lngWidth As Integer, _
                    Optional ByVal boolCenterHelp As Boolean = False)

        ' PURPOSE: Positions the WinHelp window

        Dim hwi As HELPWININFO

        If CheckIfHelpOpen = False Then Return

        hwi.wStructSize = Len(hwi)
        hwi.X = lngLeft
        hwi.Y = lngTop
        hwi.dX = lngWidth
        hwi.dY = lngHeight
        hwi.wMax = 1

        lngReturnValue = WinHelp(lngCallingHandle, strHelpFile, HELP_SETWINPOS, hwi)
        ' Any nonzero result is folded to 1, so lngReturnValue stays 0 or 1, as the HelpFile
        ' setter leaves it.
        If lngReturnValue <> 0 Then lngReturnValue = 1
    End Sub

    ''' <summary>
    ''' Checks only that a help file name is stored. A Nothing value also fails, because VB string
    ''' comparison treats Nothing as empty. When this fails, callers return without changing
    ''' lngReturnValue.
    ''' </summary>
    Private Function CheckIfHelpOpen() As Boolean
        ' PURPOSE: Checns that .HelpFile property has been set
        If strHelpFile = "" Then

            MsgBox("You have not yet set the .HelpFile property... operation aborted.", vbExclamation, "  Property Not Properly Set")

            CheckIfHelpOpen = False
        Else
            CheckIfHelpOpen = True
        End If
    End Function

End Class
