<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptionsPanel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptionsPanel))
        Me.grpHandleStyle = New System.Windows.Forms.GroupBox()
        Me.optNo = New System.Windows.Forms.RadioButton()
        Me.optLeverNoLock = New System.Windows.Forms.RadioButton()
        Me.optLeverDeadbolt = New System.Windows.Forms.RadioButton()
        Me.optBall = New System.Windows.Forms.RadioButton()
        Me.grpDoorSwing = New System.Windows.Forms.GroupBox()
        Me.optLeft = New System.Windows.Forms.RadioButton()
        Me.optRight = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.chkDisplayWindow = New System.Windows.Forms.CheckBox()
        Me.pnpOK = New System.Windows.Forms.Panel()
        Me.grpTopTrims = New System.Windows.Forms.GroupBox()
        Me.optNone = New System.Windows.Forms.RadioButton()
        Me.optRadius = New System.Windows.Forms.RadioButton()
        Me.grpHandleStyle.SuspendLayout()
        Me.grpDoorSwing.SuspendLayout()
        Me.pnpOK.SuspendLayout()
        Me.grpTopTrims.SuspendLayout()
        Me.SuspendLayout()
        'grpHandleStyle
        Me.grpHandleStyle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpHandleStyle.Controls.Add(Me.optNo)
        Me.grpHandleStyle.Controls.Add(Me.optLeverNoLock)
        Me.grpHandleStyle.Controls.Add(Me.optLeverDeadbolt)
        Me.grpHandleStyle.Controls.Add(Me.optBall)
        Me.grpHandleStyle.Location = New System.Drawing.Point(8, 64)
        Me.grpHandleStyle.Name = "grpHandleStyle"
        Me.grpHandleStyle.Size = New System.Drawing.Size(179, 122)
        Me.grpHandleStyle.TabIndex = 0
        Me.grpHandleStyle.TabStop = False
        Me.grpHandleStyle.Text = "Handle Style"
        'optNo
        Me.optNo.AutoSize = True
        Me.optNo.Location = New System.Drawing.Point(6, 17)
        Me.optNo.Name = "optNo"
        Me.optNo.Size = New System.Drawing.Size(76, 17)
        Me.optNo.TabIndex = 3
        Me.optNo.Text = "No Handle"
        Me.optNo.UseVisualStyleBackColor = True
        'optLeverNoLock
        Me.optLeverNoLock.AutoSize = True
        Me.optLeverNoLock.Location = New System.Drawing.Point(6, 95)
        Me.optLeverNoLock.Name = "optLeverNoLock"
        Me.optLeverNoLock.Size = New System.Drawing.Size(139, 17)
        Me.optLeverNoLock.TabIndex = 2
        Me.optLeverNoLock.Text = "Lever Handle (No Lock)"
        Me.optLeverNoLock.UseVisualStyleBackColor = True
        'optLeverDeadbolt
        Me.optLeverDeadbolt.AutoSize = True
        Me.optLeverDeadbolt.Location = New System.Drawing.Point(6, 69)
        Me.optLeverDeadbolt.Name = "optLeverDeadbolt"
        Me.optLeverDeadbolt.Size = New System.Drawing.Size(151, 17)
        Me.optLeverDeadbolt.TabIndex = 1
        Me.optLeverDeadbolt.Text = "Lever Handle w/ Deadbolt"
        Me.optLeverDeadbolt.UseVisualStyleBackColor = True
        'optBall
        Me.optBall.AutoSize = True
        Me.optBall.Location = New System.Drawing.Point(6, 43)
        Me.optBall.Name = "optBall"
        Me.optBall.Size = New System.Drawing.Size(122, 17)
        Me.optBall.TabIndex = 0
        Me.optBall.Text = "Ball Handle w/ Lock"
        Me.optBall.UseVisualStyleBackColor = True
        'grpDoorSwing
        Me.grpDoorSwing.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpDoorSwing.Controls.Add(Me.optLeft)
        Me.grpDoorSwing.Controls.Add(Me.optRight)
        Me.grpDoorSwing.Location = New System.Drawing.Point(193, 64)
        Me.grpDoorSwing.Name = "grpDoorSwing"
        Me.grpDoorSwing.Size = New System.Drawing.Size(179, 122)
        Me.grpDoorSwing.TabIndex = 1
        Me.grpDoorSwing.TabStop = False
        Me.grpDoorSwing.Text = "Door Swing Direction"
        'optLeft
        Me.optLeft.AutoSize = True
        Me.optLeft.Checked = True
        Me.optLeft.Location = New System.Drawing.Point(9, 17)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.Size = New System.Drawing.Size(75, 17)
        Me.optLeft.TabIndex = 5
        Me.optLeft.TabStop = True
        Me.optLeft.Text = "Left Swing"
        Me.optLeft.UseVisualStyleBackColor = True
        'optRight
        Me.optRight.AutoSize = True
        Me.optRight.Location = New System.Drawing.Point(9, 43)
        Me.optRight.Name = "optRight"
        Me.optRight.Size = New System.Drawing.Size(82, 17)
        Me.optRight.TabIndex = 4
        Me.optRight.Text = "Right Swing"
        Me.optRight.UseVisualStyleBackColor = True
        'btnOK
        Me.btnOK.Location = New System.Drawing.Point(198, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(70, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        'btnCancel
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(291, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        'chkDisplayWindow
        Me.chkDisplayWindow.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisplayWindow.Checked = True
        Me.chkDisplayWindow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayWindow.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisplayWindow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisplayWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisplayWindow.Location = New System.Drawing.Point(6, 4)
        Me.chkDisplayWindow.Name = "chkDisplayWindow"
        Me.chkDisplayWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisplayWindow.Size = New System.Drawing.Size(161, 25)
        Me.chkDisplayWindow.TabIndex = 38
        Me.chkDisplayWindow.Text = "Always show this window"
        Me.chkDisplayWindow.UseVisualStyleBackColor = False
        'pnpOK
        Me.pnpOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnpOK.Controls.Add(Me.btnOK)
        Me.pnpOK.Controls.Add(Me.btnCancel)
        Me.pnpOK.Controls.Add(Me.chkDisplayWindow)
        Me.pnpOK.Location = New System.Drawing.Point(8, 206)
        Me.pnpOK.Name = "pnpOK"
        Me.pnpOK.Size = New System.Drawing.Size(364, 38)
        Me.pnpOK.TabIndex = 40
        'grpTopTrims
        Me.grpTopTrims.Controls.Add(Me.optNone)
        Me.grpTopTrims.Controls.Add(Me.optRadius)
        Me.grpTopTrims.Location = New System.Drawing.Point(8, 12)
        Me.grpTopTrims.Name = "grpTopTrims"
        Me.grpTopTrims.Size = New System.Drawing.Size(364, 49)
        Me.grpTopTrims.TabIndex = 7
        Me.grpTopTrims.TabStop = False
        Me.grpTopTrims.Text = "Top Trim"
        'optNone
        Me.optNone.AutoSize = True
        Me.optNone.Location = New System.Drawing.Point(6, 19)
        Me.optNone.Name = "optNone"
        Me.optNone.Size = New System.Drawing.Size(51, 17)
        Me.optNone.TabIndex = 40
        Me.optNone.Text = "None"
        Me.optNone.UseVisualStyleBackColor = True
        'optRadius
        Me.optRadius.AutoSize = True
        Me.optRadius.Checked = True
        Me.optRadius.Location = New System.Drawing.Point(67, 19)
        Me.optRadius.Name = "optRadius"
        Me.optRadius.Size = New System.Drawing.Size(67, 17)
        Me.optRadius.TabIndex = 5
        Me.optRadius.TabStop = True
        Me.optRadius.Text = "Top Trim"
        Me.optRadius.UseVisualStyleBackColor = True
        'frmOptionsPanel
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(375, 251)
        Me.Controls.Add(Me.pnpOK)
        Me.Controls.Add(Me.grpDoorSwing)
        Me.Controls.Add(Me.grpHandleStyle)
        Me.Controls.Add(Me.grpTopTrims)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptionsPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panel Top Trim Options"
        Me.TopMost = True
        Me.grpHandleStyle.ResumeLayout(False)
        Me.grpHandleStyle.PerformLayout()
        Me.grpDoorSwing.ResumeLayout(False)
        Me.grpDoorSwing.PerformLayout()
        Me.pnpOK.ResumeLayout(False)
        Me.grpTopTrims.ResumeLayout(False)
        Me.grpTopTrims.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpHandleStyle As System.Windows.Forms.GroupBox
    Friend WithEvents grpDoorSwing As System.Windows.Forms.GroupBox
    Friend WithEvents optNo As System.Windows.Forms.RadioButton
    Friend WithEvents optLeverNoLock As System.Windows.Forms.RadioButton
    Friend WithEvents optLeverDeadbolt As System.Windows.Forms.RadioButton
    Friend WithEvents optBall As System.Windows.Forms.RadioButton
    Friend WithEvents optLeft As System.Windows.Forms.RadioButton
    Friend WithEvents optRight As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents chkDisplayWindow As System.Windows.Forms.CheckBox
    Friend WithEvents pnpOK As System.Windows.Forms.Panel
    Friend WithEvents grpTopTrims As System.Windows.Forms.GroupBox
    Friend WithEvents optRadius As System.Windows.Forms.RadioButton
    Friend WithEvents optNone As System.Windows.Forms.RadioButton
End Class
