<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPasteACAD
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

    <Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdInsert = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lstPanelTypes = New System.Windows.Forms.CheckedListBox()
        Me.optOneTwo = New System.Windows.Forms.RadioButton()
        Me.optOneFour = New System.Windows.Forms.RadioButton()
        Me.optThreeEight = New System.Windows.Forms.RadioButton()
        Me.optThreeSixteen = New System.Windows.Forms.RadioButton()
        Me.grpScaleFactor = New System.Windows.Forms.GroupBox()
        Me.optThreeThirtyTwo = New System.Windows.Forms.RadioButton()
        Me.optOneEight = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.grpScaleFactor.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdInsert
        '
        Me.cmdInsert.Location = New System.Drawing.Point(46, 180)
        Me.cmdInsert.Name = "cmdInsert"
        Me.cmdInsert.Size = New System.Drawing.Size(76, 22)
        Me.cmdInsert.TabIndex = 0
        Me.cmdInsert.Text = "&Paste"
        Me.cmdInsert.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(199, 180)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(76, 22)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lstPanelTypes)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(148, 162)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Panel Types"
        '
        'lstPanelTypes
        '
        Me.lstPanelTypes.CheckOnClick = True
        Me.lstPanelTypes.FormattingEnabled = True
        Me.lstPanelTypes.Location = New System.Drawing.Point(11, 19)
        Me.lstPanelTypes.Name = "lstPanelTypes"
        Me.lstPanelTypes.Size = New System.Drawing.Size(127, 139)
        Me.lstPanelTypes.TabIndex = 1
        '
        'optOneTwo
        '
        Me.optOneTwo.AutoSize = True
        Me.optOneTwo.Checked = True
        Me.optOneTwo.Location = New System.Drawing.Point(16, 19)
        Me.optOneTwo.Name = "optOneTwo"
        Me.optOneTwo.Size = New System.Drawing.Size(70, 17)
        Me.optOneTwo.TabIndex = 5
        Me.optOneTwo.TabStop = True
        Me.optOneTwo.Text = "1/2"" = 1"""
        Me.optOneTwo.UseVisualStyleBackColor = True
        '
        'optOneFour
        '
        Me.optOneFour.AutoSize = True
        Me.optOneFour.Location = New System.Drawing.Point(16, 65)
        Me.optOneFour.Name = "optOneFour"
        Me.optOneFour.Size = New System.Drawing.Size(70, 17)
        Me.optOneFour.TabIndex = 6
        Me.optOneFour.Text = "1/4"" = 1"""
        Me.optOneFour.UseVisualStyleBackColor = True
        '
        'optThreeEight
        '
        Me.optThreeEight.AutoSize = True
        Me.optThreeEight.Location = New System.Drawing.Point(16, 42)
        Me.optThreeEight.Name = "optThreeEight"
        Me.optThreeEight.Size = New System.Drawing.Size(70, 17)
        Me.optThreeEight.TabIndex = 7
        Me.optThreeEight.Text = "3/8"" = 1"""
        Me.optThreeEight.UseVisualStyleBackColor = True
        '
        'optThreeSixteen
        '
        Me.optThreeSixteen.AutoSize = True
        Me.optThreeSixteen.Location = New System.Drawing.Point(16, 88)
        Me.optThreeSixteen.Name = "optThreeSixteen"
        Me.optThreeSixteen.Size = New System.Drawing.Size(76, 17)
        Me.optThreeSixteen.TabIndex = 8
        Me.optThreeSixteen.Text = "3/16"" = 1"""
        Me.optThreeSixteen.UseVisualStyleBackColor = True
        '
        'grpScaleFactor
        '
        Me.grpScaleFactor.Controls.Add(Me.optThreeThirtyTwo)
        Me.grpScaleFactor.Controls.Add(Me.optOneEight)
        Me.grpScaleFactor.Controls.Add(Me.optOneTwo)
        Me.grpScaleFactor.Controls.Add(Me.optThreeSixteen)
        Me.grpScaleFactor.Controls.Add(Me.optOneFour)
        Me.grpScaleFactor.Controls.Add(Me.optThreeEight)
        Me.grpScaleFactor.Location = New System.Drawing.Point(163, 12)
        Me.grpScaleFactor.Name = "grpScaleFactor"
        Me.grpScaleFactor.Size = New System.Drawing.Size(149, 162)
        Me.grpScaleFactor.TabIndex = 9
        Me.grpScaleFactor.TabStop = False
        Me.grpScaleFactor.Text = "Select Desired Plot Scale :"
        '
        'optThreeThirtyTwo
        '
        Me.optThreeThirtyTwo.AutoSize = True
        Me.optThreeThirtyTwo.Location = New System.Drawing.Point(16, 134)
        Me.optThreeThirtyTwo.Name = "optThreeThirtyTwo"
        Me.optThreeThirtyTwo.Size = New System.Drawing.Size(76, 17)
        Me.optThreeThirtyTwo.TabIndex = 10
        Me.optThreeThirtyTwo.Text = "3/32"" = 1"""
        Me.optThreeThirtyTwo.UseVisualStyleBackColor = True
        '
        'optOneEight
        '
        Me.optOneEight.AutoSize = True
        Me.optOneEight.Location = New System.Drawing.Point(16, 111)
        Me.optOneEight.Name = "optOneEight"
        Me.optOneEight.Size = New System.Drawing.Size(70, 17)
        Me.optOneEight.TabIndex = 9
        Me.optOneEight.Text = "1/8"" = 1"""
        Me.optOneEight.UseVisualStyleBackColor = True
        '
        'frmPasteACAD
        '
        Me.AcceptButton = Me.cmdInsert
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(321, 207)
        Me.Controls.Add(Me.grpScaleFactor)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdInsert)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPasteACAD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Exporting to AutoCAD"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.grpScaleFactor.ResumeLayout(False)
        Me.grpScaleFactor.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdInsert As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optOneTwo As System.Windows.Forms.RadioButton
    Friend WithEvents optOneFour As System.Windows.Forms.RadioButton
    Friend WithEvents optThreeEight As System.Windows.Forms.RadioButton
    Friend WithEvents optThreeSixteen As System.Windows.Forms.RadioButton
    Friend WithEvents grpScaleFactor As System.Windows.Forms.GroupBox
    Friend WithEvents optThreeThirtyTwo As System.Windows.Forms.RadioButton
    Friend WithEvents optOneEight As System.Windows.Forms.RadioButton
    Friend WithEvents lstPanelTypes As System.Windows.Forms.CheckedListBox
End Class
