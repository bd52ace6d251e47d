''' <summary>
''' Holds the settings of one panel: its height, type, color, door handle, top trim and part
''' numbers, on top of the base panel info. Setting Type also picks a default color and looks up the
''' matching ACAD color. The total height and its string form are kept in mPanelInfo, not in the
''' panel object. AddOn_Add fills the next stack-on slot of mDeclare.cPanel, using the counter kept
''' on slot 0. Find_TotalHeight_StackOnsSTR sums the heights of those slots.
''' </summary>
Public Class cTALNEDORPanel
    Inherits PanelBuilderLib.cPanelInfo

    Public sifdata As New PanelBuilderLib.cSifDataStructure.SIFDataStructure
    Private Panel_Color As Color
    Private Panel_ColorACAD As String
    Private Panel_Index As Short
    Private Panel_IsStackOn As Boolean
    Private Panel_Height As PanelHeights
    Private Panel_PartNumber As String
    Private Panel_Type As PanelTypes
    ''' <summary>
    ''' A new panel starts with the lever handle without a lock until DoorHandle is set.
    ''' </summary>
    Private Door_Handle As DoorHandles = DoorHandles.Lever_NoLock
    ''' <summary>
    ''' Top trim starts as N until TopTrim is set.
    ''' </summary>
    Private Panel_TopTrim As TopTrims = TopTrims.N
    Private Panel_TopTrim_Partnumber As String
    Private Panel_TFR As String
    Private Panel_TopTrim_Option As Boolean


#Region "   ENUM"
    ' PANEL ENUM
    Enum PanelHeights                   'AUTO SET THROUGH PANEL BUILDER
        PH_0 = 0  'not used
        PH_15 = 18  'not used
        PH_38 = 45  'not used
        ''' <summary>
        ''' PH_76 and PH_91 share the value 90, so a test against one also matches the other,
        ''' including the checks in AddOn_Add.
        ''' </summary>
        PH_76 = 90
        PH_91 = 90  'Door
        PH_107 = 108
        PH_130 = 135
        PH_152 = 162
        PH_168 = 180
        PH_183 = 198
        PH_206 = 225
        PH_244 = 270
    End Enum

    Enum PanelTypes
        PT_None = 0
        Modular_Panel = 1
        Super_Panel = 2
        Modular_Panel_Raceway = 7
        Super_Panel_Raceway = 8
        Door_Panel = 3
        AddOn = 4
        AddOn_LayIn = 5
        AddOn_TPM42 = 6
    End Enum

    Enum DoorHandles
        Ball = 1
        Lever_Deadbolt = 2
        Lever_NoLock = 3
        None = 9
    End Enum
#End Region

    Enum TopTrims
        N
        R
    End Enum

    Public Property TopTrimOptionComplete As Boolean
        Get
            Return Panel_TopTrim_Option
        End Get
        Set(value As Boolean)
            Panel_TopTrim_Option = value
        End Set
    End Property

    Public Property TFR As String
        Get
            Return Panel_TFR
        End Get
        Set(value As String)
            Panel_TFR = value
        End Set
    End Property

    Public Property TopTrimPartnumber As String
        Get
            Return Panel_TopTrim_Partnumber
        End Get
        Set(value As String)
            Panel_TopTrim_Partnumber = value
        End Set
    End Property

    Public Property TopTrim As TopTrims
        Get
            Return Panel_TopTrim
        End Get
        Set(value As TopTrims)
            Panel_TopTrim = value
        End Set
    End Property

    Public Property DoorHandle As DoorHandles
        Get
            Return Door_Handle
        End Get
        Set(value As DoorHandles)
            Door_Handle = value
        End Set
    End Property

    ''' <summary>
    ''' Only the enum is stored; pHeightSTR works out the string form each time it is read.
    ''' </summary>
    Public Overloads Property pHeight As cTALNEDORPanel.PanelHeights
        Get
            Dim x As PanelHeights
            x = Panel_Height
            Return x
        End Get
        Set(value As cTALNEDORPanel.PanelHeights)
            Panel_Height = value
        End Set
    End Property

    Public Overloads ReadOnly Property pHeightSTR As String
        Get
            Dim x As String
            ' The conversion takes both the stored height and this panel's Index, so one height
            ' can give different strings on different panels.
            x = mPanelInfo.ConvertPanelHeight_PH_STR(Panel_Height, Me.Index)
            Return x
        End Get
    End Property

    Public Overloads Property pHeightTotal As cTALNEDORPanel.PanelHeights
        Get
            Dim x As PanelHeights
            x = mPanelInfo.TotalHeight
            Return x
        End Get
        Set(value As cTALNEDORPanel.PanelHeights)
            ' The string is worked out before the enum is stored, so both forms of the total in
            ' mPanelInfo stay in step after each assignment.
            mPanelInfo.TotalHeightSTR = mPanelInfo.ConvertPanelHeight_PH_STR(value, Me.Index)
            mPanelInfo.TotalHeight = value

        End Set
    End Property

    Public Overloads Property pHeightTotalSTR As String
        Get
            Dim x As String
            x = mPanelInfo.TotalHeightSTR
            Return x
        End Get
        Set(value As String)
            ' Assigning this property changes nothing: it only shows a warning box, and the getter
            ' keeps returning the string set through pHeightTotal.
            MsgBox("The property 'pHeightTotalSTR' is Read-Only." & vbCr _
                   & "Use the 'pHeightTotalSTR' property instead.", vbExclamation, "  Can't Modify Property")
        End Set
    End Property

    Public Property Type() As PanelTypes
        Get
            Dim x As PanelTypes
            x = Panel_Type
            Return x
        End Get
        Set(value As PanelTypes)
            Panel_Type = value
            ' Plain, super and add-on types get the default panel color, and doors get the wood
            ' color. PT_None and the two raceway types keep whatever color was already set, and
            ' the ACAD lookup below still runs on that color.
            Select Case Panel_Type
                Case PanelTypes.Modular_Panel, PanelTypes.Super_Panel, PanelTypes.AddOn, PanelTypes.AddOn_LayIn, PanelTypes.AddOn_TPM42
                    PanelColor = cColor.panelColordefault
                Case PanelTypes.Door_Panel
                    PanelColor = cColor.tileColorWood
                    Exit Select
            End Select
            ' Find ACAD colors for each color
            Panel_ColorACAD = cColor.FindACAD_Color(PanelColor)
        End Set
    End Property
    Public Sub AddOn_Add(ByVal StackOnHeight As cTALNEDORPanel.PanelHeights, ByVal PanelType As cTALNEDORPanel.PanelTypes)
        Dim typeStr As String
        Dim panelUsed As PanelHeights
        Dim AddOnCount As Integer

        ' The stack-on counter lives on slot 0. Once it is past 3, further calls return without
        ' doing anything, so add-ons fill slots 1 to 4 at most.
        If mDeclare.cPanel(0).StackOnCount > 3 Then Exit Sub
        ' Set Panel Array, to handle expansion joint, etc.
        ' need to pass up to five heights to be used for all overlapping joints or one tall door
        panelUsed = StackOnHeight
        ' Because PH_91 has the same value as PH_76, a PH_91 add-on also sets the 30-inch flag.
        If StackOnHeight = PanelHeights.PH_76 Then
            mPanelInfo.bool30InchAdded = True
        ElseIf StackOnHeight = PanelHeights.PH_15 Then
            mPanelInfo.bool6InchAdded = True
        End If

        ' The counter goes up before it is used as an index, so the first add-on lands in slot 1
        ' and never in slot 0.
        mDeclare.cPanel(0).StackOnCount = mDeclare.cPanel(0).StackOnCount + 1

        AddOnCount = mDeclare.cPanel(0).StackOnCount
        ' Assigning Type here also resets the color of that slot through the Type setter.
        mDeclare.cPanel(AddOnCount).Type = PanelType

        mDeclare.cPanel(AddOnCount).pHeight = panelUsed
        ' PH_76 (and so PH_91) skips the pHeightSTR conversion and always looks up the part number
        ' with the key "76".
        If panelUsed = PanelHeights.PH_76 Then
            typeStr = "76" 'gets around 1219 and 1220
        Else
            typeStr = mDeclare.cPanel(AddOnCount).pHeightSTR
        End If
        mDeclare.cPanel(AddOnCount).PartNumber = mPanelInfo.FindPartNumber_Panel(PanelType, typeStr, "xx")
        mDeclare.typeChanged = True
    End Sub

    ''' <summary>
    ''' Converts the pHeightSTR of slots 1 through this object's StackOnCount to Short and adds them
    ''' up. For example, strings "90" and "45" give "135". With no add-ons the loop is skipped and
    ''' "0" is returned. A non-numeric string makes CShort throw.
    ''' </summary>
    Public Function Find_TotalHeight_StackOnsSTR() As String

        Dim i As Integer
        Dim StackOnTotalNumber As Short
        Dim StackOnNumber As Short
        Dim TotalHeight As Short

        StackOnTotalNumber = 1
        StackOnNumber = Me.StackOnCount
        For i = StackOnTotalNumber To StackOnNumber '1 To 4
            TotalHeight += CShort(mDeclare.cPanel(i).pHeightSTR)

        Next i

        Return CStr(TotalHeight)
    End Function
End Class
