''' <summary>
''' Edits the special settings of the tile at IntcurrentTile in cTile. On load the fields are filled
''' from that tile's Specials record, and the width comes from SpecialWidth(). On OK the form checks
''' that the width is above 0 and at most 150 and that a customer request is given. If the width
''' differs from the earlier special width, it can push the new width to the other placed specials.
''' It then saves the fields, marks the tile as special and red, and reassigns its part number;
''' Cancel closes without saving.
''' </summary>
Public Class frmSpecials

    ''' <summary>
    ''' Width read at load and compared on OK to detect a change; the replace prompt is skipped when
    ''' it is empty.
    ''' </summary>
    Dim spcWidth As String

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Dim f As Boolean

        'validate width
        If Me.txtWidth.Text.Length = 0 Then
            f = True
        ElseIf Not IsNumeric(Me.txtWidth.Text) Then
            f = True
        ElseIf CDbl(Me.txtWidth.Text) <= 0.0# Then
            f = True
        ElseIf CDbl(Me.txtWidth.Text) > 150.0# Then
            f = True
        End If
        ' For example, "150" passes, while "0", "-2", "abc" and "150.5" set f.
        If (f = True) Then
            MsgBox("Width cannot larger than 150cm or less than 0.", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        'validate customer request number
        If Me.txtcustomerRequest.Text.Length = 0 Then
            MsgBox("Customer Request Number cannot be null.", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim MB As Microsoft.VisualBasic.MsgBoxResult
        'asking for replacing all specials which width are same.
        If (spcWidth <> "") And (spcWidth <> Me.txtWidth.Text) Then

            ' For example, a value of 60 here against 75 typed asks whether to replace 60cm with
            ' 75cm.
            MB = MsgBox("This width is different from the special width you made previously." & vbCr & vbCr & "Do you wish to replace the width " & spcWidth & "cm with " & Me.txtWidth.Text & "cm ? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text)


            If MB = MsgBoxResult.No Then

                ' Answering No restores the earlier width, so the current tile below also keeps
                ' it.
                Me.txtWidth.Text = spcWidth

            Else
                Dim i As Integer

                ' Yes rewrites sWidth on every placed special among tiles 0 to 14, keeping their
                ' widths equal.
                For i = 0 To 14
                    If cTile(i).Placed = True And cTile(i).Specials.special = True Then
                        cTile(i).Specials.sWidth = Me.txtWidth.Text
                    End If
                Next

            End If
        End If

        ' The current tile is written after any bulk width change, so it always ends with the
        ' textbox width.
        With cTile(IntcurrentTile)

            'assign special values
            .Specials.sWidth = Me.txtWidth.Text
            .Specials.sCustomerRequest = Me.txtcustomerRequest.Text
            .Specials.sListPrice = Me.txtListPrice.Text
            .Specials.sPartDescription = Me.txtPartDescription.Text
            .Specials.sSIFNote = Me.txtSIFNote.Text
            .Specials.sReportNote = Me.txtReportNote.Text
            .Specials.special = True

            .ForeColor = System.Drawing.Color.Red

            'find special partnumber
            .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), .Specials.sWidth)

            'assign special partnumber
            .sifData.PD = .Specials.sPartDescription
            .sifData.PL = .Specials.sListPrice
            ' Called last, once PartNumber and the sifData PD and PL fields hold the new special
            ' values.
            AssignTilePartnumber(IntcurrentTile)

        End With

        Me.Close()

    End Sub

    Private Sub frmSpecials_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'get the first special width
        spcWidth = SpecialWidth()

        Dim t() As TormeNex = cTile
        Dim i As Integer = IntcurrentTile

        Me.txtWidth.Text = spcWidth
        Me.txtcustomerRequest.Text = t(i).Specials.sCustomerRequest

        'set a default price
        Me.txtListPrice.Text = IIf(t(i).Specials.sListPrice.Length = 0, "0.00", t(i).Specials.sListPrice)

        Me.txtPartDescription.Text = t(i).Specials.sPartDescription
        Me.txtSIFNote.Text = t(i).Specials.sSIFNote
        Me.txtReportNote.Text = t(i).Specials.sReportNote
    End Sub

    ''' <summary>
    ''' Shared by the width and price boxes: only digits, "." and Backspace get through, so text
    ''' like "1.2.3" can still be typed, and the IsNumeric check on OK still matters.
    ''' </summary>
    Private Sub txtWidth_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtWidth.KeyPress, txtListPrice.KeyPress

        Dim s As String = "0123456789." & ChrW(Keys.Back)

        If s.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtPartDescription_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPartDescription.KeyPress, txtSIFNote.KeyPress, txtReportNote.KeyPress

        ' Enter (character 13) is swallowed in these three text fields.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtListPrice_Leave(sender As Object, e As System.EventArgs) Handles txtListPrice.Leave

        Dim t As TextBox = sender

        'assign a default price when leave the field
        If t.Text.Length = 0 Then
            ' Matches the "0.00" default that load uses for an empty price.
            t.Text = "0.00"

        End If

    End Sub

End Class
