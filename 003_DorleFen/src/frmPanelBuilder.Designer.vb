Partial Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
		Me.StatusBar = New System.Windows.Forms.StatusStrip
		Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
		Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
		Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
		Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
		Me.Timer = New System.Windows.Forms.Timer(Me.components)
		Me.mnuMain = New System.Windows.Forms.MenuStrip
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuImport = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPN = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuGraphic = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuStatusbar = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuOnTop = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPath = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuShowTip = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSIFOptions = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSIFTag3SideLevel = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSIFTag3Color = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuSIFTAG2 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuSIFTag1 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPanelOptions = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolBar = New System.Windows.Forms.ToolStrip
		Me.btNew = New System.Windows.Forms.ToolStripButton
		Me.btOpen = New System.Windows.Forms.ToolStripButton
		Me.btSave = New System.Windows.Forms.ToolStripButton
		Me.btSaveAs = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
		Me.btPrint = New System.Windows.Forms.ToolStripButton
		Me.btPrintPreview = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
		Me.btPN = New System.Windows.Forms.ToolStripButton
		Me.btGraphic = New System.Windows.Forms.ToolStripButton
		Me.btCatalogView = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
		Me.btOnTop = New System.Windows.Forms.ToolStripButton
		Me.btStatus = New System.Windows.Forms.ToolStripButton
		Me.btToolTip = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
		Me.btHelp = New System.Windows.Forms.ToolStripButton
		Me.btExit = New System.Windows.Forms.ToolStripButton
		Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.TabG_11 = New System.Windows.Forms.RadioButton
		Me.TabG_2 = New System.Windows.Forms.RadioButton
		Me.TabG_1 = New System.Windows.Forms.RadioButton
		Me.TabG_9 = New System.Windows.Forms.RadioButton
		Me.TabG_6 = New System.Windows.Forms.RadioButton
		Me.TabG_7 = New System.Windows.Forms.RadioButton
		Me.TabG_5 = New System.Windows.Forms.RadioButton
		Me.TabG_4 = New System.Windows.Forms.RadioButton
		Me.TabG_0 = New System.Windows.Forms.RadioButton
		Me.TabG_10 = New System.Windows.Forms.RadioButton
		Me.TabG_8 = New System.Windows.Forms.RadioButton
		Me.TabG_3 = New System.Windows.Forms.RadioButton
		Me.pnlRacewayCover = New System.Windows.Forms.Panel
		Me.picRacewayCover = New System.Windows.Forms.PictureBox
		Me.lblRacewayCover = New System.Windows.Forms.Label
		Me.TabG_12 = New System.Windows.Forms.RadioButton
		Me.TabPage20 = New System.Windows.Forms.TabPage
		Me.Label146 = New System.Windows.Forms.Label
		Me.Label145 = New System.Windows.Forms.Label
		Me.Label144 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Ex_Glazed_AS_D = New System.Windows.Forms.PictureBox
		Me.Label54 = New System.Windows.Forms.Label
		Me.Ex_Glazed_AS_C = New System.Windows.Forms.PictureBox
		Me.Label55 = New System.Windows.Forms.Label
		Me.Ex_Glazed_AS_L = New System.Windows.Forms.PictureBox
		Me.Label52 = New System.Windows.Forms.Label
		Me.Ex_Glazed_AD_D = New System.Windows.Forms.PictureBox
		Me.Label51 = New System.Windows.Forms.Label
		Me.Ex_Glazed_AD_C = New System.Windows.Forms.PictureBox
		Me.Label50 = New System.Windows.Forms.Label
		Me.Ex_Glazed_AD_L = New System.Windows.Forms.PictureBox
		Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuInput = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.pnlGroup = New System.Windows.Forms.Panel
		Me.pnlProperty = New System.Windows.Forms.Panel
		Me.lstTypesList = New System.Windows.Forms.ListBox
		Me.PropertyGrid = New System.Windows.Forms.PropertyGrid
		Me.lblProperty = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.tlbPanelType = New System.Windows.Forms.ToolStrip
		Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
		Me.Label16 = New System.Windows.Forms.Label
		Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
		Me.cboTypes = New System.Windows.Forms.ComboBox
		Me.pnlDesign = New System.Windows.Forms.Panel
		Me.pnlType = New System.Windows.Forms.Panel
		Me.pnlLablel4 = New System.Windows.Forms.Panel
		Me.outsidePic_4 = New System.Windows.Forms.PictureBox
		Me.lblPanelOut4 = New System.Windows.Forms.Label
		Me.pnlLablel0 = New System.Windows.Forms.Panel
		Me.outsidePic_0 = New System.Windows.Forms.PictureBox
		Me.lblPanelOut0 = New System.Windows.Forms.Label
		Me.pnlLablel1 = New System.Windows.Forms.Panel
		Me.outsidePic_1 = New System.Windows.Forms.PictureBox
		Me.lblPanelOut1 = New System.Windows.Forms.Label
		Me.pnlLablel2 = New System.Windows.Forms.Panel
		Me.outsidePic_2 = New System.Windows.Forms.PictureBox
		Me.lblPanelOut2 = New System.Windows.Forms.Label
		Me.pnlLablel3 = New System.Windows.Forms.Panel
		Me.outsidePic_3 = New System.Windows.Forms.PictureBox
		Me.lblPanelOut3 = New System.Windows.Forms.Label
		Me.pnlSideLabel = New System.Windows.Forms.Panel
		Me.lblInside = New System.Windows.Forms.Label
		Me.lblOutside = New System.Windows.Forms.Label
		Me.lblDoorSwing = New System.Windows.Forms.Label
		Me.OutsidePanel_1 = New System.Windows.Forms.Panel
		Me.OutsidePanel_2 = New System.Windows.Forms.Panel
		Me.OutsidePanel_3 = New System.Windows.Forms.Panel
		Me.OutsidePanel_4 = New System.Windows.Forms.Panel
		Me.InsidePanel_4 = New System.Windows.Forms.Panel
		Me.InsidePanel_raceway = New System.Windows.Forms.Panel
		Me.lblPowerIn = New System.Windows.Forms.Label
		Me.InsidePanel_1 = New System.Windows.Forms.Panel
		Me.OutsidePanel_raceway = New System.Windows.Forms.Panel
		Me.lblPowerOut = New System.Windows.Forms.Label
		Me.InsidePanel_2 = New System.Windows.Forms.Panel
		Me.InsidePanel_0 = New System.Windows.Forms.Panel
		Me.lblInMark3 = New System.Windows.Forms.Label
		Me.lblInMark2 = New System.Windows.Forms.Label
		Me.lblInMark0 = New System.Windows.Forms.Label
		Me.lblInMark1 = New System.Windows.Forms.Label
		Me.InsideR = New System.Windows.Forms.Panel
		Me.Label98 = New System.Windows.Forms.Label
		Me.Label94 = New System.Windows.Forms.Label
		Me.InsidePanel_3 = New System.Windows.Forms.Panel
		Me.OutsidePanel_0 = New System.Windows.Forms.Panel
		Me.lblOutMark3 = New System.Windows.Forms.Label
		Me.lblOutMark2 = New System.Windows.Forms.Label
		Me.lblOutMark1 = New System.Windows.Forms.Label
		Me.lblOutMark0 = New System.Windows.Forms.Label
		Me.OutsideR = New System.Windows.Forms.Panel
		Me.Label99 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.pnlTopTrim = New System.Windows.Forms.Panel
		Me.lblTopTrimText = New System.Windows.Forms.Label
		Me.lblTopTrim = New System.Windows.Forms.Label
		Me.picTopTrimOption = New System.Windows.Forms.PictureBox
		Me.picHeightBox = New System.Windows.Forms.Panel
		Me.lblTotalHeight = New System.Windows.Forms.Label
		Me.lblBaseHeight = New System.Windows.Forms.Label
		Me.LabelBaseHeight = New System.Windows.Forms.Label
		Me.lblNumberOfAddOn = New System.Windows.Forms.Label
		Me.lblAddOnHeight = New System.Windows.Forms.Label
		Me.LabelTotalHeight = New System.Windows.Forms.Label
		Me.LabelStackHeight = New System.Windows.Forms.Label
		Me.lblPanelType = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Tab_Page8 = New System.Windows.Forms.TabControl
		Me.TabPage8 = New System.Windows.Forms.TabPage
		Me.Label199 = New System.Windows.Forms.Label
		Me.Label200 = New System.Windows.Forms.Label
		Me.Label83 = New System.Windows.Forms.Label
		Me.Label86 = New System.Windows.Forms.Label
		Me.Label87 = New System.Windows.Forms.Label
		Me.TabPage9 = New System.Windows.Forms.TabPage
		Me.Label201 = New System.Windows.Forms.Label
		Me.Label202 = New System.Windows.Forms.Label
		Me.Label89 = New System.Windows.Forms.Label
		Me.Label88 = New System.Windows.Forms.Label
		Me.Label82 = New System.Windows.Forms.Label
		Me.Tab_Page7 = New System.Windows.Forms.TabControl
		Me.TabPage15 = New System.Windows.Forms.TabPage
		Me.Label14 = New System.Windows.Forms.Label
		Me.Ex_Door = New System.Windows.Forms.PictureBox
		Me.PanelOptions2 = New System.Windows.Forms.PictureBox
		Me.Tab_Page1 = New System.Windows.Forms.TabControl
		Me.Acoustic = New System.Windows.Forms.TabPage
		Me.Label170 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label169 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label168 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label130 = New System.Windows.Forms.Label
		Me.Label167 = New System.Windows.Forms.Label
		Me.Label166 = New System.Windows.Forms.Label
		Me.ABase = New System.Windows.Forms.TabPage
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Tab_Page9 = New System.Windows.Forms.TabControl
		Me.TabPage25 = New System.Windows.Forms.TabPage
		Me.Label181 = New System.Windows.Forms.Label
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label182 = New System.Windows.Forms.Label
		Me.Label59 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.Label183 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label149 = New System.Windows.Forms.Label
		Me.Label118 = New System.Windows.Forms.Label
		Me.Label180 = New System.Windows.Forms.Label
		Me.Label179 = New System.Windows.Forms.Label
		Me.Tab_Page2 = New System.Windows.Forms.TabControl
		Me.TabPage14 = New System.Windows.Forms.TabPage
		Me.Label150 = New System.Windows.Forms.Label
		Me.Label184 = New System.Windows.Forms.Label
		Me.Label131 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.Label135 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Tab_Page6 = New System.Windows.Forms.TabControl
		Me.TabPage13 = New System.Windows.Forms.TabPage
		Me.lblAddOnNumber0 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label139 = New System.Windows.Forms.Label
		Me.Label140 = New System.Windows.Forms.Label
		Me.Ex_AddFrame_0 = New System.Windows.Forms.PictureBox
		Me.lblAddOnNumber1 = New System.Windows.Forms.Label
		Me.Ex_AddFrame_1 = New System.Windows.Forms.PictureBox
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.lblAddOnNumber6 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Ex_AddFrame_5 = New System.Windows.Forms.PictureBox
		Me.lblAddOnNumber5 = New System.Windows.Forms.Label
		Me.Label142 = New System.Windows.Forms.Label
		Me.Ex_AddFrame_6 = New System.Windows.Forms.PictureBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.TabPage10 = New System.Windows.Forms.TabPage
		Me.lblAddOnNumber4 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Ex_AddFrame_4 = New System.Windows.Forms.PictureBox
		Me.Tab_Page3 = New System.Windows.Forms.TabControl
		Me.TabPage18 = New System.Windows.Forms.TabPage
		Me.Label152 = New System.Windows.Forms.Label
		Me.Label91 = New System.Windows.Forms.Label
		Me.Label111 = New System.Windows.Forms.Label
		Me.Label151 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Tab_Page5 = New System.Windows.Forms.TabControl
		Me.tbStandard = New System.Windows.Forms.TabPage
		Me.PanelOptions4 = New System.Windows.Forms.PictureBox
		Me.Label158 = New System.Windows.Forms.Label
		Me.Label159 = New System.Windows.Forms.Label
		Me.Ex_BaseFrame_S_3 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_S_4 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_S_5 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_S_6 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_S_0 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_S_1 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_S_2 = New System.Windows.Forms.PictureBox
		Me.Label160 = New System.Windows.Forms.Label
		Me.Label161 = New System.Windows.Forms.Label
		Me.Label162 = New System.Windows.Forms.Label
		Me.Label163 = New System.Windows.Forms.Label
		Me.Label164 = New System.Windows.Forms.Label
		Me.Label165 = New System.Windows.Forms.Label
		Me.tbPower = New System.Windows.Forms.TabPage
		Me.PanelOptions1 = New System.Windows.Forms.PictureBox
		Me.Label108 = New System.Windows.Forms.Label
		Me.Label95 = New System.Windows.Forms.Label
		Me.Ex_BaseFrame_P_3 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_P_4 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_P_5 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_P_6 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_P_0 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_P_1 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_P_2 = New System.Windows.Forms.PictureBox
		Me._lblComm_21 = New System.Windows.Forms.Label
		Me._lblComm_20 = New System.Windows.Forms.Label
		Me._lblComm_17 = New System.Windows.Forms.Label
		Me._lblComm_18 = New System.Windows.Forms.Label
		Me._lblComm_19 = New System.Windows.Forms.Label
		Me._lblComm_3 = New System.Windows.Forms.Label
		Me.tbModular = New System.Windows.Forms.TabPage
		Me.Paneloptions3 = New System.Windows.Forms.PictureBox
		Me.Label106 = New System.Windows.Forms.Label
		Me.Label96 = New System.Windows.Forms.Label
		Me.Ex_BaseFrame_MP_4 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_MP_6 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_MP_0 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_MP_2 = New System.Windows.Forms.PictureBox
		Me.Label100 = New System.Windows.Forms.Label
		Me.Label101 = New System.Windows.Forms.Label
		Me.Label103 = New System.Windows.Forms.Label
		Me.tbSuper = New System.Windows.Forms.TabPage
		Me.Paneloptions0 = New System.Windows.Forms.PictureBox
		Me.Label97 = New System.Windows.Forms.Label
		Me.Label102 = New System.Windows.Forms.Label
		Me.Ex_BaseFrame_X_4 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_X_6 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_X_0 = New System.Windows.Forms.PictureBox
		Me.Ex_BaseFrame_X_2 = New System.Windows.Forms.PictureBox
		Me.Label104 = New System.Windows.Forms.Label
		Me.Label105 = New System.Windows.Forms.Label
		Me.Label107 = New System.Windows.Forms.Label
		Me.Tab_Page12 = New System.Windows.Forms.TabControl
		Me.TabPage6 = New System.Windows.Forms.TabPage
		Me.Label93 = New System.Windows.Forms.Label
		Me.Label113 = New System.Windows.Forms.Label
		Me.TabPage7 = New System.Windows.Forms.TabPage
		Me.Label114 = New System.Windows.Forms.Label
		Me.Label80 = New System.Windows.Forms.Label
		Me.Label81 = New System.Windows.Forms.Label
		Me.Label92 = New System.Windows.Forms.Label
		Me.Label112 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label90 = New System.Windows.Forms.Label
		Me.TabPage17 = New System.Windows.Forms.TabPage
		Me.Label116 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Tab_Page11 = New System.Windows.Forms.TabControl
		Me.TabPage19 = New System.Windows.Forms.TabPage
		Me.Label77 = New System.Windows.Forms.Label
		Me.Ex_Glazed_Centered7 = New System.Windows.Forms.PictureBox
		Me.Ex_Glazed_Centered4 = New System.Windows.Forms.PictureBox
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label85 = New System.Windows.Forms.Label
		Me.Ex_Glazed_Centered6 = New System.Windows.Forms.PictureBox
		Me.Ex_Glazed_Centered9 = New System.Windows.Forms.PictureBox
		Me.Label75 = New System.Windows.Forms.Label
		Me.Ex_Glazed_Centered5 = New System.Windows.Forms.PictureBox
		Me.Label78 = New System.Windows.Forms.Label
		Me.Label63 = New System.Windows.Forms.Label
		Me.Label76 = New System.Windows.Forms.Label
		Me.Ex_Glazed_Centered11 = New System.Windows.Forms.PictureBox
		Me.Ex_Glazed_Centered8 = New System.Windows.Forms.PictureBox
		Me.Label148 = New System.Windows.Forms.Label
		Me.Label79 = New System.Windows.Forms.Label
		Me.Ex_Glazed_Centered10 = New System.Windows.Forms.PictureBox
		Me.Ex_Glazed_Centered13 = New System.Windows.Forms.PictureBox
		Me.Label125 = New System.Windows.Forms.Label
		Me.Label126 = New System.Windows.Forms.Label
		Me.Ex_Glazed_Centered12 = New System.Windows.Forms.PictureBox
		Me.TabPage16 = New System.Windows.Forms.TabPage
		Me.Label147 = New System.Windows.Forms.Label
		Me.Ex_Glazed_Double4 = New System.Windows.Forms.PictureBox
		Me.Label49 = New System.Windows.Forms.Label
		Me.TabPage22 = New System.Windows.Forms.TabPage
		Me.Label84 = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Ex_Open = New System.Windows.Forms.PictureBox
		Me.Tab_Page4 = New System.Windows.Forms.TabControl
		Me.TabPage21 = New System.Windows.Forms.TabPage
		Me.Label190 = New System.Windows.Forms.Label
		Me.Label191 = New System.Windows.Forms.Label
		Me.Label186 = New System.Windows.Forms.Label
		Me.Label187 = New System.Windows.Forms.Label
		Me.Label188 = New System.Windows.Forms.Label
		Me.Label189 = New System.Windows.Forms.Label
		Me.Label153 = New System.Windows.Forms.Label
		Me.Label154 = New System.Windows.Forms.Label
		Me.Label155 = New System.Windows.Forms.Label
		Me.Label156 = New System.Windows.Forms.Label
		Me.Label185 = New System.Windows.Forms.Label
		Me.Label143 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.TabPage5 = New System.Windows.Forms.TabPage
		Me.Label192 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Tab_Page0 = New System.Windows.Forms.TabControl
		Me.TabPage24 = New System.Windows.Forms.TabPage
		Me.Label178 = New System.Windows.Forms.Label
		Me.Label177 = New System.Windows.Forms.Label
		Me.Label176 = New System.Windows.Forms.Label
		Me.Label175 = New System.Windows.Forms.Label
		Me.Label174 = New System.Windows.Forms.Label
		Me.Label173 = New System.Windows.Forms.Label
		Me.Label172 = New System.Windows.Forms.Label
		Me.Label171 = New System.Windows.Forms.Label
		Me.Label124 = New System.Windows.Forms.Label
		Me.Label117 = New System.Windows.Forms.Label
		Me.Label119 = New System.Windows.Forms.Label
		Me.Label121 = New System.Windows.Forms.Label
		Me.Label122 = New System.Windows.Forms.Label
		Me.Label123 = New System.Windows.Forms.Label
		Me.TabPage4 = New System.Windows.Forms.TabPage
		Me.Label157 = New System.Windows.Forms.Label
		Me.Label120 = New System.Windows.Forms.Label
		Me.Tab_Page10 = New System.Windows.Forms.TabControl
		Me.TabPage11 = New System.Windows.Forms.TabPage
		Me.Label193 = New System.Windows.Forms.Label
		Me.Label194 = New System.Windows.Forms.Label
		Me.Label195 = New System.Windows.Forms.Label
		Me.Label196 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label109 = New System.Windows.Forms.Label
		Me.Label110 = New System.Windows.Forms.Label
		Me.Label128 = New System.Windows.Forms.Label
		Me.Label129 = New System.Windows.Forms.Label
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Label197 = New System.Windows.Forms.Label
		Me.Label198 = New System.Windows.Forms.Label
		Me.Ex_Architecturalb_EC = New GaldaLinPAD
		Me.Ex_ArchitecturalB_ED = New GaldaLinPAD
		Me.Ex_Architectural4_EC = New GaldaLinPAD
		Me.Ex_Architectural4_ED = New GaldaLinPAD
		Me.Ex_ArchitecturalB_PC = New GaldaLinPAD
		Me.Ex_ArchitecturalB_PD = New GaldaLinPAD
		Me.Ex_Architectural4_PC = New GaldaLinPAD
		Me.Ex_Architectural4_PD = New GaldaLinPAD
		Me.Ex_Acoustic1 = New GaldaLinPAD
		Me.Ex_Acoustic13 = New GaldaLinPAD
		Me.Ex_Acoustic12 = New GaldaLinPAD
		Me.Ex_Acoustic11 = New GaldaLinPAD
		Me.Ex_Acoustic10 = New GaldaLinPAD
		Me.Ex_Acoustic9 = New GaldaLinPAD
		Me.Ex_Acoustic8 = New GaldaLinPAD
		Me.Ex_Acoustic7 = New GaldaLinPAD
		Me.Ex_Acoustic6 = New GaldaLinPAD
		Me.Ex_Acoustic5 = New GaldaLinPAD
		Me.Ex_Acoustic4 = New GaldaLinPAD
		Me.Ex_Acoustic3 = New GaldaLinPAD
		Me.Ex_Acoustic2 = New GaldaLinPAD
		Me.Ex_Acoustic14 = New GaldaLinPAD
		Me.Ex_Tackable13 = New GaldaLinPAD
		Me.Ex_Tackable12 = New GaldaLinPAD
		Me.Ex_Tackable11 = New GaldaLinPAD
		Me.Ex_Tackable10 = New GaldaLinPAD
		Me.Ex_Tackable9 = New GaldaLinPAD
		Me.Ex_Tackable8 = New GaldaLinPAD
		Me.Ex_Tackable7 = New GaldaLinPAD
		Me.Ex_Tackable6 = New GaldaLinPAD
		Me.Ex_Tackable5 = New GaldaLinPAD
		Me.Ex_Tackable4 = New GaldaLinPAD
		Me.Ex_Tackable3 = New GaldaLinPAD
		Me.Ex_Tackable2 = New GaldaLinPAD
		Me.Ex_Accessory8 = New GaldaLinPAD
		Me.Ex_Accessory6 = New GaldaLinPAD
		Me.Ex_Accessory4 = New GaldaLinPAD
		Me.Ex_Accessory2 = New GaldaLinPAD
		Me.Ex_Grill14 = New GaldaLinPAD
		Me.Ex_Grill4 = New GaldaLinPAD
		Me.Ex_Whiteboard9 = New GaldaLinPAD
		Me.Ex_Whiteboard8 = New GaldaLinPAD
		Me.Ex_Whiteboard7 = New GaldaLinPAD
		Me.Ex_Whiteboard6 = New GaldaLinPAD
		Me.Ex_Whiteboard5 = New GaldaLinPAD
		Me.Ex_Whiteboard4 = New GaldaLinPAD
		Me.Ex_Whiteboard3 = New GaldaLinPAD
		Me.Ex_AccessDoor_ADH = New GaldaLinPAD
		Me.Ex_AccessDoor__AD = New GaldaLinPAD
		Me.Ex_AccessDoor_APC = New GaldaLinPAD
		Me.Ex_AccessDoor_AEC = New GaldaLinPAD
		Me.Ex_AccessDoor_APD = New GaldaLinPAD
		Me.Ex_AccessDoor_AED = New GaldaLinPAD
		Me.Ex_CableModule = New GaldaLinPAD
		Me.Ex_Painted13 = New GaldaLinPAD
		Me.Ex_Painted12 = New GaldaLinPAD
		Me.Ex_Painted11 = New GaldaLinPAD
		Me.Ex_Painted10 = New GaldaLinPAD
		Me.Ex_Painted9 = New GaldaLinPAD
		Me.Ex_Painted8 = New GaldaLinPAD
		Me.Ex_Painted7 = New GaldaLinPAD
		Me.Ex_Painted6 = New GaldaLinPAD
		Me.Ex_Painted5 = New GaldaLinPAD
		Me.Ex_Painted4 = New GaldaLinPAD
		Me.Ex_Painted3 = New GaldaLinPAD
		Me.Ex_Painted2 = New GaldaLinPAD
		Me.Ex_Painted1 = New GaldaLinPAD
		Me.Ex_Painted14 = New GaldaLinPAD
		Me.Ex_veneer13 = New GaldaLinPAD
		Me.Ex_veneer12 = New GaldaLinPAD
		Me.Ex_veneer11 = New GaldaLinPAD
		Me.Ex_veneer10 = New GaldaLinPAD
		Me.Ex_veneer9 = New GaldaLinPAD
		Me.Ex_veneer8 = New GaldaLinPAD
		Me.Ex_veneer7 = New GaldaLinPAD
		Me.Ex_veneer6 = New GaldaLinPAD
		Me.Ex_veneer5 = New GaldaLinPAD
		Me.Ex_veneer4 = New GaldaLinPAD
		Me.Ex_veneer3 = New GaldaLinPAD
		Me.Ex_veneer2 = New GaldaLinPAD
		Me.Ex_veneer1 = New GaldaLinPAD
		Me.Ex_veneerBase14 = New GaldaLinPAD
		Me.Ex_Laminate13 = New GaldaLinPAD
		Me.Ex_Laminate12 = New GaldaLinPAD
		Me.Ex_Laminate11 = New GaldaLinPAD
		Me.Ex_Laminate10 = New GaldaLinPAD
		Me.Ex_Laminate9 = New GaldaLinPAD
		Me.Ex_Laminate8 = New GaldaLinPAD
		Me.Ex_Laminate7 = New GaldaLinPAD
		Me.Ex_Laminate6 = New GaldaLinPAD
		Me.Ex_Laminate5 = New GaldaLinPAD
		Me.Ex_Laminate4 = New GaldaLinPAD
		Me.Ex_Laminate3 = New GaldaLinPAD
		Me.Ex_Laminate2 = New GaldaLinPAD
		Me.Ex_Laminate1 = New GaldaLinPAD
		Me.Ex_Laminate14 = New GaldaLinPAD
		Me.StatusBar.SuspendLayout()
		Me.mnuMain.SuspendLayout()
		Me.ToolBar.SuspendLayout()
		Me.mnuPopupPanel.SuspendLayout()
		Me.pnlRacewayCover.SuspendLayout()
		CType(Me.picRacewayCover, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage20.SuspendLayout()
		CType(Me.Ex_Glazed_AS_D, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_AS_C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_AS_L, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_AD_D, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_AD_C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_AD_L, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.mnuPopupTile.SuspendLayout()
		Me.pnlGroup.SuspendLayout()
		Me.pnlProperty.SuspendLayout()
		Me.tlbPanelType.SuspendLayout()
		Me.pnlDesign.SuspendLayout()
		Me.pnlType.SuspendLayout()
		Me.pnlLablel4.SuspendLayout()
		CType(Me.outsidePic_4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlLablel0.SuspendLayout()
		CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlLablel1.SuspendLayout()
		CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlLablel2.SuspendLayout()
		CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlLablel3.SuspendLayout()
		CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlSideLabel.SuspendLayout()
		Me.InsidePanel_raceway.SuspendLayout()
		Me.OutsidePanel_raceway.SuspendLayout()
		Me.InsidePanel_0.SuspendLayout()
		Me.InsideR.SuspendLayout()
		Me.OutsidePanel_0.SuspendLayout()
		Me.OutsideR.SuspendLayout()
		Me.pnlTopTrim.SuspendLayout()
		CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.picHeightBox.SuspendLayout()
		Me.Tab_Page8.SuspendLayout()
		Me.TabPage8.SuspendLayout()
		Me.TabPage9.SuspendLayout()
		Me.Tab_Page7.SuspendLayout()
		Me.TabPage15.SuspendLayout()
		CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Tab_Page1.SuspendLayout()
		Me.Acoustic.SuspendLayout()
		Me.ABase.SuspendLayout()
		Me.Tab_Page9.SuspendLayout()
		Me.TabPage25.SuspendLayout()
		Me.Tab_Page2.SuspendLayout()
		Me.TabPage14.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.Tab_Page6.SuspendLayout()
		Me.TabPage13.SuspendLayout()
		CType(Me.Ex_AddFrame_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_AddFrame_1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage3.SuspendLayout()
		CType(Me.Ex_AddFrame_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_AddFrame_6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage10.SuspendLayout()
		CType(Me.Ex_AddFrame_4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Tab_Page3.SuspendLayout()
		Me.TabPage18.SuspendLayout()
		Me.Tab_Page5.SuspendLayout()
		Me.tbStandard.SuspendLayout()
		CType(Me.PanelOptions4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_S_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_S_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_S_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_S_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_S_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_S_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_S_2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbPower.SuspendLayout()
		CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_P_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_P_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_P_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_P_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_P_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_P_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_P_2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbModular.SuspendLayout()
		CType(Me.Paneloptions3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_MP_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_MP_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_MP_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_MP_2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbSuper.SuspendLayout()
		CType(Me.Paneloptions0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_X_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_X_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_X_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_BaseFrame_X_2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Tab_Page12.SuspendLayout()
		Me.TabPage6.SuspendLayout()
		Me.TabPage7.SuspendLayout()
		Me.TabPage17.SuspendLayout()
		Me.Tab_Page11.SuspendLayout()
		Me.TabPage19.SuspendLayout()
		CType(Me.Ex_Glazed_Centered7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Ex_Glazed_Centered12, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage16.SuspendLayout()
		CType(Me.Ex_Glazed_Double4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage22.SuspendLayout()
		CType(Me.Ex_Open, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Tab_Page4.SuspendLayout()
		Me.TabPage21.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.Tab_Page0.SuspendLayout()
		Me.TabPage24.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.Tab_Page10.SuspendLayout()
		Me.TabPage11.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.SuspendLayout()
		'
		'StatusBar
		'
		Me.StatusBar.AllowMerge = False
		Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor})
		Me.StatusBar.Location = New System.Drawing.Point(0, 498)
		Me.StatusBar.Name = "StatusBar"
		Me.StatusBar.Size = New System.Drawing.Size(858, 24)
		Me.StatusBar.SizingGrip = False
		Me.StatusBar.Stretch = False
		Me.StatusBar.TabIndex = 86
		'
		'ToolStripStatusLabel0
		'
		Me.ToolStripStatusLabel0.AutoSize = False
		Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
		Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
		Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(600, 19)
		Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ToolStripStatusLabel7
		'
		Me.ToolStripStatusLabel7.AutoSize = False
		Me.ToolStripStatusLabel7.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
		Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(100, 19)
		Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ToolStripStatusLabel8
		'
		Me.ToolStripStatusLabel8.AutoSize = False
		Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
		Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(135, 19)
		'
		'picStatusBarColor
		'
		Me.picStatusBarColor.AutoSize = False
		Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.picStatusBarColor.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.picStatusBarColor.Name = "picStatusBarColor"
		Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
		Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
		'
		'mnuMain
		'
		Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
		Me.mnuMain.Location = New System.Drawing.Point(0, 0)
		Me.mnuMain.Name = "mnuMain"
		Me.mnuMain.Size = New System.Drawing.Size(858, 24)
		Me.mnuMain.TabIndex = 84
		'
		'mnuFile
		'
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuImport, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrintPreview, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Size = New System.Drawing.Size(35, 20)
		Me.mnuFile.Text = "&File"
		'
		'mnuNew
		'
		Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
		Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuNew.Name = "mnuNew"
		Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
		Me.mnuNew.Size = New System.Drawing.Size(206, 22)
		Me.mnuNew.Tag = "New"
		Me.mnuNew.Text = "&New"
		'
		'mnuOpen
		'
		Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
		Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuOpen.Name = "mnuOpen"
		Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
		Me.mnuOpen.Size = New System.Drawing.Size(206, 22)
		Me.mnuOpen.Text = "&Open"
		'
		'mnuImport
		'
		Me.mnuImport.Name = "mnuImport"
		Me.mnuImport.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
		Me.mnuImport.Size = New System.Drawing.Size(206, 22)
		Me.mnuImport.Tag = "Import"
		Me.mnuImport.Text = "Import"
		'
		'mnuSave
		'
		Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
		Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuSave.Name = "mnuSave"
		Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
		Me.mnuSave.Size = New System.Drawing.Size(206, 22)
		Me.mnuSave.Text = "&Save"
		'
		'mnuSaveAs
		'
		Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
		Me.mnuSaveAs.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(206, 22)
		Me.mnuSaveAs.Tag = "SaveAs"
		Me.mnuSaveAs.Text = "&Save As"
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(203, 6)
		'
		'mnuPrintPreview
		'
		Me.mnuPrintPreview.Image = CType(resources.GetObject("mnuPrintPreview.Image"), System.Drawing.Image)
		Me.mnuPrintPreview.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuPrintPreview.Name = "mnuPrintPreview"
		Me.mnuPrintPreview.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
		Me.mnuPrintPreview.Size = New System.Drawing.Size(206, 22)
		Me.mnuPrintPreview.Text = "Pre&view Panel Type"
		'
		'mnuPrint
		'
		Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
		Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
		Me.mnuPrint.Size = New System.Drawing.Size(206, 22)
		Me.mnuPrint.Text = "&Print"
		'
		'ToolStripSeparator2
		'
		Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
		Me.ToolStripSeparator2.Size = New System.Drawing.Size(203, 6)
		'
		'mnuClose
		'
		Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
		Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
		Me.mnuClose.Size = New System.Drawing.Size(206, 22)
		Me.mnuClose.Tag = "Close"
		Me.mnuClose.Text = "&Close"
		'
		'mnuView
		'
		Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.ToolStripSeparator18, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
		Me.mnuView.Name = "mnuView"
		Me.mnuView.ShortcutKeys = System.Windows.Forms.Keys.None
		Me.mnuView.Size = New System.Drawing.Size(41, 20)
		Me.mnuView.Text = "&View"
		'
		'mnuPN
		'
		Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
		Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuPN.Name = "mnuPN"
		Me.mnuPN.Size = New System.Drawing.Size(172, 22)
		Me.mnuPN.Text = "Part Num&ber"
		'
		'ToolStripSeparator18
		'
		Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
		Me.ToolStripSeparator18.Size = New System.Drawing.Size(169, 6)
		'
		'mnuGraphic
		'
		Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
		Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuGraphic.Name = "mnuGraphic"
		Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
		Me.mnuGraphic.Tag = "Graph"
		Me.mnuGraphic.Text = "Graphic"
		'
		'mnuStatusbar
		'
		Me.mnuStatusbar.Checked = True
		Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
		Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
		Me.mnuStatusbar.Name = "mnuStatusbar"
		Me.mnuStatusbar.ShortcutKeys = System.Windows.Forms.Keys.F5
		Me.mnuStatusbar.Size = New System.Drawing.Size(172, 22)
		Me.mnuStatusbar.Text = "Show Status Bar"
		'
		'mnuOnTop
		'
		Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
		Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuOnTop.Name = "mnuOnTop"
		Me.mnuOnTop.ShortcutKeys = System.Windows.Forms.Keys.F6
		Me.mnuOnTop.Size = New System.Drawing.Size(172, 22)
		Me.mnuOnTop.Text = "Always on Top"
		'
		'mnuPath
		'
		Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
		Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuPath.Name = "mnuPath"
		Me.mnuPath.ShortcutKeys = System.Windows.Forms.Keys.F7
		Me.mnuPath.Size = New System.Drawing.Size(172, 22)
		Me.mnuPath.Text = "Project Path"
		'
		'mnuShowTip
		'
		Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
		Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuShowTip.Name = "mnuShowTip"
		Me.mnuShowTip.ShortcutKeys = System.Windows.Forms.Keys.F8
		Me.mnuShowTip.Size = New System.Drawing.Size(172, 22)
		Me.mnuShowTip.Tag = "Tip"
		Me.mnuShowTip.Text = "Tool Tip"
		'
		'mnuOptions
		'
		Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuProperties})
		Me.mnuOptions.Name = "mnuOptions"
		Me.mnuOptions.Size = New System.Drawing.Size(56, 20)
		Me.mnuOptions.Text = "Options"
		'
		'mnuSIFOptions
		'
		Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTag3SideLevel, Me.mnuSIFTag3Color, Me.ToolStripSeparator17, Me.mnuSIFTAG2, Me.ToolStripSeparator6, Me.mnuSIFTag1})
		Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
		Me.mnuSIFOptions.Name = "mnuSIFOptions"
		Me.mnuSIFOptions.Size = New System.Drawing.Size(246, 22)
		Me.mnuSIFOptions.Text = "&SIF Options"
		'
		'mnuSIFTag3SideLevel
		'
		Me.mnuSIFTag3SideLevel.Name = "mnuSIFTag3SideLevel"
		Me.mnuSIFTag3SideLevel.Size = New System.Drawing.Size(228, 22)
		Me.mnuSIFTag3SideLevel.Text = "SIF Tag3 = Type + Side + Level"
		'
		'mnuSIFTag3Color
		'
		Me.mnuSIFTag3Color.Checked = True
		Me.mnuSIFTag3Color.CheckState = System.Windows.Forms.CheckState.Checked
		Me.mnuSIFTag3Color.Name = "mnuSIFTag3Color"
		Me.mnuSIFTag3Color.Size = New System.Drawing.Size(228, 22)
		Me.mnuSIFTag3Color.Text = "SIF Tag3 = Color"
		'
		'ToolStripSeparator17
		'
		Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
		Me.ToolStripSeparator17.Size = New System.Drawing.Size(225, 6)
		'
		'mnuSIFTAG2
		'
		Me.mnuSIFTAG2.Name = "mnuSIFTAG2"
		Me.mnuSIFTAG2.ShortcutKeys = System.Windows.Forms.Keys.F2
		Me.mnuSIFTAG2.Size = New System.Drawing.Size(228, 22)
		Me.mnuSIFTAG2.Text = "SIF Tag2"
		'
		'ToolStripSeparator6
		'
		Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
		Me.ToolStripSeparator6.Size = New System.Drawing.Size(225, 6)
		'
		'mnuSIFTag1
		'
		Me.mnuSIFTag1.Name = "mnuSIFTag1"
		Me.mnuSIFTag1.Size = New System.Drawing.Size(228, 22)
		Me.mnuSIFTag1.Text = "SIF Tag1"
		'
		'mnuPanelOptions
		'
		Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
		Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuPanelOptions.Name = "mnuPanelOptions"
		Me.mnuPanelOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
		Me.mnuPanelOptions.Size = New System.Drawing.Size(246, 22)
		Me.mnuPanelOptions.Text = "&Panel Options"
		'
		'ToolStripSeparator4
		'
		Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
		Me.ToolStripSeparator4.Size = New System.Drawing.Size(243, 6)
		'
		'mnuRemoveTop
		'
		Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
		Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuRemoveTop.Name = "mnuRemoveTop"
		Me.mnuRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
		Me.mnuRemoveTop.Size = New System.Drawing.Size(246, 22)
		Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
		'
		'mnuRemoveAll
		'
		Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
		Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuRemoveAll.Name = "mnuRemoveAll"
		Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
		Me.mnuRemoveAll.Size = New System.Drawing.Size(246, 22)
		Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
		'
		'mnuClearAll
		'
		Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
		Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuClearAll.Name = "mnuClearAll"
		Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
		Me.mnuClearAll.Size = New System.Drawing.Size(246, 22)
		Me.mnuClearAll.Text = "Clear All Elements"
		'
		'ToolStripSeparator5
		'
		Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
		Me.ToolStripSeparator5.Size = New System.Drawing.Size(243, 6)
		'
		'mnuMatch
		'
		Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
		Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuMatch.Name = "mnuMatch"
		Me.mnuMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
		Me.mnuMatch.Size = New System.Drawing.Size(246, 22)
		Me.mnuMatch.Text = "Match Inside to Outside"
		'
		'mnuProperties
		'
		Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
		Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
		Me.mnuProperties.Name = "mnuProperties"
		Me.mnuProperties.Size = New System.Drawing.Size(246, 22)
		Me.mnuProperties.Text = "Properties"
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
		Me.InitializeComponentPart8()
		Me.InitializeComponentPart9()
		Me.InitializeComponentPart10()
	End Sub
#End Region
End Class
