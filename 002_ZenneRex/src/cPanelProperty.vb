' Defines objects meant for display in a property grid, using component-model attributes for
' category, display name, read-only state and default values. cPanelType holds the editable Tag2
' string. cPanelFrameProperty and cElementProperty inherit Tag2 and add read-only fields. The
' frame class reads its values from cPanel(x) every time a getter runs, so the grid shows the
' current panel. The element class copies its values from cTile(i) once, in its constructor, so
' later changes to that tile are not shown until a new instance is made. OptionsList is a string
' converter that offers a fixed array as the drop-down choices.
Imports System.ComponentModel

''' <summary>
''' DefaultProperty makes Tag2 the entry a property grid selects first when an instance is shown.
''' </summary>
<System.ComponentModel.DefaultProperty("Tag2")> Public Class cPanelType
    Private _sifTag2 As String
    Private _panelType As String

    Public Sub New(ByVal st2 As String)
        _sifTag2 = st2
    End Sub

    ''' <summary>
    ''' The leading space in " SIF Tag" sorts this category ahead of the letter-named ones in a
    ''' categorized grid. With DefaultValue(""), any non-empty tag is shown in bold as changed.
    ''' </summary>
    <Category(" SIF Tag"), ParenthesizePropertyName(True), DefaultValue(""), Browsable(True), [ReadOnly](False)> Public Property Tag2() As String
        Get
            Return _sifTag2
        End Get
        Set(ByVal value As String)
            _sifTag2 = value
        End Set
    End Property

End Class

Public Class cPanelFrameProperty
    Inherits cPanelType

    ''' <summary>
    ''' x is the index used on every read of cPanel(x). Changing it after construction points every
    ''' getter at a different panel.
    ''' </summary>
    Public x As Integer
    Private _options As String
    Public Sub New(ByVal s As String, ByVal index As Integer)
        MyBase.New(s)
        x = index
    End Sub


    ''' <summary>
    ''' The part number is read from cPanel(x) on each access, not cached, so it follows later
    ''' changes to that panel.
    ''' </summary>
    <DisplayName("Part Number"), DefaultValue("")> <Category("Panel Frame"), [ReadOnly](True), Browsable(True)> Public ReadOnly Property PartNumber() As String
        Get
            Return (cPanel(x).PartNumber)
        End Get
    End Property

    <Category("Panel Frame"), DefaultValue(""), [ReadOnly](True), Browsable(True)> Public ReadOnly Property Hight() As cTLE_EuroPanel.PanelHeights
        Get
            Return (cPanel(x).pHeight)
        End Get
    End Property

    ''' <summary>
    ''' Width always returns "xx", the same as its DefaultValue, so the grid never shows it as
    ''' changed.
    ''' </summary>
    <DefaultValue("xx"), Category("Panel Frame"), [ReadOnly](True), Browsable(True)> Public ReadOnly Property Width() As String
        Get
            Return ("xx")
        End Get
    End Property

    <DefaultValue(""), Category("Panel Frame"), [ReadOnly](True), Browsable(True)> Public ReadOnly Property Options() As String
        Get
            Return (cPanel(x).FrameOptions)
        End Get
    End Property

End Class

''' <summary>
''' This is a string converter whose standard values come from the array given to the constructor.
''' </summary>
Public Class OptionsList
    Inherits StringConverter
    Private _Options As String()

    Public Sub New(ByVal Opt As String())
        _Options = Opt
    End Sub

    ''' <summary>
    ''' Returning True makes a grid offer a drop-down list. GetStandardValuesExclusive is not
    ''' overridden, so values outside the list may still be typed.
    ''' </summary>
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return (True)
    End Function


    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        ' A new collection is built over the same array on every call, so changes made to that
        ' array later show up in the list.
        Return (New StandardValuesCollection(_Options))
    End Function
End Class

Public Class cElementProperty
    Inherits cPanelType
    Private Index As Integer
    Private _options As String
    Private _color As System.Drawing.Color
    Private _height As TormeNex.TileHeights
    Private _Partnumber As String
    Private _name As String
    ''' <summary>
    ''' Every field below is a one-time copy taken from cTile(i) here, and none of the getters read
    ''' the tile again.
    ''' </summary>
    Public Sub New(ByVal s As String, ByVal i As Integer)
        MyBase.New(s)
        Me.Index = i
        _options = cTile(i).TileOptions
        _color = cTile(i).ButtonColor
        _height = cTile(i).TileHeight
        _Partnumber = cTile(i).PartNumber
        _name = cTile(i).TypeSTR
    End Sub

    <Category("Element"), DefaultValue(""), [ReadOnly](True), Browsable(True)> Public ReadOnly Property Name() As String
        Get
            Return (_name)
        End Get
    End Property

    <DisplayName("Part Number"), DefaultValue(""), [ReadOnly](True), Browsable(True), Category("Element")> Public ReadOnly Property PartNumber() As String
        Get
            Return (_Partnumber)
        End Get
    End Property

    <Category("Element"), DefaultValue(""), [ReadOnly](True), Browsable(True)> Public ReadOnly Property Hight() As TormeNex.TileHeights
        Get
            Return (_height)
        End Get
    End Property

    <DefaultValue("xx"), Category("Element"), [ReadOnly](True), Browsable(True)> Public ReadOnly Property Width() As String
        Get
            Return ("xx")
        End Get
    End Property

    <DefaultValue(""), Category("Element"), [ReadOnly](True), Browsable(True)> Public ReadOnly Property Color() As System.Drawing.Color
        Get
            Return (_color)
        End Get
    End Property

    <DefaultValue(""), Category("Element"), [ReadOnly](True), Browsable(True)> Public ReadOnly Property Options() As String
        Get
            Return (_options)
        End Get
    End Property


End Class
