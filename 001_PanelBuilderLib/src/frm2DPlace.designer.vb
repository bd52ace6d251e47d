<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm2DPlace
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm2DPlace))
        Me.lstTypesBuilt = New System.Windows.Forms.ListBox()
        Me.mnuTypesSelect = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdPlace = New System.Windows.Forms.Button()
        Me.lblProjectName = New System.Windows.Forms.Label()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.lstTypeWidths = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.mnuTypesSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstTypesBuilt
        '
        Me.lstTypesBuilt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesBuilt.ContextMenuStrip = Me.mnuTypesSelect
        Me.lstTypesBuilt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lstTypesBuilt.FormattingEnabled = True
        Me.lstTypesBuilt.Location = New System.Drawing.Point(6, 48)
        Me.lstTypesBuilt.Name = "lstTypesBuilt"
        Me.lstTypesBuilt.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesBuilt.Size = New System.Drawing.Size(115, 132)
        Me.lstTypesBuilt.TabIndex = 21
        Me.lstTypesBuilt.TabStop = False
        '
        'mnuTypesSelect
        '
        Me.mnuTypesSelect.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem, Me.ToolStripMenuItem2, Me.RefreshToolStripMenuItem})
        Me.mnuTypesSelect.Name = "mnuTypesSelect"
        Me.mnuTypesSelect.Size = New System.Drawing.Size(113, 54)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = CType(resources.GetObject("DeleteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(109, 6)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Image = CType(resources.GetObject("RefreshToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RefreshToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(142, 186)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(66, 24)
        Me.cmdCancel.TabIndex = 19
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdPlace
        '
        Me.cmdPlace.Location = New System.Drawing.Point(40, 186)
        Me.cmdPlace.Name = "cmdPlace"
        Me.cmdPlace.Size = New System.Drawing.Size(66, 24)
        Me.cmdPlace.TabIndex = 16
        Me.cmdPlace.Text = "&Place"
        Me.cmdPlace.UseVisualStyleBackColor = True
        '
        'lblProjectName
        '
        Me.lblProjectName.AutoSize = True
        Me.lblProjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProjectName.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblProjectName.Location = New System.Drawing.Point(80, 4)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(30, 13)
        Me.lblProjectName.TabIndex = 14
        Me.lblProjectName.Text = "PRJ"
        '
        'lstTypeWidths
        '
        Me.lstTypeWidths.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypeWidths.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lstTypeWidths.FormattingEnabled = True
        Me.lstTypeWidths.Location = New System.Drawing.Point(127, 48)
        Me.lstTypeWidths.Name = "lstTypeWidths"
        Me.lstTypeWidths.Size = New System.Drawing.Size(115, 132)
        Me.lstTypeWidths.TabIndex = 20
        Me.lstTypeWidths.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(127, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Available Width"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label2.Location = New System.Drawing.Point(2, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(244, 1)
        Me.Label2.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Project Name:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Panel Type"
        '
        'frm2DPlace
        '
        Me.AcceptButton = Me.cmdPlace
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(249, 214)
        Me.Controls.Add(Me.lstTypesBuilt)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPlace)
        Me.Controls.Add(Me.lblProjectName)
        Me.Controls.Add(Me.lstTypeWidths)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm2DPlace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "2D Place..."
        Me.TopMost = True
        Me.mnuTypesSelect.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstTypesBuilt As System.Windows.Forms.ListBox
    Friend WithEvents mnuTypesSelect As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdPlace As System.Windows.Forms.Button
    Friend WithEvents lblProjectName As System.Windows.Forms.Label
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents lstTypeWidths As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
