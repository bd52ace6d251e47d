Option Explicit On
Imports System.Drawing.Imaging
Imports PanelBuilderLib
Imports PanelBuilderLib.cPanelBuilder

Module mDeclare

#Region "Global Objects, Const. and Variables"
    ' Strings for PC and File paths needed by the Program...
    Public strPathINI As String                                     'Full Path for the CustomToolBar.INI file

    Public strIniName As String = "PPTST_Euro"      'Name of the INI file. OK to rename, IF YOU KNOW WHAT YOUR DOING.
    '                                                               Changes for branding on installation.
    '                                                               Make sure your CAPS/LCase are correct!!!!! THEY MATTER!
    Public strTheProjectName As String                              'Current Project Name

    ''' <summary>
    ''' Folder for the panel images.
    ''' </summary>
    Public strThe3DSym_Dir As String                                'Location of TALNEDOR panel images
    ''' <summary>
    ''' Folder for the panel type files.
    ''' </summary>
    Public strTheSIFFiles_Dir As String                             'Location of TALNEDOR panel types and go with the pnlsll
    Public strTheProjectPath As String                              '
    ''' <summary>
    ''' Path to the database.
    ''' </summary>
    Public strTheMDBPath As String                                  'Location of the database
    Public strPanelTypeName As String
    Public strPanelToptrimDesc As String

    ' Even though the language is VB, our drawing scale is based on
    Public Const pixPerInch As Integer = 3                          '  3 pixels per inch, so that a panel 36" x 90" == 108x270 pixels

    'Setting up as coordinate locations for the tile levels.
    Public Tile_Level0 As Integer
    ''' <summary>
    ''' Levels 0 to 14 and BaseLevel hold design coordinates for the tile levels. They have no
    ''' values until code elsewhere assigns them.
    ''' </summary>
    Public Tile_Level1 As Integer
    Public Tile_Level2 As Integer
    Public Tile_Level3 As Integer
    Public Tile_Level4 As Integer
    Public Tile_Level5 As Integer
    Public Tile_Level6 As Integer
    Public Tile_Level7 As Integer
    Public BaseLevel As Integer
    Public Tile_Level8 As Integer
    Public Tile_Level9 As Integer
    Public Tile_Level10 As Integer
    Public Tile_Level11 As Integer

    Public Tile_Level12 As Integer
    Public Tile_Level13 As Integer
    Public Tile_Level14 As Integer

#End Region

#Region "PUBLIC   >>>  VARIABLES, OBJECTS, ARRAYS, COLORARRAYS"
    ''' <summary>
    ''' Panel index 0 gets its own tile rules in BadInsertionPoint. Indices 1 to 4 come from control
    ''' Tags.
    ''' </summary>
    Public cPanel() As cTALNEDORPanel
    ''' <summary>
    ''' Slots 0 to 14 are checked for overlap. Elsewhere, an index of 100 means no slot.
    ''' </summary>
    Public cTile() As TSTPAD

    Public cColor As New cACADColor                                 'Color library for tile art. coloring
    Public cCursors As New cCursor                                  ' Cursor object to load custum cursors.
    Public cPB As New cPanelBuilder
    Public cCopy As New cCaptureScreen
    Public cPrint As New cPanelTypePreview

    Public planSymbol2D As String                                   ' The name of the pnl file.
    Public planName2D As String                                     '  combination with [sInsertFolder2D]

    Public bmpPanelType As Bitmap                                   'Panel type for selection box.
    Public SelectedTypes() As String                                ' For selecting multipul types of Panels/Workstations

    Public Panel_type As String                                     ' Typename selected in wksttype menu tree.
    Public str_Prj_Pnl_Name() As String                             'Array of tree node strings of project spol names.

    Public TypeDescription() As String                              ' description of given sIFfile selected
    Public TileColorTextLabel() As String                           'Normal button color   [Glazed]
    Public TileColorTextLabelTop() As String                        'Option Button color   [Glazed]
    ''' <summary>
    ''' ColorColor and ColorText each have elements 0 to 10 and are read in parallel, index for
    ''' index.
    ''' </summary>
    Public ColorColor(10) As System.Drawing.Color                   ' Array of actual color to be used for the 
    Public ColorText(10) As String                                  '   Color menu choices....

    Public PanelTypeBitmap() As Bitmap                              'Array of pot types for selected Panels
    Public strFabricLegend(,) As String                             ' Data regarding the color / fabric

    Public SelectedListIndex As Integer                             'Select a type of Pnl/Works from list view
    ''' <summary>
    ''' Cancel is set by frmPrompt's buttons and checked in its FormClosed handler before
    ''' ReplaceExistingFile is written.
    ''' </summary>
    Public Cancel, bPrint As Boolean
    Public TotalPanelType As Integer                                'total of different panel types

    Public Text_Notes(,) As String
    Public strVersion As String                                     'Version of the application
    ''' <summary>
    ''' While this is False, mouse moves show only hints, Ctrl is ignored and InsertTile does
    ''' nothing.
    ''' </summary>
    Public Captured As Boolean                                      'Tile has been selected by clicking on the
    ' *     cPanel(), maybe deleted in future...

    Public strTag2 As String                                        'Holds the Option selection for Glazing, 
    '   Caption, not the best way!!! BAD CODE BAD CODER!
    Public typeChanged As Boolean                                   ' Keep track of if the template name changed
    '   This may not be necessary but if program is 
    '   already running.

    Public SpecialTileName As String                                'For Tiles= Glass, changes name of tile
    ''' <summary>
    ''' Used together with SpecialTileName for the glazed tile pictures.
    ''' </summary>
    Public UseSpecialName As Boolean                                'To decide on the use of the name, for the top
    '   and bottom picture when using the Glazed tiles
    '   for reinforcing the foot option. Really just used.

    Public importFileName As String
    ''' <summary>
    ''' Used together with importFileName and ImportPanelTypeIndex.
    ''' </summary>
    Public ImportPanelTypeName() As String

    'For the SAVE AS ... prompt
    Public ReplaceExistingFile As Boolean

    ' Creating Variables fro each of the PANELS :
    '   PANEL_NAME   ELEMENT / TYPE / TOPTRIM   :     6    columns
    Public PanelFrameData(,) As String
    ''' <summary>
    ''' These tables share the panel-name layout described above.
    ''' </summary>
    Public PanelToptrimData(,) As String
    Public PanelElementData(,) As String
    Public PanelToptrimOptionData(,) As String
    Public PanelFrameOptionData(,) As String
    Public PanelTypeElementOptionData(,) As String

    Public PanelAddOnData(,) As String
    Public PanelAddOnOPtionData(,) As String

    ''' <summary>
    ''' These DataSets hold the same kinds of panel data as the arrays above.
    ''' </summary>
    Public dsPanelTypes As DataSet
    Public dsPanelToptrim As DataSet
    Public dsPanelElements As DataSet
    Public dsPanelToptrimOptions As DataSet
    Public dsPanelFrameOptions As DataSet
    Public dsTypeElementOptions As DataSet

    ''' <summary>
    ''' Add-on data is saved to and read from this DataSet.
    ''' </summary>
    Public dsAddOnPanel As DataSet              'Save and extract Add-on Data ( used to be arrays )
    Public dsAddOnPanelOptions As DataSet

    Public ImportingWidth As String             'Determine if importing from a dropdown menu clicked
    ''' <summary>
    ''' Used together with ImportingWidth.
    ''' </summary>
    Public ImportingIndex As Integer
    Public Wait As Boolean
#End Region

#Region "GLOBAL Constants"
    ''' <summary>
    ''' These are shared defaults for the whole program.
    ''' </summary>
    Public CatalogCode As String = "EST"
    Public STITLE As String = "ProjectPanel for Transit - Europe"
    Public ShowOptionWindow As Boolean = True
    ''' <summary>
    ''' This starts at -1, which lies outside any array index.
    ''' </summary>
    Public ImportPanelTypeIndex As Integer = -1
#End Region

End Module
