' Converts panel heights, types, top trims and locations between enum values, display text and
' part-number codes, and builds part numbers and tooltip text from them. ConvertPanelHeight_PH_STR
' and ConvertPanelHeight_STR_PH move heights between the PanelHeights enum and strings.
' FindPartNumber_Panel turns the height string into a two-digit code with ConvertPanelHeight_Code
' and adds a prefix chosen by panel type. Door part numbers and descriptions read the swing and
' handle of cPanel(0), not any argument, so that panel must be set up first. TopTrimOptionToolTip
' builds on ConvertTopTrim_STR.
Option Strict Off
Option Explicit On
Module mPanelInfo

	Public TotalHeight As cGaldaLinPanel.PanelHeights
	Public TotalHeightSTR As String
	
    ''' <summary>
    ''' Uses a fixed table from height enum to integer, e.g. PH_76 gives 30 and PH_152 gives 60. An
    ''' unlisted value returns 0, the same as PH_0, so callers cannot tell the two apart.
    ''' </summary>
    Public Function ConvertHeight_Cm_Inch(ByVal panelHeight As cGaldaLinPanel.PanelHeights) As Integer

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
            Case Else
                Return 0

        End Select
    End Function

    ''' <summary>
    ''' Returns the number in the member name, e.g. PH_107 gives "107", and Nothing for an unlisted
    ''' value. This is the reverse of ConvertPanelHeight_STR_PH.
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

            Case Else
                Return Nothing

        End Select
    End Function
	
    ''' <summary>
    ''' Needs an exact match such as "76". Input like " 76" or "076" drops into the empty Case Else,
    ''' and the function returns the enum's zero value.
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

            Case Else

        End Select
    End Function

    ''' <summary>
    ''' E.g. "107" gives "11". Heights "0" and "66" are accepted by ConvertPanelHeight_STR_PH but
    ''' have no code here, so they return Nothing like any other unlisted string.
    ''' </summary>
    Public Function ConvertPanelHeight_Code(ByVal Theheight As String) As String
        Select Case Theheight
            Case "8" : Return "01"
            Case "15" : Return "02"
            Case "38" : Return "04"
            Case "76" : Return "08"
            Case "91" : Return "09"
            Case "107" : Return "11"
            Case "130" : Return "13"
            Case "152" : Return "15"
            Case "168" : Return "17"
            Case "183" : Return "18"
            Case "206" : Return "21"
            Case Else : Return Nothing

        End Select
    End Function
	
	''' <summary>
	''' Takes an Integer despite the name. A value not defined in PanelTypes shows a message box and
	''' yields PT_None.
	''' </summary>
	Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cGaldaLinPanel.PanelTypes
		If System.Enum.IsDefined(GetType(cGaldaLinPanel.PanelTypes), PanelType) = False Then
            MsgBox(PanelType & " is not defined.")
            ConvertPanelType_STR_PT = cGaldaLinPanel.PanelTypes.PT_None
        Else
            ConvertPanelType_STR_PT = PanelType
        End If
	End Function
	
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cGaldaLinPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String

        'Change height into digit
        TheHeight = ConvertPanelHeight_Code(TheHeight)

        ' An unknown height leaves TheHeight as Nothing, which the & joins treat as "". Width is
        ' added as passed, unconverted, so a standard panel with "76" and "120" gives "MPS08120".
        Select Case TheFrameType
            Case cGaldaLinPanel.PanelTypes.Power_Panel
                FindPartNumber_Panel = "MPE" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Standard_Panel
                FindPartNumber_Panel = "MPS" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel
                FindPartNumber_Panel = "MPM" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Super_Panel
                FindPartNumber_Panel = "MPX" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.AddOn
                ' AddOn shares the "MPX" prefix with Super_Panel, so the part number alone does
                ' not tell them apart.
                FindPartNumber_Panel = "MPX" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Over_Panel
                FindPartNumber_Panel = "MPO" & TheHeight & TheWidth

            Case cGaldaLinPanel.PanelTypes.Door_Panel
                ' Swing and handle come from cPanel(0), not from the arguments; the suffix is R
                ' for a right swing and L otherwise.
                If cPanel(0).DoorSwingRight Then
                    FindPartNumber_Panel = "MPD" & CStr(cPanel(0).DoorHandle) & TheHeight & TheWidth & "R"
                Else
                    FindPartNumber_Panel = "MPD" & CStr(cPanel(0).DoorHandle) & TheHeight & TheWidth & "L"
                End If

            Case cGaldaLinPanel.PanelTypes.Cable_LayIn
                FindPartNumber_Panel = "MPCM" & TheHeight & TheWidth

            ' Any panel type not listed above returns an empty string.
            Case Else
                FindPartNumber_Panel = "" 'Nothing

        End Select
    End Function

	Public Function TopTrimOptionToolTip(ByVal Tr As cGaldaLinPanel.TopTrims, ByVal w As String) As String
		' For trim N the result stays Nothing. Otherwise the width follows the trim text directly,
		' e.g. S with "120" gives "Square top trim120w".
		If Not Tr = cGaldaLinPanel.TopTrims.N Then
			TopTrimOptionToolTip = ConvertTopTrim_STR(Tr) & w & "w"
		End If
	End Function
	
    Public Function PanelDescriptionToolTip(ByVal TheFrameType As cGaldaLinPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim p As String
        ' Puts a double quote after each number, e.g. "30" and "48" give 30"h x 48"w.
        p = TheHeight & """h x " & TheWidth & """w"

        Select Case TheFrameType
            Case cGaldaLinPanel.PanelTypes.Power_Panel
                PanelDescriptionToolTip = "Power Panel Frame, " & p

            Case cGaldaLinPanel.PanelTypes.Standard_Panel
                PanelDescriptionToolTip = "Standard Panel Frame, " & p

            Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel
                PanelDescriptionToolTip = "Modular Power Panel Frame, " & p

            Case cGaldaLinPanel.PanelTypes.Super_Panel
                PanelDescriptionToolTip = "Super Panel Frame, " & p

            Case cGaldaLinPanel.PanelTypes.AddOn
                PanelDescriptionToolTip = "Add-On Module Frame, " & p

            Case cGaldaLinPanel.PanelTypes.Over_Panel
                PanelDescriptionToolTip = "Over Panel, " & p & " Tempered Glass"

            Case cGaldaLinPanel.PanelTypes.Cable_LayIn
                PanelDescriptionToolTip = "Cable Lay-In Module, " & p

            Case cGaldaLinPanel.PanelTypes.Door_Panel
                PanelDescriptionToolTip = "Door Panel, " & p
                ' The handle text comes from cPanel(0); a handle value other than the four listed
                ' adds nothing.
                If cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Ball Then
                    PanelDescriptionToolTip = PanelDescriptionToolTip & " Ball Handle with Lock"

                ElseIf cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Lever_Deadbolt Then
                    PanelDescriptionToolTip = PanelDescriptionToolTip & " Lever Handle with Deadbolt"

                ElseIf cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.Lever_NoLock Then
                    PanelDescriptionToolTip = PanelDescriptionToolTip & " Lever Handle ( no Lock )"

                ElseIf cPanel(0).DoorHandle = cGaldaLinPanel.DoorHandles.None Then
                    PanelDescriptionToolTip = PanelDescriptionToolTip & " No Handle"

                End If

            Case Else
                PanelDescriptionToolTip = "" 'Nothing

        End Select
    End Function
	
	Public Function ConvertTopTrim_STR(ByVal tr As cGaldaLinPanel.TopTrims) As String
		Select Case tr
			Case cGaldaLinPanel.TopTrims.S
				ConvertTopTrim_STR = "Square top trim"
			Case cGaldaLinPanel.TopTrims.T
                ConvertTopTrim_STR = "Standard Top Trim"
			' Any trim other than S and T gets the generic "Top Trim".
			Case Else
				ConvertTopTrim_STR = "Top Trim"
		End Select
	End Function
	
	Public Function FindPartNumber_TopTrim(ByVal tr As cGaldaLinPanel.TopTrims, ByVal w As String) As String
		' An unlisted trim returns the literal string "None", unlike the other lookups, which
		' return Nothing or "".
		If tr = cGaldaLinPanel.TopTrims.S Then
			FindPartNumber_TopTrim = "MTRS" & w
		ElseIf tr = cGaldaLinPanel.TopTrims.T Then 
			FindPartNumber_TopTrim = "MTR" & w
		Else
			FindPartNumber_TopTrim = "None"
		End If
	End Function
	
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As GaldaLinPAD.PanelLocations
        ' UCase makes the words case-insensitive, so "inside" matches; "1" and "0" are accepted
        ' too. Anything else, including "", gives Panel2sides.
        Select Case UCase(PanelLocation)
            Case "INSIDE", "1" : Return GaldaLinPAD.PanelLocations.PanelInside
            Case "OUTSIDE", "0" : Return GaldaLinPAD.PanelLocations.PanelOutside
            Case Else : Return GaldaLinPAD.PanelLocations.Panel2sides
        End Select

    End Function
	
End Module
