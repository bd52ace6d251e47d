<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm2Dplan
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
        Me.components = New System.ComponentModel.Container
        Me.lstPlan_Name = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdPlace = New System.Windows.Forms.Button
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lstPlan_Name
        '
        Me.lstPlan_Name.FormattingEnabled = True
        Me.lstPlan_Name.Location = New System.Drawing.Point(7, 25)
        Me.lstPlan_Name.Name = "lstPlan_Name"
        Me.lstPlan_Name.Size = New System.Drawing.Size(157, 160)
        Me.lstPlan_Name.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Space Plan Symbol:"
        '
        'cmdPlace
        '
        Me.cmdPlace.Location = New System.Drawing.Point(7, 189)
        Me.cmdPlace.Name = "cmdPlace"
        Me.cmdPlace.Size = New System.Drawing.Size(70, 23)
        Me.cmdPlace.TabIndex = 2
        Me.cmdPlace.Text = "&Place"
        Me.cmdPlace.UseVisualStyleBackColor = True
        '
        'cmdReturn
        '
        Me.cmdReturn.Location = New System.Drawing.Point(94, 189)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(70, 23)
        Me.cmdReturn.TabIndex = 3
        Me.cmdReturn.Text = "&Return"
        Me.cmdReturn.UseVisualStyleBackColor = True
        '
        'frm2Dplan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(172, 218)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.cmdPlace)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstPlan_Name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frm2Dplan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Plan Symbol"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstPlan_Name As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdPlace As System.Windows.Forms.Button
    Friend WithEvents cmdReturn As System.Windows.Forms.Button
    Friend WithEvents Timer As System.Windows.Forms.Timer
End Class
