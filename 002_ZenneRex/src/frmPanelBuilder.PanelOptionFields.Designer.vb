Partial Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	Public WithEvents Label252 As System.Windows.Forms.Label
	Friend WithEvents Paneloptions0 As System.Windows.Forms.PictureBox
	Public WithEvents Label102 As System.Windows.Forms.Label
	Public WithEvents Label104 As System.Windows.Forms.Label
	Public WithEvents Label105 As System.Windows.Forms.Label
	Public WithEvents Label107 As System.Windows.Forms.Label
	Public WithEvents Label97 As System.Windows.Forms.Label
	Friend WithEvents tbSemi_Seg As System.Windows.Forms.TabPage
	Friend WithEvents PanelOptions1 As System.Windows.Forms.PictureBox
	Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
	Public WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents PanelOptions2 As System.Windows.Forms.PictureBox
	Friend WithEvents tbstandard As System.Windows.Forms.TabPage
	Public WithEvents Label108 As System.Windows.Forms.Label
	Friend WithEvents Tab_Page5 As System.Windows.Forms.TabControl
	Friend WithEvents tbSegmentedrail As System.Windows.Forms.TabPage
	Public WithEvents Label165 As System.Windows.Forms.Label
	Public WithEvents Label166 As System.Windows.Forms.Label
	Public WithEvents Label195 As System.Windows.Forms.Label
	Public WithEvents Label196 As System.Windows.Forms.Label
	Public WithEvents Label197 As System.Windows.Forms.Label
	Friend WithEvents PanelOptions4 As System.Windows.Forms.PictureBox
	Public WithEvents Label48 As System.Windows.Forms.Label
	Friend WithEvents ex_Laminate_FS13 As System.Windows.Forms.PictureBox
	Friend WithEvents ex_Laminate_FS4 As System.Windows.Forms.PictureBox
End Class
