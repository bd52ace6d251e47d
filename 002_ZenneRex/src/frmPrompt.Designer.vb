<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrompt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPrompt = New System.Windows.Forms.Label
        Me.optReplace = New System.Windows.Forms.RadioButton
        Me.optKeep = New System.Windows.Forms.RadioButton
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblPrompt
        '
        Me.lblPrompt.Location = New System.Drawing.Point(12, 12)
        Me.lblPrompt.Name = "lblPrompt"
        Me.lblPrompt.Size = New System.Drawing.Size(300, 32)
        '
        'optReplace
        '
        Me.optReplace.Checked = True
        Me.optReplace.Location = New System.Drawing.Point(12, 48)
        Me.optReplace.Name = "optReplace"
        Me.optReplace.Size = New System.Drawing.Size(300, 20)
        Me.optReplace.Text = "Replace the existing file"
        '
        'optKeep
        '
        Me.optKeep.Location = New System.Drawing.Point(12, 70)
        Me.optKeep.Name = "optKeep"
        Me.optKeep.Size = New System.Drawing.Size(300, 20)
        Me.optKeep.Text = "Keep the existing file"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(150, 100)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 24)
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(237, 100)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 24)
        Me.cmdCancel.Text = "Cancel"
        '
        'frmPrompt
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(324, 136)
        Me.Controls.Add(Me.lblPrompt)
        Me.Controls.Add(Me.optReplace)
        Me.Controls.Add(Me.optKeep)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrompt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents lblPrompt As System.Windows.Forms.Label
    Friend WithEvents optReplace As System.Windows.Forms.RadioButton
    Friend WithEvents optKeep As System.Windows.Forms.RadioButton
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
