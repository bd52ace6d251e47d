' Holds the settings of one panel as a plain data object. Public fields track frame options and,
' in a parallel set, top trim options, while private backing fields are exposed through matching
' Get/Set properties. No property validates or converts its value: each setter stores what it is
' given and each getter returns it unchanged, so callers own every range and consistency rule.
' Arrays and strings stay Nothing until a caller assigns them.
Option Strict Off
Option Explicit On

Imports PanelBuilderLib.cSifDataStructure
Public Class cPanelInfo

       '****************************************************
       'revision: add top trim
       'add functionality for top trim
       '****************************************************
       Public FrameON_Counter As Integer
       Public GTable_Counter As Integer
       ''' <summary>
       ''' Stays Nothing until a caller ReDims it; nothing here keeps its length in step with
       ''' FrameON_Counter or GTable_Counter.
       ''' </summary>
       Public FrameON_Level() As Integer
       Public FrameOptions As String
       Public FrameOptionDescriptions As String

       '****************************************************
       'revision: add top trim
       'add functionality for top trim
       '****************************************************
       Public TopTrimOption As SIFDataStructure
       Public TopTrimON_Counter As Integer
       Public TopTrim_Gtable_Counter As Integer
       ''' <summary>
       ''' Top trim keeps its own counter, level array and option strings alongside the frame fields
       ''' above, so code that handles top trim must update this set rather than the frame set.
       ''' </summary>
       Public TopTrimON_Level() As Integer
       Public TopTrimOptions As String
       Public TopTrimOptiondescriptions As String

       ''' <summary>
       ''' Until a property sets them, these backing fields hold the type defaults: False for the
       ''' flags, 0 for the integers, Nothing for the strings and an empty Color for Panel_Color.
       ''' </summary>
       Private Panel_Visible As Boolean
       Private Panel_Color As Color
       Private Panel_ColorACAD As String
       Private Panel_DoorRightSwing As Boolean
       Private Panel_DoorKnob As Boolean
       Private Panel_Index As Integer
       Private Panel_PartNumber As String
       Private Panel_TopCap As String
       ''' <summary>
       ''' StackCount and StackOn_Top are exposed as StackOnCount and StackOnTop, so trace callers
       ''' by the property names.
       ''' </summary>
       Private StackCount As Integer
       Private StackOn_Top As Integer
       Private Panel_Complete As Boolean

       '*** New Var(2.26.11)
       Private panel_typeName As String
       Private panel_typeDescr As String

       'New Var(2.26.11)
       Public Property TypeDescription() As String
           Get
               TypeDescription = panel_typeDescr
           End Get
           Set(ByVal Value As String)
               panel_typeDescr = Value
           End Set
       End Property

       'New Var(2.26.11)
       Public Property TypeName() As String
           Get
               TypeName = panel_typeName
           End Get
           Set(ByVal Value As String)
               panel_typeName = Value
           End Set
       End Property

	Public Property Complete() As Boolean

		Get
			Complete = Panel_Complete
		End Get

		Set(ByVal Value As Boolean)
			Panel_Complete = Value
		End Set

	End Property

	Public Property PanelColor() As Color

		Get
			PanelColor = Panel_Color
		End Get

		Set(ByVal Value As Color)
			Panel_Color = Value
		End Set

	End Property

	Public Property PanelACADColor() As String

		Get
			PanelACADColor = Panel_ColorACAD
		End Get

		Set(ByVal Value As String)
			Panel_ColorACAD = Value
		End Set

	End Property

	Public Property DoorSwingRight() As Boolean

		Get
			DoorSwingRight = Panel_DoorRightSwing
		End Get

		Set(ByVal Value As Boolean)
			Panel_DoorRightSwing = Value
		End Set

	End Property

	Public Property DoorKnob() As Boolean

		Get
			DoorKnob = Panel_DoorKnob
		End Get

		Set(ByVal Value As Boolean)
			Panel_DoorKnob = Value
		End Set

	End Property

	Public Property StackOnCount() As Integer

		Get
			StackOnCount = StackCount
		End Get

		Set(ByVal Value As Integer)
			StackCount = Value
		End Set

	End Property

	Public Property StackOnTop() As Integer

		Get
			StackOnTop = StackOn_Top
		End Get

		Set(ByVal Value As Integer)
			StackOn_Top = Value
		End Set

	End Property

	Public Property Index() As Integer

		Get
			Index = Panel_Index
		End Get

		Set(ByVal Value As Integer)
			Panel_Index = Value
		End Set

	End Property

	Public Property PartNumber() As String

		Get
			PartNumber = Panel_PartNumber
		End Get

		Set(ByVal Value As String)
			Panel_PartNumber = Value
		End Set

	End Property

	Public Property Visible() As Boolean

		Get
			Visible = Panel_Visible
		End Get

		Set(ByVal Value As Boolean)
			Panel_Visible = Value
		End Set

	End Property

	''' <summary>
	''' TopCap is the only Overridable property here, so a derived class may replace how the top cap
	''' is stored or returned and bypass Panel_TopCap.
	''' </summary>
	Public Overridable Property TopCap() As String

		Get
			TopCap = Panel_TopCap
		End Get

		Set(ByVal Value As String)
			Panel_TopCap = Value
		End Set

	End Property

   End Class
