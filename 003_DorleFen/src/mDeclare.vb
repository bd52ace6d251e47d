Imports System.Drawing.Drawing2D
''' <summary>
''' Every field here is shared by all forms of the library for the life of the process, so values
''' set by one dialog remain visible to the next.
''' </summary>
Module mDeclare

    Public strPathINI As String
    ''' <summary>
    ''' 260 is the Windows path limit, counting the terminating null.
    ''' </summary>
    Public Const MAX_PATH As Integer = 260     'Needed for Windows File Path
    Public Const STITLE As String = "ProjectPanel for Selrilia Euro T/O/S"

    Public bPrint As Boolean    'The flag that indicates what need to be printed
    Public Panel_type As String 'Panel Type selected from Form1 before printing.

    Public strTheProjectName As String
    Public strThe3DSym_Dir As String
    Public strTheSIFFiles_Dir As String
    Public strTheDrawings_Dir As String
    ''' <summary>
    ''' frmProjectExplorer reads this on load and on click, so it must be set before that form is
    ''' shown.
    ''' </summary>
    Public strTheProjectPath As String
    ' Database variable

    Public strTheMDBPath As String
    Public strPanelTypeName As String
    'GRAB THE IMPORTED FILE HERE. variables are taken from SeaCh and then set here to be used later
    Public insidePanelLeft As Integer
    Public outsidePanelLeft As Integer
    Public bmpPanelType As Bitmap
    Public dsPanelTypes As DataSet
    Public dsPanelToptrim As DataSet
    Public dsPanelElements As DataSet
    Public dsPanelToptrimOptions As DataSet
    Public dsPanelFrameOptions As DataSet
    Public dsTypeElementOptions As DataSet
    Public dsAddOnPanel As DataSet
    Public dsAddOnPanelOptions As DataSet

    Public PanelFrameData(,) As String
    Public PanelToptrimData(,) As String
    Public PanelElementData(,) As String
    Public PanelToptrimOptionData(,) As String
    Public PanelFrameOptionData(,) As String
    Public PanelTypeElementOptionData(,) As String
    Public PanelAddOnData(,) As String
    Public PanelAddOnOPtionData(,) As String

    Public ImportingWidth As String
    Public ImportingIndex As Integer
    Public bool15cmAdded As Boolean
    Public Tile_Level1 As Integer
    Public Tile_Level2 As Integer
    Public Tile_Level3 As Integer
    Public Tile_Level4 As Integer
    Public Tile_Level5 As Integer
    Public Tile_Level6 As Integer
    Public Tile_Level7 As Integer

    ''' <summary>
    ''' Unsized until ReDim; each of these is Nothing before then.
    ''' </summary>
    Public cPanel() As cGaldaLinPanel
    Public cTile() As GaldaLinPAD
    Public planSymbol2D As String
    Public planName2D As String
    Public SelectedTypes() As String

    Public str_Prj_Pnl_Name() As String
    Public TypeDescription() As String
    Public TileColorTextLabel() As String
    Public TileColorTextLabelTop() As String
    Public PanelTypeBitmap() As Bitmap
    Public strFabricLegend(,) As String
    Public SelectedListIndex As Integer         'Stores the index of lstTypes on frmPrint when Add Button is clicked
    Public TotalPrintPanelType As Integer
    Public TotalPanelType As Integer
    Public Text_Notes(,) As String

    Public ShowOptionWindow As Boolean = True

    Public strVersion As String

    ''' <summary>
    ''' These instances are created once, on first use of the module, and shared by every caller.
    ''' </summary>
    Public cColor As cACADColor = New cACADColor
    ''' <summary>
    ''' An upper bound of 255 gives 256 entries, indices 0 to 255.
    ''' </summary>
    Public ACAD_Color(255) As Color
    Public Captured As Boolean
    Public cCursors As cCursor = New cCursor
    Public cCopy As cCaptureScreen = New cCaptureScreen
    Public typeChanged As Boolean
    Public SpecialTileName As String        'Will hold the special Tile Name
    Public UseSpecialName As Boolean        'Will be a True/False value to indicate to use the special name or the one in the Data Base
    Public importFileName As String         'Will be the .str file name with path to be imported

    ''' <summary>
    ''' Upper bound 10 gives 11 slots, 0 to 10, in this and the next array and in txtColor.
    ''' </summary>
    Public ColorColor(10) As Color      'Five Color Selected by User to Color the Panel.  The array elements will be assigned there.
    Public ColorText(10) As String      'Five Color Name
    Public Fabric_Color_Legend(,) As String     'This is a 2X2 Array and holds the one to be displayed and the one in the PowerPoint legend
    Public txtColor(10) As TextBox      'This TextBox array will be filled on Form Load.  It is used to find out the BackColor to be selected for filling.
    Public ColorLegend_Text(1) As Label

    Public CatalogCode As String = "EOS" 'This catalog code will identify the folder to be used.
    ''' <summary>
    ''' Five panels each, indices 0 to 4.
    ''' </summary>
    Public Outsidepanel(4) As Panel
    Public Insidepanel(4) As Panel

    Public ImportPanelTypeName() As String        'Holds the name of panel selected by the user
    ''' <summary>
    ''' -1 marks that no panel type has been chosen yet.
    ''' </summary>
    Public ImportPanelTypeIndex As Integer = -1       'Holds the index of panel type selected by the user
    Public Wait As Boolean                  'Used in WaitInterval function
    'inifileName will store the short name of the program and will be used to access the registry information from C:\Win\SYTERIAEuro.ini
    Public inifileName As String = "PPTOS"    ' will replace sINIfileName. None of these are used anymore

    Public boolViewPartNumber As Boolean
    Public CancelImport As Boolean  'Used in mImportPanel.vb. When function GetFabricLegend is called and escape is structure return False else True

    ''' <summary>
    ''' frmPrompt writes this only when closed by OK; after Cancel it keeps its earlier value, so
    ''' read it together with Cancel.
    ''' </summary>
    Public ReplaceExistingFile As Boolean   'Holds a variable to tell whether to replace or not.

    ''' <summary>
    ''' frmPrompt sets this to True on Cancel and False on OK.
    ''' </summary>
    Public Cancel As Boolean  'Holds whether we have to Cancel the operation

    Public ACAD_Color_Red As System.Drawing.Color
    Public ACAD_Color_Yellow As System.Drawing.Color
    Public ACAD_Color_Green As System.Drawing.Color
    Public ACAD_Color_Cyan As System.Drawing.Color
    Public ACAD_Color_Blue As System.Drawing.Color
    Public ACAD_Color_Magenta As System.Drawing.Color
    Public ACAD_Color_White As System.Drawing.Color

    Public strPtyFileName As String
    Public strPanelTypeDesc As String
    Public strPanelToptrimDesc As String
    Public PreviewPanelType() As String
    Public PreviewPanelTypeDescription() As String
    Public CurrentSelectedType As String
    Public bStart As Boolean


    Public myDocument As String
    Public sTempFilePath As String
    Public OptionGridData(,,) As String
    Public OptionGridRows() As Integer
    Public OptionGridRowHeight(,) As Integer
    Public OptionGridColWidth(,) As Integer

    Public surfaceImage As Bitmap
End Module
