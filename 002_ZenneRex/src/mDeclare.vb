''' <summary>
''' Holds program-wide state shared by every module: constants, PanelBuilderLib helper objects,
''' project paths, tile levels, panel and tile arrays, datasets and string tables for panel types,
''' elements, toptrims, add-ons and frames, plus import and UI flags. Any code can read or change
''' these fields, and nothing here enforces the order in which they are filled.
''' </summary>
Module mDeclare
    ''' <summary>
    ''' Matches the classic Windows path length limit.
    ''' </summary>
    Public Const MAX_PATH As Integer = 260
    ''' <summary>
    ''' Declared without a type, so it takes Integer from its literal.
    ''' </summary>
    Public Const TILEDRIFTALLOWANCE = 3
    ''' <summary>
    ''' These objects are created on first use of the module, and every caller shares the same
    ''' instances.
    ''' </summary>
    Public cColor As New PanelBuilderLib.cACADColor
    Public cCursors As New PanelBuilderLib.cCursor
    Public cPB As New PanelBuilderLib.cPanelBuilder
    Public cCopy As New PanelBuilderLib.cCaptureScreen
    Public cPrint As New PanelBuilderLib.cPanelTypePreview
    Public cSelrilia As New PanelBuilderLib.cSelriliaSystem
    Public STITLE As String = "ProjectPanel for Contoso Euro Leverage"
    Public CatalogCode As String = "ELE"
    Public strPathINI As String
    Public strTheProjectName As String
    Public strThe3DSym_Dir As String
    Public strTheSIFFiles_Dir As String
    Public strTheProjectPath As String
    Public strTheMDBPath As String
    Public Tile_Level1 As Integer           ' thickness of 1st Tile
    Public Tile_Level2 As Integer
    Public Tile_Level3 As Integer
    Public Tile_Level4 As Integer
    Public Tile_Level5 As Integer
    Public Tile_Level6 As Integer
    ''' <summary>
    ''' Declared without bounds, so each array stays Nothing until code ReDims it.
    ''' </summary>
    Public cPanel() As cTLE_EuroPanel
    Public cTile() As TormeNex
    Public planSymbol2D As String
    Public planName2D As String
    Public strPanelTypeName As String
    Public strPanelToptrimDesc As String
    Public bmpPanelType As Bitmap
    Public SelectedTypes() As String

    Public Panel_type As String
    Public PreviewPanelType() As String
    Public PreviewPanelTypeDescription() As String
    Public TileColorTextLabel() As String
    Public TileColorTextLabelTop() As String
    Public PanelTypeBitmap() As Bitmap
    Public strFabricLegend(,) As String
    Public SelectedListIndex As Integer
    Public bPrint As Boolean = False

    Public TotalPanelType As Integer
    Public Text_Notes(,) As String
    Public strVersion As String
    Public Captured As Boolean
    Public strTag2 As String
    Public typeChanged As Boolean

    Public UseSpecialName As Boolean
    Public BaseBoardLevel As Integer

    Public PrePanelFrameStyle As cTLE_EuroPanel.PanelFrameStyles

    Public dsPanelTypes As DataSet
    Public dsPanelToptrim As DataSet
    Public dsPanelElements As DataSet
    Public dsPanelToptrimOptions As DataSet
    Public dsTypeElementOptions As DataSet
    Public dsPanelFrameOptions As DataSet
    Public dsAddOnPanel As DataSet
    Public dsAddOnPanelOptions As DataSet

    ''' <summary>
    ''' Louvered is the tile pattern until something changes it.
    ''' </summary>
    Public TilePatternOption As TormeNex.TilePatterns = TormeNex.TilePatterns.Louvered
    Public ShowOptionWindow As Boolean = True
    ''' <summary>
    ''' VB bounds are upper bounds, so each of these arrays has 11 slots, indexed 0 to 10.
    ''' </summary>
    Public ColorColor(10) As Color
    Public ColorText(10) As String
    Public ImportingWidth As String
    Public ImportingIndex As Integer
    ''' <summary>
    ''' Starts at -1, unlike the other Integer fields, which start at 0, so it is not a valid array
    ''' index until it is assigned.
    ''' </summary>
    Public ImportPanelTypeIndex As Integer = -1


    ''' <summary>
    ''' Two-dimensional tables that stay unallocated until code ReDims them.
    ''' </summary>
    Public PanelToptrimData(,) As String
    Public PanelElementData(,) As String
    Public PanelToptrimOptionData(,) As String
    Public PanelTypeElementOptionData(,) As String
    Public PanelAddOnData(,) As String
    Public PanelAddOnOPtionData(,) As String
    Public PanelFrameData(,) As String
    Public PanelFrameOptionData(,) As String
    Public importFileName As String
    Public ImportPanelTypeName() As String
    Public ReplaceExistingFile As Boolean
    Public Cancel As Boolean
    Public boolViewPartNumber As Boolean
    Public Wait As Boolean = False
    ' Plug-in start (cSELNOREL_Euro): its result, the host's project file and the window type.
    Public bStart As Boolean
    Public TmpProjectFile As String
    Public PBwintype As String
End Module
