' Holds the program-wide shared state as public module fields: the panel-library service objects,
' INI and folder paths, per-panel and per-tile arrays, open-form references, and the text and
' bitmaps fed to the print preview. Only a few fields carry literal defaults; Main fills the path
' fields from cPB after the project step, the part-number helpers write strPanelToptrimDesc, and
' EndTheProgram releases the four library objects just before the process ends.
Option Explicit On

Imports DragButtonLib
Partial Module mDeclare
    '*****************************************************************************************
    '** Constants
    '*****************************************************************************************
    Public cPB As PanelBuilderLib.cPanelBuilder
    Public cPrint As PanelBuilderLib.cPanelTypePreview
    Public cColor As PanelBuilderLib.cFabricColor
    Public cCopy As PanelBuilderLib.cCopyElement

    ''' <summary>
    ''' The INI file name is passed both to cPB.StartApp and to cPB.INI_Write when Main records the
    ''' version.
    ''' </summary>
    Public strIniName As String = "ProjectPanelTALNEDOR.ini"
    Public STITLE As String
    Public STSHORT_PKG_NAM As String 'short package name e.g. NPS
    Public STH3DS_Dir As String

    ''' <summary>
    ''' Passed to cPB.StartApp together with strIniName and STITLE.
    ''' </summary>
    Public CatalogCode As String = "ST"

    Public Text_NotesKT As String 'TK for Top Trim Kit and HK for Hardware kit
    Public Text_Notes As String '* for Main Notes
    Public Text_Notes_Quote As String '* for Quote Notes

    Public HandleResponse As cTALNEDORPanel.DoorHandles

    '*****************************************************************************************
    '** Scale and Snap global variables
    '*****************************************************************************************
    Public STH2DS_Dir As String
    Public bln3DActive As Boolean

    Public STSIFControlsLib As String
    Public STSIFCommonLib As String
    Public STSIFTSTLib As String
    Public STSIFDeclaration As String
    Public STSIFDefinition As String
    Public strIni_2DSym_Dir As String
    Public strIni_3DSym_Dir As String
    Public STPathINI As String
    Public strIni_Path_and_Name As String
    Public blnShowProjectBuilt As Boolean
    Public STProjectPath As String
    Public STProjectName As String
    Public STTheSIFFiles_Dir As String
    Public strReady1 As String
    Public LoadingFileCancel As Boolean

    Public Debug_Write As Boolean


    Public TSTimageName() As String
    Public TSTrenderName() As String
    Public TALNEDORFullImageName() As String

    Public ActiveProjectBuilt As Boolean

    '*****************************************************************************************
    '** Constants
    '*****************************************************************************************
    Public cPanelBuilder As cPanelBuilder
    ''' <summary>
    ''' Slot 0 is read by the part-number and tooltip code for the door handle and the swing side.
    ''' </summary>
    Public cPanel() As cTALNEDORPanel
    ''' <summary>
    ''' Indexed by tile number; IncompleteOptions_Tile rebuilds the option tables of one entry in
    ''' place.
    ''' </summary>
    Public cTile() As TSTPAD
    Public BitmapTiles() As PictureBox

    Public cTiles As TSTPAD()
    Public cTile2 As STPAD2()


    ''' <summary>
    ''' VB.NET gives all four names the String type; Main fills planSymbol2D and planName2D as
    ''' matching comma-separated lists.
    ''' </summary>
    Public planSymbol2D, planSymbol3D, planName2D, planName3D As String

    ''' <summary>
    ''' Both names on each of these two lines are Boolean.
    ''' </summary>
    Public HorizontalTo90, HorizontalToOther As Boolean
    Public RaceWayHorizontal, RaceWayOther_TrimStyle As Boolean

    '*****************************************************************************************
    '** Command Append Variables
    '*****************************************************************************************
    Public cPrevCmd, cCurrCmd As clsCMD

    Public LoadFromSavedList As Boolean
    '*****************************************************************************************
    '** Forms and Controls for Screen - Public Reference
    '*****************************************************************************************
    Public FMain As frmPanelBuilder
    Public FTileOptions As frmPadOptions2
    Public FPreview As frmPreview
    Public FQuickprice As frmQuickPrice
    Public FSaveListQty As frmSaveListQTY
    Public FFile As frmFileSavePrice
    Public FComment As frmComments
    Public FPreviewT As frmPrintPreview
    Public FDefault As frmDefaultNotes


    '*****************************************************************************************
    '** Application Variables
    '*****************************************************************************************
    Public strThePath As String
    ''' <summary>
    ''' Copied from cPB in Main, after the project step returns without closing.
    ''' </summary>
    Public strThe3DSym_Dir As String
    Public strTheProjectName As String
    Public strTheProjectPath As String
    Public strPathINI As String
    Public strTheSIFFiles_Dir As String
    Public memError As Boolean

    '***** Used by Extruded Raceway function
    Public TrackLength_PH() As Integer
    Public SurfaceCategory As String

    '*****************************************************************************************
    '** Preview Pane/print preview Variables
    '*****************************************************************************************

    Public str_Prj_Pnl_Name As String
    ''' <summary>
    ''' Passed as the fabric legend to LoadPrintPreview in ShowPrintPreview.
    ''' </summary>
    Public strFabricLegend As String
    Public strNotes As String
    ''' <summary>
    ''' Handed whole to LoadPrintPreview together with TypeDescription and Text_Notes.
    ''' </summary>
    Public PanelTypeBitmap() As Bitmap
    Public TypeDescription As String
    ''' <summary>
    ''' ShowPrintPreview reads this array and the Top array from index 1 up to the panel index, so
    ''' element 0 is not used there.
    ''' </summary>
    Public TileColorTextLabel() As String
    Public TileColorTextLabelTop() As String
    ''' <summary>
    ''' Must reach index 10, since FabricColorLegend reads entries 1 through 10.
    ''' </summary>
    Public ColorText() As String

    ''' <summary>
    ''' Overwritten by each FindPartNumber_TopTrim call.
    ''' </summary>
    Public strPanelToptrimDesc As String
    '**************************************************************************************
    Public memModifySurface As Boolean
    Public memTileDelBtn As Boolean
    Public memPnlInactive As Boolean
    Public memPnlActive As Boolean
    ''' <summary>
    ''' Set from Application.ProductVersion in Main and stored in the INI file.
    ''' </summary>
    Public strVersion As String

End Module
