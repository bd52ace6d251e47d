<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainMenu_TALNEDOREuro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.btnSTANDARDS = New DragButtonLib.DragBtn
        Me.SuspendLayout()
        '
        'btnSTANDARDS
        '
        Me.btnSTANDARDS.Colorset = New Integer() {CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)}
        Me.btnSTANDARDS.DragBmp = Global.ProjectPanelTALNEDOR_Euro.My.Resources.Resources.Page_Corner1
        Me.btnSTANDARDS.Location = New System.Drawing.Point(12, 12)
        Me.btnSTANDARDS.Name = "btnSTANDARDS"
        Me.btnSTANDARDS.Size = New System.Drawing.Size(465, 650)
        Me.btnSTANDARDS.TabIndex = 0
        '
        'frmMainMenu_TALNEDOREuro
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BackgroundImage = Global.ProjectPanelTALNEDOR_Euro.My.Resources.Resources.Splash
        Me.ClientSize = New System.Drawing.Size(970, 470)
        Me.Controls.Add(Me.btnSTANDARDS)
        Me.Location = New System.Drawing.Point(900, 270)
        Me.Name = "frmMainMenu_TALNEDOREuro"
        Me.Text = "PPTST_EURO"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents btnSTANDARDS As DragButtonLib.DragBtn
End Class
