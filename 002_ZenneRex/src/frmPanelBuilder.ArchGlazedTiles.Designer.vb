Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Location = New System.Drawing.Point(169, 126)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(79, 13)
        Me.Label228.TabIndex = 66
        Me.Label228.Text = """060"" (76cm h)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(26, 6)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(216, 13)
        Me.Label43.TabIndex = 64
        Me.Label43.Text = "Acoustic Elements - Corridor Width (MKESC)"
        '
        'Ex_Acoustic_FloorFlushCW29
        '
        Me.Ex_Acoustic_FloorFlushCW29.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW29.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW29.Location = New System.Drawing.Point(151, 34)
        Me.Ex_Acoustic_FloorFlushCW29.Name = "Ex_Acoustic_FloorFlushCW29"
        Me.Ex_Acoustic_FloorFlushCW29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Acoustic_FloorFlushCW29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic_FloorFlushCW29.TabIndex = 65
        Me.Ex_Acoustic_FloorFlushCW29.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW29.Tag = "7"
        '
        'Ex_Acoustic_FloorFlushCW41
        '
        Me.Ex_Acoustic_FloorFlushCW41.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW41.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW41.Location = New System.Drawing.Point(151, 185)
        Me.Ex_Acoustic_FloorFlushCW41.Name = "Ex_Acoustic_FloorFlushCW41"
        Me.Ex_Acoustic_FloorFlushCW41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Acoustic_FloorFlushCW41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW41.TabIndex = 61
        Me.Ex_Acoustic_FloorFlushCW41.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW41.Tag = "11"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Location = New System.Drawing.Point(38, 314)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(79, 13)
        Me.Label230.TabIndex = 63
        Me.Label230.Text = """080"" (91cm h)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(26, 51)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 13)
        Me.Label31.TabIndex = 175
        Me.Label31.Text = """020"" (15cm  h) "
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.Location = New System.Drawing.Point(13, 10)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(276, 13)
        Me.Label231.TabIndex = 58
        Me.Label231.Text = "Acoustic Elements - Floor-Flush Corridor Width (MKESFC)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(27, 310)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 13)
        Me.Label27.TabIndex = 176
        Me.Label27.Text = """040"" (38cm  h)"
        '
        'Ex_Acoustic_FloorFlushCW35
        '
        Me.Ex_Acoustic_FloorFlushCW35.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW35.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW35.Location = New System.Drawing.Point(20, 203)
        Me.Ex_Acoustic_FloorFlushCW35.Name = "Ex_Acoustic_FloorFlushCW35"
        Me.Ex_Acoustic_FloorFlushCW35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Acoustic_FloorFlushCW35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW35.TabIndex = 60
        Me.Ex_Acoustic_FloorFlushCW35.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW35.Tag = "9"
        '
        'Ex_Acoustic_FloorFlushCW20
        '
        Me.Ex_Acoustic_FloorFlushCW20.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW20.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW20.Location = New System.Drawing.Point(20, 34)
        Me.Ex_Acoustic_FloorFlushCW20.Name = "Ex_Acoustic_FloorFlushCW20"
        Me.Ex_Acoustic_FloorFlushCW20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Acoustic_FloorFlushCW20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW20.TabIndex = 59
        Me.Ex_Acoustic_FloorFlushCW20.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW20.Tag = "4"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(158, 191)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(82, 13)
        Me.Label26.TabIndex = 177
        Me.Label26.Text = """060"" (61cm  h)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(158, 310)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 13)
        Me.Label22.TabIndex = 178
        Me.Label22.Text = """080"" (76cm  h)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(286, 310)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 13)
        Me.Label21.TabIndex = 179
        Me.Label21.Text = """120"" (114cm  h)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(289, 141)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 13)
        Me.Label20.TabIndex = 180
        Me.Label20.Text = """090"" (91cm  h)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(158, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 181
        Me.Label16.Text = """050"" (53cm  h)"
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed6)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed3)
        Me.TabPage34.Controls.Add(Me.Label163)
        Me.TabPage34.Controls.Add(Me.Label162)
        Me.TabPage34.Controls.Add(Me.Label161)
        Me.TabPage34.Controls.Add(Me.Label160)
        Me.TabPage34.Controls.Add(Me.Label158)
        Me.TabPage34.Controls.Add(Me.Label159)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed8)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed5)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazed2)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(419, 352)
        Me.TabPage34.TabIndex = 3
        Me.TabPage34.Text = "MKETDS"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Location = New System.Drawing.Point(184, 203)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(82, 13)
        Me.Label163.TabIndex = 102
        Me.Label163.Text = """060"" (61cm  h)"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Location = New System.Drawing.Point(184, 103)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(82, 13)
        Me.Label162.TabIndex = 100
        Me.Label162.Text = """040"" (38cm  h)"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Location = New System.Drawing.Point(70, 15)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(180, 13)
        Me.Label161.TabIndex = 98
        Me.Label161.Text = "Double Glazed Elements  (MKETDS)"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Location = New System.Drawing.Point(53, 319)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(82, 13)
        Me.Label160.TabIndex = 104
        Me.Label160.Text = """080"" (76cm  h)"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Location = New System.Drawing.Point(53, 193)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(82, 13)
        Me.Label158.TabIndex = 108
        Me.Label158.Text = """050"" (53cm  h)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Location = New System.Drawing.Point(53, 98)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(82, 13)
        Me.Label159.TabIndex = 106
        Me.Label159.Text = """030"" (30cm  h)"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.Color.Transparent
        Me.Label229.Location = New System.Drawing.Point(169, 314)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(79, 13)
        Me.Label229.TabIndex = 64
        Me.Label229.Text = """90"" (106cm h)"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Location = New System.Drawing.Point(38, 99)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(79, 13)
        Me.Label232.TabIndex = 62
        Me.Label232.Text = """040"" (48cm h)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(27, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 183
        Me.Label3.Text = """030"" (30cm  h)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(27, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 13)
        Me.Label15.TabIndex = 182
        Me.Label15.Text = """025"" (23cm  h)"
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.Label228)
        Me.TabPage33.Controls.Add(Me.Ex_Acoustic_FloorFlushCW29)
        Me.TabPage33.Controls.Add(Me.Ex_Acoustic_FloorFlushCW41)
        Me.TabPage33.Controls.Add(Me.Label230)
        Me.TabPage33.Controls.Add(Me.Label231)
        Me.TabPage33.Controls.Add(Me.Ex_Acoustic_FloorFlushCW35)
        Me.TabPage33.Controls.Add(Me.Ex_Acoustic_FloorFlushCW20)
        Me.TabPage33.Controls.Add(Me.Label229)
        Me.TabPage33.Controls.Add(Me.Label232)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Size = New System.Drawing.Size(419, 352)
        Me.TabPage33.TabIndex = 2
        Me.TabPage33.Text = "MKESFC"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.Silver
        Me.Label299.Location = New System.Drawing.Point(220, 1)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(1, 310)
        Me.Label299.TabIndex = 44
        '
        'Label298
        '
        Me.Label298.Location = New System.Drawing.Point(11, 145)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(56, 28)
        Me.Label298.TabIndex = 42
        Me.Label298.Text = "  ""080"" (76cm  h)"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(235, 8)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(14, 13)
        Me.Label310.TabIndex = 45
        Me.Label310.Text = "#"
        '
        'lblAddOnNumber80B
        '
        Me.lblAddOnNumber80B.AutoSize = True
        Me.lblAddOnNumber80B.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber80B.Location = New System.Drawing.Point(235, 162)
        Me.lblAddOnNumber80B.Name = "lblAddOnNumber80B"
        Me.lblAddOnNumber80B.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber80B.TabIndex = 43
        Me.lblAddOnNumber80B.Tag = "2"
        Me.lblAddOnNumber80B.Text = "0"
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor12)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor10)
        Me.TabPage32.Controls.Add(Me.Label43)
        Me.TabPage32.Controls.Add(Me.Label31)
        Me.TabPage32.Controls.Add(Me.Label27)
        Me.TabPage32.Controls.Add(Me.Label26)
        Me.TabPage32.Controls.Add(Me.Label22)
        Me.TabPage32.Controls.Add(Me.Label21)
        Me.TabPage32.Controls.Add(Me.Label20)
        Me.TabPage32.Controls.Add(Me.Label16)
        Me.TabPage32.Controls.Add(Me.Label3)
        Me.TabPage32.Controls.Add(Me.Label15)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor8)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor6)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor5)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor3)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor2)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor1)
        Me.TabPage32.Controls.Add(Me.Ex_Acoustic_Corridor0)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(419, 352)
        Me.TabPage32.TabIndex = 1
        Me.TabPage32.Text = "MKESC"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'Ex_AddFrame_80B
        '
        Me.Ex_AddFrame_80B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_80B.Location = New System.Drawing.Point(121, 145)
        Me.Ex_AddFrame_80B.Name = "Ex_AddFrame_80B"
        Me.Ex_AddFrame_80B.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_80B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_80B.TabIndex = 41
        Me.Ex_AddFrame_80B.TabStop = False
        Me.Ex_AddFrame_80B.Tag = "2"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label310)
        Me.Panel1.Controls.Add(Me.Label299)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber80B)
        Me.Panel1.Controls.Add(Me.Label298)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_80B)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber30)
        Me.Panel1.Controls.Add(Me.Label284)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_30)
        Me.Panel1.Controls.Add(Me.Label285)
        Me.Panel1.Controls.Add(Me.Label286)
        Me.Panel1.Controls.Add(Me.Label288)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber50)
        Me.Panel1.Controls.Add(Me.Label293)
        Me.Panel1.Controls.Add(Me.Label294)
        Me.Panel1.Controls.Add(Me.Label295)
        Me.Panel1.Controls.Add(Me.Label296)
        Me.Panel1.Controls.Add(Me.Label297)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_50)
        Me.Panel1.Location = New System.Drawing.Point(15, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(270, 313)
        Me.Panel1.TabIndex = 51
        '
        'lblAddOnNumber30
        '
        Me.lblAddOnNumber30.AutoSize = True
        Me.lblAddOnNumber30.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber30.Location = New System.Drawing.Point(235, 48)
        Me.lblAddOnNumber30.Name = "lblAddOnNumber30"
        Me.lblAddOnNumber30.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber30.TabIndex = 40
        Me.lblAddOnNumber30.Tag = "8"
        Me.lblAddOnNumber30.Text = "0"
        '
        'Label284
        '
        Me.Label284.Location = New System.Drawing.Point(11, 40)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(56, 28)
        Me.Label284.TabIndex = 38
        Me.Label284.Text = "  ""030"" (30cm  h)"
        '
        'Ex_AddFrame_30
        '
        Me.Ex_AddFrame_30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_30.Image = My.Resources.Resources.Add_On_12
        Me.Ex_AddFrame_30.Location = New System.Drawing.Point(121, 44)
        Me.Ex_AddFrame_30.Name = "Ex_AddFrame_30"
        Me.Ex_AddFrame_30.Size = New System.Drawing.Size(56, 20)
        Me.Ex_AddFrame_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_30.TabIndex = 36
        Me.Ex_AddFrame_30.TabStop = False
        Me.Ex_AddFrame_30.Tag = "8"
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Silver
        Me.Label285.Location = New System.Drawing.Point(0, 75)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(270, 1)
        Me.Label285.TabIndex = 35
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(19, 8)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(38, 13)
        Me.Label286.TabIndex = 34
        Me.Label286.Text = "Height"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(125, 8)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(56, 13)
        Me.Label288.TabIndex = 30
        Me.Label288.Text = "MKPOBW"
        '
        'lblAddOnNumber50
        '
        Me.lblAddOnNumber50.AutoSize = True
        Me.lblAddOnNumber50.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber50.Location = New System.Drawing.Point(235, 98)
        Me.lblAddOnNumber50.Name = "lblAddOnNumber50"
        Me.lblAddOnNumber50.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber50.TabIndex = 28
        Me.lblAddOnNumber50.Tag = "9"
        Me.lblAddOnNumber50.Text = "0"
        '
        'Label293
        '
        Me.Label293.Location = New System.Drawing.Point(11, 90)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(56, 28)
        Me.Label293.TabIndex = 19
        Me.Label293.Text = "  ""050"" (53cm  h)"
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Silver
        Me.Label294.Location = New System.Drawing.Point(70, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(1, 310)
        Me.Label294.TabIndex = 17
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.Silver
        Me.Label295.Location = New System.Drawing.Point(0, 200)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(270, 1)
        Me.Label295.TabIndex = 14
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.Silver
        Me.Label296.Location = New System.Drawing.Point(5, 133)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(270, 1)
        Me.Label296.TabIndex = 13
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.Silver
        Me.Label297.Location = New System.Drawing.Point(0, 30)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(270, 1)
        Me.Label297.TabIndex = 12
        '
        'Ex_AddFrame_50
        '
        Me.Ex_AddFrame_50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_50.Location = New System.Drawing.Point(121, 89)
        Me.Ex_AddFrame_50.Name = "Ex_AddFrame_50"
        Me.Ex_AddFrame_50.Size = New System.Drawing.Size(56, 30)
        Me.Ex_AddFrame_50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_50.TabIndex = 0
        Me.Ex_AddFrame_50.TabStop = False
        Me.Ex_AddFrame_50.Tag = "9"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage32)
        Me.TabControl1.Controls.Add(Me.TabPage33)
        Me.TabControl1.Controls.Add(Me.TabPage34)
        Me.TabControl1.Controls.Add(Me.TabPage37)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage24)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Location = New System.Drawing.Point(899, 46)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(427, 378)
        Me.TabControl1.TabIndex = 193
        '
        'TabPage37
        '
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym6)
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym3)
        Me.TabPage37.Controls.Add(Me.Label179)
        Me.TabPage37.Controls.Add(Me.Label178)
        Me.TabPage37.Controls.Add(Me.Label175)
        Me.TabPage37.Controls.Add(Me.Label174)
        Me.TabPage37.Controls.Add(Me.Label171)
        Me.TabPage37.Controls.Add(Me.Label173)
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym8)
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym5)
        Me.TabPage37.Controls.Add(Me.Ex_DoubleGlazedSym2)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Size = New System.Drawing.Size(419, 352)
        Me.TabPage37.TabIndex = 4
        Me.TabPage37.Text = "MKETDW"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Location = New System.Drawing.Point(35, 320)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(82, 13)
        Me.Label179.TabIndex = 110
        Me.Label179.Text = """080"" (76cm  h)"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(166, 204)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(82, 13)
        Me.Label178.TabIndex = 108
        Me.Label178.Text = """060"" (61cm  h)"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Location = New System.Drawing.Point(166, 104)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(82, 13)
        Me.Label175.TabIndex = 106
        Me.Label175.Text = """040"" (38cm  h)"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(35, 99)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(82, 13)
        Me.Label174.TabIndex = 114
        Me.Label174.Text = """030"" (30cm  h)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(35, 194)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(82, 13)
        Me.Label171.TabIndex = 116
        Me.Label171.Text = """050"" (53cm  h)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(26, 16)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(232, 13)
        Me.Label173.TabIndex = 112
        Me.Label173.Text = "Symmetric Double Glazed Elements (MKETDW)"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Ex_Glazed6)
        Me.TabPage9.Controls.Add(Me.Ex_Glazed3)
        Me.TabPage9.Controls.Add(Me.Label53)
        Me.TabPage9.Controls.Add(Me.Label54)
        Me.TabPage9.Controls.Add(Me.Label55)
        Me.TabPage9.Controls.Add(Me.Label157)
        Me.TabPage9.Controls.Add(Me.Label13)
        Me.TabPage9.Controls.Add(Me.Label12)
        Me.TabPage9.Controls.Add(Me.Ex_Glazed8)
        Me.TabPage9.Controls.Add(Me.Ex_Glazed5)
        Me.TabPage9.Controls.Add(Me.Ex_Glazed2)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(419, 352)
        Me.TabPage9.TabIndex = 5
        Me.TabPage9.Text = "MKETS"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(28, 311)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(82, 13)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = """080"" (76cm  h)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(159, 195)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(82, 13)
        Me.Label54.TabIndex = 57
        Me.Label54.Text = """060"" (61cm  h)"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(159, 95)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(82, 13)
        Me.Label55.TabIndex = 55
        Me.Label55.Text = """040"" (38cm  h)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(28, 185)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = """050"" (53cm  h)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(28, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 13)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = """030"" (30cm  h)"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric6)
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric3)
        Me.TabPage10.Controls.Add(Me.Label153)
        Me.TabPage10.Controls.Add(Me.Label154)
        Me.TabPage10.Controls.Add(Me.Label56)
        Me.TabPage10.Controls.Add(Me.Label156)
        Me.TabPage10.Controls.Add(Me.Label120)
        Me.TabPage10.Controls.Add(Me.Label119)
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric8)
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric5)
        Me.TabPage10.Controls.Add(Me.Ex_GlazedSymmetric2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(419, 352)
        Me.TabPage10.TabIndex = 6
        Me.TabPage10.Text = "MKETW"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(159, 210)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(82, 13)
        Me.Label153.TabIndex = 63
        Me.Label153.Text = """060"" (61cm  h)"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Location = New System.Drawing.Point(159, 110)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(82, 13)
        Me.Label154.TabIndex = 61
        Me.Label154.Text = """040"" (38cm  h)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(28, 326)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(82, 13)
        Me.Label56.TabIndex = 65
        Me.Label56.Text = """080"" (76cm  h)"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Location = New System.Drawing.Point(42, 22)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(187, 13)
        Me.Label156.TabIndex = 67
        Me.Label156.Text = "Symmetric Glazed Elements (MKETW)"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Location = New System.Drawing.Point(28, 200)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(82, 13)
        Me.Label120.TabIndex = 71
        Me.Label120.Text = """050"" (53cm  h)"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Location = New System.Drawing.Point(28, 105)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(82, 13)
        Me.Label119.TabIndex = 69
        Me.Label119.Text = """030"" (30cm  h)"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label50)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleArchGlazed24)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleArchGlazed15)
        Me.TabPage12.Controls.Add(Me.Label62)
        Me.TabPage12.Controls.Add(Me.Label75)
        Me.TabPage12.Controls.Add(Me.Label63)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleArchGlazed30)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(419, 352)
        Me.TabPage12.TabIndex = 7
        Me.TabPage12.Text = "MKEGDS"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric15)
        Me.TabPage24.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric24)
        Me.TabPage24.Controls.Add(Me.Label61)
        Me.TabPage24.Controls.Add(Me.Label52)
        Me.TabPage24.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric30)
        Me.TabPage24.Controls.Add(Me.Label47)
        Me.TabPage24.Controls.Add(Me.Label51)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(419, 352)
        Me.TabPage24.TabIndex = 8
        Me.TabPage24.Text = "MKEGDW"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.Ex_ArchGlazed24)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.Ex_ArchGlazed15)
        Me.TabPage6.Controls.Add(Me.Ex_ArchGlazed30)
        Me.TabPage6.Controls.Add(Me.Label46)
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(419, 352)
        Me.TabPage6.TabIndex = 9
        Me.TabPage6.Text = "MKEGS"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(62, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(195, 13)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "Architectural Glazed Elements (MKEGS)"
        '
        'Ex_ArchGlazed24
        '
        Me.Ex_ArchGlazed24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed24.Image = CType(resources.GetObject("Ex_ArchGlazed24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed24.Location = New System.Drawing.Point(36, 125)
        Me.Ex_ArchGlazed24.Name = "Ex_ArchGlazed24"
        Me.Ex_ArchGlazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazed24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed24.TabIndex = 56
        Me.Ex_ArchGlazed24.TabStop = False
        Me.Ex_ArchGlazed24.Tag = "6"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(52, 317)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(82, 13)
        Me.Label41.TabIndex = 59
        Me.Label41.Text = """080"" (76cm  h)"
        '
        'Ex_ArchGlazed15
        '
        Me.Ex_ArchGlazed15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed15.Image = CType(resources.GetObject("Ex_ArchGlazed15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed15.Location = New System.Drawing.Point(36, 56)
        Me.Ex_ArchGlazed15.Name = "Ex_ArchGlazed15"
        Me.Ex_ArchGlazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazed15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed15.TabIndex = 54
        Me.Ex_ArchGlazed15.TabStop = False
        Me.Ex_ArchGlazed15.Tag = "3"
        '
        'Ex_ArchGlazed30
        '
        Me.Ex_ArchGlazed30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed30.Image = CType(resources.GetObject("Ex_ArchGlazed30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed30.Location = New System.Drawing.Point(36, 222)
        Me.Ex_ArchGlazed30.Name = "Ex_ArchGlazed30"
        Me.Ex_ArchGlazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazed30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed30.TabIndex = 58
        Me.Ex_ArchGlazed30.TabStop = False
        Me.Ex_ArchGlazed30.Tag = "8"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(52, 101)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(82, 13)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = """040"" (38cm  h)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(52, 201)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(82, 13)
        Me.Label42.TabIndex = 57
        Me.Label42.Text = """060"" (61cm  h)"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Label40)
        Me.TabPage17.Controls.Add(Me.Label33)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric30)
        Me.TabPage17.Controls.Add(Me.Label38)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric15)
        Me.TabPage17.Controls.Add(Me.Ex_ArchGlazedSymmetric24)
        Me.TabPage17.Controls.Add(Me.Label39)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(419, 352)
        Me.TabPage17.TabIndex = 10
        Me.TabPage17.Text = "MKEGW"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(47, 110)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(82, 13)
        Me.Label40.TabIndex = 61
        Me.Label40.Text = """040"" (38cm  h)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(29, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(250, 13)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "Symmetric Architectural Glazed Elements (MKEGW)"
        '
        'Ex_ArchGlazedSymmetric30
        '
        Me.Ex_ArchGlazedSymmetric30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric30.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric30.Location = New System.Drawing.Point(31, 230)
        Me.Ex_ArchGlazedSymmetric30.Name = "Ex_ArchGlazedSymmetric30"
        Me.Ex_ArchGlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric30.TabIndex = 64
        Me.Ex_ArchGlazedSymmetric30.TabStop = False
        Me.Ex_ArchGlazedSymmetric30.Tag = "8"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(47, 325)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(82, 13)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = """080"" (76cm  h)"
        '
        'Ex_ArchGlazedSymmetric15
        '
        Me.Ex_ArchGlazedSymmetric15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric15.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric15.Location = New System.Drawing.Point(31, 64)
        Me.Ex_ArchGlazedSymmetric15.Name = "Ex_ArchGlazedSymmetric15"
        Me.Ex_ArchGlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazedSymmetric15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric15.TabIndex = 60
        Me.Ex_ArchGlazedSymmetric15.TabStop = False
        Me.Ex_ArchGlazedSymmetric15.Tag = "3"
        '
        'Ex_ArchGlazedSymmetric24
        '
        Me.Ex_ArchGlazedSymmetric24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric24.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric24.Location = New System.Drawing.Point(31, 133)
        Me.Ex_ArchGlazedSymmetric24.Name = "Ex_ArchGlazedSymmetric24"
        Me.Ex_ArchGlazedSymmetric24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazedSymmetric24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric24.TabIndex = 62
        Me.Ex_ArchGlazedSymmetric24.TabStop = False
        Me.Ex_ArchGlazedSymmetric24.Tag = "6"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(47, 209)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(82, 13)
        Me.Label39.TabIndex = 63
        Me.Label39.Text = """060"" (61cm  h)"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Tag = "Select"
        Me.ToolStripButton6.ToolTipText = "Select all panel types"
        '
        'pnlProperty
        '
        Me.pnlProperty.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlProperty.Controls.Add(Me.cboTypes)
        Me.pnlProperty.Controls.Add(Me.txtPanelTypeDescription)
        Me.pnlProperty.Controls.Add(Me.lstTypesList)
        Me.pnlProperty.Controls.Add(Me.PropertyGrid)
        Me.pnlProperty.Controls.Add(Me.lblProperty)
        Me.pnlProperty.Controls.Add(Me.Label32)
        Me.pnlProperty.Controls.Add(Me.tlbPanelType)
        Me.pnlProperty.Controls.Add(Me.Label34)
        Me.pnlProperty.Location = New System.Drawing.Point(727, 0)
        Me.pnlProperty.Name = "pnlProperty"
        Me.pnlProperty.Size = New System.Drawing.Size(154, 433)
        Me.pnlProperty.TabIndex = 87
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(1, 17)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(148, 21)
        Me.cboTypes.TabIndex = 1
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 54)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(148, 20)
        Me.txtPanelTypeDescription.TabIndex = 6
        '
        'lstTypesList
        '
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.HorizontalScrollbar = True
        Me.lstTypesList.Location = New System.Drawing.Point(2, 99)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(148, 197)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        '
        'PropertyGrid
        '
        Me.PropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid.HelpVisible = False
        Me.PropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertyGrid.Location = New System.Drawing.Point(2, 314)
        Me.PropertyGrid.Name = "PropertyGrid"
        Me.PropertyGrid.PropertySort = System.Windows.Forms.PropertySort.Categorized
    End Sub
End Class
