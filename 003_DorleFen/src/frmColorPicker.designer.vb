<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorPicker
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColorPicker))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtColorCode = New System.Windows.Forms.TextBox
        Me.lblColor = New System.Windows.Forms.Label
        Me.lblColorText = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.picFullBottom = New System.Windows.Forms.PictureBox
        Me.picFullTop = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.picGrayShades = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.picStandardColors = New System.Windows.Forms.PictureBox
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnLoad = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtColor_10 = New System.Windows.Forms.TextBox
        Me.txtColor_9 = New System.Windows.Forms.TextBox
        Me.txtColor_8 = New System.Windows.Forms.TextBox
        Me.txtColor_7 = New System.Windows.Forms.TextBox
        Me.lblCurrentColor = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtColor_6 = New System.Windows.Forms.TextBox
        Me.txtColor_5 = New System.Windows.Forms.TextBox
        Me.txtColor_4 = New System.Windows.Forms.TextBox
        Me.txtColor_3 = New System.Windows.Forms.TextBox
        Me.txtColor_2 = New System.Windows.Forms.TextBox
        Me.txtColor_1 = New System.Windows.Forms.TextBox
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.picFullBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFullTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.picGrayShades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picStandardColors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtColorCode)
        Me.Panel2.Controls.Add(Me.lblColor)
        Me.Panel2.Controls.Add(Me.lblColorText)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Location = New System.Drawing.Point(332, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(344, 227)
        Me.Panel2.TabIndex = 15
        '
        'txtColorCode
        '
        Me.txtColorCode.Location = New System.Drawing.Point(239, 192)
        Me.txtColorCode.Name = "txtColorCode"
        Me.txtColorCode.Size = New System.Drawing.Size(88, 20)
        Me.txtColorCode.TabIndex = 8
        '
        'lblColor
        '
        Me.lblColor.BackColor = System.Drawing.Color.White
        Me.lblColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColor.Location = New System.Drawing.Point(116, 192)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(20, 20)
        Me.lblColor.TabIndex = 6
        '
        'lblColorText
        '
        Me.lblColorText.BackColor = System.Drawing.Color.White
        Me.lblColorText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColorText.Location = New System.Drawing.Point(45, 192)
        Me.lblColorText.Name = "lblColorText"
        Me.lblColorText.Size = New System.Drawing.Size(80, 20)
        Me.lblColorText.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(171, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Color Code:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Color:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.picFullBottom)
        Me.GroupBox3.Controls.Add(Me.picFullTop)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(328, 128)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Full Color Palette"
        '
        'picFullBottom
        '
        Me.picFullBottom.Image = CType(resources.GetObject("picFullBottom.Image"), System.Drawing.Image)
        Me.picFullBottom.Location = New System.Drawing.Point(8, 74)
        Me.picFullBottom.Name = "picFullBottom"
        Me.picFullBottom.Size = New System.Drawing.Size(311, 48)
        Me.picFullBottom.TabIndex = 1
        Me.picFullBottom.TabStop = False
        '
        'picFullTop
        '
        Me.picFullTop.Image = CType(resources.GetObject("picFullTop.Image"), System.Drawing.Image)
        Me.picFullTop.Location = New System.Drawing.Point(8, 20)
        Me.picFullTop.Name = "picFullTop"
        Me.picFullTop.Size = New System.Drawing.Size(311, 48)
        Me.picFullTop.TabIndex = 0
        Me.picFullTop.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.picGrayShades)
        Me.GroupBox2.Location = New System.Drawing.Point(208, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 48)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Gray Shades"
        '
        'picGrayShades
        '
        Me.picGrayShades.Image = CType(resources.GetObject("picGrayShades.Image"), System.Drawing.Image)
        Me.picGrayShades.Location = New System.Drawing.Point(8, 18)
        Me.picGrayShades.Name = "picGrayShades"
        Me.picGrayShades.Size = New System.Drawing.Size(108, 20)
        Me.picGrayShades.TabIndex = 0
        Me.picGrayShades.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.picStandardColors)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Standard Colors"
        '
        'picStandardColors
        '
        Me.picStandardColors.Image = CType(resources.GetObject("picStandardColors.Image"), System.Drawing.Image)
        Me.picStandardColors.Location = New System.Drawing.Point(8, 18)
        Me.picStandardColors.Name = "picStandardColors"
        Me.picStandardColors.Size = New System.Drawing.Size(162, 20)
        Me.picStandardColors.TabIndex = 0
        Me.picStandardColors.TabStop = False
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(601, 253)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(75, 21)
        Me.btnHelp.TabIndex = 17
        Me.btnHelp.TabStop = False
        Me.btnHelp.Text = "&Help"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Enabled = False
        Me.btnAdd.Location = New System.Drawing.Point(332, 253)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(133, 21)
        Me.btnAdd.TabIndex = 16
        Me.btnAdd.TabStop = False
        Me.btnAdd.Text = "<<==  &Add Custom Color"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(242, 253)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 21)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(12, 253)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 21)
        Me.btnOk.TabIndex = 10
        Me.btnOk.Text = "&OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(242, 12)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 21)
        Me.btnReset.TabIndex = 14
        Me.btnReset.Text = "&Default Color"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(127, 12)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 21)
        Me.btnLoad.TabIndex = 13
        Me.btnLoad.Text = "&Load Color"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 12)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 21)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "&Save Color"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'txtColor_10
        '
        Me.txtColor_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_10.Location = New System.Drawing.Point(111, 152)
        Me.txtColor_10.Name = "txtColor_10"
        Me.txtColor_10.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_10.TabIndex = 9
        Me.txtColor_10.Tag = "10"
        '
        'txtColor_9
        '
        Me.txtColor_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_9.Location = New System.Drawing.Point(111, 118)
        Me.txtColor_9.Name = "txtColor_9"
        Me.txtColor_9.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_9.TabIndex = 8
        Me.txtColor_9.Tag = "9"
        '
        'txtColor_8
        '
        Me.txtColor_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_8.Location = New System.Drawing.Point(111, 84)
        Me.txtColor_8.Name = "txtColor_8"
        Me.txtColor_8.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_8.TabIndex = 7
        Me.txtColor_8.Tag = "8"
        '
        'txtColor_7
        '
        Me.txtColor_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_7.Location = New System.Drawing.Point(111, 50)
        Me.txtColor_7.Name = "txtColor_7"
        Me.txtColor_7.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_7.TabIndex = 6
        Me.txtColor_7.Tag = "7"
        '
        'lblCurrentColor
        '
        Me.lblCurrentColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.lblCurrentColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurrentColor.Location = New System.Drawing.Point(215, 63)
        Me.lblCurrentColor.Name = "lblCurrentColor"
        Me.lblCurrentColor.Size = New System.Drawing.Size(69, 57)
        Me.lblCurrentColor.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblCurrentColor)
        Me.Panel1.Controls.Add(Me.txtColor_10)
        Me.Panel1.Controls.Add(Me.txtColor_9)
        Me.Panel1.Controls.Add(Me.txtColor_8)
        Me.Panel1.Controls.Add(Me.txtColor_7)
        Me.Panel1.Controls.Add(Me.txtColor_6)
        Me.Panel1.Controls.Add(Me.txtColor_5)
        Me.Panel1.Controls.Add(Me.txtColor_4)
        Me.Panel1.Controls.Add(Me.txtColor_3)
        Me.Panel1.Controls.Add(Me.txtColor_2)
        Me.Panel1.Controls.Add(Me.txtColor_1)
        Me.Panel1.Location = New System.Drawing.Point(12, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(305, 194)
        Me.Panel1.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(215, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Current Color"
        '
        'txtColor_6
        '
        Me.txtColor_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_6.Location = New System.Drawing.Point(111, 16)
        Me.txtColor_6.Name = "txtColor_6"
        Me.txtColor_6.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_6.TabIndex = 5
        Me.txtColor_6.Tag = "6"
        '
        'txtColor_5
        '
        Me.txtColor_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_5.Location = New System.Drawing.Point(12, 152)
        Me.txtColor_5.Name = "txtColor_5"
        Me.txtColor_5.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_5.TabIndex = 4
        Me.txtColor_5.Tag = "5"
        '
        'txtColor_4
        '
        Me.txtColor_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_4.Location = New System.Drawing.Point(12, 118)
        Me.txtColor_4.Name = "txtColor_4"
        Me.txtColor_4.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_4.TabIndex = 3
        Me.txtColor_4.Tag = "4"
        '
        'txtColor_3
        '
        Me.txtColor_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_3.Location = New System.Drawing.Point(12, 84)
        Me.txtColor_3.Name = "txtColor_3"
        Me.txtColor_3.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_3.TabIndex = 2
        Me.txtColor_3.Tag = "3"
        '
        'txtColor_2
        '
        Me.txtColor_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_2.Location = New System.Drawing.Point(12, 50)
        Me.txtColor_2.Name = "txtColor_2"
        Me.txtColor_2.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_2.TabIndex = 1
        Me.txtColor_2.Tag = "2"
        '
        'txtColor_1
        '
        Me.txtColor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.txtColor_1.Location = New System.Drawing.Point(12, 16)
        Me.txtColor_1.Name = "txtColor_1"
        Me.txtColor_1.Size = New System.Drawing.Size(83, 20)
        Me.txtColor_1.TabIndex = 0
        Me.txtColor_1.Tag = "1"
        '
        'frmColorPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 280)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmColorPicker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmColorPicker"
        Me.TopMost = True
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.picFullBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFullTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.picGrayShades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.picStandardColors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtColorCode As System.Windows.Forms.TextBox
	Friend WithEvents lblColor As System.Windows.Forms.Label
    Friend WithEvents lblColorText As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents picFullBottom As System.Windows.Forms.PictureBox
	Friend WithEvents picFullTop As System.Windows.Forms.PictureBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents picGrayShades As System.Windows.Forms.PictureBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents picStandardColors As System.Windows.Forms.PictureBox
	Friend WithEvents btnHelp As System.Windows.Forms.Button
	Friend WithEvents btnAdd As System.Windows.Forms.Button
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents btnOk As System.Windows.Forms.Button
	Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
	Friend WithEvents btnReset As System.Windows.Forms.Button
	Friend WithEvents btnLoad As System.Windows.Forms.Button
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents txtColor_10 As System.Windows.Forms.TextBox
	Friend WithEvents txtColor_9 As System.Windows.Forms.TextBox
	Friend WithEvents txtColor_8 As System.Windows.Forms.TextBox
    Friend WithEvents txtColor_7 As System.Windows.Forms.TextBox
	Friend WithEvents lblCurrentColor As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents txtColor_6 As System.Windows.Forms.TextBox
	Friend WithEvents txtColor_5 As System.Windows.Forms.TextBox
	Friend WithEvents txtColor_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtColor_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtColor_2 As System.Windows.Forms.TextBox
	Friend WithEvents txtColor_1 As System.Windows.Forms.TextBox
#End Region
End Class
