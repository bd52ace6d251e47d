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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptionsPanel))
        Me.grpHandleStyle = New System.Windows.Forms.GroupBox
        Me.optNo = New System.Windows.Forms.RadioButton
        Me.optLeverNoLock = New System.Windows.Forms.RadioButton
        Me.optBall = New System.Windows.Forms.RadioButton
        Me.optLeverDeadbolt = New System.Windows.Forms.RadioButton
        Me.grpDoorSwing = New System.Windows.Forms.GroupBox
        Me.optLeft = New System.Windows.Forms.RadioButton
        Me.optRight = New System.Windows.Forms.RadioButton
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.chkDisplayWindow = New System.Windows.Forms.CheckBox
        Me.pnpOK = New System.Windows.Forms.Panel
        Me.grpTopTrims = New System.Windows.Forms.GroupBox
        Me.optTopTrimMetal = New System.Windows.Forms.RadioButton
        Me.optTopTrimNone = New System.Windows.Forms.RadioButton
        Me.optTopTrimWood = New System.Windows.Forms.RadioButton
        Me.grpStyle = New System.Windows.Forms.GroupBox
        Me.MKPU = New System.Windows.Forms.Label
        Me.MKPW = New System.Windows.Forms.Label
        Me.optConventional = New System.Windows.Forms.RadioButton
        Me.optUniversal = New System.Windows.Forms.RadioButton
        Me.MKPX = New System.Windows.Forms.Label
        Me.optElevated = New System.Windows.Forms.RadioButton
        Me.opHighElevated = New System.Windows.Forms.RadioButton
        Me.MKPE = New System.Windows.Forms.Label
        Me.optFloorFlush = New System.Windows.Forms.RadioButton
        Me.MKPY = New System.Windows.Forms.Label
        Me.MKPH = New System.Windows.Forms.Label
        Me.optHighFloorFlush = New System.Windows.Forms.RadioButton
        Me.pnlDoor = New System.Windows.Forms.Panel
        Me.grpSystem = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.optSLE = New System.Windows.Forms.RadioButton
        Me.optELE = New System.Windows.Forms.RadioButton
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.grpHandleStyle.SuspendLayout()
        Me.grpDoorSwing.SuspendLayout()
        Me.pnpOK.SuspendLayout()
        Me.grpTopTrims.SuspendLayout()
        Me.grpStyle.SuspendLayout()
        Me.pnlDoor.SuspendLayout()
        Me.grpSystem.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpHandleStyle
        '
        Me.grpHandleStyle.Controls.Add(Me.optNo)
        Me.grpHandleStyle.Controls.Add(Me.optLeverNoLock)
        Me.grpHandleStyle.Controls.Add(Me.optBall)
        Me.grpHandleStyle.Controls.Add(Me.optLeverDeadbolt)
        Me.grpHandleStyle.Location = New System.Drawing.Point(6, 3)
        Me.grpHandleStyle.Name = "grpHandleStyle"
        Me.grpHandleStyle.Size = New System.Drawing.Size(155, 113)
        Me.grpHandleStyle.TabIndex = 0
        Me.grpHandleStyle.TabStop = False
        Me.grpHandleStyle.Text = "Handle Style"
        '
        'optNo
        '
        Me.optNo.AutoSize = True
        Me.optNo.Location = New System.Drawing.Point(7, 17)
        Me.optNo.Name = "optNo"
        Me.optNo.Size = New System.Drawing.Size(76, 17)
        Me.optNo.TabIndex = 3
        Me.optNo.Text = "No Handle"
        Me.optNo.UseVisualStyleBackColor = True
        '
        'optLeverNoLock
        '
        Me.optLeverNoLock.AutoSize = True
        Me.optLeverNoLock.Location = New System.Drawing.Point(7, 65)
        Me.optLeverNoLock.Name = "optLeverNoLock"
        Me.optLeverNoLock.Size = New System.Drawing.Size(127, 17)
        Me.optLeverNoLock.TabIndex = 2
        Me.optLeverNoLock.Text = "Lever Handle no lock"
        Me.optLeverNoLock.UseVisualStyleBackColor = True
        '
        'optBall
        '
        Me.optBall.AutoSize = True
        Me.optBall.Location = New System.Drawing.Point(7, 89)
        Me.optBall.Name = "optBall"
        Me.optBall.Size = New System.Drawing.Size(122, 17)
        Me.optBall.TabIndex = 0
        Me.optBall.Text = "Ball Handle w/ Lock"
        Me.optBall.UseVisualStyleBackColor = True
        '
        'optLeverDeadbolt
        '
        Me.optLeverDeadbolt.AutoSize = True
        Me.optLeverDeadbolt.Location = New System.Drawing.Point(7, 41)
        Me.optLeverDeadbolt.Name = "optLeverDeadbolt"
        Me.optLeverDeadbolt.Size = New System.Drawing.Size(134, 17)
        Me.optLeverDeadbolt.TabIndex = 1
        Me.optLeverDeadbolt.Text = "Lever Handle with lock"
        Me.optLeverDeadbolt.UseVisualStyleBackColor = True
        '
        'grpDoorSwing
        '
        Me.grpDoorSwing.Controls.Add(Me.optLeft)
        Me.grpDoorSwing.Controls.Add(Me.optRight)
        Me.grpDoorSwing.Location = New System.Drawing.Point(167, 3)
        Me.grpDoorSwing.Name = "grpDoorSwing"
        Me.grpDoorSwing.Size = New System.Drawing.Size(126, 113)
        Me.grpDoorSwing.TabIndex = 1
        Me.grpDoorSwing.TabStop = False
        Me.grpDoorSwing.Text = "Door Swing Direction"
        '
        'optLeft
        '
        Me.optLeft.AutoSize = True
        Me.optLeft.Checked = True
        Me.optLeft.Location = New System.Drawing.Point(9, 17)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.Size = New System.Drawing.Size(75, 17)
        Me.optLeft.TabIndex = 5
        Me.optLeft.TabStop = True
        Me.optLeft.Text = "Left Swing"
        Me.optLeft.UseVisualStyleBackColor = True
        '
        'optRight
        '
        Me.optRight.AutoSize = True
        Me.optRight.Location = New System.Drawing.Point(9, 43)
        Me.optRight.Name = "optRight"
        Me.optRight.Size = New System.Drawing.Size(82, 17)
        Me.optRight.TabIndex = 4
        Me.optRight.Text = "Right Swing"
        Me.optRight.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(160, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(60, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(226, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(60, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'chkDisplayWindow
        '
        Me.chkDisplayWindow.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisplayWindow.Checked = True
        Me.chkDisplayWindow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayWindow.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisplayWindow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisplayWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisplayWindow.Location = New System.Drawing.Point(3, 5)
        Me.chkDisplayWindow.Name = "chkDisplayWindow"
        Me.chkDisplayWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisplayWindow.Size = New System.Drawing.Size(161, 25)
        Me.chkDisplayWindow.TabIndex = 38
        Me.chkDisplayWindow.Text = "Always show this window"
        Me.chkDisplayWindow.UseVisualStyleBackColor = False
        '
        'pnpOK
        '
        Me.pnpOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnpOK.Controls.Add(Me.btnOK)
        Me.pnpOK.Controls.Add(Me.btnCancel)
        Me.pnpOK.Controls.Add(Me.chkDisplayWindow)
        Me.pnpOK.Location = New System.Drawing.Point(5, 217)
        Me.pnpOK.Name = "pnpOK"
        Me.pnpOK.Size = New System.Drawing.Size(288, 30)
        Me.pnpOK.TabIndex = 40
        '
        'grpTopTrims
        '
        Me.grpTopTrims.Controls.Add(Me.optTopTrimMetal)
        Me.grpTopTrims.Controls.Add(Me.optTopTrimNone)
        Me.grpTopTrims.Location = New System.Drawing.Point(5, 3)
        Me.grpTopTrims.Name = "grpTopTrims"
        Me.grpTopTrims.Size = New System.Drawing.Size(288, 49)
        Me.grpTopTrims.TabIndex = 7
        Me.grpTopTrims.TabStop = False
        Me.grpTopTrims.Text = "Top Trim"
        '
        'optTopTrimMetal
        '
        Me.optTopTrimMetal.AutoSize = True
        Me.optTopTrimMetal.Checked = True
        Me.optTopTrimMetal.Location = New System.Drawing.Point(85, 19)
        Me.optTopTrimMetal.Name = "optTopTrimMetal"
        Me.optTopTrimMetal.Size = New System.Drawing.Size(91, 17)
        Me.optTopTrimMetal.TabIndex = 8
        Me.optTopTrimMetal.TabStop = True
        Me.optTopTrimMetal.Text = "Metal (MKTR)"
        Me.optTopTrimMetal.UseVisualStyleBackColor = True
        '
        'optTopTrimNone
        '
        Me.optTopTrimNone.AutoSize = True
        Me.optTopTrimNone.Location = New System.Drawing.Point(9, 19)
        Me.optTopTrimNone.Name = "optTopTrimNone"
        Me.optTopTrimNone.Size = New System.Drawing.Size(51, 17)
        Me.optTopTrimNone.TabIndex = 7
        Me.optTopTrimNone.Text = "None"
        Me.optTopTrimNone.UseVisualStyleBackColor = True
        '
        'optTopTrimWood
        '
        Me.optTopTrimWood.AutoSize = True
        Me.optTopTrimWood.Location = New System.Drawing.Point(470, 246)
        Me.optTopTrimWood.Name = "optTopTrimWood"
        Me.optTopTrimWood.Size = New System.Drawing.Size(93, 17)
        Me.optTopTrimWood.TabIndex = 6
        Me.optTopTrimWood.Text = "Wood (KTRD)"
        Me.optTopTrimWood.UseVisualStyleBackColor = True
        Me.optTopTrimWood.Visible = False
        '
        'grpStyle
        '
        Me.grpStyle.Controls.Add(Me.MKPU)
        Me.grpStyle.Controls.Add(Me.MKPW)
        Me.grpStyle.Controls.Add(Me.optConventional)
        Me.grpStyle.Controls.Add(Me.optUniversal)
        Me.grpStyle.Controls.Add(Me.MKPX)
        Me.grpStyle.Controls.Add(Me.optElevated)
        Me.grpStyle.Controls.Add(Me.opHighElevated)
        Me.grpStyle.Controls.Add(Me.MKPE)
        Me.grpStyle.Controls.Add(Me.optFloorFlush)
        Me.grpStyle.Controls.Add(Me.MKPY)
        Me.grpStyle.Controls.Add(Me.MKPH)
        Me.grpStyle.Controls.Add(Me.optHighFloorFlush)
        Me.grpStyle.Location = New System.Drawing.Point(5, 131)
        Me.grpStyle.Name = "grpStyle"
        Me.grpStyle.Size = New System.Drawing.Size(288, 80)
        Me.grpStyle.TabIndex = 41
        Me.grpStyle.TabStop = False
        Me.grpStyle.Text = "Panel frame Style"
        '
        'MKPU
        '
        Me.MKPU.AutoSize = True
        Me.MKPU.Enabled = False
        Me.MKPU.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.MKPU.Location = New System.Drawing.Point(202, 105)
        Me.MKPU.Name = "MKPU"
        Me.MKPU.Size = New System.Drawing.Size(38, 13)
        Me.MKPU.TabIndex = 11
        Me.MKPU.Tag = "1"
        Me.MKPU.Text = "MKPU"
        '
        'MKPW
        '
        Me.MKPW.AutoSize = True
        Me.MKPW.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.MKPW.Location = New System.Drawing.Point(205, 17)
        Me.MKPW.Name = "MKPW"
        Me.MKPW.Size = New System.Drawing.Size(41, 13)
        Me.MKPW.TabIndex = 10
        Me.MKPW.Tag = "0"
        Me.MKPW.Text = "MKPW"
        '
        'optConventional
        '
        Me.optConventional.AutoSize = True
        Me.optConventional.Checked = True
        Me.optConventional.Location = New System.Drawing.Point(9, 17)
        Me.optConventional.Name = "optConventional"
        Me.optConventional.Size = New System.Drawing.Size(205, 17)
        Me.optConventional.TabIndex = 5
        Me.optConventional.TabStop = True
        Me.optConventional.Text = "Conventional (Cable-Way and Base) - "
        Me.optConventional.UseVisualStyleBackColor = True
        '
        'optUniversal
        '
        Me.optUniversal.AutoSize = True
        Me.optUniversal.Enabled = False
        Me.optUniversal.Location = New System.Drawing.Point(9, 103)
        Me.optUniversal.Name = "optUniversal"
        Me.optUniversal.Size = New System.Drawing.Size(200, 17)
        Me.optUniversal.TabIndex = 4
        Me.optUniversal.Text = "Universal (Lay-In Chanel and Base) - "
        Me.optUniversal.UseVisualStyleBackColor = True
        '
        'MKPX
        '
        Me.MKPX.AutoSize = True
        Me.MKPX.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.MKPX.Location = New System.Drawing.Point(196, 61)
        Me.MKPX.Name = "MKPX"
        Me.MKPX.Size = New System.Drawing.Size(37, 13)
        Me.MKPX.TabIndex = 14
        Me.MKPX.Tag = "4"
        Me.MKPX.Text = "MKPX"
        '
        'optElevated
        '
        Me.optElevated.AutoSize = True
        Me.optElevated.Location = New System.Drawing.Point(9, 39)
        Me.optElevated.Name = "optElevated"
        Me.optElevated.Size = New System.Drawing.Size(137, 17)
        Me.optElevated.TabIndex = 7
        Me.optElevated.Text = "Elevated (Cable-Way) - "
        Me.optElevated.UseVisualStyleBackColor = True
        '
        'opHighElevated
        '
        Me.opHighElevated.AutoSize = True
        Me.opHighElevated.Enabled = False
        Me.opHighElevated.Location = New System.Drawing.Point(9, 83)
        Me.opHighElevated.Name = "opHighElevated"
        Me.opHighElevated.Size = New System.Drawing.Size(219, 17)
        Me.opHighElevated.TabIndex = 6
        Me.opHighElevated.Text = "High-Capacity Elevated (Lay-In Chanel) - "
        Me.opHighElevated.UseVisualStyleBackColor = True
        '
        'MKPE
        '
        Me.MKPE.AutoSize = True
        Me.MKPE.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.MKPE.Location = New System.Drawing.Point(146, 39)
        Me.MKPE.Name = "MKPE"
        Me.MKPE.Size = New System.Drawing.Size(37, 13)
        Me.MKPE.TabIndex = 12
        Me.MKPE.Tag = "2"
        Me.MKPE.Text = "MKPE"
        '
        'optFloorFlush
        '
        Me.optFloorFlush.AutoSize = True
        Me.optFloorFlush.Location = New System.Drawing.Point(9, 61)
        Me.optFloorFlush.Name = "optFloorFlush"
        Me.optFloorFlush.Size = New System.Drawing.Size(194, 17)
        Me.optFloorFlush.TabIndex = 9
        Me.optFloorFlush.Text = "Floor-Flush (Cable-Way and Base) - "
        Me.optFloorFlush.UseVisualStyleBackColor = True
        '
        'MKPY
        '
        Me.MKPY.AutoSize = True
        Me.MKPY.Enabled = False
        Me.MKPY.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.MKPY.Location = New System.Drawing.Point(228, 125)
        Me.MKPY.Name = "MKPY"
        Me.MKPY.Size = New System.Drawing.Size(37, 13)
        Me.MKPY.TabIndex = 15
        Me.MKPY.Tag = "5"
        Me.MKPY.Text = "MKPY"
        Me.MKPY.Visible = False
        '
        'MKPH
        '
        Me.MKPH.AutoSize = True
        Me.MKPH.Enabled = False
        Me.MKPH.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.MKPH.Location = New System.Drawing.Point(224, 83)
        Me.MKPH.Name = "MKPH"
        Me.MKPH.Size = New System.Drawing.Size(38, 13)
        Me.MKPH.TabIndex = 13
        Me.MKPH.Tag = "3"
        Me.MKPH.Text = "MKPH"
        '
        'optHighFloorFlush
        '
        Me.optHighFloorFlush.Enabled = False
        Me.optHighFloorFlush.Location = New System.Drawing.Point(9, 125)
        Me.optHighFloorFlush.Name = "optHighFloorFlush"
        Me.optHighFloorFlush.Size = New System.Drawing.Size(248, 15)
        Me.optHighFloorFlush.TabIndex = 8
        Me.optHighFloorFlush.Text = "High-Capacity Floor-Flush (Lay-In Chanel) - "
        Me.optHighFloorFlush.UseVisualStyleBackColor = True
        Me.optHighFloorFlush.Visible = False
        '
        'pnlDoor
        '
        Me.pnlDoor.Controls.Add(Me.grpDoorSwing)
        Me.pnlDoor.Controls.Add(Me.grpHandleStyle)
        Me.pnlDoor.Location = New System.Drawing.Point(0, 0)
        Me.pnlDoor.Name = "pnlDoor"
        Me.pnlDoor.Size = New System.Drawing.Size(303, 122)
        Me.pnlDoor.TabIndex = 42
        Me.pnlDoor.Visible = False
        '
        'grpSystem
        '
        Me.grpSystem.Controls.Add(Me.Label2)
        Me.grpSystem.Controls.Add(Me.Label1)
        Me.grpSystem.Controls.Add(Me.optSLE)
        Me.grpSystem.Controls.Add(Me.optELE)
        Me.grpSystem.Location = New System.Drawing.Point(5, 58)
        Me.grpSystem.Name = "grpSystem"
        Me.grpSystem.Size = New System.Drawing.Size(288, 67)
        Me.grpSystem.TabIndex = 43
        Me.grpSystem.TabStop = False
        Me.grpSystem.Text = "Panel System"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(143, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Tag = "0"
        Me.Label2.Text = "- SLE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(143, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Tag = "0"
        Me.Label1.Text = "- ELE"
        '
        'optSLE
        '
        Me.optSLE.AutoSize = True
        Me.optSLE.Location = New System.Drawing.Point(9, 42)
        Me.optSLE.Name = "optSLE"
        Me.optSLE.Size = New System.Drawing.Size(131, 17)
        Me.optSLE.TabIndex = 1
        Me.optSLE.Text = "₪ European Leverage"
        Me.optSLE.UseVisualStyleBackColor = True
        '
        'optELE
        '
        Me.optELE.AutoSize = True
        Me.optELE.Checked = True
        Me.optELE.Location = New System.Drawing.Point(9, 19)
        Me.optELE.Name = "optELE"
        Me.optELE.Size = New System.Drawing.Size(128, 17)
        Me.optELE.TabIndex = 0
        Me.optELE.TabStop = True
        Me.optELE.Text = "€ European Leverage"
        Me.optELE.UseVisualStyleBackColor = True
        '
        'Timer
        '
        Me.Timer.Enabled = True
        '
        'frmOptionsPanel
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(298, 253)
        Me.Controls.Add(Me.pnpOK)
        Me.Controls.Add(Me.grpTopTrims)
        Me.Controls.Add(Me.grpStyle)
        Me.Controls.Add(Me.optTopTrimWood)
        Me.Controls.Add(Me.grpSystem)
        Me.Controls.Add(Me.pnlDoor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptionsPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panel Options"
        Me.TopMost = True
        Me.grpHandleStyle.ResumeLayout(False)
        Me.grpHandleStyle.PerformLayout()
        Me.grpDoorSwing.ResumeLayout(False)
        Me.grpDoorSwing.PerformLayout()
        Me.pnpOK.ResumeLayout(False)
        Me.grpTopTrims.ResumeLayout(False)
        Me.grpTopTrims.PerformLayout()
        Me.grpStyle.ResumeLayout(False)
        Me.grpStyle.PerformLayout()
        Me.pnlDoor.ResumeLayout(False)
        Me.grpSystem.ResumeLayout(False)
        Me.grpSystem.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents grpStyle As System.Windows.Forms.GroupBox
    Friend WithEvents optElevated As System.Windows.Forms.RadioButton
    Friend WithEvents opHighElevated As System.Windows.Forms.RadioButton
    Friend WithEvents optConventional As System.Windows.Forms.RadioButton
    Friend WithEvents optUniversal As System.Windows.Forms.RadioButton
    Friend WithEvents optFloorFlush As System.Windows.Forms.RadioButton
    Friend WithEvents optHighFloorFlush As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDoor As System.Windows.Forms.Panel
    Friend WithEvents optTopTrimNone As System.Windows.Forms.RadioButton
    Friend WithEvents optTopTrimWood As System.Windows.Forms.RadioButton
    Friend WithEvents optTopTrimMetal As System.Windows.Forms.RadioButton
    Friend WithEvents MKPH As System.Windows.Forms.Label
    Friend WithEvents MKPE As System.Windows.Forms.Label
    Friend WithEvents MKPU As System.Windows.Forms.Label
    Friend WithEvents MKPW As System.Windows.Forms.Label
    Friend WithEvents MKPY As System.Windows.Forms.Label
    Friend WithEvents MKPX As System.Windows.Forms.Label
    Friend WithEvents grpSystem As System.Windows.Forms.GroupBox
    Friend WithEvents optSLE As System.Windows.Forms.RadioButton
    Friend WithEvents optELE As System.Windows.Forms.RadioButton
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
