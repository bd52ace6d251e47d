Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Label79
        '
        Label79.Location = New System.Drawing.Point(429, 321)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(71, 13)
        Label79.TabIndex = 115
        Label79.Text = "114cm H (12)"
        '
        'Ex_Glazed_Centered10
        '
        Ex_Glazed_Centered10.Image = CType(resources.GetObject("Ex_Glazed_Centered10.Image"), System.Drawing.Image)
        Ex_Glazed_Centered10.Location = New System.Drawing.Point(276, 209)
        Ex_Glazed_Centered10.Name = "Ex_Glazed_Centered10"
        Ex_Glazed_Centered10.Size = New System.Drawing.Size(115, 108)
        Ex_Glazed_Centered10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered10.TabIndex = 110
        Ex_Glazed_Centered10.TabStop = False
        Ex_Glazed_Centered10.Tag = "10"
        '
        'Ex_Glazed_Centered13
        '
        Ex_Glazed_Centered13.Image = CType(resources.GetObject("Ex_Glazed_Centered13.Image"), System.Drawing.Image)
        Ex_Glazed_Centered13.Location = New System.Drawing.Point(538, 33)
        Ex_Glazed_Centered13.Name = "Ex_Glazed_Centered13"
        Ex_Glazed_Centered13.Size = New System.Drawing.Size(115, 153)
        Ex_Glazed_Centered13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered13.TabIndex = 106
        Ex_Glazed_Centered13.TabStop = False
        Ex_Glazed_Centered13.Tag = "13"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.BackColor = System.Drawing.Color.Transparent
        Label125.Location = New System.Drawing.Point(560, 186)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(71, 13)
        Label125.TabIndex = 107
        Label125.Text = "130cm H (13)"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.BackColor = System.Drawing.Color.Transparent
        Label126.Location = New System.Drawing.Point(301, 321)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(65, 13)
        Label126.TabIndex = 111
        Label126.Text = "91cm H (10)"
        '
        'Ex_Glazed_Centered12
        '
        Ex_Glazed_Centered12.Image = CType(resources.GetObject("Ex_Glazed_Centered12.Image"), System.Drawing.Image)
        Ex_Glazed_Centered12.Location = New System.Drawing.Point(407, 182)
        Ex_Glazed_Centered12.Name = "Ex_Glazed_Centered12"
        Ex_Glazed_Centered12.Size = New System.Drawing.Size(115, 135)
        Ex_Glazed_Centered12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered12.TabIndex = 114
        Ex_Glazed_Centered12.TabStop = False
        Ex_Glazed_Centered12.Tag = "12"
        '
        'TabPage16
        '
        TabPage16.BackColor = System.Drawing.Color.White
        TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage16.Controls.Add(Label147)
        TabPage16.Controls.Add(Ex_Glazed_Double4)
        TabPage16.Controls.Add(Label49)
        TabPage16.Location = New System.Drawing.Point(4, 22)
        TabPage16.Name = "TabPage16"
        TabPage16.Size = New System.Drawing.Size(284, 359)
        TabPage16.TabIndex = 3
        TabPage16.Text = "Double"
        TabPage16.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Label147.AutoSize = True
        Label147.Location = New System.Drawing.Point(56, 10)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(171, 13)
        Label147.TabIndex = 53
        Label147.Text = "Glazed Element (Double) (MPTED)"
        '
        'Ex_Glazed_Double4
        '
        Ex_Glazed_Double4.Image = CType(resources.GetObject("Ex_Glazed_Double4.Image"), System.Drawing.Image)
        Ex_Glazed_Double4.Location = New System.Drawing.Point(14, 33)
        Ex_Glazed_Double4.Name = "Ex_Glazed_Double4"
        Ex_Glazed_Double4.Size = New System.Drawing.Size(115, 45)
        Ex_Glazed_Double4.TabIndex = 39
        Ex_Glazed_Double4.TabStop = False
        Ex_Glazed_Double4.Tag = "4"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.BackColor = System.Drawing.Color.Transparent
        Label49.Location = New System.Drawing.Point(39, 80)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(65, 13)
        Label49.TabIndex = 40
        Label49.Text = "38cm H (04)"
        '
        'TabPage22
        '
        TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage22.Controls.Add(Label84)
        TabPage22.Controls.Add(Label48)
        TabPage22.Controls.Add(Ex_Open)
        TabPage22.Location = New System.Drawing.Point(4, 22)
        TabPage22.Name = "TabPage22"
        TabPage22.Size = New System.Drawing.Size(284, 359)
        TabPage22.TabIndex = 2
        TabPage22.Text = "Open"
        TabPage22.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Location = New System.Drawing.Point(89, 10)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(113, 13)
        Label84.TabIndex = 52
        Label84.Text = "Open Element (MPTK)"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.BackColor = System.Drawing.Color.Transparent
        Label48.Location = New System.Drawing.Point(39, 80)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(65, 13)
        Label48.TabIndex = 24
        Label48.Text = "38cm H (04)"
        '
        'Ex_Open
        '
        Ex_Open.Image = CType(resources.GetObject("Ex_Open.Image"), System.Drawing.Image)
        Ex_Open.Location = New System.Drawing.Point(14, 33)
        Ex_Open.Name = "Ex_Open"
        Ex_Open.Size = New System.Drawing.Size(115, 45)
        Ex_Open.TabIndex = 23
        Ex_Open.TabStop = False
        Ex_Open.Tag = "4"
        '
        'Tab_Page4
        '
        Tab_Page4.Controls.Add(TabPage21)
        Tab_Page4.Controls.Add(TabPage5)
        Tab_Page4.Location = New System.Drawing.Point(378, 62)
        Tab_Page4.Name = "Tab_Page4"
        Tab_Page4.Padding = New System.Drawing.Point(19, 3)
        Tab_Page4.SelectedIndex = 0
        Tab_Page4.Size = New System.Drawing.Size(292, 385)
        Tab_Page4.TabIndex = 54
        Tab_Page4.TabStop = False
        Tab_Page4.Tag = "4"
        '
        'TabPage21
        '
        TabPage21.AutoScroll = True
        TabPage21.AutoScrollMargin = New System.Drawing.Size(17, 0)
        TabPage21.BackColor = System.Drawing.Color.White
        TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage21.Controls.Add(Ex_Painted13)
        TabPage21.Controls.Add(Ex_Painted12)
        TabPage21.Controls.Add(Ex_Painted11)
        TabPage21.Controls.Add(Ex_Painted10)
        TabPage21.Controls.Add(Ex_Painted9)
        TabPage21.Controls.Add(Ex_Painted8)
        TabPage21.Controls.Add(Ex_Painted7)
        TabPage21.Controls.Add(Ex_Painted6)
        TabPage21.Controls.Add(Ex_Painted5)
        TabPage21.Controls.Add(Ex_Painted4)
        TabPage21.Controls.Add(Ex_Painted3)
        TabPage21.Controls.Add(Ex_Painted2)
        TabPage21.Controls.Add(Ex_Painted1)
        TabPage21.Controls.Add(Label190)
        TabPage21.Controls.Add(Label191)
        TabPage21.Controls.Add(Label186)
        TabPage21.Controls.Add(Label187)
        TabPage21.Controls.Add(Label188)
        TabPage21.Controls.Add(Label189)
        TabPage21.Controls.Add(Label153)
        TabPage21.Controls.Add(Label154)
        TabPage21.Controls.Add(Label155)
        TabPage21.Controls.Add(Label156)
        TabPage21.Controls.Add(Label185)
        TabPage21.Controls.Add(Label143)
        TabPage21.Controls.Add(Label11)
        TabPage21.Controls.Add(Label17)
        TabPage21.Location = New System.Drawing.Point(4, 22)
        TabPage21.Name = "TabPage21"
        TabPage21.Padding = New System.Windows.Forms.Padding(3)
        TabPage21.Size = New System.Drawing.Size(284, 359)
        TabPage21.TabIndex = 0
        TabPage21.Text = "Painted Upper Element"
        TabPage21.UseVisualStyleBackColor = True
        '
        'Label190
        '
        Label190.AutoSize = True
        Label190.BackColor = System.Drawing.Color.Transparent
        Label190.Location = New System.Drawing.Point(559, 169)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(71, 13)
        Label190.TabIndex = 123
        Label190.Text = "114cm H (12)"
        '
        'Label191
        '
        Label191.AutoSize = True
        Label191.BackColor = System.Drawing.Color.Transparent
        Label191.Location = New System.Drawing.Point(690, 187)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(71, 13)
        Label191.TabIndex = 121
        Label191.Text = "130cm H (13)"
        '
        'Label186
        '
        Label186.AutoSize = True
        Label186.BackColor = System.Drawing.Color.Transparent
        Label186.Location = New System.Drawing.Point(301, 321)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(65, 13)
        Label186.TabIndex = 119
        Label186.Text = "94cm H (09)"
        '
        'Label187
        '
        Label187.AutoSize = True
        Label187.BackColor = System.Drawing.Color.Transparent
        Label187.Location = New System.Drawing.Point(429, 321)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(71, 13)
        Label187.TabIndex = 117
        Label187.Text = "107cm H (11)"
        '
        'Label188
        '
        Label188.AutoSize = True
        Label188.BackColor = System.Drawing.Color.Transparent
        Label188.Location = New System.Drawing.Point(432, 144)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(65, 13)
        Label188.TabIndex = 115
        Label188.Text = "91cm H (10)"
        '
        'Label189
        '
        Label189.AutoSize = True
        Label189.BackColor = System.Drawing.Color.Transparent
        Label189.Location = New System.Drawing.Point(301, 126)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(65, 13)
        Label189.TabIndex = 113
        Label189.Text = "76cm H (08)"
        '
        'Label153
        '
        Label153.AutoSize = True
        Label153.BackColor = System.Drawing.Color.Transparent
        Label153.Location = New System.Drawing.Point(170, 321)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(65, 13)
        Label153.TabIndex = 111
        Label153.Text = "79cm H (07)"
        '
        'Label154
        '
        Label154.AutoSize = True
        Label154.BackColor = System.Drawing.Color.Transparent
        Label154.Location = New System.Drawing.Point(170, 96)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(65, 13)
        Label154.TabIndex = 109
        Label154.Text = "53cm H (05)"
        '
        'Label155
        '
        Label155.AutoSize = True
        Label155.BackColor = System.Drawing.Color.Transparent
        Label155.Location = New System.Drawing.Point(39, 217)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(65, 13)
        Label155.TabIndex = 107
        Label155.Text = "30cm H (03)"
        '
        'Label156
        '
        Label156.AutoSize = True
        Label156.BackColor = System.Drawing.Color.Transparent
        Label156.Location = New System.Drawing.Point(170, 196)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(65, 13)
        Label156.TabIndex = 105
        Label156.Text = "61cm H (06)"
        '
        'Label185
        '
        Label185.AutoSize = True
        Label185.BackColor = System.Drawing.Color.Transparent
        Label185.Location = New System.Drawing.Point(39, 53)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(65, 13)
        Label185.TabIndex = 103
        Label185.Text = "16cm H (01)"
        '
        'Label143
        '
        Label143.AutoSize = True
        Label143.Location = New System.Drawing.Point(65, 9)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(155, 13)
        Label143.TabIndex = 51
        Label143.Text = "Painted Upper Element (MPAA)"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Location = New System.Drawing.Point(39, 321)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(65, 13)
        Label11.TabIndex = 30
        Label11.Text = "38cm H (04)"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Location = New System.Drawing.Point(39, 128)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(65, 13)
        Label17.TabIndex = 28
        Label17.Text = "15cm H (02)"
        '
        'TabPage5
        '
        TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage5.Controls.Add(Ex_Painted14)
        TabPage5.Controls.Add(Label192)
        TabPage5.Controls.Add(Label7)
        TabPage5.Location = New System.Drawing.Point(4, 22)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(284, 359)
        TabPage5.TabIndex = 1
        TabPage5.Text = "Painted Base Element"
        TabPage5.UseVisualStyleBackColor = True
        '
        'Label192
        '
        Label192.AutoSize = True
        Label192.Location = New System.Drawing.Point(67, 9)
        Label192.Name = "Label192"
        Label192.Size = New System.Drawing.Size(150, 13)
        Label192.TabIndex = 52
        Label192.Text = "Painted Base Element (MPPE)"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Location = New System.Drawing.Point(33, 113)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(77, 13)
        Label7.TabIndex = 32
        Label7.Text = "66cm H (Base)"
        '
        'Tab_Page0
        '
        Tab_Page0.Controls.Add(TabPage24)
        Tab_Page0.Controls.Add(TabPage4)
        Tab_Page0.Location = New System.Drawing.Point(378, 62)
        Tab_Page0.Name = "Tab_Page0"
        Tab_Page0.Padding = New System.Drawing.Point(19, 3)
        Tab_Page0.SelectedIndex = 0
        Tab_Page0.Size = New System.Drawing.Size(292, 385)
        Tab_Page0.TabIndex = 55
        Tab_Page0.TabStop = False
        Tab_Page0.Tag = "0"
        '
        'TabPage24
        '
        TabPage24.AutoScroll = True
        TabPage24.AutoScrollMargin = New System.Drawing.Size(17, 0)
        TabPage24.BackColor = System.Drawing.Color.White
        TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage24.Controls.Add(Ex_veneer13)
        TabPage24.Controls.Add(Ex_veneer12)
        TabPage24.Controls.Add(Ex_veneer11)
        TabPage24.Controls.Add(Ex_veneer10)
        TabPage24.Controls.Add(Ex_veneer9)
        TabPage24.Controls.Add(Ex_veneer8)
        TabPage24.Controls.Add(Ex_veneer7)
        TabPage24.Controls.Add(Ex_veneer6)
        TabPage24.Controls.Add(Ex_veneer5)
        TabPage24.Controls.Add(Ex_veneer4)
        TabPage24.Controls.Add(Ex_veneer3)
        TabPage24.Controls.Add(Ex_veneer2)
        TabPage24.Controls.Add(Ex_veneer1)
        TabPage24.Controls.Add(Label178)
        TabPage24.Controls.Add(Label177)
        TabPage24.Controls.Add(Label176)
        TabPage24.Controls.Add(Label175)
        TabPage24.Controls.Add(Label174)
        TabPage24.Controls.Add(Label173)
        TabPage24.Controls.Add(Label172)
        TabPage24.Controls.Add(Label171)
        TabPage24.Controls.Add(Label124)
        TabPage24.Controls.Add(Label117)
        TabPage24.Controls.Add(Label119)
        TabPage24.Controls.Add(Label121)
        TabPage24.Controls.Add(Label122)
        TabPage24.Controls.Add(Label123)
        TabPage24.Location = New System.Drawing.Point(4, 22)
        TabPage24.Name = "TabPage24"
        TabPage24.Size = New System.Drawing.Size(284, 359)
        TabPage24.TabIndex = 1
        TabPage24.Text = "Veneer Upper Element"
        '
        'Label178
        '
        Label178.AutoSize = True
        Label178.BackColor = System.Drawing.Color.Transparent
        Label178.Location = New System.Drawing.Point(691, 187)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(71, 13)
        Label178.TabIndex = 109
        Label178.Text = "130cm H (13)"
        '
        'Label177
        '
        Label177.AutoSize = True
        Label177.BackColor = System.Drawing.Color.Transparent
        Label177.Location = New System.Drawing.Point(429, 321)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(71, 13)
        Label177.TabIndex = 107
        Label177.Text = "107cm H (11)"
        '
        'Label176
        '
        Label176.AutoSize = True
        Label176.BackColor = System.Drawing.Color.Transparent
        Label176.Location = New System.Drawing.Point(301, 321)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(65, 13)
        Label176.TabIndex = 105
        Label176.Text = "94cm H (09)"
        '
        'Label175
        '
        Label175.AutoSize = True
        Label175.BackColor = System.Drawing.Color.Transparent
        Label175.Location = New System.Drawing.Point(170, 321)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(65, 13)
        Label175.TabIndex = 103
        Label175.Text = "79cm H (07)"
        '
        'Label174
        '
        Label174.AutoSize = True
        Label174.BackColor = System.Drawing.Color.Transparent
        Label174.Location = New System.Drawing.Point(170, 96)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(65, 13)
        Label174.TabIndex = 101
        Label174.Text = "53cm H (05)"
        '
        'Label173
        '
        Label173.AutoSize = True
        Label173.BackColor = System.Drawing.Color.Transparent
        Label173.Location = New System.Drawing.Point(39, 217)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(65, 13)
        Label173.TabIndex = 70
        Label173.Text = "30cm H (03)"
        '
        'Label172
        '
        Label172.AutoSize = True
        Label172.Location = New System.Drawing.Point(58, 9)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(153, 13)
        Label172.TabIndex = 68
        Label172.Text = "Veneer Upper Element (MPVE)"
        '
        'Label171
        '
        Label171.AutoSize = True
        Label171.BackColor = System.Drawing.Color.Transparent
        Label171.Location = New System.Drawing.Point(39, 53)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(65, 13)
        Label171.TabIndex = 67
        Label171.Text = "16cm H (01)"
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.BackColor = System.Drawing.Color.Transparent
        Label124.Location = New System.Drawing.Point(432, 144)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(65, 13)
        Label124.TabIndex = 65
        Label124.Text = "91cm H (10)"
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.BackColor = System.Drawing.Color.Transparent
        Label117.Location = New System.Drawing.Point(560, 169)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(71, 13)
        Label117.TabIndex = 63
        Label117.Text = "114cm H (12)"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.BackColor = System.Drawing.Color.Transparent
        Label119.Location = New System.Drawing.Point(301, 126)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(65, 13)
        Label119.TabIndex = 59
        Label119.Text = "76cm H (08)"
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.BackColor = System.Drawing.Color.Transparent
        Label121.Location = New System.Drawing.Point(170, 196)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(65, 13)
        Label121.TabIndex = 55
        Label121.Text = "61cm H (06)"
        '
        'Label122
        '
        Label122.AutoSize = True
        Label122.BackColor = System.Drawing.Color.Transparent
        Label122.Location = New System.Drawing.Point(39, 321)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(65, 13)
        Label122.TabIndex = 53
        Label122.Text = "38cm H (04)"
        '
        'Label123
        '
        Label123.AutoSize = True
        Label123.BackColor = System.Drawing.Color.Transparent
        Label123.Location = New System.Drawing.Point(39, 128)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(65, 13)
        Label123.TabIndex = 51
        Label123.Text = "15cm H (02)"
        '
        'TabPage4
        '
        TabPage4.BackColor = System.Drawing.Color.White
        TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage4.Controls.Add(Ex_veneerBase14)
        TabPage4.Controls.Add(Label157)
        TabPage4.Controls.Add(Label120)
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New System.Drawing.Size(284, 359)
        TabPage4.TabIndex = 2
        TabPage4.Text = "Veneer Base Element"
        '
        'Label157
        '
        Label157.AutoSize = True
        Label157.Location = New System.Drawing.Point(64, 9)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(148, 13)
        Label157.TabIndex = 62
        Label157.Text = "Veneer Base Element (MPVE)"
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.BackColor = System.Drawing.Color.Transparent
        Label120.Location = New System.Drawing.Point(33, 113)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(77, 13)
        Label120.TabIndex = 57
        Label120.Text = "66cm H (Base)"
        '
        'Tab_Page10
        '
        Tab_Page10.Controls.Add(TabPage11)
        Tab_Page10.Controls.Add(TabPage2)
        Tab_Page10.Location = New System.Drawing.Point(378, 62)
        Tab_Page10.Name = "Tab_Page10"
        Tab_Page10.Padding = New System.Drawing.Point(15, 3)
        Tab_Page10.SelectedIndex = 0
        Tab_Page10.Size = New System.Drawing.Size(292, 385)
        Tab_Page10.TabIndex = 50
        Tab_Page10.TabStop = False
        Tab_Page10.Tag = "10"
        '
        'TabPage11
        '
        TabPage11.AutoScroll = True
        TabPage11.AutoScrollMargin = New System.Drawing.Size(17, 0)
        TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage11.Controls.Add(Ex_Laminate13)
        TabPage11.Controls.Add(Ex_Laminate12)
        TabPage11.Controls.Add(Ex_Laminate11)
        TabPage11.Controls.Add(Ex_Laminate10)
        TabPage11.Controls.Add(Ex_Laminate9)
        TabPage11.Controls.Add(Ex_Laminate8)
        TabPage11.Controls.Add(Ex_Laminate7)
        TabPage11.Controls.Add(Ex_Laminate6)
        TabPage11.Controls.Add(Ex_Laminate5)
        TabPage11.Controls.Add(Ex_Laminate4)
        TabPage11.Controls.Add(Ex_Laminate3)
        TabPage11.Controls.Add(Ex_Laminate2)
        TabPage11.Controls.Add(Ex_Laminate1)
        TabPage11.Controls.Add(Label193)
        TabPage11.Controls.Add(Label194)
        TabPage11.Controls.Add(Label195)
        TabPage11.Controls.Add(Label196)
        TabPage11.Controls.Add(Label3)
        TabPage11.Controls.Add(Label31)
        TabPage11.Controls.Add(Label32)
        TabPage11.Controls.Add(Label34)
        TabPage11.Controls.Add(Label35)
        TabPage11.Controls.Add(Label36)
        TabPage11.Controls.Add(Label109)
        TabPage11.Controls.Add(Label110)
        TabPage11.Controls.Add(Label128)
        TabPage11.Controls.Add(Label129)
        TabPage11.Location = New System.Drawing.Point(4, 22)
        TabPage11.Name = "TabPage11"
        TabPage11.Size = New System.Drawing.Size(284, 359)
        TabPage11.TabIndex = 1
        TabPage11.Text = "Laminate Upper Element"
        TabPage11.UseVisualStyleBackColor = True
        '
        'Label193
        '
        Label193.AutoSize = True
        Label193.BackColor = System.Drawing.Color.Transparent
        Label193.Location = New System.Drawing.Point(429, 321)
        Label193.Name = "Label193"
        Label193.Size = New System.Drawing.Size(71, 13)
        Label193.TabIndex = 128
        Label193.Text = "107cm H (11)"
        '
        'Label194
        '
        Label194.AutoSize = True
        Label194.BackColor = System.Drawing.Color.Transparent
        Label194.Location = New System.Drawing.Point(560, 169)
        Label194.Name = "Label194"
        Label194.Size = New System.Drawing.Size(71, 13)
        Label194.TabIndex = 130
        Label194.Text = "114cm H (12)"
        '
        'Label195
        '
        Label195.AutoSize = True
        Label195.BackColor = System.Drawing.Color.Transparent
        Label195.Location = New System.Drawing.Point(691, 187)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(71, 13)
        Label195.TabIndex = 124
        Label195.Text = "130cm H (13)"
        '
        'Label196
        '
        Label196.AutoSize = True
        Label196.BackColor = System.Drawing.Color.Transparent
        Label196.Location = New System.Drawing.Point(432, 144)
        Label196.Name = "Label196"
        Label196.Size = New System.Drawing.Size(65, 13)
        Label196.TabIndex = 126
        Label196.Text = "91cm H (10)"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Location = New System.Drawing.Point(301, 321)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(65, 13)
        Label3.TabIndex = 122
        Label3.Text = "94cm H (09)"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Location = New System.Drawing.Point(170, 321)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(65, 13)
        Label31.TabIndex = 120
        Label31.Text = "79cm H (07)"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Location = New System.Drawing.Point(170, 96)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(65, 13)
        Label32.TabIndex = 118
        Label32.Text = "53cm H (05)"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Location = New System.Drawing.Point(39, 217)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(65, 13)
        Label34.TabIndex = 116
        Label34.Text = "30cm H (03)"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Location = New System.Drawing.Point(39, 128)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(65, 13)
        Label35.TabIndex = 114
        Label35.Text = "15cm H (02)"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(55, 9)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(167, 13)
        Label36.TabIndex = 112
        Label36.Text = "Laminate Upper Elements (MPAA)"
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.BackColor = System.Drawing.Color.Transparent
        Label109.Location = New System.Drawing.Point(301, 126)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(65, 13)
        Label109.TabIndex = 111
        Label109.Text = "76cm H (08)"
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.BackColor = System.Drawing.Color.Transparent
        Label110.Location = New System.Drawing.Point(170, 196)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(65, 13)
        Label110.TabIndex = 109
        Label110.Text = "61cm H (06)"
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.BackColor = System.Drawing.Color.Transparent
        Label128.Location = New System.Drawing.Point(39, 321)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(65, 13)
        Label128.TabIndex = 107
        Label128.Text = "38cm H (04)"
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.BackColor = System.Drawing.Color.Transparent
        Label129.Location = New System.Drawing.Point(39, 53)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(65, 13)
        Label129.TabIndex = 105
        Label129.Text = "16cm H (01)"
        '
        'TabPage2
        '
        TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage2.Controls.Add(Ex_Laminate14)
        TabPage2.Controls.Add(Label197)
        TabPage2.Controls.Add(Label198)
        TabPage2.Location = New System.Drawing.Point(4, 22)
        TabPage2.Name = "TabPage2"
        TabPage2.Size = New System.Drawing.Size(284, 359)
        TabPage2.TabIndex = 2
        TabPage2.Text = "Laminate Base Element"
        TabPage2.UseVisualStyleBackColor = True
        '
        'Label197
        '
        Label197.AutoSize = True
        Label197.Location = New System.Drawing.Point(61, 9)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(160, 13)
        Label197.TabIndex = 54
        Label197.Text = "Acoustic Base Elements (MPAA)"
        '
        'Label198
        '
        Label198.AutoSize = True
        Label198.BackColor = System.Drawing.Color.Transparent
        Label198.Location = New System.Drawing.Point(33, 113)
        Label198.Name = "Label198"
        Label198.Size = New System.Drawing.Size(77, 13)
        Label198.TabIndex = 53
        Label198.Text = "66cm H (Base)"
        '
        'Ex_Architecturalb_EC
        '
        Ex_Architecturalb_EC.ACADColor = "999"
        Ex_Architecturalb_EC.ArchitecturalStyles = DorleFen.GaldaLinPAD.TileArchitecturalStyles.None
        Ex_Architecturalb_EC.BackColor = System.Drawing.Color.RosyBrown
        Ex_Architecturalb_EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Ex_Architecturalb_EC.ButtonColor = System.Drawing.Color.RosyBrown
        Ex_Architecturalb_EC.Caption = Nothing
        Ex_Architecturalb_EC.Complete = False
        Ex_Architecturalb_EC.FinishStyle = DorleFen.GaldaLinPAD.TileFinishStyles.None
        Ex_Architecturalb_EC.GlazingStyles = DorleFen.GaldaLinPAD.TileGlazingStyles.None
        Ex_Architecturalb_EC.Imported = False
        Ex_Architecturalb_EC.Index = 0
        Ex_Architecturalb_EC.Level = 0
        Ex_Architecturalb_EC.Location = New System.Drawing.Point(145, 166)
        Ex_Architecturalb_EC.Name = "Ex_Architecturalb_EC"
        Ex_Architecturalb_EC.PanelLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_Architecturalb_EC.PartNumber = Nothing
        Ex_Architecturalb_EC.Patterns = DorleFen.GaldaLinPAD.TilePatterns.None
        Ex_Architecturalb_EC.Picture = Nothing
        Ex_Architecturalb_EC.Place_Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_Architecturalb_EC.Placeable = DorleFen.GaldaLinPAD.PlacementConstants.Place_Default
        Ex_Architecturalb_EC.Placed = False
        Ex_Architecturalb_EC.PlacedLeft = 0
        Ex_Architecturalb_EC.PlacedLevel = 0
        Ex_Architecturalb_EC.PlacedLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_Architecturalb_EC.PlacedTop = 0
        Ex_Architecturalb_EC.Size = New System.Drawing.Size(115, 78)
        Ex_Architecturalb_EC.StackOnLevel = 0
        Ex_Architecturalb_EC.TabIndex = 61
        Ex_Architecturalb_EC.Tag = "14"
        Ex_Architecturalb_EC.TileBottom = 0
        Ex_Architecturalb_EC.TileHeight = DorleFen.GaldaLinPAD.TileHeights.TH_66
        Ex_Architecturalb_EC.Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_Architecturalb_EC.VeritcalPosition = 0
        Ex_Architecturalb_EC.WhiteBoardOption = DorleFen.GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_ArchitecturalB_ED
        '
        Ex_ArchitecturalB_ED.ACADColor = "999"
        Ex_ArchitecturalB_ED.ArchitecturalStyles = DorleFen.GaldaLinPAD.TileArchitecturalStyles.None
        Ex_ArchitecturalB_ED.BackColor = System.Drawing.Color.RosyBrown
        Ex_ArchitecturalB_ED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Ex_ArchitecturalB_ED.ButtonColor = System.Drawing.Color.RosyBrown
        Ex_ArchitecturalB_ED.Caption = Nothing
        Ex_ArchitecturalB_ED.Complete = False
        Ex_ArchitecturalB_ED.FinishStyle = DorleFen.GaldaLinPAD.TileFinishStyles.None
        Ex_ArchitecturalB_ED.GlazingStyles = DorleFen.GaldaLinPAD.TileGlazingStyles.None
        Ex_ArchitecturalB_ED.Imported = False
        Ex_ArchitecturalB_ED.Index = 0
        Ex_ArchitecturalB_ED.Level = 0
        Ex_ArchitecturalB_ED.Location = New System.Drawing.Point(14, 166)
        Ex_ArchitecturalB_ED.Name = "Ex_ArchitecturalB_ED"
        Ex_ArchitecturalB_ED.PanelLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_ArchitecturalB_ED.PartNumber = Nothing
        Ex_ArchitecturalB_ED.Patterns = DorleFen.GaldaLinPAD.TilePatterns.None
        Ex_ArchitecturalB_ED.Picture = Nothing
        Ex_ArchitecturalB_ED.Place_Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_ArchitecturalB_ED.Placeable = DorleFen.GaldaLinPAD.PlacementConstants.Place_Default
        Ex_ArchitecturalB_ED.Placed = False
        Ex_ArchitecturalB_ED.PlacedLeft = 0
        Ex_ArchitecturalB_ED.PlacedLevel = 0
        Ex_ArchitecturalB_ED.PlacedLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_ArchitecturalB_ED.PlacedTop = 0
        Ex_ArchitecturalB_ED.Size = New System.Drawing.Size(115, 78)
        Ex_ArchitecturalB_ED.StackOnLevel = 0
        Ex_ArchitecturalB_ED.TabIndex = 60
        Ex_ArchitecturalB_ED.Tag = "14"
        Ex_ArchitecturalB_ED.TileBottom = 0
        Ex_ArchitecturalB_ED.TileHeight = DorleFen.GaldaLinPAD.TileHeights.TH_66
        Ex_ArchitecturalB_ED.Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_ArchitecturalB_ED.VeritcalPosition = 0
        Ex_ArchitecturalB_ED.WhiteBoardOption = DorleFen.GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Architectural4_EC
        '
        Ex_Architectural4_EC.ACADColor = "999"
        Ex_Architectural4_EC.ArchitecturalStyles = DorleFen.GaldaLinPAD.TileArchitecturalStyles.None
        Ex_Architectural4_EC.BackColor = System.Drawing.Color.RosyBrown
        Ex_Architectural4_EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Ex_Architectural4_EC.ButtonColor = System.Drawing.Color.RosyBrown
        Ex_Architectural4_EC.Caption = Nothing
        Ex_Architectural4_EC.Complete = False
        Ex_Architectural4_EC.FinishStyle = DorleFen.GaldaLinPAD.TileFinishStyles.None
        Ex_Architectural4_EC.GlazingStyles = DorleFen.GaldaLinPAD.TileGlazingStyles.None
        Ex_Architectural4_EC.Imported = False
        Ex_Architectural4_EC.Index = 0
        Ex_Architectural4_EC.Level = 0
        Ex_Architectural4_EC.Location = New System.Drawing.Point(145, 56)
        Ex_Architectural4_EC.Name = "Ex_Architectural4_EC"
        Ex_Architectural4_EC.PanelLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_Architectural4_EC.PartNumber = Nothing
        Ex_Architectural4_EC.Patterns = DorleFen.GaldaLinPAD.TilePatterns.None
        Ex_Architectural4_EC.Picture = Nothing
        Ex_Architectural4_EC.Place_Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_Architectural4_EC.Placeable = DorleFen.GaldaLinPAD.PlacementConstants.Place_Default
        Ex_Architectural4_EC.Placed = False
        Ex_Architectural4_EC.PlacedLeft = 0
        Ex_Architectural4_EC.PlacedLevel = 0
        Ex_Architectural4_EC.PlacedLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_Architectural4_EC.PlacedTop = 0
        Ex_Architectural4_EC.Size = New System.Drawing.Size(115, 45)
        Ex_Architectural4_EC.StackOnLevel = 0
        Ex_Architectural4_EC.TabIndex = 59
        Ex_Architectural4_EC.Tag = "4"
        Ex_Architectural4_EC.TileBottom = 0
        Ex_Architectural4_EC.TileHeight = DorleFen.GaldaLinPAD.TileHeights.TH_38
        Ex_Architectural4_EC.Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_Architectural4_EC.VeritcalPosition = 0
        Ex_Architectural4_EC.WhiteBoardOption = DorleFen.GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Architectural4_ED
        '
        Ex_Architectural4_ED.ACADColor = "999"
        Ex_Architectural4_ED.ArchitecturalStyles = DorleFen.GaldaLinPAD.TileArchitecturalStyles.None
        Ex_Architectural4_ED.BackColor = System.Drawing.Color.RosyBrown
        Ex_Architectural4_ED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Ex_Architectural4_ED.ButtonColor = System.Drawing.Color.RosyBrown
        Ex_Architectural4_ED.Caption = Nothing
        Ex_Architectural4_ED.Complete = False
        Ex_Architectural4_ED.FinishStyle = DorleFen.GaldaLinPAD.TileFinishStyles.None
        Ex_Architectural4_ED.GlazingStyles = DorleFen.GaldaLinPAD.TileGlazingStyles.None
        Ex_Architectural4_ED.Imported = False
        Ex_Architectural4_ED.Index = 0
        Ex_Architectural4_ED.Level = 0
        Ex_Architectural4_ED.Location = New System.Drawing.Point(14, 56)
        Ex_Architectural4_ED.Name = "Ex_Architectural4_ED"
        Ex_Architectural4_ED.PanelLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_Architectural4_ED.PartNumber = Nothing
        Ex_Architectural4_ED.Patterns = DorleFen.GaldaLinPAD.TilePatterns.None
        Ex_Architectural4_ED.Picture = Nothing
        Ex_Architectural4_ED.Place_Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_Architectural4_ED.Placeable = DorleFen.GaldaLinPAD.PlacementConstants.Place_Default
        Ex_Architectural4_ED.Placed = False
        Ex_Architectural4_ED.PlacedLeft = 0
        Ex_Architectural4_ED.PlacedLevel = 0
        Ex_Architectural4_ED.PlacedLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_Architectural4_ED.PlacedTop = 0
        Ex_Architectural4_ED.Size = New System.Drawing.Size(115, 45)
        Ex_Architectural4_ED.StackOnLevel = 0
        Ex_Architectural4_ED.TabIndex = 58
        Ex_Architectural4_ED.Tag = "4"
        Ex_Architectural4_ED.TileBottom = 0
        Ex_Architectural4_ED.TileHeight = DorleFen.GaldaLinPAD.TileHeights.TH_38
        Ex_Architectural4_ED.Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_Architectural4_ED.VeritcalPosition = 0
        Ex_Architectural4_ED.WhiteBoardOption = DorleFen.GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_ArchitecturalB_PC
        '
        Ex_ArchitecturalB_PC.ACADColor = "999"
        Ex_ArchitecturalB_PC.ArchitecturalStyles = DorleFen.GaldaLinPAD.TileArchitecturalStyles.None
        Ex_ArchitecturalB_PC.BackColor = System.Drawing.Color.RosyBrown
        Ex_ArchitecturalB_PC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Ex_ArchitecturalB_PC.ButtonColor = System.Drawing.Color.RosyBrown
        Ex_ArchitecturalB_PC.Caption = Nothing
        Ex_ArchitecturalB_PC.Complete = False
        Ex_ArchitecturalB_PC.FinishStyle = DorleFen.GaldaLinPAD.TileFinishStyles.None
        Ex_ArchitecturalB_PC.GlazingStyles = DorleFen.GaldaLinPAD.TileGlazingStyles.None
        Ex_ArchitecturalB_PC.Imported = False
        Ex_ArchitecturalB_PC.Index = 0
        Ex_ArchitecturalB_PC.Level = 0
        Ex_ArchitecturalB_PC.Location = New System.Drawing.Point(145, 166)
        Ex_ArchitecturalB_PC.Name = "Ex_ArchitecturalB_PC"
        Ex_ArchitecturalB_PC.PanelLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_ArchitecturalB_PC.PartNumber = Nothing
        Ex_ArchitecturalB_PC.Patterns = DorleFen.GaldaLinPAD.TilePatterns.None
        Ex_ArchitecturalB_PC.Picture = Nothing
        Ex_ArchitecturalB_PC.Place_Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_ArchitecturalB_PC.Placeable = DorleFen.GaldaLinPAD.PlacementConstants.Place_Default
        Ex_ArchitecturalB_PC.Placed = False
        Ex_ArchitecturalB_PC.PlacedLeft = 0
        Ex_ArchitecturalB_PC.PlacedLevel = 0
        Ex_ArchitecturalB_PC.PlacedLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_ArchitecturalB_PC.PlacedTop = 0
        Ex_ArchitecturalB_PC.Size = New System.Drawing.Size(115, 78)
        Ex_ArchitecturalB_PC.StackOnLevel = 0
        Ex_ArchitecturalB_PC.TabIndex = 65
        Ex_ArchitecturalB_PC.Tag = "14"
        Ex_ArchitecturalB_PC.TileBottom = 0
        Ex_ArchitecturalB_PC.TileHeight = DorleFen.GaldaLinPAD.TileHeights.TH_66
        Ex_ArchitecturalB_PC.Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_ArchitecturalB_PC.VeritcalPosition = 0
        Ex_ArchitecturalB_PC.WhiteBoardOption = DorleFen.GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_ArchitecturalB_PD
        '
        Ex_ArchitecturalB_PD.ACADColor = "999"
        Ex_ArchitecturalB_PD.ArchitecturalStyles = DorleFen.GaldaLinPAD.TileArchitecturalStyles.None
        Ex_ArchitecturalB_PD.BackColor = System.Drawing.Color.RosyBrown
        Ex_ArchitecturalB_PD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Ex_ArchitecturalB_PD.ButtonColor = System.Drawing.Color.RosyBrown
        Ex_ArchitecturalB_PD.Caption = Nothing
        Ex_ArchitecturalB_PD.Complete = False
        Ex_ArchitecturalB_PD.FinishStyle = DorleFen.GaldaLinPAD.TileFinishStyles.None
        Ex_ArchitecturalB_PD.GlazingStyles = DorleFen.GaldaLinPAD.TileGlazingStyles.None
        Ex_ArchitecturalB_PD.Imported = False
        Ex_ArchitecturalB_PD.Index = 0
        Ex_ArchitecturalB_PD.Level = 0
        Ex_ArchitecturalB_PD.Location = New System.Drawing.Point(14, 166)
        Ex_ArchitecturalB_PD.Name = "Ex_ArchitecturalB_PD"
        Ex_ArchitecturalB_PD.PanelLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_ArchitecturalB_PD.PartNumber = Nothing
        Ex_ArchitecturalB_PD.Patterns = DorleFen.GaldaLinPAD.TilePatterns.None
        Ex_ArchitecturalB_PD.Picture = Nothing
        Ex_ArchitecturalB_PD.Place_Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_ArchitecturalB_PD.Placeable = DorleFen.GaldaLinPAD.PlacementConstants.Place_Default
        Ex_ArchitecturalB_PD.Placed = False
        Ex_ArchitecturalB_PD.PlacedLeft = 0
        Ex_ArchitecturalB_PD.PlacedLevel = 0
        Ex_ArchitecturalB_PD.PlacedLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_ArchitecturalB_PD.PlacedTop = 0
        Ex_ArchitecturalB_PD.Size = New System.Drawing.Size(115, 78)
        Ex_ArchitecturalB_PD.StackOnLevel = 0
        Ex_ArchitecturalB_PD.TabIndex = 64
        Ex_ArchitecturalB_PD.Tag = "14"
        Ex_ArchitecturalB_PD.TileBottom = 0
        Ex_ArchitecturalB_PD.TileHeight = DorleFen.GaldaLinPAD.TileHeights.TH_66
        Ex_ArchitecturalB_PD.Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_ArchitecturalB_PD.VeritcalPosition = 0
        Ex_ArchitecturalB_PD.WhiteBoardOption = DorleFen.GaldaLinPAD.WhiteBoardOptions.None
        '
        'Ex_Architectural4_PC
        '
        Ex_Architectural4_PC.ACADColor = "999"
        Ex_Architectural4_PC.ArchitecturalStyles = DorleFen.GaldaLinPAD.TileArchitecturalStyles.None
        Ex_Architectural4_PC.BackColor = System.Drawing.Color.RosyBrown
        Ex_Architectural4_PC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Ex_Architectural4_PC.ButtonColor = System.Drawing.Color.RosyBrown
        Ex_Architectural4_PC.Caption = Nothing
        Ex_Architectural4_PC.Complete = False
        Ex_Architectural4_PC.FinishStyle = DorleFen.GaldaLinPAD.TileFinishStyles.None
        Ex_Architectural4_PC.GlazingStyles = DorleFen.GaldaLinPAD.TileGlazingStyles.None
        Ex_Architectural4_PC.Imported = False
        Ex_Architectural4_PC.Index = 0
        Ex_Architectural4_PC.Level = 0
        Ex_Architectural4_PC.Location = New System.Drawing.Point(145, 56)
        Ex_Architectural4_PC.Name = "Ex_Architectural4_PC"
        Ex_Architectural4_PC.PanelLocation = DorleFen.GaldaLinPAD.PanelLocations.PanelOutside
        Ex_Architectural4_PC.PartNumber = Nothing
        Ex_Architectural4_PC.Patterns = DorleFen.GaldaLinPAD.TilePatterns.None
        Ex_Architectural4_PC.Picture = Nothing
        Ex_Architectural4_PC.Place_Type = DorleFen.GaldaLinPAD.TileTypes.None_PT
        Ex_Architectural4_PC.Placeable = DorleFen.GaldaLinPAD.PlacementConstants.Place_Default
    End Sub

End Class
