Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.pnlGroup = New System.Windows.Forms.Panel
        Me.pnlProperty = New System.Windows.Forms.Panel
        Me.lstTypesList = New System.Windows.Forms.ListBox
        Me.PropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.lblProperty = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tlbPanelType = New System.Windows.Forms.ToolStrip
        Me.btnSavePanelType = New System.Windows.Forms.ToolStripButton
        Me.btnOpenPanelType = New System.Windows.Forms.ToolStripButton
        Me.btnPreviewPanelType = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.mnuDeleteType = New System.Windows.Forms.ToolStripButton
        Me.mnuRefreshType = New System.Windows.Forms.ToolStripButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
        Me.cboTypes = New System.Windows.Forms.ComboBox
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
        Me.pnlDesign = New System.Windows.Forms.Panel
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
        Me.pnlType = New System.Windows.Forms.Panel
        Me.pnlRacewayCover = New System.Windows.Forms.Panel
        Me.picRacewayCover = New System.Windows.Forms.PictureBox
        Me.lblRacewayCover = New System.Windows.Forms.Label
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
        Me.TabG_12 = New System.Windows.Forms.RadioButton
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
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Ex_Open = New System.Windows.Forms.PictureBox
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
        Me.Tab_Page0 = New System.Windows.Forms.TabControl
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
        Me.Tab_Page4 = New System.Windows.Forms.TabControl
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
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Ex_Door = New System.Windows.Forms.PictureBox
        Me.PanelOptions2 = New System.Windows.Forms.PictureBox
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
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label45 = New System.Windows.Forms.Label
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
        Me.ToolBar = New System.Windows.Forms.ToolStrip
        Me.Ex_AccessDoor__AD = New GaldaLinPAD
        Me.Ex_AccessDoor_ADH = New GaldaLinPAD
        Me.Ex_AccessDoor_APC = New GaldaLinPAD
        Me.Ex_AccessDoor_APD = New GaldaLinPAD
        Me.Ex_AccessDoor_AEC = New GaldaLinPAD
        Me.Ex_AccessDoor_AED = New GaldaLinPAD
        Me.Ex_CableModule = New GaldaLinPAD
        Me.GaldaLinPAD1 = New GaldaLinPAD
        Me.Ex_Laminate13 = New GaldaLinPAD
        Me.GaldaLinPAD2 = New GaldaLinPAD
        Me.Ex_Laminate12 = New GaldaLinPAD
        Me.GaldaLinPAD3 = New GaldaLinPAD
        Me.Ex_Laminate10 = New GaldaLinPAD
        Me.GaldaLinPAD4 = New GaldaLinPAD
        Me.Ex_Laminate11 = New GaldaLinPAD
        Me.GaldaLinPAD5 = New GaldaLinPAD
        Me.GaldaLinPAD6 = New GaldaLinPAD
        Me.Ex_Laminate8 = New GaldaLinPAD
        Me.GaldaLinPAD7 = New GaldaLinPAD
        Me.Ex_Laminate9 = New GaldaLinPAD
        Me.GaldaLinPAD8 = New GaldaLinPAD
        Me.Ex_Laminate5 = New GaldaLinPAD
        Me.GaldaLinPAD9 = New GaldaLinPAD
        Me.Ex_Laminate7 = New GaldaLinPAD
        Me.GaldaLinPAD10 = New GaldaLinPAD
        Me.Ex_Laminate6 = New GaldaLinPAD
        Me.GaldaLinPAD11 = New GaldaLinPAD
        Me.Ex_Laminate1 = New GaldaLinPAD
        Me.GaldaLinPAD12 = New GaldaLinPAD
        Me.Ex_Laminate2 = New GaldaLinPAD
        Me.GaldaLinPAD13 = New GaldaLinPAD
        Me.Ex_Laminate3 = New GaldaLinPAD
        Me.Ex_Laminate4 = New GaldaLinPAD
        Me.Ex_Laminate14 = New GaldaLinPAD
        Me.Ex_Tackable13 = New GaldaLinPAD
        Me.Ex_Tackable12 = New GaldaLinPAD
        Me.Ex_Tackable10 = New GaldaLinPAD
        Me.Ex_Tackable11 = New GaldaLinPAD
        Me.Ex_Tackable8 = New GaldaLinPAD
        Me.Ex_Tackable9 = New GaldaLinPAD
        Me.Ex_Tackable5 = New GaldaLinPAD
        Me.Ex_Tackable7 = New GaldaLinPAD
        Me.Ex_Tackable6 = New GaldaLinPAD
        Me.Ex_Tackable2 = New GaldaLinPAD
        Me.Ex_Tackable3 = New GaldaLinPAD
        Me.Ex_Tackable4 = New GaldaLinPAD
        Me.Ex_Accessory8 = New GaldaLinPAD
        Me.Ex_Accessory6 = New GaldaLinPAD
        Me.Ex_Accessory4 = New GaldaLinPAD
        Me.Ex_Accessory2 = New GaldaLinPAD
        Me.Ex_Grill14 = New GaldaLinPAD
        Me.Ex_Grill4 = New GaldaLinPAD
        Me.Ex_veneer13 = New GaldaLinPAD
        Me.Ex_veneer12 = New GaldaLinPAD
        Me.Ex_veneer10 = New GaldaLinPAD
        Me.Ex_veneer11 = New GaldaLinPAD
        Me.Ex_veneer8 = New GaldaLinPAD
        Me.Ex_veneer9 = New GaldaLinPAD
        Me.Ex_veneer5 = New GaldaLinPAD
        Me.Ex_veneer7 = New GaldaLinPAD
        Me.Ex_veneer6 = New GaldaLinPAD
        Me.Ex_veneer1 = New GaldaLinPAD
        Me.Ex_veneer2 = New GaldaLinPAD
        Me.Ex_veneer3 = New GaldaLinPAD
        Me.Ex_veneer4 = New GaldaLinPAD
        Me.Ex_veneerBase14 = New GaldaLinPAD
        Me.Ex_Painted13 = New GaldaLinPAD
        Me.Ex_Painted12 = New GaldaLinPAD
        Me.Ex_Painted10 = New GaldaLinPAD
        Me.Ex_Painted11 = New GaldaLinPAD
        Me.Ex_Painted8 = New GaldaLinPAD
        Me.Ex_Painted9 = New GaldaLinPAD
        Me.Ex_Painted5 = New GaldaLinPAD
        Me.Ex_Painted7 = New GaldaLinPAD
        Me.Ex_Painted6 = New GaldaLinPAD
        Me.Ex_Painted1 = New GaldaLinPAD
        Me.Ex_Painted2 = New GaldaLinPAD
        Me.Ex_Painted3 = New GaldaLinPAD
        Me.Ex_Painted4 = New GaldaLinPAD
        Me.Ex_Painted14 = New GaldaLinPAD
        Me.Ex_Architecturalb_EC = New GaldaLinPAD
        Me.Ex_ArchitecturalB_ED = New GaldaLinPAD
        Me.Ex_Architectural4_EC = New GaldaLinPAD
        Me.Ex_Architectural4_ED = New GaldaLinPAD
        Me.Ex_ArchitecturalB_PC = New GaldaLinPAD
        Me.Ex_ArchitecturalB_PD = New GaldaLinPAD
        Me.Ex_Architectural4_PC = New GaldaLinPAD
        Me.Ex_Architectural4_PD = New GaldaLinPAD
        Me.Ex_Whiteboard9 = New GaldaLinPAD
        Me.Ex_Whiteboard8 = New GaldaLinPAD
        Me.Ex_Whiteboard7 = New GaldaLinPAD
        Me.Ex_Whiteboard6 = New GaldaLinPAD
        Me.Ex_Whiteboard4 = New GaldaLinPAD
        Me.Ex_Whiteboard5 = New GaldaLinPAD
        Me.Ex_Whiteboard3 = New GaldaLinPAD
        Me.Ex_Acoustic13 = New GaldaLinPAD
        Me.Ex_Acoustic12 = New GaldaLinPAD
        Me.Ex_Acoustic10 = New GaldaLinPAD
        Me.Ex_Acoustic11 = New GaldaLinPAD
        Me.Ex_Acoustic8 = New GaldaLinPAD
        Me.Ex_Acoustic9 = New GaldaLinPAD
        Me.Ex_Acoustic5 = New GaldaLinPAD
        Me.Ex_Acoustic7 = New GaldaLinPAD
        Me.Ex_Acoustic6 = New GaldaLinPAD
        Me.Ex_Acoustic1 = New GaldaLinPAD
        Me.Ex_Acoustic2 = New GaldaLinPAD
        Me.Ex_Acoustic3 = New GaldaLinPAD
        Me.Ex_Acoustic4 = New GaldaLinPAD
        Me.Ex_Acoustic14 = New GaldaLinPAD
        Me.pnlGroup.SuspendLayout()
        Me.pnlProperty.SuspendLayout()
        Me.tlbPanelType.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.mnuPopupPanel.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.pnlRacewayCover.SuspendLayout()
        CType(Me.picRacewayCover, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Tab_Page9.SuspendLayout()
        Me.TabPage25.SuspendLayout()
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
        Me.TabPage20.SuspendLayout()
        CType(Me.Ex_Glazed_AS_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed_AS_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed_AS_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed_AD_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed_AD_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed_AD_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.Ex_Open, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Tab_Page0.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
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
        Me.Tab_Page1.SuspendLayout()
        Me.Acoustic.SuspendLayout()
        Me.ABase.SuspendLayout()
        Me.mnuPopupTile.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.pnlGroup.Controls.Add(Me.pnlProperty)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_0)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 52)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(860, 450)
        Me.pnlGroup.TabIndex = 74
        '
        'pnlProperty
        '
        Me.pnlProperty.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlProperty.Controls.Add(Me.lstTypesList)
        Me.pnlProperty.Controls.Add(Me.PropertyGrid)
        Me.pnlProperty.Controls.Add(Me.lblProperty)
        Me.pnlProperty.Controls.Add(Me.Label5)
        Me.pnlProperty.Controls.Add(Me.tlbPanelType)
        Me.pnlProperty.Controls.Add(Me.Label16)
        Me.pnlProperty.Controls.Add(Me.txtPanelTypeDescription)
        Me.pnlProperty.Controls.Add(Me.cboTypes)
        Me.pnlProperty.Location = New System.Drawing.Point(710, 0)
        Me.pnlProperty.Name = "pnlProperty"
        Me.pnlProperty.Size = New System.Drawing.Size(146, 447)
        Me.pnlProperty.TabIndex = 88
        '
        'lstTypesList
        '
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.HorizontalScrollbar = True
        Me.lstTypesList.Location = New System.Drawing.Point(2, 99)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(142, 197)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        '
        'PropertyGrid
        '
        Me.PropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid.HelpVisible = False
        Me.PropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertyGrid.Location = New System.Drawing.Point(2, 314)
        Me.PropertyGrid.Name = "PropertyGrid"
        Me.PropertyGrid.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGrid.Size = New System.Drawing.Size(142, 130)
        Me.PropertyGrid.TabIndex = 0
        Me.PropertyGrid.ToolbarVisible = False
        Me.PropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'lblProperty
        '
        Me.lblProperty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperty.ForeColor = System.Drawing.Color.Black
        Me.lblProperty.Location = New System.Drawing.Point(2, 299)
        Me.lblProperty.Name = "lblProperty"
        Me.lblProperty.Size = New System.Drawing.Size(142, 15)
        Me.lblProperty.TabIndex = 0
        Me.lblProperty.Text = "Element Properties"
        Me.lblProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Panel Type Name"
        '
        'tlbPanelType
        '
        Me.tlbPanelType.AutoSize = False
        Me.tlbPanelType.Dock = System.Windows.Forms.DockStyle.None
        Me.tlbPanelType.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbPanelType.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSavePanelType, Me.btnOpenPanelType, Me.btnPreviewPanelType, Me.ToolStripButton6, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.tlbPanelType.Location = New System.Drawing.Point(2, 74)
        Me.tlbPanelType.Name = "tlbPanelType"
        Me.tlbPanelType.Size = New System.Drawing.Size(142, 25)
        Me.tlbPanelType.TabIndex = 3
        '
        'btnSavePanelType
        '
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"), System.Drawing.Image)
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        '
        'btnOpenPanelType
        '
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"), System.Drawing.Image)
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
        '
        'btnPreviewPanelType
        '
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"), System.Drawing.Image)
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Tag = "Select"
        Me.ToolStripButton6.ToolTipText = "Select all panel types"
        '
        'mnuDeleteType
        '
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"), System.Drawing.Image)
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 22)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        '
        'mnuRefreshType
        '
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"), System.Drawing.Image)
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 22)
        Me.mnuRefreshType.Tag = "Refresh"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label16.Location = New System.Drawing.Point(2, 38)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(142, 16)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Panel Type Description"
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 54)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(142, 20)
        Me.txtPanelTypeDescription.TabIndex = 1
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(1, 17)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(144, 21)
        Me.cboTypes.TabIndex = 0
        '
        'TabG_11
        '
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Location = New System.Drawing.Point(576, 30)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(65, 30)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Glazed/Open Element")
        Me.TabG_11.UseVisualStyleBackColor = True
        '
        'TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Location = New System.Drawing.Point(444, 30)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(65, 30)
        Me.TabG_2.TabIndex = 44
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Accessory / Grill Element")
        Me.TabG_2.UseVisualStyleBackColor = True
        '
        'TabG_1
        '
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Location = New System.Drawing.Point(378, 0)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(65, 30)
        Me.TabG_1.TabIndex = 3
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Acoustic Element")
        Me.TabG_1.UseVisualStyleBackColor = True
        '
        'TabG_9
        '
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Location = New System.Drawing.Point(510, 0)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(65, 30)
        Me.TabG_9.TabIndex = 42
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Tackable Element")
        Me.TabG_9.UseVisualStyleBackColor = True
        '
        'TabG_6
        '
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.BackgroundImage = CType(resources.GetObject("TabG_6.BackgroundImage"), System.Drawing.Image)
        Me.TabG_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Location = New System.Drawing.Point(672, 222)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(35, 72)
        Me.TabG_6.TabIndex = 31
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Add-On Panel")
        Me.TabG_6.UseVisualStyleBackColor = False
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"), System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
    End Sub

End Class
