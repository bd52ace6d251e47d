' Declares the fields behind a Windows Forms panel-builder window: one Friend WithEvents field for
' each control on the form, then private fields that hold the window's state. The class is
' Partial, so its members merge with every other Partial declaration of frmPanelBuilder into one
' type, and code in any of those parts can read or assign these fields. The private arrays let
' code reach groups of controls and values by index, and named controls often share a stem or
' suffix with one of those arrays. No field is initialized here, so each one holds its type's
' default value until something assigns it.
Imports PanelBuilderLib
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents fields allow methods in this class to attach handlers through Handles
    ''' clauses. When one of these fields is assigned a new control, handlers are detached from the
    ''' old instance and attached to the new one, and no handler fires while the field is Nothing.
    ''' Friend access also lets other code in the same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents Ex_Acoustic3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic1 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic0 As ProjectMelreRa_Euro.TormeNex
    ''' <summary>
    ''' Labels are numbered rather than named, so nothing but their placement and assigned text
    ''' links a label to what it shows. Renaming one means updating every reference and Handles
    ''' clause that uses the name.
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
    ''' These Ex_ fields are not declared in suffix order, so the number in each name identifies the
    ''' control, not its position in this list.
    ''' </summary>
    Friend WithEvents Ex_Fabric_FloorFlushCW29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlushCW41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    ''' <summary>
    ''' Tab_Page1 is a single TabControl field and is separate from the Tab_Page() array declared
    ''' further down. Other numbered TabControls such as Tab_Page4, Tab_Page6, Tab_Page8 and
    ''' Tab_Page10 follow the same pattern.
    ''' </summary>
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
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
    Friend WithEvents Ex_Fabric12 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_WoodCorridor2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_WoodCorridor6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_WoodCorridor3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_WoodCorridor1 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_WoodCorridor0 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood5 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Wood2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents EX_Wood1 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Wood0 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents Ex_Metal1 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Standard5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Paneloptions3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Semi_Segmented3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Ex_Standard4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' lblAddOnNumber80B, lblAddOnNumber30 and lblAddOnNumber50 share their suffixes with
    ''' Ex_AddFrame_80B, Ex_AddFrame_30 and Ex_AddFrame_50, and with the bool30inchadded and
    ''' bool80Binchadded flags. A change to one member of such a suffix group may need matching
    ''' changes to the others.
    ''' </summary>
    Friend WithEvents lblAddOnNumber80B As System.Windows.Forms.Label
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Acoustic_Corridor8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor5 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor1 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Acoustic_Corridor0 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_AddFrame_80B As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblAddOnNumber30 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents lblAddOnNumber50 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_50 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The DoubleGlazedSym controls use the suffixes 2, 3, 5, 6 and 8, the same set as the Glazed
    ''' and DoubleGlazed arrays. Adding a suffix to one set without the others breaks that
    ''' correspondence.
    ''' </summary>
    Friend WithEvents Ex_DoubleGlazedSym6 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_DoubleGlazedSym3 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazedSym8 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_DoubleGlazedSym5 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_DoubleGlazedSym2 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlProperty As System.Windows.Forms.Panel
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    ''' <summary>
    ''' This field has the same name as its type, so an unqualified PropertyGrid inside the class
    ''' refers to the field and not to the type. Every reference to the type here therefore has to
    ''' use the full System.Windows.Forms name.
    ''' </summary>
    Friend WithEvents PropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents lblProperty As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' tlbPanelType and the ToolStripButton fields after it are separate members. A button belongs
    ''' to the strip only once it is added to the strip's Items collection, and these declarations
    ''' do not do that.
    ''' </summary>
    Friend WithEvents tlbPanelType As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSavePanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOpenPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreviewPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuDeleteType As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuRefreshType As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabG_7 is the only RadioButton field declared here, while Pages() is an array of RadioButton
    ''' references that stays Nothing until it is created.
    ''' </summary>
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' InsidePanel_1 and OutsidePanel_2 differ from the Insidepanel() and Outsidepanel() arrays
    ''' only by their suffix. Visual Basic ignores case in names, so a new member called insidepanel
    ''' or OUTSIDEPANEL would clash with those arrays.
    ''' </summary>
    Friend WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDesign As System.Windows.Forms.Panel
    Friend WithEvents pnlType As System.Windows.Forms.Panel
    Friend WithEvents OutsidePanel_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlTopTrim As System.Windows.Forms.Panel
    Friend WithEvents lblTopTrimText As System.Windows.Forms.Label
    Friend WithEvents lblTopTrim As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_ArchGlazedCorridor15 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_ArchGlazedCorridor30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedCorridor24 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_AddFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlGroup As System.Windows.Forms.Panel
    Friend WithEvents Ex_AddFrame_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page6 As System.Windows.Forms.TabControl
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here through Ex_ArchDoubleGlazedCorridor14, the control families are declared with the
    ''' suffix 14. Most are TormeNex, except the two arch-glazed corridor controls, which are
    ''' PictureBoxes.
    ''' </summary>
    Friend WithEvents Ex_Architectural14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_corridor14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Ex_WhiteboardNO14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_Corridor14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Ex_MetalC14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Ex_Metal14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Ex_WoodCorridor14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_WoodCorridor12 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_WoodCorridor10 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood14 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Wood12 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Ex_Wood10 As ProjectMelreRa_Euro.TormeNex
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedCorridor14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchDoubleGlazedCorridor14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label316 As System.Windows.Forms.Label

    ''' <summary>
    ''' typeItem is a reference that stays Nothing until it is assigned, so any member that reads it
    ''' must run after that assignment.
    ''' </summary>
    Private typeItem As cTypeStructure
    ''' <summary>
    ''' Dragging, m_Drag and the four coordinate fields start as False and 0. Code that reads the
    ''' coordinates before anything stores them sees the point 0, 0.
    ''' </summary>
    Private Dragging As Boolean
    Private mouseX As Integer
    Private mouseY As Integer
    Private DragX As Integer
    Private DragY As Integer
    Private m_Drag As Boolean
    Private newType As Boolean
    ''' <summary>
    ''' CurrentSelectedType is Nothing until assigned, and calling a String method on it before then
    ''' raises NullReferenceException.
    ''' </summary>
    Private CurrentSelectedType As String
    ''' <summary>
    ''' HeightNoStatusbar and HeightStatusbar start at 0, so any layout arithmetic that uses them
    ''' before they are set works with zero heights.
    ''' </summary>
    Private HeightNoStatusbar As Integer
    Private HeightStatusbar As Integer
    Private insidePanelLeft As Integer
    Private outsidePanelLeft As Integer
    ''' <summary>
    ''' boolViewStatusBar, boolAlwaysOnTop, boolViewImgOnTile and boolViewTips all start False, so
    ''' each of these view options begins switched off until code sets it.
    ''' </summary>
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewImgOnTile As Boolean
    Private boolViewTips As Boolean
    Private bool_TAG5_IsColor As Boolean
    Private bool_TAG4 As Boolean
    ''' <summary>
    ''' Each control array here is Nothing until it is created with ReDim or by assignment, and
    ''' indexing one before then throws NullReferenceException. ReDim without Preserve discards any
    ''' references already stored in the array.
    ''' </summary>
    Private Pages() As System.Windows.Forms.RadioButton
    Private Tab_Page() As System.Windows.Forms.TabControl
    Private Outsidepanel() As System.Windows.Forms.Panel
    Private Insidepanel() As System.Windows.Forms.Panel
    Private outsidePic() As System.Windows.Forms.PictureBox
    Private pnlLabel() As System.Windows.Forms.Panel
    Private Ex_Standard() As System.Windows.Forms.PictureBox
    Private Ex_Segmented() As System.Windows.Forms.PictureBox
    Private Ex_AddFrame() As System.Windows.Forms.PictureBox
    Private Ex_SegmentedRail() As System.Windows.Forms.PictureBox
    Private lblAddOnNumber() As System.Windows.Forms.Label
    Private lblpanelout() As System.Windows.Forms.Label
    Private lstTypeHeight As Integer
    ''' <summary>
    ''' Each TormeNex array is Nothing until it is created, and each new element is Nothing until
    ''' a control is stored in it.
    ''' </summary>
    Private Wood() As TormeNex
    Private Accessory() As TormeNex
    Private WoodCorridor() As TormeNex
    ''' <summary>
    ''' The five Glazed arrays and the five DoubleGlazed arrays carry the suffixes 2, 3, 5, 6 and 8,
    ''' matching the Ex_DoubleGlazedSym controls declared above, rather than sharing one array
    ''' indexed by that number.
    ''' </summary>
    Private Glazed2() As TormeNex
    Private Glazed3() As TormeNex
    Private Glazed5() As TormeNex
    Private Glazed6() As TormeNex
    Private Glazed8() As TormeNex
    Private DoubleGlazed2() As TormeNex
    Private DoubleGlazed3() As TormeNex
    Private DoubleGlazed5() As TormeNex
    Private DoubleGlazed6() As TormeNex
    Private DoubleGlazed8() As TormeNex
    Private Architectural() As TormeNex
    Private Architectural_corridor() As TormeNex
    Private Acoustical() As TormeNex
    Private Acoustic_Corridor() As TormeNex
    Private Fabric() As TormeNex
    Private Fabric_Corridor() As TormeNex
    Private WhiteboardNO() As TormeNex
    Private Whiteboard() As TormeNex
    ''' <summary>
    ''' Text_Note is Nothing until it is created, and every element of a newly sized String array is
    ''' Nothing, not an empty string.
    ''' </summary>
    Private Text_Note() As String
    Private PanelOptions() As System.Windows.Forms.PictureBox
    Private strsifTag2 As String
    Private Stack_Ok As Boolean
    Private IconGreen As Boolean
    Private IconRed As Boolean
    ''' <summary>
    ''' Insert_Level is a Short, so it holds -32768 through 32767. Arithmetic that leaves that range
    ''' throws OverflowException unless integer overflow checks are turned off for the project.
    ''' </summary>
    Private Insert_Level As Short
    Private CtrL_Down As Boolean
    Private Ctrl_Insert As Boolean
    Private boolCTRL_OKPlace As Boolean
    Private Captured_Index As Integer
    ''' <summary>
    ''' intTileInside and intTileOutside are paired with boolFoundInside/boolFoundOutside and
    ''' TileOn_InsideLevel/TileOn_OutsideLevel. Each array is Nothing until it is sized, and a newly
    ''' sized Short or Boolean array holds 0 or False in every element. Resizing one array of a pair
    ''' does not resize its partner.
    ''' </summary>
    Private intTileInside() As Short
    Private intTileOutside() As Short
    Private boolFoundInside() As Boolean
    Private boolFoundOutside() As Boolean
    Private TileOn_InsideLevel() As Boolean
    Private TileOn_OutsideLevel() As Boolean
    Private FileOpened As Boolean
    Private boolShowColorGrade As Boolean
    Private ONString As String
    Private boolCatalogView As Boolean
    ''' <summary>
    ''' TopTrimOption shares its stem with pnlTopTrim, lblTopTrim and lblTopTrimText but is a
    ''' separate Boolean that starts False.
    ''' </summary>
    Private TopTrimOption As Boolean
    Private selectedPanelIndex As Integer
    Private Preview As Boolean
    ''' <summary>
    ''' glazedFinish uses GlazingFinishStyles, a type nested in TormeNex, and holds that type's
    ''' default value until it is assigned.
    ''' </summary>
    Private glazedFinish As TormeNex.GlazingFinishStyles
    ''' <summary>
    ''' ListPriceTotal is a Double, so sums of prices are kept in binary floating point. For
    ''' example, adding 0.1 and 0.2 stores 0.30000000000000004 rather than exactly 0.3.
    ''' </summary>
    Private ListPriceTotal As Double
    Private panelTop As Integer
    Private panelLeft As Integer
    Private GlazedBackIndex As Integer
    ''' <summary>
    ''' FloorTile is an Integer array that is Nothing until it is sized. Once sized, every element
    ''' starts at 0.
    ''' </summary>
    Private FloorTile() As Integer
    ''' <summary>
    ''' These seven Boolean flags are independent fields, so setting one of them leaves the others
    ''' unchanged.
    ''' </summary>
    Private bool61inchadded As Boolean
    Private bool76inchadded As Boolean
    Private bool23inchadded As Boolean
    Private bool30inchadded As Boolean
    Private bool53inchadded As Boolean
    Private bool80Binchadded As Boolean
    Private bool45inchadded As Boolean
    Private boolNon_stackable_Add_On As Boolean
    Private StackOn_Text As String
    ''' <summary>
    ''' origType uses PanelTypes, a type nested in cTLE_EuroPanel, and holds that type's default
    ''' value until it is assigned.
    ''' </summary>
    Private origType As cTLE_EuroPanel.PanelTypes
    Private boolFlattened As Boolean

End Class
