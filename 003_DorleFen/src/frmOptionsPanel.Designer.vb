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
        Me.optFlintwood = New System.Windows.Forms.RadioButton
        Me.optFundation = New System.Windows.Forms.RadioButton
        Me.btnOK = New System.Windows.Forms.Button
        Me.optNone = New System.Windows.Forms.RadioButton
        Me.pnpOK = New System.Windows.Forms.Panel
        Me.chkDisplayWindow = New System.Windows.Forms.CheckBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpTopCap = New System.Windows.Forms.GroupBox
        Me.optStandard = New System.Windows.Forms.RadioButton
        Me.optMica = New System.Windows.Forms.RadioButton
        Me.optLeverNoLock = New System.Windows.Forms.RadioButton
        Me.optLeverDeadbolt = New System.Windows.Forms.RadioButton
        Me.grpHandleStyle = New System.Windows.Forms.GroupBox
        Me.optNo = New System.Windows.Forms.RadioButton
        Me.optBall = New System.Windows.Forms.RadioButton
        Me.optRight = New System.Windows.Forms.RadioButton
        Me.grpDoorSwing = New System.Windows.Forms.GroupBox
        Me.optLeft = New System.Windows.Forms.RadioButton
        Me.grpSystem = New System.Windows.Forms.GroupBox
        Me.optSIS = New System.Windows.Forms.RadioButton
        Me.optESR = New System.Windows.Forms.RadioButton
        Me.optEOS = New System.Windows.Forms.RadioButton
        Me.grpRacewayCover = New System.Windows.Forms.GroupBox
        Me.optNoRacewayCover = New System.Windows.Forms.RadioButton
        Me.optRacewayCover = New System.Windows.Forms.RadioButton
        Me.pnpOK.SuspendLayout()
        Me.grpTopCap.SuspendLayout()
        Me.grpHandleStyle.SuspendLayout()
        Me.grpDoorSwing.SuspendLayout()
        Me.grpSystem.SuspendLayout()
        Me.grpRacewayCover.SuspendLayout()
        Me.SuspendLayout()
        '
        'optFlintwood
        '
        Me.optFlintwood.AutoSize = True
        Me.optFlintwood.Location = New System.Drawing.Point(403, 84)
        Me.optFlintwood.Name = "optFlintwood"
        Me.optFlintwood.Size = New System.Drawing.Size(70, 17)
        Me.optFlintwood.TabIndex = 45
        Me.optFlintwood.Text = "Flintwood"
        Me.optFlintwood.UseVisualStyleBackColor = True
        '
        'optFundation
        '
        Me.optFundation.AutoSize = True
        Me.optFundation.Checked = True
        Me.optFundation.Location = New System.Drawing.Point(403, 123)
        Me.optFundation.Name = "optFundation"
        Me.optFundation.Size = New System.Drawing.Size(78, 17)
        Me.optFundation.TabIndex = 44
        Me.optFundation.TabStop = True
        Me.optFundation.Text = "Foundation"
        Me.optFundation.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(210, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(70, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'optNone
        '
        Me.optNone.AutoSize = True
        Me.optNone.Checked = True
        Me.optNone.Location = New System.Drawing.Point(128, 19)
        Me.optNone.Name = "optNone"
        Me.optNone.Size = New System.Drawing.Size(51, 17)
        Me.optNone.TabIndex = 9
        Me.optNone.TabStop = True
        Me.optNone.Text = "None"
        Me.optNone.UseVisualStyleBackColor = True
        '
        'pnpOK
        '
        Me.pnpOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnpOK.Controls.Add(Me.chkDisplayWindow)
        Me.pnpOK.Location = New System.Drawing.Point(9, 200)
        Me.pnpOK.Name = "pnpOK"
        Me.pnpOK.Size = New System.Drawing.Size(194, 38)
        Me.pnpOK.TabIndex = 47
        '
        'chkDisplayWindow
        '
        Me.chkDisplayWindow.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisplayWindow.Checked = True
        Me.chkDisplayWindow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayWindow.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisplayWindow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisplayWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisplayWindow.Location = New System.Drawing.Point(0, 6)
        Me.chkDisplayWindow.Name = "chkDisplayWindow"
        Me.chkDisplayWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisplayWindow.Size = New System.Drawing.Size(161, 25)
        Me.chkDisplayWindow.TabIndex = 38
        Me.chkDisplayWindow.Text = "Always show this window"
        Me.chkDisplayWindow.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(210, 42)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpTopCap
        '
        Me.grpTopCap.Controls.Add(Me.optNone)
        Me.grpTopCap.Controls.Add(Me.optStandard)
        Me.grpTopCap.Location = New System.Drawing.Point(9, 103)
        Me.grpTopCap.Name = "grpTopCap"
        Me.grpTopCap.Size = New System.Drawing.Size(194, 44)
        Me.grpTopCap.TabIndex = 46
        Me.grpTopCap.TabStop = False
        Me.grpTopCap.Text = "Top Trim"
        '
        'optStandard
        '
        Me.optStandard.AutoSize = True
        Me.optStandard.Location = New System.Drawing.Point(18, 19)
        Me.optStandard.Name = "optStandard"
        Me.optStandard.Size = New System.Drawing.Size(61, 17)
        Me.optStandard.TabIndex = 7
        Me.optStandard.Text = "Straight"
        Me.optStandard.UseVisualStyleBackColor = True
        '
        'optMica
        '
        Me.optMica.AutoSize = True
        Me.optMica.Location = New System.Drawing.Point(403, 42)
        Me.optMica.Name = "optMica"
        Me.optMica.Size = New System.Drawing.Size(48, 17)
        Me.optMica.TabIndex = 43
        Me.optMica.Text = "Mica"
        Me.optMica.UseVisualStyleBackColor = True
        '
        'optLeverNoLock
        '
        Me.optLeverNoLock.AutoSize = True
        Me.optLeverNoLock.Location = New System.Drawing.Point(19, 97)
        Me.optLeverNoLock.Name = "optLeverNoLock"
        Me.optLeverNoLock.Size = New System.Drawing.Size(139, 17)
        Me.optLeverNoLock.TabIndex = 2
        Me.optLeverNoLock.Text = "Lever Handle (No Lock)"
        Me.optLeverNoLock.UseVisualStyleBackColor = True
        '
        'optLeverDeadbolt
        '
        Me.optLeverDeadbolt.AutoSize = True
        Me.optLeverDeadbolt.Location = New System.Drawing.Point(19, 71)
        Me.optLeverDeadbolt.Name = "optLeverDeadbolt"
        Me.optLeverDeadbolt.Size = New System.Drawing.Size(151, 17)
        Me.optLeverDeadbolt.TabIndex = 1
        Me.optLeverDeadbolt.Text = "Lever Handle w/ Deadbolt"
        Me.optLeverDeadbolt.UseVisualStyleBackColor = True
        '
        'grpHandleStyle
        '
        Me.grpHandleStyle.Controls.Add(Me.optNo)
        Me.grpHandleStyle.Controls.Add(Me.optLeverNoLock)
        Me.grpHandleStyle.Controls.Add(Me.optLeverDeadbolt)
        Me.grpHandleStyle.Controls.Add(Me.optBall)
        Me.grpHandleStyle.Location = New System.Drawing.Point(393, 193)
        Me.grpHandleStyle.Name = "grpHandleStyle"
        Me.grpHandleStyle.Size = New System.Drawing.Size(181, 122)
        Me.grpHandleStyle.TabIndex = 41
        Me.grpHandleStyle.TabStop = False
        Me.grpHandleStyle.Text = "Handle Style"
        Me.grpHandleStyle.Visible = False
        '
        'optNo
        '
        Me.optNo.AutoSize = True
        Me.optNo.Location = New System.Drawing.Point(19, 19)
        Me.optNo.Name = "optNo"
        Me.optNo.Size = New System.Drawing.Size(76, 17)
        Me.optNo.TabIndex = 3
        Me.optNo.Text = "No Handle"
        Me.optNo.UseVisualStyleBackColor = True
        '
        'optBall
        '
        Me.optBall.AutoSize = True
        Me.optBall.Location = New System.Drawing.Point(19, 45)
        Me.optBall.Name = "optBall"
        Me.optBall.Size = New System.Drawing.Size(122, 17)
        Me.optBall.TabIndex = 0
        Me.optBall.Text = "Ball Handle w/ Lock"
        Me.optBall.UseVisualStyleBackColor = True
        '
        'optRight
        '
        Me.optRight.AutoSize = True
        Me.optRight.Location = New System.Drawing.Point(19, 45)
        Me.optRight.Name = "optRight"
        Me.optRight.Size = New System.Drawing.Size(82, 17)
        Me.optRight.TabIndex = 4
        Me.optRight.Text = "Right Swing"
        Me.optRight.UseVisualStyleBackColor = True
        '
        'grpDoorSwing
        '
        Me.grpDoorSwing.Controls.Add(Me.optLeft)
        Me.grpDoorSwing.Controls.Add(Me.optRight)
        Me.grpDoorSwing.Location = New System.Drawing.Point(487, 55)
        Me.grpDoorSwing.Name = "grpDoorSwing"
        Me.grpDoorSwing.Size = New System.Drawing.Size(137, 122)
        Me.grpDoorSwing.TabIndex = 42
        Me.grpDoorSwing.TabStop = False
        Me.grpDoorSwing.Text = "Door Swing Direction"
        Me.grpDoorSwing.Visible = False
        '
        'optLeft
        '
        Me.optLeft.AutoSize = True
        Me.optLeft.Checked = True
        Me.optLeft.Location = New System.Drawing.Point(19, 19)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.Size = New System.Drawing.Size(75, 17)
        Me.optLeft.TabIndex = 5
        Me.optLeft.TabStop = True
        Me.optLeft.Text = "Left Swing"
        Me.optLeft.UseVisualStyleBackColor = True
        '
        'grpSystem
        '
        Me.grpSystem.Controls.Add(Me.optSIS)
        Me.grpSystem.Controls.Add(Me.optESR)
        Me.grpSystem.Controls.Add(Me.optEOS)
        Me.grpSystem.Location = New System.Drawing.Point(9, 5)
        Me.grpSystem.Name = "grpSystem"
        Me.grpSystem.Size = New System.Drawing.Size(197, 92)
        Me.grpSystem.TabIndex = 49
        Me.grpSystem.TabStop = False
        Me.grpSystem.Text = "Panel System"
        '
        'optSIS
        '
        Me.optSIS.AutoSize = True
        Me.optSIS.Location = New System.Drawing.Point(18, 67)
        Me.optSIS.Name = "optSIS"
        Me.optSIS.Size = New System.Drawing.Size(58, 17)
        Me.optSIS.TabIndex = 2
        Me.optSIS.Text = "₪ T|I|S"
        Me.optSIS.UseVisualStyleBackColor = True
        '
        'optESR
        '
        Me.optESR.AutoSize = True
        Me.optESR.Location = New System.Drawing.Point(18, 43)
        Me.optESR.Name = "optESR"
        Me.optESR.Size = New System.Drawing.Size(161, 17)
        Me.optESR.TabIndex = 1
        Me.optESR.Text = "€ European T|O|S (+Refresh)"
        Me.optESR.UseVisualStyleBackColor = True
        '
        'optEOS
        '
        Me.optEOS.AutoSize = True
        Me.optEOS.Checked = True
        Me.optEOS.Location = New System.Drawing.Point(18, 19)
        Me.optEOS.Name = "optEOS"
        Me.optEOS.Size = New System.Drawing.Size(109, 17)
        Me.optEOS.TabIndex = 0
        Me.optEOS.TabStop = True
        Me.optEOS.Text = "€ European T|O|S"
        Me.optEOS.UseVisualStyleBackColor = True
        '
        'grpRacewayCover
        '
        Me.grpRacewayCover.Controls.Add(Me.optNoRacewayCover)
        Me.grpRacewayCover.Controls.Add(Me.optRacewayCover)
        Me.grpRacewayCover.Location = New System.Drawing.Point(9, 153)
        Me.grpRacewayCover.Name = "grpRacewayCover"
        Me.grpRacewayCover.Size = New System.Drawing.Size(194, 44)
        Me.grpRacewayCover.TabIndex = 48
        Me.grpRacewayCover.TabStop = False
        Me.grpRacewayCover.Text = "Raceway Cover"
        '
        'optNoRacewayCover
        '
        Me.optNoRacewayCover.AutoSize = True
        Me.optNoRacewayCover.Checked = True
        Me.optNoRacewayCover.Location = New System.Drawing.Point(128, 19)
        Me.optNoRacewayCover.Name = "optNoRacewayCover"
        Me.optNoRacewayCover.Size = New System.Drawing.Size(51, 17)
        Me.optNoRacewayCover.TabIndex = 9
        Me.optNoRacewayCover.TabStop = True
        Me.optNoRacewayCover.Text = "None"
        Me.optNoRacewayCover.UseVisualStyleBackColor = True
        '
        'optRacewayCover
        '
        Me.optRacewayCover.AutoSize = True
        Me.optRacewayCover.Location = New System.Drawing.Point(18, 19)
        Me.optRacewayCover.Name = "optRacewayCover"
        Me.optRacewayCover.Size = New System.Drawing.Size(101, 17)
        Me.optRacewayCover.TabIndex = 7
        Me.optRacewayCover.Text = "Raceway Cover"
        Me.optRacewayCover.UseVisualStyleBackColor = True
        '
        'frmOptionsPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 240)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.grpSystem)
        Me.Controls.Add(Me.grpRacewayCover)
        Me.Controls.Add(Me.optFlintwood)
        Me.Controls.Add(Me.optFundation)
        Me.Controls.Add(Me.pnpOK)
        Me.Controls.Add(Me.grpTopCap)
        Me.Controls.Add(Me.optMica)
        Me.Controls.Add(Me.grpHandleStyle)
        Me.Controls.Add(Me.grpDoorSwing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptionsPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Panel Options"
        Me.TopMost = True
        Me.pnpOK.ResumeLayout(False)
        Me.grpTopCap.ResumeLayout(False)
        Me.grpTopCap.PerformLayout()
        Me.grpHandleStyle.ResumeLayout(False)
        Me.grpHandleStyle.PerformLayout()
        Me.grpDoorSwing.ResumeLayout(False)
        Me.grpDoorSwing.PerformLayout()
        Me.grpSystem.ResumeLayout(False)
        Me.grpSystem.PerformLayout()
        Me.grpRacewayCover.ResumeLayout(False)
        Me.grpRacewayCover.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents optFlintwood As System.Windows.Forms.RadioButton
    Friend WithEvents optFundation As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents optNone As System.Windows.Forms.RadioButton
    Friend WithEvents pnpOK As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents chkDisplayWindow As System.Windows.Forms.CheckBox
    Friend WithEvents grpTopCap As System.Windows.Forms.GroupBox
    Friend WithEvents optStandard As System.Windows.Forms.RadioButton
    Friend WithEvents optMica As System.Windows.Forms.RadioButton
    Friend WithEvents optLeverNoLock As System.Windows.Forms.RadioButton
    Friend WithEvents optLeverDeadbolt As System.Windows.Forms.RadioButton
    Friend WithEvents grpHandleStyle As System.Windows.Forms.GroupBox
    Friend WithEvents optNo As System.Windows.Forms.RadioButton
    Friend WithEvents optBall As System.Windows.Forms.RadioButton
    Friend WithEvents optRight As System.Windows.Forms.RadioButton
    Friend WithEvents grpDoorSwing As System.Windows.Forms.GroupBox
    Friend WithEvents optLeft As System.Windows.Forms.RadioButton
    Friend WithEvents grpSystem As System.Windows.Forms.GroupBox
    Friend WithEvents optSIS As System.Windows.Forms.RadioButton
    Friend WithEvents optESR As System.Windows.Forms.RadioButton
    Friend WithEvents optEOS As System.Windows.Forms.RadioButton
    Friend WithEvents grpRacewayCover As System.Windows.Forms.GroupBox
    Friend WithEvents optNoRacewayCover As System.Windows.Forms.RadioButton
    Friend WithEvents optRacewayCover As System.Windows.Forms.RadioButton
End Class
