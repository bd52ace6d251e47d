' Wraps panel data for display in a PropertyGrid, where the attributes set each property's
' category, display name, default and read-only state. Every wrapper inherits the editable SIF tag
' string from cPanelType. The panel-frame and top-trim wrappers read cPanel each time a value is
' requested, whereas the element wrapper copies the cTile fields once when it is constructed.
' OptionsList is a string converter that offers a fixed array of strings as drop-down choices.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Drawing
''' <summary>
''' Makes Tag2 the property the grid selects first.
''' </summary>
<DefaultPropertyAttribute("Tag2")> _
Public Class cPanelType


    Private _sifTag2 As String
    Private _panelType As String

    Sub New(ByVal st2 As String)


        _sifTag2 = st2
    End Sub

    ''' <summary>
    ''' Tag2 is the only editable property here. ParenthesizePropertyName shows its name in
    ''' parentheses, which also sorts it to the top of an alphabetical grid.
    ''' </summary>
    <BrowsableAttribute(True), _
     CategoryAttribute(" SIF Tag"), _
     ReadOnlyAttribute(False), _
     DefaultValueAttribute(""), _
     ParenthesizePropertyNameAttribute(True)> _
    Public Property Tag2() As String
        Get
            Return _sifTag2
        End Get
        Set(ByVal Value As String)
            _sifTag2 = Value
        End Set
    End Property

End Class

Public Class cPanelFrameProperty
    Inherits cPanelType
    ''' <summary>
    ''' Index into cPanel used by every getter below, so it must be a valid cPanel index whenever
    ''' the grid reads a value.
    ''' </summary>
    Public x As Integer

    Private _options As String

    Sub New(ByVal s As String, ByVal index As Integer)
        MyBase.New(s)
        x = index
    End Sub


    <BrowsableAttribute(True), _
            CategoryAttribute("Panel Frame"), _
            DefaultValueAttribute(""), _
            ReadOnlyAttribute(True), _
            DisplayNameAttribute("Part Number")> _
    Public ReadOnly Property PartNumber() As String
        Get
            Return cPanel(x).PartNumber
        End Get
    End Property

    <BrowsableAttribute(True), _
            CategoryAttribute("Panel Frame"), _
            DefaultValueAttribute(""), _
            ReadOnlyAttribute(True)> _
    Public ReadOnly Property Hight() As cGaldaLinPanel.PanelHeights
        Get
            Return cPanel(x).pHeight
        End Get
    End Property

    ''' <summary>
    ''' A constant placeholder. Because it equals the DefaultValue, the grid shows it in normal
    ''' rather than bold type.
    ''' </summary>
    <BrowsableAttribute(True), _
            CategoryAttribute("Panel Frame"), _
            DefaultValueAttribute("xx"), _
            ReadOnlyAttribute(True)> _
    Public ReadOnly Property Width() As String
        Get
            Return "xx"
        End Get
    End Property

    <BrowsableAttribute(True), _
            CategoryAttribute("Panel Frame"), _
            DefaultValueAttribute(""), _
            ReadOnlyAttribute(True)> _
    Public ReadOnly Property Options() As String
        Get
            Return cPanel(x).FrameOptions
        End Get
    End Property

End Class


''' <summary>
''' Returning True from GetStandardValuesSupported makes the grid show a drop-down of _Options.
''' GetStandardValuesExclusive keeps the base answer of False, so typed values outside the list are
''' still accepted.
''' </summary>
Public Class OptionsList
    Inherits StringConverter

    Dim _Options As String()
    Public Sub New(ByVal Opt As String())
        _Options = Opt
    End Sub

    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Return New StandardValuesCollection(_Options)
    End Function
End Class

Public Class cElementProperty
    Inherits cPanelType

    Dim Index As Integer

    Private _options As String
    Private _color As System.Drawing.Color
    Private _height As GaldaLinPAD.TileHeights
    Private _Partnumber As String
    Private _name As String
    ''' <summary>
    ''' Copies the tile's values at construction, so the grid shows a snapshot; a later change to
    ''' cTile(i) appears only in a newly built cElementProperty.
    ''' </summary>
    Sub New(ByVal s As String, ByVal i As Integer)
        MyBase.New(s)


        Index = i
        _options = cTile(i).TileOptions
        _color = cTile(i).ButtonColor
        _height = cTile(i).TileHeight
        _Partnumber = cTile(i).PartNumber
        _name = cTile(i).TypeSTR


    End Sub

    <BrowsableAttribute(True), _
            CategoryAttribute("Element"), _
            DefaultValueAttribute(""), _
            ReadOnlyAttribute(True)> _
    Public ReadOnly Property Name() As String
        Get
            Return _name

        End Get
    End Property

    <BrowsableAttribute(True), _
            CategoryAttribute("Element"), _
            DefaultValueAttribute(""), _
            ReadOnlyAttribute(True), _
            DisplayNameAttribute("Part Number")> _
    Public ReadOnly Property PartNumber() As String
        Get
            Return _Partnumber
        End Get
    End Property

    <BrowsableAttribute(True), _
           CategoryAttribute("Element"), _
           DefaultValueAttribute(""), _
           ReadOnlyAttribute(True)> _
   Public ReadOnly Property Hight() As GaldaLinPAD.TileHeights
        Get
            Return _height
        End Get
    End Property

    <BrowsableAttribute(True), _
              CategoryAttribute("Element"), _
              DefaultValueAttribute("xx"), _
              ReadOnlyAttribute(True)> _
      Public ReadOnly Property Width() As String
        Get
            Return "xx"
        End Get
    End Property


    <BrowsableAttribute(True), _
        CategoryAttribute("Element"), _
        DefaultValueAttribute(""), _
        ReadOnlyAttribute(True)> _
      Public ReadOnly Property Color() As System.Drawing.Color
        Get
            Return _color
        End Get

    End Property

    <BrowsableAttribute(True), _
            CategoryAttribute("Element"), _
            DefaultValueAttribute(""), _
            ReadOnlyAttribute(True)> _
     Public ReadOnly Property Options() As String
        Get
            Return _options

        End Get

    End Property

End Class
''' <summary>
''' Always describes the first panel, cPanel(0), read fresh on every get. Description turns its
''' TopTrim value into text through mPanelInfo.ConvertTopTrim_STR.
''' </summary>
Public Class cToptrimProperty
    Inherits cPanelType


    Sub New(ByVal s As String)
        MyBase.New(s)


    End Sub


    <BrowsableAttribute(True), _
           CategoryAttribute("Top Trim"), _
           DefaultValueAttribute(""), _
           ReadOnlyAttribute(True), _
           DisplayNameAttribute("Part Number")> _
    Public ReadOnly Property PartNumber() As String
        Get
            Return cPanel(0).TopTrimPartnumber

        End Get
    End Property

    <BrowsableAttribute(True), _
             CategoryAttribute("Top Trim"), _
             DefaultValueAttribute(""), _
             ReadOnlyAttribute(True)> _
   Public ReadOnly Property Description() As String
        Get
            Return mPanelInfo.ConvertTopTrim_STR(cPanel(0).TopTrim)

        End Get
    End Property

    <BrowsableAttribute(True), _
             CategoryAttribute("Top Trim"), _
             DefaultValueAttribute(""), _
             ReadOnlyAttribute(True)> _
   Public ReadOnly Property Options() As String
        Get
            Return cPanel(0).TopTrimOptions

        End Get

    End Property

End Class
