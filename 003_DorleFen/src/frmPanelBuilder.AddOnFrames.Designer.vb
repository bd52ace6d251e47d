Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'TabPage15
        '
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Label14)
        Me.TabPage15.Controls.Add(Me.Ex_Door)
        Me.TabPage15.Controls.Add(Me.PanelOptions2)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(284, 359)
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
        Me.PanelOptions2.Location = New System.Drawing.Point(266, 0)
        Me.PanelOptions2.Name = "PanelOptions2"
        Me.PanelOptions2.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions2.TabIndex = 57
        Me.PanelOptions2.TabStop = False
        Me.PanelOptions2.Tag = "2"
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.Acoustic)
        Me.Tab_Page1.Controls.Add(Me.ABase)
        Me.Tab_Page1.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(12, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page1.TabIndex = 47
        Me.Tab_Page1.TabStop = False
        Me.Tab_Page1.Tag = "1"
        '
        'Acoustic
        '
        Me.Acoustic.AutoScroll = True
        Me.Acoustic.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.Acoustic.BackColor = System.Drawing.Color.White
        Me.Acoustic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic1)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic13)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic12)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic11)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic10)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic9)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic8)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic7)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic6)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic5)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic4)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic3)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic2)
        Me.Acoustic.Controls.Add(Me.Label170)
        Me.Acoustic.Controls.Add(Me.Label8)
        Me.Acoustic.Controls.Add(Me.Label2)
        Me.Acoustic.Controls.Add(Me.Label23)
        Me.Acoustic.Controls.Add(Me.Label169)
        Me.Acoustic.Controls.Add(Me.Label25)
        Me.Acoustic.Controls.Add(Me.Label28)
        Me.Acoustic.Controls.Add(Me.Label24)
        Me.Acoustic.Controls.Add(Me.Label9)
        Me.Acoustic.Controls.Add(Me.Label168)
        Me.Acoustic.Controls.Add(Me.Label4)
        Me.Acoustic.Controls.Add(Me.Label130)
        Me.Acoustic.Controls.Add(Me.Label167)
        Me.Acoustic.Controls.Add(Me.Label166)
        Me.Acoustic.Location = New System.Drawing.Point(4, 22)
        Me.Acoustic.Name = "Acoustic"
        Me.Acoustic.Padding = New System.Windows.Forms.Padding(3)
        Me.Acoustic.Size = New System.Drawing.Size(284, 359)
        Me.Acoustic.TabIndex = 0
        Me.Acoustic.Text = "Acoustic Upper Elements"
        Me.Acoustic.ToolTipText = "Acoustic Element"
        Me.Acoustic.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Location = New System.Drawing.Point(301, 321)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(65, 13)
        Me.Label170.TabIndex = 103
        Me.Label170.Text = "94cm H (09)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(39, 321)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "38cm H (04)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(39, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "16cm H (01)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(170, 196)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 13)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "61cm H (06)"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Location = New System.Drawing.Point(170, 321)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(65, 13)
        Me.Label169.TabIndex = 101
        Me.Label169.Text = "79cm H (07)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(301, 126)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 13)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "76cm H (08)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(429, 321)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 13)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "107cm H (11)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(432, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 13)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "91cm H (10)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(691, 187)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "130cm H (13)"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Location = New System.Drawing.Point(170, 96)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(65, 13)
        Me.Label168.TabIndex = 99
        Me.Label168.Text = "53cm H (05)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(560, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "114cm H (12)"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(56, 9)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(160, 13)
        Me.Label130.TabIndex = 50
        Me.Label130.Text = "Acoustic Upper Element (MPAA)"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Location = New System.Drawing.Point(39, 217)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(65, 13)
        Me.Label167.TabIndex = 54
        Me.Label167.Text = "30cm H (03)"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Location = New System.Drawing.Point(39, 128)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(65, 13)
        Me.Label166.TabIndex = 52
        Me.Label166.Text = "15cm H (02)"
        '
        'ABase
        '
        Me.ABase.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.ABase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ABase.Controls.Add(Me.Ex_Acoustic14)
        Me.ABase.Controls.Add(Me.Label33)
        Me.ABase.Controls.Add(Me.Label29)
        Me.ABase.Location = New System.Drawing.Point(4, 22)
        Me.ABase.Name = "ABase"
        Me.ABase.Size = New System.Drawing.Size(284, 359)
        Me.ABase.TabIndex = 2
        Me.ABase.Text = "Acoustic Base Elements"
        Me.ABase.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(64, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(155, 13)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "Acoustic Base Element (MPAA)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(33, 113)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 13)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "66cm H (Base)"
        '
        'Tab_Page9
        '
        Me.Tab_Page9.Controls.Add(Me.TabPage25)
        Me.Tab_Page9.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(98, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page9.TabIndex = 56
        Me.Tab_Page9.TabStop = False
        Me.Tab_Page9.Tag = "9"
        '
        'TabPage25
        '
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Ex_Tackable13)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable12)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable11)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable10)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable9)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable8)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable7)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable6)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable5)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable4)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable3)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable2)
        Me.TabPage25.Controls.Add(Me.Label181)
        Me.TabPage25.Controls.Add(Me.Label62)
        Me.TabPage25.Controls.Add(Me.Label61)
        Me.TabPage25.Controls.Add(Me.Label60)
        Me.TabPage25.Controls.Add(Me.Label182)
        Me.TabPage25.Controls.Add(Me.Label59)
        Me.TabPage25.Controls.Add(Me.Label58)
        Me.TabPage25.Controls.Add(Me.Label183)
        Me.TabPage25.Controls.Add(Me.Label57)
        Me.TabPage25.Controls.Add(Me.Label149)
        Me.TabPage25.Controls.Add(Me.Label118)
        Me.TabPage25.Controls.Add(Me.Label180)
        Me.TabPage25.Controls.Add(Me.Label179)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(284, 359)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "Tackable Element"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Location = New System.Drawing.Point(691, 187)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(71, 13)
        Me.Label181.TabIndex = 115
        Me.Label181.Text = "130cm H (13)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Location = New System.Drawing.Point(39, 128)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(65, 13)
        Me.Label62.TabIndex = 51
        Me.Label62.Text = "15cm H (02)"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Location = New System.Drawing.Point(39, 321)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 13)
        Me.Label61.TabIndex = 53
        Me.Label61.Text = "38cm H (04)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Location = New System.Drawing.Point(170, 196)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(65, 13)
        Me.Label60.TabIndex = 55
        Me.Label60.Text = "61cm H (06)"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Location = New System.Drawing.Point(427, 321)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(71, 13)
        Me.Label182.TabIndex = 113
        Me.Label182.Text = "107cm H (11)"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Location = New System.Drawing.Point(301, 127)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 13)
        Me.Label59.TabIndex = 57
        Me.Label59.Text = "76cm H (08)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(430, 145)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(65, 13)
        Me.Label58.TabIndex = 59
        Me.Label58.Text = "91cm H (10)"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Location = New System.Drawing.Point(301, 321)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(65, 13)
        Me.Label183.TabIndex = 111
        Me.Label183.Text = "94cm H (09)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Location = New System.Drawing.Point(560, 169)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(71, 13)
        Me.Label57.TabIndex = 61
        Me.Label57.Text = "114cm H (12)"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(71, 9)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(132, 13)
        Me.Label149.TabIndex = 62
        Me.Label149.Text = "Tackable Element (MPTA)"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(39, 217)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(65, 13)
        Me.Label118.TabIndex = 72
        Me.Label118.Text = "30cm H (03)"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Location = New System.Drawing.Point(170, 96)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(65, 13)
        Me.Label180.TabIndex = 106
        Me.Label180.Text = "53cm H (05)"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Location = New System.Drawing.Point(170, 321)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(65, 13)
        Me.Label179.TabIndex = 107
        Me.Label179.Text = "79cm H (07)"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage14)
        Me.Tab_Page2.Controls.Add(Me.TabPage1)
        Me.Tab_Page2.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(52, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page2.TabIndex = 51
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "s"
        '
        'TabPage14
        '
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Ex_Accessory8)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory6)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory4)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory2)
        Me.TabPage14.Controls.Add(Me.Label150)
        Me.TabPage14.Controls.Add(Me.Label184)
        Me.TabPage14.Controls.Add(Me.Label131)
        Me.TabPage14.Controls.Add(Me.Label30)
        Me.TabPage14.Controls.Add(Me.Label37)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(284, 359)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Accessory"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Location = New System.Drawing.Point(170, 227)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(65, 13)
        Me.Label150.TabIndex = 113
        Me.Label150.Text = "76cm H (08)"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(170, 107)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(65, 13)
        Me.Label184.TabIndex = 111
        Me.Label184.Text = "61cm H (06)"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(73, 9)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(136, 13)
        Me.Label131.TabIndex = 50
        Me.Label131.Text = "Accessory Element (MPAE)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(39, 182)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 13)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "38cm H (04)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(39, 53)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(65, 13)
        Me.Label37.TabIndex = 24
        Me.Label37.Text = "15cm H (02)"
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Ex_Grill14)
        Me.TabPage1.Controls.Add(Me.Ex_Grill4)
        Me.TabPage1.Controls.Add(Me.Label135)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(284, 359)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Grill"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(89, 9)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(104, 13)
        Me.Label135.TabIndex = 51
        Me.Label135.Text = "Grill Element (MPHF)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(164, 113)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(77, 13)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "66cm H (Base)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(39, 83)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 13)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "38cm H (04)"
        '
        'Tab_Page6
        '
        Me.Tab_Page6.Controls.Add(Me.TabPage13)
        Me.Tab_Page6.Controls.Add(Me.TabPage3)
        Me.Tab_Page6.Controls.Add(Me.TabPage10)
        Me.Tab_Page6.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(9, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page6.TabIndex = 38
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber0)
        Me.TabPage13.Controls.Add(Me.Label40)
        Me.TabPage13.Controls.Add(Me.Label139)
        Me.TabPage13.Controls.Add(Me.Label140)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_0)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber1)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_1)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(284, 359)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Add - On Module"
        '
        'lblAddOnNumber0
        '
        Me.lblAddOnNumber0.AutoSize = True
        Me.lblAddOnNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber0.Location = New System.Drawing.Point(135, 51)
        Me.lblAddOnNumber0.Name = "lblAddOnNumber0"
        Me.lblAddOnNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber0.TabIndex = 28
        Me.lblAddOnNumber0.Tag = "0"
        Me.lblAddOnNumber0.Text = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(82, 9)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(119, 13)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "Add - On Module (MPX)"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(109, 192)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(65, 13)
        Me.Label139.TabIndex = 20
        Me.Label139.Text = "38cm H (04)"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(109, 84)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(65, 13)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "15cm H (02)"
        '
        'Ex_AddFrame_0
        '
        Me.Ex_AddFrame_0.Location = New System.Drawing.Point(113, 67)
        Me.Ex_AddFrame_0.Name = "Ex_AddFrame_0"
        Me.Ex_AddFrame_0.Size = New System.Drawing.Size(56, 14)
        Me.Ex_AddFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_0.TabIndex = 0
        Me.Ex_AddFrame_0.TabStop = False
        Me.Ex_AddFrame_0.Tag = "0"
        '
        'lblAddOnNumber1
        '
        Me.lblAddOnNumber1.AutoSize = True
        Me.lblAddOnNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber1.Location = New System.Drawing.Point(135, 145)
        Me.lblAddOnNumber1.Name = "lblAddOnNumber1"
        Me.lblAddOnNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber1.TabIndex = 4
        Me.lblAddOnNumber1.Tag = "1"
        Me.lblAddOnNumber1.Text = "0"
        '
        'Ex_AddFrame_1
        '
        Me.Ex_AddFrame_1.Location = New System.Drawing.Point(113, 161)
        Me.Ex_AddFrame_1.Name = "Ex_AddFrame_1"
        Me.Ex_AddFrame_1.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_1.TabIndex = 23
        Me.Ex_AddFrame_1.TabStop = False
        Me.Ex_AddFrame_1.Tag = "1"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.lblAddOnNumber6)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Ex_AddFrame_5)
        Me.TabPage3.Controls.Add(Me.lblAddOnNumber5)
        Me.TabPage3.Controls.Add(Me.Label142)
        Me.TabPage3.Controls.Add(Me.Ex_AddFrame_6)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(284, 359)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Over Panel"
        '
        'lblAddOnNumber6
        '
        Me.lblAddOnNumber6.AutoSize = True
        Me.lblAddOnNumber6.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber6.Location = New System.Drawing.Point(135, 145)
        Me.lblAddOnNumber6.Name = "lblAddOnNumber6"
        Me.lblAddOnNumber6.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber6.TabIndex = 30
        Me.lblAddOnNumber6.Tag = "6"
        Me.lblAddOnNumber6.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(106, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "114cm H (11)"
        '
        'Ex_AddFrame_5
        '
        Me.Ex_AddFrame_5.Location = New System.Drawing.Point(113, 67)
        Me.Ex_AddFrame_5.Name = "Ex_AddFrame_5"
        Me.Ex_AddFrame_5.Size = New System.Drawing.Size(56, 30)
        Me.Ex_AddFrame_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_5.TabIndex = 26
        Me.Ex_AddFrame_5.TabStop = False
        Me.Ex_AddFrame_5.Tag = "5"
        '
        'lblAddOnNumber5
        '
        Me.lblAddOnNumber5.AutoSize = True
        Me.lblAddOnNumber5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber5.Location = New System.Drawing.Point(135, 51)
        Me.lblAddOnNumber5.Name = "lblAddOnNumber5"
        Me.lblAddOnNumber5.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber5.TabIndex = 29
        Me.lblAddOnNumber5.Tag = "5"
        Me.lblAddOnNumber5.Text = "0"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(95, 9)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(93, 13)
        Me.Label142.TabIndex = 22
        Me.Label142.Text = "Over Panel (MPO)"
        '
        'Ex_AddFrame_6
        '
        Me.Ex_AddFrame_6.Location = New System.Drawing.Point(113, 161)
        Me.Ex_AddFrame_6.Name = "Ex_AddFrame_6"
        Me.Ex_AddFrame_6.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_6.TabIndex = 2
        Me.Ex_AddFrame_6.TabStop = False
        Me.Ex_AddFrame_6.Tag = "6"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(109, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "76cm H (08)"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.lblAddOnNumber4)
        Me.TabPage10.Controls.Add(Me.Label6)
        Me.TabPage10.Controls.Add(Me.Label15)
        Me.TabPage10.Controls.Add(Me.Ex_AddFrame_4)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(284, 359)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Cable Lay-In Module"
        '
        'lblAddOnNumber4
        '
        Me.lblAddOnNumber4.AutoSize = True
        Me.lblAddOnNumber4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber4.Location = New System.Drawing.Point(135, 51)
        Me.lblAddOnNumber4.Name = "lblAddOnNumber4"
        Me.lblAddOnNumber4.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber4.TabIndex = 53
        Me.lblAddOnNumber4.Tag = "4"
        Me.lblAddOnNumber4.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(63, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(157, 13)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "Cable Lay-In Module (MPCM01)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(122, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "8cm H"
        '
        'Ex_AddFrame_4
        '
        Me.Ex_AddFrame_4.Location = New System.Drawing.Point(113, 67)
        Me.Ex_AddFrame_4.Name = "Ex_AddFrame_4"
        Me.Ex_AddFrame_4.Size = New System.Drawing.Size(56, 14)
        Me.Ex_AddFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_4.TabIndex = 51
        Me.Ex_AddFrame_4.TabStop = False
        Me.Ex_AddFrame_4.Tag = "4"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(94, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page3.TabIndex = 52
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage18
        '
        Me.TabPage18.AutoScroll = True
        Me.TabPage18.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard9)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard8)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard7)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard6)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard5)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard4)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard3)
        Me.TabPage18.Controls.Add(Me.Label152)
        Me.TabPage18.Controls.Add(Me.Label91)
        Me.TabPage18.Controls.Add(Me.Label111)
        Me.TabPage18.Controls.Add(Me.Label151)
        Me.TabPage18.Controls.Add(Me.Label42)
        Me.TabPage18.Controls.Add(Me.Label12)
        Me.TabPage18.Controls.Add(Me.Label19)
        Me.TabPage18.Controls.Add(Me.Label18)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(284, 359)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Whiteboard Element"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(301, 321)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(65, 13)
        Me.Label152.TabIndex = 109
        Me.Label152.Text = "94cm H (09)"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(170, 321)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(65, 13)
        Me.Label91.TabIndex = 107
        Me.Label91.Text = "79cm H (07)"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(39, 321)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(65, 13)
        Me.Label111.TabIndex = 105
        Me.Label111.Text = "53cm H (05)"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Location = New System.Drawing.Point(170, 106)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(65, 13)
        Me.Label151.TabIndex = 103
        Me.Label151.Text = "61cm H (06)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(39, 72)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 13)
        Me.Label42.TabIndex = 56
        Me.Label42.Text = "30cm H (03)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(53, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(146, 13)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "Whiteboard Element (MPAW)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(39, 189)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "38cm H (04)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(301, 123)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "76cm H (08)"
        '
        'Tab_Page5
        '
        Me.Tab_Page5.Controls.Add(Me.tbStandard)
        Me.Tab_Page5.Controls.Add(Me.tbPower)
        Me.Tab_Page5.Controls.Add(Me.tbModular)
        Me.Tab_Page5.Controls.Add(Me.tbSuper)
        Me.Tab_Page5.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.Padding = New System.Drawing.Point(21, 3)
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page5.TabIndex = 32
        Me.Tab_Page5.TabStop = False
        Me.Tab_Page5.Tag = "5"
        '
        'tbStandard
        '
        Me.tbStandard.BackColor = System.Drawing.Color.White
        Me.tbStandard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbStandard.Controls.Add(Me.PanelOptions4)
        Me.tbStandard.Controls.Add(Me.Label158)
        Me.tbStandard.Controls.Add(Me.Label159)
        Me.tbStandard.Controls.Add(Me.Ex_BaseFrame_S_3)
        Me.tbStandard.Controls.Add(Me.Ex_BaseFrame_S_4)
        Me.tbStandard.Controls.Add(Me.Ex_BaseFrame_S_5)
        Me.tbStandard.Controls.Add(Me.Ex_BaseFrame_S_6)
        Me.tbStandard.Controls.Add(Me.Ex_BaseFrame_S_0)
        Me.tbStandard.Controls.Add(Me.Ex_BaseFrame_S_1)
        Me.tbStandard.Controls.Add(Me.Ex_BaseFrame_S_2)
        Me.tbStandard.Controls.Add(Me.Label160)
        Me.tbStandard.Controls.Add(Me.Label161)
        Me.tbStandard.Controls.Add(Me.Label162)
        Me.tbStandard.Controls.Add(Me.Label163)
        Me.tbStandard.Controls.Add(Me.Label164)
        Me.tbStandard.Controls.Add(Me.Label165)
        Me.tbStandard.Location = New System.Drawing.Point(4, 22)
        Me.tbStandard.Name = "tbStandard"
        Me.tbStandard.Size = New System.Drawing.Size(284, 359)
        Me.tbStandard.TabIndex = 3
        Me.tbStandard.Text = "MPS"
        '
        'PanelOptions4
        '
        Me.PanelOptions4.Image = CType(resources.GetObject("PanelOptions4.Image"), System.Drawing.Image)
        Me.PanelOptions4.Location = New System.Drawing.Point(266, 0)
        Me.PanelOptions4.Name = "PanelOptions4"
        Me.PanelOptions4.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions4.TabIndex = 97
        Me.PanelOptions4.TabStop = False
        Me.PanelOptions4.Tag = "4"
        Me.PanelOptions4.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label158.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label158.Location = New System.Drawing.Point(86, 26)
        Me.Label158.Name = "Label158"
        Me.Label158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label158.Size = New System.Drawing.Size(111, 14)
        Me.Label158.TabIndex = 96
        Me.Label158.Text = "MPS - Standard Panel"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label159.Location = New System.Drawing.Point(203, 292)
        Me.Label159.Name = "Label159"
        Me.Label159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label159.Size = New System.Drawing.Size(55, 29)
        Me.Label159.TabIndex = 95
        Me.Label159.Text = "206cm H (21)"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_S_3
        '
        Me.Ex_BaseFrame_S_3.Image = CType(resources.GetObject("Ex_BaseFrame_S_3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_3.Location = New System.Drawing.Point(22, 199)
        Me.Ex_BaseFrame_S_3.Name = "Ex_BaseFrame_S_3"
        Me.Ex_BaseFrame_S_3.Size = New System.Drawing.Size(56, 93)
        Me.Ex_BaseFrame_S_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S_3.TabIndex = 94
        Me.Ex_BaseFrame_S_3.TabStop = False
        Me.Ex_BaseFrame_S_3.Tag = "3"
        '
        'Ex_BaseFrame_S_4
        '
        Me.Ex_BaseFrame_S_4.Image = CType(resources.GetObject("Ex_BaseFrame_S_4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_4.Location = New System.Drawing.Point(83, 190)
        Me.Ex_BaseFrame_S_4.Name = "Ex_BaseFrame_S_4"
        Me.Ex_BaseFrame_S_4.Size = New System.Drawing.Size(56, 102)
        Me.Ex_BaseFrame_S_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S_4.TabIndex = 93
        Me.Ex_BaseFrame_S_4.TabStop = False
        Me.Ex_BaseFrame_S_4.Tag = "4"
        '
        'Ex_BaseFrame_S_5
        '
        Me.Ex_BaseFrame_S_5.Image = CType(resources.GetObject("Ex_BaseFrame_S_5.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_5.Location = New System.Drawing.Point(144, 182)
        Me.Ex_BaseFrame_S_5.Name = "Ex_BaseFrame_S_5"
        Me.Ex_BaseFrame_S_5.Size = New System.Drawing.Size(56, 110)
        Me.Ex_BaseFrame_S_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S_5.TabIndex = 92
        Me.Ex_BaseFrame_S_5.TabStop = False
        Me.Ex_BaseFrame_S_5.Tag = "5"
        '
        'Ex_BaseFrame_S_6
        '
        Me.Ex_BaseFrame_S_6.Image = CType(resources.GetObject("Ex_BaseFrame_S_6.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_6.Location = New System.Drawing.Point(205, 168)
        Me.Ex_BaseFrame_S_6.Name = "Ex_BaseFrame_S_6"
        Me.Ex_BaseFrame_S_6.Size = New System.Drawing.Size(56, 124)
        Me.Ex_BaseFrame_S_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S_6.TabIndex = 91
        Me.Ex_BaseFrame_S_6.TabStop = False
        Me.Ex_BaseFrame_S_6.Tag = "6"
        '
        'Ex_BaseFrame_S_0
        '
        Me.Ex_BaseFrame_S_0.Image = CType(resources.GetObject("Ex_BaseFrame_S_0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_0.Location = New System.Drawing.Point(22, 87)
        Me.Ex_BaseFrame_S_0.Name = "Ex_BaseFrame_S_0"
        Me.Ex_BaseFrame_S_0.Size = New System.Drawing.Size(56, 56)
        Me.Ex_BaseFrame_S_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S_0.TabIndex = 90
        Me.Ex_BaseFrame_S_0.TabStop = False
        Me.Ex_BaseFrame_S_0.Tag = "0"
        '
        'Ex_BaseFrame_S_1
        '
        Me.Ex_BaseFrame_S_1.Image = CType(resources.GetObject("Ex_BaseFrame_S_1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_1.Location = New System.Drawing.Point(83, 78)
        Me.Ex_BaseFrame_S_1.Name = "Ex_BaseFrame_S_1"
        Me.Ex_BaseFrame_S_1.Size = New System.Drawing.Size(56, 65)
        Me.Ex_BaseFrame_S_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S_1.TabIndex = 89
    End Sub
End Class
