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
        Me.components = New System.ComponentModel.Container()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblProjectName = New System.Windows.Forms.Label()
        Me.lstTypesBuilt = New System.Windows.Forms.ListBox()
        Me.mnuTypesSelect = New System.Windows.Forms.ContextMenu(New System.Windows.Forms.MenuItem() {New System.Windows.Forms.MenuItem("&Delete Type(s)", AddressOf mnuTypesSelect_Click), New System.Windows.Forms.MenuItem("-"), New System.Windows.Forms.MenuItem("&Refresh", AddressOf mnuTypesSelect_Click)})
        Me.lstTypeWidths = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlPicContainer = New System.Windows.Forms.Panel()
        Me.picPanelType = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdDesign = New System.Windows.Forms.Button()
        Me.cmdPlan = New System.Windows.Forms.Button()
        Me.cmdBuild = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdPlace = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdAssign = New System.Windows.Forms.Button()
        Me.cmdProject = New System.Windows.Forms.Button()
        Me.pnlPicContainer.SuspendLayout()
        CType(Me.picPanelType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOpen
        '
        Me.btnOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.Location = New System.Drawing.Point(100, 48)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(90, 25)
        Me.btnOpen.TabIndex = 49
        Me.btnOpen.Text = "Open Project"
        Me.ToolTip.SetToolTip(Me.btnOpen, "Open an Existing Project")
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'FolderBrowser
        '
        '
        'lblProjectName
        '
        Me.lblProjectName.AutoSize = True
        Me.lblProjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProjectName.ForeColor = System.Drawing.Color.Blue
        Me.lblProjectName.Location = New System.Drawing.Point(5, 22)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(139, 15)
        Me.lblProjectName.TabIndex = 36
        Me.lblProjectName.Text = "ProjectPanel Builder"
        '
        'lstTypesBuilt
        '
        Me.lstTypesBuilt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesBuilt.ContextMenu = Me.mnuTypesSelect
        Me.lstTypesBuilt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lstTypesBuilt.FormattingEnabled = True
        Me.lstTypesBuilt.Location = New System.Drawing.Point(5, 100)
        Me.lstTypesBuilt.Name = "lstTypesBuilt"
        Me.lstTypesBuilt.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesBuilt.Size = New System.Drawing.Size(145, 145)
        Me.lstTypesBuilt.TabIndex = 43
        Me.lstTypesBuilt.TabStop = False
        '
        'lstTypeWidths
        '
        Me.lstTypeWidths.BackColor = System.Drawing.Color.White
        Me.lstTypeWidths.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypeWidths.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lstTypeWidths.FormattingEnabled = True
        Me.lstTypeWidths.Location = New System.Drawing.Point(154, 100)
        Me.lstTypeWidths.Name = "lstTypeWidths"
        Me.lstTypeWidths.Size = New System.Drawing.Size(89, 145)
        Me.lstTypeWidths.TabIndex = 41
        Me.lstTypeWidths.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Project Name:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label2.Location = New System.Drawing.Point(0, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(500, 1)
        Me.Label2.TabIndex = 45
        '
        'pnlPicContainer
        '
        Me.pnlPicContainer.AutoScroll = True
        Me.pnlPicContainer.BackColor = System.Drawing.Color.White
        Me.pnlPicContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPicContainer.Controls.Add(Me.picPanelType)
        Me.pnlPicContainer.Location = New System.Drawing.Point(5, 268)
        Me.pnlPicContainer.Name = "pnlPicContainer"
        Me.pnlPicContainer.Size = New System.Drawing.Size(238, 210)
        Me.pnlPicContainer.TabIndex = 48
        '
        'picPanelType
        '
        Me.picPanelType.Location = New System.Drawing.Point(4, 5)
        Me.picPanelType.Name = "picPanelType"
        Me.picPanelType.Size = New System.Drawing.Size(229, 198)
        Me.picPanelType.TabIndex = 14
        Me.picPanelType.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 253)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Panel Preview:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(152, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Available Widths:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Available Types:"
        '
        'cmdDesign
        '
        Me.cmdDesign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDesign.Location = New System.Drawing.Point(253, 130)
        Me.cmdDesign.Name = "cmdDesign"
        Me.cmdDesign.Size = New System.Drawing.Size(65, 25)
        Me.cmdDesign.TabIndex = 33
        Me.cmdDesign.Text = "&Design"
        Me.ToolTip.SetToolTip(Me.cmdDesign, "Design/Edit")
        Me.cmdDesign.UseVisualStyleBackColor = True
        '
        'cmdPlan
        '
        Me.cmdPlan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPlan.Location = New System.Drawing.Point(253, 100)
        Me.cmdPlan.Name = "cmdPlan"
        Me.cmdPlan.Size = New System.Drawing.Size(65, 25)
        Me.cmdPlan.TabIndex = 34
        Me.cmdPlan.Text = "P&lan"
        Me.ToolTip.SetToolTip(Me.cmdPlan, "2D Plan")
        Me.cmdPlan.UseVisualStyleBackColor = True
        '
        'cmdBuild
        '
        Me.cmdBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuild.Location = New System.Drawing.Point(253, 160)
        Me.cmdBuild.Name = "cmdBuild"
        Me.cmdBuild.Size = New System.Drawing.Size(65, 25)
        Me.cmdBuild.TabIndex = 35
        Me.cmdBuild.Text = "&Build"
        Me.ToolTip.SetToolTip(Me.cmdBuild, "Build")
        Me.cmdBuild.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(254, 48)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(65, 25)
        Me.cmdClose.TabIndex = 42
        Me.cmdClose.Text = "&Close"
        Me.ToolTip.SetToolTip(Me.cmdClose, "Close Panel Builder")
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdPlace
        '
        Me.cmdPlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPlace.Location = New System.Drawing.Point(253, 220)
        Me.cmdPlace.Name = "cmdPlace"
        Me.cmdPlace.Size = New System.Drawing.Size(65, 25)
        Me.cmdPlace.TabIndex = 46
        Me.cmdPlace.Text = "Plac&e"
        Me.ToolTip.SetToolTip(Me.cmdPlace, "Place/Insert")
        Me.cmdPlace.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        '
        'cmdAssign
        '
        Me.cmdAssign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAssign.Location = New System.Drawing.Point(253, 190)
        Me.cmdAssign.Name = "cmdAssign"
        Me.cmdAssign.Size = New System.Drawing.Size(65, 25)
        Me.cmdAssign.TabIndex = 38
        Me.cmdAssign.Text = "&Assign"
        Me.ToolTip.SetToolTip(Me.cmdAssign, "Assign")
        Me.cmdAssign.UseVisualStyleBackColor = True
        '
        'cmdProject
        '
        Me.cmdProject.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProject.Location = New System.Drawing.Point(4, 48)
        Me.cmdProject.Name = "cmdProject"
        Me.cmdProject.Size = New System.Drawing.Size(90, 25)
        Me.cmdProject.TabIndex = 40
        Me.cmdProject.Text = "New Project"
        Me.ToolTip.SetToolTip(Me.cmdProject, "Create a New Project")
        Me.cmdProject.UseVisualStyleBackColor = True
        '
        'frmProjectBuilt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 481)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.lblProjectName)
        Me.Controls.Add(Me.lstTypesBuilt)
        Me.Controls.Add(Me.lstTypeWidths)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pnlPicContainer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdDesign)
        Me.Controls.Add(Me.cmdPlan)
        Me.Controls.Add(Me.cmdBuild)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPlace)
        Me.Controls.Add(Me.cmdAssign)
        Me.Controls.Add(Me.cmdProject)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmProjectBuilt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ProjecPanel for "
        Me.TopMost = True
        Me.pnlPicContainer.ResumeLayout(False)
        CType(Me.picPanelType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblProjectName As System.Windows.Forms.Label
    Friend WithEvents lstTypesBuilt As System.Windows.Forms.ListBox
    Friend WithEvents mnuTypesSelect As System.Windows.Forms.ContextMenu
    Friend WithEvents lstTypeWidths As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlPicContainer As System.Windows.Forms.Panel
    Friend WithEvents picPanelType As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdDesign As System.Windows.Forms.Button
    Friend WithEvents cmdPlan As System.Windows.Forms.Button
    Friend WithEvents cmdBuild As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdPlace As System.Windows.Forms.Button
    Friend WithEvents cmdAssign As System.Windows.Forms.Button
    Friend WithEvents cmdProject As System.Windows.Forms.Button
End Class
