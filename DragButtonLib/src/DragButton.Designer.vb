<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DragButton
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.picOption = New System.Windows.Forms.PictureBox
        Me.lnTop = New System.Windows.Forms.Label
        Me.lnLeft = New System.Windows.Forms.Label
        Me.lnBottom = New System.Windows.Forms.Label
        Me.lnRight = New System.Windows.Forms.Label
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picOption
        '
        Me.picOption.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.picOption.BackColor = System.Drawing.Color.Transparent
        Me.picOption.Location = New System.Drawing.Point(103, 1)
        Me.picOption.Name = "picOption"
        Me.picOption.Size = New System.Drawing.Size(9, 9)
        Me.picOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOption.TabIndex = 28
        Me.picOption.TabStop = False
        '
        'lnTop
        '
        Me.lnTop.BackColor = System.Drawing.Color.White
        Me.lnTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.lnTop.Location = New System.Drawing.Point(1, 0)
        Me.lnTop.Name = "lnTop"
        Me.lnTop.Size = New System.Drawing.Size(113, 1)
        Me.lnTop.TabIndex = 27
        '
        'lnLeft
        '
        Me.lnLeft.BackColor = System.Drawing.Color.White
        Me.lnLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnLeft.Location = New System.Drawing.Point(0, 0)
        Me.lnLeft.Name = "lnLeft"
        Me.lnLeft.Size = New System.Drawing.Size(1, 10)
        Me.lnLeft.TabIndex = 26
        '
        'lnBottom
        '
        Me.lnBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lnBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lnBottom.Location = New System.Drawing.Point(0, 10)
        Me.lnBottom.Name = "lnBottom"
        Me.lnBottom.Size = New System.Drawing.Size(114, 1)
        Me.lnBottom.TabIndex = 25
        '
        'lnRight
        '
        Me.lnRight.BackColor = System.Drawing.Color.Black
        Me.lnRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.lnRight.Location = New System.Drawing.Point(114, 0)
        Me.lnRight.Name = "lnRight"
        Me.lnRight.Size = New System.Drawing.Size(1, 11)
        Me.lnRight.TabIndex = 24
        '
        'DragButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.picOption)
        Me.Controls.Add(Me.lnTop)
        Me.Controls.Add(Me.lnLeft)
        Me.Controls.Add(Me.lnBottom)
        Me.Controls.Add(Me.lnRight)
        Me.Name = "DragButton"
        Me.Size = New System.Drawing.Size(115, 11)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents picOption As System.Windows.Forms.PictureBox
    Public WithEvents lnTop As System.Windows.Forms.Label
    Public WithEvents lnLeft As System.Windows.Forms.Label
    Public WithEvents lnBottom As System.Windows.Forms.Label
    Public WithEvents lnRight As System.Windows.Forms.Label

End Class
