' Converts panel heights and types between enum, height-string and part-number-code forms, and
' builds panel part numbers, top-trim part numbers and tooltip text from them. Heights go from the
' PanelHeights enum to a height string in ConvertPanelHeight_PH_STR, then to a two-digit code in
' ConvertPanelHeight_STR_code. FindPartNumber_Panel joins that code with a prefix chosen by panel
' type. Door panels take the handle and swing from cPanel(0), so that slot must be set before
' these run, and FindPartNumber_TopTrim also writes the shared strPanelToptrimDesc.
Option Explicit On

Imports DragButtonLib
Module mPanelInfo

#Region "MaxPanelValues Declaration"

    Public TotalHeight As cTALNEDORPanel.PanelHeights
    Public TotalHeightSTR As String
    Public bool6InchAdded As Boolean
    Public bool30InchAdded As Boolean
    Public TPXDAdded As Boolean
#End Region

#Region "Panel Height,Widths and Depths,Color Code Conversion"

    ''' <summary>
    ''' Each enum value maps to its number as text, except PH_76, which gives "91" for panel index 0
    ''' and "76" for any other index; unlisted values return Nothing.
    ''' </summary>
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cTALNEDORPanel.PanelHeights _
                                              , ByVal pnlIndex As Integer) As String

        Select Case PanelHeight
            Case cTALNEDORPanel.PanelHeights.PH_0 : Return "0"
            Case cTALNEDORPanel.PanelHeights.PH_15 : Return "15"
            Case cTALNEDORPanel.PanelHeights.PH_38 : Return "38"
            Case cTALNEDORPanel.PanelHeights.PH_76, cTALNEDORPanel.PanelHeights.PH_76
                If pnlIndex = 0 Then
                    Return "91"
                Else
                    Return "76"
                End If
            Case cTALNEDORPanel.PanelHeights.PH_107 : Return "107"
            Case cTALNEDORPanel.PanelHeights.PH_130 : Return "130"
            Case cTALNEDORPanel.PanelHeights.PH_152 : Return "152"
            Case cTALNEDORPanel.PanelHeights.PH_168 : Return "168"
            Case cTALNEDORPanel.PanelHeights.PH_183 : Return "183"
            Case cTALNEDORPanel.PanelHeights.PH_206 : Return "206"
            Case cTALNEDORPanel.PanelHeights.PH_244 : Return "244"
        End Select
        Return Nothing 'You should never get here, if you do, ERROR, bPanelHeight is bad.
    End Function

    ''' <summary>
    ''' Maps a height string to its part-number code, e.g. "107" gives "11"; "0" stays one
    ''' character, and unknown strings return Nothing.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_code(ByVal PanelHeight As String) As String

        Select Case PanelHeight
            Case "0" : Return "0"
            Case "15" : Return "02"
            Case "38" : Return "04"
            Case "91" : Return "09"
            Case "76" : Return "08"
            Case "107" : Return "11"
            Case "130" : Return "13"
            Case "152" : Return "15"
            Case "168" : Return "17"
            Case "183" : Return "18"
            Case "206" : Return "21"
            Case "244" : Return "24"
        End Select
        Return Nothing 'You should never get here, if you do, ERROR, bPanelHeight is bad.
    End Function

    ''' <summary>
    ''' Inverts the enum-to-string map; "91" and "76" both map back to PH_76, so the index-0 case
    ''' round-trips. Unknown text falls back to PH_0.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cTALNEDORPanel.PanelHeights

        Select Case PanelHeight
            Case "0" : Return cTALNEDORPanel.PanelHeights.PH_0
            Case "15" : Return cTALNEDORPanel.PanelHeights.PH_15
            Case "38" : Return cTALNEDORPanel.PanelHeights.PH_38
            Case "91" : Return cTALNEDORPanel.PanelHeights.PH_76
            Case "76" : Return cTALNEDORPanel.PanelHeights.PH_76
            Case "107" : Return cTALNEDORPanel.PanelHeights.PH_107
            Case "130" : Return cTALNEDORPanel.PanelHeights.PH_130
            Case "152" : Return cTALNEDORPanel.PanelHeights.PH_152
            Case "168" : Return cTALNEDORPanel.PanelHeights.PH_168
            Case "183" : Return cTALNEDORPanel.PanelHeights.PH_183
            Case "206" : Return cTALNEDORPanel.PanelHeights.PH_206
            Case "244" : Return cTALNEDORPanel.PanelHeights.PH_244
        End Select
        Return cTALNEDORPanel.PanelHeights.PH_0    'You should never get here, if you do, ERROR, tbh is bad.
    End Function
#End Region

#Region "Convert Combo String to PanelType"

    ''' <summary>
    ''' Accepts only integers that are defined PanelTypes members; any other value shows a message
    ''' box and yields PT_None.
    ''' </summary>
    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cTALNEDORPanel.PanelTypes
        If Not [Enum].IsDefined(GetType(cTALNEDORPanel.PanelTypes), PanelType) Then
            MsgBox(CStr(PanelType) & " is not defined.")
            Return cTALNEDORPanel.PanelTypes.PT_None
        Else
            Return CType(PanelType, cTALNEDORPanel.PanelTypes)
        End If

    End Function
#End Region


    ''' <summary>
    ''' Builds text such as 76"h x 36"w, with Chr(34) as the inch mark, after a description of the
    ''' panel kind; types without a case return "".
    ''' </summary>
    Public Function PanelDescriptionToolTip(ByVal TheFrameType As cTALNEDORPanel.PanelTypes _
                                        , ByVal TheHeight As String, ByVal TheWidth As String) As String

        Dim TEMP As String = ""
        Dim TemPanelSize As String
        TemPanelSize = TheHeight & Chr(34) & "h x " & TheWidth & Chr(34) & "w"

        Select Case TheFrameType
            Case cTALNEDORPanel.PanelTypes.Modular_Panel
                TEMP = "Modular Panel without Raceway, " & TemPanelSize
            Case cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway
                TEMP = "Modular Panel with Raceway, " & TemPanelSize
            Case cTALNEDORPanel.PanelTypes.Super_Panel
                TEMP = "Super Panel without Raceway, " & TemPanelSize
            Case cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
                TEMP = "Super Panel with Raceway, " & TemPanelSize
            Case cTALNEDORPanel.PanelTypes.AddOn
                TEMP = "Add-On Modulel, " & TemPanelSize
            Case cTALNEDORPanel.PanelTypes.AddOn_LayIn
                TEMP = "Add-On Module - Lay-In, " & TemPanelSize
            Case cTALNEDORPanel.PanelTypes.AddOn_TPM42
                TEMP = "Add-On Module - TPM42, " & TemPanelSize
            Case cTALNEDORPanel.PanelTypes.Door_Panel

                ' The door text depends on the handle stored in cPanel(0), not on any argument; a
                ' handle outside these four leaves the text empty.
                If cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Ball Then
                    TEMP = "Door Panel - Ball Handle with Lock, " & TemPanelSize
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_Deadbolt Then
                    TEMP = "Door Panel - Lever Handle with Deadbolt, " & TemPanelSize
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_NoLock Then
                    TEMP = "Door Panel - Lever Handle No Lock, " & TemPanelSize
                ElseIf cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.None Then
                    TEMP = "Door Panel - No Handle, " & TemPanelSize
                End If

            Case Else
                Return ""

        End Select

        Return TEMP
    End Function

#Region "FindPanelAndTopTrim"


    Public Function FindPartNumber_Panel(ByVal TheFrameType As cTALNEDORPanel.PanelTypes, _
                                         ByVal TheHeight As String, ByVal TheWidth As String) As String

        ' Example: Modular_Panel, "76", "36" gives code "08" and then "MTPMN0836"; "0" is padded
        ' to "00", so every listed height takes two characters.
        TheHeight = ConvertPanelHeight_STR_code(TheHeight)
        If TheHeight.Length = 1 Then
            TheHeight = "0" & TheHeight
        End If
        Select Case TheFrameType
            Case cTALNEDORPanel.PanelTypes.Modular_Panel : Return "MTPMN" & TheHeight & TheWidth
            Case cTALNEDORPanel.PanelTypes.Super_Panel : Return "MTPXN" & TheHeight & TheWidth
            ' Super_Panel_Raceway and AddOn share the "MTPX" prefix, so the same height and width
            ' give the same number; the variants without raceway add "N".
            Case cTALNEDORPanel.PanelTypes.Super_Panel_Raceway : Return "MTPX" & TheHeight & TheWidth
            Case cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway : Return "MTPM" & TheHeight & TheWidth
            Case cTALNEDORPanel.PanelTypes.AddOn : Return "MTPX" & TheHeight & TheWidth
            Case cTALNEDORPanel.PanelTypes.Door_Panel   'TheHeight & TheWidth is the nominal size
                ' Door numbers put the cPanel(0) handle value after "MTPD" and end in "R" or "L"
                ' by swing side; unlisted types return "".
                If cPanel(0).DoorSwingRight = True Then
                    Return "MTPD" & cPanel(0).DoorHandle & TheHeight & TheWidth & "R"
                Else
                    Return "MTPD" & cPanel(0).DoorHandle & TheHeight & TheWidth & "L"
                End If
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Only trim R produces a part number, "MTTT" plus the width, e.g. "MTTT36"; any other trim
    ''' returns "None". Each call also overwrites strPanelToptrimDesc, so read it right after the
    ''' call.
    ''' </summary>
    Public Function FindPartNumber_TopTrim(ByVal tr As cTALNEDORPanel.TopTrims, ByVal w As String) As String
        'For List
        'For Toptrim
        If tr = cTALNEDORPanel.TopTrims.R Then
            strPanelToptrimDesc = "Top Trim"
            Return "MTTT" & w
        Else
            strPanelToptrimDesc = "No Top Trim"
            Return "None"
        End If
    End Function

#End Region


    ''' <summary>
    ''' Returns a fixed code string per panel type; AddOn and Super_Panel_Raceway both give "11",
    ''' and door panels and any other type give "".
    ''' </summary>
    Public Function TFR_Value(ByVal tp As cTALNEDORPanel.PanelTypes) As String
        Select Case tp
            Case cTALNEDORPanel.PanelTypes.AddOn : Return "11"
            Case cTALNEDORPanel.PanelTypes.AddOn_LayIn : Return "4"
            Case cTALNEDORPanel.PanelTypes.AddOn_TPM42 : Return "10"
            Case cTALNEDORPanel.PanelTypes.Modular_Panel : Return "21"
            Case cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway : Return "9"
            Case cTALNEDORPanel.PanelTypes.Super_Panel : Return "22"
            Case cTALNEDORPanel.PanelTypes.Super_Panel_Raceway : Return "11"
            Case Else : Return ""
        End Select
    End Function

End Module
