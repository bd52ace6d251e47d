' Handles mouse, paint and text events on the panel design surface of the panel builder form, and
' keeps the status bar, cursors and tooltips in step with what the user is pointing at. The add-on
' frames decide whether another add-on may be stacked by reading the shared cPanel array and the
' bool15cmAdded, boolOverPanel and boolCableLayInAdded flags. The result goes into Stack_Ok, and
' CheckOkPlaceAddOn shows it as a cursor and a red or green status icon. The shared Wait flag
' turns most handlers off while it is set. pnlDesign_Paint draws the height ruler beside the
' visible outside panels. ImportingAddOnFrame reads rows of PanelAddOnData and adds the matching
' add-ons to cPanel(0).
Imports PanelBuilderLib
Imports System.Drawing.Drawing2D

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "




#End Region

#Region " Class Variables "






#End Region

    ''' <summary>
    ''' Runs on every mouse move over an add-on frame and recomputes Stack_Ok from the base panel
    ''' type, the add-ons already stacked and the panel height. Each test is in an If/ElseIf chain,
    ''' so only the first matching condition counts. For example, with bool15cmAdded set, a frame
    ''' tagged 4 gets Stack_Ok True unless boolCableLayInAdded is also set, and every other tag gets
    ''' False.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame_1.MouseMove, Ex_AddFrame_0.MouseMove, Ex_AddFrame_4.MouseMove, Ex_AddFrame_5.MouseMove, Ex_AddFrame_6.MouseMove
        Dim from_tag As Integer
        Dim msg As String = ""
        ' The frame's Tag holds its numeric id. The rules below treat 0, 4, 5 and 6 differently,
        ' so every handled PictureBox needs a numeric Tag or the conversion result will not match
        ' any rule.
        from_tag = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        If Not Wait Then

            ' Shows the green hand state first. Branches that set Stack_Ok to True make no second
            ' call, so this feedback is what stays; branches that refuse call CheckOkPlaceAddOn
            ' again and overwrite it with the red state.
            CheckOkPlaceAddOn(sender, True, "Click to place Add - On to the panel.")


            ' With no base panel type chosen, frames 4, 5 and 6 are refused with an empty message,
            ' while other tags fall through to the later rules.
            If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None And (from_tag = 4 Or from_tag = 5 Or from_tag = 6) Then
                Stack_Ok = False
                CheckOkPlaceAddOn(sender, Stack_Ok, "")

            ElseIf bool15cmAdded Then

                ' Once the 15 add-on is in place, only frame 4 may still be placed, and only while
                ' the Cable Lay-In module is absent.
                If from_tag <> 4 Then
                    Stack_Ok = False
                    CheckOkPlaceAddOn(sender, Stack_Ok, "No other add-ons can be staked above the 15  Add-On.")
                Else
                    If boolCableLayInAdded Then
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "No other add-ons can be staked above the Cable Lay-In Module.")
                    Else
                        Stack_Ok = True

                    End If

                End If
            ElseIf boolOverPanel Then
                Stack_Ok = False
                CheckOkPlaceAddOn(sender, Stack_Ok, "No other add-ons can be staked above the Over Panel.")
            ElseIf boolCableLayInAdded Then
                Stack_Ok = False
                CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot stake above the Cable Lay-In Module.")

            ElseIf cPanel(0).StackOnCount >= 3 Then
                ' After three stacked add-ons, only frame 4 is still accepted; every other frame
                ' is refused.
                If from_tag = 4 Then
                    Stack_Ok = True
                Else
                    Stack_Ok = False
                    CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot place more that 3 Add - Ons to this panel.")
                End If
            ElseIf cPanel(0).pHeight >= 231 Then

                ' This height test comes before the exact-height tests below, so a panel at or
                ' above this height never reaches them. With one or more add-ons only frame 4 is
                ' allowed; with none, only frame 6 is refused.
                If cPanel(0).StackOnCount >= 1 Then
                    If from_tag = 4 Then
                        Stack_Ok = True
                    Else
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    End If
                Else
                    If from_tag = 6 Then
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    Else
                        Stack_Ok = True
                    End If

                End If
            ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168 Then
                ' At this height the limit is two stacked add-ons. At two or more only frame 4
                ' passes; below that only frame 6 is refused.
                If cPanel(0).StackOnCount >= 2 Then
                    If from_tag = 4 Then
                        Stack_Ok = True
                    Else
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    End If
                Else
                    If from_tag = 6 Then
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    Else
                        Stack_Ok = True
                    End If

                End If
            ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_152 Then
                If cPanel(0).StackOnCount >= 2 Then
                    ' Same as the rule above, but frame 0 is also still allowed after two add-ons
                    ' at this height.
                    If from_tag = 4 Or from_tag = 0 Then
                        Stack_Ok = True
                    Else
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    End If
                Else
                    If from_tag = 6 Then
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    Else
                        Stack_Ok = True
                    End If
                End If


            ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_183 Then
                ' This height has three levels. At two or more add-ons only frame 4 passes, at
                ' exactly one frames 4 and 0 pass, and with none only frame 6 is refused.
                If cPanel(0).StackOnCount >= 2 Then
                    If from_tag = 4 Then
                        Stack_Ok = True
                    Else
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    End If
                ElseIf cPanel(0).StackOnCount = 1 Then
                    If from_tag = 4 Then
                        Stack_Ok = True
                    ElseIf from_tag = 0 Then
                        Stack_Ok = True
                    Else
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    End If
                Else
                    If from_tag = 6 Then
                        Stack_Ok = False
                        CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                    Else
                        Stack_Ok = True
                    End If
                End If


            Else
                ' Any height not listed above, and any state not caught earlier, allows placement.
                Stack_Ok = True
            End If
        Else
            ' While Wait is set, placement is always refused, with an empty status message.
            Stack_Ok = False
            CheckOkPlaceAddOn(sender, Stack_Ok, "")
        End If
    End Sub


    ''' <summary>
    ''' Turns an allow or refuse decision into visual feedback on the hovered control. A refusal
    ''' shows a red icon and, outside catalog mode, custom cursor 6. An allowed placement shows a
    ''' green icon and the hand cursor. In catalog mode the cursor is left at the default whatever
    ''' the result.
    ''' </summary>
    Private Sub CheckOkPlaceAddOn(ByVal sender As Object, ByVal Ok As Boolean, ByVal msg As String)
        If Not Ok Then

            If Not runcatalog Then
                CType(sender, Control).Cursor = cCursors.customCursors(6)
            Else
                CType(sender, Control).Cursor = Cursors.Default
            End If

            Status_Text_Icon(msg, My.Resources.Button_Red)
        Else

            If Not runcatalog Then
                CType(sender, Control).Cursor = Cursors.Hand
            Else
                CType(sender, Control).Cursor = Cursors.Default
            End If

            Status_Text_Icon(msg, My.Resources.Button_Green)
        End If
    End Sub

    ''' <summary>
    ''' Handles all thirteen tab radio buttons. The button's Tag is the index into both Pages and
    ''' Tab_Page, so the two arrays must share the same order. CheckedChanged fires for the button
    ''' losing the check as well as the one gaining it, which is why the flat style is set both
    ''' ways.
    ''' </summary>
    Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_1.CheckedChanged, TabG_0.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, TabG_12.CheckedChanged
        If Not Wait Then
            Dim tIndex As Integer = ConvertStrToInt(CType(sender, RadioButton).Tag.ToString)
            With Pages(tIndex)
                If .Checked Then
                    .FlatStyle = FlatStyle.Flat
                Else
                    .FlatStyle = FlatStyle.Standard
                End If
            End With
            ' The page is brought to the front on both the checked and the unchecked event, so
            ' nothing here hides the old page.
            Tab_Page(tIndex).BringToFront()
        End If

    End Sub

    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_1.MouseLeave, TabG_0.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
    End Sub

    Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_1.MouseMove, TabG_0.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The popup menu is attached on the press, so it can open for that same right click. It is
    ''' attached only when one of the first two outside panels is visible.
    ''' </summary>
    Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown, lblInside.MouseDown, lblOutside.MouseDown
        If Outsidepanel(0).Visible Or Outsidepanel(1).Visible Then
            If e.Button = MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = mnuPopupPanel
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the status bar text, the icon and the tooltip when the pointer leaves the design area
    ''' or one of its labels.
    ''' </summary>
    Private Sub pnlDesign_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDesign.MouseLeave, OutsidePanel_raceway.MouseLeave, lblOutside.MouseLeave, lblInside.MouseLeave, InsidePanel_raceway.MouseLeave, lblPanelType.MouseLeave, lblDoorSwing.MouseLeave
        Me.Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' The form cursor shows a "No" sign while the Ctrl key flag is set, and the normal cursor
    ''' otherwise.
    ''' </summary>
    Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseMove, OutsidePanel_raceway.MouseMove, lblInside.MouseMove, InsidePanel_raceway.MouseMove, lblPanelType.MouseMove, lblOutside.MouseMove, pnlRacewayCover.MouseMove
        If CtrL_Down Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If
        Status_Text_Icon("Right click for Options", Nothing)
    End Sub

    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        ' The hint is only shown while the name is under 20 characters; cboTypes_KeyDown shows the
        ' length warning at 20 or more.
        If cboTypes.Text.Length < 20 Then

            Status_Text_Icon("Click the combobox to change panel type name.", Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list each time it opens, then puts back the text that was typed or selected,
    ''' because clearing Items can change the displayed text.
    ''' </summary>
    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        Dim i As Integer
        Dim currentSelected As String
        currentSelected = cboTypes.Text
        cboTypes.Items.Clear()

        If OutsidePanel_0.Visible Then
            ' Character codes 65 to 90 are the letters A to Z, so a total height label of "152"
            ' gives the items "152A" through "152Z". When OutsidePanel_0 is hidden, the list stays
            ' empty.
            For i = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(i))
            Next

        End If
        cboTypes.Text = currentSelected

    End Sub

    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        ' Only shows a warning. The key is not suppressed and no spaces are stripped, so longer
        ' names can still be typed.
        If cboTypes.Text.Length >= 20 Then
            Status_Text_Icon("Panel Type name must have no space and no longer than 20 characters", Nothing)

        End If

    End Sub
    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
        ' strPanelTypeName tracks the combo text on every change, including the restore done in
        ' cboTypes_DropDown.
        strPanelTypeName = cboTypes.Text


    End Sub


    Private Sub txtPanelTypeDiscription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        ' The description is written straight into cPanel(0) on each keystroke, so there is no
        ' separate save step for it.
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
    End Sub

    Private Sub txtPanelTypeDescription_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
        SetToolTips(CType(sender, TextBox), txtPanelTypeDescription.Text, "", ToolTipIcon.None)

    End Sub

    Private Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.Leave
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)

    End Sub



    ''' <summary>
    ''' Builds tooltip text listing the option codes and descriptions, shows it on sender and
    ''' returns it. Top trim data comes from cPanel(0). Frame data reads its heading from
    ''' cPanel(index) but its option tables from cPanel(selectedPanelIndex). The loops walk each
    ''' G-table row from 1 to its counter, and inside it each level from 1 to that row's ON level.
    ''' </summary>
    Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, Optional ByVal Title As String = "", Optional ByVal isTopTrim As Boolean = False) As String

        Dim gCouter, ONCounter As Integer

        Dim strToolTipMessage As String = OptionsOnToolTip(1, "Option", "Description")
        ' OptionsOnToolTip is first called with the column headings, and the dashed line is
        ' appended under them as a separator.
        strToolTipMessage &= "-----------------------------------------------------"

        If isTopTrim Then
            ShowPanelColorOption = cPanel(0).TopTrimOption.PD & Chr(13) & Chr(13)
            ShowPanelColorOption &= strToolTipMessage & Chr(13)

            ' When the G-table counter is zero, the text stays as the heading and column header
            ' only.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then

                If cPanel(0).TopTrimON_Counter > 0 Then


                    For gCouter = 1 To cPanel(0).TopTrim_Gtable_Counter
                        For ONCounter = 1 To cPanel(0).TopTrimON_Level(gCouter)
                            ShowPanelColorOption &= OptionsOnToolTip(cPanel(0).TopTrimON_Counter, cPanel(0).TopTrimOption.ONs(gCouter, ONCounter), cPanel(0).TopTrimOption.ODs(gCouter, ONCounter))
                        Next
                    Next
                Else
                    ' When there are G-table entries but no ON entries, the text is emptied, so
                    ' SetToolTips gets an empty tooltip.
                    ShowPanelColorOption = ""
                End If

            Else
            End If
        Else

            ShowPanelColorOption = cPanel(index).sifData.PD & Chr(13) & Chr(13)
            ShowPanelColorOption &= strToolTipMessage & Chr(13)
            ' The frame branch has the same two counter rules as the top trim branch above.
            If cPanel(selectedPanelIndex).GTable_Counter > 0 Then

                If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then

                    For gCouter = 1 To cPanel(selectedPanelIndex).GTable_Counter
                        For ONCounter = 1 To cPanel(selectedPanelIndex).FrameON_Level(gCouter)
                            ShowPanelColorOption &= OptionsOnToolTip(cPanel(selectedPanelIndex).FrameON_Counter, cPanel(selectedPanelIndex).sifData.ONs(gCouter, ONCounter), cPanel(selectedPanelIndex).sifData.ODs(gCouter, ONCounter))
                        Next
                    Next
                Else
                    ShowPanelColorOption = ""
                End If

            Else
            End If

        End If
        ' The tooltip is set as a side effect, so callers such as picTopTrimOption_MouseMove may
        ' ignore the returned string.
        SetToolTips(CType(sender, Control), ShowPanelColorOption, Title, ToolTipIcon.Info)
        Status_Text_Icon("Right click for Options", Nothing)

    End Function

    Private Sub picStatusBarColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStatusBarColor.MouseMove
        SetToolTips(StatusBar, "Default Fabric Color", "", ToolTipIcon.None)

    End Sub

    Private Sub lblDoorSwing_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDoorSwing.Click
        ShowPanelOption(False)
    End Sub

    Private Sub lblDoorSwing_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDoorSwing.MouseMove

        Dim Swing As String = " - Click to change door swing option."

        If CtrL_Down Then
            Me.Cursor = Cursors.No
        Else
            Me.Cursor = Cursors.Default
        End If

        ' The swing hint is only shown for door panels; for other types the status bar is left
        ' unchanged.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
            If cPanel(0).DoorSwingRight Then
                Swing = "Door Swing - Right" & Swing
            Else
                Swing = "Door Swing - Left" & Swing
            End If
            Status_Text_Icon(Swing, Nothing)
        End If
    End Sub

    Private Sub lblTopCap_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseDown, picTopTrimOption.MouseDown
        ' Sets the shared TopTrimOption flag before any click handling, so a left click
        ' (ShowPanelOption) and the right-click popup menu both act on the top trim rather than
        ' the frame.
        TopTrimOption = True
        If e.Button = MouseButtons.Left Then
            ShowPanelOption(False)
        Else
            'set to local context menu
            lblTopTrim.ContextMenuStrip = mnuPopupPanel
            picTopTrimOption.ContextMenuStrip = mnuPopupPanel


        End If
    End Sub

    Private Sub lblTopCap_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTopTrim.MouseLeave, lblDoorSwing.MouseLeave, picTopTrimOption.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub lblTopCap_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseMove
        Dim msg As String = "  - Right click to change top trim type; left click for more options."
        ' The current top trim's name is put in front of the fixed hint, giving for example "<trim
        ' name>  - Right click to change top trim type; left click for more options."
        msg = ConvertTopTrim_STR(cPanel(0).TopTrim) & msg
        Status_Text_Icon(msg, Nothing)
    End Sub
    ''' <summary>
    ''' Draws the height ruler to the left of the panel drawing, a column about 2 to 34 pixels wide.
    ''' It draws tick lines at segment edges and labels inside each segment. The base panel gets
    ''' detailed segment labels by type and height, and panels 1 to 4 get one line and a label each.
    ''' </summary>
    Private Sub pnlDesign_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint
        Dim msg As String
        Dim grfx As Graphics
        Dim i As Integer
        Dim myBrush As Brush
        Dim myFont As Font
        Dim bluePen As New Pen(Color.DarkBlue, 1)
        msg = ""
        myBrush = Brushes.DarkBlue

        grfx = e.Graphics
        myFont = New Font("Arial", 6.75)


        ' The dashed maximum-height guide is only drawn outside preview mode. Its pen and font are
        ' freed at the end of the Using block.
        If Not Preview Then
            Using max As New Pen(Color.DeepSkyBlue, 1), maxFont As New Font("Arial", 8)
                max.DashStyle = DashStyle.Dash
                grfx.DrawLine(max, 0, 85, 400, 85)
                grfx.DrawString("Max Height", maxFont, Brushes.DeepSkyBlue, 280, 88)
            End Using
        End If

        If Outsidepanel(0).Visible Then
            Dim H, h0, h1 As Integer
            Dim cp1, cp2 As LineCap

            ' h1 is the y position of the boundary above the base section, in pnlDesign
            ' coordinates, and h0 is 18 pixels lower. Standard panels use h0 as their divider, and
            ' other types use h1.
            h1 = OutsidePanel_0.Bottom - 78 - pnlTopTrim.Height + pnlType.Top - 1
            h0 = h1 + 18

            cp1 = LineCap.ArrowAnchor
            cp2 = LineCap.NoAnchor


            H = Outsidepanel(0).Top + pnlType.Top
            ' H is the top edge of the base panel on pnlDesign, and i is the bottom edge of its
            ' raceway. For example, if Top is 20, pnlType.Top is 10, the height is 150 and the
            ' raceway is 12, then H is 30 and i is 191.
            i = H + Outsidepanel(0).Height + OutsidePanel_raceway.Height - 1


            If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then

                ' msg is still empty here, so door panels get only their two tick lines: one at
                ' the top and one 12 pixels above the raceway bottom.
                grfx.DrawString(msg, myFont, myBrush, 1, H + CInt(Outsidepanel(0).Height / 2 - 5))
                grfx.DrawLine(bluePen, 2, i - 12, 34, i - 12)
                grfx.DrawLine(bluePen, 2, H, 34, H)

            ElseIf Outsidepanel(0).Visible Then
                grfx.DrawLine(bluePen, 2, i, 34, i)
                grfx.DrawLine(bluePen, 2, H, 34, H)
                ' Any type other than standard gets an "AD" label and a divider 18 pixels below
                ' h1.
                If cPanel(0).Type <> cGaldaLinPanel.PanelTypes.Standard_Panel Then
                    msg = "AD"

                    grfx.DrawString(msg, myFont, myBrush, 6, h1 + 5)
                    grfx.DrawLine(bluePen, 2, h1 + 18, 34, h1 + 18)
                End If

                msg = "Base"
                grfx.DrawString(msg, myFont, myBrush, 6, h1 + 42)


                If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                    If cPanel(0).pHeight <> cGaldaLinPanel.PanelHeights.PH_91 Then

                        ' Power panels at PH_91 get no middle segment. Each other height maps to
                        ' the label text shown for its segment.
                        Select Case cPanel(0).pHeight
                            Case cGaldaLinPanel.PanelHeights.PH_107 : msg = "15cm"
                            Case cGaldaLinPanel.PanelHeights.PH_130 : msg = "38cm"
                            Case cGaldaLinPanel.PanelHeights.PH_152 : msg = "61cm "
                            Case cGaldaLinPanel.PanelHeights.PH_168 : msg = "76cm"
                            Case cGaldaLinPanel.PanelHeights.PH_183 : msg = "91cm"
                            Case cGaldaLinPanel.PanelHeights.PH_206 : msg = "114cm"
                        End Select
                        grfx.DrawLine(bluePen, 2, h1, 34, h1)

                        ' The label is centred in the segment between H and h1. For example, with
                        ' H at 30 and h1 at 110, it is drawn at 30 + 40 - 4 = 66.
                        grfx.DrawString(msg, myFont, myBrush, 6, H + CInt(((h1 - H) / 2) - 4))

                    End If
                ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then

                    Select Case cPanel(0).pHeight
                        Case cGaldaLinPanel.PanelHeights.PH_91 : msg = "16cm"
                        Case cGaldaLinPanel.PanelHeights.PH_107 : msg = "30cm"
                        Case cGaldaLinPanel.PanelHeights.PH_130 : msg = "53cm"
                        Case cGaldaLinPanel.PanelHeights.PH_152 : msg = "79cm "
                        Case cGaldaLinPanel.PanelHeights.PH_168 : msg = "94cm"
                        Case cGaldaLinPanel.PanelHeights.PH_183 : msg = "107cm"
                        Case cGaldaLinPanel.PanelHeights.PH_206 : msg = "130cm"
                    End Select
                    ' Standard panels divide at h0 instead of h1 and centre their label the same
                    ' way, between H and h0.
                    grfx.DrawLine(bluePen, 2, h0, 34, h0)
                    grfx.DrawString(msg, myFont, myBrush, 6, H + CInt(((h0 - H) / 2) - 4))
                ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130 Then
                    msg = "38cm"
                    grfx.DrawLine(bluePen, 2, h1, 34, h1)
                    grfx.DrawString(msg, myFont, myBrush, 6, H + 19)
                ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168 Then
                    msg = "38cm"
                    grfx.DrawLine(bluePen, 2, h1, 34, h1)
                    grfx.DrawString(msg, myFont, myBrush, 6, H + 19)
                    grfx.DrawLine(bluePen, 2, H + 45, 34, H + 45)
                    grfx.DrawString(msg, myFont, myBrush, 6, H + 63)
                ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206 Then
                    msg = "38cm"
                    grfx.DrawString(msg, myFont, myBrush, 6, H + 19)
                    grfx.DrawLine(bluePen, 2, H + 45, 34, H + 45)
                    grfx.DrawLine(bluePen, 2, h1, 34, h1)
                    grfx.DrawString(msg, myFont, myBrush, 6, H + 64)
                    grfx.DrawLine(bluePen, 2, H + 90, 34, H + 90)
                    grfx.DrawString(msg, myFont, myBrush, 6, H + 109)
                End If
            End If
        End If

        ' With no base type chosen, a bottom line is drawn under panel 1 instead.
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None And cPanel(1).Visible Then
            grfx.DrawLine(bluePen, 2, Outsidepanel(1).Top + pnlType.Top + Outsidepanel(1).Height, 34, Outsidepanel(1).Top + pnlType.Top + Outsidepanel(1).Height)

        End If

        ' Outsidepanel and cPanel are indexed together. Each visible extra panel from 1 to 4 gets
        ' a top tick line and its height label centred in its own area.
        For i = 1 To 4
            If Outsidepanel(i).Visible Then

                Dim extraH As Integer = Outsidepanel(i).Top + pnlType.Top
                msg = ConvertPanelHeight_PH_STR(cPanel(i).pHeight) & "cm"

                grfx.DrawLine(bluePen, 2, extraH, 34, extraH)
                grfx.DrawString(msg, myFont, myBrush, 6, extraH + CInt(Outsidepanel(i).Height / 2 - 4))

            End If
        Next

        ' The pen and font created for this paint are freed here. The brush comes from the shared
        ' Brushes set and is not disposed.
        bluePen.Dispose()
        myFont.Dispose()
    End Sub

    Private Sub picTopTrimOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseMove
        ' Shows the top trim option tooltip only when ON entries exist. Otherwise it clears the
        ' tooltip and asks the user to finish the options.
        If cPanel(0).TopTrimON_Counter > 0 Then
            ShowPanelColorOption(0, sender, lblTopTrim.Text, True)
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
            SetToolTips(CType(sender, Control), String.Empty, String.Empty, ToolTipIcon.None)
        End If

    End Sub

    ''' <summary>
    ''' Reads column 1 (add-on name) and column 2 (trimmed code) of row r in PanelAddOnData. It adds
    ''' an add-on to cPanel(0), updates the form through AddOn_Added, and sets bool15cmAdded, which
    ''' Ex_AddFrame_MouseMove reads later.
    ''' </summary>
    Private Sub ImportingAddOnFrame(ByVal r As Integer)
        Dim adOn As String = PanelAddOnData(1, r)
        Dim adOnCode As String = Trim(PanelAddOnData(2, r))


        ' A Nothing name skips the whole row, so bool15cmAdded keeps its previous value.
        If adOn IsNot Nothing Then

            ' InStr returns a position starting at 1 when the text is found, so any name
            ' containing "MPX" adds an add-on. Code "15" uses PH_38 with AddOn_Added(1), and every
            ' other code uses PH_15 with AddOn_Added(0).
            If InStr(adOn, "MPX") > 0 Then

                If adOnCode = "15" Then
                    cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_38, cGaldaLinPanel.PanelTypes.AddOn)
                    AddOn_Added(1)
                Else
                    cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_15, cGaldaLinPanel.PanelTypes.AddOn)
                    AddOn_Added(0)
                End If

            End If

            ' The code is compared as trimmed text, not as a number, so both "06" and "6" are
            ' listed. This test runs for every non-Nothing row, including ones without "MPX".
            If adOnCode = "06" Or adOnCode = "6" Then
                bool15cmAdded = True
            Else
                bool15cmAdded = False
            End If
        End If
    End Sub


End Class
