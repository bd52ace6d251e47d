<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectBuilt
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectBuilt))
        Me.lstTypesBuilt = New System.Windows.Forms.ListBox
        Me.picPanelType = New System.Windows.Forms.PictureBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdPlace = New System.Windows.Forms.Button
        Me.cmdDesign = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdPlan = New System.Windows.Forms.Button
        Me.cmdBuild = New System.Windows.Forms.Button
        Me.cmdAssign = New System.Windows.Forms.Button
        Me.cmdProject = New System.Windows.Forms.Button
        Me.btnOpen = New System.Windows.Forms.Button
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.lblProjectName = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlPicContainer = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lstTypeWidths = New System.Windows.Forms.ListBox
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.picPanelType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPicContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstTypesBuilt
        '
        Me.lstTypesBuilt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesBuilt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lstTypesBuilt.FormattingEnabled = True
        Me.lstTypesBuilt.Location = New System.Drawing.Point(7, 100)
        Me.lstTypesBuilt.Name = "lstTypesBuilt"
        Me.lstTypesBuilt.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesBuilt.Size = New System.Drawing.Size(145, 145)
        Me.lstTypesBuilt.TabIndex = 26
        Me.lstTypesBuilt.TabStop = False
        '
        'picPanelType
        '
        Me.picPanelType.Location = New System.Drawing.Point(4, 5)
        Me.picPanelType.Name = "picPanelType"
        Me.picPanelType.Size = New System.Drawing.Size(229, 198)
        Me.picPanelType.TabIndex = 14
        Me.picPanelType.TabStop = False
        '
        'cmdPlace
        '
        Me.cmdPlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPlace.Location = New System.Drawing.Point(255, 220)
        Me.cmdPlace.Name = "cmdPlace"
        Me.cmdPlace.Size = New System.Drawing.Size(65, 25)
        Me.cmdPlace.TabIndex = 29
        Me.cmdPlace.Text = "Plac&e"
        Me.ToolTip.SetToolTip(Me.cmdPlace, "Place/Insert")
        Me.cmdPlace.UseVisualStyleBackColor = True
        '
        'cmdDesign
        '
        Me.cmdDesign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDesign.Location = New System.Drawing.Point(255, 130)
        Me.cmdDesign.Name = "cmdDesign"
        Me.cmdDesign.Size = New System.Drawing.Size(65, 25)
        Me.cmdDesign.TabIndex = 16
        Me.cmdDesign.Text = "&Design"
        Me.ToolTip.SetToolTip(Me.cmdDesign, "Design/Edit")
        Me.cmdDesign.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(256, 48)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(65, 25)
        Me.cmdClose.TabIndex = 25
        Me.cmdClose.Text = "&Close"
        Me.ToolTip.SetToolTip(Me.cmdClose, "Close Panel Builder")
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdPlan
        '
        Me.cmdPlan.Enabled = False
        Me.cmdPlan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPlan.Location = New System.Drawing.Point(255, 100)
        Me.cmdPlan.Name = "cmdPlan"
        Me.cmdPlan.Size = New System.Drawing.Size(65, 25)
        Me.cmdPlan.TabIndex = 17
        Me.cmdPlan.Text = "P&lan"
        Me.ToolTip.SetToolTip(Me.cmdPlan, "2D Plan")
        Me.cmdPlan.UseVisualStyleBackColor = True
        '
        'cmdBuild
        '
        Me.cmdBuild.Enabled = False
        Me.cmdBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuild.Location = New System.Drawing.Point(255, 160)
        Me.cmdBuild.Name = "cmdBuild"
        Me.cmdBuild.Size = New System.Drawing.Size(65, 25)
        Me.cmdBuild.TabIndex = 18
        Me.cmdBuild.Text = "&Build"
        Me.ToolTip.SetToolTip(Me.cmdBuild, "Build")
        Me.cmdBuild.UseVisualStyleBackColor = True
        '
        'cmdAssign
        '
        Me.cmdAssign.Enabled = False
        Me.cmdAssign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAssign.Location = New System.Drawing.Point(255, 190)
        Me.cmdAssign.Name = "cmdAssign"
        Me.cmdAssign.Size = New System.Drawing.Size(65, 25)
        Me.cmdAssign.TabIndex = 21
        Me.cmdAssign.Text = "&Assign"
        Me.ToolTip.SetToolTip(Me.cmdAssign, "Assign")
        Me.cmdAssign.UseVisualStyleBackColor = True
        '
        'cmdProject
        '
        Me.cmdProject.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProject.Location = New System.Drawing.Point(6, 48)
        Me.cmdProject.Name = "cmdProject"
        Me.cmdProject.Size = New System.Drawing.Size(90, 25)
        Me.cmdProject.TabIndex = 23
        Me.cmdProject.Text = "New Project"
        Me.ToolTip.SetToolTip(Me.cmdProject, "Create a New Project")
        Me.cmdProject.UseVisualStyleBackColor = True
        '
        'btnOpen
        '
        Me.btnOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.Location = New System.Drawing.Point(102, 48)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(90, 25)
        Me.btnOpen.TabIndex = 32
        Me.btnOpen.Text = "Open Project"
        Me.ToolTip.SetToolTip(Me.btnOpen, "Open an Existing Project")
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'Timer
        '
        '
        'lblProjectName
        '
        Me.lblProjectName.AutoSize = True
        Me.lblProjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProjectName.ForeColor = System.Drawing.Color.Blue
        Me.lblProjectName.Location = New System.Drawing.Point(7, 22)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(21, 13)
        Me.lblProjectName.TabIndex = 19
        Me.lblProjectName.Text = "prj"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Project Name:"
        '
        'pnlPicContainer
        '
        Me.pnlPicContainer.AutoScroll = True
        Me.pnlPicContainer.BackColor = System.Drawing.Color.White
        Me.pnlPicContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPicContainer.Controls.Add(Me.picPanelType)
        Me.pnlPicContainer.Location = New System.Drawing.Point(7, 268)
        Me.pnlPicContainer.Name = "pnlPicContainer"
        Me.pnlPicContainer.Size = New System.Drawing.Size(238, 210)
        Me.pnlPicContainer.TabIndex = 31
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 253)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Panel Preview:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label2.Location = New System.Drawing.Point(2, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(500, 1)
        Me.Label2.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(154, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Available Widths:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Available Types:"
        '
        'lstTypeWidths
        '
        Me.lstTypeWidths.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypeWidths.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lstTypeWidths.FormattingEnabled = True
        Me.lstTypeWidths.Location = New System.Drawing.Point(156, 100)
        Me.lstTypeWidths.Name = "lstTypeWidths"
        Me.lstTypeWidths.Size = New System.Drawing.Size(89, 145)
        Me.lstTypeWidths.TabIndex = 24
        Me.lstTypeWidths.TabStop = False
        '
        'frmProjectBuilt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(328, 483)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.lblProjectName)
        Me.Controls.Add(Me.lstTypesBuilt)
        Me.Controls.Add(Me.lstTypeWidths)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pnlPicContainer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdPlace)
        Me.Controls.Add(Me.cmdDesign)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdPlan)
        Me.Controls.Add(Me.cmdBuild)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdAssign)
        Me.Controls.Add(Me.cmdProject)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProjectBuilt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProjectPanel for T/O/S"
        Me.TopMost = True
        CType(Me.picPanelType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPicContainer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstTypesBuilt As System.Windows.Forms.ListBox
    Friend WithEvents picPanelType As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents cmdPlace As System.Windows.Forms.Button
    Friend WithEvents cmdDesign As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdPlan As System.Windows.Forms.Button
    Friend WithEvents cmdBuild As System.Windows.Forms.Button
    Friend WithEvents cmdAssign As System.Windows.Forms.Button
    Friend WithEvents cmdProject As System.Windows.Forms.Button
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents lblProjectName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlPicContainer As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lstTypeWidths As System.Windows.Forms.ListBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
End Class
