' Declares the controls and the private state of a Windows Forms form. The controls are tab
' controls and pages, panels, labels, picture boxes, radio buttons, toolbar buttons and many
' ZenneRex.TormeNex instances. Every control field is WithEvents, so handlers attached through
' Handles clauses follow whatever object is stored in the field. The private arrays of controls,
' tiles and flags are Nothing until the form's code creates them with ReDim or assigns them, while
' the scalar fields start at False, 0 or Nothing. Option Strict Off allows late binding and
' implicit narrowing conversions, so a bad conversion fails at run time with an exception instead
' of at compile time.
Option Explicit On 
Option Strict Off
Imports System.Threading
Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Like every control field in this class, this is WithEvents: VB wraps it in a property whose
    ''' setter unhooks Handles-clause handlers from the old object and hooks them to the new one.
    ''' Storing a replacement instance keeps those handlers working, and storing Nothing silently
    ''' detaches them.
    ''' </summary>
    Friend WithEvents Ex_Acoustic2 As ZenneRex.TormeNex
    Friend WithEvents Ex_Acoustic1 As ZenneRex.TormeNex
    Friend WithEvents Ex_Acoustic0 As ZenneRex.TormeNex
    ''' <summary>
    ''' The number in a name such as Label194 is part of the identifier only. It is not an index and
    ''' does not link the label to any array element, so each label must be reached by its exact
    ''' name.
    ''' </summary>
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Picture boxes declared one by one like this are reachable only by name. The Ex_Standard,
    ''' Ex_Segmented, Ex_AddFrame, Ex_SegmentedRail, PanelOptions and outsidePic arrays are the only
    ''' indexed access, and they hold nothing until the form's code fills them.
    ''' </summary>
    Friend WithEvents Ex_Fabric_FloorFlushCW29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlushCW41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    ''' <summary>
    ''' Tab_Page1, Tab_Page4, Tab_Page6, Tab_Page8 and Tab_Page10 are individually named TabControl
    ''' fields, each distinct from the Tab_Page() array declared below. Tab_Page(1) reaches element
    ''' 1 of that array, not this control.
    ''' </summary>
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' A TabPage is only shown while it sits in its TabControl's TabPages collection. The field
    ''' keeps its reference even after the page is removed from that collection, so the page can be
    ''' put back later.
    ''' </summary>
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlush35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_FloorFlush29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_FloorFlush20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlush41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents TabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Fabric_FloorFlush35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlush29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlush41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlush20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These named Fabric controls are separate from the Fabric() and Fabric_Corridor() arrays
    ''' declared below. An array slot refers to one of them only if the form's code stores it there.
    ''' </summary>
    Friend WithEvents Ex_Fabric12 As ZenneRex.TormeNex
    Friend WithEvents Ex_Fabric10 As ZenneRex.TormeNex
    ''' <summary>
    ''' From here many fields are Public rather than Friend. Public makes the control reachable
    ''' through a form reference from any assembly, while Friend limits it to this project.
    ''' Narrowing one back to Friend breaks any outside code that uses it.
    ''' </summary>
    Public WithEvents Label262 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label301 As System.Windows.Forms.Label
    Public WithEvents Label112 As System.Windows.Forms.Label
    Public WithEvents Label304 As System.Windows.Forms.Label
    Public WithEvents Label113 As System.Windows.Forms.Label
    Public WithEvents Label90 As System.Windows.Forms.Label
    Public WithEvents Label111 As System.Windows.Forms.Label
    Public WithEvents Label302 As System.Windows.Forms.Label
    Public WithEvents Label305 As System.Windows.Forms.Label
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents Label92 As System.Windows.Forms.Label
    Public WithEvents Label100 As System.Windows.Forms.Label
    Public WithEvents Label280 As System.Windows.Forms.Label
    Public WithEvents Label93 As System.Windows.Forms.Label
    Public WithEvents Label306 As System.Windows.Forms.Label
    Public WithEvents Label309 As System.Windows.Forms.Label
    Public WithEvents Label308 As System.Windows.Forms.Label
    Public WithEvents Label307 As System.Windows.Forms.Label
    Public WithEvents Label303 As System.Windows.Forms.Label
    Public WithEvents Label94 As System.Windows.Forms.Label
    Public WithEvents Label300 As System.Windows.Forms.Label
    Public WithEvents Label281 As System.Windows.Forms.Label
    Public WithEvents Label208 As System.Windows.Forms.Label
    Public WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Ex_WoodCorridor6 As ZenneRex.TormeNex
    Friend WithEvents Ex_WoodCorridor3 As ZenneRex.TormeNex
    Friend WithEvents Ex_WoodCorridor1 As ZenneRex.TormeNex
    Friend WithEvents Ex_WoodCorridor0 As ZenneRex.TormeNex
    Public WithEvents Label187 As System.Windows.Forms.Label
    Public WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood8 As ZenneRex.TormeNex
    Public WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood5 As ZenneRex.TormeNex
    Public WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Wood2 As ZenneRex.TormeNex
    Public WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood6 As ZenneRex.TormeNex
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood3 As ZenneRex.TormeNex
    ''' <summary>
    ''' EX_Wood1 differs from its neighbours only in letter case. VB identifiers are
    ''' case-insensitive, so Ex_Wood1 and EX_Wood1 name this same field, and declaring a second
    ''' field spelled Ex_Wood1 here would be a duplicate-declaration error.
    ''' </summary>
    Friend WithEvents EX_Wood1 As ZenneRex.TormeNex
    Friend WithEvents Ex_Wood0 As ZenneRex.TormeNex
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents Ex_Metal1 As ZenneRex.TormeNex
    ''' <summary>
    ''' Ex_Standard0 to Ex_Standard5 are separate fields from the Ex_Standard() array. The digit in
    ''' the name does not make Ex_Standard5 element 5 of that array.
    ''' </summary>
    Public WithEvents Ex_Standard5 As System.Windows.Forms.PictureBox
    Public WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents Label70 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label106 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Paneloptions3 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Semi_Segmented3 As System.Windows.Forms.PictureBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Ex_Standard4 As System.Windows.Forms.PictureBox
    Friend WithEvents tbSegmented As System.Windows.Forms.TabPage
    Public WithEvents Ex_Segmented5 As System.Windows.Forms.PictureBox
    Public WithEvents Label114 As System.Windows.Forms.Label
    Public WithEvents Ex_Segmented4 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Segmented2 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Segmented3 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Segmented0 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Segmented1 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Door As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Standard3 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Standard0 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Standard1 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Standard2 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_SegmentedRail3 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_SegmentedRail2 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_SegmentedRail1 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_SegmentedRail0 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_SegmentedRail5 As System.Windows.Forms.PictureBox
    Public WithEvents Label277 As System.Windows.Forms.Label
    Public WithEvents Label275 As System.Windows.Forms.Label
    Public WithEvents Label269 As System.Windows.Forms.Label
    Public WithEvents Label267 As System.Windows.Forms.Label
    Public WithEvents Label270 As System.Windows.Forms.Label
    Public WithEvents Label271 As System.Windows.Forms.Label
    Public WithEvents Label274 As System.Windows.Forms.Label
    Public WithEvents Label272 As System.Windows.Forms.Label
    Public WithEvents Label276 As System.Windows.Forms.Label
    Public WithEvents Label273 As System.Windows.Forms.Label
    Public WithEvents Label279 As System.Windows.Forms.Label
    Public WithEvents Label268 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents lblDoorSwing As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblAddOnNumber labels have the suffixes 0, 1, 2, 6, 25, 30, 40, 45, 50, 60, 80 and 80B.
    ''' These are not contiguous and one is not numeric, so a suffix cannot serve as the position of
    ''' a label in the lblAddOnNumber() array; any code that stores them there must choose its own
    ''' index order.
    ''' </summary>
    Public WithEvents lblAddOnNumber45 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Ex_AddFrame picture boxes use the same kind of sparse suffixes (0, 1, 25, 30, 40, 45,
    ''' 50, 60, 80, 80B). The Ex_AddFrame() array is a different identifier and gets no elements
    ''' from these declarations.
    ''' </summary>
    Public WithEvents Ex_AddFrame_45 As System.Windows.Forms.PictureBox
    Public WithEvents Label292 As System.Windows.Forms.Label
    ''' <summary>
    ''' picTopTrimOption is a control, while TopTrimOption, declared below, is a separate Boolean.
    ''' Changing one does not change the other.
    ''' </summary>
    Public WithEvents picTopTrimOption As System.Windows.Forms.PictureBox
    Public WithEvents Label291 As System.Windows.Forms.Label
    ''' <summary>
    ''' When AutoCheck is on, radio buttons in the same parent container are mutually exclusive:
    ''' checking one clears the others in that container. Moving a button to another panel or page
    ''' takes it out of that group.
    ''' </summary>
    Public WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents lblAddOnNumber0 As System.Windows.Forms.Label
    Public WithEvents Label290 As System.Windows.Forms.Label
    Public WithEvents lblAddOnNumber2 As System.Windows.Forms.Label
    Public WithEvents Label289 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label127 As System.Windows.Forms.Label
    Public WithEvents Label137 As System.Windows.Forms.Label
    Public WithEvents Label121 As System.Windows.Forms.Label
    Public WithEvents lblAddOnNumber1 As System.Windows.Forms.Label
    Public WithEvents Ex_AddFrame_25 As System.Windows.Forms.PictureBox
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Ex_DoubleArchGlazed15 As System.Windows.Forms.PictureBox
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label250 As System.Windows.Forms.Label
    Public WithEvents Ex_DoubleArchGlazed30 As System.Windows.Forms.PictureBox
    Public WithEvents lblAddOnNumber60 As System.Windows.Forms.Label
    Public WithEvents lblAddOnNumber6 As System.Windows.Forms.Label
    Public WithEvents Ex_AddFrame_60 As System.Windows.Forms.PictureBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents lblAddOnNumber40 As System.Windows.Forms.Label
    Public WithEvents lblAddOnNumber80 As System.Windows.Forms.Label
    Public WithEvents Ex_AddFrame_80 As System.Windows.Forms.PictureBox
    Public WithEvents Label157 As System.Windows.Forms.Label
    Public WithEvents Label278 As System.Windows.Forms.Label
    Public WithEvents Label139 As System.Windows.Forms.Label
    Public WithEvents Label140 As System.Windows.Forms.Label
    Public WithEvents Label138 As System.Windows.Forms.Label
    Public WithEvents Label134 As System.Windows.Forms.Label
    Public WithEvents Label133 As System.Windows.Forms.Label
    Public WithEvents Label132 As System.Windows.Forms.Label
    Public WithEvents Ex_AddFrame_40 As System.Windows.Forms.PictureBox
    Public WithEvents lblAddOnNumber25 As System.Windows.Forms.Label
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents Ex_DoubleGlazedCorridor14 As ZenneRex.TormeNex
    Public WithEvents Label287 As System.Windows.Forms.Label
    Public WithEvents Label198 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents Label191 As System.Windows.Forms.Label
    Public WithEvents Label190 As System.Windows.Forms.Label
    Public WithEvents Label189 As System.Windows.Forms.Label
    ''' <summary>
    ''' The spelling "Glased" is part of these identifiers. Code and Handles clauses must use it
    ''' exactly as written, or they refer to a name that does not exist.
    ''' </summary>
    Public WithEvents Ex_GlasedCorridor14 As ZenneRex.TormeNex
    Public WithEvents Label283 As System.Windows.Forms.Label
    Public WithEvents Ex_GlasedCorridor8 As ZenneRex.TormeNex
    Public WithEvents Ex_GlasedCorridor5 As ZenneRex.TormeNex
    Public WithEvents Label181 As System.Windows.Forms.Label
    Public WithEvents Ex_GlasedCorridor6 As ZenneRex.TormeNex
    Public WithEvents Ex_GlasedCorridor3 As ZenneRex.TormeNex
    ''' <summary>
    ''' TabG_1 to TabG_14 are declared one by one and out of numeric order; TabG_7 is Friend while
    ''' the rest are Public. The Pages() array is the only indexed RadioButton collection here, and
    ''' it holds none of them until the form's code stores them.
    ''' </summary>
    Public WithEvents TabG_9 As System.Windows.Forms.RadioButton
    Public WithEvents TabG_4 As System.Windows.Forms.RadioButton
    Public WithEvents Label182 As System.Windows.Forms.Label
    Public WithEvents TabG_11 As System.Windows.Forms.RadioButton
    Public WithEvents TabG_2 As System.Windows.Forms.RadioButton
    Public WithEvents Ex_DoubleGlazedCorridor3 As ZenneRex.TormeNex
    Public WithEvents TabG_1 As System.Windows.Forms.RadioButton
    Public WithEvents TabG_6 As System.Windows.Forms.RadioButton
    Public WithEvents Ex_DoubleGlazedCorridor6 As ZenneRex.TormeNex
    Public WithEvents TabG_5 As System.Windows.Forms.RadioButton
    Public WithEvents TabG_8 As System.Windows.Forms.RadioButton
    Public WithEvents Ex_DoubleGlazedCorridor8 As ZenneRex.TormeNex
    Public WithEvents Ex_DoubleGlazedCorridor5 As ZenneRex.TormeNex
    Public WithEvents Ex_DoubleGlazedCorridor2 As ZenneRex.TormeNex
    Public WithEvents TabG_3 As System.Windows.Forms.RadioButton
    Public WithEvents TabG_10 As System.Windows.Forms.RadioButton
    Public WithEvents Label118 As System.Windows.Forms.Label
    Public WithEvents Ex_DoubleArchGlazedSymmetric15 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_DoubleArchGlazedSymmetric24 As System.Windows.Forms.PictureBox
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents TabG_13 As System.Windows.Forms.RadioButton
    Public WithEvents Ex_DoubleArchGlazedSymmetric30 As System.Windows.Forms.PictureBox
    Public WithEvents Label142 As System.Windows.Forms.Label
    Public WithEvents TabG_14 As System.Windows.Forms.RadioButton
    Public WithEvents Label136 As System.Windows.Forms.Label
    Public WithEvents TabG_12 As System.Windows.Forms.RadioButton
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Ex_DoubleArchGlazed24 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_ArchDoubleGlazedCorridor15 As System.Windows.Forms.PictureBox
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Ex_GlasedCorridor2 As ZenneRex.TormeNex
    Public WithEvents Label117 As System.Windows.Forms.Label
    Public WithEvents Label168 As System.Windows.Forms.Label
    Public WithEvents Label164 As System.Windows.Forms.Label
    Public WithEvents Label169 As System.Windows.Forms.Label
    Public WithEvents Label170 As System.Windows.Forms.Label
    Public WithEvents Ex_ArchDoubleGlazedCorridor24 As System.Windows.Forms.PictureBox
    Public WithEvents Label103 As System.Windows.Forms.Label
    Public WithEvents Ex_ArchDoubleGlazedCorridor30 As System.Windows.Forms.PictureBox
    Public WithEvents Label141 As System.Windows.Forms.Label
    Public WithEvents Label228 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Ex_Acoustic_Corridor12 As ZenneRex.TormeNex
    Public WithEvents Ex_Acoustic_FloorFlushCW29 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Acoustic_FloorFlushCW41 As System.Windows.Forms.PictureBox
    Public WithEvents Label230 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label231 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Ex_Acoustic_Corridor10 As ZenneRex.TormeNex
    Public WithEvents Ex_Acoustic_FloorFlushCW35 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_Acoustic_FloorFlushCW20 As System.Windows.Forms.PictureBox
    Public WithEvents Label163 As System.Windows.Forms.Label
    Public WithEvents Label162 As System.Windows.Forms.Label
    Public WithEvents Label161 As System.Windows.Forms.Label
    Public WithEvents Label160 As System.Windows.Forms.Label
    Public WithEvents Label158 As System.Windows.Forms.Label
    Public WithEvents Label159 As System.Windows.Forms.Label
    Public WithEvents Label229 As System.Windows.Forms.Label
    Public WithEvents Label232 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label299 As System.Windows.Forms.Label
    Public WithEvents Label298 As System.Windows.Forms.Label
    Public WithEvents Label310 As System.Windows.Forms.Label
    Public WithEvents lblAddOnNumber80B As System.Windows.Forms.Label
    Public WithEvents Ex_Acoustic_Corridor8 As ZenneRex.TormeNex
    Public WithEvents Ex_Acoustic_Corridor6 As ZenneRex.TormeNex
    Public WithEvents Ex_Acoustic_Corridor5 As ZenneRex.TormeNex
    Public WithEvents Ex_Acoustic_Corridor3 As ZenneRex.TormeNex
    Public WithEvents Ex_Acoustic_Corridor2 As ZenneRex.TormeNex
    Public WithEvents Ex_Acoustic_Corridor1 As ZenneRex.TormeNex
    Public WithEvents Ex_Acoustic_Corridor0 As ZenneRex.TormeNex
    Public WithEvents Ex_AddFrame_80B As System.Windows.Forms.PictureBox
    Public WithEvents lblAddOnNumber30 As System.Windows.Forms.Label
    Public WithEvents Label284 As System.Windows.Forms.Label
    Public WithEvents Ex_AddFrame_30 As System.Windows.Forms.PictureBox
    Public WithEvents Label285 As System.Windows.Forms.Label
    Public WithEvents Label286 As System.Windows.Forms.Label
    Public WithEvents Label288 As System.Windows.Forms.Label
    Public WithEvents lblAddOnNumber50 As System.Windows.Forms.Label
    Public WithEvents Label293 As System.Windows.Forms.Label
    Public WithEvents Label294 As System.Windows.Forms.Label
    Public WithEvents Label295 As System.Windows.Forms.Label
    Public WithEvents Label296 As System.Windows.Forms.Label
    Public WithEvents Label297 As System.Windows.Forms.Label
    Public WithEvents Ex_AddFrame_50 As System.Windows.Forms.PictureBox
    Public WithEvents Ex_DoubleGlazedSym6 As ZenneRex.TormeNex
    Public WithEvents Ex_DoubleGlazedSym3 As ZenneRex.TormeNex
    Public WithEvents Label171 As System.Windows.Forms.Label
    Public WithEvents Ex_DoubleGlazedSym8 As ZenneRex.TormeNex
    Public WithEvents Ex_DoubleGlazedSym5 As ZenneRex.TormeNex
    Public WithEvents Ex_DoubleGlazedSym2 As ZenneRex.TormeNex
    Public WithEvents Ex_Glazed6 As ZenneRex.TormeNex
    Public WithEvents Ex_Glazed3 As ZenneRex.TormeNex
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Ex_Glazed8 As ZenneRex.TormeNex
    Public WithEvents Ex_Glazed5 As ZenneRex.TormeNex
    Public WithEvents Ex_Glazed2 As ZenneRex.TormeNex
    Public WithEvents Ex_GlazedSymmetric6 As ZenneRex.TormeNex
    Public WithEvents Ex_GlazedSymmetric3 As ZenneRex.TormeNex
    Public WithEvents Label153 As System.Windows.Forms.Label
    Public WithEvents Label154 As System.Windows.Forms.Label
    Public WithEvents Label120 As System.Windows.Forms.Label
    Public WithEvents Label119 As System.Windows.Forms.Label
    Public WithEvents Ex_GlazedSymmetric8 As ZenneRex.TormeNex
    Public WithEvents Ex_GlazedSymmetric5 As ZenneRex.TormeNex
    Public WithEvents Ex_GlazedSymmetric2 As ZenneRex.TormeNex
    ''' <summary>
    ''' From here the declarations use short type names such as PictureBox and Label. The fields
    ''' work the same way as the fully qualified declarations above.
    ''' </summary>
    Public WithEvents Ex_ArchGlazed24 As PictureBox
    Public WithEvents Label41 As Label
    Public WithEvents Ex_ArchGlazed15 As PictureBox
    Public WithEvents Ex_ArchGlazed30 As PictureBox
    Public WithEvents Label46 As Label
    Public WithEvents Ex_ArchGlazedSymmetric30 As PictureBox
    Public WithEvents Ex_ArchGlazedSymmetric15 As PictureBox
    Public WithEvents Ex_ArchGlazedSymmetric24 As PictureBox
    ''' <summary>
    ''' A ToolStripButton is a ToolStripItem, not a Control, so it lives in its ToolStrip's Items
    ''' collection. A loop over a Controls collection never reaches mnuDeleteType or mnuRefreshType.
    ''' </summary>
    Friend WithEvents mnuDeleteType As ToolStripButton
    Friend WithEvents mnuRefreshType As ToolStripButton
    Friend WithEvents Label34 As Label
    Friend WithEvents TabG_7 As RadioButton
    ''' <summary>
    ''' A Panel is a container: controls placed in it move and hide with it, and disposing the panel
    ''' also disposes its child controls.
    ''' </summary>
    Friend WithEvents pnlDesign As Panel
    Friend WithEvents pnlType As Panel
    Friend WithEvents pnlTopTrim As Panel
    Friend WithEvents lblTopTrimText As Label
    Friend WithEvents lblTopTrim As Label
    Friend WithEvents Label282 As Label
    Friend WithEvents TabPage29 As TabPage
    Public WithEvents Ex_ArchGlazedCorridor15 As PictureBox
    Friend WithEvents Tab_Page8 As TabControl
    Friend WithEvents TabPage27 As TabPage
    Public WithEvents Ex_ArchGlazedCorridor30 As PictureBox
    Friend WithEvents Label96 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    Public WithEvents Ex_ArchGlazedCorridor24 As PictureBox
    Friend WithEvents TabPage20 As TabPage
    Friend WithEvents Ex_AddFrame_1 As PictureBox
    Friend WithEvents pnlGroup As Panel
    Friend WithEvents Ex_AddFrame_0 As PictureBox
    Friend WithEvents Tab_Page6 As TabControl
    Friend WithEvents PictureBox3 As PictureBox
    Public WithEvents Label115 As Label
    Public WithEvents Ex_Architectural14 As ZenneRex.TormeNex
    Public WithEvents Label116 As Label
    Public WithEvents Ex_Architectural_corridor14 As ZenneRex.TormeNex
    Public WithEvents Label124 As Label
    Public WithEvents Ex_WhiteboardNO14 As ZenneRex.TormeNex
    Public WithEvents Label122 As Label
    Public WithEvents Ex_Whiteboard14 As ZenneRex.TormeNex
    Friend WithEvents Label128 As Label
    Friend WithEvents Ex_Fabric14 As ZenneRex.TormeNex
    Friend WithEvents Label149 As Label
    Friend WithEvents Ex_Fabric_Corridor14 As ZenneRex.TormeNex
    Public WithEvents Label150 As Label
    Public WithEvents Ex_Acoustic14 As ZenneRex.TormeNex
    Public WithEvents Label152 As Label
    Public WithEvents Ex_MetalC14 As ZenneRex.TormeNex
    Friend WithEvents Label151 As Label
    Friend WithEvents Ex_Metal14 As ZenneRex.TormeNex
    Public WithEvents Label312 As Label
    Public WithEvents Ex_WoodCorridor14 As ZenneRex.TormeNex
    Public WithEvents Ex_WoodCorridor12 As ZenneRex.TormeNex
    Public WithEvents Ex_WoodCorridor10 As ZenneRex.TormeNex
    Public WithEvents Label313 As Label
    Public WithEvents Label314 As Label
    Public WithEvents Label311 As Label
    Public WithEvents Ex_Wood14 As ZenneRex.TormeNex
    Public WithEvents Ex_Wood12 As ZenneRex.TormeNex
    Public WithEvents Ex_Wood10 As ZenneRex.TormeNex
    Public WithEvents Label155 As Label
    Friend WithEvents Label167 As Label
    Public WithEvents Ex_ArchGlazedCorridor14 As PictureBox
    Public WithEvents Label315 As Label
    Public WithEvents Ex_ArchDoubleGlazedCorridor14 As PictureBox
    Public WithEvents Label316 As Label
    Friend WithEvents _TLEPAd As ZenneRex.TormeNex

    ''' <summary>
    ''' Starts at the default value of cTypeStructure until the form's code assigns it.
    ''' </summary>
    Private typeItem As cTypeStructure
    Private Dragging As Boolean 'True if dragging a tile from Insidepanel to outsidepanel
    Private mouseX As Integer, mouseY As Integer 'coordinates where the mouse was pressed
    ''' <summary>
    ''' This coordinate pair is independent of mouseX and mouseY. Writing one pair leaves the other
    ''' untouched, and both start at 0.
    ''' </summary>
    Private DragX As Integer, DragY As Integer
    ''' <summary>
    ''' m_Drag is a separate flag from Dragging. Setting one does not set the other, so each check
    ''' must read the flag it means.
    ''' </summary>
    Private m_Drag As Boolean

    ''' <summary>
    ''' Boolean fields start as False, so any option below is off until code sets it.
    ''' </summary>
    Private newType As Boolean
    ''' <summary>
    ''' Two separate heights. Neither field has a value until the form's code stores one; both start
    ''' at 0.
    ''' </summary>
    Private HeightNoStatusbar As Integer
    Private HeightStatusbar As Integer
    ''' <summary>
    ''' Both left positions start at 0, which is also a valid pixel position, so an unset value
    ''' cannot be told apart from a real left edge of 0.
    ''' </summary>
    Private insidePanelLeft As Integer
    Private outsidePanelLeft As Integer
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewImgOnTile As Boolean
    Private boolViewTips As Boolean
    Private bool_TAG5_IsColor As Boolean
    Private bool_TAG4 As Boolean
    ''' <summary>
    ''' The control arrays from here down start as Nothing. Indexing one before ReDim or assignment
    ''' raises NullReferenceException, and an index past its upper bound raises
    ''' IndexOutOfRangeException. Each array is sized on its own, so resizing one does not resize
    ''' any other.
    ''' </summary>
    Private Pages() As RadioButton
    ''' <summary>
    ''' Not the same identifier as the Tab_Page1, Tab_Page4 and similar fields: Tab_Page(4) is an
    ''' element of this array.
    ''' </summary>
    Private Tab_Page() As TabControl
    ''' <summary>
    ''' Outsidepanel and Insidepanel are independent arrays. Code that walks them in step must keep
    ''' their lengths equal itself.
    ''' </summary>
    Private Outsidepanel() As Panel
    Private Insidepanel() As Panel
    Private outsidePic() As PictureBox
    Private pnlLabel() As Panel
    ''' <summary>
    ''' This array shares its stem with the Ex_Standard0 to Ex_Standard5 fields but is a distinct
    ''' identifier. The same holds for Ex_Segmented, Ex_AddFrame, Ex_SegmentedRail and
    ''' lblAddOnNumber below.
    ''' </summary>
    Private Ex_Standard() As PictureBox
    Private Ex_Segmented() As PictureBox
    Private Ex_AddFrame() As PictureBox
    Private Ex_SegmentedRail() As PictureBox
    Private lblAddOnNumber() As Label
    Private lblpanelout() As Label
    ''' <summary>
    ''' An Integer that starts at 0.
    ''' </summary>
    Private lstTypeHeight As Integer

    ''' <summary>
    ''' The same applies to these TormeNex arrays. A ReDim without Preserve throws away every
    ''' reference already stored, so resizing one after it has been filled leaves all of its slots
    ''' Nothing.
    ''' </summary>
    Private Wood() As TormeNex
    ''' <summary>
    ''' Each TormeNex array below is its own reference with its own length, so filling or resizing
    ''' one leaves every other array as it was.
    ''' </summary>
    Private Accessory() As TormeNex
    Private WoodCorridor() As TormeNex
    ''' <summary>
    ''' The suffixes 2, 3, 5, 6 and 8 match the suffixes of the Ex_Glazed controls. Even so, each
    ''' array is declared, sized and filled separately; nothing in these declarations ties Glazed5
    ''' to Ex_Glazed5.
    ''' </summary>
    Private Glazed2() As TormeNex
    Private Glazed3() As TormeNex
    Private Glazed5() As TormeNex
    Private Glazed6() As TormeNex
    Private Glazed8() As TormeNex
    ''' <summary>
    ''' The same five suffixes again, in five more independent arrays.
    ''' </summary>
    Private DoubleGlazed2() As TormeNex
    Private DoubleGlazed3() As TormeNex
    Private DoubleGlazed5() As TormeNex
    Private DoubleGlazed6() As TormeNex
    Private DoubleGlazed8() As TormeNex
    Private Architectural() As TormeNex
    Private Architectural_corridor() As TormeNex
    ''' <summary>
    ''' The array is named Acoustical while the matching controls use Ex_Acoustic. References must
    ''' use each spelling exactly as declared.
    ''' </summary>
    Private Acoustical() As TormeNex
    Private Acoustic_Corridor() As TormeNex
    Private Fabric() As TormeNex
    Private Fabric_Corridor() As TormeNex
    ''' <summary>
    ''' WhiteboardNO and Whiteboard are two distinct arrays, not two views of one array.
    ''' </summary>
    Private WhiteboardNO() As TormeNex
    Private Whiteboard() As TormeNex

    ''' <summary>
    ''' After ReDim without Preserve every element is Nothing. VB string comparison treats Nothing
    ''' as equal to an empty string, and Len(Nothing) returns 0, but calling a String method such as
    ''' .Trim on a Nothing element raises NullReferenceException.
    ''' </summary>
    Private Text_Note() As String
    ''' <summary>
    ''' Paneloptions3 is a separate field; this array contains it only if code puts it there.
    ''' </summary>
    Private PanelOptions() As PictureBox
    ''' <summary>
    ''' Starts as Nothing.
    ''' </summary>
    Private strsifTag2 As String

    Private Stack_Ok As Boolean
    ''' <summary>
    ''' Two independent flags. Nothing in the declarations stops both from being True at once, so
    ''' code that reads them must handle that case itself.
    ''' </summary>
    Private IconGreen As Boolean
    Private IconRed As Boolean
    ''' <summary>
    ''' Short holds -32768 to 32767. With Option Strict Off, assigning a wider value converts it
    ''' implicitly: 2.5 becomes 2 (banker's rounding) and 40000 raises OverflowException at run
    ''' time.
    ''' </summary>
    Private Insert_Level As Short
    ''' <summary>
    ''' Three separate flags, each False at start; setting one does not change the other two.
    ''' </summary>
    Private CtrL_Down As Boolean
    Private Ctrl_Insert As Boolean
    Private boolCTRL_OKPlace As Boolean
    ''' <summary>
    ''' Its default of 0 is also the first valid index of a zero-based array, so until code assigns
    ''' it, it points at slot 0.
    ''' </summary>
    Private Captured_Index As Integer
    ''' <summary>
    ''' Short elements, so the same range and implicit-conversion rules as Insert_Level apply to
    ''' every slot. A ReDim without Preserve resets all slots to 0.
    ''' </summary>
    Private intTileInside() As Short
    Private intTileOutside() As Short
    ''' <summary>
    ''' The inside and outside flag arrays are sized independently. A ReDim without Preserve sets
    ''' every element back to False.
    ''' </summary>
    Private boolFoundInside() As Boolean
    Private boolFoundOutside() As Boolean
    ''' <summary>
    ''' Another inside/outside pair with its own lengths; code that indexes both with the same
    ''' number needs both arrays to be at least that long.
    ''' </summary>
    Private TileOn_InsideLevel() As Boolean
    Private TileOn_OutsideLevel() As Boolean
    Private FileOpened As Boolean
    Private boolShowColorGrade As Boolean
    ''' <summary>
    ''' Starts as Nothing.
    ''' </summary>
    Private ONString As String
    Private boolCatalogView As Boolean
    ''' <summary>
    ''' Separate from the picTopTrimOption, pnlTopTrim and lblTopTrim controls; it changes only when
    ''' code assigns it.
    ''' </summary>
    Private TopTrimOption As Boolean
    ''' <summary>
    ''' Starts at 0, which also names the first element of any zero-based array.
    ''' </summary>
    Private selectedPanelIndex As Integer
    Private Preview As Boolean
    ''' <summary>
    ''' Starts at the default value of the GlazingFinishStyles type, which is whatever value equals
    ''' 0.
    ''' </summary>
    Private glazedFinish As TormeNex.GlazingFinishStyles
    ''' <summary>
    ''' As a Double, the total uses binary floating point. For example, adding 0.1 and 0.2 gives
    ''' 0.30000000000000004, so a running sum can differ from the decimal figure in its last digits
    ''' unless it is rounded before display or comparison.
    ''' </summary>
    Private ListPriceTotal As Double
    ''' <summary>
    ''' Both start at 0 until the form's code stores a position.
    ''' </summary>
    Private panelTop As Integer
    Private panelLeft As Integer

    ''' <summary>
    ''' Like the other index fields, it starts at 0.
    ''' </summary>
    Private GlazedBackIndex As Integer 'set the GLazed index
    ''' <summary>
    ''' An Integer array that is Nothing until created.
    ''' </summary>
    Private FloorTile() As Integer
    ''' <summary>
    ''' Seven independent flags, one per suffix. Each starts False, and setting one changes none of
    ''' the others.
    ''' </summary>
    Private bool61inchadded As Boolean
    Private bool76inchadded As Boolean
    Private bool23inchadded As Boolean
    Private bool30inchadded As Boolean
    Private bool53inchadded As Boolean
    Private bool80Binchadded As Boolean
    Private bool45inchadded As Boolean
    Private boolNon_stackable_Add_On As Boolean
    ''' <summary>
    ''' Starts as Nothing.
    ''' </summary>
    Private StackOn_Text As String
    ''' <summary>
    ''' Starts at the default value of PanelTypes until code assigns it.
    ''' </summary>
    Private origType As cMELNORA_EuroPanel.PanelTypes
    ''' <summary>
    ''' A Boolean that starts as False.
    ''' </summary>
    Private boolFlattened As Boolean

End Class
