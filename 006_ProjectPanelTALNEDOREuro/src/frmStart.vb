' Start form that hands control to Main as soon as it loads.
Option Explicit On
Public Class frmStart

    Private Sub frmStart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Main()
    End Sub
End Class
