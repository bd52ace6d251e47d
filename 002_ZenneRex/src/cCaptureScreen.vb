Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices


Public Class cCaptureScreen


    Const SRCCOPY As Integer = &HCC0020  ' (DWORD) dest = source

    Private Declare Auto Function BitBlt Lib "gdi32.dll" ( _
            ByVal hdcDest As System.IntPtr, _
            ByVal nXDest As Integer, ByVal nYDest As Integer, _
            ByVal nWidth As Integer, ByVal nHeight As Integer, _
            ByVal hdcSrc As System.IntPtr, _
            ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
            ByVal dwRop As Integer) As Boolean


    ''' <summary>
    ''' Copies pixels from the screen, so only what is visible over the control's client area is
    ''' captured, including any window covering it. The caller owns the returned Bitmap.
    ''' </summary>
    Function GetFormImage(ByVal Ctrl As Control) As Bitmap
        ' Return a Bitmap that contains an image of the control.

        ' Make the Bitmap that will hold the result.
        Dim bm As New Bitmap(Ctrl.ClientSize.Width, Ctrl.ClientSize.Height)

        ' Make a Graphics object for the result Bitmap.
        Dim gr As Graphics = Graphics.FromImage(bm)

        ' Copy the control into the result Bitmap.
        gr.CopyFromScreen(Ctrl.PointToScreen(New Point(Ctrl.ClientRectangle.X, Ctrl.ClientRectangle.Y)), New Point(0, 0), Ctrl.ClientSize)

        ' Return the result.


        gr.Dispose()

        Return bm


    End Function

End Class
