<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TormeNex
    Inherits DragButtonLib.DragButton

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.T_SetColor4 = New System.Windows.Forms.Label
        Me.T_SetColor3 = New System.Windows.Forms.Label
        Me.T_SetColor2 = New System.Windows.Forms.Label
        Me.T_SetColor1 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picOption
        '
        Me.picOption.Location = New System.Drawing.Point(98, 14)
        Me.picOption.Size = New System.Drawing.Size(11, 11)
        '
        'lnLeft
        '
        Me.lnLeft.BackColor = System.Drawing.Color.Gainsboro
        Me.lnLeft.Size = New System.Drawing.Size(1, 37)
        '
        'lnTop
        '
        Me.lnTop.BackColor = System.Drawing.Color.Gainsboro
        Me.lnTop.Size = New System.Drawing.Size(113, 1)
        '
        'lnRight
        '
        Me.lnRight.Location = New System.Drawing.Point(114, 0)
        Me.lnRight.Size = New System.Drawing.Size(1, 38)
        '
        'lnBottom
        '
        Me.lnBottom.Location = New System.Drawing.Point(0, 37)
        Me.lnBottom.Size = New System.Drawing.Size(114, 1)
        '
        'T_SetColor4
        '
        Me.T_SetColor4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T_SetColor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T_SetColor4.Location = New System.Drawing.Point(148, 144)
        Me.T_SetColor4.Name = "T_SetColor4"
        Me.T_SetColor4.Size = New System.Drawing.Size(113, 20)
        Me.T_SetColor4.TabIndex = 15
        '
        'T_SetColor3
        '
        Me.T_SetColor3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T_SetColor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T_SetColor3.Location = New System.Drawing.Point(148, 96)
        Me.T_SetColor3.Name = "T_SetColor3"
        Me.T_SetColor3.Size = New System.Drawing.Size(113, 20)
        Me.T_SetColor3.TabIndex = 14
        '
        'T_SetColor2
        '
        Me.T_SetColor2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T_SetColor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T_SetColor2.Location = New System.Drawing.Point(148, 47)
        Me.T_SetColor2.Name = "T_SetColor2"
        Me.T_SetColor2.Size = New System.Drawing.Size(113, 20)
        Me.T_SetColor2.TabIndex = 13
        '
        'T_SetColor1
        '
        Me.T_SetColor1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.T_SetColor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T_SetColor1.Location = New System.Drawing.Point(132, -76)
        Me.T_SetColor1.Name = "T_SetColor1"
        Me.T_SetColor1.Size = New System.Drawing.Size(145, 46)
        Me.T_SetColor1.TabIndex = 12
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'TormeNex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.BackColor = System.Drawing.Color.White
        Me.Caption = "fab"
        Me.Controls.Add(Me.T_SetColor4)
        Me.Controls.Add(Me.T_SetColor3)
        Me.Controls.Add(Me.T_SetColor2)
        Me.Controls.Add(Me.T_SetColor1)
        Me.Name = "TormeNex"
        Me.Size = New System.Drawing.Size(115, 38)
        Me.Controls.SetChildIndex(Me.lnRight, 0)
        Me.Controls.SetChildIndex(Me.lnBottom, 0)
        Me.Controls.SetChildIndex(Me.lnLeft, 0)
        Me.Controls.SetChildIndex(Me.lnTop, 0)
        Me.Controls.SetChildIndex(Me.picOption, 0)
        Me.Controls.SetChildIndex(Me.T_SetColor1, 0)
        Me.Controls.SetChildIndex(Me.T_SetColor2, 0)
        Me.Controls.SetChildIndex(Me.T_SetColor3, 0)
        Me.Controls.SetChildIndex(Me.T_SetColor4, 0)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents T_SetColor4 As System.Windows.Forms.Label
    Friend WithEvents T_SetColor3 As System.Windows.Forms.Label
    Friend WithEvents T_SetColor2 As System.Windows.Forms.Label
    Friend WithEvents T_SetColor1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

End Class
