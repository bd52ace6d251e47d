Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlProperty As System.Windows.Forms.Panel
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    Friend WithEvents PropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents lblProperty As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents tlbPanelType As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSavePanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOpenPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreviewPanelType As System.Windows.Forms.ToolStripButton
End Class
