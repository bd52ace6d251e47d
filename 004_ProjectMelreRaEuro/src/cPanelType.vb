''' <summary>
''' Provides objects for a property grid. cPanelType carries an editable SIF tag string, and two
''' subclasses add read-only fields taken from the shared mDeclare.cPanel and mDeclare.cTile
''' collections. cPanelFrameProperty keeps only an index and reads the panel entry on every get, so
''' it follows later changes. cElementProperty copies the tile fields once in its constructor and
''' shows that snapshot. OptionsList is a string converter that offers a fixed array as drop-down
''' choices.
''' </summary>
<System.ComponentModel.DefaultProperty("Tag2")> _
Public Class cPanelType
    Private _sifTag2 As String
    Private _panelType As String

    Public Sub New(ByVal st2 As String)
        _sifTag2 = st2
    End Sub

    ''' <summary>
    ''' ReadOnly(False) keeps Tag2 editable in the grid, and ParenthesizePropertyName shows its name
    ''' in parentheses, which sorts it ahead of the other entries in its category.
    ''' </summary>
    <System.ComponentModel.ReadOnly(False), _
       System.ComponentModel.DefaultValue(""), _
       System.ComponentModel.Category(" SIF Tag"), _
      System.ComponentModel.Browsable(True) _
      , System.ComponentModel.ParenthesizePropertyName(True) _
      > _
    Public Property Tag2() As String
        Get
            Return _sifTag2
        End Get
        Set(ByVal value As String)
            ' Stored as given, with no check, so Nothing or an empty string is accepted.
            _sifTag2 = value

        End Set
    End Property

End Class

Public Class cPanelFrameProperty
    Inherits cPanelType
    ''' <summary>
    ''' Index into mDeclare.cPanel used by every getter below, so it must stay a valid index while
    ''' the grid shows this object.
    ''' </summary>
    Public x As Integer
    Private _options As String
    Public Sub New(ByVal s As String, ByVal index As Integer)
        MyBase.New(s)
        x = index
    End Sub

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DisplayName("Part Number"), _
          System.ComponentModel.Category("Panel Frame"), _
         System.ComponentModel.Browsable(True) _
         , System.ComponentModel.DefaultValue("") _
     > _
    Public ReadOnly Property PartNumber() As String
        Get
            ' Read live on each get rather than cached, so a grid refresh shows the panel's
            ' current part number.
            Return mDeclare.cPanel(x).PartNumber
        End Get

    End Property

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.Category("Panel Frame"), _
         System.ComponentModel.Browsable(True) _
            , System.ComponentModel.DefaultValue("") _
    > _
    Public ReadOnly Property Hight() As cMELNORA_EuroPanel.PanelHeights
        Get
            Return mDeclare.cPanel(x).pHeight
        End Get
    End Property
    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DefaultValue("xx"), _
          System.ComponentModel.Category("Panel Frame"), _
         System.ComponentModel.Browsable(True) _
         > _
    Public ReadOnly Property Width() As String
        Get
            ' Always the literal "xx", which equals the DefaultValue above, so the grid never
            ' shows this value as changed.
            Return "xx"
        End Get

    End Property

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DefaultValue(""), _
          System.ComponentModel.Category("Panel Frame"), _
         System.ComponentModel.Browsable(True) _
         > _
    Public ReadOnly Property Options() As String
        Get
            Return mDeclare.cPanel(x).FrameOptions
        End Get
    End Property
End Class

Public Class OptionsList
    Inherits System.ComponentModel.StringConverter
    ''' <summary>
    ''' Kept by reference, so edits to the array's elements after construction appear the next time
    ''' the list is built.
    ''' </summary>
    Private _Options() As String
    Public Sub New(ByVal Opt() As String)
        _Options = Opt
    End Sub

    Public Overloads Overrides Function GetStandardValuesSupported( _
    ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        ' True makes the grid show a drop-down. GetStandardValuesExclusive is not overridden, so
        ' the base result still lets the user type a value outside the list.
        Return True
    End Function


    Public Overloads Overrides Function GetStandardValues( _
  ByVal context As System.ComponentModel.ITypeDescriptorContext) _
  As System.ComponentModel.TypeConverter.StandardValuesCollection

       ' Each call builds a new collection over the same array.
       Return New StandardValuesCollection(_Options)
    End Function
End Class

Public Class cElementProperty
    Inherits cPanelType
    Private Index As Integer
    Private _options As String
    Private _color As color
    Private _height As TormeNex.TileHeights
    Private _Partnumber As String
    Private _name As String
    ''' <summary>
    ''' Copies every displayed tile field now, so later edits to mDeclare.cTile(i) show only in a
    ''' newly built cElementProperty. i must be a valid tile index.
    ''' </summary>
    Public Sub New(ByVal s As String, ByVal i As Integer)
        MyBase.New(s)
        Index = i
        _options = mDeclare.cTile(i).TileOptions
        _color = mDeclare.cTile(i).buttoncolor
        _height = mDeclare.cTile(i).tileheight
        _Partnumber = mDeclare.cTile(i).PartNumber
        _name = mDeclare.cTile(i).TypeSTR
    End Sub

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DefaultValue(""), _
          System.ComponentModel.Category("Element"), _
         System.ComponentModel.Browsable(True) _
         > _
    Public ReadOnly Property Name() As String
        Get
            Return _name
        End Get

    End Property

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DefaultValue(""), _
          System.ComponentModel.Category("Element"), _
         System.ComponentModel.Browsable(True) _
          , System.ComponentModel.DisplayName("Part Number") _
    > _
Public ReadOnly Property PartNumber() As String
        Get
            Return _Partnumber
        End Get

    End Property

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DefaultValue(""), _
          System.ComponentModel.Category("Element"), _
         System.ComponentModel.Browsable(True) _
         > _
    Public ReadOnly Property Hight() As TormeNex.TileHeights
        Get
            Return _height
        End Get

    End Property

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DefaultValue("xx"), _
           System.ComponentModel.Category("Element"), _
         System.ComponentModel.Browsable(True) _
        > _
    Public ReadOnly Property Width() As String
        Get
            Return "xx"
        End Get
    End Property

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DefaultValue(""), _
           System.ComponentModel.Category("Element"), _
         System.ComponentModel.Browsable(True) _
          > _
    Public ReadOnly Property Color() As Color
        Get
            Return _color
        End Get

    End Property

    <System.ComponentModel.ReadOnly(True), _
          System.ComponentModel.DefaultValue(""), _
         System.ComponentModel.Browsable(True) _
              , System.ComponentModel.Category("Element") _
     > _
    Public ReadOnly Property Options() As String
        Get
            ' Returns the TileOptions text captured at construction, not the tile's current
            ' options.
            Return _options
        End Get

    End Property
End Class
