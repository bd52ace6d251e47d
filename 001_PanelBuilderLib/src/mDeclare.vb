' Holds process-wide state shared by every form and module: control arrays, user32 window imports,
' late-bound AutoCAD, Excel and Word objects, project paths, panel data tables and four helper
' objects. Nothing here runs logic, so each value stays at its default until some caller assigns
' it. mCommon.EndTheProgram later quits and releases the Excel and Word objects declared here and
' clears cPnl. Option Strict Off lets calls on the Object-typed fields bind at run time.
Option Strict Off
Option Explicit On 
Module mDeclare
	''' <summary>
	''' Bounds are upper indexes, so this holds two labels (0 and 1) and txtColor holds eleven boxes
	''' (0 to 10). Each slot is Nothing until a control is assigned to it.
	''' </summary>
	Public ColorLegend_Text(1) As System.Windows.Forms.Label
    Public txtColor(10) As System.Windows.Forms.TextBox
    '--- Used for Print
    Declare Function FindWindow Lib "user32.dll" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    ''' <summary>
    ''' lParam is passed ByRef as mACADLink.COPYDATASTRUCT, so the structure's address goes to the
    ''' target window. Only that structure type can be sent through this import. The A aliases
    ''' marshal strings as ANSI.
    ''' </summary>
    Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As mACADLink.COPYDATASTRUCT) As Integer

    ''' <summary>
    ''' Window handles are held as 32-bit Integer here and in the two imports below.
    ''' </summary>
    Declare Function GetForegroundWindow Lib "user32.dll" () As Integer
    Declare Function ShowWindow Lib "user32.dll" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer
    Declare Function SetForegroundWindow Lib "user32.dll" (ByVal hwnd As Integer) As Integer

    ''' <summary>
    ''' AutoCAD objects are typed Object, so member calls on them are resolved only at run time.
    ''' </summary>
    Public objACAD As Object
    Public objACADDoc As Object
    Public PanelOptionsView() As cPanelTypePreview.PanelOptionPreviewType
    '--- New Multi Panel types declare
    Public Multi_DoingMulti As Boolean
    Public Multi_Canceled As Boolean
    Public Multi_PickedPoint As Boolean
    Public Multi_ZoomFactor As Double
    Public Multi_Increment As Integer
    Public Multi_MaxColumns As Integer
    Public Multi_OrigX As Double
    Public Multi_X As Double
    Public Multi_Y As Double
    Public Multi_Z As Double
    Public strPreviousScale As String
    Public strTheProjectName As String
    Public strPanelTypeName As String
    Public bmpPanelType As Bitmap
    Public strTheProjectPath As String
    Public strTheProjectPath1 As String
    Public strThe3DSym_Dir As String
    Public strThe3DSym_Dir1 As String
    Public strTheDrawings_Dir As String
    Public strTheSIFFiles_Dir As String
    Public iconIcon As Icon
    Public INIFileName As String
    Public CurrentType As String
    Public ManufacturerCode As String
    Public strPathINI As String
    Public strPathWin As String
    Public strPathWinHelp As String
    Public strPathWinSys As String
    Public boolNoAutoCAD As Boolean
    Public boolRegistered As Boolean
    Public bool2DPlanFinished As Boolean
    Public ShowAsAbout As Boolean
    Public strVersion As String
    Public boolPrjProject As Boolean
    Public Design As Boolean
    Public ClosePanelBuilder As Boolean
    ''' <summary>
    ''' These open arrays are Nothing until ReDim sizes them. Reading an element first throws.
    ''' </summary>
    Public Plan_Symbol() As String
    Public Plan_Name() As String
    Public PlanSymbols As Integer
    Public planNames As Integer
    Public TypeIndex As Integer
    Public PanelTypeName() As String
    Public PanelTypeDescription() As String
    Public Panel_Types() As Bitmap
    Public Fabric_Color_Legend(,) As String
    Public InsideColorTextLabel(,,) As String
    Public OutsideColorTextLabel(,,) As String
    Public InsideColorTextTop(,,) As String
    Public OutsideColorTextTop(,,) As String
    ''' <summary>
    ''' Holds 256 colors, indexes 0 to 255, each Color.Empty until filled.
    ''' </summary>
    Public ACAD_Color(255) As Color
    Public PanelTypeDocument() As Bitmap
    Public PanelTypeDocument_tmp() As Bitmap
    '--- New Panel types
    Public surfaceImage As Bitmap
    Public Notes(,) As String
    Public FormPreviewHeight As Integer
    Public FormPreviewWidth As Integer
    Public AutoCADError As Boolean
    Public CurrentPage As Integer
    Public ColorLabelIndex As Integer
    Public ColorTextHeight As Integer

    '--- Define the ACAD Color Index as it matches to true color
    Public ACAD_Color_Red As Color
    ''' <summary>
    ''' Like ACAD_Color_Red, each named color is Color.Empty until assigned.
    ''' </summary>
    Public ACAD_Color_Yellow As Color
    Public ACAD_Color_Green As Color
    Public ACAD_Color_Cyan As Color
    Public ACAD_Color_Blue As Color
    Public ACAD_Color_Magenta As Color
    Public ACAD_Color_White As Color

    Public DetectExcel As Boolean
    Public DetectWord As Boolean
    ''' <summary>
    ''' EndTheProgram quits xlAPP and releases XlSheet, XlBOok and xlAPP, in that order, then sets
    ''' all three to Nothing.
    ''' </summary>
    Public xlAPP As Object
    Public XlBOok As Object
    Public XlSheet As Object
    Public BookName As String
    Public PreBookName As String
    Public SheetName As String
    Public SelectedRange As String
    Public wdApp As Object
    Public wdDoc As Object
    ''' <summary>
    ''' Unlike the other Office fields, this is typed against the Word interop Range, so the project
    ''' needs that reference. EndTheProgram releases it together with wdDoc and wdApp.
    ''' </summary>
    Public wdDocRng As Microsoft.Office.Interop.Word.Range
    Public DocName As String
    Public PreDocName As String
    Public BlockName2D As String
    Public LastWidthSelected As String

    ' Declare for SelectPanel Option
    Public strProductName As String
    ''' <summary>
    ''' The option tables below are open multi-dimensional arrays, Nothing until ReDim sizes them.
    ''' </summary>
    Public Partnumber(,) As String
    Public OptionCode(,) As String
    Public Optiondescription(,) As String
    Public UpCharge(,) As String
    Public OptionGridData(,,) As String
    Public OptionGridRows() As Integer
    Public OptionGridRowHeight(,) As Integer
    Public OptionGridColWidth(,) As Integer

    Public SelectedTypes() As String
    Public TotalPanelType As Integer
    Public SelectedListIndex As Integer

    ' For printing form
    Public bPrint As Boolean

    ''' <summary>
    ''' Each New runs once when the module is first used, giving one shared instance per field.
    ''' EndTheProgram sets cPnl to Nothing.
    ''' </summary>
    Public cClr As New cACADColor
    Public cPnl As New cPanelBuilder
    Public cBmp As New cCaptureScreen
    Public cOptionPreview As New cPanelTypePreview
End Module
