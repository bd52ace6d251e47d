Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Tab_Page7
        '
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(116, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page7.TabIndex = 39
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Label14)
        Me.TabPage15.Controls.Add(Me.Ex_Door)
        Me.TabPage15.Controls.Add(Me.PanelOptions2)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(284, 349)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Door Panel"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(114, 234)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(55, 29)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "206cm H"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Door
        '
        Me.Ex_Door.Image = CType(resources.GetObject("Ex_Door.Image"), System.Drawing.Image)
        Me.Ex_Door.Location = New System.Drawing.Point(113, 83)
        Me.Ex_Door.Name = "Ex_Door"
        Me.Ex_Door.Size = New System.Drawing.Size(56, 150)
        Me.Ex_Door.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Door.TabIndex = 65
        Me.Ex_Door.TabStop = False
        Me.Ex_Door.Tag = ""
        '
        'PanelOptions2
        '
        Me.PanelOptions2.Image = CType(resources.GetObject("PanelOptions2.Image"), System.Drawing.Image)
        Me.PanelOptions2.Location = New System.Drawing.Point(265, 0)
        Me.PanelOptions2.Name = "PanelOptions2"
        Me.PanelOptions2.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions2.TabIndex = 57
        Me.PanelOptions2.TabStop = False
        Me.PanelOptions2.Tag = "2"
        '
        'Tab_Page10
        '
        Me.Tab_Page10.Controls.Add(Me.TabPage11)
        Me.Tab_Page10.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(93, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page10.TabIndex = 50
        Me.Tab_Page10.TabStop = False
        Me.Tab_Page10.Tag = "10"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.White
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage11.Controls.Add(Me.Label156)
        Me.TabPage11.Controls.Add(Me.Label39)
        Me.TabPage11.Controls.Add(Me.Ex_Perforated)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(284, 349)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Perforated Elements"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(94, 7)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(95, 13)
        Me.Label156.TabIndex = 46
        Me.Label156.Text = "Perforated (MTHF)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(49, 78)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(47, 13)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "38cm  H"
        '
        'Ex_Perforated
        '
        Me.Ex_Perforated.Image = CType(resources.GetObject("Ex_Perforated.Image"), System.Drawing.Image)
        Me.Ex_Perforated.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Perforated.Name = "Ex_Perforated"
        Me.Ex_Perforated.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Perforated.TabIndex = 27
        Me.Ex_Perforated.TabStop = False
        Me.Ex_Perforated.Tag = "1"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(90, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page3.TabIndex = 52
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Label172)
        Me.TabPage18.Controls.Add(Me.Label173)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard4)
        Me.TabPage18.Controls.Add(Me.Label174)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard3)
        Me.TabPage18.Controls.Add(Me.Label169)
        Me.TabPage18.Controls.Add(Me.Label18)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard2)
        Me.TabPage18.Controls.Add(Me.Label19)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard1)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(284, 349)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Whiteboard  Elements"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(20, 40)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(105, 13)
        Me.Label172.TabIndex = 52
        Me.Label172.Text = "Whiteboard (MTWE)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(49, 253)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(47, 13)
        Me.Label173.TabIndex = 51
        Me.Label173.Text = "76cm  H"
        '
        'Ex_Whiteboard4
        '
        Me.Ex_Whiteboard4.Image = CType(resources.GetObject("Ex_Whiteboard4.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard4.Location = New System.Drawing.Point(15, 160)
        Me.Ex_Whiteboard4.Name = "Ex_Whiteboard4"
        Me.Ex_Whiteboard4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard4.TabIndex = 50
        Me.Ex_Whiteboard4.TabStop = False
        Me.Ex_Whiteboard4.Tag = "2"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(49, 115)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(47, 13)
        Me.Label174.TabIndex = 49
        Me.Label174.Text = "38cm  H"
        '
        'Ex_Whiteboard3
        '
        Me.Ex_Whiteboard3.Image = CType(resources.GetObject("Ex_Whiteboard3.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard3.Location = New System.Drawing.Point(15, 67)
        Me.Ex_Whiteboard3.Name = "Ex_Whiteboard3"
        Me.Ex_Whiteboard3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard3.TabIndex = 48
        Me.Ex_Whiteboard3.TabStop = False
        Me.Ex_Whiteboard3.Tag = "1"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(153, 40)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(106, 13)
        Me.Label169.TabIndex = 47
        Me.Label169.Text = "NO Tray (MTWENN)"
        Me.Label169.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(183, 253)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "76cm  H"
        Me.Label18.Visible = False
        '
        'Ex_Whiteboard2
        '
        Me.Ex_Whiteboard2.Image = CType(resources.GetObject("Ex_Whiteboard2.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard2.Location = New System.Drawing.Point(149, 160)
        Me.Ex_Whiteboard2.Name = "Ex_Whiteboard2"
        Me.Ex_Whiteboard2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard2.TabIndex = 31
        Me.Ex_Whiteboard2.TabStop = False
        Me.Ex_Whiteboard2.Tag = "2"
        Me.Ex_Whiteboard2.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(183, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "38cm  H"
        Me.Label19.Visible = False
        '
        'Ex_Whiteboard1
        '
        Me.Ex_Whiteboard1.Image = CType(resources.GetObject("Ex_Whiteboard1.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard1.Location = New System.Drawing.Point(149, 67)
        Me.Ex_Whiteboard1.Name = "Ex_Whiteboard1"
        Me.Ex_Whiteboard1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard1.TabIndex = 29
        Me.Ex_Whiteboard1.TabStop = False
        Me.Ex_Whiteboard1.Tag = "1"
        Me.Ex_Whiteboard1.Visible = False
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage14)
        Me.Tab_Page2.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(93, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page2.TabIndex = 51
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.White
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Label155)
        Me.TabPage14.Controls.Add(Me.Label30)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory1)
        Me.TabPage14.Controls.Add(Me.Label37)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory0)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(284, 349)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Accessory Elements"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(94, 7)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(95, 13)
        Me.Label155.TabIndex = 46
        Me.Label155.Text = "Accessory (MTAE)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(49, 155)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 13)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "38cm  H"
        '
        'Ex_Accessory1
        '
        Me.Ex_Accessory1.Image = CType(resources.GetObject("Ex_Accessory1.Image"), System.Drawing.Image)
        Me.Ex_Accessory1.Location = New System.Drawing.Point(15, 109)
        Me.Ex_Accessory1.Name = "Ex_Accessory1"
        Me.Ex_Accessory1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Accessory1.TabIndex = 25
        Me.Ex_Accessory1.TabStop = False
        Me.Ex_Accessory1.Tag = "1"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(43, 53)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(59, 13)
        Me.Label37.TabIndex = 24
        Me.Label37.Text = "15.2cm  H "
        '
        'Ex_Accessory0
        '
        Me.Ex_Accessory0.Image = CType(resources.GetObject("Ex_Accessory0.Image"), System.Drawing.Image)
        Me.Ex_Accessory0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Accessory0.Name = "Ex_Accessory0"
        Me.Ex_Accessory0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Accessory0.TabIndex = 23
        Me.Ex_Accessory0.TabStop = False
        Me.Ex_Accessory0.Tag = "0"
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage10)
        Me.Tab_Page8.Controls.Add(Me.TabPage8)
        Me.Tab_Page8.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(16, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page8.TabIndex = 49
        Me.Tab_Page8.TabStop = False
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.Label157)
        Me.TabPage10.Controls.Add(Me.Label79)
        Me.TabPage10.Controls.Add(Me.Ex_Architectural6)
        Me.TabPage10.Controls.Add(Me.Label90)
        Me.TabPage10.Controls.Add(Me.Ex_Architectural5)
        Me.TabPage10.Controls.Add(Me.Label82)
        Me.TabPage10.Controls.Add(Me.Ex_Architectural2)
        Me.TabPage10.Controls.Add(Me.Label83)
        Me.TabPage10.Controls.Add(Me.Ex_Architectural1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(284, 349)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Architectural Perforated"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(59, 7)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(165, 13)
        Me.Label157.TabIndex = 46
        Me.Label157.Text = "Architectural Perforated (MTARP)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Location = New System.Drawing.Point(161, 224)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(94, 13)
        Me.Label79.TabIndex = 34
        Me.Label79.Text = "76cm Square Solo"
        '
        'Ex_Architectural6
        '
        Me.Ex_Architectural6.Image = CType(resources.GetObject("Ex_Architectural6.Image"), System.Drawing.Image)
        Me.Ex_Architectural6.Location = New System.Drawing.Point(151, 132)
        Me.Ex_Architectural6.Name = "Ex_Architectural6"
        Me.Ex_Architectural6.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural6.TabIndex = 33
        Me.Ex_Architectural6.TabStop = False
        Me.Ex_Architectural6.Tag = "2"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(161, 78)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(94, 13)
        Me.Label90.TabIndex = 32
        Me.Label90.Text = "38cm Square Solo"
        '
        'Ex_Architectural5
        '
        Me.Ex_Architectural5.Image = CType(resources.GetObject("Ex_Architectural5.Image"), System.Drawing.Image)
        Me.Ex_Architectural5.Location = New System.Drawing.Point(151, 31)
        Me.Ex_Architectural5.Name = "Ex_Architectural5"
        Me.Ex_Architectural5.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural5.TabIndex = 31
        Me.Ex_Architectural5.TabStop = False
        Me.Ex_Architectural5.Tag = "1"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(13, 224)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(119, 13)
        Me.Label82.TabIndex = 30
        Me.Label82.Text = "76cm Square Collective"
        '
        'Ex_Architectural2
        '
        Me.Ex_Architectural2.Image = CType(resources.GetObject("Ex_Architectural2.Image"), System.Drawing.Image)
        Me.Ex_Architectural2.Location = New System.Drawing.Point(15, 132)
        Me.Ex_Architectural2.Name = "Ex_Architectural2"
        Me.Ex_Architectural2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural2.TabIndex = 29
        Me.Ex_Architectural2.TabStop = False
        Me.Ex_Architectural2.Tag = "2"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Location = New System.Drawing.Point(13, 78)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(119, 13)
        Me.Label83.TabIndex = 28
        Me.Label83.Text = "38cm Square Collective"
        '
        'Ex_Architectural1
        '
        Me.Ex_Architectural1.Image = CType(resources.GetObject("Ex_Architectural1.Image"), System.Drawing.Image)
        Me.Ex_Architectural1.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Architectural1.Name = "Ex_Architectural1"
        Me.Ex_Architectural1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural1.TabIndex = 27
        Me.Ex_Architectural1.TabStop = False
        Me.Ex_Architectural1.Tag = "1"
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Label158)
        Me.TabPage8.Controls.Add(Me.Label91)
        Me.TabPage8.Controls.Add(Me.Label108)
        Me.TabPage8.Controls.Add(Me.Label84)
        Me.TabPage8.Controls.Add(Me.Label85)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural8)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural7)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural4)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural3)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(284, 349)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Architectural Embossed"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(59, 7)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(165, 13)
        Me.Label158.TabIndex = 47
        Me.Label158.Text = "Architectural Embossed (MTARE)"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(161, 224)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(94, 13)
        Me.Label91.TabIndex = 42
        Me.Label91.Text = "38cm Square Solo"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Location = New System.Drawing.Point(161, 78)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(94, 13)
        Me.Label108.TabIndex = 40
        Me.Label108.Text = "38cm Square Solo"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(13, 224)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(119, 13)
        Me.Label84.TabIndex = 38
        Me.Label84.Text = "38cm Square Collective"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(13, 78)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(119, 13)
        Me.Label85.TabIndex = 36
        Me.Label85.Text = "38cm Square Collective"
        '
        'Ex_Architectural8
        '
        Me.Ex_Architectural8.Image = CType(resources.GetObject("Ex_Architectural8.Image"), System.Drawing.Image)
        Me.Ex_Architectural8.Location = New System.Drawing.Point(151, 132)
        Me.Ex_Architectural8.Name = "Ex_Architectural8"
        Me.Ex_Architectural8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural8.TabIndex = 41
        Me.Ex_Architectural8.TabStop = False
        Me.Ex_Architectural8.Tag = "2"
        '
        'Ex_Architectural7
        '
        Me.Ex_Architectural7.Image = CType(resources.GetObject("Ex_Architectural7.Image"), System.Drawing.Image)
        Me.Ex_Architectural7.Location = New System.Drawing.Point(151, 31)
        Me.Ex_Architectural7.Name = "Ex_Architectural7"
        Me.Ex_Architectural7.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural7.TabIndex = 39
        Me.Ex_Architectural7.TabStop = False
        Me.Ex_Architectural7.Tag = "1"
        '
        'Ex_Architectural4
        '
        Me.Ex_Architectural4.Image = CType(resources.GetObject("Ex_Architectural4.Image"), System.Drawing.Image)
        Me.Ex_Architectural4.Location = New System.Drawing.Point(15, 132)
        Me.Ex_Architectural4.Name = "Ex_Architectural4"
        Me.Ex_Architectural4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural4.TabIndex = 37
        Me.Ex_Architectural4.TabStop = False
        Me.Ex_Architectural4.Tag = "2"
        '
        'Ex_Architectural3
        '
        Me.Ex_Architectural3.Image = CType(resources.GetObject("Ex_Architectural3.Image"), System.Drawing.Image)
        Me.Ex_Architectural3.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Architectural3.Name = "Ex_Architectural3"
        Me.Ex_Architectural3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural3.TabIndex = 35
        Me.Ex_Architectural3.TabStop = False
        Me.Ex_Architectural3.Tag = "1"
        '
        'Tab_Page5
        '
        Me.Tab_Page5.Controls.Add(Me.tbModular)
        Me.Tab_Page5.Controls.Add(Me.tbSuper)
        Me.Tab_Page5.Location = New System.Drawing.Point(383, 64)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.Padding = New System.Drawing.Point(37, 3)
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page5.TabIndex = 32
        Me.Tab_Page5.Tag = "5"
        '
        'tbModular
        '
        Me.tbModular.BackColor = System.Drawing.Color.White
        Me.tbModular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbModular.Controls.Add(Me.Label150)
        Me.tbModular.Controls.Add(Me.Label149)
        Me.tbModular.Controls.Add(Me.paneloptions0)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_4)
        Me.tbModular.Controls.Add(Me.Label134)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_2)
        Me.tbModular.Controls.Add(Me.Label135)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_3)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_0)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_1)
        Me.tbModular.Controls.Add(Me.Label136)
        Me.tbModular.Controls.Add(Me.Label137)
        Me.tbModular.Controls.Add(Me.Label138)
        Me.tbModular.Controls.Add(Me.Label133)
        Me.tbModular.Controls.Add(Me.Label116)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_4)
        Me.tbModular.Controls.Add(Me.Label43)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_2)
        Me.tbModular.Controls.Add(Me.Label96)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_3)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_0)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_1)
        Me.tbModular.Controls.Add(Me.Label100)
        Me.tbModular.Controls.Add(Me.Label101)
        Me.tbModular.Controls.Add(Me.Label103)
        Me.tbModular.Location = New System.Drawing.Point(4, 22)
        Me.tbModular.Name = "tbModular"
        Me.tbModular.Size = New System.Drawing.Size(284, 349)
        Me.tbModular.TabIndex = 1
        Me.tbModular.Text = "Modular Panels"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label150.Location = New System.Drawing.Point(122, 208)
        Me.Label150.Name = "Label150"
        Me.Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label150.Size = New System.Drawing.Size(49, 14)
        Me.Label150.TabIndex = 105
        Me.Label150.Text = "(MTPM)"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label149.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label149.Location = New System.Drawing.Point(118, 22)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(56, 14)
        Me.Label149.TabIndex = 104
        Me.Label149.Text = "(MTPMN)"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'paneloptions0
        '
        Me.paneloptions0.Image = CType(resources.GetObject("paneloptions0.Image"), System.Drawing.Image)
        Me.paneloptions0.Location = New System.Drawing.Point(265, 0)
        Me.paneloptions0.Name = "paneloptions0"
        Me.paneloptions0.Size = New System.Drawing.Size(17, 16)
        Me.paneloptions0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.paneloptions0.TabIndex = 81
        Me.paneloptions0.TabStop = False
        Me.paneloptions0.Tag = "0"
        '
        'Ex_BaseFrame_MPR_4
        '
        Me.Ex_BaseFrame_MPR_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_4.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_4.Location = New System.Drawing.Point(225, 225)
        Me.Ex_BaseFrame_MPR_4.Name = "Ex_BaseFrame_MPR_4"
        Me.Ex_BaseFrame_MPR_4.Size = New System.Drawing.Size(40, 100)
        Me.Ex_BaseFrame_MPR_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_4.TabIndex = 99
        Me.Ex_BaseFrame_MPR_4.TabStop = False
        Me.Ex_BaseFrame_MPR_4.Tag = "4"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(63, 326)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(52, 14)
        Me.Label134.TabIndex = 103
        Me.Label134.Text = "107cm  H"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_MPR_2
        '
        Me.Ex_BaseFrame_MPR_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_2.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_2.Location = New System.Drawing.Point(121, 265)
        Me.Ex_BaseFrame_MPR_2.Name = "Ex_BaseFrame_MPR_2"
        Me.Ex_BaseFrame_MPR_2.Size = New System.Drawing.Size(40, 60)
        Me.Ex_BaseFrame_MPR_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_2.TabIndex = 102
        Me.Ex_BaseFrame_MPR_2.TabStop = False
        Me.Ex_BaseFrame_MPR_2.Tag = "2"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label135.Location = New System.Drawing.Point(221, 326)
        Me.Label135.Name = "Label135"
        Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label135.Size = New System.Drawing.Size(49, 14)
        Me.Label135.TabIndex = 101
        Me.Label135.Text = "206cm H"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_MPR_3
        '
        Me.Ex_BaseFrame_MPR_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_3.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_3.Location = New System.Drawing.Point(173, 245)
        Me.Ex_BaseFrame_MPR_3.Name = "Ex_BaseFrame_MPR_3"
        Me.Ex_BaseFrame_MPR_3.Size = New System.Drawing.Size(40, 80)
        Me.Ex_BaseFrame_MPR_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_3.TabIndex = 100
        Me.Ex_BaseFrame_MPR_3.TabStop = False
        Me.Ex_BaseFrame_MPR_3.Tag = "3"
        '
        'Ex_BaseFrame_MPR_0
        '
        Me.Ex_BaseFrame_MPR_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_0.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_0.Location = New System.Drawing.Point(17, 285)
        Me.Ex_BaseFrame_MPR_0.Name = "Ex_BaseFrame_MPR_0"
        Me.Ex_BaseFrame_MPR_0.Size = New System.Drawing.Size(40, 40)
        Me.Ex_BaseFrame_MPR_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_0.TabIndex = 98
        Me.Ex_BaseFrame_MPR_0.TabStop = False
        Me.Ex_BaseFrame_MPR_0.Tag = "0"
        '
        'Ex_BaseFrame_MPR_1
        '
        Me.Ex_BaseFrame_MPR_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_1.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_1.Location = New System.Drawing.Point(69, 275)
        Me.Ex_BaseFrame_MPR_1.Name = "Ex_BaseFrame_MPR_1"
        Me.Ex_BaseFrame_MPR_1.Size = New System.Drawing.Size(40, 50)
        Me.Ex_BaseFrame_MPR_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_1.TabIndex = 97
        Me.Ex_BaseFrame_MPR_1.TabStop = False
        Me.Ex_BaseFrame_MPR_1.Tag = "1"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(115, 326)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(52, 14)
        Me.Label136.TabIndex = 96
        Me.Label136.Text = "130cm  H"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Location = New System.Drawing.Point(167, 326)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(52, 14)
        Me.Label137.TabIndex = 95
        Me.Label137.Text = "168cm  H"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label138.Location = New System.Drawing.Point(14, 326)
        Me.Label138.Name = "Label138"
        Me.Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label138.Size = New System.Drawing.Size(46, 14)
        Me.Label138.TabIndex = 94
        Me.Label138.Text = "91cm  H"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label133.Location = New System.Drawing.Point(27, 194)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(211, 14)
        Me.Label133.TabIndex = 93
        Me.Label133.Text = "Modular Panel Frames with Raceway "
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label116.Location = New System.Drawing.Point(27, 9)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(229, 14)
        Me.Label116.TabIndex = 82
        Me.Label116.Text = "Modular Panel Frames without Raceway "
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_MP_4
        '
        Me.Ex_BaseFrame_MP_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_4.Image = CType(resources.GetObject("Ex_BaseFrame_MP_4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_4.Location = New System.Drawing.Point(225, 40)
        Me.Ex_BaseFrame_MP_4.Name = "Ex_BaseFrame_MP_4"
        Me.Ex_BaseFrame_MP_4.Size = New System.Drawing.Size(40, 100)
        Me.Ex_BaseFrame_MP_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_4.TabIndex = 74
        Me.Ex_BaseFrame_MP_4.TabStop = False
        Me.Ex_BaseFrame_MP_4.Tag = "4"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(63, 141)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(52, 14)
        Me.Label43.TabIndex = 80
        Me.Label43.Text = "107cm  H"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_MP_2
        '
        Me.Ex_BaseFrame_MP_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_2.Image = CType(resources.GetObject("Ex_BaseFrame_MP_2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_2.Location = New System.Drawing.Point(121, 80)
        Me.Ex_BaseFrame_MP_2.Name = "Ex_BaseFrame_MP_2"
        Me.Ex_BaseFrame_MP_2.Size = New System.Drawing.Size(40, 60)
        Me.Ex_BaseFrame_MP_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_2.TabIndex = 79
        Me.Ex_BaseFrame_MP_2.TabStop = False
        Me.Ex_BaseFrame_MP_2.Tag = "2"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(221, 141)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(49, 14)
        Me.Label96.TabIndex = 78
        Me.Label96.Text = "206cm H"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_MP_3
        '
        Me.Ex_BaseFrame_MP_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_3.Image = CType(resources.GetObject("Ex_BaseFrame_MP_3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_3.Location = New System.Drawing.Point(173, 60)
        Me.Ex_BaseFrame_MP_3.Name = "Ex_BaseFrame_MP_3"
        Me.Ex_BaseFrame_MP_3.Size = New System.Drawing.Size(40, 80)
        Me.Ex_BaseFrame_MP_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_3.TabIndex = 76
        Me.Ex_BaseFrame_MP_3.TabStop = False
        Me.Ex_BaseFrame_MP_3.Tag = "3"
        '
        'Ex_BaseFrame_MP_0
        '
        Me.Ex_BaseFrame_MP_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_0.Image = CType(resources.GetObject("Ex_BaseFrame_MP_0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_0.Location = New System.Drawing.Point(17, 100)
        Me.Ex_BaseFrame_MP_0.Name = "Ex_BaseFrame_MP_0"
        Me.Ex_BaseFrame_MP_0.Size = New System.Drawing.Size(40, 40)
        Me.Ex_BaseFrame_MP_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_0.TabIndex = 73
        Me.Ex_BaseFrame_MP_0.TabStop = False
        Me.Ex_BaseFrame_MP_0.Tag = "0"
        '
        'Ex_BaseFrame_MP_1
        '
        Me.Ex_BaseFrame_MP_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_1.Image = CType(resources.GetObject("Ex_BaseFrame_MP_1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_1.Location = New System.Drawing.Point(69, 90)
        Me.Ex_BaseFrame_MP_1.Name = "Ex_BaseFrame_MP_1"
        Me.Ex_BaseFrame_MP_1.Size = New System.Drawing.Size(40, 50)
        Me.Ex_BaseFrame_MP_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_1.TabIndex = 71
        Me.Ex_BaseFrame_MP_1.TabStop = False
        Me.Ex_BaseFrame_MP_1.Tag = "1"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(115, 141)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(52, 14)
        Me.Label100.TabIndex = 68
        Me.Label100.Text = "130cm  H"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(167, 141)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(52, 14)
        Me.Label101.TabIndex = 67
        Me.Label101.Text = "168cm  H"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(14, 141)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(46, 14)
        Me.Label103.TabIndex = 65
        Me.Label103.Text = "91cm  H"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSuper
        '
        Me.tbSuper.BackColor = System.Drawing.Color.White
        Me.tbSuper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSuper.Controls.Add(Me.Label152)
        Me.tbSuper.Controls.Add(Me.Label151)
        Me.tbSuper.Controls.Add(Me.PanelOptions1)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR4)
        Me.tbSuper.Controls.Add(Me.Label141)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR2)
        Me.tbSuper.Controls.Add(Me.Label142)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR3)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR0)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR1)
        Me.tbSuper.Controls.Add(Me.Label143)
        Me.tbSuper.Controls.Add(Me.Label144)
        Me.tbSuper.Controls.Add(Me.Label145)
        Me.tbSuper.Controls.Add(Me.Label146)
        Me.tbSuper.Controls.Add(Me.Label117)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S4)
        Me.tbSuper.Controls.Add(Me.Label118)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S2)
        Me.tbSuper.Controls.Add(Me.Label119)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S3)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S1)
        Me.tbSuper.Controls.Add(Me.Label120)
        Me.tbSuper.Controls.Add(Me.Label121)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S0)
        Me.tbSuper.Controls.Add(Me.Label97)
        Me.tbSuper.Location = New System.Drawing.Point(4, 22)
        Me.tbSuper.Name = "tbSuper"
        Me.tbSuper.Size = New System.Drawing.Size(284, 349)
        Me.tbSuper.TabIndex = 2
        Me.tbSuper.Text = "Super Panels"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label152.Location = New System.Drawing.Point(124, 19)
        Me.Label152.Name = "Label152"
        Me.Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label152.Size = New System.Drawing.Size(53, 14)
        Me.Label152.TabIndex = 116
        Me.Label152.Text = "(MTPXN)"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label151.Location = New System.Drawing.Point(123, 208)
        Me.Label151.Name = "Label151"
        Me.Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label151.Size = New System.Drawing.Size(46, 14)
        Me.Label151.TabIndex = 115
        Me.Label151.Text = "(MTPX)"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelOptions1
        '
        Me.PanelOptions1.Image = CType(resources.GetObject("PanelOptions1.Image"), System.Drawing.Image)
        Me.PanelOptions1.Location = New System.Drawing.Point(265, 0)
        Me.PanelOptions1.Name = "PanelOptions1"
        Me.PanelOptions1.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions1.TabIndex = 76
        Me.PanelOptions1.TabStop = False
        Me.PanelOptions1.Tag = "1"
        '
        'Ex_BaseFrame_SR4
        '
        Me.Ex_BaseFrame_SR4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR4.Image = CType(resources.GetObject("Ex_BaseFrame_SR4.Image"), System.Drawing.Image)
    End Sub
End Class
