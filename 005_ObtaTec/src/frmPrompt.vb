' Replace-or-keep prompt that answers through the shared Cancel and ReplaceExistingFile flags. OK
' and Cancel set Cancel and close the form, and on closing ReplaceExistingFile follows optReplace
' unless the prompt was cancelled.
Option Strict Off
Option Explicit On
Public Class frmPrompt

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Cancel = True
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Cancel = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing with the window's close box leaves Cancel at its previous value.
    ''' </summary>
    Private Sub frmPrompt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Cancel Then
            If optReplace.Checked Then
                ReplaceExistingFile = True
            Else
                ReplaceExistingFile = False
            End If
        End If
    End Sub
End Class
