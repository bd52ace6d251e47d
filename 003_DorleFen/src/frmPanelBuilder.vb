' Declares the form-level state of a partial Windows Forms class: designer-style control fields,
' Boolean flags, drag coordinates, a constant and many unsized arrays of controls and GaldaLinPAD
' items, with no behaviour of its own.
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.Strings
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Panel_Builder.vb "

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are declared WithEvents, any method with a Handles clause on them binds
    ''' to whichever object the field holds, and assigning a new object moves those handlers to it.
    ''' </summary>
    Friend WithEvents Ex_Acoustic12 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic11 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic10 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic9 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic8 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic7 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic6 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic5 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic4 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic3 As GaldaLinPAD
    Friend WithEvents Ex_Acoustic2 As GaldaLinPAD
    Friend WithEvents Ex_Architecturalb_EC As GaldaLinPAD
    Friend WithEvents Ex_ArchitecturalB_ED As GaldaLinPAD
    Friend WithEvents Ex_Architectural4_EC As GaldaLinPAD
    Friend WithEvents Ex_Architectural4_ED As GaldaLinPAD
    Friend WithEvents Ex_ArchitecturalB_PC As GaldaLinPAD
    Friend WithEvents Ex_ArchitecturalB_PD As GaldaLinPAD
    Friend WithEvents Ex_Architectural4_PC As GaldaLinPAD
    Friend WithEvents Ex_Architectural4_PD As GaldaLinPAD
    Friend WithEvents Ex_Acoustic14 As GaldaLinPAD
    Friend WithEvents _TOSPAd As GaldaLinPAD

#End Region

#Region "Declarations"

    ''' <summary>
    ''' Class-level Dim declares Private fields, so this and everything below is visible only inside
    ''' this form class and its other partial parts.
    ''' </summary>
    Private typeItem As cTypeStructure
    Dim CatalogReadPath As String
    Dim runcatalog As Boolean
    Dim boolCatalogView As Boolean
    ''' <summary>
    ''' The drag fields are a flag plus two integer coordinate pairs; they start as False and 0
    ''' until code assigns them.
    ''' </summary>
    Dim Dragging As Boolean
    Dim mouseX As Integer
    Dim mouseY As Integer
    Dim DragX As Integer
    Dim DragY As Integer
    Dim m_Drag As Boolean
    Dim newType As Boolean
    Dim selectedPanelIndex As Integer
    Dim panelTop As Integer
    Dim panelLeft As Integer
    Dim HeightNoStatusbar As Integer
    Dim HeightStatusbar As Integer
    Dim boolViewStatusBar As Boolean
    Dim boolAlwaysOnTop As Boolean
    Dim boolViewPartNumber As Boolean
    Dim boolViewImgOnTile As Boolean
    Dim boolViewTips As Boolean
    Dim bool_TAG3_IsColor As Boolean
    Dim bool_TAG1 As Boolean

    Dim strsifTag2 As String
    ''' <summary>
    ''' This is the only constant here; its value of 3 is fixed when the code is compiled.
    ''' </summary>
    Const TILEDRIFTALLOWANCE As Integer = 3

    ''' <summary>
    ''' Arrays declared without bounds start as Nothing, so each must be sized with ReDim or
    ''' assigned before any element is read, or the access throws a NullReferenceException.
    ''' </summary>
    Dim Pages() As System.Windows.Forms.RadioButton
    Dim Tab_Page() As System.Windows.Forms.TabControl
    Dim Outsidepanel() As System.Windows.Forms.Panel
    Dim Insidepanel() As System.Windows.Forms.Panel
    Dim outsidePic() As System.Windows.Forms.PictureBox
    Dim pnlLabel() As System.Windows.Forms.Panel
    Dim Ex_PBaseFrame() As System.Windows.Forms.PictureBox
    Dim Ex_SBaseFrame() As System.Windows.Forms.PictureBox
    Dim Ex_MPBaseFrame() As System.Windows.Forms.PictureBox
    Dim Ex_AddFrame() As System.Windows.Forms.PictureBox
    Dim lblpanelout() As System.Windows.Forms.Label
    Dim lblAddOnNumber() As System.Windows.Forms.Label
    Dim Text_Note() As String
    Dim PanelOptions() As System.Windows.Forms.PictureBox

    'status
    Dim boolReplaceExistFile As Boolean 'replace file in save 'as' option
    Dim IconGreen As Boolean
    Dim IconRed As Boolean
    Dim FileOpened As Boolean
    Dim Preview As Boolean
    Dim TopTrimOption As Boolean
    Dim Stack_Ok As Boolean

    'Drag and Drop
    Dim boolOverPanel As Boolean
    Dim boolCableLayInAdded As Boolean
    Dim Insert_Level As Short
    Dim CtrL_Down As Boolean
    Dim Ctrl_Insert As Boolean
    Dim boolCTRL_OKPlace As Boolean
    Dim Captured_Index As Integer
    ''' <summary>
    ''' These arrays come in Inside/Outside pairs, Short for the tile values and Boolean for the
    ''' flags, and are Nothing until sized.
    ''' </summary>
    Dim intTileInside() As Short
    Dim intTileOutside() As Short
    Dim boolFoundInside() As Boolean
    Dim boolFoundOutside() As Boolean
    Dim TileOn_InsideLevel() As Boolean
    Dim TileOn_OutsideLevel() As Boolean

    Dim ListPriceTotal As String 'holds string for building list price string
    Dim GlazedBackIndex As Integer
    ''' <summary>
    ''' These GaldaLinPAD arrays follow the same rule: they are Nothing until they are assigned or
    ''' sized.
    ''' </summary>
    Dim Accessory() As GaldaLinPAD
    Dim Grill() As GaldaLinPAD
    Dim Laminate() As GaldaLinPAD
    Dim Painted() As GaldaLinPAD
    Dim Veneer() As GaldaLinPAD
    Dim Architectural_ED() As GaldaLinPAD
    Dim Architectural_Ec() As GaldaLinPAD
    Dim Architectural_pD() As GaldaLinPAD
    Dim Architectural_pc() As GaldaLinPAD
    Dim Whiteboard() As GaldaLinPAD
    Dim Acoustical() As GaldaLinPAD
    Dim Tackable() As GaldaLinPAD

    ''' <summary>
    ''' This integer starts at 0 until it is set.
    ''' </summary>
    Dim lstTypeHeight As Integer

#End Region

End Class
