Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports PanelBuilderLib
Imports System.Data

''' <summary>
''' Program-wide state shared by every form and module.
''' </summary>
Module mDeclare

    ''' <summary>
    ''' The classic Windows path length limit.
    ''' </summary>
    Public Const MAX_PATH As Integer = 260
    Public Const STITLE As String = "ProjectPanel for Selrilia Euro T/O/S"
    Public strPathINI As String
    Public strTheProjectName As String
    Public strThe3DSym_Dir As String
    Public strTheSIFFiles_Dir As String
    Public strTheProjectPath As String
    Public strTheMDBPath As String
    Public strPanelTypeName As String
    Public insidePanelLeft As Integer
    Public outsidePanelLeft As Integer

    ''' <summary>
    ''' Created once when the module loads and set to Nothing only in EndTheProgram.
    ''' </summary>
    Public cColor As New PanelBuilderLib.cACADColor
    Public cCursors As New PanelBuilderLib.cCursor
    Public cPB As New PanelBuilderLib.cPanelBuilder
    Public cCopy As New PanelBuilderLib.cCaptureScreen
    Public cPrint As New PanelBuilderLib.cPanelTypePreview

    Public bmpPanelType As Bitmap
    Public dsPanelTypes, dsPanelToptrim, dsPanelElements, dsPanelToptrimOptions, dsPanelFrameOptions, dsTypeElementOptions, dsAddOnPanel, dsAddOnPanelOptions As DataSet

    Public PanelFrameData(,) As String
    Public PanelToptrimData(,) As String

    Public PanelElementData(,) As String

    Public PanelToptrimOptionData(,) As String
    Public PanelFrameOptionData(,) As String
    Public PanelTypeElementOptionData(,) As String

    Public PanelAddOnData(,) As String
    Public PanelAddOnOPtionData(,) As String

    Public ImportingWidth As String 'importing width to change part of the part number
    Public ImportingIndex As Integer  'importing index to find the width in the arrary

    Public bool15cmAdded As Boolean 'Flag to add fabric legend when 15cm elements are added
    Public Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6, Tile_Level7 As Integer


    Public cPanel() As cGaldaLinPanel
    Public cTile() As GaldaLinPAD
    Public planSymbol2D As String   '2D plan layer in AutoCAD
    Public planName2D As String '2D plan layer description in AutoCAD
    ''' <summary>
    ''' Compared against strPanelTypeName plus .pty and indexed once per list item, so it must cover
    ''' the whole list.
    ''' </summary>
    Public SelectedTypes() As String    'In the modeule to return value
    Public Panel_type As String
    Public str_Prj_Pnl_Name() As String  ' sVal Tag for insert a block in emp
    Public TypeDescription() As String ' sVal Tag -for description in EMP file
    Public TileColorTextLabel() As String    'COLOR STATUS
    Public TileColorTextLabelTop() As String    'top trim COLOR STATUS
    ''' <summary>
    ''' Declares 11 entries, 0 to 10; FabricColorLegend reads only 1 to 10.
    ''' </summary>
    Public ColorColor(10) As Color
    Public ColorText(10) As String
    '##############################################################################################
    '2006-08-11 for prompt message when add panel to an incompatible location
    Public PanelTypeBitmap() As Bitmap
    '##############################################################################################

    Public strFabricLegend(,) As String
    Public SelectedListIndex As Integer
    Public ShowOptionWindow As Boolean = True
    Public CatalogCode As String = "EOS"
    Public bPrint As Boolean
    Public TotalPanelType, TotalPrintPanelType As Integer
    Public Text_Notes(,) As String
    Public strVersion As String
    Public Captured As Boolean
    Public typeChanged As Boolean

    Public SpecialTileName As String 'Save the special tile name if it's type the name in: Foor Example: VS5 (Value Selection)
    Public UseSpecialName As Boolean 'Flag to use special name in the part number
    Public importFileName As String  'Save in this variable the name of the file to open when the type is inserted
    Public ImportPanelTypeName() As String 'Save the name of the type that will be inserted to add it to the frmPanelbuilder list box
    ''' <summary>
    ''' -1 means no import index is set.
    ''' </summary>
    Public ImportPanelTypeIndex As Integer = -1 'add flag for insertion into previous type bug repaird
    Public Wait As Boolean
    ''' <summary>
    ''' Set by frmPrompt when it closes, and only when it was not cancelled.
    ''' </summary>
    Public ReplaceExistingFile As Boolean   'Flag to answer the prompt window to replace an existing type
    Public Cancel As Boolean    'Flag to indicate if the prompt was cancel

End Module
