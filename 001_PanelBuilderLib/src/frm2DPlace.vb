''' <summary>
''' Controls and layout are declared in the designer partial class.
''' </summary>
Public Class frm2DPlace


    'That's it.  No more code
    Private Sub frm2DPlace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs before first display, so the icon shows immediately.
        Me.Icon = iconIcon 'Put an icon in the window's upper left
    End Sub
End Class
