Imports PanelBuilderLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is WithEvents so Handles clauses can bind to it. Assigning a different
    ''' control to one of these fields detaches the handlers from the old control and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents pnlGroup As System.Windows.Forms.Panel
    ''' <summary>
    ''' The TabG radio buttons also run from suffix 0 to 12, thirteen in all, and are declared out
    ''' of numeric order. Declaration order here says nothing about tab order or layout.
    ''' </summary>
    Friend WithEvents TabG_12 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_11 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_2 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_9 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_6 As System.Windows.Forms.RadioButton
    Friend WithEvents fraSave As System.Windows.Forms.GroupBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents btnSaveType As System.Windows.Forms.Button
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_5 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_0 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_10 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_3 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDesign As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents InsidePanel_raceway As System.Windows.Forms.Panel
    Friend WithEvents lblNumberOfAddOn As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard3 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Ex_GlazedD20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

#Region "Constants, Variables, Forms and Objects"

    ''' <summary>
    ''' Being Const, the value is fixed at compile time and built into every place that reads it.
    ''' Private limits it to this class.
    ''' </summary>
    Private Const TILEDRIFTALLOWANCE As Integer = 3

    Private typeItem As New cTypeStructure
    ''' <summary>
    ''' Dragging and m_Drag are separate flags, and both start False. Setting one does not change
    ''' the other.
    ''' </summary>
    Private Dragging As Boolean
    ''' <summary>
    ''' One As clause types every name in the list, so mouseX and mouseY are both Integer. Both
    ''' start at 0 until a mouse event sets them.
    ''' </summary>
    Private mouseX, mouseY As Integer
    ''' <summary>
    ''' DragX and DragY are both Integer for the same reason, and both start at 0.
    ''' </summary>
    Private DragX, DragY As Integer

    Private m_Drag As Boolean
    ''' <summary>
    ''' newType starts False until code sets it.
    ''' </summary>
    Private newType As Boolean
    ''' <summary>
    ''' CurrentSelectedType starts as Nothing, not as a zero-length string. Joining it with &amp;
    ''' treats Nothing as empty, but calling a String method on it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private CurrentSelectedType As String

    ''' <summary>
    ''' Both height fields start at 0. Any layout that reads them before they are assigned gets a
    ''' height of 0.
    ''' </summary>
    Private HeightNoStatusbar As Integer
    Private HeightStatusbar As Integer

    ' for the *DragListbox* object
    Private insidePanelLeft, outsidePanelLeft As Integer

    ''' <summary>
    ''' These view flags are plain Booleans that start False. They are separate from the Checked
    ''' state of any menu item or toolbar button, so each flag and its matching control have to be
    ''' updated on their own.
    ''' </summary>
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewPartNumber As Boolean
    Private boolViewImgOnTile As Boolean
    Private boolViewTips As Boolean

    ''' <summary>
    ''' bool_TAG1_IsColor and bool_TAG1 are independent, and both start False.
    ''' </summary>
    Private bool_TAG1_IsColor As Boolean
    Private bool_TAG1 As Boolean

    ' Control arrays replacing by collections of objects inserted into arrays
    Dim Pages(12) As RadioButton
    ''' <summary>
    ''' At class level a Dim field is Private. Each array is sized for the controls SetControlArray
    ''' puts in it: Tab_Page is filled by the 0 to 12 suffixes, so its upper bound is 12.
    ''' </summary>
    Dim Tab_Page(12) As TabControl
    ''' <summary>
    ''' Outsidepanel and Insidepanel differ from the OutsidePanel_N and InsidePanel_N fields only by
    ''' case and the underscore suffix. VB names are not case-sensitive, so "Outsidepanel" and
    ''' "OutsidePanel" are the same identifier. Only the "_N" suffix keeps the array apart from the
    ''' single controls.
    ''' </summary>
    Dim Outsidepanel(4) As Panel
    Dim Insidepanel(4) As Panel
    ''' <summary>
    ''' The outsidePic_0 to outsidePic_4 fields are separate references and are not elements of
    ''' this array until code puts them there.
    ''' </summary>
    Dim outsidePic(4) As PictureBox
    Dim pnlLabel(4) As Panel
    ''' <summary>
    ''' Ex_MPBaseFrame is an array field. It is distinct from the Ex_BaseFrame_MP_0 to
    ''' Ex_BaseFrame_MP_4 picture boxes.
    ''' </summary>
    Dim Ex_MPBaseFrame(4) As PictureBox
    ''' <summary>
    ''' Ex_AddFrame is an array with the same base name as the Ex_AddFrame0 to Ex_AddFrame6 fields.
    ''' The digit suffix is what keeps each single field from colliding with the array.
    ''' </summary>
    Dim Ex_AddFrame(6) As PictureBox
    Dim lblpanelout(4) As Label
    ''' <summary>
    ''' lblAddOnNumber also shares its base name with lblAddOnNumber0 to lblAddOnNumber6.
    ''' </summary>
    Dim lblAddOnNumber(6) As Label

    ' Tips for all images
    ' Methode to avoid array creation for imaging tooltip
    Private Text_Note(2) As String

    ' Control arrays replacing when declaring them by an array
    Dim PanelOptions(2) As PictureBox

    Dim boolReplaceExistFile As Boolean    'declare new variable
    ''' <summary>
    ''' strsifTag2 starts as Nothing. String methods called on it before assignment throw.
    ''' </summary>
    Dim strsifTag2 As String

    ''' <summary>
    ''' Stack_Ok starts False until code sets it.
    ''' </summary>
    Dim Stack_Ok As Boolean
    ''' <summary>
    ''' One As clause types both names, so IconGreen and IconRed are both Boolean and both start
    ''' False.
    ''' </summary>
    Dim IconGreen, IconRed As Boolean
    ''' <summary>
    ''' Insert_Level is a Short, so it holds -32768 to 32767. Unless integer overflow checks are
    ''' turned off, arithmetic that pushes it past that range throws OverflowException.
    ''' </summary>
    Dim Insert_Level As Short
    Dim CtrL_Down, Ctrl_Insert As Boolean  ' Boolean variable used to check if it is inserting from colored icon to ctrl array label
    ''' <summary>
    ''' boolCTRL_OKPlace starts False.
    ''' </summary>
    Dim boolCTRL_OKPlace As Boolean

    ''' <summary>
    ''' Captured_Index starts at 0, which is also the first valid index of a zero-based array. Code
    ''' that needs to mean "nothing captured" cannot tell that apart from the first item by the
    ''' default value alone.
    ''' </summary>
    Dim Captured_Index As Integer
    ''' <summary>
    ''' intTileInside and intTileOutside are both Short arrays. In VB the parentheses on each name
    ''' make it an array, and the shared As clause gives both the element type Short. The per-level
    ''' arrays reach level 8, the top of a PH_206 panel with three add-ons.
    ''' </summary>
    Dim intTileInside(8), intTileOutside(8) As Short
    ''' <summary>
    ''' boolFoundInside and boolFoundOutside are both Boolean arrays; every element starts False.
    ''' </summary>
    Dim boolFoundInside(8), boolFoundOutside(8) As Boolean
    ' Boolean variable used to check if there is a Tile on each rail level
    Dim TileOn_InsideLevel(8), TileOn_OutsideLevel(8) As Boolean
    'declare new variable
    Dim FileOpened As Boolean
    ''' <summary>
    ''' boolCatalogView and runcatalog are separate flags, and both start False.
    ''' </summary>
    Dim boolCatalogView As Boolean
    ''' <summary>
    ''' selectedPanelIndex starts at 0, which is a valid index. The default does not by itself mean
    ''' that no panel is selected.
    ''' </summary>
    Dim selectedPanelIndex As Integer
    Dim runcatalog As Boolean
    ''' <summary>
    ''' Preview and TopTrimOption start False.
    ''' </summary>
    Dim Preview As Boolean
    Dim TopTrimOption As Boolean
    ''' <summary>
    ''' The list price total is kept as text, not as a number. It starts as Nothing, so any
    ''' arithmetic needs a conversion first, and calling a String method on it before it is assigned
    ''' throws.
    ''' </summary>
    Dim ListPriceTotal As String
    ''' <summary>
    ''' panelTop and panelLeft start at 0 until code stores a position in them.
    ''' </summary>
    Dim panelTop As Integer
    Dim panelLeft As Integer
    ''' <summary>
    ''' GlazedBackIndex starts at 0, which is a valid index, not a marker for "none".
    ''' </summary>
    Dim GlazedBackIndex As Integer


#End Region

End Class
