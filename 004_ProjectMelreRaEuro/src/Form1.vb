Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports DragButtonLib
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The Windows Forms designer rewrites the code in this region whenever the form is edited in
    ''' it, so hand changes to these declarations can be lost. This field has no initializer and
    ''' stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every field in this region is declared Friend WithEvents, so code anywhere in the same
    ''' assembly can reach it, and a Handles clause in any part of this partial class can bind to
    ''' its events. Each field starts as Nothing. Assigning a new control to it moves Handles-bound
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents Label228 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numeric suffixes of these PictureBox names (29, 41, 35, 20) are out of order and skip
    ''' values. The order of field declarations has no effect on where the controls appear, so it
    ''' need not follow the suffixes.
    ''' </summary>
    Friend WithEvents Ex_Acoustic_FloorFlushCW29 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_FloorFlushCW41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlushCW35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_FloorFlushCW20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The Ex_DoubleGlazed fields are typed TormeNex, not PictureBox like the Ex_Acoustic fields
    ''' above. Changing a field's type breaks any Handles clause that names an event the new type
    ''' lacks.
    ''' </summary>
    Friend WithEvents Ex_DoubleGlazed6 As TormeNex
    Friend WithEvents Ex_DoubleGlazed3 As TormeNex
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazed8 As TormeNex
    Friend WithEvents Ex_DoubleGlazed5 As TormeNex
    Friend WithEvents Ex_DoubleGlazed2 As TormeNex
    ''' <summary>
    ''' TabPage37 and TabPage17 are declared back to back. A field's place among these declarations
    ''' says nothing about which TabControl holds the page or in what order the tabs show.
    ''' </summary>
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedSymmetric30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchGlazedSymmetric15 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_ArchGlazedSymmetric24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents pnlProperty As System.Windows.Forms.Panel
    ''' <summary>
    ''' cboTypes and lstTypesList are separate controls, a ComboBox and a ListBox. Selecting an item
    ''' in one does not change the other unless a handler copies the selection across.
    ''' </summary>
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A PropertyGrid writes each accepted edit straight into the matching property of its
    ''' SelectedObject, with no separate commit step. The object shown is changed as soon as the
    ''' user leaves a cell. The field name matches the type name, so the type is written out in
    ''' full.
    ''' </summary>
    Friend WithEvents PropertyGrid As System.Windows.Forms.PropertyGrid
    ''' <summary>
    ''' pnlProperty, lblProperty and PropertyGrid share the Property stem only by name, and nothing
    ''' in these declarations places one inside another.
    ''' </summary>
    Friend WithEvents lblProperty As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' The btnSavePanelType, btnOpenPanelType and btnPreviewPanelType buttons and the mnuSave,
    ''' mnuOpen and mnuPreviewPanelType menu items declared further down are distinct objects. A
    ''' handler fires for both members of a pair only if its Handles clause lists both.
    ''' </summary>
    Friend WithEvents tlbPanelType As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSavePanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOpenPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreviewPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' mnuDeleteType and mnuRefreshType are ToolStripButtons despite the mnu prefix. Their Click
    ''' handlers receive a ToolStripButton as sender, and they belong to tlbPanelType, not to a
    ''' menu.
    ''' </summary>
    Friend WithEvents mnuDeleteType As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuRefreshType As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabG_7 is a RadioButton even though its name resembles the tab fields. RadioButtons with
    ''' AutoCheck on clear one another within the same container, so giving it another parent
    ''' changes which buttons it excludes.
    ''' </summary>
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Tab_Page6, Tab_Page14, Tab_Page3 and Tab_Page2 are TabControl fields, not TabPage. The page
    ''' fields are the ones named TabPage with no underscore, and selecting a page goes through a
    ''' TabControl's SelectedTab or SelectedIndex.
    ''' </summary>
    Friend WithEvents Tab_Page6 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Page14 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Ex_WoodPower has no numeric suffix while Ex_WoodPower8 and Ex_WoodPower6 do, so a name
    ''' formed as Ex_WoodPower plus an index never equals it.
    ''' </summary>
    Friend WithEvents Ex_WoodPower8 As TormeNex
    Friend WithEvents Ex_WoodPower As TormeNex
    ''' <summary>
    ''' Label, TabPage, PictureBox and the ToolStrip types written without a namespace resolve only
    ''' through an import in scope. The System.Windows.Forms-qualified declarations do not depend on
    ''' one, and both forms give the same type only when that import is System.Windows.Forms.
    ''' </summary>
    Friend WithEvents Label262 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label259 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Ex_WoodPower6 As TormeNex
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The lower-case ex_ is the same prefix as Ex_ to the case-insensitive compiler. These fields
    ''' are PictureBox, not TormeNex like Ex_WoodPower, so code treating both sets alike must allow
    ''' for the different types.
    ''' </summary>
    Friend WithEvents ex_WoodPower_FS7 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_WoodPower_FS4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents ex_WoodPower_FS9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Label122 As System.Windows.Forms.Label
    ''' <summary>
    ''' The seven Ex_Whiteboard fields use the suffixes 14, 10, 5, 2, 3, 8 and 6. Suffixes 0, 1, 4,
    ''' 7, 9, 11, 12 and 13 have no field.
    ''' </summary>
    Friend WithEvents Ex_Whiteboard14 As TormeNex
    Friend WithEvents Ex_Whiteboard10 As TormeNex
    Friend WithEvents Ex_Whiteboard5 As TormeNex
    Friend WithEvents Ex_Whiteboard2 As TormeNex
    Friend WithEvents Ex_Whiteboard3 As TormeNex
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard8 As TormeNex
    Friend WithEvents Ex_Whiteboard6 As TormeNex
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ex_WhiteboardNO uses the same seven suffixes as Ex_Whiteboard, pairing one to one by index.
    ''' Adding a suffix to one set without the other leaves that index with no partner.
    ''' </summary>
    Friend WithEvents Ex_WhiteboardNO14 As TormeNex
    Friend WithEvents Ex_WhiteboardNO10 As TormeNex
    Friend WithEvents Ex_WhiteboardNO8 As TormeNex
    Friend WithEvents Ex_WhiteboardNO2 As TormeNex
    Friend WithEvents Ex_WhiteboardNO3 As TormeNex
    Friend WithEvents Ex_WhiteboardNO5 As TormeNex
    Friend WithEvents Ex_WhiteboardNO6 As TormeNex
    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Ex_Accessory uses the suffixes 3, 2 and 0, and there is no Ex_Accessory1.
    ''' </summary>
    Friend WithEvents Ex_Accessory3 As TormeNex
    Friend WithEvents Ex_Accessory2 As TormeNex
    Friend WithEvents Ex_Accessory0 As TormeNex
    Friend WithEvents Label257 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ex_Wood and Ex_WoodCorridor cover the same nine suffixes: 12, 10, 8, 5, 2, 6, 3, 1 and 0.
    ''' </summary>
    Friend WithEvents Ex_Wood12 As TormeNex
    Friend WithEvents Ex_Wood10 As TormeNex
    Friend WithEvents Label155 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents Ex_Wood8 As TormeNex
    Friend WithEvents Label260 As Label
    Friend WithEvents Ex_Wood5 As TormeNex
    Friend WithEvents Label207 As Label
    Friend WithEvents Ex_Wood2 As TormeNex
    Friend WithEvents Label206 As Label
    Friend WithEvents Ex_Wood6 As TormeNex
    Friend WithEvents Label199 As Label
    Friend WithEvents Ex_Wood3 As TormeNex
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so EX_Wood1 and Ex_Wood1 are the same name.
    ''' Declaring an Ex_Wood1 alongside this field is a duplicate-member error, and any reference
    ''' written either way reaches this one control.
    ''' </summary>
    Friend WithEvents EX_Wood1 As TormeNex
    Friend WithEvents Ex_Wood0 As TormeNex
    Friend WithEvents Label226 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Label188 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label312 As Label
    Friend WithEvents Label313 As Label
    Friend WithEvents Label314 As Label
    Friend WithEvents Label261 As Label
    Friend WithEvents Label208 As Label
    Friend WithEvents Label209 As Label
    Friend WithEvents Label205 As Label
    Friend WithEvents Label227 As Label
    Friend WithEvents Label185 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents Label183 As Label
    ''' <summary>
    ''' This index-14 member is declared next to the Ex_WoodCorridor set, shares its TormeNex
    ''' type, and carries the name TormeNex14. There is no field named Ex_WoodCorridor14.
    ''' </summary>
    Friend WithEvents TormeNex14 As TormeNex
    Friend WithEvents Ex_WoodCorridor12 As TormeNex
    Friend WithEvents Ex_WoodCorridor10 As TormeNex
    Friend WithEvents Ex_WoodCorridor8 As TormeNex
    Friend WithEvents Ex_WoodCorridor5 As TormeNex
    Friend WithEvents Ex_WoodCorridor2 As TormeNex
    Friend WithEvents Ex_WoodCorridor6 As TormeNex
    Friend WithEvents Ex_WoodCorridor3 As TormeNex
    Friend WithEvents Ex_WoodCorridor1 As TormeNex
    Friend WithEvents Ex_WoodCorridor0 As TormeNex
    ''' <summary>
    ''' A menu lists its items in the order they are added to its item collection, not in the order
    ''' of these field declarations, so reordering them here changes nothing on screen.
    ''' </summary>
    Friend WithEvents mnuOpen As ToolStripMenuItem
    ''' <summary>
    ''' The ToolStripSeparator suffixes (18, 1, 2, 17, 6, 4, 5) are scattered and carry no order.
    ''' Separators are declared WithEvents like the other fields.
    ''' </summary>
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents mnuSave As ToolStripMenuItem
    Friend WithEvents mnuFile As ToolStripMenuItem
    Friend WithEvents mnuNew As ToolStripMenuItem
    Friend WithEvents mnuSaveAs As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents mnuPreviewPanelType As ToolStripMenuItem
    Friend WithEvents mnuPrint As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents mnuClose As ToolStripMenuItem
    Friend WithEvents mnuGraphic As ToolStripMenuItem
    Friend WithEvents mnuFlattened As ToolStripMenuItem
    Friend WithEvents mnuPanelMatrix As ToolStripMenuItem
    Friend WithEvents mnuOnTop As ToolStripMenuItem
    Friend WithEvents mnuStatusbar As ToolStripMenuItem
    Friend WithEvents mnuImport_Express As ToolStripMenuItem
    Friend WithEvents mnuImport_SIF As ToolStripMenuItem
    Friend WithEvents mnuImport_Project As ToolStripMenuItem
    Friend WithEvents mnuView As ToolStripMenuItem
    Friend WithEvents mnuPN As ToolStripMenuItem
    Friend WithEvents mnuPath As ToolStripMenuItem
    Friend WithEvents mnuShowTip As ToolStripMenuItem
    Friend WithEvents mnuImportPaneltype As ToolStripMenuItem
    ''' <summary>
    ''' mnuMain is the only MenuStrip field here. A ToolStripMenuItem shows only once it is placed
    ''' in a MenuStrip's Items or in another item's DropDownItems.
    ''' </summary>
    Friend WithEvents mnuMain As MenuStrip
    Friend WithEvents mnuOptions As ToolStripMenuItem
    Friend WithEvents mnuSIFOptions As ToolStripMenuItem
    Friend WithEvents mnuSIFTag5SideLevel As ToolStripMenuItem
    Friend WithEvents mnuSIFTag5Color As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    ''' <summary>
    ''' mnuSIFTAG2 differs in case from mnuSIFTag4 and mnuSIFTag5Color, but identifiers ignore case,
    ''' so a reference written mnuSIFTag2 reaches this field.
    ''' </summary>
    Friend WithEvents mnuSIFTAG2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents mnuSIFTag4 As ToolStripMenuItem
    Friend WithEvents mnuPanelOptions As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents mnuRemoveTop As ToolStripMenuItem
    Friend WithEvents mnuRemoveAll As ToolStripMenuItem
    Friend WithEvents mnuClearAll As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents mnuMatch As ToolStripMenuItem
    Friend WithEvents mnuCMatchIn2Out As ToolStripMenuItem
    Friend WithEvents mnuProperties As ToolStripMenuItem
    Friend WithEvents mnuHelp As ToolStripMenuItem
    ''' <summary>
    ''' The 3 in PictureBox3 ties it to no other field ending in 3, such as TabPage3 or Tab_Page3.
    ''' Suffixes in this region mark no relation between controls.
    ''' </summary>
    Friend WithEvents PictureBox3 As PictureBox
#End Region
End Class
