''' <summary>
''' Edits one entry of the cTile collection, chosen by IntcurrentTile; both are held outside this
''' class. On Load the form branches on the tile's Type to show only the pattern, glazing-finish or
''' power group, and ticks the radio button that matches the stored value. On OK it branches on the
''' same Type again, copies the checked option back into the tile and closes. Cancel closes without
''' writing. IntcurrentTile must point at the same tile from Load to OK, because each handler reads
''' it when it runs.
''' </summary>
Public Class frmTileOptions

    ''' <summary>
    ''' Writes only the one property that belongs to the tile's Type. If no button in the tested set
    ''' is checked, or the Type matches no Case, the tile is left as it was and the form just
    ''' closes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Select Case cTile(IntcurrentTile).Type
            Case TormeNex.TileTypes.Architectural, TormeNex.TileTypes.Architectural_Corridor, _
                 TormeNex.TileTypes.Architectural_FloorFlush, TormeNex.TileTypes.Architectural_FloorFlush_Corridor
                ' Load shows optLouveredSolo and hides optLouvered for these types, so the louver
                ' choice is stored as LouverSolo and optLouvered is not tested here.
                If optLouveredSolo.Checked = True Then
                    cTile(IntcurrentTile).Patterns = TormeNex.TilePatterns.LouverSolo
                ElseIf optDotSolo.Checked = True Then
                    cTile(IntcurrentTile).Patterns = TormeNex.TilePatterns.DotSolo
                ElseIf optSquareSolo.Checked = True Then
                    cTile(IntcurrentTile).Patterns = TormeNex.TilePatterns.SquareSolo
                ElseIf optLargeDot.Checked = True Then
                    cTile(IntcurrentTile).Patterns = TormeNex.TilePatterns.LargeDot
                End If
            Case TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                 TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                ' Load hides optLargeDot for these types. If a stored LargeDot pattern let
                ' SetPatternOptions tick that hidden button, the last branch writes LargeDot back
                ' unchanged.
                If optLouvered.Checked = True Then
                    cTile(IntcurrentTile).Patterns = TormeNex.TilePatterns.Louvered
                ElseIf optDotSolo.Checked = True Then
                    cTile(IntcurrentTile).Patterns = TormeNex.TilePatterns.DotSolo
                ElseIf optSquareSolo.Checked = True Then
                    cTile(IntcurrentTile).Patterns = TormeNex.TilePatterns.SquareSolo
                ElseIf optLargeDot.Checked = True Then
                    cTile(IntcurrentTile).Patterns = TormeNex.TilePatterns.LargeDot
                End If
            Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, _
                 TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor
                ' SetGlazingFinishOptions always ticks one of these two buttons, so one branch is
                ' normally taken.
                If optClear.Checked = True Then
                    cTile(IntcurrentTile).GlazingFinish = TormeNex.GlazingFinishStyles.Clear
                ElseIf optFrost.Checked = True Then
                    cTile(IntcurrentTile).GlazingFinish = TormeNex.GlazingFinishStyles.Frost
                End If
            Case TormeNex.TileTypes.International_PowerComm
                ' The five buttons map one-to-one to configurations in the same order Load uses to
                ' tick them, so an untouched dialog writes back the value it loaded.
                If optInternationalPower1.Checked = True Then
                    cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.PowerCutOut_4_NoComm
                ElseIf optInternationalPower2.Checked = True Then
                    cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.PowerCutOut_4_1Comm
                ElseIf optInternationalPower3.Checked = True Then
                    cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.Comm_1_CutOut
                ElseIf optInternationalPower4.Checked = True Then
                    cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.Power_2_CutOut
                ElseIf optInternationalPower5.Checked = True Then
                    cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.Times_2_PowerCutOut_2
                End If
            Case TormeNex.TileTypes.Acoustic_PowerComm, _
                TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm
                ' Same round trip as Load's mapping. A configuration Load could not match leaves
                ' all three unchecked, so nothing is written.
                If optPower.Checked = True Then
                    cTile(IntcurrentTile).PowerConfiguration = TormeNex.PowerConfigurations.Power
                ElseIf optPower_Comm.Checked = True Then
                    cTile(IntcurrentTile).PowerConfiguration = TormeNex.PowerConfigurations.Power_Comm
                ElseIf optComm.Checked = True Then
                    cTile(IntcurrentTile).PowerConfiguration = TormeNex.PowerConfigurations.Comm
                End If
        End Select
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking radio buttons never touches cTile; only OK copies values, so closing here discards
    ''' any changes.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets each group's visibility explicitly for every handled Type, because one form serves all
    ''' of them. A Type outside these Cases keeps the designer's layout and gets no option ticked.
    ''' </summary>
    Private Sub frmTileOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Select Case cTile(IntcurrentTile).Type
            Case TormeNex.TileTypes.Architectural, TormeNex.TileTypes.Architectural_Corridor, _
                 TormeNex.TileTypes.Architectural_FloorFlush, TormeNex.TileTypes.Architectural_FloorFlush_Corridor
                grpPattern.Visible = True
                grpGlazedFinish.Visible = False
                grpPower.Visible = False
                grpPattern.Text = "Metal Pattern"
                ' Reuses one set of displayed picture boxes for metal and glazing by copying
                ' images from hidden source boxes. This case does not touch picLargeDot or
                ' optLargeDot, so their visibility comes from the designer.
                picLouvered.Image = picMetalLouvered1.Image
                picSquareSolo.Image = picMetalSquareSolo1.Image
                picDotSolo.Image = picMetalDotSolo1.Image
                picLargeDot.Image = picMetalLargeDot1.Image
                optLouvered.Visible = False
                optLouveredSolo.Visible = True
                ' Runs after the buttons are shown or hidden, so the stored pattern is reflected
                ' in the visible group.
                SetPatternOptions()
            Case TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                grpPattern.Visible = True
                optLouveredSolo.Visible = False
                optLouvered.Visible = True
                grpGlazedFinish.Visible = False
                grpPattern.Text = "Glazing Pattern"
                picLouvered.Image = picGlazeLouvered1.Image
                picSquareSolo.Image = picGlazeSquareSolo1.Image
                picDotSolo.Image = picGlazeDotSolo1.Image
                picLargeDot.Visible = False
                optLargeDot.Visible = False
                grpPower.Visible = False
                SetPatternOptions()
            Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, _
                   TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor
                grpPattern.Visible = False
                grpGlazedFinish.Visible = True
                grpPower.Visible = False
                SetGlazingFinishOptions()
            Case TormeNex.TileTypes.International_PowerComm
                ' If no comparison matches, no international button is checked, and OK then leaves
                ' the configuration unchanged.
                If cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.PowerCutOut_4_NoComm Then
                    optInternationalPower1.Checked = True
                ElseIf cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.PowerCutOut_4_1Comm Then
                    optInternationalPower2.Checked = True
                ElseIf cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.Comm_1_CutOut Then
                    optInternationalPower3.Checked = True
                ElseIf cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.Power_2_CutOut Then
                    optInternationalPower4.Checked = True
                ElseIf cTile(IntcurrentTile).InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.Times_2_PowerCutOut_2 Then
                    optInternationalPower5.Checked = True
                End If

                ' Inside the power group only the international set is shown; the plain Power/Comm
                ' buttons stay hidden for this Type.
                powerConfig.Visible = False
                grpPattern.Visible = False
                grpGlazedFinish.Visible = False
                internationalConfig.Visible = True
                grpPower.Visible = True
            Case TormeNex.TileTypes.Acoustic_PowerComm, _
                 TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm
                ' Reads PowerConfiguration, the same property OK writes for these three Types.
                If cTile(IntcurrentTile).PowerConfiguration = TormeNex.PowerConfigurations.Power Then
                    optPower.Checked = True
                ElseIf cTile(IntcurrentTile).PowerConfiguration = TormeNex.PowerConfigurations.Power_Comm Then
                    optPower_Comm.Checked = True
                ElseIf cTile(IntcurrentTile).PowerConfiguration = TormeNex.PowerConfigurations.Comm Then
                    optComm.Checked = True
                End If

                powerConfig.Visible = True
                internationalConfig.Visible = False
                grpPower.Visible = True
                grpPattern.Visible = False
                grpGlazedFinish.Visible = False
        End Select
    End Sub

    Private Sub SetPatternOptions()
        ' Has no Case Else, so an unlisted pattern leaves every button unchecked. A mismatch can
        ' also occur. For example, an Architectural tile holding Louvered ticks the hidden
        ' optLouvered, OK's Architectural branch never tests it, and Patterns stays Louvered.
        Select Case cTile(IntcurrentTile).Patterns
            Case TormeNex.TilePatterns.Louvered
                optLouvered.Checked = True
            Case TormeNex.TilePatterns.DotSolo
                optDotSolo.Checked = True
            Case TormeNex.TilePatterns.LargeDot
                optLargeDot.Checked = True
            Case TormeNex.TilePatterns.SquareSolo
                optSquareSolo.Checked = True
            Case TormeNex.TilePatterns.LouverSolo
                optLouveredSolo.Checked = True
        End Select

    End Sub

    Private Sub SetGlazingFinishOptions()
        ' Any finish other than Clear or Frost falls to Case Else and ticks Clear. Pressing OK
        ' then stores Clear, so the dialog normalises unknown finishes.
        Select Case cTile(IntcurrentTile).GlazingFinish
            Case TormeNex.GlazingFinishStyles.Clear
                optClear.Checked = True
            Case TormeNex.GlazingFinishStyles.Frost
                optFrost.Checked = True
            Case Else
                optClear.Checked = True
        End Select
    End Sub

End Class
