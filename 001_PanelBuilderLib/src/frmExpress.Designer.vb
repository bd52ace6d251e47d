<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpress
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.optStandard = New System.Windows.Forms.RadioButton
        Me.grpSystem = New System.Windows.Forms.GroupBox
        Me.optExpress = New System.Windows.Forms.RadioButton
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.grpSystem.SuspendLayout()
        Me.SuspendLayout()
        '
        'optStandard
        '
        Me.optStandard.AutoSize = True
        Me.optStandard.Location = New System.Drawing.Point(6, 19)
        Me.optStandard.Name = "optStandard"
        Me.optStandard.Size = New System.Drawing.Size(105, 17)
        Me.optStandard.TabIndex = 0
        Me.optStandard.TabStop = True
        Me.optStandard.Text = "Standard System"
        Me.optStandard.UseVisualStyleBackColor = True
        '
        'grpSystem
        '
        Me.grpSystem.Controls.Add(Me.optExpress)
        Me.grpSystem.Controls.Add(Me.optStandard)
        Me.grpSystem.Location = New System.Drawing.Point(9, 9)
        Me.grpSystem.Name = "grpSystem"
        Me.grpSystem.Size = New System.Drawing.Size(126, 71)
        Me.grpSystem.TabIndex = 1
        Me.grpSystem.TabStop = False
        Me.grpSystem.Text = "Select a System"
        '
        'optExpress
        '
        Me.optExpress.AutoSize = True
        Me.optExpress.Location = New System.Drawing.Point(6, 42)
        Me.optExpress.Name = "optExpress"
        Me.optExpress.Size = New System.Drawing.Size(99, 17)
        Me.optExpress.TabIndex = 1
        Me.optExpress.TabStop = True
        Me.optExpress.Text = "Express System"
        Me.optExpress.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdOK.Location = New System.Drawing.Point(141, 18)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(60, 22)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCancel.Location = New System.Drawing.Point(141, 46)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(60, 22)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'frmExpress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(211, 89)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grpSystem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmExpress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        Me.grpSystem.ResumeLayout(False)
        Me.grpSystem.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents optStandard As System.Windows.Forms.RadioButton
    Friend WithEvents grpSystem As System.Windows.Forms.GroupBox
    Friend WithEvents optExpress As System.Windows.Forms.RadioButton
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
