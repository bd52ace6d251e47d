''' <summary>
''' Converts panel heights, types, trims and locations to and from the strings used in part numbers,
''' tooltips and text input. Heights appear in four forms: the PanelHeights enum, its digits as
''' text, whole inches and a two-digit code. FindPartNumber_Panel passes the text form through
''' ConvertPanelHeight_Code before adding a type prefix and the width. Door part numbers and
''' descriptions read handle and swing from mDeclare.cPanel(0), not from parameters. Inputs that
''' match no case fall back to 0, Nothing, an empty string or a default member, so callers should
''' check results.
''' </summary>
Module mPanelInfo

    Public TotalHeight As cGaldaLinPanel.PanelHeights
    Public TotalHeightSTR As String

    ''' <summary>
    ''' Each value is the member's digits divided by 2.54 and rounded to the nearest whole number:
    ''' PH_152 gives 152 / 2.54 ≈ 59.8, so 60. Any member not listed returns 0, the same as PH_0.
    ''' </summary>
    Public Function ConvertHeight_Cm_Inch(ByVal panelHeight As cGaldaLinPanel.PanelHeights) As Integer '******

        Select Case panelHeight

            Case cGaldaLinPanel.PanelHeights.PH_0
                Return 0
            Case cGaldaLinPanel.PanelHeights.PH_8
                Return 3
            Case cGaldaLinPanel.PanelHeights.PH_15
                Return 6
            Case cGaldaLinPanel.PanelHeights.PH_38
                Return 15
            Case cGaldaLinPanel.PanelHeights.PH_76
                Return 30
            Case cGaldaLinPanel.PanelHeights.PH_66
                Return 26
            Case cGaldaLinPanel.PanelHeights.PH_91
                Return 36
            Case cGaldaLinPanel.PanelHeights.PH_107
                Return 42
            Case cGaldaLinPanel.PanelHeights.PH_130
                Return 51
            Case cGaldaLinPanel.PanelHeights.PH_152
                Return 60
            Case cGaldaLinPanel.PanelHeights.PH_168
                Return 66
            Case cGaldaLinPanel.PanelHeights.PH_183
                Return 72
            Case cGaldaLinPanel.PanelHeights.PH_206
                Return 81

        End Select
        Return 0

    End Function


    ''' <summary>
    ''' Returns the digits from the member's name, so PH_107 gives "107". A member not listed
    ''' returns Nothing, not an empty string.
    ''' </summary>
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cGaldaLinPanel.PanelHeights) As String
        Select Case PanelHeight
            Case cGaldaLinPanel.PanelHeights.PH_0
                Return "0"
            Case cGaldaLinPanel.PanelHeights.PH_8
                Return "8"
            Case cGaldaLinPanel.PanelHeights.PH_15
                Return "15"
            Case cGaldaLinPanel.PanelHeights.PH_38
                Return "38"
            Case cGaldaLinPanel.PanelHeights.PH_76
                Return "76"
            Case cGaldaLinPanel.PanelHeights.PH_66
                Return "66"
            Case cGaldaLinPanel.PanelHeights.PH_91
                Return "91"
            Case cGaldaLinPanel.PanelHeights.PH_107
                Return "107"
            Case cGaldaLinPanel.PanelHeights.PH_130
                Return "130"
            Case cGaldaLinPanel.PanelHeights.PH_152
                Return "152"
            Case cGaldaLinPanel.PanelHeights.PH_168
                Return "168"
            Case cGaldaLinPanel.PanelHeights.PH_183
                Return "183"
            Case cGaldaLinPanel.PanelHeights.PH_206
                Return "206"

        End Select
        Return Nothing

    End Function

    ''' <summary>
    ''' Reverses ConvertPanelHeight_PH_STR. Matching is exact, so "076" is not recognised. With no
    ''' Return after the Select, such input yields the enum's zero value.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cGaldaLinPanel.PanelHeights
        Select Case PanelHeight

            Case "0"
                Return cGaldaLinPanel.PanelHeights.PH_0
            Case "8"
                Return cGaldaLinPanel.PanelHeights.PH_8
            Case "15"
                Return cGaldaLinPanel.PanelHeights.PH_15
            Case "38"
                Return cGaldaLinPanel.PanelHeights.PH_38
            Case "76"
                Return cGaldaLinPanel.PanelHeights.PH_76
            Case "66"
                Return cGaldaLinPanel.PanelHeights.PH_66
            Case "91"
                Return cGaldaLinPanel.PanelHeights.PH_91
            Case "107"
                Return cGaldaLinPanel.PanelHeights.PH_107
            Case "130"
                Return cGaldaLinPanel.PanelHeights.PH_130
            Case "152"
                Return cGaldaLinPanel.PanelHeights.PH_152
            Case "168"
                Return cGaldaLinPanel.PanelHeights.PH_168
            Case "183"
                Return cGaldaLinPanel.PanelHeights.PH_183
            Case "206"
                Return cGaldaLinPanel.PanelHeights.PH_206

        End Select
    End Function

    ''' <summary>
    ''' The code is the height divided by 10, rounded and padded to two digits: "107" gives 10.7, so
    ''' "11", and "8" gives "01". "0", "66" and any other text return Nothing.
    ''' </summary>
    Public Function ConvertPanelHeight_Code(ByVal Theheight As String) As String
        Select Case Theheight

            Case "8"
                Return "01"
            Case "15"
                Return "02"
            Case "38"
                Return "04"
            Case "76"
                Return "08"
            Case "91"
                Return "09"
            Case "107"
                Return "11"
            Case "130"
                Return "13"
            Case "152"
                Return "15"
            Case "168"
                Return "17"
            Case "183"
                Return "18"
            Case "206"
                Return "21"

        End Select
        Return Nothing
    End Function

    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cGaldaLinPanel.PanelTypes
        ' IsDefined accepts only numbers that name a member. Any other number shows a message box
        ' and becomes PT_None.
        If cGaldaLinPanel.PanelTypes.IsDefined(GetType(cGaldaLinPanel.PanelTypes), PanelType) = False Then
            MsgBox(PanelType & " is not defined.")
            Return cGaldaLinPanel.PanelTypes.PT_None
        End If
        Return PanelType
    End Function

    ''' <summary>
    ''' Builds prefix, height code and width: Standard_Panel with "76" and "60" gives "MPS0860". The
    ''' width is added as given, not converted. A height with no code adds nothing, because Nothing
    ''' joins as an empty string.
    ''' </summary>
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cGaldaLinPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String

        TheHeight = ConvertPanelHeight_Code(TheHeight)

        Select Case TheFrameType

            Case cGaldaLinPanel.PanelTypes.Power_Panel
                Return "MPE" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Standard_Panel
                Return "MPS" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel
                Return "MPM" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Super_Panel
                Return "MPX" & TheHeight & TheWidth

            ' AddOn uses the same "MPX" prefix as Super_Panel, so both give the same part number
            ' for the same size.
            Case cGaldaLinPanel.PanelTypes.AddOn
                Return "MPX" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Over_Panel
                Return "MPO" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Door_Panel
                ' Door data always comes from cPanel(0). DoorHandle goes between the prefix and
                ' the height code. The swing adds a final "R" or "L".
                If (mDeclare.cPanel(0).DoorSwingRight) Then
                    Return "MPD" & mDeclare.cPanel(0).DoorHandle & TheHeight & TheWidth & "R"
                Else
                    Return "MPD" & mDeclare.cPanel(0).DoorHandle & TheHeight & TheWidth & "L"
                End If

            Case cGaldaLinPanel.PanelTypes.Cable_LayIn
                Return "MPCM" & TheHeight & TheWidth

            Case Else
                Return ""

        End Select

    End Function


    ''' <summary>
    ''' Appends the width and "w" straight after the trim text: S with "60" gives "Square top
    ''' trim60w".
    ''' </summary>
    Public Function TopTrimOptionToolTip(ByVal Tr As cGaldaLinPanel.TopTrims, ByVal w As String) As String

        Select Case Tr
            Case cGaldaLinPanel.TopTrims.N
                Return Nothing
            Case Else : Return ConvertTopTrim_STR(Tr) & w & "w"

        End Select

    End Function

    Public Function PanelDescriptionToolTip(ByVal TheFrameType As cGaldaLinPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String

        ' For "30" and "60" this gives 30"h x 60"w, with Chr(34) as the inch mark.
        Dim str As String = TheHeight & Chr(34) & "h x " & TheWidth & Chr(34) & "w"
        Select Case TheFrameType
            Case cGaldaLinPanel.PanelTypes.Power_Panel
                Return "Power Panel Frame, " & str
            Case cGaldaLinPanel.PanelTypes.Standard_Panel
                Return "Standard Panel Frame, " & str
            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel
                Return "Modular Power Panel Frame, " & str
            Case cGaldaLinPanel.PanelTypes.Super_Panel
                Return "Super Panel Frame, " & str
            Case cGaldaLinPanel.PanelTypes.AddOn
                Return "Add-On Module Frame, " & str
            Case cGaldaLinPanel.PanelTypes.Over_Panel
                Return "Over Panel, " & str & " Tempered Glass"

            Case cGaldaLinPanel.PanelTypes.Cable_LayIn
                Return "Cable Lay-In Module, " & str

            Case cGaldaLinPanel.PanelTypes.Door_Panel
                Dim s As String = "Door Panel, " & str
                ' Only the four listed handles add text. Any other DoorHandle value leaves the
                ' description ending at the size.
                If (mDeclare.cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Ball) Then

                    s = s & " Ball Handle with Lock"
                ElseIf mDeclare.cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Lever_Deadbolt Then
                    s = s & " Lever Handle with Deadbolt"
                ElseIf mDeclare.cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Lever_NoLock Then
                    s = s & " Lever Handle ( no Lock )"
                ElseIf mDeclare.cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.None Then
                    s = s & " No Handle"
                End If
                Return s

            Case Else
                Return ""
        End Select

    End Function


    Public Function ConvertTopTrim_STR(ByVal tr As cGaldaLinPanel.TopTrims) As String

        Select Case tr

            Case cGaldaLinPanel.TopTrims.S
                Return "Square top trim"

            Case cGaldaLinPanel.TopTrims.T
                Return "Standard Top Trim"

            ' Covers every trim other than S and T, including N.
            Case Else
                Return "Top Trim"

        End Select
    End Function

    ''' <summary>
    ''' The width is appended unchanged: S with "60" gives "MTRS60". Other trims return the word
    ''' "None", not an empty string.
    ''' </summary>
    Public Function FindPartNumber_TopTrim(ByVal tr As cGaldaLinPanel.TopTrims, ByVal w As String) As String
        If tr = cGaldaLinPanel.TopTrims.S Then
            Return "MTRS" & w
        ElseIf tr = cGaldaLinPanel.TopTrims.T Then
            Return "MTR" & w
        Else
            Return "None"
        End If
    End Function

    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As GaldaLinPAD.PanelLocations
        ' Upper-casing makes "inside" and "Inside" match. Anything other than INSIDE/1 or
        ' OUTSIDE/0, including an empty string, means both sides.
        Select Case UCase(PanelLocation)
            Case "INSIDE", "1"
                Return GaldaLinPAD.PanelLocations.PanelInside
            Case "OUTSIDE", "0"
                Return GaldaLinPAD.PanelLocations.PanelOutside
            Case Else
                Return GaldaLinPAD.PanelLocations.Panel2sides
        End Select

    End Function

End Module
