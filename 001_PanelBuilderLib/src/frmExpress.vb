''' <summary>
''' Shows the manufacturer code held in mDeclare as the window title and, for TLE or TQL, lets the
''' user swap between the two with option buttons. Load preselects the matching option; OK writes
''' the choice back, and Cancel closes without changes.
''' </summary>
Public Class frmExpress
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Select Case mDeclare.ManufacturerCode
            Case "GARDAVAN"
            Case "TLE", "TQL"
                ' Only TLE or TQL codes reach here, so other manufacturers are never switched into
                ' this pair.
                mDeclare.ManufacturerCode = CStr(IIf(optStandard.Checked, "TLE", "TQL"))

            Case "TALNEDOR", "RIE"

            Case "TDI"

        End Select

        Me.Close()
        Visible = False

    End Sub

    Private Sub frmExpress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim st As String = "ProjectPanel for "
        ' Codes not listed leave the title and option buttons as the form designer set them.
        Select Case mDeclare.ManufacturerCode
            Case "GARDAVAN"
                Me.Text = st & "T/O/S"
            Case "TLE"
                Me.Text = st & "TLE - Leverage"
                optStandard.Checked = True

            Case "TQL"
                Me.Text = st & "TQL - Express Leverage"
                optExpress.Checked = True

            Case "TALNEDOR"
                Me.Text = (st & "Transit")

            Case "RIE"
                Me.Text = (st & "IE")

            Case "TDI"
                Me.Text = (st & "Deistrict")
        End Select
    End Sub
End Class
