Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label112)
        Me.TabPage7.Controls.Add(Me.Label47)
        Me.TabPage7.Controls.Add(Me.Label90)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(284, 359)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "Architectural  Access Door"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(76, 9)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(130, 13)
        Me.Label114.TabIndex = 47
        Me.Label114.Text = "Architectural Access Door"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(14, 143)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(109, 13)
        Me.Label80.TabIndex = 46
        Me.Label80.Text = "Perforated (MPADP_)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(158, 187)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(86, 13)
        Me.Label81.TabIndex = 43
        Me.Label81.Text = "Circle (MPADP2)"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Location = New System.Drawing.Point(159, 77)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(86, 13)
        Me.Label92.TabIndex = 45
        Me.Label92.Text = "Circle (MPADE2)"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(14, 36)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(106, 13)
        Me.Label112.TabIndex = 41
        Me.Label112.Text = "Embossed(MPADE_)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(33, 185)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(77, 13)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "Dot (MPADP1)"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(33, 77)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(77, 13)
        Me.Label90.TabIndex = 36
        Me.Label90.Text = "Dot (MPADE1)"
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage17.Controls.Add(Me.Ex_CableModule)
        Me.TabPage17.Controls.Add(Me.Label116)
        Me.TabPage17.Controls.Add(Me.Label46)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(284, 359)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "Cable Module"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Location = New System.Drawing.Point(59, 9)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(164, 13)
        Me.Label116.TabIndex = 33
        Me.Label116.Text = "Cable Module Element (EPEM01)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(47, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(59, 13)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "8cm H (01)"
        '
        'Tab_Page10
        '
        Me.Tab_Page10.Controls.Add(Me.TabPage11)
        Me.Tab_Page10.Controls.Add(Me.TabPage2)
        Me.Tab_Page10.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(15, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page10.TabIndex = 50
        Me.Tab_Page10.TabStop = False
        Me.Tab_Page10.Tag = "10"
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD1)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate13)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD2)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate12)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD3)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate10)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD4)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate11)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD5)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD6)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate8)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD7)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate9)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD8)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate5)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD9)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate7)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD10)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate6)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD11)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate1)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD12)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate2)
        Me.TabPage11.Controls.Add(Me.GaldaLinPAD13)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate3)
        Me.TabPage11.Controls.Add(Me.Ex_Laminate4)
        Me.TabPage11.Controls.Add(Me.Label193)
        Me.TabPage11.Controls.Add(Me.Label194)
        Me.TabPage11.Controls.Add(Me.Label195)
        Me.TabPage11.Controls.Add(Me.Label196)
        Me.TabPage11.Controls.Add(Me.Label3)
        Me.TabPage11.Controls.Add(Me.Label31)
        Me.TabPage11.Controls.Add(Me.Label32)
        Me.TabPage11.Controls.Add(Me.Label34)
        Me.TabPage11.Controls.Add(Me.Label35)
        Me.TabPage11.Controls.Add(Me.Label36)
        Me.TabPage11.Controls.Add(Me.Label109)
        Me.TabPage11.Controls.Add(Me.Label110)
        Me.TabPage11.Controls.Add(Me.Label128)
        Me.TabPage11.Controls.Add(Me.Label129)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(284, 359)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Laminate Upper Element"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Location = New System.Drawing.Point(429, 321)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(71, 13)
        Me.Label193.TabIndex = 128
        Me.Label193.Text = "107cm H (11)"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Location = New System.Drawing.Point(560, 169)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(71, 13)
        Me.Label194.TabIndex = 130
        Me.Label194.Text = "114cm H (12)"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Location = New System.Drawing.Point(691, 187)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(71, 13)
        Me.Label195.TabIndex = 124
        Me.Label195.Text = "130cm H (13)"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Location = New System.Drawing.Point(432, 144)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(65, 13)
        Me.Label196.TabIndex = 126
        Me.Label196.Text = "91cm H (10)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(301, 321)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "94cm H (09)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(170, 321)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 13)
        Me.Label31.TabIndex = 120
        Me.Label31.Text = "79cm H (07)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(170, 96)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 13)
        Me.Label32.TabIndex = 118
        Me.Label32.Text = "53cm H (05)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(39, 217)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 13)
        Me.Label34.TabIndex = 116
        Me.Label34.Text = "30cm H (03)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(39, 128)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 13)
        Me.Label35.TabIndex = 114
        Me.Label35.Text = "15cm H (02)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(55, 9)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(167, 13)
        Me.Label36.TabIndex = 112
        Me.Label36.Text = "Laminate Upper Elements (MPAA)"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(301, 126)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(65, 13)
        Me.Label109.TabIndex = 111
        Me.Label109.Text = "76cm H (08)"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Location = New System.Drawing.Point(170, 196)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(65, 13)
        Me.Label110.TabIndex = 109
        Me.Label110.Text = "61cm H (06)"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Location = New System.Drawing.Point(39, 321)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(65, 13)
        Me.Label128.TabIndex = 107
        Me.Label128.Text = "38cm H (04)"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Location = New System.Drawing.Point(39, 53)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(65, 13)
        Me.Label129.TabIndex = 105
        Me.Label129.Text = "16cm H (01)"
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Ex_Laminate14)
        Me.TabPage2.Controls.Add(Me.Label197)
        Me.TabPage2.Controls.Add(Me.Label198)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(284, 359)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Laminate Base Element"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(61, 9)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(160, 13)
        Me.Label197.TabIndex = 54
        Me.Label197.Text = "Acoustic Base Elements (MPAA)"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Location = New System.Drawing.Point(33, 113)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(77, 13)
        Me.Label198.TabIndex = 53
        Me.Label198.Text = "66cm H (Base)"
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
        Me.TabPage25.Controls.Add(Me.Ex_Tackable10)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable11)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable8)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable9)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable5)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable7)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable6)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable2)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable3)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable4)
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
        'Tab_Page11
        '
        Me.Tab_Page11.Controls.Add(Me.TabPage19)
        Me.Tab_Page11.Controls.Add(Me.TabPage16)
        Me.Tab_Page11.Controls.Add(Me.TabPage20)
        Me.Tab_Page11.Controls.Add(Me.TabPage22)
        Me.Tab_Page11.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(14, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page11.TabIndex = 53
        Me.Tab_Page11.TabStop = False
        Me.Tab_Page11.Tag = "11"
        '
        'TabPage19
        '
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.AutoScrollMargin = New System.Drawing.Size(12, 0)
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Label77)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered7)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered4)
        Me.TabPage19.Controls.Add(Me.Label56)
        Me.TabPage19.Controls.Add(Me.Label85)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered6)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered9)
        Me.TabPage19.Controls.Add(Me.Label75)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered5)
        Me.TabPage19.Controls.Add(Me.Label78)
        Me.TabPage19.Controls.Add(Me.Label63)
        Me.TabPage19.Controls.Add(Me.Label76)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered11)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered8)
        Me.TabPage19.Controls.Add(Me.Label148)
        Me.TabPage19.Controls.Add(Me.Label79)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered10)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered13)
        Me.TabPage19.Controls.Add(Me.Label125)
        Me.TabPage19.Controls.Add(Me.Label126)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed_Centered12)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(284, 359)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Centered"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Location = New System.Drawing.Point(301, 146)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(65, 13)
        Me.Label77.TabIndex = 117
        Me.Label77.Text = "94cm H (09)"
        '
        'Ex_Glazed_Centered7
        '
        Me.Ex_Glazed_Centered7.Image = CType(resources.GetObject("Ex_Glazed_Centered7.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered7.Location = New System.Drawing.Point(145, 33)
        Me.Ex_Glazed_Centered7.Name = "Ex_Glazed_Centered7"
        Me.Ex_Glazed_Centered7.Size = New System.Drawing.Size(115, 96)
        Me.Ex_Glazed_Centered7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered7.TabIndex = 104
        Me.Ex_Glazed_Centered7.TabStop = False
        Me.Ex_Glazed_Centered7.Tag = "7"
        '
        'Ex_Glazed_Centered4
        '
        Me.Ex_Glazed_Centered4.Image = CType(resources.GetObject("Ex_Glazed_Centered4.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered4.Location = New System.Drawing.Point(14, 33)
        Me.Ex_Glazed_Centered4.Name = "Ex_Glazed_Centered4"
        Me.Ex_Glazed_Centered4.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed_Centered4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered4.TabIndex = 31
        Me.Ex_Glazed_Centered4.TabStop = False
        Me.Ex_Glazed_Centered4.Tag = "4"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(39, 80)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 13)
        Me.Label56.TabIndex = 32
        Me.Label56.Text = "38cm H (04)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(64, 9)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(167, 13)
        Me.Label85.TabIndex = 52
        Me.Label85.Text = "Glazed Element Centered (MPTG)"
        '
        'Ex_Glazed_Centered6
        '
        Me.Ex_Glazed_Centered6.Image = CType(resources.GetObject("Ex_Glazed_Centered6.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered6.Location = New System.Drawing.Point(14, 245)
        Me.Ex_Glazed_Centered6.Name = "Ex_Glazed_Centered6"
        Me.Ex_Glazed_Centered6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Glazed_Centered6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered6.TabIndex = 100
        Me.Ex_Glazed_Centered6.TabStop = False
        Me.Ex_Glazed_Centered6.Tag = "6"
        '
        'Ex_Glazed_Centered9
        '
        Me.Ex_Glazed_Centered9.Image = CType(resources.GetObject("Ex_Glazed_Centered9.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered9.Location = New System.Drawing.Point(276, 33)
        Me.Ex_Glazed_Centered9.Name = "Ex_Glazed_Centered9"
        Me.Ex_Glazed_Centered9.Size = New System.Drawing.Size(115, 111)
        Me.Ex_Glazed_Centered9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered9.TabIndex = 116
        Me.Ex_Glazed_Centered9.TabStop = False
        Me.Ex_Glazed_Centered9.Tag = "9"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Location = New System.Drawing.Point(39, 321)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(65, 13)
        Me.Label75.TabIndex = 101
        Me.Label75.Text = "61cm H (06)"
        '
        'Ex_Glazed_Centered5
        '
        Me.Ex_Glazed_Centered5.Image = CType(resources.GetObject("Ex_Glazed_Centered5.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered5.Location = New System.Drawing.Point(14, 130)
        Me.Ex_Glazed_Centered5.Name = "Ex_Glazed_Centered5"
        Me.Ex_Glazed_Centered5.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Glazed_Centered5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered5.TabIndex = 102
        Me.Ex_Glazed_Centered5.TabStop = False
        Me.Ex_Glazed_Centered5.Tag = "5"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Location = New System.Drawing.Point(429, 159)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(71, 13)
        Me.Label78.TabIndex = 113
        Me.Label78.Text = "107cm H (11)"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Location = New System.Drawing.Point(39, 193)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 13)
        Me.Label63.TabIndex = 103
        Me.Label63.Text = "53cm H (05)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Location = New System.Drawing.Point(170, 132)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(65, 13)
        Me.Label76.TabIndex = 105
        Me.Label76.Text = "79cm H (07)"
        '
        'Ex_Glazed_Centered11
        '
        Me.Ex_Glazed_Centered11.Image = CType(resources.GetObject("Ex_Glazed_Centered11.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered11.Location = New System.Drawing.Point(407, 33)
        Me.Ex_Glazed_Centered11.Name = "Ex_Glazed_Centered11"
        Me.Ex_Glazed_Centered11.Size = New System.Drawing.Size(115, 126)
        Me.Ex_Glazed_Centered11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered11.TabIndex = 112
        Me.Ex_Glazed_Centered11.TabStop = False
        Me.Ex_Glazed_Centered11.Tag = "11"
        '
        'Ex_Glazed_Centered8
        '
        Me.Ex_Glazed_Centered8.Image = CType(resources.GetObject("Ex_Glazed_Centered8.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered8.Location = New System.Drawing.Point(145, 227)
        Me.Ex_Glazed_Centered8.Name = "Ex_Glazed_Centered8"
        Me.Ex_Glazed_Centered8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed_Centered8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered8.TabIndex = 108
        Me.Ex_Glazed_Centered8.TabStop = False
        Me.Ex_Glazed_Centered8.Tag = "8"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Location = New System.Drawing.Point(170, 321)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(65, 13)
        Me.Label148.TabIndex = 109
        Me.Label148.Text = "76cm H (08)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Location = New System.Drawing.Point(429, 321)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(71, 13)
        Me.Label79.TabIndex = 115
        Me.Label79.Text = "114cm H (12)"
        '
        'Ex_Glazed_Centered10
        '
        Me.Ex_Glazed_Centered10.Image = CType(resources.GetObject("Ex_Glazed_Centered10.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered10.Location = New System.Drawing.Point(276, 209)
        Me.Ex_Glazed_Centered10.Name = "Ex_Glazed_Centered10"
        Me.Ex_Glazed_Centered10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Glazed_Centered10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered10.TabIndex = 110
        Me.Ex_Glazed_Centered10.TabStop = False
        Me.Ex_Glazed_Centered10.Tag = "10"
        '
        'Ex_Glazed_Centered13
        '
        Me.Ex_Glazed_Centered13.Image = CType(resources.GetObject("Ex_Glazed_Centered13.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered13.Location = New System.Drawing.Point(538, 33)
        Me.Ex_Glazed_Centered13.Name = "Ex_Glazed_Centered13"
        Me.Ex_Glazed_Centered13.Size = New System.Drawing.Size(115, 153)
        Me.Ex_Glazed_Centered13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered13.TabIndex = 106
        Me.Ex_Glazed_Centered13.TabStop = False
        Me.Ex_Glazed_Centered13.Tag = "13"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(560, 186)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(71, 13)
        Me.Label125.TabIndex = 107
        Me.Label125.Text = "130cm H (13)"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Location = New System.Drawing.Point(301, 321)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(65, 13)
        Me.Label126.TabIndex = 111
        Me.Label126.Text = "91cm H (10)"
        '
        'Ex_Glazed_Centered12
        '
        Me.Ex_Glazed_Centered12.Image = CType(resources.GetObject("Ex_Glazed_Centered12.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Centered12.Location = New System.Drawing.Point(407, 182)
        Me.Ex_Glazed_Centered12.Name = "Ex_Glazed_Centered12"
        Me.Ex_Glazed_Centered12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Glazed_Centered12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Glazed_Centered12.TabIndex = 114
        Me.Ex_Glazed_Centered12.TabStop = False
        Me.Ex_Glazed_Centered12.Tag = "12"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.White
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label147)
        Me.TabPage16.Controls.Add(Me.Ex_Glazed_Double4)
        Me.TabPage16.Controls.Add(Me.Label49)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(284, 359)
        Me.TabPage16.TabIndex = 3
        Me.TabPage16.Text = "Double"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(56, 10)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(171, 13)
        Me.Label147.TabIndex = 53
        Me.Label147.Text = "Glazed Element (Double) (MPTED)"
        '
        'Ex_Glazed_Double4
        '
        Me.Ex_Glazed_Double4.Image = CType(resources.GetObject("Ex_Glazed_Double4.Image"), System.Drawing.Image)
        Me.Ex_Glazed_Double4.Location = New System.Drawing.Point(14, 33)
        Me.Ex_Glazed_Double4.Name = "Ex_Glazed_Double4"
        Me.Ex_Glazed_Double4.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed_Double4.TabIndex = 39
        Me.Ex_Glazed_Double4.TabStop = False
        Me.Ex_Glazed_Double4.Tag = "4"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(39, 80)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 13)
        Me.Label49.TabIndex = 40
        Me.Label49.Text = "38cm H (04)"
        '
        'TabPage20
        '
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage20.Controls.Add(Me.Label146)
        Me.TabPage20.Controls.Add(Me.Label145)
        Me.TabPage20.Controls.Add(Me.Label144)
        Me.TabPage20.Controls.Add(Me.Label53)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed_AS_D)
        Me.TabPage20.Controls.Add(Me.Label54)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed_AS_C)
        Me.TabPage20.Controls.Add(Me.Label55)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed_AS_L)
        Me.TabPage20.Controls.Add(Me.Label52)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed_AD_D)
        Me.TabPage20.Controls.Add(Me.Label51)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed_AD_C)
        Me.TabPage20.Controls.Add(Me.Label50)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed_AD_L)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(284, 359)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Architectural"
        Me.ToolTip.SetToolTip(Me.TabPage20, "Architectural Glazed Single or Double")
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Location = New System.Drawing.Point(158, 70)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(89, 13)
        Me.Label146.TabIndex = 55
        Me.Label146.Text = "Double (MPAGD)"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Location = New System.Drawing.Point(30, 70)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(83, 13)
        Me.Label145.TabIndex = 54
        Me.Label145.Text = "Single (MPAGS)"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(54, 9)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(189, 13)
        Me.Label144.TabIndex = 53
        Me.Label144.Text = "Architectural Glazed Element (MPAG_)"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(29, 227)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 13)
        Me.Label53.TabIndex = 44
        Me.Label53.Text = "38cm H (04) Dot"
        '
        'Ex_Glazed_AS_D
        '
        Me.Ex_Glazed_AS_D.Image = CType(resources.GetObject("Ex_Glazed_AS_D.Image"), System.Drawing.Image)
        Me.Ex_Glazed_AS_D.Location = New System.Drawing.Point(14, 180)
        Me.Ex_Glazed_AS_D.Name = "Ex_Glazed_AS_D"
        Me.Ex_Glazed_AS_D.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed_AS_D.TabIndex = 43
        Me.Ex_Glazed_AS_D.TabStop = False
        Me.Ex_Glazed_AS_D.Tag = "4"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(24, 310)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(94, 13)
        Me.Label54.TabIndex = 42
        Me.Label54.Text = "38cm H (04) Circle"
        Me.Label54.Visible = False
        '
        'Ex_Glazed_AS_C
        '
        Me.Ex_Glazed_AS_C.Image = CType(resources.GetObject("Ex_Glazed_AS_C.Image"), System.Drawing.Image)
        Me.Ex_Glazed_AS_C.Location = New System.Drawing.Point(14, 264)
        Me.Ex_Glazed_AS_C.Name = "Ex_Glazed_AS_C"
        Me.Ex_Glazed_AS_C.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed_AS_C.TabIndex = 41
        Me.Ex_Glazed_AS_C.TabStop = False
        Me.Ex_Glazed_AS_C.Tag = "4"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(15, 137)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(113, 13)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "38cm H (04) Louvered"
        '
        'Ex_Glazed_AS_L
        '
        Me.Ex_Glazed_AS_L.Image = CType(resources.GetObject("Ex_Glazed_AS_L.Image"), System.Drawing.Image)
        Me.Ex_Glazed_AS_L.Location = New System.Drawing.Point(14, 90)
        Me.Ex_Glazed_AS_L.Name = "Ex_Glazed_AS_L"
        Me.Ex_Glazed_AS_L.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed_AS_L.TabIndex = 39
        Me.Ex_Glazed_AS_L.TabStop = False
        Me.Ex_Glazed_AS_L.Tag = "4"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(160, 227)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 13)
        Me.Label52.TabIndex = 30
        Me.Label52.Text = "38cm H (04) Dot"
        '
        'Ex_Glazed_AD_D
        '
        Me.Ex_Glazed_AD_D.Image = CType(resources.GetObject("Ex_Glazed_AD_D.Image"), System.Drawing.Image)
        Me.Ex_Glazed_AD_D.Location = New System.Drawing.Point(145, 180)
        Me.Ex_Glazed_AD_D.Name = "Ex_Glazed_AD_D"
        Me.Ex_Glazed_AD_D.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed_AD_D.TabIndex = 29
        Me.Ex_Glazed_AD_D.TabStop = False
        Me.Ex_Glazed_AD_D.Tag = "4"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(161, 310)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(83, 13)
        Me.Label51.TabIndex = 28
        Me.Label51.Text = "38cm (04) Circle"
        Me.Label51.Visible = False
        '
        'Ex_Glazed_AD_C
        '
        Me.Ex_Glazed_AD_C.Image = CType(resources.GetObject("Ex_Glazed_AD_C.Image"), System.Drawing.Image)
        Me.Ex_Glazed_AD_C.Location = New System.Drawing.Point(145, 264)
        Me.Ex_Glazed_AD_C.Name = "Ex_Glazed_AD_C"
        Me.Ex_Glazed_AD_C.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed_AD_C.TabIndex = 27
        Me.Ex_Glazed_AD_C.TabStop = False
        Me.Ex_Glazed_AD_C.Tag = "4"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(146, 137)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(113, 13)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "38cm H (04) Louvered"
        '
        'Ex_Glazed_AD_L
        '
        Me.Ex_Glazed_AD_L.Image = CType(resources.GetObject("Ex_Glazed_AD_L.Image"), System.Drawing.Image)
        Me.Ex_Glazed_AD_L.Location = New System.Drawing.Point(145, 90)
        Me.Ex_Glazed_AD_L.Name = "Ex_Glazed_AD_L"
        Me.Ex_Glazed_AD_L.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed_AD_L.TabIndex = 25
        Me.Ex_Glazed_AD_L.TabStop = False
        Me.Ex_Glazed_AD_L.Tag = "4"
        '
        'TabPage22
        '
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.Label84)
        Me.TabPage22.Controls.Add(Me.Label48)
        Me.TabPage22.Controls.Add(Me.Ex_Open)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(284, 359)
        Me.TabPage22.TabIndex = 2
        Me.TabPage22.Text = "Open"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(89, 10)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(113, 13)
        Me.Label84.TabIndex = 52
        Me.Label84.Text = "Open Element (MPTK)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Location = New System.Drawing.Point(39, 80)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(65, 13)
        Me.Label48.TabIndex = 24
        Me.Label48.Text = "38cm H (04)"
        '
        'Ex_Open
        '
        Me.Ex_Open.Image = CType(resources.GetObject("Ex_Open.Image"), System.Drawing.Image)
        Me.Ex_Open.Location = New System.Drawing.Point(14, 33)
        Me.Ex_Open.Name = "Ex_Open"
        Me.Ex_Open.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Open.TabIndex = 23
        Me.Ex_Open.TabStop = False
        Me.Ex_Open.Tag = "4"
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
    End Sub

End Class
