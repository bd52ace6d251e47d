' Copies the screen pixels under a control's client area into a new bitmap, which the caller owns
' and must dispose. Any window covering the control at that moment is captured too.
Imports System
Imports System.Drawing.Bitmap
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Image
Imports System.Windows.Forms

Public Class cCaptureScreen

    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
     ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, _
     ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, _
     ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    Private Const SRCCOPY As Int32 = &HCC0020

    Public Function GetFormImage(ByVal Ctrl As Control) As Bitmap

        Dim bm As Bitmap = New Bitmap(Ctrl.ClientSize.Width, Ctrl.ClientSize.Height)
        Dim grp As Graphics = Graphics.FromImage(bm)

        ' PointToScreen turns the client origin into screen coordinates, so the capture lands at
        ' 0,0 of the bitmap.
        grp.CopyFromScreen(Ctrl.PointToScreen(New Point(Ctrl.ClientRectangle.X, Ctrl.ClientRectangle.Y)), New Point(0, 0), Ctrl.ClientSize)
        grp.Dispose()

        Return bm
    End Function

End Class
