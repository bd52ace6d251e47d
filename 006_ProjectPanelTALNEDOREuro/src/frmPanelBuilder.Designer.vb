Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.pnlGroup = New System.Windows.Forms.Panel()
        Me.fraPanelInfo = New System.Windows.Forms.GroupBox()
        Me.lstPanelPartnumber = New System.Windows.Forms.ListBox()
        Me.pnlTileProperty = New System.Windows.Forms.Panel()
        Me.lblPropPanelPartnum = New System.Windows.Forms.Label()
        Me.lblPropPanelColor = New System.Windows.Forms.Label()
        Me.lblPropPanelLocation = New System.Windows.Forms.Label()
        Me.lblPropPanelWidth = New System.Windows.Forms.Label()
        Me.lblPropPanelHeight = New System.Windows.Forms.Label()
        Me.lblPropPanelLevel = New System.Windows.Forms.Label()
        Me.lblPropPanelSide = New System.Windows.Forms.Label()
        Me.lblPropPanelType = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtTag2 = New System.Windows.Forms.TextBox()
        Me.TabG_12 = New System.Windows.Forms.RadioButton()
        Me.TabG_11 = New System.Windows.Forms.RadioButton()
        Me.TabG_2 = New System.Windows.Forms.RadioButton()
        Me.TabG_1 = New System.Windows.Forms.RadioButton()
        Me.TabG_9 = New System.Windows.Forms.RadioButton()
        Me.TabG_6 = New System.Windows.Forms.RadioButton()
        Me.fraSave = New System.Windows.Forms.GroupBox()
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lstTypesList = New System.Windows.Forms.ListBox()
        Me.mnuPopup_File = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboTypes = New System.Windows.Forms.ComboBox()
        Me.btnSaveType = New System.Windows.Forms.Button()
        Me.TabG_7 = New System.Windows.Forms.RadioButton()
        Me.TabG_5 = New System.Windows.Forms.RadioButton()
        Me.TabG_4 = New System.Windows.Forms.RadioButton()
        Me.TabG_0 = New System.Windows.Forms.RadioButton()
        Me.TabG_10 = New System.Windows.Forms.RadioButton()
        Me.TabG_8 = New System.Windows.Forms.RadioButton()
        Me.TabG_3 = New System.Windows.Forms.RadioButton()
        Me.pnlDesign = New System.Windows.Forms.Panel()
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlType = New System.Windows.Forms.Panel()
        Me.pnlLabel4 = New System.Windows.Forms.Panel()
        Me.outsidePic_4 = New System.Windows.Forms.PictureBox()
        Me.lblPanelOut4 = New System.Windows.Forms.Label()
        Me.InsidePanel_4 = New System.Windows.Forms.Panel()
        Me.pnlSideLabel = New System.Windows.Forms.Panel()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.lblDoorSwing = New System.Windows.Forms.Label()
        Me.pnlLabel0 = New System.Windows.Forms.Panel()
        Me.outsidePic_0 = New System.Windows.Forms.PictureBox()
        Me.lblPanelOut0 = New System.Windows.Forms.Label()
        Me.pnlLabel1 = New System.Windows.Forms.Panel()
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox()
        Me.lblPanelOut1 = New System.Windows.Forms.Label()
        Me.pnlLabel2 = New System.Windows.Forms.Panel()
        Me.outsidePic_2 = New System.Windows.Forms.PictureBox()
        Me.lblPanelOut2 = New System.Windows.Forms.Label()
        Me.pnlLabel3 = New System.Windows.Forms.Panel()
        Me.outsidePic_3 = New System.Windows.Forms.PictureBox()
        Me.lblPanelOut3 = New System.Windows.Forms.Label()
        Me.InsidePanel_1 = New System.Windows.Forms.Panel()
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel()
        Me.InsidePanel_2 = New System.Windows.Forms.Panel()
        Me.OutsidePanel_2 = New System.Windows.Forms.Panel()
        Me.OutsidePanel_3 = New System.Windows.Forms.Panel()
        Me.OutsidePanel_4 = New System.Windows.Forms.Panel()
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel()
        Me.lblPowerIn = New System.Windows.Forms.Label()
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel()
        Me.lblPowerOut = New System.Windows.Forms.Label()
        Me.InsidePanel_3 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel()
        Me.lblOutMark3 = New System.Windows.Forms.Label()
        Me.lblOutMark2 = New System.Windows.Forms.Label()
        Me.lblOutMark1 = New System.Windows.Forms.Label()
        Me.lblOutMark0 = New System.Windows.Forms.Label()
        Me.OutsideR = New System.Windows.Forms.Panel()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.InsidePanel_0 = New System.Windows.Forms.Panel()
        Me.lblInMark3 = New System.Windows.Forms.Label()
        Me.lblInMark2 = New System.Windows.Forms.Label()
        Me.lblInMark0 = New System.Windows.Forms.Label()
        Me.lblInMark1 = New System.Windows.Forms.Label()
        Me.InsideR = New System.Windows.Forms.Panel()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.pnlTopTrim = New System.Windows.Forms.Panel()
        Me.lblTopTrimText = New System.Windows.Forms.Label()
        Me.lblTopTrim = New System.Windows.Forms.Label()
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox()
        Me.picHeightBox = New System.Windows.Forms.Panel()
        Me.lblTotalHeight = New System.Windows.Forms.Label()
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label()
        Me.lblAddOnHeight = New System.Windows.Forms.Label()
        Me.LabelStackHeight = New System.Windows.Forms.Label()
        Me.lblBaseHeight = New System.Windows.Forms.Label()
        Me.LabelBaseHeight = New System.Windows.Forms.Label()
        Me.LabelTotalHeight = New System.Windows.Forms.Label()
        Me.lblPanelType = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tab_Page6 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Ex_AddFrame6 = New System.Windows.Forms.PictureBox()
        Me.Ex_AddFrame3 = New System.Windows.Forms.PictureBox()
        Me.lblAddOnNumber3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame5 = New System.Windows.Forms.PictureBox()
        Me.lblAddOnNumber6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame4 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblAddonSep2 = New System.Windows.Forms.Label()
        Me.lblAddOnNumber4 = New System.Windows.Forms.Label()
        Me.lblAddOnSep1 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame2 = New System.Windows.Forms.PictureBox()
        Me.lblAddOnNumber5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame1 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblAddOnNumber2 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame0 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblAddOnNumber0 = New System.Windows.Forms.Label()
        Me.lblAddOnNumber1 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Tab_Page9 = New System.Windows.Forms.TabControl()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Ex_Baseboard3 = New System.Windows.Forms.PictureBox()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Ex_Baseboard2 = New System.Windows.Forms.PictureBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Ex_Baseboard1 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page12 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Painted2 = New System.Windows.Forms.PictureBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Painted1 = New System.Windows.Forms.PictureBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Ex_Painted0 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page0 = New System.Windows.Forms.TabControl()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Ex_wood6 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Ex_wood5 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Ex_wood4 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Ex_wood3 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Ex_wood2 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Ex_wood1 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Ex_wood0 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Ex_Laminate6 = New System.Windows.Forms.PictureBox()
        Me.Ex_Laminate5 = New System.Windows.Forms.PictureBox()
        Me.Ex_Laminate4 = New System.Windows.Forms.PictureBox()
        Me.Ex_Laminate3 = New System.Windows.Forms.PictureBox()
        Me.Ex_Laminate2 = New System.Windows.Forms.PictureBox()
        Me.Ex_Laminate1 = New System.Windows.Forms.PictureBox()
        Me.Ex_Laminate0 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page7 = New System.Windows.Forms.TabControl()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Ex_Door = New System.Windows.Forms.PictureBox()
        Me.PanelOptions2 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page10 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Ex_Perforated = New System.Windows.Forms.PictureBox()
        Me.Tab_Page3 = New System.Windows.Forms.TabControl()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Ex_Whiteboard4 = New System.Windows.Forms.PictureBox()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Ex_Whiteboard3 = New System.Windows.Forms.PictureBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Ex_Whiteboard2 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Ex_Whiteboard1 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page2 = New System.Windows.Forms.TabControl()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Ex_Accessory1 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Ex_Accessory0 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page8 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Ex_Architectural6 = New System.Windows.Forms.PictureBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Ex_Architectural5 = New System.Windows.Forms.PictureBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Ex_Architectural2 = New System.Windows.Forms.PictureBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Ex_Architectural1 = New System.Windows.Forms.PictureBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Ex_Architectural8 = New System.Windows.Forms.PictureBox()
        Me.Ex_Architectural7 = New System.Windows.Forms.PictureBox()
        Me.Ex_Architectural4 = New System.Windows.Forms.PictureBox()
        Me.Ex_Architectural3 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page5 = New System.Windows.Forms.TabControl()
        Me.tbModular = New System.Windows.Forms.TabPage()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.paneloptions0 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_MPR_4 = New System.Windows.Forms.PictureBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_MPR_2 = New System.Windows.Forms.PictureBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_MPR_3 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_MPR_0 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_MPR_1 = New System.Windows.Forms.PictureBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_MP_4 = New System.Windows.Forms.PictureBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_MP_2 = New System.Windows.Forms.PictureBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_MP_3 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_MP_0 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_MP_1 = New System.Windows.Forms.PictureBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.tbSuper = New System.Windows.Forms.TabPage()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.PanelOptions1 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_SR4 = New System.Windows.Forms.PictureBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_SR2 = New System.Windows.Forms.PictureBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_SR3 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_SR0 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_SR1 = New System.Windows.Forms.PictureBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_S4 = New System.Windows.Forms.PictureBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_S2 = New System.Windows.Forms.PictureBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_S3 = New System.Windows.Forms.PictureBox()
        Me.Ex_BaseFrame_S1 = New System.Windows.Forms.PictureBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Ex_BaseFrame_S0 = New System.Windows.Forms.PictureBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Tab_Page1 = New System.Windows.Forms.TabControl()
        Me.tbAcoustic = New System.Windows.Forms.TabPage()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Ex_Acoustic4 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Ex_Acoustic1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Ex_Acoustic0 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Ex_Tackable = New System.Windows.Forms.PictureBox()
        Me.Tab_Page4 = New System.Windows.Forms.TabControl()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Ex_Power3 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Ex_AccessDoor3 = New System.Windows.Forms.PictureBox()
        Me.Ex_AccessDoor4 = New System.Windows.Forms.PictureBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Ex_AccessDoor1 = New System.Windows.Forms.PictureBox()
        Me.Ex_AccessDoor2 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Tab_Page11 = New System.Windows.Forms.TabControl()
        Me.tabSingleGlazed = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Ex_Glazed10 = New System.Windows.Forms.PictureBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Ex_Glazed9 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.picInfo1 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Ex_Glazed8 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Ex_Glazed6 = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Ex_Glazed4 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Ex_Glazed2 = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Ex_Glazed5 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Ex_Glazed7 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Ex_Glazed3 = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Ex_Glazed1 = New System.Windows.Forms.PictureBox()
        Me.tabDoubleGlazed = New System.Windows.Forms.TabPage()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Ex_GlazedD20 = New System.Windows.Forms.PictureBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Ex_Glazed19 = New System.Windows.Forms.PictureBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Ex_Glazed18 = New System.Windows.Forms.PictureBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Ex_Glazed16 = New System.Windows.Forms.PictureBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Ex_Glazed14 = New System.Windows.Forms.PictureBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Ex_Glazed12 = New System.Windows.Forms.PictureBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Ex_Glazed15 = New System.Windows.Forms.PictureBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Ex_Glazed17 = New System.Windows.Forms.PictureBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Ex_Glazed13 = New System.Windows.Forms.PictureBox()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Ex_Glazed11 = New System.Windows.Forms.PictureBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.picInfo2 = New System.Windows.Forms.PictureBox()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Ex_Open2 = New System.Windows.Forms.PictureBox()
        Me.Ex_Open1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPN = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGraphic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatusbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOnTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPath = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowTip = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFTag3SideLevel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFTag3Color = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTAG2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTag1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPanelOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip()
        Me.btNew = New System.Windows.Forms.ToolStripButton()
        Me.btOpen = New System.Windows.Forms.ToolStripButton()
        Me.btSave = New System.Windows.Forms.ToolStripButton()
        Me.btSaveAs = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPrint = New System.Windows.Forms.ToolStripButton()
        Me.btPrintPreview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPN = New System.Windows.Forms.ToolStripButton()
        Me.btGraphic = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.btCatalogView = New System.Windows.Forms.ToolStripButton()
        Me.btOnTop = New System.Windows.Forms.ToolStripButton()
        Me.btStatus = New System.Windows.Forms.ToolStripButton()
        Me.btToolTip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.btHelp = New System.Windows.Forms.ToolStripButton()
        Me.btExit = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInput = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tstpad9 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad10 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad11 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad12 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad13 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad14 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad8 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad6 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad7 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad4 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad5 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad2 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad3 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad1 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.Tstpad0 = New ProjectPanelTALNEDOR_Euro.TSTPAD()
        Me.pnlGroup.SuspendLayout()
        Me.fraPanelInfo.SuspendLayout()
        Me.pnlTileProperty.SuspendLayout()
        Me.fraSave.SuspendLayout()
        Me.mnuPopup_File.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.mnuPopupPanel.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.pnlLabel4.SuspendLayout()
        CType(Me.outsidePic_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSideLabel.SuspendLayout()
        Me.pnlLabel0.SuspendLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel1.SuspendLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel2.SuspendLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel3.SuspendLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InsidePanel_raceway.SuspendLayout()
        Me.OutsidePanel_raceway.SuspendLayout()
        Me.InsidePanel_3.SuspendLayout()
        Me.OutsidePanel_0.SuspendLayout()
        Me.OutsideR.SuspendLayout()
        Me.InsidePanel_0.SuspendLayout()
        Me.InsideR.SuspendLayout()
        Me.pnlTopTrim.SuspendLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picHeightBox.SuspendLayout()
        Me.Tab_Page6.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.Ex_AddFrame6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page9.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        CType(Me.Ex_Baseboard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Baseboard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Baseboard1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.Painted2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Painted1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Painted0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page0.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        CType(Me.Ex_wood6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Ex_Laminate6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.Ex_Perforated, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        CType(Me.Ex_Whiteboard4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        CType(Me.Ex_Accessory1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Accessory0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.Ex_Architectural6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.Ex_Architectural8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page5.SuspendLayout()
        Me.tbModular.SuspendLayout()
        CType(Me.paneloptions0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSuper.SuspendLayout()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.tbAcoustic.SuspendLayout()
        CType(Me.Ex_Acoustic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.Ex_Tackable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        CType(Me.Ex_Power3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.Ex_AccessDoor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AccessDoor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AccessDoor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AccessDoor2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page11.SuspendLayout()
        Me.tabSingleGlazed.SuspendLayout()
        CType(Me.Ex_Glazed10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDoubleGlazed.SuspendLayout()
        CType(Me.Ex_GlazedD20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.Ex_Open2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Open1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuMain.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.mnuPopupTile.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.Controls.Add(Me.fraPanelInfo)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.fraSave)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_0)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 49)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(857, 443)
        Me.pnlGroup.TabIndex = 90
        '
        'fraPanelInfo
        '
        Me.fraPanelInfo.Controls.Add(Me.lstPanelPartnumber)
        Me.fraPanelInfo.Controls.Add(Me.pnlTileProperty)
        Me.fraPanelInfo.Controls.Add(Me.Label65)
        Me.fraPanelInfo.Controls.Add(Me.txtTag2)
        Me.fraPanelInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPanelInfo.Location = New System.Drawing.Point(720, 373)
        Me.fraPanelInfo.Name = "fraPanelInfo"
        Me.fraPanelInfo.Size = New System.Drawing.Size(135, 230)
        Me.fraPanelInfo.TabIndex = 63
        Me.fraPanelInfo.TabStop = False
        Me.fraPanelInfo.Text = "Panel Information"
        '
        'lstPanelPartnumber
        '
        Me.lstPanelPartnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPanelPartnumber.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPanelPartnumber.FormattingEnabled = True
        Me.lstPanelPartnumber.ItemHeight = 12
        Me.lstPanelPartnumber.Location = New System.Drawing.Point(2, 190)
        Me.lstPanelPartnumber.Name = "lstPanelPartnumber"
        Me.lstPanelPartnumber.Size = New System.Drawing.Size(130, 38)
        Me.lstPanelPartnumber.TabIndex = 6
        Me.lstPanelPartnumber.TabStop = False
        '
        'pnlTileProperty
        '
        Me.pnlTileProperty.BackColor = System.Drawing.Color.White
        Me.pnlTileProperty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelPartnum)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelColor)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelLocation)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelWidth)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelHeight)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelLevel)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelSide)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelType)
        Me.pnlTileProperty.Controls.Add(Me.Label71)
        Me.pnlTileProperty.Controls.Add(Me.Label72)
        Me.pnlTileProperty.Controls.Add(Me.Label73)
        Me.pnlTileProperty.Controls.Add(Me.Label74)
        Me.pnlTileProperty.Controls.Add(Me.Label70)
        Me.pnlTileProperty.Controls.Add(Me.Label69)
        Me.pnlTileProperty.Controls.Add(Me.Label68)
        Me.pnlTileProperty.Controls.Add(Me.Label67)
        Me.pnlTileProperty.Controls.Add(Me.Label66)
        Me.pnlTileProperty.ForeColor = System.Drawing.Color.Black
        Me.pnlTileProperty.Location = New System.Drawing.Point(2, 49)
        Me.pnlTileProperty.Name = "pnlTileProperty"
        Me.pnlTileProperty.Size = New System.Drawing.Size(130, 138)
        Me.pnlTileProperty.TabIndex = 5
        '
        'lblPropPanelPartnum
        '
        Me.lblPropPanelPartnum.AutoSize = True
        Me.lblPropPanelPartnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelPartnum.Location = New System.Drawing.Point(47, 119)
        Me.lblPropPanelPartnum.Name = "lblPropPanelPartnum"
        Me.lblPropPanelPartnum.Size = New System.Drawing.Size(40, 12)
        Me.lblPropPanelPartnum.TabIndex = 16
        Me.lblPropPanelPartnum.Text = "#######"
        '
        'lblPropPanelColor
        '
        Me.lblPropPanelColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.lblPropPanelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPropPanelColor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelColor.Location = New System.Drawing.Point(47, 103)
        Me.lblPropPanelColor.Name = "lblPropPanelColor"
        Me.lblPropPanelColor.Size = New System.Drawing.Size(70, 14)
        Me.lblPropPanelColor.TabIndex = 15
        Me.lblPropPanelColor.Text = "                      "
        '
        'lblPropPanelLocation
        '
        Me.lblPropPanelLocation.AutoSize = True
        Me.lblPropPanelLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelLocation.Location = New System.Drawing.Point(47, 89)
        Me.lblPropPanelLocation.Name = "lblPropPanelLocation"
        Me.lblPropPanelLocation.Size = New System.Drawing.Size(52, 12)
        Me.lblPropPanelLocation.TabIndex = 14
        Me.lblPropPanelLocation.Text = "Base frame"
        '
        'lblPropPanelWidth
        '
        Me.lblPropPanelWidth.AutoSize = True
        Me.lblPropPanelWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelWidth.ForeColor = System.Drawing.Color.Gray
        Me.lblPropPanelWidth.Location = New System.Drawing.Point(47, 75)
        Me.lblPropPanelWidth.Name = "lblPropPanelWidth"
        Me.lblPropPanelWidth.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelWidth.TabIndex = 13
        Me.lblPropPanelWidth.Text = "xx"
        '
        'lblPropPanelHeight
        '
        Me.lblPropPanelHeight.AutoSize = True
        Me.lblPropPanelHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelHeight.Location = New System.Drawing.Point(47, 61)
        Me.lblPropPanelHeight.Name = "lblPropPanelHeight"
        Me.lblPropPanelHeight.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelHeight.TabIndex = 12
        Me.lblPropPanelHeight.Text = "32"
        '
        'lblPropPanelLevel
        '
        Me.lblPropPanelLevel.AutoSize = True
        Me.lblPropPanelLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelLevel.Location = New System.Drawing.Point(47, 47)
        Me.lblPropPanelLevel.Name = "lblPropPanelLevel"
        Me.lblPropPanelLevel.Size = New System.Drawing.Size(10, 12)
        Me.lblPropPanelLevel.TabIndex = 11
        Me.lblPropPanelLevel.Text = "2"
        '
        'lblPropPanelSide
        '
        Me.lblPropPanelSide.AutoSize = True
        Me.lblPropPanelSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelSide.Location = New System.Drawing.Point(47, 33)
        Me.lblPropPanelSide.Name = "lblPropPanelSide"
        Me.lblPropPanelSide.Size = New System.Drawing.Size(37, 12)
        Me.lblPropPanelSide.TabIndex = 10
        Me.lblPropPanelSide.Text = "Outside"
        '
        'lblPropPanelType
        '
        Me.lblPropPanelType.AutoSize = True
        Me.lblPropPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelType.Location = New System.Drawing.Point(47, 19)
        Me.lblPropPanelType.Name = "lblPropPanelType"
        Me.lblPropPanelType.Size = New System.Drawing.Size(42, 12)
        Me.lblPropPanelType.TabIndex = 9
        Me.lblPropPanelType.Text = "Tackable"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(17, 117)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(26, 12)
        Me.Label71.TabIndex = 8
        Me.Label71.Text = "PN#:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(13, 103)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 12)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "Color:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(0, 89)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(43, 12)
        Me.Label73.TabIndex = 6
        Me.Label73.Text = "Location:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(12, 75)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 12)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Width:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(11, 61)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 12)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "Hight:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(10, 47)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 12)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "Level:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 33)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 12)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "Side:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(10, 19)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 12)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Type:"
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(-1, -1)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(131, 20)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Element Properties"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(7, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(49, 14)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "sif Tag 2"
        '
        'txtTag2
        '
        Me.txtTag2.BackColor = System.Drawing.Color.White
        Me.txtTag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2.Location = New System.Drawing.Point(2, 26)
        Me.txtTag2.MaxLength = 20
        Me.txtTag2.Name = "txtTag2"
        Me.txtTag2.Size = New System.Drawing.Size(130, 20)
        Me.txtTag2.TabIndex = 100
        '
        'TabG_12
        '
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_12.FlatAppearance.BorderSize = 2
        Me.TabG_12.Location = New System.Drawing.Point(647, 34)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(65, 30)
        Me.TabG_12.TabIndex = 46
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Painted Eements")
        Me.TabG_12.UseVisualStyleBackColor = True
        '
        'TabG_11
        '
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Location = New System.Drawing.Point(581, 4)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(65, 30)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Glazed/Open Elements")
        Me.TabG_11.UseVisualStyleBackColor = True
        '
        'TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()

    End Sub

End Class
