Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAllElements = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCMatchOutside2Inside = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Ex_Architectural_Floor29 = New System.Windows.Forms.PictureBox
        Me.Ex_Arch_Floor_Corridor29 = New System.Windows.Forms.PictureBox
        Me.Ex_Architectural_Floor41 = New System.Windows.Forms.PictureBox
        Me.Label233 = New System.Windows.Forms.Label
        Me.Ex_Arch_Floor_Corridor41 = New System.Windows.Forms.PictureBox
        Me.Label236 = New System.Windows.Forms.Label
        Me.Ex_Architectural_Floor20 = New System.Windows.Forms.PictureBox
        Me.Ex_Arch_Floor_Corridor35 = New System.Windows.Forms.PictureBox
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Ex_Arch_Floor_Corridor20 = New System.Windows.Forms.PictureBox
        Me.Tab_Page3 = New System.Windows.Forms.TabControl
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Tab_Page2 = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlushCW35 = New System.Windows.Forms.PictureBox
        Me.Acoustic = New System.Windows.Forms.TabPage
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlushCW29 = New System.Windows.Forms.PictureBox
        Me.Ex_Fabric_FloorFlushCW41 = New System.Windows.Forms.PictureBox
        Me.Label214 = New System.Windows.Forms.Label
        Me.Tab_Page1 = New System.Windows.Forms.TabControl
        Me.TabPage38 = New System.Windows.Forms.TabPage
        Me.Label218 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlush35 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_FloorFlush29 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_FloorFlush20 = New System.Windows.Forms.PictureBox
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlush41 = New System.Windows.Forms.PictureBox
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.TabPage40 = New System.Windows.Forms.TabPage
        Me.Ex_Fabric_FloorFlush35 = New System.Windows.Forms.PictureBox
        Me.Ex_Fabric_FloorFlush29 = New System.Windows.Forms.PictureBox
        Me.Ex_Fabric_FloorFlush41 = New System.Windows.Forms.PictureBox
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlush20 = New System.Windows.Forms.PictureBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Tab_Page10 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.TabPage41 = New System.Windows.Forms.TabPage
        Me.Label216 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlushCW20 = New System.Windows.Forms.PictureBox
        Me.Label215 = New System.Windows.Forms.Label
        Me.Ex_Architectural_Floor35 = New System.Windows.Forms.PictureBox
        Me.Label255 = New System.Windows.Forms.Label
        Me.lblTotalHeight = New System.Windows.Forms.Label
        Me.lblBaseHeight = New System.Windows.Forms.Label
        Me.lblAddOnHeight = New System.Windows.Forms.Label
        Me.TabPage35 = New System.Windows.Forms.TabPage
        Me.LabelBaseHeight = New System.Windows.Forms.Label
        Me.LabelTotalHeight = New System.Windows.Forms.Label
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel
        Me.LabelStackHeight = New System.Windows.Forms.Label
        Me.lblPanelType = New System.Windows.Forms.Label
        Me.lblInMark2 = New System.Windows.Forms.Label
        Me.picHeightBox = New System.Windows.Forms.Panel
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Tab_Page14 = New System.Windows.Forms.TabControl
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.ex_WoodPower_FS7 = New System.Windows.Forms.PictureBox
        Me.ex_WoodPower_FS4 = New System.Windows.Forms.PictureBox
        Me.Label266 = New System.Windows.Forms.Label
        Me.ex_WoodPower_FS9 = New System.Windows.Forms.PictureBox
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.InsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblInMark3 = New System.Windows.Forms.Label
        Me.lblInMark0 = New System.Windows.Forms.Label
        Me.lblInMark1 = New System.Windows.Forms.Label
        Me.lblOutMark2 = New System.Windows.Forms.Label
        Me.pnlLablel0 = New System.Windows.Forms.Panel
        Me.outsidePic_0 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut0 = New System.Windows.Forms.Label
        Me.lblOutMark3 = New System.Windows.Forms.Label
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblOutMark1 = New System.Windows.Forms.Label
        Me.lblOutMark0 = New System.Windows.Forms.Label
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut1 = New System.Windows.Forms.Label
        Me.OutsidePanel_3 = New System.Windows.Forms.Panel
        Me.pnlLablel1 = New System.Windows.Forms.Panel
        Me.pnlLablel2 = New System.Windows.Forms.Panel
        Me.outsidePic_2 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut2 = New System.Windows.Forms.Label
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel
        Me.InsidePanel_3 = New System.Windows.Forms.Panel
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel
        Me.pnlLablel3 = New System.Windows.Forms.Panel
        Me.outsidePic_3 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut3 = New System.Windows.Forms.Label
        Me.InsidePanel_2 = New System.Windows.Forms.Panel
        Me.TabPage36 = New System.Windows.Forms.TabPage
        Me.Tab_Page9 = New System.Windows.Forms.TabControl
        Me.ex_Metal_FS4 = New System.Windows.Forms.PictureBox
        Me.ex_Metal_FS7 = New System.Windows.Forms.PictureBox
        Me.ex_Metal_FS11 = New System.Windows.Forms.PictureBox
        Me.Label301 = New System.Windows.Forms.Label
        Me.ex_Metal_FS9 = New System.Windows.Forms.PictureBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.ex_Metal_FSC11 = New System.Windows.Forms.PictureBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.ex_Metal_FSC7 = New System.Windows.Forms.PictureBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.ex_Metal_FSC9 = New System.Windows.Forms.PictureBox
        Me.ex_Metal_FSC13 = New System.Windows.Forms.PictureBox
        Me.TabPage28 = New System.Windows.Forms.TabPage
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.ex_Metal_FSC4 = New System.Windows.Forms.PictureBox
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.ex_Metal_FS13 = New System.Windows.Forms.PictureBox
        Me.TabPage30 = New System.Windows.Forms.TabPage
        Me.Label152 = New System.Windows.Forms.Label
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.Tab_Page4 = New System.Windows.Forms.TabControl
        Me.Ex_Standard5 = New System.Windows.Forms.PictureBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Paneloptions3 = New System.Windows.Forms.PictureBox
        Me.Ex_Semi_Segmented3 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Ex_Standard4 = New System.Windows.Forms.PictureBox
        Me.tbSegmented = New System.Windows.Forms.TabPage
        Me.Ex_Segmented5 = New System.Windows.Forms.PictureBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Ex_Segmented4 = New System.Windows.Forms.PictureBox
        Me.Label252 = New System.Windows.Forms.Label
        Me.Paneloptions0 = New System.Windows.Forms.PictureBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Ex_Segmented2 = New System.Windows.Forms.PictureBox
        Me.Ex_Segmented3 = New System.Windows.Forms.PictureBox
        Me.Ex_Segmented0 = New System.Windows.Forms.PictureBox
        Me.Ex_Segmented1 = New System.Windows.Forms.PictureBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.tbSemi_Seg = New System.Windows.Forms.TabPage
        Me.PanelOptions1 = New System.Windows.Forms.PictureBox
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Ex_Door = New System.Windows.Forms.PictureBox
        Me.PanelOptions2 = New System.Windows.Forms.PictureBox
        Me.Ex_Standard3 = New System.Windows.Forms.PictureBox
        Me.tbstandard = New System.Windows.Forms.TabPage
        Me.Ex_Standard0 = New System.Windows.Forms.PictureBox
        Me.Ex_Standard1 = New System.Windows.Forms.PictureBox
        Me.Ex_Standard2 = New System.Windows.Forms.PictureBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Tab_Page5 = New System.Windows.Forms.TabControl
        Me.tbSegmentedrail = New System.Windows.Forms.TabPage
        Me.Ex_SegmentedRail3 = New System.Windows.Forms.PictureBox
        Me.Ex_SegmentedRail2 = New System.Windows.Forms.PictureBox
        Me.Ex_SegmentedRail1 = New System.Windows.Forms.PictureBox
        Me.Ex_SegmentedRail0 = New System.Windows.Forms.PictureBox
        Me.Ex_SegmentedRail5 = New System.Windows.Forms.PictureBox
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.PanelOptions4 = New System.Windows.Forms.PictureBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.ex_Laminate_FS13 = New System.Windows.Forms.PictureBox
        Me.ex_Laminate_FS4 = New System.Windows.Forms.PictureBox
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.ex_Laminate_FS9 = New System.Windows.Forms.PictureBox
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.ex_Laminate_FS7 = New System.Windows.Forms.PictureBox
        Me.ex_Laminate_FSC4 = New System.Windows.Forms.PictureBox
        Me.Tab_Page13 = New System.Windows.Forms.TabControl
        Me.ex_Laminate_FSC7 = New System.Windows.Forms.PictureBox
        Me.ex_Laminate_FSC11 = New System.Windows.Forms.PictureBox
        Me.Label279 = New System.Windows.Forms.Label
        Me.ex_Laminate_FSC9 = New System.Windows.Forms.PictureBox
        Me.ex_Laminate_FS11 = New System.Windows.Forms.PictureBox
        Me.Label268 = New System.Windows.Forms.Label
        Me.ex_Laminate_FSC13 = New System.Windows.Forms.PictureBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Tab_Page12 = New System.Windows.Forms.TabControl
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.pnlSideLabel = New System.Windows.Forms.Panel
        Me.Label57 = New System.Windows.Forms.Label
        Me.lblDoorSwing = New System.Windows.Forms.Label
        Me.lblAddOnNumber45 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_45 = New System.Windows.Forms.PictureBox
        Me.Label292 = New System.Windows.Forms.Label
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox
        Me.Label291 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.lblAddOnNumber0 = New System.Windows.Forms.Label
        Me.Label290 = New System.Windows.Forms.Label
        Me.lblAddOnNumber2 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.lblAddOnNumber1 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_25 = New System.Windows.Forms.PictureBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazed15 = New System.Windows.Forms.PictureBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazed30 = New System.Windows.Forms.PictureBox
        Me.lblAddOnNumber60 = New System.Windows.Forms.Label
        Me.lblAddOnNumber6 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_60 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAddOnNumber40 = New System.Windows.Forms.Label
        Me.lblAddOnNumber80 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_80 = New System.Windows.Forms.PictureBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.pnlAddOn = New System.Windows.Forms.Panel
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_40 = New System.Windows.Forms.PictureBox
        Me.lblAddOnNumber25 = New System.Windows.Forms.Label
        Me.KPO = New System.Windows.Forms.TabPage
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.TabG_9 = New System.Windows.Forms.RadioButton
        Me.TabG_4 = New System.Windows.Forms.RadioButton
        Me.Label182 = New System.Windows.Forms.Label
        Me.TabG_11 = New System.Windows.Forms.RadioButton
        Me.TabG_2 = New System.Windows.Forms.RadioButton
        Me.TabG_1 = New System.Windows.Forms.RadioButton
        Me.TabG_6 = New System.Windows.Forms.RadioButton
        Me.TabG_5 = New System.Windows.Forms.RadioButton
        Me.TabG_8 = New System.Windows.Forms.RadioButton
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabG_3 = New System.Windows.Forms.RadioButton
        Me.TabG_10 = New System.Windows.Forms.RadioButton
        Me.Label118 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazedSymmetric15 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleArchGlazedSymmetric24 = New System.Windows.Forms.PictureBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TabG_13 = New System.Windows.Forms.RadioButton
        Me.Ex_DoubleArchGlazedSymmetric30 = New System.Windows.Forms.PictureBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.TabG_14 = New System.Windows.Forms.RadioButton
        Me.Label136 = New System.Windows.Forms.Label
        Me.TabG_12 = New System.Windows.Forms.RadioButton
        Me.Label47 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazed24 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchDoubleGlazedCorridor15 = New System.Windows.Forms.PictureBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Ex_ArchDoubleGlazedCorridor24 = New System.Windows.Forms.PictureBox
        Me.Tab_Page11 = New System.Windows.Forms.TabControl
        Me.Label103 = New System.Windows.Forms.Label
        Me.Ex_ArchDoubleGlazedCorridor30 = New System.Windows.Forms.PictureBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label141 = New System.Windows.Forms.Label
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.stbFormate = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip
        Me.btNew = New System.Windows.Forms.ToolStripButton
        Me.btOpen = New System.Windows.Forms.ToolStripButton
        Me.btSave = New System.Windows.Forms.ToolStripButton
        Me.btSaveAs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.btPrint = New System.Windows.Forms.ToolStripButton
        Me.btPreviewPanelType = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.btPN = New System.Windows.Forms.ToolStripButton
        Me.btGraphic = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.btCatalogView = New System.Windows.Forms.ToolStripButton
        Me.btOnTop = New System.Windows.Forms.ToolStripButton
        Me.btStatus = New System.Windows.Forms.ToolStripButton
        Me.btToolTip = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.btHelp = New System.Windows.Forms.ToolStripButton
        Me.btExit = New System.Windows.Forms.ToolStripButton
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPowerType = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGlazingFinish = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPattern = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuMakeSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSIFTAG2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSIFTag4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFTag5Color = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFTag5SideLevel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPath = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowTip = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPanelOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCMatchIn2Out = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFlattened = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPanelMatrix = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOnTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStatusbar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGraphic = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPreviewPanelType = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuImportPaneltype = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImport_Express = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImport_SIF = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImport_Project = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPN = New System.Windows.Forms.ToolStripMenuItem
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlushCW29 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_FloorFlushCW41 = New System.Windows.Forms.PictureBox
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlushCW35 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_FloorFlushCW20 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage34 = New System.Windows.Forms.TabPage
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TabPage33 = New System.Windows.Forms.TabPage
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.lblAddOnNumber80B = New System.Windows.Forms.Label
        Me.TabPage32 = New System.Windows.Forms.TabPage
        Me.Ex_AddFrame_80B = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblAddOnNumber30 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_30 = New System.Windows.Forms.PictureBox
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.lblAddOnNumber50 = New System.Windows.Forms.Label
        Me.Label293 = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.Label297 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_50 = New System.Windows.Forms.PictureBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage37 = New System.Windows.Forms.TabPage
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label30 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazed24 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazed15 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchGlazed30 = New System.Windows.Forms.PictureBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazedSymmetric30 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazedSymmetric15 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchGlazedSymmetric24 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.pnlProperty = New System.Windows.Forms.Panel
        Me.cboTypes = New System.Windows.Forms.ComboBox
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
        Me.lstTypesList = New System.Windows.Forms.ListBox
        Me.PropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.lblProperty = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.tlbPanelType = New System.Windows.Forms.ToolStrip
        Me.btnSavePanelType = New System.Windows.Forms.ToolStripButton
        Me.btnOpenPanelType = New System.Windows.Forms.ToolStripButton
        Me.btnPreviewPanelType = New System.Windows.Forms.ToolStripButton
        Me.mnuDeleteType = New System.Windows.Forms.ToolStripButton
        Me.mnuRefreshType = New System.Windows.Forms.ToolStripButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.TabG_7 = New System.Windows.Forms.RadioButton
        Me.InsidePanel_1 = New System.Windows.Forms.Panel
        Me.pnlDesign = New System.Windows.Forms.Panel
        Me.pnlType = New System.Windows.Forms.Panel
        Me.OutsidePanel_2 = New System.Windows.Forms.Panel
        Me.pnlTopTrim = New System.Windows.Forms.Panel
        Me.lblTopTrimText = New System.Windows.Forms.Label
        Me.lblTopTrim = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.TabPage29 = New System.Windows.Forms.TabPage
        Me.Ex_ArchGlazedCorridor15 = New System.Windows.Forms.PictureBox
        Me.Tab_Page8 = New System.Windows.Forms.TabControl
        Me.TabPage27 = New System.Windows.Forms.TabPage
        Me.Label315 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazedCorridor30 = New System.Windows.Forms.PictureBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazedCorridor24 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchGlazedCorridor14 = New System.Windows.Forms.PictureBox
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.Ex_ArchDoubleGlazedCorridor14 = New System.Windows.Forms.PictureBox
        Me.Label316 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_1 = New System.Windows.Forms.PictureBox
        Me.pnlGroup = New System.Windows.Forms.Panel
        Me.Ex_AddFrame_0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page6 = New System.Windows.Forms.TabControl
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_Corridor12 = New TormeNex
        Me.Ex_Acoustic_Corridor10 = New TormeNex
        Me.Ex_Acoustic_Corridor8 = New TormeNex
        Me.Ex_Acoustic_Corridor6 = New TormeNex
        Me.Ex_Acoustic_Corridor5 = New TormeNex
        Me.Ex_Acoustic_Corridor3 = New TormeNex
        Me.Ex_Acoustic_Corridor2 = New TormeNex
        Me.Ex_Acoustic_Corridor1 = New TormeNex
        Me.Ex_Acoustic_Corridor0 = New TormeNex
        Me.Ex_DoubleGlazed6 = New TormeNex
        Me.Ex_DoubleGlazed3 = New TormeNex
        Me.Ex_DoubleGlazed8 = New TormeNex
        Me.Ex_DoubleGlazed5 = New TormeNex
        Me.Ex_DoubleGlazed2 = New TormeNex
        Me.Ex_DoubleGlazedSym6 = New TormeNex
        Me.Ex_DoubleGlazedSym3 = New TormeNex
        Me.Ex_DoubleGlazedSym8 = New TormeNex
        Me.Ex_DoubleGlazedSym5 = New TormeNex
        Me.Ex_DoubleGlazedSym2 = New TormeNex
        Me.Ex_Glazed6 = New TormeNex
        Me.Ex_Glazed3 = New TormeNex
        Me.Ex_Glazed8 = New TormeNex
        Me.Ex_Glazed5 = New TormeNex
        Me.Ex_Glazed2 = New TormeNex
        Me.Ex_GlazedSymmetric6 = New TormeNex
        Me.Ex_GlazedSymmetric3 = New TormeNex
        Me.Ex_GlazedSymmetric8 = New TormeNex
        Me.Ex_GlazedSymmetric5 = New TormeNex
        Me.Ex_GlazedSymmetric2 = New TormeNex
        Me.Ex_GlasedCorridor14 = New TormeNex
        Me.Ex_GlasedCorridor6 = New TormeNex
        Me.Ex_GlasedCorridor3 = New TormeNex
        Me.Ex_GlasedCorridor8 = New TormeNex
        Me.Ex_GlasedCorridor5 = New TormeNex
        Me.Ex_GlasedCorridor2 = New TormeNex
        Me.Ex_DoubleGlazedCorridor14 = New TormeNex
        Me.Ex_DoubleGlazedCorridor6 = New TormeNex
        Me.Ex_DoubleGlazedCorridor3 = New TormeNex
        Me.Ex_DoubleGlazedCorridor8 = New TormeNex
        Me.Ex_DoubleGlazedCorridor5 = New TormeNex
        Me.Ex_DoubleGlazedCorridor2 = New TormeNex
        Me.Ex_WoodPower8 = New TormeNex
        Me.Ex_WoodPower = New TormeNex
        Me.Ex_WoodPower6 = New TormeNex
        Me.Ex_Whiteboard14 = New TormeNex
        Me.Ex_Whiteboard10 = New TormeNex
        Me.Ex_Whiteboard5 = New TormeNex
        Me.Ex_Whiteboard2 = New TormeNex
        Me.Ex_Whiteboard3 = New TormeNex
        Me.Ex_Whiteboard8 = New TormeNex
        Me.Ex_Whiteboard6 = New TormeNex
        Me.Ex_WhiteboardNO14 = New TormeNex
        Me.Ex_WhiteboardNO10 = New TormeNex
        Me.Ex_WhiteboardNO8 = New TormeNex
        Me.Ex_WhiteboardNO2 = New TormeNex
        Me.Ex_WhiteboardNO3 = New TormeNex
        Me.Ex_WhiteboardNO5 = New TormeNex
        Me.Ex_WhiteboardNO6 = New TormeNex
        Me.Ex_Accessory3 = New TormeNex
        Me.Ex_Accessory2 = New TormeNex
        Me.Ex_Accessory0 = New TormeNex
        Me.Ex_Metal14 = New TormeNex
        Me.Ex_Metal12 = New TormeNex
        Me.Ex_Metal10 = New TormeNex
        Me.Ex_Metal8 = New TormeNex
        Me.Ex_Metal6 = New TormeNex
        Me.Ex_Metal5 = New TormeNex
        Me.Ex_Metal3 = New TormeNex
        Me.Ex_Metal2 = New TormeNex
        Me.Ex_Metal1 = New TormeNex
        Me.Ex_Metal0 = New TormeNex
        Me.Ex_MetalC14 = New TormeNex
        Me.Ex_MetalC5 = New TormeNex
        Me.Ex_MetalC6 = New TormeNex
        Me.Ex_MetalC1 = New TormeNex
        Me.Ex_MetalC12 = New TormeNex
        Me.Ex_MetalC2 = New TormeNex
        Me.Ex_MetalC0 = New TormeNex
        Me.Ex_MetalC10 = New TormeNex
        Me.Ex_MetalC3 = New TormeNex
        Me.Ex_MetalC8 = New TormeNex
        Me.Ex_Fabric14 = New TormeNex
        Me.Ex_Fabric12 = New TormeNex
        Me.Ex_Fabric10 = New TormeNex
        Me.Ex_Fabric8 = New TormeNex
        Me.Ex_Fabric6 = New TormeNex
        Me.Ex_Fabric5 = New TormeNex
        Me.Ex_Fabric3 = New TormeNex
        Me.Ex_Fabric2 = New TormeNex
        Me.Ex_Fabric1 = New TormeNex
        Me.Ex_Fabric0 = New TormeNex
        Me.Ex_Fabric_Corridor14 = New TormeNex
        Me.Ex_Fabric_Corridor12 = New TormeNex
        Me.Ex_Fabric_Corridor10 = New TormeNex
        Me.Ex_Fabric_Corridor8 = New TormeNex
        Me.Ex_Fabric_Corridor6 = New TormeNex
        Me.Ex_Fabric_Corridor5 = New TormeNex
        Me.Ex_Fabric_Corridor3 = New TormeNex
        Me.Ex_Fabric_Corridor2 = New TormeNex
        Me.Ex_Fabric_Corridor1 = New TormeNex
        Me.Ex_Fabric_Corridor0 = New TormeNex
        Me.Ex_Acoustic14 = New TormeNex
        Me.Ex_Acoustic12 = New TormeNex
        Me.Ex_Acoustic10 = New TormeNex
        Me.Ex_Acoustic8 = New TormeNex
        Me.Ex_Acoustic6 = New TormeNex
        Me.Ex_Acoustic5 = New TormeNex
        Me.Ex_Acoustic3 = New TormeNex
        Me.Ex_Acoustic2 = New TormeNex
        Me.Ex_Acoustic1 = New TormeNex
        Me.Ex_Acoustic0 = New TormeNex
        Me.Ex_Wood14 = New TormeNex
        Me.Ex_Wood12 = New TormeNex
        Me.Ex_Wood10 = New TormeNex
        Me.Ex_Wood8 = New TormeNex
        Me.Ex_Wood5 = New TormeNex
        Me.Ex_Wood2 = New TormeNex
        Me.Ex_Wood6 = New TormeNex
        Me.Ex_Wood3 = New TormeNex
        Me.EX_Wood1 = New TormeNex
        Me.Ex_Wood0 = New TormeNex
        Me.Ex_WoodCorridor14 = New TormeNex
        Me.Ex_WoodCorridor12 = New TormeNex
        Me.Ex_WoodCorridor10 = New TormeNex
        Me.Ex_WoodCorridor8 = New TormeNex
        Me.Ex_WoodCorridor5 = New TormeNex
        Me.Ex_WoodCorridor2 = New TormeNex
        Me.Ex_WoodCorridor6 = New TormeNex
        Me.Ex_WoodCorridor3 = New TormeNex
        Me.Ex_WoodCorridor1 = New TormeNex
        Me.Ex_WoodCorridor0 = New TormeNex
        Me.Ex_Architectural12 = New TormeNex
        Me.Ex_Architectural10 = New TormeNex
        Me.Ex_Architectural8 = New TormeNex
        Me.Ex_Architectural6 = New TormeNex
        Me.Ex_Architectural5 = New TormeNex
        Me.Ex_Architectural2 = New TormeNex
        Me.Ex_Architectural1 = New TormeNex
        Me.Ex_Architectural0 = New TormeNex
        Me.Ex_Architectural3 = New TormeNex
        Me.Ex_Architectural14 = New TormeNex
        Me.Ex_Architectural_corridor14 = New TormeNex
        Me.Ex_Architectural_corridor12 = New TormeNex
        Me.Ex_Architectural_corridor10 = New TormeNex
        Me.Ex_Architectural_corridor8 = New TormeNex
        Me.Ex_Architectural_corridor6 = New TormeNex
        Me.Ex_Architectural_corridor5 = New TormeNex
        Me.Ex_Architectural_corridor0 = New TormeNex
        Me.Ex_Architectural_corridor2 = New TormeNex
        Me.Ex_Architectural_corridor1 = New TormeNex
        Me.Ex_Architectural_corridor3 = New TormeNex
        Me.mnuPopupPanel.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        CType(Me.Ex_Architectural_Floor29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Arch_Floor_Corridor29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_Floor41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Arch_Floor_Corridor41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_Floor20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Arch_Floor_Corridor35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Arch_Floor_Corridor20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page3.SuspendLayout()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        CType(Me.Ex_Fabric_FloorFlushCW35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Acoustic.SuspendLayout()
        CType(Me.Ex_Fabric_FloorFlushCW29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlushCW41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.TabPage38.SuspendLayout()
        CType(Me.Ex_Acoustic_FloorFlush35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlush29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlush20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlush41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage40.SuspendLayout()
        CType(Me.Ex_Fabric_FloorFlush35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlush29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlush41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric_FloorFlush20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage41.SuspendLayout()
        CType(Me.Ex_Fabric_FloorFlushCW20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_Floor35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage35.SuspendLayout()
        Me.picHeightBox.SuspendLayout()
        Me.Tab_Page14.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.ex_WoodPower_FS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_WoodPower_FS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_WoodPower_FS9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InsidePanel_0.SuspendLayout()
        Me.pnlLablel0.SuspendLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutsidePanel_0.SuspendLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLablel1.SuspendLayout()
        Me.pnlLablel2.SuspendLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLablel3.SuspendLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage36.SuspendLayout()
        Me.Tab_Page9.SuspendLayout()
        CType(Me.ex_Metal_FS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Metal_FS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Metal_FS11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Metal_FS9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Metal_FSC11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Metal_FSC7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Metal_FSC9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Metal_FSC13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        CType(Me.ex_Metal_FSC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Metal_FS13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage30.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Tab_Page4.SuspendLayout()
        CType(Me.Ex_Standard5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        CType(Me.Paneloptions3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Semi_Segmented3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Standard4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSegmented.SuspendLayout()
        CType(Me.Ex_Segmented5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paneloptions0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSemi_Seg.SuspendLayout()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Standard3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbstandard.SuspendLayout()
        CType(Me.Ex_Standard0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Standard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Standard2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page5.SuspendLayout()
        Me.tbSegmentedrail.SuspendLayout()
        CType(Me.Ex_SegmentedRail3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SegmentedRail2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SegmentedRail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SegmentedRail0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SegmentedRail5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FS13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FS9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FSC4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page13.SuspendLayout()
        CType(Me.ex_Laminate_FSC7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FSC11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FSC9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FS11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Laminate_FSC13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.pnlSideLabel.SuspendLayout()
        CType(Me.Ex_AddFrame_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazed30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_80, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAddOn.SuspendLayout()
        CType(Me.Ex_AddFrame_40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KPO.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.Ex_DoubleArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazed24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.Ex_ArchDoubleGlazedCorridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page11.SuspendLayout()
        CType(Me.Ex_ArchDoubleGlazedCorridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusBar.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.mnuPopupTile.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        CType(Me.Ex_Acoustic_FloorFlushCW29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_FloorFlushCW41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
    End Sub

End Class
