' Presents panel, element and top-trim data in a property grid through read-only wrapper classes,
' and defines the panel model those wrappers read. cPanelType holds the one editable tag string
' that every wrapper inherits. cPanelFrameProperty and cToptrimProperty read the cPanel array on
' each get, while cElementProperty copies its values from cTile when it is built. OptionsList
' offers a fixed set of strings as standard values. cGaldaLinPanel stores a panel's type, height,
' color and trim, and it records stack-on panels in cPanel slots 1 to 4, with the count kept on
' cPanel(0).
Imports System.Drawing.Design
Imports System.Drawing.Color
Imports System.ComponentModel
Imports System

<DefaultProperty("Tag2")>
Public Class cPanelType
    ''' <summary>
    ''' Backing field for Tag2; the constructor fills it and it is the only value a subclass lets
    ''' the grid edit.
    ''' </summary>
    Private _sifTag2 As String
    Private _panelType As String

    Public Sub New(ByVal st2 As String)
        _sifTag2 = st2
    End Sub
    <Browsable(True)>
    <[ReadOnly](False)>
    <Category(" SIF Tag")>
    <System.ComponentModel.ParenthesizePropertyName(True)>
    <DefaultValue("")>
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
    ''' Index into cPanel, read again on every property get, so the grid shows the panel's current
    ''' values.
    ''' </summary>
    Public x As Integer
    Private _options As String

    Public Sub New(ByVal s As String, index As Integer)
        MyBase.New(s)
        x = index

    End Sub

    <Category("Panel Frame")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DisplayName("Part Number")>
    <DefaultValue("")>
    Public ReadOnly Property PartNumber() As String
        Get
            Return cPanel(x).PartNumber
        End Get
    End Property

    <Category("Panel Frame")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("")>
    Public ReadOnly Property Hight() As cGaldaLinPanel.PanelHeights
        Get
            ' Returns the enum member, not a number of units; the enum's numeric values are not
            ' the heights in the member names.
            Return cPanel(x).pHeight
        End Get

    End Property

    <Category("Panel Frame")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("xx")>
    Public ReadOnly Property Width() As String
        Get
            ' Always the literal "xx", the same as its DefaultValue, so the grid never shows it as
            ' changed.
            Return "xx"
        End Get
    End Property

    <Category("Panel Frame")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("")>
    Public ReadOnly Property Options() As String
        Get
            Return cPanel(x).FrameOptions
        End Get
    End Property

End Class
''' <summary>
''' A StringConverter whose GetStandardValuesSupported returns True, so a property using it offers
''' the array given to the constructor as a drop-down list.
''' </summary>
Public Class OptionsList
    Inherits StringConverter
    Private _Options() As String
    Public Sub New(ByVal Opt() As String)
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

    Private Index As Integer

    Private _options As String
    Private _color As System.Drawing.Color
    Private _height As GaldaLinPAD.TileHeights
    Private _Partnumber As String
    Private _name As String


    Public Sub New(ByVal s As String, i As Integer)
        MyBase.New(s)
        Index = i
        ' Values are captured here once; later changes to cTile(i) do not reach this object unless
        ' it is rebuilt.
        _options = cTile(i).TileOptions
        _color = cTile(i).ButtonColor
        _height = cTile(i).TileHeight
        _Partnumber = cTile(i).PartNumber
        _name = cTile(i).TypeSTR
    End Sub


    <Category("Element")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("")>
    Public ReadOnly Property Name() As String
        Get
            Return _name
        End Get
    End Property
    <Category("Element")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DisplayName("Part Number")>
    <DefaultValue("")>
    Public ReadOnly Property PartNumber() As String
        Get
            Return _Partnumber
        End Get
    End Property
    <Category("Element")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("")>
    Public ReadOnly Property Hight() As GaldaLinPAD.TileHeights
        Get
            Return _height
        End Get
    End Property

    <Category("Element")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("xx")>
    Public ReadOnly Property Width() As String
        Get
            Return "xx"
        End Get
    End Property
    <Category("Element")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("")>
    Public ReadOnly Property Color() As System.Drawing.Color
        Get
            Return _color
        End Get
    End Property
    <Category("Element")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("")>
    Public ReadOnly Property Options() As String
        Get
            Return _options
        End Get
    End Property

End Class

Public Class cToptrimProperty
    Inherits cPanelType

    Public Sub New(ByVal s As String)
        MyBase.New(s)
    End Sub

    <Category("Top Trim")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DisplayName("Part Number")>
    <DefaultValue("")>
    Public ReadOnly Property PartNumber() As String
        Get
            ' Top-trim data is always read from cPanel(0), whatever panel the grid is showing.
            Return cPanel(0).TopTrimPartnumber
        End Get
    End Property
    <Category("Top Trim")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("")>
    Public ReadOnly Property Description() As String
        Get
            ' The TopTrims enum value is turned into display text by ConvertTopTrim_STR.
            Return ConvertTopTrim_STR(cPanel(0).TopTrim)
        End Get
    End Property
    <Category("Top Trim")>
    <[ReadOnly](True)>
    <Browsable(True)>
    <DefaultValue("")>
    Public ReadOnly Property Options() As String
        Get
            Return cPanel(0).TopTrimOptions
        End Get
    End Property


End Class

Public Class cGaldaLinPanel
    Inherits PanelBuilderLib.cPanelInfo

    Public sifData As New PanelBuilderLib.cSifDataStructure.SIFDataStructure
    Public RacewayCover As Boolean
    ''' <summary>
    ''' Part number used for the raceway cover until something assigns another.
    ''' </summary>
    Public RacewayPartNumber As String = "MPRC"

    Enum PanelTypes
        PT_None
        Standard_Panel
        Power_Panel
        Modular_Power_Panel
        Super_Panel
        Door_Panel
        AddOn
        Over_Panel
        Glazed_Panel
        Cable_LayIn
    End Enum
    ''' <summary>
    ''' Each value is the number in the name plus an offset, for example PH_38 = 38 + 7 = 45 and
    ''' PH_66 = 66 + 12 = 78. All values are distinct, so one number identifies one member, but the
    ''' numeric order does not follow the names.
    ''' </summary>
    Enum PanelHeights
        PH_0 = 0
        PH_8 = 8 + 3
        PH_15 = 15 + 3
        PH_38 = 38 + 7
        PH_76 = 76 + 14
        PH_66 = 66 + 12
        PH_91 = 91 + 6
        PH_107 = 107 + 7
        PH_130 = 130 + 11
        PH_152 = 152 + 17
        PH_168 = 168 + 18
        PH_183 = 183 + 21
        PH_206 = 206 + 25
    End Enum
    ''' <summary>
    ''' N = 0 is also the default of Top_Trim, so a new panel starts with no trim.
    ''' </summary>
    Public Enum TopTrims
        T = 1
        S = 2
        N = 0
    End Enum
    Public Enum DoorHandles
        Ball = 1
        Lever_Deadbolt = 2
        Lever_NoLock = 3
        None = 9

    End Enum

    Dim Panel_Color As System.Drawing.Color
    Dim Panel_ColorACAD As String
    Dim Panel_Height As PanelHeights
    Dim Panel_PartNumber As String
    Dim Panel_Type As PanelTypes
    ''' <summary>
    ''' New panels start with Lever_NoLock and no top trim until the setters change them.
    ''' </summary>
    Dim Door_Handle As DoorHandles = DoorHandles.Lever_NoLock
    Dim Top_Trim As TopTrims = TopTrims.N
    Dim Panel_TopTrim_Partnumber As String
    Dim Panel_TopTrim_Option As Boolean

    Public Property TopTrimOptionComplete() As Boolean
        Set(ByVal value As Boolean)
            Panel_TopTrim_Option = value
        End Set
        Get
            Return Panel_TopTrim_Option
        End Get
    End Property

    Public Property TopTrimPartnumber() As String
        Set(ByVal value As String)
            Panel_TopTrim_Partnumber = value
        End Set
        Get
            Return Panel_TopTrim_Partnumber
        End Get
    End Property

    Public Property TopTrim() As TopTrims
        Set(ByVal value As TopTrims)
            Top_Trim = value
            ' Choosing N clears the trim counter, the option structure and the descriptions. T or
            ' S keep whatever options were set before.
            If Top_Trim = TopTrims.N Then
                TopTrimON_Counter = 0
                TopTrimOption = New PanelBuilderLib.cSifDataStructure.SIFDataStructure
                TopTrimOptiondescriptions = Nothing
            End If
        End Set
        Get
            Return Top_Trim
        End Get
    End Property


    Public Property DoorHandle() As DoorHandles
        Set(ByVal value As DoorHandles)
            Door_Handle = value
        End Set
        Get
            Return Door_Handle
        End Get
    End Property
    Public Property pHeight() As PanelHeights
        Set(ByVal value As PanelHeights)
            Panel_Height = value
        End Set
        Get
            Dim phh = Panel_Height
            Return phh
        End Get
    End Property
    Public ReadOnly Property pHeightSTR() As String
        Get
            Dim phh = ConvertPanelHeight_PH_STR(Panel_Height)
            Return phh
        End Get
    End Property

    '   ********	This property stores the Easy Tile overall Height the panel is to be returned
    Public Property pHeightTotal() As PanelHeights
        Set(ByVal value As PanelHeights)
            ' The string and the enum are stored together so that pHeightTotalSTR always matches
            ' pHeightTotal.
            TotalHeightSTR = ConvertPanelHeight_PH_STR(value)
            TotalHeight = value
        End Set
        Get
            Dim phh As PanelHeights = TotalHeight
            Return phh
        End Get
    End Property
    '   ********	This property stores the Easy Tile overall Height String the panel is to be returned
    Public Property pHeightTotalSTR() As String
        Set(ByVal value As String)
            ' Assignments are refused: a message is shown and TotalHeightSTR stays as it was. Only
            ' the pHeightTotal setter changes it.
            MsgBox("The property 'pHeightTotalSTR' is Read-Only." + vbCr + "Use the 'pHeightTotalSTR' property instead.", vbExclamation, "  Can't Modify Property")
            Exit Property
        End Set
        Get
            Dim aa = TotalHeightSTR
            Return aa
        End Get
    End Property
    Public Property Type() As PanelTypes
        Set(ByVal value As PanelTypes)
            Panel_Type = value
            ' Power, Modular_Power and AddOn panels get the default panel color with code "008",
            ' Over_Panel gets glazed with "131", and Door_Panel gets wood with "044". Every other
            ' type leaves the color and the code as they were.
            Select Case Panel_Type
                Case cGaldaLinPanel.PanelTypes.Power_Panel, cGaldaLinPanel.PanelTypes.Modular_Power_Panel, cGaldaLinPanel.PanelTypes.AddOn
                    PanelColor = cColor.panelColordefault
                    Panel_ColorACAD = "008"
                Case cGaldaLinPanel.PanelTypes.Over_Panel
                    PanelColor = cColor.tileColorGlazed
                    Panel_ColorACAD = "131"
                Case cGaldaLinPanel.PanelTypes.Door_Panel
                    PanelColor = cColor.tileColorWood
                    Panel_ColorACAD = "044"
                Case cGaldaLinPanel.PanelTypes.PT_None
                Case cGaldaLinPanel.PanelTypes.Standard_Panel
            End Select
        End Set
        Get
            Return Panel_Type
        End Get
    End Property


    Public Sub AddOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes)
        ' The count on cPanel(0) is capped at 4. Further calls return without a change, so
        ' stack-ons fill only slots 1 through 4.
        If (cPanel(0).StackOnCount >= 4) Then Exit Sub
        Dim i As Integer
        ' The count is raised before it is used as the index. With two stack-ons the count becomes
        ' 3 and the new panel is written to cPanel(3).
        cPanel(0).StackOnCount = cPanel(0).StackOnCount + 1
        i = cPanel(0).StackOnCount
        cPanel(i).Type = PanelType
        cPanel(i).pHeight = StackOnHeight
        ' The part number is looked up from the type, the height text and the fixed width "XX".
        cPanel(i).PartNumber = FindPartNumber_Panel(PanelType, ConvertPanelHeight_PH_STR(StackOnHeight), "XX")
        ' Flags that panel data changed after a stack-on was added.
        typeChanged = True
    End Sub

    Public Function Find_TotalHeight_StackOns() As cGaldaLinPanel.PanelHeights
        ' Adds the heights of every stack-on counted on cPanel(0). Each pHeightSTR must convert to a
        ' Short, or CShort throws.
        Dim sum As Short
        ' With a count of 0 the loop does not run and "0" is converted. With heights "38" and "15"
        ' the sum is 53 and "53" is passed to ConvertPanelHeight_STR_PH.
        For sx = 1 To cPanel(0).StackOnCount
            sum += CShort(cPanel(sx).pHeightSTR)
        Next
        Return ConvertPanelHeight_STR_PH(CStr(sum))
    End Function
    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim sum As Short
        ' The loop limit is this instance's StackOnCount, but the heights come from cPanel(sx).
        ' Called on an object other than cPanel(0), it can sum a different number of slots than
        ' Find_TotalHeight_StackOns.
        For sx = 1 To Me.StackOnCount
            sum += CShort(cPanel(sx).pHeightSTR)
        Next
        ' The Short sum is returned as its decimal string.
        Return sum
    End Function
    ''' <summary>
    ''' Parameterless constructor; the field initializers above supply the starting door handle,
    ''' trim and raceway part number.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
