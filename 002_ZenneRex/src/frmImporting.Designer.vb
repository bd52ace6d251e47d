<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImporting
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chklstPanelType = New System.Windows.Forms.CheckedListBox
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'chklstPanelType
        '
        Me.chklstPanelType.CheckOnClick = True
        Me.chklstPanelType.Location = New System.Drawing.Point(12, 12)
        Me.chklstPanelType.Name = "chklstPanelType"
        Me.chklstPanelType.Size = New System.Drawing.Size(260, 199)
        Me.chklstPanelType.TabIndex = 0
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(12, 222)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(80, 24)
        Me.btnSelectAll.TabIndex = 1
        Me.btnSelectAll.Text = "Select All"
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(106, 222)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(80, 24)
        Me.btnImport.TabIndex = 2
        Me.btnImport.Text = "Import"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(192, 222)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'frmImporting
        '
        Me.ClientSize = New System.Drawing.Size(284, 258)
        Me.Controls.Add(Me.chklstPanelType)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImporting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import panel types"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents chklstPanelType As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
End Class
