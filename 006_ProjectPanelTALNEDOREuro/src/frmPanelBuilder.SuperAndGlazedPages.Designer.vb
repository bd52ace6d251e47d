Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_BaseFrame_SR4
        '
        Me.Ex_BaseFrame_SR4.Location = New System.Drawing.Point(225, 225)
        Me.Ex_BaseFrame_SR4.Name = "Ex_BaseFrame_SR4"
        Me.Ex_BaseFrame_SR4.Size = New System.Drawing.Size(40, 100)
        Me.Ex_BaseFrame_SR4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR4.TabIndex = 110
        Me.Ex_BaseFrame_SR4.TabStop = False
        Me.Ex_BaseFrame_SR4.Tag = "4"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Location = New System.Drawing.Point(63, 326)
        Me.Label141.Name = "Label141"
        Me.Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label141.Size = New System.Drawing.Size(52, 14)
        Me.Label141.TabIndex = 114
        Me.Label141.Text = "107cm  H"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_SR2
        '
        Me.Ex_BaseFrame_SR2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR2.Image = CType(resources.GetObject("Ex_BaseFrame_SR2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR2.Location = New System.Drawing.Point(121, 265)
        Me.Ex_BaseFrame_SR2.Name = "Ex_BaseFrame_SR2"
        Me.Ex_BaseFrame_SR2.Size = New System.Drawing.Size(40, 60)
        Me.Ex_BaseFrame_SR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR2.TabIndex = 113
        Me.Ex_BaseFrame_SR2.TabStop = False
        Me.Ex_BaseFrame_SR2.Tag = "2"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(221, 326)
        Me.Label142.Name = "Label142"
        Me.Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label142.Size = New System.Drawing.Size(49, 14)
        Me.Label142.TabIndex = 112
        Me.Label142.Text = "206cm H"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_SR3
        '
        Me.Ex_BaseFrame_SR3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR3.Image = CType(resources.GetObject("Ex_BaseFrame_SR3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR3.Location = New System.Drawing.Point(173, 245)
        Me.Ex_BaseFrame_SR3.Name = "Ex_BaseFrame_SR3"
        Me.Ex_BaseFrame_SR3.Size = New System.Drawing.Size(40, 80)
        Me.Ex_BaseFrame_SR3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR3.TabIndex = 111
        Me.Ex_BaseFrame_SR3.TabStop = False
        Me.Ex_BaseFrame_SR3.Tag = "3"
        '
        'Ex_BaseFrame_SR0
        '
        Me.Ex_BaseFrame_SR0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR0.Image = CType(resources.GetObject("Ex_BaseFrame_SR0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR0.Location = New System.Drawing.Point(17, 285)
        Me.Ex_BaseFrame_SR0.Name = "Ex_BaseFrame_SR0"
        Me.Ex_BaseFrame_SR0.Size = New System.Drawing.Size(40, 40)
        Me.Ex_BaseFrame_SR0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR0.TabIndex = 109
        Me.Ex_BaseFrame_SR0.TabStop = False
        Me.Ex_BaseFrame_SR0.Tag = "0"
        '
        'Ex_BaseFrame_SR1
        '
        Me.Ex_BaseFrame_SR1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR1.Image = CType(resources.GetObject("Ex_BaseFrame_SR1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR1.Location = New System.Drawing.Point(69, 275)
        Me.Ex_BaseFrame_SR1.Name = "Ex_BaseFrame_SR1"
        Me.Ex_BaseFrame_SR1.Size = New System.Drawing.Size(40, 50)
        Me.Ex_BaseFrame_SR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR1.TabIndex = 108
        Me.Ex_BaseFrame_SR1.TabStop = False
        Me.Ex_BaseFrame_SR1.Tag = "1"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label143.Location = New System.Drawing.Point(115, 326)
        Me.Label143.Name = "Label143"
        Me.Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label143.Size = New System.Drawing.Size(52, 14)
        Me.Label143.TabIndex = 107
        Me.Label143.Text = "130cm  H"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(167, 326)
        Me.Label144.Name = "Label144"
        Me.Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label144.Size = New System.Drawing.Size(52, 14)
        Me.Label144.TabIndex = 106
        Me.Label144.Text = "168cm  H"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(14, 326)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(46, 14)
        Me.Label145.TabIndex = 105
        Me.Label145.Text = "91cm  H"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label146.Location = New System.Drawing.Point(36, 194)
        Me.Label146.Name = "Label146"
        Me.Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label146.Size = New System.Drawing.Size(199, 14)
        Me.Label146.TabIndex = 104
        Me.Label146.Text = "Super Panel Frames with Raceway "
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label117.Location = New System.Drawing.Point(33, 9)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(217, 14)
        Me.Label117.TabIndex = 91
        Me.Label117.Text = "Super Panel Frames without Raceway "
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_S4
        '
        Me.Ex_BaseFrame_S4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S4.Image = CType(resources.GetObject("Ex_BaseFrame_S4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S4.Location = New System.Drawing.Point(225, 40)
        Me.Ex_BaseFrame_S4.Name = "Ex_BaseFrame_S4"
        Me.Ex_BaseFrame_S4.Size = New System.Drawing.Size(40, 100)
        Me.Ex_BaseFrame_S4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S4.TabIndex = 86
        Me.Ex_BaseFrame_S4.TabStop = False
        Me.Ex_BaseFrame_S4.Tag = "4"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(115, 141)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(52, 14)
        Me.Label118.TabIndex = 90
        Me.Label118.Text = "130cm  H"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_S2
        '
        Me.Ex_BaseFrame_S2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S2.Image = CType(resources.GetObject("Ex_BaseFrame_S2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S2.Location = New System.Drawing.Point(121, 80)
        Me.Ex_BaseFrame_S2.Name = "Ex_BaseFrame_S2"
        Me.Ex_BaseFrame_S2.Size = New System.Drawing.Size(40, 60)
        Me.Ex_BaseFrame_S2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S2.TabIndex = 89
        Me.Ex_BaseFrame_S2.TabStop = False
        Me.Ex_BaseFrame_S2.Tag = "2"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(14, 141)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(46, 14)
        Me.Label119.TabIndex = 88
        Me.Label119.Text = "91cm  H"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_S3
        '
        Me.Ex_BaseFrame_S3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S3.Image = CType(resources.GetObject("Ex_BaseFrame_S3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S3.Location = New System.Drawing.Point(173, 60)
        Me.Ex_BaseFrame_S3.Name = "Ex_BaseFrame_S3"
        Me.Ex_BaseFrame_S3.Size = New System.Drawing.Size(40, 80)
        Me.Ex_BaseFrame_S3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S3.TabIndex = 87
        Me.Ex_BaseFrame_S3.TabStop = False
        Me.Ex_BaseFrame_S3.Tag = "3"
        '
        'Ex_BaseFrame_S1
        '
        Me.Ex_BaseFrame_S1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S1.Image = CType(resources.GetObject("Ex_BaseFrame_S1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S1.Location = New System.Drawing.Point(69, 90)
        Me.Ex_BaseFrame_S1.Name = "Ex_BaseFrame_S1"
        Me.Ex_BaseFrame_S1.Size = New System.Drawing.Size(40, 50)
        Me.Ex_BaseFrame_S1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S1.TabIndex = 85
        Me.Ex_BaseFrame_S1.TabStop = False
        Me.Ex_BaseFrame_S1.Tag = "1"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(167, 141)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(52, 14)
        Me.Label120.TabIndex = 84
        Me.Label120.Text = "168cm  H"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(221, 141)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(49, 14)
        Me.Label121.TabIndex = 83
        Me.Label121.Text = "206cm H"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_S0
        '
        Me.Ex_BaseFrame_S0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S0.Image = CType(resources.GetObject("Ex_BaseFrame_S0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S0.Location = New System.Drawing.Point(17, 100)
        Me.Ex_BaseFrame_S0.Name = "Ex_BaseFrame_S0"
        Me.Ex_BaseFrame_S0.Size = New System.Drawing.Size(40, 40)
        Me.Ex_BaseFrame_S0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S0.TabIndex = 75
        Me.Ex_BaseFrame_S0.TabStop = False
        Me.Ex_BaseFrame_S0.Tag = "0"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(63, 141)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(52, 14)
        Me.Label97.TabIndex = 74
        Me.Label97.Text = "107cm  H"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.tbAcoustic)
        Me.Tab_Page1.Controls.Add(Me.TabPage4)
        Me.Tab_Page1.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(26, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page1.TabIndex = 47
        Me.Tab_Page1.TabStop = False
        Me.Tab_Page1.Tag = "1"
        '
        'tbAcoustic
        '
        Me.tbAcoustic.AutoScroll = True
        Me.tbAcoustic.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tbAcoustic.BackColor = System.Drawing.Color.White
        Me.tbAcoustic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAcoustic.Controls.Add(Me.Label160)
        Me.tbAcoustic.Controls.Add(Me.Label25)
        Me.tbAcoustic.Controls.Add(Me.Ex_Acoustic4)
        Me.tbAcoustic.Controls.Add(Me.Label8)
        Me.tbAcoustic.Controls.Add(Me.Ex_Acoustic1)
        Me.tbAcoustic.Controls.Add(Me.Label2)
        Me.tbAcoustic.Controls.Add(Me.Ex_Acoustic0)
        Me.tbAcoustic.Location = New System.Drawing.Point(4, 22)
        Me.tbAcoustic.Name = "tbAcoustic"
        Me.tbAcoustic.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAcoustic.Size = New System.Drawing.Size(284, 349)
        Me.tbAcoustic.TabIndex = 0
        Me.tbAcoustic.Text = "Acoustic Elements"
        Me.tbAcoustic.ToolTipText = "Acoustic Element"
        Me.tbAcoustic.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(97, 7)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(88, 13)
        Me.Label160.TabIndex = 46
        Me.Label160.Text = "Acoustic (MTHA)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(49, 308)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "76cm  H"
        '
        'Ex_Acoustic4
        '
        Me.Ex_Acoustic4.Image = CType(resources.GetObject("Ex_Acoustic4.Image"), System.Drawing.Image)
        Me.Ex_Acoustic4.Location = New System.Drawing.Point(15, 214)
        Me.Ex_Acoustic4.Name = "Ex_Acoustic4"
        Me.Ex_Acoustic4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic4.TabIndex = 27
        Me.Ex_Acoustic4.TabStop = False
        Me.Ex_Acoustic4.Tag = "2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(49, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "38cm  H"
        '
        'Ex_Acoustic1
        '
        Me.Ex_Acoustic1.Image = CType(resources.GetObject("Ex_Acoustic1.Image"), System.Drawing.Image)
        Me.Ex_Acoustic1.Location = New System.Drawing.Point(15, 109)
        Me.Ex_Acoustic1.Name = "Ex_Acoustic1"
        Me.Ex_Acoustic1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic1.TabIndex = 21
        Me.Ex_Acoustic1.TabStop = False
        Me.Ex_Acoustic1.Tag = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(43, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "15.2cm  H "
        '
        'Ex_Acoustic0
        '
        Me.Ex_Acoustic0.Image = CType(resources.GetObject("Ex_Acoustic0.Image"), System.Drawing.Image)
        Me.Ex_Acoustic0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Acoustic0.Name = "Ex_Acoustic0"
        Me.Ex_Acoustic0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic0.TabIndex = 0
        Me.Ex_Acoustic0.TabStop = False
        Me.Ex_Acoustic0.Tag = "0"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Label161)
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.Ex_Tackable)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(284, 349)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Tackable Elements"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(96, 7)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(91, 13)
        Me.Label161.TabIndex = 47
        Me.Label161.Text = "Tackable (MTTA)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(49, 78)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(47, 13)
        Me.Label46.TabIndex = 46
        Me.Label46.Text = "38cm  H"
        '
        'Ex_Tackable
        '
        Me.Ex_Tackable.Image = CType(resources.GetObject("Ex_Tackable.Image"), System.Drawing.Image)
        Me.Ex_Tackable.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Tackable.Name = "Ex_Tackable"
        Me.Ex_Tackable.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Tackable.TabIndex = 45
        Me.Ex_Tackable.TabStop = False
        Me.Ex_Tackable.Tag = "1"
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage23)
        Me.Tab_Page4.Controls.Add(Me.TabPage3)
        Me.Tab_Page4.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(48, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page4.TabIndex = 55
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage23
        '
        Me.TabPage23.AutoScroll = True
        Me.TabPage23.BackColor = System.Drawing.Color.White
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage23.Controls.Add(Me.Label165)
        Me.TabPage23.Controls.Add(Me.Label130)
        Me.TabPage23.Controls.Add(Me.Label3)
        Me.TabPage23.Controls.Add(Me.Ex_Power3)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(284, 349)
        Me.TabPage23.TabIndex = 0
        Me.TabPage23.Text = "Fabric"
        Me.TabPage23.ToolTipText = "Power/Communications"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(66, 7)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(151, 13)
        Me.Label165.TabIndex = 68
        Me.Label165.Text = "Fabric Power/Communications"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label130.Location = New System.Drawing.Point(59, 40)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(37, 13)
        Me.Label130.TabIndex = 65
        Me.Label130.Text = "MTPC"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(54, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "38cm  H"
        '
        'Ex_Power3
        '
        Me.Ex_Power3.Image = CType(resources.GetObject("Ex_Power3.Image"), System.Drawing.Image)
        Me.Ex_Power3.Location = New System.Drawing.Point(20, 67)
        Me.Ex_Power3.Name = "Ex_Power3"
        Me.Ex_Power3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power3.TabIndex = 23
        Me.Ex_Power3.TabStop = False
        Me.Ex_Power3.Tag = "1"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label87)
        Me.TabPage3.Controls.Add(Me.Label78)
        Me.TabPage3.Controls.Add(Me.Label166)
        Me.TabPage3.Controls.Add(Me.Label162)
        Me.TabPage3.Controls.Add(Me.Label163)
        Me.TabPage3.Controls.Add(Me.Label131)
        Me.TabPage3.Controls.Add(Me.Ex_AccessDoor3)
        Me.TabPage3.Controls.Add(Me.Ex_AccessDoor4)
        Me.TabPage3.Controls.Add(Me.Label132)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.Ex_AccessDoor1)
        Me.TabPage3.Controls.Add(Me.Ex_AccessDoor2)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(284, 349)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Access Door"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label87.Location = New System.Drawing.Point(188, 182)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(37, 13)
        Me.Label87.TabIndex = 69
        Me.Label87.Text = "TCDD"
        Me.Label87.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(183, 40)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(46, 13)
        Me.Label78.TabIndex = 68
        Me.Label78.Text = "MTADD"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(69, 7)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(145, 13)
        Me.Label166.TabIndex = 67
        Me.Label166.Text = "Access Door Single / Double"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label162.Location = New System.Drawing.Point(50, 40)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(45, 13)
        Me.Label162.TabIndex = 66
        Me.Label162.Text = "MTADS"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(54, 182)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(36, 13)
        Me.Label163.TabIndex = 65
        Me.Label163.Text = "TCDS"
        Me.Label163.Visible = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Location = New System.Drawing.Point(183, 253)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(47, 13)
        Me.Label131.TabIndex = 28
        Me.Label131.Text = "38cm  H"
        Me.Label131.Visible = False
        '
        'Ex_AccessDoor3
        '
        Me.Ex_AccessDoor3.Image = CType(resources.GetObject("Ex_AccessDoor3.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor3.Location = New System.Drawing.Point(15, 205)
        Me.Ex_AccessDoor3.Name = "Ex_AccessDoor3"
        Me.Ex_AccessDoor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_AccessDoor3.TabIndex = 25
        Me.Ex_AccessDoor3.TabStop = False
        Me.Ex_AccessDoor3.Tag = "1"
        Me.Ex_AccessDoor3.Visible = False
        '
        'Ex_AccessDoor4
        '
        Me.Ex_AccessDoor4.Image = CType(resources.GetObject("Ex_AccessDoor4.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor4.Location = New System.Drawing.Point(149, 205)
        Me.Ex_AccessDoor4.Name = "Ex_AccessDoor4"
        Me.Ex_AccessDoor4.Size = New System.Drawing.Size(115, 45)
        Me.Ex_AccessDoor4.TabIndex = 27
        Me.Ex_AccessDoor4.TabStop = False
        Me.Ex_AccessDoor4.Tag = "1"
        Me.Ex_AccessDoor4.Visible = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Location = New System.Drawing.Point(49, 253)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(47, 13)
        Me.Label132.TabIndex = 26
        Me.Label132.Text = "38cm  H"
        Me.Label132.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(183, 115)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(47, 13)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "38cm  H"
        '
        'Ex_AccessDoor1
        '
        Me.Ex_AccessDoor1.Image = CType(resources.GetObject("Ex_AccessDoor1.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor1.Location = New System.Drawing.Point(15, 67)
        Me.Ex_AccessDoor1.Name = "Ex_AccessDoor1"
        Me.Ex_AccessDoor1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_AccessDoor1.TabIndex = 21
        Me.Ex_AccessDoor1.TabStop = False
        Me.Ex_AccessDoor1.Tag = "1"
        '
        'Ex_AccessDoor2
        '
        Me.Ex_AccessDoor2.Image = CType(resources.GetObject("Ex_AccessDoor2.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor2.Location = New System.Drawing.Point(149, 67)
        Me.Ex_AccessDoor2.Name = "Ex_AccessDoor2"
        Me.Ex_AccessDoor2.Size = New System.Drawing.Size(115, 45)
        Me.Ex_AccessDoor2.TabIndex = 23
        Me.Ex_AccessDoor2.TabStop = False
        Me.Ex_AccessDoor2.Tag = "1"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(49, 114)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(47, 13)
        Me.Label40.TabIndex = 22
        Me.Label40.Text = "38cm  H"
        '
        'Tab_Page11
        '
        Me.Tab_Page11.Controls.Add(Me.tabSingleGlazed)
        Me.Tab_Page11.Controls.Add(Me.tabDoubleGlazed)
        Me.Tab_Page11.Controls.Add(Me.TabPage22)
        Me.Tab_Page11.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(20, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page11.TabIndex = 53
        Me.Tab_Page11.TabStop = False
        Me.Tab_Page11.Tag = "11"
        '
        'tabSingleGlazed
        '
        Me.tabSingleGlazed.AutoScroll = True
        Me.tabSingleGlazed.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tabSingleGlazed.BackColor = System.Drawing.Color.White
        Me.tabSingleGlazed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabSingleGlazed.Controls.Add(Me.Label47)
        Me.tabSingleGlazed.Controls.Add(Me.Label57)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed10)
        Me.tabSingleGlazed.Controls.Add(Me.Label58)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed9)
        Me.tabSingleGlazed.Controls.Add(Me.Label59)
        Me.tabSingleGlazed.Controls.Add(Me.Label171)
        Me.tabSingleGlazed.Controls.Add(Me.picInfo1)
        Me.tabSingleGlazed.Controls.Add(Me.Label61)
        Me.tabSingleGlazed.Controls.Add(Me.Label60)
        Me.tabSingleGlazed.Controls.Add(Me.Label26)
        Me.tabSingleGlazed.Controls.Add(Me.Label86)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed8)
        Me.tabSingleGlazed.Controls.Add(Me.Label45)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed6)
        Me.tabSingleGlazed.Controls.Add(Me.Label44)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed4)
        Me.tabSingleGlazed.Controls.Add(Me.Label38)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed2)
        Me.tabSingleGlazed.Controls.Add(Me.Label53)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed5)
        Me.tabSingleGlazed.Controls.Add(Me.Label54)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed7)
        Me.tabSingleGlazed.Controls.Add(Me.Label55)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed3)
        Me.tabSingleGlazed.Controls.Add(Me.Label56)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed1)
        Me.tabSingleGlazed.Location = New System.Drawing.Point(4, 22)
        Me.tabSingleGlazed.Name = "tabSingleGlazed"
        Me.tabSingleGlazed.Size = New System.Drawing.Size(284, 349)
        Me.tabSingleGlazed.TabIndex = 0
        Me.tabSingleGlazed.Text = "Single Glazed"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(436, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(76, 26)
        Me.Label47.TabIndex = 74
        Me.Label47.Text = "Square Portal    (MTAGS3)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Location = New System.Drawing.Point(451, 274)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(47, 13)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "76cm  H"
        '
        'Ex_Glazed10
        '
        Me.Ex_Glazed10.Image = My.Resources.Resources.Glazed_Square_Portal30
        Me.Ex_Glazed10.Location = New System.Drawing.Point(417, 182)
        Me.Ex_Glazed10.Name = "Ex_Glazed10"
        Me.Ex_Glazed10.Size = New System.Drawing.Size(113, 88)
        Me.Ex_Glazed10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed10.TabIndex = 72
        Me.Ex_Glazed10.TabStop = False
        Me.Ex_Glazed10.Tag = "2"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(465, 128)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(44, 13)
        Me.Label58.TabIndex = 71
        Me.Label58.Text = "38cm H"
        '
        'Ex_Glazed9
        '
        Me.Ex_Glazed9.Image = My.Resources.Resources.Glazed_Square_Portal15
        Me.Ex_Glazed9.Location = New System.Drawing.Point(417, 80)
        Me.Ex_Glazed9.Name = "Ex_Glazed9"
        Me.Ex_Glazed9.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed9.TabIndex = 70
        Me.Ex_Glazed9.TabStop = False
        Me.Ex_Glazed9.Tag = "1"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(580, 52)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(57, 26)
        Me.Label59.TabIndex = 69
        Me.Label59.Text = "Louvered (MTAGS4)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(105, 7)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(72, 13)
        Me.Label171.TabIndex = 68
        Me.Label171.Text = "Single Glazed"
        '
        'picInfo1
        '
        Me.picInfo1.Image = CType(resources.GetObject("picInfo1.Image"), System.Drawing.Image)
        Me.picInfo1.Location = New System.Drawing.Point(0, 0)
        Me.picInfo1.Name = "picInfo1"
        Me.picInfo1.Size = New System.Drawing.Size(20, 20)
        Me.picInfo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInfo1.TabIndex = 56
        Me.picInfo1.TabStop = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(295, 52)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(90, 26)
        Me.Label61.TabIndex = 54
        Me.Label61.Text = "Square Collective      (MTAGS2)"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(172, 52)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(69, 26)
        Me.Label60.TabIndex = 53
        Me.Label60.Text = "Square Solo     (MTAGS1)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(29, 52)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 13)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "Glazed   (MTGS)"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(317, 274)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(47, 13)
        Me.Label86.TabIndex = 46
        Me.Label86.Text = "76cm  H"
        '
        'Ex_Glazed8
        '
        Me.Ex_Glazed8.Image = CType(resources.GetObject("Ex_Glazed8.Image"), System.Drawing.Image)
        Me.Ex_Glazed8.Location = New System.Drawing.Point(283, 182)
        Me.Ex_Glazed8.Name = "Ex_Glazed8"
        Me.Ex_Glazed8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed8.TabIndex = 45
        Me.Ex_Glazed8.TabStop = False
        Me.Ex_Glazed8.Tag = "2"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(183, 274)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(47, 13)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "76cm  H"
        '
        'Ex_Glazed6
        '
        Me.Ex_Glazed6.Image = CType(resources.GetObject("Ex_Glazed6.Image"), System.Drawing.Image)
        Me.Ex_Glazed6.Location = New System.Drawing.Point(149, 182)
        Me.Ex_Glazed6.Name = "Ex_Glazed6"
        Me.Ex_Glazed6.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed6.TabIndex = 43
        Me.Ex_Glazed6.TabStop = False
        Me.Ex_Glazed6.Tag = "2"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(585, 274)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 13)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "76cm  H"
        '
        'Ex_Glazed4
        '
        Me.Ex_Glazed4.Image = CType(resources.GetObject("Ex_Glazed4.Image"), System.Drawing.Image)
        Me.Ex_Glazed4.Location = New System.Drawing.Point(549, 182)
        Me.Ex_Glazed4.Name = "Ex_Glazed4"
        Me.Ex_Glazed4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed4.TabIndex = 41
        Me.Ex_Glazed4.TabStop = False
        Me.Ex_Glazed4.Tag = "2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(49, 274)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(47, 13)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "76cm  H"
        '
        'Ex_Glazed2
        '
        Me.Ex_Glazed2.Image = CType(resources.GetObject("Ex_Glazed2.Image"), System.Drawing.Image)
        Me.Ex_Glazed2.Location = New System.Drawing.Point(15, 182)
        Me.Ex_Glazed2.Name = "Ex_Glazed2"
        Me.Ex_Glazed2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed2.TabIndex = 39
        Me.Ex_Glazed2.TabStop = False
        Me.Ex_Glazed2.Tag = "2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(184, 128)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(44, 13)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "38cm H"
        '
        'Ex_Glazed5
        '
        Me.Ex_Glazed5.Image = CType(resources.GetObject("Ex_Glazed5.Image"), System.Drawing.Image)
        Me.Ex_Glazed5.Location = New System.Drawing.Point(149, 80)
        Me.Ex_Glazed5.Name = "Ex_Glazed5"
        Me.Ex_Glazed5.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed5.TabIndex = 37
        Me.Ex_Glazed5.TabStop = False
        Me.Ex_Glazed5.Tag = "1"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(318, 128)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(44, 13)
        Me.Label54.TabIndex = 36
        Me.Label54.Text = "38cm H"
        '
        'Ex_Glazed7
        '
        Me.Ex_Glazed7.Image = CType(resources.GetObject("Ex_Glazed7.Image"), System.Drawing.Image)
        Me.Ex_Glazed7.Location = New System.Drawing.Point(283, 80)
        Me.Ex_Glazed7.Name = "Ex_Glazed7"
        Me.Ex_Glazed7.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed7.TabIndex = 35
        Me.Ex_Glazed7.TabStop = False
        Me.Ex_Glazed7.Tag = "1"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(586, 128)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(44, 13)
        Me.Label55.TabIndex = 34
        Me.Label55.Text = "38cm H"
        '
        'Ex_Glazed3
        '
        Me.Ex_Glazed3.Image = CType(resources.GetObject("Ex_Glazed3.Image"), System.Drawing.Image)
        Me.Ex_Glazed3.Location = New System.Drawing.Point(551, 80)
        Me.Ex_Glazed3.Name = "Ex_Glazed3"
        Me.Ex_Glazed3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed3.TabIndex = 33
        Me.Ex_Glazed3.TabStop = False
        Me.Ex_Glazed3.Tag = "1"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(50, 128)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(44, 13)
        Me.Label56.TabIndex = 32
        Me.Label56.Text = "38cm H"
        '
        'Ex_Glazed1
        '
        Me.Ex_Glazed1.Image = CType(resources.GetObject("Ex_Glazed1.Image"), System.Drawing.Image)
        Me.Ex_Glazed1.Location = New System.Drawing.Point(15, 80)
        Me.Ex_Glazed1.Name = "Ex_Glazed1"
        Me.Ex_Glazed1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed1.TabIndex = 31
        Me.Ex_Glazed1.TabStop = False
        Me.Ex_Glazed1.Tag = "1"
        '
        'tabDoubleGlazed
        '
        Me.tabDoubleGlazed.AutoScroll = True
        Me.tabDoubleGlazed.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tabDoubleGlazed.BackColor = System.Drawing.Color.White
        Me.tabDoubleGlazed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabDoubleGlazed.Controls.Add(Me.Label49)
        Me.tabDoubleGlazed.Controls.Add(Me.Label50)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_GlazedD20)
        Me.tabDoubleGlazed.Controls.Add(Me.Label51)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed19)
        Me.tabDoubleGlazed.Controls.Add(Me.Label52)
        Me.tabDoubleGlazed.Controls.Add(Me.Label62)
        Me.tabDoubleGlazed.Controls.Add(Me.Label63)
        Me.tabDoubleGlazed.Controls.Add(Me.Label76)
        Me.tabDoubleGlazed.Controls.Add(Me.Label77)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed18)
        Me.tabDoubleGlazed.Controls.Add(Me.Label89)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed16)
        Me.tabDoubleGlazed.Controls.Add(Me.Label95)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed14)
        Me.tabDoubleGlazed.Controls.Add(Me.Label102)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed12)
        Me.tabDoubleGlazed.Controls.Add(Me.Label104)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed15)
        Me.tabDoubleGlazed.Controls.Add(Me.Label105)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed17)
        Me.tabDoubleGlazed.Controls.Add(Me.Label106)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed13)
        Me.tabDoubleGlazed.Controls.Add(Me.Label177)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed11)
        Me.tabDoubleGlazed.Controls.Add(Me.Label170)
        Me.tabDoubleGlazed.Controls.Add(Me.picInfo2)
        Me.tabDoubleGlazed.Location = New System.Drawing.Point(4, 22)
        Me.tabDoubleGlazed.Name = "tabDoubleGlazed"
    End Sub

End Class
