Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        'Tab_Page0
        '
        Me.Tab_Page0.Controls.Add(Me.TabPage21)
        Me.Tab_Page0.Controls.Add(Me.TabPage5)
        Me.Tab_Page0.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(20, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page0.TabIndex = 54
        Me.Tab_Page0.TabStop = False
        Me.Tab_Page0.Tag = "0"
        '
        'TabPage21
        '
        Me.TabPage21.AutoScroll = True
        Me.TabPage21.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage21.BackColor = System.Drawing.Color.White
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage21.Controls.Add(Me.Ex_veneer13)
        Me.TabPage21.Controls.Add(Me.Ex_veneer12)
        Me.TabPage21.Controls.Add(Me.Ex_veneer10)
        Me.TabPage21.Controls.Add(Me.Ex_veneer11)
        Me.TabPage21.Controls.Add(Me.Ex_veneer8)
        Me.TabPage21.Controls.Add(Me.Ex_veneer9)
        Me.TabPage21.Controls.Add(Me.Ex_veneer5)
        Me.TabPage21.Controls.Add(Me.Ex_veneer7)
        Me.TabPage21.Controls.Add(Me.Ex_veneer6)
        Me.TabPage21.Controls.Add(Me.Ex_veneer1)
        Me.TabPage21.Controls.Add(Me.Ex_veneer2)
        Me.TabPage21.Controls.Add(Me.Ex_veneer3)
        Me.TabPage21.Controls.Add(Me.Ex_veneer4)
        Me.TabPage21.Controls.Add(Me.Label190)
        Me.TabPage21.Controls.Add(Me.Label191)
        Me.TabPage21.Controls.Add(Me.Label186)
        Me.TabPage21.Controls.Add(Me.Label187)
        Me.TabPage21.Controls.Add(Me.Label188)
        Me.TabPage21.Controls.Add(Me.Label189)
        Me.TabPage21.Controls.Add(Me.Label153)
        Me.TabPage21.Controls.Add(Me.Label154)
        Me.TabPage21.Controls.Add(Me.Label155)
        Me.TabPage21.Controls.Add(Me.Label156)
        Me.TabPage21.Controls.Add(Me.Label185)
        Me.TabPage21.Controls.Add(Me.Label143)
        Me.TabPage21.Controls.Add(Me.Label11)
        Me.TabPage21.Controls.Add(Me.Label17)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(284, 359)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "Veneer Upper Element"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Location = New System.Drawing.Point(559, 169)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(71, 13)
        Me.Label190.TabIndex = 123
        Me.Label190.Text = "114cm H (12)"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Location = New System.Drawing.Point(690, 187)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(71, 13)
        Me.Label191.TabIndex = 121
        Me.Label191.Text = "130cm H (13)"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Location = New System.Drawing.Point(301, 321)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(65, 13)
        Me.Label186.TabIndex = 119
        Me.Label186.Text = "94cm H (09)"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(429, 321)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(71, 13)
        Me.Label187.TabIndex = 117
        Me.Label187.Text = "107cm H (11)"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(432, 144)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(65, 13)
        Me.Label188.TabIndex = 115
        Me.Label188.Text = "91cm H (10)"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Location = New System.Drawing.Point(301, 126)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(65, 13)
        Me.Label189.TabIndex = 113
        Me.Label189.Text = "76cm H (08)"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(170, 321)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(65, 13)
        Me.Label153.TabIndex = 111
        Me.Label153.Text = "79cm H (07)"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Location = New System.Drawing.Point(170, 96)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(65, 13)
        Me.Label154.TabIndex = 109
        Me.Label154.Text = "53cm H (05)"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Location = New System.Drawing.Point(39, 217)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(65, 13)
        Me.Label155.TabIndex = 107
        Me.Label155.Text = "30cm H (03)"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Location = New System.Drawing.Point(170, 196)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(65, 13)
        Me.Label156.TabIndex = 105
        Me.Label156.Text = "61cm H (06)"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Location = New System.Drawing.Point(39, 53)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(65, 13)
        Me.Label185.TabIndex = 103
        Me.Label185.Text = "16cm H (01)"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(65, 9)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(153, 13)
        Me.Label143.TabIndex = 51
        Me.Label143.Text = "Veneer Upper Element (MPVE)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(39, 321)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "38cm H (04)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(39, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "15cm H (02)"
        '
        'TabPage5
        '
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Ex_veneerBase14)
        Me.TabPage5.Controls.Add(Me.Label192)
        Me.TabPage5.Controls.Add(Me.Label7)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(284, 359)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Veneer Base Element"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(67, 9)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(148, 13)
        Me.Label192.TabIndex = 52
        Me.Label192.Text = "Veneer Base Element (MPVE)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(33, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "66cm H (Base)"
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage24)
        Me.Tab_Page4.Controls.Add(Me.TabPage4)
        Me.Tab_Page4.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(18, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page4.TabIndex = 55
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage24
        '
        Me.TabPage24.AutoScroll = True
        Me.TabPage24.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage24.BackColor = System.Drawing.Color.White
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage24.Controls.Add(Me.Ex_Painted13)
        Me.TabPage24.Controls.Add(Me.Ex_Painted12)
        Me.TabPage24.Controls.Add(Me.Ex_Painted10)
        Me.TabPage24.Controls.Add(Me.Ex_Painted11)
        Me.TabPage24.Controls.Add(Me.Ex_Painted8)
        Me.TabPage24.Controls.Add(Me.Ex_Painted9)
        Me.TabPage24.Controls.Add(Me.Ex_Painted5)
        Me.TabPage24.Controls.Add(Me.Ex_Painted7)
        Me.TabPage24.Controls.Add(Me.Ex_Painted6)
        Me.TabPage24.Controls.Add(Me.Ex_Painted1)
        Me.TabPage24.Controls.Add(Me.Ex_Painted2)
        Me.TabPage24.Controls.Add(Me.Ex_Painted3)
        Me.TabPage24.Controls.Add(Me.Ex_Painted4)
        Me.TabPage24.Controls.Add(Me.Label178)
        Me.TabPage24.Controls.Add(Me.Label177)
        Me.TabPage24.Controls.Add(Me.Label176)
        Me.TabPage24.Controls.Add(Me.Label175)
        Me.TabPage24.Controls.Add(Me.Label174)
        Me.TabPage24.Controls.Add(Me.Label173)
        Me.TabPage24.Controls.Add(Me.Label172)
        Me.TabPage24.Controls.Add(Me.Label171)
        Me.TabPage24.Controls.Add(Me.Label124)
        Me.TabPage24.Controls.Add(Me.Label117)
        Me.TabPage24.Controls.Add(Me.Label119)
        Me.TabPage24.Controls.Add(Me.Label121)
        Me.TabPage24.Controls.Add(Me.Label122)
        Me.TabPage24.Controls.Add(Me.Label123)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(284, 359)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Painted Upper Element"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(691, 187)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(71, 13)
        Me.Label178.TabIndex = 109
        Me.Label178.Text = "130cm H (13)"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Location = New System.Drawing.Point(429, 321)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(71, 13)
        Me.Label177.TabIndex = 107
        Me.Label177.Text = "107cm H (11)"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(301, 321)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(65, 13)
        Me.Label176.TabIndex = 105
        Me.Label176.Text = "94cm H (09)"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Location = New System.Drawing.Point(170, 321)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(65, 13)
        Me.Label175.TabIndex = 103
        Me.Label175.Text = "79cm H (07)"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(170, 96)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(65, 13)
        Me.Label174.TabIndex = 101
        Me.Label174.Text = "53cm H (05)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(39, 217)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(65, 13)
        Me.Label173.TabIndex = 70
        Me.Label173.Text = "30cm H (03)"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(58, 9)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(155, 13)
        Me.Label172.TabIndex = 68
        Me.Label172.Text = "Painted Upper Element (MPAA)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(39, 53)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(65, 13)
        Me.Label171.TabIndex = 67
        Me.Label171.Text = "16cm H (01)"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(432, 144)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(65, 13)
        Me.Label124.TabIndex = 65
        Me.Label124.Text = "91cm H (10)"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(560, 169)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(71, 13)
        Me.Label117.TabIndex = 63
        Me.Label117.Text = "114cm H (12)"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Location = New System.Drawing.Point(301, 126)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(65, 13)
        Me.Label119.TabIndex = 59
        Me.Label119.Text = "76cm H (08)"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Location = New System.Drawing.Point(170, 196)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(65, 13)
        Me.Label121.TabIndex = 55
        Me.Label121.Text = "61cm H (06)"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(39, 321)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(65, 13)
        Me.Label122.TabIndex = 53
        Me.Label122.Text = "38cm H (04)"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Location = New System.Drawing.Point(39, 128)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(65, 13)
        Me.Label123.TabIndex = 51
        Me.Label123.Text = "15cm H (02)"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Ex_Painted14)
        Me.TabPage4.Controls.Add(Me.Label157)
        Me.TabPage4.Controls.Add(Me.Label120)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(284, 359)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Painted Base Element"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(64, 9)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(150, 13)
        Me.Label157.TabIndex = 62
        Me.Label157.Text = "Painted Base Element (MPPE)"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Location = New System.Drawing.Point(33, 113)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(77, 13)
        Me.Label120.TabIndex = 57
        Me.Label120.Text = "66cm H (Base)"
        '
        'Tab_Page7
        '
        Me.Tab_Page7.Controls.Add(Me.TabPage15)
        Me.Tab_Page7.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(116, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(292, 385)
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
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage8)
        Me.Tab_Page8.Controls.Add(Me.TabPage9)
        Me.Tab_Page8.Location = New System.Drawing.Point(378, 62)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(15, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(292, 385)
        Me.Tab_Page8.TabIndex = 49
        Me.Tab_Page8.TabStop = False
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Ex_Architecturalb_EC)
        Me.TabPage8.Controls.Add(Me.Ex_ArchitecturalB_ED)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural4_EC)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural4_ED)
        Me.TabPage8.Controls.Add(Me.Label199)
        Me.TabPage8.Controls.Add(Me.Label200)
        Me.TabPage8.Controls.Add(Me.Label83)
        Me.TabPage8.Controls.Add(Me.Label86)
        Me.TabPage8.Controls.Add(Me.Label87)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(284, 359)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Architectural Embossed"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Location = New System.Drawing.Point(155, 248)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(95, 13)
        Me.Label199.TabIndex = 57
        Me.Label199.Text = "66cm (Base) Circle"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Location = New System.Drawing.Point(155, 103)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(94, 13)
        Me.Label200.TabIndex = 55
        Me.Label200.Text = "38cm H (04) Circle"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(35, 9)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(213, 13)
        Me.Label83.TabIndex = 53
        Me.Label83.Text = "Architectural Embossed Element (MPAME_)"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(28, 248)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(86, 13)
        Me.Label86.TabIndex = 42
        Me.Label86.Text = "66cm (Base) Dot"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(29, 103)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(85, 13)
        Me.Label87.TabIndex = 40
        Me.Label87.Text = "38cm H (04) Dot"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9.Controls.Add(Me.Ex_ArchitecturalB_PC)
        Me.TabPage9.Controls.Add(Me.Ex_ArchitecturalB_PD)
        Me.TabPage9.Controls.Add(Me.Ex_Architectural4_PC)
        Me.TabPage9.Controls.Add(Me.Ex_Architectural4_PD)
        Me.TabPage9.Controls.Add(Me.Label201)
        Me.TabPage9.Controls.Add(Me.Label202)
        Me.TabPage9.Controls.Add(Me.Label89)
        Me.TabPage9.Controls.Add(Me.Label88)
        Me.TabPage9.Controls.Add(Me.Label82)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(284, 359)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Architectural Perforated"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Location = New System.Drawing.Point(155, 248)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(95, 13)
        Me.Label201.TabIndex = 61
        Me.Label201.Text = "66cm (Base) Circle"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Location = New System.Drawing.Point(155, 103)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(94, 13)
        Me.Label202.TabIndex = 59
        Me.Label202.Text = "38cm H (04) Circle"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(29, 103)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(85, 13)
        Me.Label89.TabIndex = 36
        Me.Label89.Text = "38cm H (04) Dot"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(28, 248)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(86, 13)
        Me.Label88.TabIndex = 38
        Me.Label88.Text = "66cm (Base) Dot"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(35, 9)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(213, 13)
        Me.Label82.TabIndex = 52
        Me.Label82.Text = "Architectural Perforated Element (MPAMP_)"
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
        Me.Tab_Page3.Padding = New System.Drawing.Point(92, 3)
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
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard4)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard5)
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
    End Sub
End Class
