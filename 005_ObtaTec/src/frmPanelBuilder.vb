' Declares the state of a Windows Forms form: controls kept as Friend WithEvents fields (tab
' controls, picture boxes, labels, menu items, toolbar buttons, a property grid and timers) and
' private fields the form's logic shares. Those fields group into catalog state, mouse-drag
' tracking, the selected type and panel, view toggles, per-panel control arrays, tile-placement
' checks and per-category GaldaLinPAD arrays. No field has an initializer, so flags start False,
' numbers 0, and strings, objects and arrays Nothing. Each unsized array must get bounds through
' ReDim or assignment before any element is read.
Imports System.Runtime.InteropServices
Imports PanelBuilderLib.UnitManager

Imports PanelBuilderLib.SuperTile
Imports PanelBuilderLib.StandardTile
Imports PanelBuilderLib.PowerTile
Imports PanelBuilderLib.ModularPowerTile


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no initializer, so it is Nothing until something assigns it, and any code that disposes
    ''' it has to allow for that.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields; assigning a new object to such a field
    ''' detaches handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The names mislead: Tab_Page8, Tab_Page12 and Tab_Page7 are TabControl fields, while
    ''' TabPage8, TabPage6 and TabPage15 are TabPage fields, so check the type before using one.
    ''' </summary>
    Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Door As System.Windows.Forms.PictureBox
    Friend WithEvents PanelOptions2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Inside this class the field name ToolTip hides the ToolTip type in unqualified lookup, so
    ''' the type has to be written fully qualified, as it is here.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The mnuTile*, mnuEditColor and mnuInsertTile/mnuDeleteTile items are separate
    ''' ToolStripMenuItem objects; this declaration gives them no shared state or ordering.
    ''' </summary>
    Friend WithEvents mnuTileColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTileToDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDefaultToTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInsertTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTileProperties As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The mnuC* items (mnuCRemoveTop, mnuCRemoveAll, mnuCClearAll, mnuCMatch, mnuCProperties) are
    ''' distinct fields from the similarly named mnuRemoveTop, mnuRemoveAll and mnuClearAll, so
    ''' changing one item's Enabled or Checked state does not change its counterpart.
    ''' </summary>
    Friend WithEvents mnuCPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCRemoveTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCMatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCProperties As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Timer and Timer1 are two independent timers; as with ToolTip, the field named Timer hides
    ''' the Timer type inside this class.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' These menu items and the toolbar buttons btNew to btExit share several names but are
    ''' separate fields, so keeping a menu item and its button in step has to be done for each one.
    ''' </summary>
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGraphic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOnTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatusbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowTip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPath As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSIFOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSIFTag3SideLevel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSIFTag3Color As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSIFTAG2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSIFTag1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPanelOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRemoveTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Ex_Glazed_Centered11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered13 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed_Centered10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed_Centered8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    ''' <summary>
    ''' The toolbar buttons are ToolStripButton fields; btCatalogView has no menu field declared
    ''' with a matching name.
    ''' </summary>
    Friend WithEvents btNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSaveAs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPN As System.Windows.Forms.ToolStripButton
    Friend WithEvents btGraphic As System.Windows.Forms.ToolStripButton
    Friend WithEvents btCatalogView As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btOnTop As System.Windows.Forms.ToolStripButton
    Friend WithEvents btStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents btToolTip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Ex_AccessDoor_APC2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' lblAddOnNumber4 is a standalone label, separate from the lblAddOnNumber() array, and does
    ''' not change when that array is resized.
    ''' </summary>
    Friend WithEvents lblAddOnNumber4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlRacewayCover As System.Windows.Forms.Panel
    Friend WithEvents picRacewayCover As System.Windows.Forms.PictureBox
    Friend WithEvents lblRacewayCover As System.Windows.Forms.Label
    ''' <summary>
    ''' Ex_Tackable3 and Ex_Tackable4 are single GaldaLinPAD fields, separate from the Tackable()
    ''' array.
    ''' </summary>
    Friend WithEvents Ex_Tackable3 As GaldaLinPAD
    Friend WithEvents Ex_Tackable4 As GaldaLinPAD
    ''' <summary>
    ''' The three Ex_BaseFrame_S_ picture boxes are individual fields and are not elements of
    ''' Ex_SBaseFrame().
    ''' </summary>
    Friend WithEvents Ex_BaseFrame_S_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_S_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_S_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlProperty As System.Windows.Forms.Panel
    Friend WithEvents PropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents lblProperty As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tlbPanelType As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSavePanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOpenPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreviewPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Despite the mnu prefix, mnuDeleteType and mnuRefreshType are ToolStripButton fields on a
    ''' toolbar, not menu items.
    ''' </summary>
    Friend WithEvents mnuDeleteType As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuRefreshType As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents _TOSPAd As GaldaLinPAD

#Region "Declaration "

    ''' <summary>
    ''' Declared Private with no initializer, so it is Nothing until assigned, and any member access
    ''' before then throws NullReferenceException.
    ''' </summary>
    Private typeItem As cTypeStructure

    ''' <summary>
    ''' A class-level Dim is Private, so these and the other Dim fields below are visible only
    ''' inside frmPanelBuilder.
    ''' </summary>
    Dim CatalogReadPath As String 'hold catalog source path
    Dim runcatalog As Boolean 'false if catalog is not running
    Dim boolCatalogView As Boolean

    ''' <summary>
    ''' Dragging, the mouse and drag coordinates, and m_Drag all start at False or 0, so code that
    ''' reads them before the first mouse event sees those defaults.
    ''' </summary>
    Dim Dragging As Boolean 'Boolean variable that Holds dragging status
    Dim mouseX As Integer 'Hold the current X coordinates of the Mouse
    Dim mouseY As Integer 'Hold the current Y coordinates of the Mouse
    Dim DragX As Integer 'Hold the current X coordinates of the Mouse while dragging
    Dim DragY As Integer 'Hold the current Y coordinates of the Mouse while draggin
    Dim m_Drag As Boolean 'Holds the dragging status if TO drop location can be executed

    ''' <summary>
    ''' CurrentSelectedType starts as Nothing, not as a type name, until it is assigned.
    ''' </summary>
    Dim newType As Boolean 'This Flag represent that a new type is being created
    Dim CurrentSelectedType As String 'name of Type

    ''' <summary>
    ''' Starts at 0, which is also a valid first index into zero-based arrays, so the value alone
    ''' does not show whether a panel was chosen.
    ''' </summary>
    Dim selectedPanelIndex As Integer 'Current selected Panel
    Dim panelTop As Integer 'Position of selected Panel
    Dim panelLeft As Integer 'Position of selected Panel
    ''' <summary>
    ''' Both heights start at 0 until assigned.
    ''' </summary>
    Dim HeightNoStatusbar As Integer
    Dim HeightStatusbar As Integer

    ''' <summary>
    ''' All view toggles start False.
    ''' </summary>
    Dim boolViewStatusBar As Boolean 'Condition to hold status bar
    Dim boolAlwaysOnTop As Boolean 'When Turned True Application Window Stay on Top
    Dim boolViewPartNumber As Boolean
    Dim boolViewImgOnTile As Boolean
    Dim boolViewTips As Boolean
    ''' <summary>
    ''' Private here gives the same access as Dim at class level.
    ''' </summary>
    Private bool_TAG3_IsColor As Boolean
    Dim bool_TAG1 As Boolean
    ''' <summary>
    ''' Starts as Nothing, so calling a String instance member such as Length on it before
    ''' assignment throws.
    ''' </summary>
    Dim strsifTag2 As String

    ''' <summary>
    ''' Arrays declared with empty parentheses are Nothing; indexing them before ReDim or assignment
    ''' throws, and ReDim without Preserve discards existing elements.
    ''' </summary>
    Dim Pages() As RadioButton
    ''' <summary>
    ''' Tab_Page() is an array of TabControl and is unrelated to the separately declared Tab_Page8,
    ''' Tab_Page12 and Tab_Page7 fields.
    ''' </summary>
    Dim Tab_Page() As TabControl
    Dim Outsidepanel() As Panel
    Dim Insidepanel() As Panel
    Dim outsidePic() As PictureBox

    Dim pnlLabel() As Panel

    ''' <summary>
    ''' Four independent PictureBox arrays; resizing one does not resize the others.
    ''' </summary>
    Dim Ex_PBaseFrame() As PictureBox
    Dim Ex_SBaseFrame() As PictureBox
    Dim Ex_MPBaseFrame() As PictureBox
    Dim Ex_AddFrame() As PictureBox


    ''' <summary>
    ''' lblpanelout, lblAddOnNumber and Text_Note are separate arrays, so nothing here keeps their
    ''' lengths equal.
    ''' </summary>
    Dim lblpanelout() As Label
    Dim lblAddOnNumber() As Label
    Dim Text_Note() As String
    Dim PanelOptions() As PictureBox

    ''' <summary>
    ''' Starts False until assigned.
    ''' </summary>
    Dim boolReplaceExistFile As Boolean

    ''' <summary>
    ''' These flags all start False until assigned.
    ''' </summary>
    Private IconGreen As Boolean
    Private IconRed As Boolean
    Private FileOpened As Boolean
    Private Preview As Boolean
    Private TopTrimOption As Boolean
    Dim Stack_Ok As Boolean
    Dim boolOverPanel As Boolean
    Dim boolCableLayInAdded As Boolean

    ''' <summary>
    ''' Insert_Level is a Short, so it holds only -32768 to 32767, and assigning an Integer to it
    ''' that falls outside that range throws OverflowException.
    ''' </summary>
    Dim Insert_Level As Short
    ''' <summary>
    ''' Identifiers in Visual Basic ignore case, so CtrL_Down cannot coexist with another field
    ''' spelled Ctrl_Down or CTRL_DOWN.
    ''' </summary>
    Dim CtrL_Down As Boolean
    Dim Ctrl_Insert As Boolean
    Dim boolCTRL_OKPlace As Boolean
    ''' <summary>
    ''' Starts at 0, a valid array index, so it does not by itself mean nothing was captured.
    ''' </summary>
    Dim Captured_Index As Integer

    ''' <summary>
    ''' Despite the int prefix, both arrays hold Short elements, not Integer.
    ''' </summary>
    Dim intTileInside() As Short
    Dim intTileOutside() As Short

    ''' <summary>
    ''' Both Boolean arrays start as Nothing and need bounds before use; their elements start False
    ''' once sized.
    ''' </summary>
    Dim boolFoundInside() As Boolean
    Dim boolFoundOutside() As Boolean
    Dim TileOn_InsideLevel() As Boolean
    Dim TileOn_OutsideLevel() As Boolean
    ' {True|false} Holds error checking for tiles placement for  Inside and Outside levels
    Dim ListPriceTotal As String

    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim GlazedBackIndex As Integer

    ''' <summary>
    ''' Twelve GaldaLinPAD arrays, one per name from Accessory to Tackable, all Nothing until sized.
    ''' </summary>
    Dim Accessory() As GaldaLinPAD
    Dim Grill() As GaldaLinPAD
    Dim Laminate() As GaldaLinPAD
    Dim Painted() As GaldaLinPAD
    Dim Veneer() As GaldaLinPAD
    ''' <summary>
    ''' Because identifiers ignore case, Architectural_ED, Architectural_Ec, Architectural_pD and
    ''' Architectural_pc are told apart only by their final letter, not by capitalisation.
    ''' </summary>
    Dim Architectural_ED() As GaldaLinPAD
    Dim Architectural_Ec() As GaldaLinPAD
    Dim Architectural_pD() As GaldaLinPAD
    Dim Architectural_pc() As GaldaLinPAD
    Dim Whiteboard() As GaldaLinPAD
    Dim Acoustical() As GaldaLinPAD
    Dim Tackable() As GaldaLinPAD

    ''' <summary>
    ''' A class-level Const is Private by default and is substituted at compile time, so changing
    ''' its value means rebuilding.
    ''' </summary>
    Const TILEDRIFTALLOWANCE = 3
    ''' <summary>
    ''' Despite the lst prefix, this is an Integer, not a list, and starts at 0.
    ''' </summary>
    Dim lstTypeHeight As Integer

#End Region

#Region "Ordering numbers for no tiling panels"


#End Region



End Class
