Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Ex_BaseFrame_S_1.TabStop = False
        Ex_BaseFrame_S_1.Tag = "1"
        Ex_BaseFrame_S_2.Image = CType(resources.GetObject("Ex_BaseFrame_S_2.Image"), System.Drawing.Image)
        Ex_BaseFrame_S_2.Location = New System.Drawing.Point(144, 64)
        Ex_BaseFrame_S_2.Name = "Ex_BaseFrame_S_2"
        Ex_BaseFrame_S_2.Size = New System.Drawing.Size(56, 79)
        Ex_BaseFrame_S_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_BaseFrame_S_2.TabIndex = 88
        Ex_BaseFrame_S_2.TabStop = False
        Ex_BaseFrame_S_2.Tag = "2"
        Label160.BackColor = System.Drawing.Color.Transparent
        Label160.Cursor = System.Windows.Forms.Cursors.Default
        Label160.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label160.ForeColor = System.Drawing.SystemColors.ControlText
        Label160.Location = New System.Drawing.Point(145, 292)
        Label160.Name = "Label160"
        Label160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label160.Size = New System.Drawing.Size(55, 29)
        Label160.TabIndex = 87
        Label160.Text = "183cm H (18)"
        Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label161.BackColor = System.Drawing.Color.Transparent
        Label161.Cursor = System.Windows.Forms.Cursors.Default
        Label161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label161.ForeColor = System.Drawing.SystemColors.ControlText
        Label161.Location = New System.Drawing.Point(84, 292)
        Label161.Name = "Label161"
        Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label161.Size = New System.Drawing.Size(52, 29)
        Label161.TabIndex = 86
        Label161.Text = "168cm H (17)"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label162.BackColor = System.Drawing.Color.Transparent
        Label162.Cursor = System.Windows.Forms.Cursors.Default
        Label162.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label162.ForeColor = System.Drawing.SystemColors.ControlText
        Label162.Location = New System.Drawing.Point(84, 145)
        Label162.Name = "Label162"
        Label162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label162.Size = New System.Drawing.Size(55, 29)
        Label162.TabIndex = 85
        Label162.Text = "107cm H (11)"
        Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label163.BackColor = System.Drawing.Color.Transparent
        Label163.Cursor = System.Windows.Forms.Cursors.Default
        Label163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.ForeColor = System.Drawing.SystemColors.ControlText
        Label163.Location = New System.Drawing.Point(145, 145)
        Label163.Name = "Label163"
        Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label163.Size = New System.Drawing.Size(52, 29)
        Label163.TabIndex = 84
        Label163.Text = "130cm H (13)"
        Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label164.BackColor = System.Drawing.Color.Transparent
        Label164.Cursor = System.Windows.Forms.Cursors.Default
        Label164.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.ForeColor = System.Drawing.SystemColors.ControlText
        Label164.Location = New System.Drawing.Point(23, 292)
        Label164.Name = "Label164"
        Label164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label164.Size = New System.Drawing.Size(55, 29)
        Label164.TabIndex = 83
        Label164.Text = "152cm H (15)"
        Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label165.BackColor = System.Drawing.Color.Transparent
        Label165.Cursor = System.Windows.Forms.Cursors.Default
        Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label165.ForeColor = System.Drawing.SystemColors.ControlText
        Label165.Location = New System.Drawing.Point(23, 145)
        Label165.Name = "Label165"
        Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label165.Size = New System.Drawing.Size(55, 29)
        Label165.TabIndex = 82
        Label165.Text = "91cm H (09)"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tbPower.BackColor = System.Drawing.Color.White
        tbPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbPower.Controls.Add(Me.PanelOptions1)
        tbPower.Controls.Add(Me.Label108)
        tbPower.Controls.Add(Me.Label95)
        tbPower.Controls.Add(Me.Ex_BaseFrame_P_3)
        tbPower.Controls.Add(Me.Ex_BaseFrame_P_4)
        tbPower.Controls.Add(Me.Ex_BaseFrame_P_5)
        tbPower.Controls.Add(Me.Ex_BaseFrame_P_6)
        tbPower.Controls.Add(Me.Ex_BaseFrame_P_0)
        tbPower.Controls.Add(Me.Ex_BaseFrame_P_1)
        tbPower.Controls.Add(Me.Ex_BaseFrame_P_2)
        tbPower.Controls.Add(Me._lblComm_21)
        tbPower.Controls.Add(Me._lblComm_20)
        tbPower.Controls.Add(Me._lblComm_17)
        tbPower.Controls.Add(Me._lblComm_18)
        tbPower.Controls.Add(Me._lblComm_19)
        tbPower.Controls.Add(Me._lblComm_3)
        tbPower.Location = New System.Drawing.Point(4, 22)
        tbPower.Name = "tbPower"
        tbPower.Padding = New System.Windows.Forms.Padding(3)
        tbPower.Size = New System.Drawing.Size(284, 359)
        tbPower.TabIndex = 0
        tbPower.Text = "MPE"
        PanelOptions1.Image = CType(resources.GetObject("PanelOptions1.Image"), System.Drawing.Image)
        PanelOptions1.Location = New System.Drawing.Point(266, 0)
        PanelOptions1.Name = "PanelOptions1"
        PanelOptions1.Size = New System.Drawing.Size(17, 16)
        PanelOptions1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        PanelOptions1.TabIndex = 56
        PanelOptions1.TabStop = False
        PanelOptions1.Tag = "1"
        PanelOptions1.Visible = False
        Label108.AutoSize = True
        Label108.BackColor = System.Drawing.Color.Transparent
        Label108.Cursor = System.Windows.Forms.Cursors.Default
        Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Label108.Location = New System.Drawing.Point(92, 26)
        Label108.Name = "Label108"
        Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label108.Size = New System.Drawing.Size(98, 14)
        Label108.TabIndex = 81
        Label108.Text = "MPE - Power Panel"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label95.BackColor = System.Drawing.Color.Transparent
        Label95.Cursor = System.Windows.Forms.Cursors.Default
        Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Label95.Location = New System.Drawing.Point(203, 292)
        Label95.Name = "Label95"
        Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label95.Size = New System.Drawing.Size(55, 29)
        Label95.TabIndex = 64
        Label95.Text = "206cm H (21)"
        Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_BaseFrame_P_3.Location = New System.Drawing.Point(22, 199)
        Ex_BaseFrame_P_3.Name = "Ex_BaseFrame_P_3"
        Ex_BaseFrame_P_3.Size = New System.Drawing.Size(56, 93)
        Ex_BaseFrame_P_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_3.TabIndex = 63
        Ex_BaseFrame_P_3.TabStop = False
        Ex_BaseFrame_P_3.Tag = "3"
        Ex_BaseFrame_P_4.Location = New System.Drawing.Point(83, 190)
        Ex_BaseFrame_P_4.Name = "Ex_BaseFrame_P_4"
        Ex_BaseFrame_P_4.Size = New System.Drawing.Size(56, 102)
        Ex_BaseFrame_P_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_4.TabIndex = 62
        Ex_BaseFrame_P_4.TabStop = False
        Ex_BaseFrame_P_4.Tag = "4"
        Ex_BaseFrame_P_5.Location = New System.Drawing.Point(144, 182)
        Ex_BaseFrame_P_5.Name = "Ex_BaseFrame_P_5"
        Ex_BaseFrame_P_5.Size = New System.Drawing.Size(56, 110)
        Ex_BaseFrame_P_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_5.TabIndex = 61
        Ex_BaseFrame_P_5.TabStop = False
        Ex_BaseFrame_P_5.Tag = "5"
        Ex_BaseFrame_P_6.Location = New System.Drawing.Point(205, 168)
        Ex_BaseFrame_P_6.Name = "Ex_BaseFrame_P_6"
        Ex_BaseFrame_P_6.Size = New System.Drawing.Size(56, 124)
        Ex_BaseFrame_P_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_6.TabIndex = 60
        Ex_BaseFrame_P_6.TabStop = False
        Ex_BaseFrame_P_6.Tag = "6"
        Ex_BaseFrame_P_0.Location = New System.Drawing.Point(22, 87)
        Ex_BaseFrame_P_0.Name = "Ex_BaseFrame_P_0"
        Ex_BaseFrame_P_0.Size = New System.Drawing.Size(56, 56)
        Ex_BaseFrame_P_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_0.TabIndex = 59
        Ex_BaseFrame_P_0.TabStop = False
        Ex_BaseFrame_P_0.Tag = "0"
        Ex_BaseFrame_P_1.Location = New System.Drawing.Point(83, 78)
        Ex_BaseFrame_P_1.Name = "Ex_BaseFrame_P_1"
        Ex_BaseFrame_P_1.Size = New System.Drawing.Size(56, 65)
        Ex_BaseFrame_P_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_1.TabIndex = 58
        Ex_BaseFrame_P_1.TabStop = False
        Ex_BaseFrame_P_1.Tag = "1"
        Ex_BaseFrame_P_2.Location = New System.Drawing.Point(144, 64)
        Ex_BaseFrame_P_2.Name = "Ex_BaseFrame_P_2"
        Ex_BaseFrame_P_2.Size = New System.Drawing.Size(56, 79)
        Ex_BaseFrame_P_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_2.TabIndex = 57
        Ex_BaseFrame_P_2.TabStop = False
        Ex_BaseFrame_P_2.Tag = "2"
        _lblComm_21.BackColor = System.Drawing.Color.Transparent
        _lblComm_21.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_21.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_21.Location = New System.Drawing.Point(145, 292)
        _lblComm_21.Name = "_lblComm_21"
        _lblComm_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_21.Size = New System.Drawing.Size(55, 29)
        _lblComm_21.TabIndex = 47
        _lblComm_21.Text = "183cm H (18)"
        _lblComm_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        _lblComm_20.BackColor = System.Drawing.Color.Transparent
        _lblComm_20.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_20.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_20.Location = New System.Drawing.Point(84, 292)
        _lblComm_20.Name = "_lblComm_20"
        _lblComm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_20.Size = New System.Drawing.Size(52, 29)
        _lblComm_20.TabIndex = 46
        _lblComm_20.Text = "168cm H (17)"
        _lblComm_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        _lblComm_17.BackColor = System.Drawing.Color.Transparent
        _lblComm_17.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_17.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_17.Location = New System.Drawing.Point(84, 145)
        _lblComm_17.Name = "_lblComm_17"
        _lblComm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_17.Size = New System.Drawing.Size(55, 29)
        _lblComm_17.TabIndex = 45
        _lblComm_17.Text = "107cm H (11)"
        _lblComm_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        _lblComm_18.BackColor = System.Drawing.Color.Transparent
        _lblComm_18.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_18.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_18.Location = New System.Drawing.Point(145, 145)
        _lblComm_18.Name = "_lblComm_18"
        _lblComm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_18.Size = New System.Drawing.Size(52, 29)
        _lblComm_18.TabIndex = 44
        _lblComm_18.Text = "130cm H (13)"
        _lblComm_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        _lblComm_19.BackColor = System.Drawing.Color.Transparent
        _lblComm_19.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_19.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_19.Location = New System.Drawing.Point(23, 292)
        _lblComm_19.Name = "_lblComm_19"
        _lblComm_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_19.Size = New System.Drawing.Size(55, 29)
        _lblComm_19.TabIndex = 43
        _lblComm_19.Text = "152cm H (15)"
        _lblComm_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        _lblComm_3.BackColor = System.Drawing.Color.Transparent
        _lblComm_3.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_3.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_3.Location = New System.Drawing.Point(23, 145)
        _lblComm_3.Name = "_lblComm_3"
        _lblComm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_3.Size = New System.Drawing.Size(55, 29)
        _lblComm_3.TabIndex = 42
        _lblComm_3.Text = "91cm H (09)"
        _lblComm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tbModular.BackColor = System.Drawing.Color.White
        tbModular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbModular.Controls.Add(Me.Paneloptions3)
        tbModular.Controls.Add(Me.Label106)
        tbModular.Controls.Add(Me.Label96)
        tbModular.Controls.Add(Me.Ex_BaseFrame_MP_4)
        tbModular.Controls.Add(Me.Ex_BaseFrame_MP_6)
        tbModular.Controls.Add(Me.Ex_BaseFrame_MP_0)
        tbModular.Controls.Add(Me.Ex_BaseFrame_MP_2)
        tbModular.Controls.Add(Me.Label100)
        tbModular.Controls.Add(Me.Label101)
        tbModular.Controls.Add(Me.Label103)
        tbModular.Location = New System.Drawing.Point(4, 22)
        tbModular.Name = "tbModular"
        tbModular.Size = New System.Drawing.Size(284, 359)
        tbModular.TabIndex = 1
        tbModular.Text = "MPM"
        Paneloptions3.Image = CType(resources.GetObject("Paneloptions3.Image"), System.Drawing.Image)
        Paneloptions3.Location = New System.Drawing.Point(266, 0)
        Paneloptions3.Name = "Paneloptions3"
        Paneloptions3.Size = New System.Drawing.Size(17, 16)
        Paneloptions3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Paneloptions3.TabIndex = 79
        Paneloptions3.TabStop = False
        Paneloptions3.Tag = "3"
        Paneloptions3.Visible = False
        Label106.AutoSize = True
        Label106.BackColor = System.Drawing.Color.Transparent
        Label106.Cursor = System.Windows.Forms.Cursors.Default
        Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Label106.Location = New System.Drawing.Point(71, 26)
        Label106.Name = "Label106"
        Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label106.Size = New System.Drawing.Size(141, 14)
        Label106.TabIndex = 80
        Label106.Text = "MPM - Modular Power Panel"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label96.BackColor = System.Drawing.Color.Transparent
        Label96.Cursor = System.Windows.Forms.Cursors.Default
        Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Label96.Location = New System.Drawing.Point(203, 222)
        Label96.Name = "Label96"
        Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label96.Size = New System.Drawing.Size(55, 29)
        Label96.TabIndex = 78
        Label96.Text = "206cm H (21)"
        Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_BaseFrame_MP_4.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_MP_4.Location = New System.Drawing.Point(144, 118)
        Ex_BaseFrame_MP_4.Name = "Ex_BaseFrame_MP_4"
        Ex_BaseFrame_MP_4.Size = New System.Drawing.Size(56, 102)
        Ex_BaseFrame_MP_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_MP_4.TabIndex = 76
        Ex_BaseFrame_MP_4.TabStop = False
        Ex_BaseFrame_MP_4.Tag = "4"
        Ex_BaseFrame_MP_6.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_MP_6.Location = New System.Drawing.Point(205, 96)
        Ex_BaseFrame_MP_6.Name = "Ex_BaseFrame_MP_6"
        Ex_BaseFrame_MP_6.Size = New System.Drawing.Size(56, 124)
        Ex_BaseFrame_MP_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_MP_6.TabIndex = 74
        Ex_BaseFrame_MP_6.TabStop = False
        Ex_BaseFrame_MP_6.Tag = "6"
        Ex_BaseFrame_MP_0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_MP_0.Location = New System.Drawing.Point(22, 164)
        Ex_BaseFrame_MP_0.Name = "Ex_BaseFrame_MP_0"
        Ex_BaseFrame_MP_0.Size = New System.Drawing.Size(56, 56)
        Ex_BaseFrame_MP_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_MP_0.TabIndex = 73
        Ex_BaseFrame_MP_0.TabStop = False
        Ex_BaseFrame_MP_0.Tag = "0"
        Ex_BaseFrame_MP_2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_MP_2.Location = New System.Drawing.Point(83, 141)
        Ex_BaseFrame_MP_2.Name = "Ex_BaseFrame_MP_2"
        Ex_BaseFrame_MP_2.Size = New System.Drawing.Size(56, 79)
        Ex_BaseFrame_MP_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_MP_2.TabIndex = 71
        Ex_BaseFrame_MP_2.TabStop = False
        Ex_BaseFrame_MP_2.Tag = "2"
        Label100.BackColor = System.Drawing.Color.Transparent
        Label100.Cursor = System.Windows.Forms.Cursors.Default
        Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Label100.Location = New System.Drawing.Point(84, 222)
        Label100.Name = "Label100"
        Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label100.Size = New System.Drawing.Size(55, 29)
        Label100.TabIndex = 68
        Label100.Text = "130cm H (13)"
        Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label101.BackColor = System.Drawing.Color.Transparent
        Label101.Cursor = System.Windows.Forms.Cursors.Default
        Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Label101.Location = New System.Drawing.Point(145, 222)
        Label101.Name = "Label101"
        Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label101.Size = New System.Drawing.Size(52, 29)
        Label101.TabIndex = 67
        Label101.Text = "168cm H (17)"
        Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label103.BackColor = System.Drawing.Color.Transparent
        Label103.Cursor = System.Windows.Forms.Cursors.Default
        Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Label103.Location = New System.Drawing.Point(23, 222)
        Label103.Name = "Label103"
        Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label103.Size = New System.Drawing.Size(55, 29)
        Label103.TabIndex = 65
        Label103.Text = "91cm H (09)"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tbSuper.BackColor = System.Drawing.Color.White
        tbSuper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbSuper.Controls.Add(Me.Paneloptions0)
        tbSuper.Controls.Add(Me.Label97)
        tbSuper.Controls.Add(Me.Label102)
        tbSuper.Controls.Add(Me.Ex_BaseFrame_X_4)
        tbSuper.Controls.Add(Me.Ex_BaseFrame_X_6)
        tbSuper.Controls.Add(Me.Ex_BaseFrame_X_0)
        tbSuper.Controls.Add(Me.Ex_BaseFrame_X_2)
        tbSuper.Controls.Add(Me.Label104)
        tbSuper.Controls.Add(Me.Label105)
        tbSuper.Controls.Add(Me.Label107)
        tbSuper.Location = New System.Drawing.Point(4, 22)
        tbSuper.Name = "tbSuper"
        tbSuper.Size = New System.Drawing.Size(284, 359)
        tbSuper.TabIndex = 2
        tbSuper.Text = "MPX"
        Paneloptions0.Image = CType(resources.GetObject("Paneloptions0.Image"), System.Drawing.Image)
        Paneloptions0.Location = New System.Drawing.Point(266, 0)
        Paneloptions0.Name = "Paneloptions0"
        Paneloptions0.Size = New System.Drawing.Size(17, 16)
        Paneloptions0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Paneloptions0.TabIndex = 89
        Paneloptions0.TabStop = False
        Paneloptions0.Tag = "0"
        Paneloptions0.Visible = False
        Label97.AutoSize = True
        Label97.BackColor = System.Drawing.Color.Transparent
        Label97.Cursor = System.Windows.Forms.Cursors.Default
        Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Label97.Location = New System.Drawing.Point(93, 26)
        Label97.Name = "Label97"
        Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label97.Size = New System.Drawing.Size(96, 14)
        Label97.TabIndex = 90
        Label97.Text = "MPX - Super Panel"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label102.BackColor = System.Drawing.Color.Transparent
        Label102.Cursor = System.Windows.Forms.Cursors.Default
        Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Label102.Location = New System.Drawing.Point(203, 222)
        Label102.Name = "Label102"
        Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label102.Size = New System.Drawing.Size(55, 29)
        Label102.TabIndex = 88
        Label102.Text = "206cm H (21)"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_BaseFrame_X_4.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_X_4.Location = New System.Drawing.Point(144, 118)
        Ex_BaseFrame_X_4.Name = "Ex_BaseFrame_X_4"
        Ex_BaseFrame_X_4.Size = New System.Drawing.Size(56, 102)
        Ex_BaseFrame_X_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_X_4.TabIndex = 87
        Ex_BaseFrame_X_4.TabStop = False
        Ex_BaseFrame_X_4.Tag = "4"
        Ex_BaseFrame_X_6.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_X_6.Location = New System.Drawing.Point(205, 96)
        Ex_BaseFrame_X_6.Name = "Ex_BaseFrame_X_6"
        Ex_BaseFrame_X_6.Size = New System.Drawing.Size(56, 124)
        Ex_BaseFrame_X_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_X_6.TabIndex = 86
        Ex_BaseFrame_X_6.TabStop = False
        Ex_BaseFrame_X_6.Tag = "6"
        Ex_BaseFrame_X_0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_X_0.Location = New System.Drawing.Point(22, 164)
        Ex_BaseFrame_X_0.Name = "Ex_BaseFrame_X_0"
        Ex_BaseFrame_X_0.Size = New System.Drawing.Size(56, 56)
        Ex_BaseFrame_X_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_X_0.TabIndex = 85
        Ex_BaseFrame_X_0.TabStop = False
        Ex_BaseFrame_X_0.Tag = "0"
        Ex_BaseFrame_X_2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_X_2.Location = New System.Drawing.Point(83, 141)
        Ex_BaseFrame_X_2.Name = "Ex_BaseFrame_X_2"
        Ex_BaseFrame_X_2.Size = New System.Drawing.Size(56, 79)
        Ex_BaseFrame_X_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_X_2.TabIndex = 84
        Ex_BaseFrame_X_2.TabStop = False
        Ex_BaseFrame_X_2.Tag = "2"
        Label104.BackColor = System.Drawing.Color.Transparent
        Label104.Cursor = System.Windows.Forms.Cursors.Default
        Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Label104.Location = New System.Drawing.Point(84, 222)
        Label104.Name = "Label104"
        Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label104.Size = New System.Drawing.Size(55, 29)
        Label104.TabIndex = 83
        Label104.Text = "130cm H (13)"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label105.BackColor = System.Drawing.Color.Transparent
        Label105.Cursor = System.Windows.Forms.Cursors.Default
        Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Label105.Location = New System.Drawing.Point(145, 222)
        Label105.Name = "Label105"
        Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label105.Size = New System.Drawing.Size(52, 29)
        Label105.TabIndex = 82
        Label105.Text = "168cm H (17)"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label107.BackColor = System.Drawing.Color.Transparent
        Label107.Cursor = System.Windows.Forms.Cursors.Default
        Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Label107.Location = New System.Drawing.Point(23, 222)
        Label107.Name = "Label107"
        Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label107.Size = New System.Drawing.Size(55, 29)
        Label107.TabIndex = 81
        Label107.Text = "91cm H (09)"
        Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Tab_Page12.Controls.Add(Me.TabPage6)
        Tab_Page12.Controls.Add(Me.TabPage7)
        Tab_Page12.Controls.Add(Me.TabPage17)
        Tab_Page12.Location = New System.Drawing.Point(378, 62)
        Tab_Page12.Name = "Tab_Page12"
        Tab_Page12.Padding = New System.Drawing.Point(5, 3)
        Tab_Page12.SelectedIndex = 0
        Tab_Page12.Size = New System.Drawing.Size(292, 385)
        Tab_Page12.TabIndex = 48
        Tab_Page12.TabStop = False
        Tab_Page12.Tag = "12"
        TabPage6.AutoScroll = True
        TabPage6.BackColor = System.Drawing.Color.White
        TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage6.Controls.Add(Me.Ex_AccessDoor_ADH)
        TabPage6.Controls.Add(Me.Ex_AccessDoor__AD)
        TabPage6.Controls.Add(Me.Label93)
        TabPage6.Controls.Add(Me.Label113)
        TabPage6.Location = New System.Drawing.Point(4, 22)
        TabPage6.Name = "TabPage6"
        TabPage6.Padding = New System.Windows.Forms.Padding(3)
        TabPage6.Size = New System.Drawing.Size(284, 359)
        TabPage6.TabIndex = 0
        TabPage6.Text = "Access Door"
        Label93.AutoSize = True
        Label93.BackColor = System.Drawing.Color.Transparent
        Label93.Location = New System.Drawing.Point(15, 143)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(132, 13)
        Label93.TabIndex = 43
        Label93.Text = "Split Access Door (MADH)"
        Label113.AutoSize = True
        Label113.BackColor = System.Drawing.Color.Transparent
        Label113.Location = New System.Drawing.Point(14, 36)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(101, 13)
        Label113.TabIndex = 42
        Label113.Text = "Access Door (MAD)"
        TabPage7.BackColor = System.Drawing.Color.White
        TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage7.Controls.Add(Me.Ex_AccessDoor_APC)
        TabPage7.Controls.Add(Me.Ex_AccessDoor_AEC)
        TabPage7.Controls.Add(Me.Ex_AccessDoor_APD)
        TabPage7.Controls.Add(Me.Ex_AccessDoor_AED)
        TabPage7.Controls.Add(Me.Label114)
        TabPage7.Controls.Add(Me.Label80)
        TabPage7.Controls.Add(Me.Label81)
        TabPage7.Controls.Add(Me.Label92)
        TabPage7.Controls.Add(Me.Label112)
        TabPage7.Controls.Add(Me.Label47)
        TabPage7.Controls.Add(Me.Label90)
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Size = New System.Drawing.Size(284, 359)
        TabPage7.TabIndex = 1
        TabPage7.Text = "Architectural  Access Door"
        Label114.AutoSize = True
        Label114.BackColor = System.Drawing.Color.Transparent
        Label114.Location = New System.Drawing.Point(76, 9)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(130, 13)
        Label114.TabIndex = 47
        Label114.Text = "Architectural Access Door"
        Label80.AutoSize = True
        Label80.BackColor = System.Drawing.Color.Transparent
        Label80.Location = New System.Drawing.Point(14, 143)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(109, 13)
        Label80.TabIndex = 46
        Label80.Text = "Perforated (MPADP_)"
        Label81.AutoSize = True
        Label81.BackColor = System.Drawing.Color.Transparent
        Label81.Location = New System.Drawing.Point(158, 187)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(86, 13)
        Label81.TabIndex = 43
        Label81.Text = "Circle (MPADP2)"
        Label92.AutoSize = True
        Label92.BackColor = System.Drawing.Color.Transparent
        Label92.Location = New System.Drawing.Point(159, 77)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(86, 13)
        Label92.TabIndex = 45
        Label92.Text = "Circle (MPADE2)"
        Label112.AutoSize = True
        Label112.BackColor = System.Drawing.Color.Transparent
        Label112.Location = New System.Drawing.Point(14, 36)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(106, 13)
        Label112.TabIndex = 41
        Label112.Text = "Embossed(MPADE_)"
        Label47.AutoSize = True
        Label47.BackColor = System.Drawing.Color.Transparent
        Label47.Location = New System.Drawing.Point(33, 185)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(77, 13)
        Label47.TabIndex = 32
        Label47.Text = "Dot (MPADP1)"
        Label90.AutoSize = True
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Location = New System.Drawing.Point(33, 77)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(77, 13)
        Label90.TabIndex = 36
        Label90.Text = "Dot (MPADE1)"
        TabPage17.BackColor = System.Drawing.Color.White
        TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage17.Controls.Add(Me.Ex_CableModule)
        TabPage17.Controls.Add(Me.Label116)
        TabPage17.Controls.Add(Me.Label46)
        TabPage17.Location = New System.Drawing.Point(4, 22)
        TabPage17.Name = "TabPage17"
        TabPage17.Size = New System.Drawing.Size(284, 359)
        TabPage17.TabIndex = 2
        TabPage17.Text = "Cable Module"
        Label116.AutoSize = True
        Label116.BackColor = System.Drawing.Color.Transparent
        Label116.Location = New System.Drawing.Point(59, 9)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(164, 13)
        Label116.TabIndex = 33
        Label116.Text = "Cable Module Element (EPEM01)"
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.Color.Transparent
        Label46.Location = New System.Drawing.Point(47, 70)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(59, 13)
        Label46.TabIndex = 32
        Label46.Text = "8cm H (01)"
        Tab_Page11.Controls.Add(Me.TabPage19)
        Tab_Page11.Controls.Add(Me.TabPage16)
        Tab_Page11.Controls.Add(Me.TabPage20)
        Tab_Page11.Controls.Add(Me.TabPage22)
        Tab_Page11.Location = New System.Drawing.Point(378, 62)
        Tab_Page11.Name = "Tab_Page11"
        Tab_Page11.Padding = New System.Drawing.Point(14, 3)
        Tab_Page11.SelectedIndex = 0
        Tab_Page11.Size = New System.Drawing.Size(292, 385)
        Tab_Page11.TabIndex = 53
        Tab_Page11.TabStop = False
        Tab_Page11.Tag = "11"
        TabPage19.AutoScroll = True
        TabPage19.AutoScrollMargin = New System.Drawing.Size(12, 0)
        TabPage19.BackColor = System.Drawing.Color.White
        TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage19.Controls.Add(Me.Label77)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered7)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered4)
        TabPage19.Controls.Add(Me.Label56)
        TabPage19.Controls.Add(Me.Label85)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered6)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered9)
        TabPage19.Controls.Add(Me.Label75)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered5)
        TabPage19.Controls.Add(Me.Label78)
        TabPage19.Controls.Add(Me.Label63)
        TabPage19.Controls.Add(Me.Label76)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered11)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered8)
        TabPage19.Controls.Add(Me.Label148)
        TabPage19.Controls.Add(Me.Label79)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered10)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered13)
        TabPage19.Controls.Add(Me.Label125)
        TabPage19.Controls.Add(Me.Label126)
        TabPage19.Controls.Add(Me.Ex_Glazed_Centered12)
        TabPage19.Location = New System.Drawing.Point(4, 22)
        TabPage19.Name = "TabPage19"
        TabPage19.Padding = New System.Windows.Forms.Padding(3)
        TabPage19.Size = New System.Drawing.Size(284, 359)
        TabPage19.TabIndex = 0
        TabPage19.Text = "Centered"
        Label77.AutoSize = True
        Label77.BackColor = System.Drawing.Color.Transparent
        Label77.Location = New System.Drawing.Point(301, 146)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(65, 13)
        Label77.TabIndex = 117
        Label77.Text = "94cm H (09)"
        Ex_Glazed_Centered7.Image = CType(resources.GetObject("Ex_Glazed_Centered7.Image"), System.Drawing.Image)
        Ex_Glazed_Centered7.Location = New System.Drawing.Point(145, 33)
        Ex_Glazed_Centered7.Name = "Ex_Glazed_Centered7"
        Ex_Glazed_Centered7.Size = New System.Drawing.Size(115, 96)
        Ex_Glazed_Centered7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered7.TabIndex = 104
        Ex_Glazed_Centered7.TabStop = False
        Ex_Glazed_Centered7.Tag = "7"
        Ex_Glazed_Centered4.Image = CType(resources.GetObject("Ex_Glazed_Centered4.Image"), System.Drawing.Image)
        Ex_Glazed_Centered4.Location = New System.Drawing.Point(14, 33)
        Ex_Glazed_Centered4.Name = "Ex_Glazed_Centered4"
        Ex_Glazed_Centered4.Size = New System.Drawing.Size(115, 45)
        Ex_Glazed_Centered4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered4.TabIndex = 31
        Ex_Glazed_Centered4.TabStop = False
        Ex_Glazed_Centered4.Tag = "4"
        Label56.AutoSize = True
        Label56.BackColor = System.Drawing.Color.Transparent
        Label56.Location = New System.Drawing.Point(39, 80)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(65, 13)
        Label56.TabIndex = 32
        Label56.Text = "38cm H (04)"
        Label85.AutoSize = True
        Label85.Location = New System.Drawing.Point(64, 9)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(167, 13)
        Label85.TabIndex = 52
        Label85.Text = "Glazed Element Centered (MPTG)"
        Ex_Glazed_Centered6.Image = CType(resources.GetObject("Ex_Glazed_Centered6.Image"), System.Drawing.Image)
        Ex_Glazed_Centered6.Location = New System.Drawing.Point(14, 245)
        Ex_Glazed_Centered6.Name = "Ex_Glazed_Centered6"
        Ex_Glazed_Centered6.Size = New System.Drawing.Size(115, 72)
        Ex_Glazed_Centered6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered6.TabIndex = 100
        Ex_Glazed_Centered6.TabStop = False
        Ex_Glazed_Centered6.Tag = "6"
        Ex_Glazed_Centered9.Image = CType(resources.GetObject("Ex_Glazed_Centered9.Image"), System.Drawing.Image)
        Ex_Glazed_Centered9.Location = New System.Drawing.Point(276, 33)
        Ex_Glazed_Centered9.Name = "Ex_Glazed_Centered9"
        Ex_Glazed_Centered9.Size = New System.Drawing.Size(115, 111)
        Ex_Glazed_Centered9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered9.TabIndex = 116
        Ex_Glazed_Centered9.TabStop = False
        Ex_Glazed_Centered9.Tag = "9"
        Label75.AutoSize = True
        Label75.BackColor = System.Drawing.Color.Transparent
        Label75.Location = New System.Drawing.Point(39, 321)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(65, 13)
        Label75.TabIndex = 101
        Label75.Text = "61cm H (06)"
        Ex_Glazed_Centered5.Image = CType(resources.GetObject("Ex_Glazed_Centered5.Image"), System.Drawing.Image)
        Ex_Glazed_Centered5.Location = New System.Drawing.Point(14, 130)
        Ex_Glazed_Centered5.Name = "Ex_Glazed_Centered5"
        Ex_Glazed_Centered5.Size = New System.Drawing.Size(115, 60)
        Ex_Glazed_Centered5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered5.TabIndex = 102
        Ex_Glazed_Centered5.TabStop = False
        Ex_Glazed_Centered5.Tag = "5"
        Label78.AutoSize = True
        Label78.BackColor = System.Drawing.Color.Transparent
        Label78.Location = New System.Drawing.Point(429, 159)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(71, 13)
        Label78.TabIndex = 113
        Label78.Text = "107cm H (11)"
        Label63.AutoSize = True
        Label63.BackColor = System.Drawing.Color.Transparent
        Label63.Location = New System.Drawing.Point(39, 193)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(65, 13)
        Label63.TabIndex = 103
        Label63.Text = "53cm H (05)"
        Label76.AutoSize = True
        Label76.BackColor = System.Drawing.Color.Transparent
        Label76.Location = New System.Drawing.Point(170, 132)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(65, 13)
        Label76.TabIndex = 105
        Label76.Text = "79cm H (07)"
        Ex_Glazed_Centered11.Image = CType(resources.GetObject("Ex_Glazed_Centered11.Image"), System.Drawing.Image)
        Ex_Glazed_Centered11.Location = New System.Drawing.Point(407, 33)
        Ex_Glazed_Centered11.Name = "Ex_Glazed_Centered11"
        Ex_Glazed_Centered11.Size = New System.Drawing.Size(115, 126)
        Ex_Glazed_Centered11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered11.TabIndex = 112
        Ex_Glazed_Centered11.TabStop = False
        Ex_Glazed_Centered11.Tag = "11"
        Ex_Glazed_Centered8.Image = CType(resources.GetObject("Ex_Glazed_Centered8.Image"), System.Drawing.Image)
        Ex_Glazed_Centered8.Location = New System.Drawing.Point(145, 227)
        Ex_Glazed_Centered8.Name = "Ex_Glazed_Centered8"
        Ex_Glazed_Centered8.Size = New System.Drawing.Size(115, 90)
        Ex_Glazed_Centered8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Glazed_Centered8.TabIndex = 108
        Ex_Glazed_Centered8.TabStop = False
        Ex_Glazed_Centered8.Tag = "8"
        Label148.AutoSize = True
        Label148.BackColor = System.Drawing.Color.Transparent
        Label148.Location = New System.Drawing.Point(170, 321)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(65, 13)
        Label148.TabIndex = 109
        Label148.Text = "76cm H (08)"
        Label79.AutoSize = True
        Label79.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
