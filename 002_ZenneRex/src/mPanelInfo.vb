' Translates panel settings between enum values, display text, numeric height strings, two-digit
' TFR codes and part-number strings. Most methods also read the shared cPanel collection: entry 0
' supplies the frame style, door handle, door swing and often the KP_080 flag, while an index
' argument picks the entry whose Type is checked. Several methods come in pairs:
' ConvertPanelHeight_PH_STR and ConvertPanelHeight_STR_PH map heights both ways, and LN_Value_TFR
' and ConverteTFRtoPaneltypeFrameStyles map type plus frame style to a code and back. The cPanel
' entries that a method indexes must exist and be filled in before it is called.
Imports System.String

Module mPanelInfo
    ''' <summary>
    ''' Module-level state visible to the whole application; the enum and its text are held in
    ''' separate fields, so callers must keep them in step, for example by using
    ''' ConvertPanelHeight_PH_STR.
    ''' </summary>
    Public TotalHeight As cMELNORA_EuroPanel.PanelHeights
    Public TotalHeightSTR As String
    ''' <summary>
    ''' P gives the metal label and W the wood label; any other value, including an undefined one,
    ''' falls through to the plain "Top Trim" label.
    ''' </summary>
    Public Function ConvertPanelToptrim_Str(ByVal tp As cMELNORA_EuroPanel.PanelTopTrim) As String
        Select Case tp
            Case cMELNORA_EuroPanel.PanelTopTrim.P
                Return "Top Trim - Metal"
            Case cMELNORA_EuroPanel.PanelTopTrim.W
                Return "Top Trim - Wood"
        End Select
        Return "Top Trim"
    End Function
    ''' <summary>
    ''' Every listed style has its own label; any value outside the six cases falls back to
    ''' "Conventional", the same text as W.
    ''' </summary>
    Public Function ConvertPanelFrameStyle_Str(ByVal panelframe As cMELNORA_EuroPanel.PanelFrameStyles) As String
        Select Case panelframe
            Case cMELNORA_EuroPanel.PanelFrameStyles.W
                Return "Conventional"
            Case cMELNORA_EuroPanel.PanelFrameStyles.U
                Return "Universal"
            Case cMELNORA_EuroPanel.PanelFrameStyles.E
                Return "Elevated"
            Case cMELNORA_EuroPanel.PanelFrameStyles.H
                Return "High-Capacity Elevated"
            Case cMELNORA_EuroPanel.PanelFrameStyles.X
                Return "Floor-Flush"
            Case cMELNORA_EuroPanel.PanelFrameStyles.Y
                Return "High-Capacity Floor-Flush"
        End Select
        Return "Conventional"
    End Function
    ''' <summary>
    ''' Gives the height in the numeric form that ConvertPanelHeight_STR_PH and FindPartNumber_Panel
    ''' expect. Both PHA_76 and PH_76 give "76", so the reverse lookup has to use the panel type to
    ''' tell them apart. A height not listed returns Nothing rather than "".
    ''' </summary>
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cMELNORA_EuroPanel.PanelHeights, ByVal PT As cMELNORA_EuroPanel.PanelTypes) As String
        Select Case PanelHeight
            Case cMELNORA_EuroPanel.PanelHeights.PH_0
                Return "0"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_15
                Return "15"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_23
                Return "23"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_30
                Return "30"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_53
                Return "53"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_38
                Return "38"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_45
                Return "45"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_61
                Return "61"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_76
                Return "76"
            Case cMELNORA_EuroPanel.PanelHeights.PH_76
                Return "76"
            Case cMELNORA_EuroPanel.PanelHeights.PH_91
                Return "91"
            Case cMELNORA_EuroPanel.PanelHeights.PH_106
                Return "106"
            Case cMELNORA_EuroPanel.PanelHeights.PH_130
                Return "130"
            Case cMELNORA_EuroPanel.PanelHeights.PH_144
                Return "144"
            Case cMELNORA_EuroPanel.PanelHeights.PH_152
                Return "152"
            Case cMELNORA_EuroPanel.PanelHeights.PH_167
                Return "167"
            Case cMELNORA_EuroPanel.PanelHeights.PH_182
                Return "182"
            Case cMELNORA_EuroPanel.PanelHeights.PH_190
                Return "190"
            Case cMELNORA_EuroPanel.PanelHeights.PH_205
                Return "206"
            Case cMELNORA_EuroPanel.PanelHeights.PH_205
                Return "205"
            Case cMELNORA_EuroPanel.PanelHeights.PH_228
                Return "228"
            Case cMELNORA_EuroPanel.PanelHeights.PH_243
                Return "243"
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Reverse of ConvertPanelHeight_PH_STR. The match is exact, so "076" or " 76" will not match.
    ''' Both "206" and "205" map to PH_205. A string with no matching Case reaches End Function
    ''' without a Return, and the result is the enum's default value.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String, Optional ByVal I As Integer = 0) As cMELNORA_EuroPanel.PanelHeights
        Select Case PanelHeight
            Case "0"
                Return cMELNORA_EuroPanel.PanelHeights.PH_0
            Case "15"
                Return cMELNORA_EuroPanel.PanelHeights.PHA_15
            Case "23"
                Return cMELNORA_EuroPanel.PanelHeights.PHA_23
            Case "38"
                Return cMELNORA_EuroPanel.PanelHeights.PHA_38
            Case "30"
                Return cMELNORA_EuroPanel.PanelHeights.PHA_30
            Case "45"
                Return cMELNORA_EuroPanel.PanelHeights.PHA_45
            Case "53"
                Return cMELNORA_EuroPanel.PanelHeights.PHA_53
            Case "61"
                Return cMELNORA_EuroPanel.PanelHeights.PHA_61
            Case "76"
                If cPanel(I).Type = cMELNORA_EuroPanel.PanelTypes.Non_Symmetric Or cPanel(I).Type = cMELNORA_EuroPanel.PanelTypes.Symmetric Then
                    Return cMELNORA_EuroPanel.PanelHeights.PHA_76
                Else
                    Return cMELNORA_EuroPanel.PanelHeights.PH_76
                End If
            Case "91"
                Return cMELNORA_EuroPanel.PanelHeights.PH_91
            Case "106"
                Return cMELNORA_EuroPanel.PanelHeights.PH_106
            Case "130"
                Return cMELNORA_EuroPanel.PanelHeights.PH_130
            Case "144"
                Return cMELNORA_EuroPanel.PanelHeights.PH_144
            Case "152"
                Return cMELNORA_EuroPanel.PanelHeights.PH_152
            Case "167"
                Return cMELNORA_EuroPanel.PanelHeights.PH_167
            Case "182"
                Return cMELNORA_EuroPanel.PanelHeights.PH_182
            Case "190"
                Return cMELNORA_EuroPanel.PanelHeights.PH_190
            Case "206"
                Return cMELNORA_EuroPanel.PanelHeights.PH_205
            Case "205"
                Return cMELNORA_EuroPanel.PanelHeights.PH_205
            Case "228"
                Return cMELNORA_EuroPanel.PanelHeights.PH_228
            Case "243"
                Return cMELNORA_EuroPanel.PanelHeights.PH_243
        End Select
    End Function
    ''' <summary>
    ''' Only the heights listed here have a millimetre value; every other height returns "". PH_76
    ''' and PHA_76 share one value, so both give "764" from the first Case.
    ''' </summary>
    Public Function ConvertPanelHeight_Millimeters(ByVal panelheight As cMELNORA_EuroPanel.PanelHeights) As String
        Select Case panelheight
            Case cMELNORA_EuroPanel.PanelHeights.PH_76
                Return "764"
            Case cMELNORA_EuroPanel.PanelHeights.PH_91
                Return "916.5"
            Case cMELNORA_EuroPanel.PanelHeights.PH_106
                Return "1068.9"
            Case cMELNORA_EuroPanel.PanelHeights.PH_130
                Return "1297.5"
            Case cMELNORA_EuroPanel.PanelHeights.PH_167
                Return "1678.5"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_38
                Return "381"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_61
                Return "609.6"
            Case cMELNORA_EuroPanel.PanelHeights.PHA_76
                Return "762"
        End Select
        Return ""
    End Function
    ''' <summary>
    ''' Checks the integer against the defined members of PanelTypes. For example, a value that is
    ''' not a member shows "&lt;value&gt; is not defined." in a message box and returns PT_None. A
    ''' defined value is converted implicitly to the enum and returned unchanged.
    ''' </summary>
    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cMELNORA_EuroPanel.PanelTypes
        If Not [Enum].IsDefined(GetType(cMELNORA_EuroPanel.PanelTypes), PanelType) Then
            MsgBox(CStr(PanelType) + " is not defined.")
            Return cMELNORA_EuroPanel.PanelTypes.PT_None
        Else
            Return PanelType
        End If
    End Function
    ''' <summary>
    ''' Builds the tooltip in two parts. The first part is a label for the frame style of cPanel(0),
    ''' not of the panel being described. The second part adds the type and the size. For example,
    ''' style U, type Standard, height "91" and width "60" give "Universal Panel - Standard, 91cm h
    ''' x 60cm w".
    ''' </summary>
    Public Function PanelDescriptionToolTip(ByVal TheFrameType As cMELNORA_EuroPanel.PanelTypes, ByVal TheHeight As String,
                                            ByVal TheWidth As String) As String
        Dim ToolTip As String = ""
        ' Height and width are inserted as given, so the caller supplies values already in
        ' centimetres.
        Dim sz As String = TheHeight + "cm h x " + TheWidth + "cm w"


        ' A frame style not listed here leaves ToolTip empty, so the text starts directly with the
        ' type.
        Select Case cPanel(0).panelFrameStyle
            Case cMELNORA_EuroPanel.PanelFrameStyles.E
                ToolTip = "Elevated Panel - "
            Case cMELNORA_EuroPanel.PanelFrameStyles.H
                ToolTip = "High Capacity Panel - "
            Case cMELNORA_EuroPanel.PanelFrameStyles.U
                ToolTip = "Universal Panel - "
            Case cMELNORA_EuroPanel.PanelFrameStyles.W
                ToolTip = "Conventional Panel - "
            Case cMELNORA_EuroPanel.PanelFrameStyles.X
                ToolTip = "Floor Flush Panel - "
            Case cMELNORA_EuroPanel.PanelFrameStyles.Y
                ToolTip = "High Capacity Floor Flush Panel - "
        End Select

        Select Case TheFrameType
            Case cMELNORA_EuroPanel.PanelTypes.Standard
                ToolTip = ToolTip + "Standard, " + sz
            Case cMELNORA_EuroPanel.PanelTypes.Segmented
                ToolTip = ToolTip + "Segmented, " + sz
            Case cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
                ToolTip = ToolTip + "Semi-Segmented, " + sz
            Case cMELNORA_EuroPanel.PanelTypes.SegmentedRail
                ToolTip = ToolTip + "Segmented-Rail, " + sz
            ' Symmetric and Non_Symmetric assign rather than append, so the frame-style prefix is
            ' dropped; "Symmetric, 61cm h x 60cm w" carries no frame label.
            Case cMELNORA_EuroPanel.PanelTypes.Symmetric
                ToolTip = "Symmetric, " + sz
            Case cMELNORA_EuroPanel.PanelTypes.Non_Symmetric
                ToolTip = "Non_Symmetric, " + sz
            ' Door text also replaces the prefix and depends on the handle of cPanel(0). A handle
            ' other than the three listed leaves just "Door Panel, " with no size.
            Case cMELNORA_EuroPanel.PanelTypes.Door
                ToolTip = "Door Panel, "
                Select Case cPanel(0).DoorHandle
                    Case cMELNORA_EuroPanel.DoorHandles.None
                        ToolTip = ToolTip + "No Handle, " + sz
                    Case cMELNORA_EuroPanel.DoorHandles.Lever_Deadbolt
                        ToolTip = ToolTip + "Lever Handle with Lock, " + sz
                    Case cMELNORA_EuroPanel.DoorHandles.Lever_NoLock
                        ToolTip = ToolTip + "Lever Handle no Lock, " + sz
                End Select

        End Select
        Return ToolTip

    End Function
    ''' <summary>
    ''' The width string is appended unchanged. For example, trim W with width "60" gives "MKTRD60",
    ''' and trim P gives "MKTR60". Any other trim value returns the literal "None" rather than an
    ''' empty string.
    ''' </summary>
    Public Function FindPartNumber_TopTrim(ByVal tr As cMELNORA_EuroPanel.PanelTopTrim, ByVal w As String) As String
        If tr = cMELNORA_EuroPanel.PanelTopTrim.W Then
            Return "MKTRD" & w
        ElseIf tr = cMELNORA_EuroPanel.PanelTopTrim.P Then
            Return "MKTR" & w
        Else
            Return "None"
        End If
    End Function
    ''' <summary>
    ''' Assembles a part number from fixed prefixes, the frame style of cPanel(0), a height code
    ''' from ConvertHeight_Code and the width. Any type or height that matches no branch reaches
    ''' Return "". TheHeight must be in the numeric form from ConvertPanelHeight_PH_STR, because the
    ''' symmetric branches match those exact strings.
    ''' </summary>
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cMELNORA_EuroPanel.PanelTypes, ByVal TheHeight As String,
                                            ByVal TheWidth As String, ByVal index As Integer) As String
        Dim ht As String = ConvertHeight_Code(TheHeight)

        Select Case TheFrameType
            Case cMELNORA_EuroPanel.PanelTypes.Standard
                ' Enum ToString gives the member name, so style U with width "60" gives "MKPUT"
                ' followed by the height code and "60". The letters T, C, L and S after the style
                ' mark Standard, Segmented, SegmentedRail and Semi_Segmented.
                Return ("MKP" + cPanel(0).panelFrameStyle.ToString + "T" + ht + TheWidth)


            Case cMELNORA_EuroPanel.PanelTypes.Segmented
                Return ("MKP" + cPanel(0).panelFrameStyle.ToString + "C" + ht + TheWidth)

            Case cMELNORA_EuroPanel.PanelTypes.SegmentedRail
                Return ("MKP" + cPanel(0).panelFrameStyle.ToString + "L" + ht + TheWidth)

            Case cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
                Return ("MKP" + cPanel(0).panelFrameStyle.ToString + "S" + ht + TheWidth)

            Case cMELNORA_EuroPanel.PanelTypes.Symmetric


                ' Symmetric part numbers ignore the frame style. The height chooses the "MKPOBW"
                ' or "MKPOW" prefix. A height not listed, such as "91", leaves this inner Select
                ' and ends at Return "".
                Select Case TheHeight
                    Case "30", "53"
                        Return ("MKPOBW" + ht + TheWidth)


                    Case "23", "38", "45", "61"
                        Return ("MKPOW" + ht + TheWidth)


                    ' At "76" the choice depends on KP_080 of the indexed panel, not of cPanel(0):
                    ' True gives "MKPOBW", False gives "MKPOW".
                    Case "76"
                        If cPanel(index).KP_080 Then
                            Return ("MKPOBW" + ht + TheWidth)
                        Else
                            Return ("MKPOW" + ht + TheWidth)
                        End If


                End Select

            Case cMELNORA_EuroPanel.PanelTypes.Non_Symmetric

                ' Non_Symmetric accepts fewer heights than Symmetric. Heights "45" and "76" have
                ' no case here, so they return "".
                Select Case TheHeight
                    Case "30", "53"
                        Return ("MKPOBF" + ht + TheWidth)

                    Case "23", "38", "61"
                        Return ("MKPOF" + ht + TheWidth)
                End Select

            Case cMELNORA_EuroPanel.PanelTypes.Door
                ' The door code uses the numeric value of the handle enum and only the first two
                ' characters of the height code, then the width and the door-swing text of
                ' cPanel(0). The height code must have at least two characters, or Substring
                ' throws.
                Return "MPD" + CStr(CInt(cPanel(0).DoorHandle)) + ht.Substring(0, 2) + TheWidth + cPanel(0).sDoorSwing
        End Select

        Return ""
    End Function
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As TormeNex.PanelLocations
        ' The comparison ignores case through UCase, so "inside" and "1" both give PanelInside,
        ' and "outside" and "0" give PanelOutside. Anything else, including an empty string, gives
        ' Panel2sides.
        Select Case UCase(PanelLocation)
            Case "INSIDE", "1"
                Return TormeNex.PanelLocations.PanelInside
            Case "OUTSIDE", "0"
                Return TormeNex.PanelLocations.PanelOutside
            Case Else
                Return TormeNex.PanelLocations.Panel2sides
        End Select
    End Function
    ''' <summary>
    ''' Reverse of LN_Value_TFR. It writes Type and panelFrameStyle on cPanel(index) for each
    ''' conventional code, so "8" gives Segmented with frame style E, which LN_Value_TFR turns back
    ''' into "8". A code with no Case changes nothing.
    ''' </summary>
    Public Sub ConverteTFRtoPaneltypeFrameStyles(ByVal TFR As String, ByVal index As Integer)

        Dim panel As cMELNORA_EuroPanel = cPanel(index)

        Select Case TFR
            'Conventional
            Case "2"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Standard
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.U
            Case "3"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.U
            Case "5"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.H
            Case "7"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.E
            Case "8"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.E
            Case "9"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.U
            Case "10"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Standard
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.H
            Case "11"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.H
            Case "12"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.W
            Case "16"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Standard
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.E
            Case "17"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Standard
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.W
            Case "18"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.W
            Case "21"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Standard
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.X
            Case "22"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Standard
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.Y
            Case "70"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.X
            Case "71"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.X
            Case "72"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.Y
            Case "73"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented
                panel.panelFrameStyle = cMELNORA_EuroPanel.PanelFrameStyles.Y
            'Cleanroom
            Case "4"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Non_Symmetric
            Case "86"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Non_Symmetric
            Case "87"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Symmetric
            Case "19"
                panel.Type = cMELNORA_EuroPanel.PanelTypes.Symmetric
        End Select

        panel = Nothing

    End Sub

    ''' <summary>
    ''' Reads the type from cPanel(index) but the frame style and KP_080 from cPanel(0), so a mixed
    ''' selection is coded with the first panel's settings. Door, SegmentedRail and any type or
    ''' frame style not covered return "".
    ''' </summary>
    Public Function LN_Value_TFR(ByVal index As Integer) As String
        If cPanel(index).Type = cMELNORA_EuroPanel.PanelTypes.Standard Then
            ' The two-digit code depends on both the type and the frame style. Standard with frame
            ' style W gives "17", and the same frame style gives "12" for Segmented and "18" for
            ' Semi_Segmented.
            Select Case cPanel(0).panelFrameStyle
                'Conventional
                Case cMELNORA_EuroPanel.PanelFrameStyles.W
                    Return "17"
                Case cMELNORA_EuroPanel.PanelFrameStyles.U
                    Return "2"
                Case cMELNORA_EuroPanel.PanelFrameStyles.E
                    Return "16"
                Case cMELNORA_EuroPanel.PanelFrameStyles.H
                    Return "10"
                Case cMELNORA_EuroPanel.PanelFrameStyles.X
                    Return "21"
                Case cMELNORA_EuroPanel.PanelFrameStyles.Y
                    Return "22"

            End Select
        ElseIf cPanel(index).Type = cMELNORA_EuroPanel.PanelTypes.Segmented Then
            Select Case cPanel(0).panelFrameStyle
                'Conventional
                Case cMELNORA_EuroPanel.PanelFrameStyles.W
                    Return "12"
                Case cMELNORA_EuroPanel.PanelFrameStyles.U
                    Return "9"
                Case cMELNORA_EuroPanel.PanelFrameStyles.E
                    Return "8"
                Case cMELNORA_EuroPanel.PanelFrameStyles.H
                    Return "11"
                Case cMELNORA_EuroPanel.PanelFrameStyles.X
                    Return "70"
                Case cMELNORA_EuroPanel.PanelFrameStyles.Y
                    Return "72"
            End Select
        ElseIf cPanel(index).Type = cMELNORA_EuroPanel.PanelTypes.Semi_Segmented Then
            Select Case cPanel(0).panelFrameStyle
                'Conventional
                Case cMELNORA_EuroPanel.PanelFrameStyles.W
                    Return "18"
                Case cMELNORA_EuroPanel.PanelFrameStyles.U
                    Return "3"
                Case cMELNORA_EuroPanel.PanelFrameStyles.E
                    Return "7"
                Case cMELNORA_EuroPanel.PanelFrameStyles.H
                    Return "5"
                Case cMELNORA_EuroPanel.PanelFrameStyles.X
                    Return "71"
                Case cMELNORA_EuroPanel.PanelFrameStyles.Y
                    Return "73"
            End Select
        ElseIf cPanel(index).Type = cMELNORA_EuroPanel.PanelTypes.Symmetric Then
            ' Symmetric gives "87" when KP_080 of cPanel(0) is set and "19" otherwise.
            ' Non_Symmetric below gives "86" or "4" in the same way.
            If cPanel(0).KP_080 Then
                Return "87"
            Else
                Return "19"
            End If

        ElseIf cPanel(index).Type = cMELNORA_EuroPanel.PanelTypes.Non_Symmetric Then
            If cPanel(0).KP_080 Then
                Return "86"
            Else
                Return "4"
            End If

        End If
        Return ""
    End Function
    ''' <summary>
    ''' Checks cPanel(0) and then cPanel(1) for visibility, so the first panel wins when both are
    ''' visible. When neither is visible the function ends without a Return and yields 0, the
    ''' Integer default, which is the same as the first case.
    ''' </summary>
    Public Function BaseFormIndex() As Integer
        'returns base index for selected form
        If cPanel(0).Visible Then
            Return 0
        ElseIf cPanel(1).Visible Then
            Return 1
        End If
    End Function

End Module
