Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Windows.Forms
Public Class cCaptureScreen


    <DllImport("gdi32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function


    ' This private constant is a flag used by the GDI API. See the
    ' BitBlt api documentation if you want to know how it works.
    Private Const SRCCOPY As Integer = &HCC0020


    ''' <summary>
    ''' Copies whatever is currently on screen over the control's client area, so the control must
    ''' be visible and anything overlapping it is captured too. The caller owns the returned Bitmap
    ''' and should dispose it. A zero-width or zero-height client area makes the Bitmap constructor
    ''' throw.
    ''' </summary>
    Public Function GetFormImage(ByVal Ctrl As Control) As System.Drawing.Bitmap

        ' This will stay allocated and will contain our control's 
        ' image after executing this function
        Dim CtrlImage As Bitmap

        ' Will be used to draw our control into our CtrlImage
        Dim G2 As Graphics

        ' The size of the control
        Dim sz As Size = Ctrl.ClientSize


        ' Allocate a new Bitmap and get a Graphics out of it :)
        CtrlImage = New Bitmap(sz.Width, Ctrl.ClientSize.Height)
        ' Drawing goes into the bitmap, so the bitmap outlives this Graphics, which is disposed
        ' before returning.
        G2 = Graphics.FromImage(CtrlImage)

        ' This rectangle indicates the area where we will draw the actual 
        ' control image to the previously allocated Bitmap. We use the 
        ' control's bounding Rectangle so you'll get the control's image
        ' complete (No mather wich Dock or Anchor it has, its here complete :) 
        G2.CopyFromScreen( _
          Ctrl.PointToScreen(New System.Drawing.Point( _
                             Ctrl.ClientRectangle.X, _
                             Ctrl.ClientRectangle.Y)), _
          New System.Drawing.Point(0, 0), Ctrl.ClientSize)
        ' Dispose our Graphics object

        G2.Dispose()

        ' Return the image to the called of this function
        Return CtrlImage

    End Function
End Class
