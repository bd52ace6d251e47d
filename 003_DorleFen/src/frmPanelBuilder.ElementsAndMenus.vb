' Turns user input on the panel builder form into tile operations. Left-clicks on the palette
' picture boxes are converted into a tile type, style and pattern, and handed to newTile_MouseDown
' together with the number in the control's Tag. While a drag is under way, mouse moves and
' releases over those controls are passed on to TileMouseMove and TileMouseUp for the tile held in
' IntcurrentTile. The menu and context-menu handlers flip view flags, persist an option to the INI
' file, open PTY files, remove add-ons, clear tiles and copy colours. They share form-level state
' such as Dragging, runcatalog, IntcurrentTile, cPanel(0), the cTile array and boolAlwaysOnTop.
Option Strict Off
Option Explicit On

Imports DorleFen.mComm
Imports DorleFen.mDeclare
Imports DorleFen.mTileInfo


Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
 #Region "200 ADDITIONAL CODE"
#Region "202 TAB SPECIFIC"
	''' <summary>
	''' Ends a drag of a placed tile. It calls TileMouseUp with True, whereas the palette release
	''' handler below passes False.
	''' </summary>
	Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		
		' sender is typed Object, so .Index is bound at run time, which Option Strict Off permits.
		' A sender with no Index member raises an error here, before the Dragging check runs.
		Dim Index As Short = sender.Index

		' If Ctrl is held, the release is ignored and Dragging stays True, so the drag state
		' survives this release.
		If Dragging And Not CtrL_Down Then
			' TileMouseUp runs while Dragging is still True. The flag is cleared only after
			' TileMouseUp returns.
			TileMouseUp(Index, True)
			Dragging = False
		End If
	End Sub
#Region "PANELS"
	''' <summary>
	''' Handles only Ex_Painted14. It follows the same path as the other painted swatches but sends
	''' TileTypes.Painted_Base instead of TileTypes.Painted.
	''' </summary>
	Private Sub Ex_Painted_Base_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Painted14.MouseDown
		' Right and middle clicks are ignored, and so is every click while runcatalog is True.
		' Every palette MouseDown handler below uses this same guard.
		If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
			' Tag must hold a value, because Tag.ToString on Nothing throws before the guard has
			' any effect. The number that ConvertStrToInt returns is passed through unchanged as
			' the first argument of newTile_MouseDown.
			newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.Painted_Base, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
		End If
	End Sub
	''' <summary>
	''' Shared by the thirteen swatches Ex_Painted1 through Ex_Painted13. Every style, glazing,
	''' pattern, finish and whiteboard argument is None, so only the type and the Tag number tell
	''' one swatch from another.
	''' </summary>
	Private Sub Ex_Painted_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Painted1.MouseDown, Ex_Painted2.MouseDown, Ex_Painted3.MouseDown, Ex_Painted4.MouseDown, Ex_Painted5.MouseDown, Ex_Painted6.MouseDown, Ex_Painted7.MouseDown, Ex_Painted8.MouseDown, Ex_Painted9.MouseDown, Ex_Painted10.MouseDown, Ex_Painted11.MouseDown, Ex_Painted12.MouseDown, Ex_Painted13.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.Painted, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
        End If
	End Sub
#End Region
#Region "ACOUSTIC"
	''' <summary>
	''' Acoustic swatches 1 to 13 go here. Ex_Acoustic14 has its own handler so that it can send
	''' Acoustic_Base.
	''' </summary>
	Private Sub Ex_Acoustic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic1.MouseDown, Ex_Acoustic2.MouseDown, Ex_Acoustic3.MouseDown, Ex_Acoustic4.MouseDown, Ex_Acoustic5.MouseDown, Ex_Acoustic6.MouseDown, Ex_Acoustic7.MouseDown, Ex_Acoustic8.MouseDown, Ex_Acoustic9.MouseDown, Ex_Acoustic10.MouseDown, Ex_Acoustic11.MouseDown, Ex_Acoustic12.MouseDown, Ex_Acoustic13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.Acoustic, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
        End If
    End Sub
    ''' <summary>
    ''' Handles the single Ex_Acoustic14 control and sends TileTypes.Acoustic_Base. The remaining
    ''' arguments match the plain acoustic handler.
    ''' </summary>
    Private Sub Ex_Acoustic_Base_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic14.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.Acoustic_Base, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
        End If
    End Sub
#End Region
#Region "TACKABLE"
	''' <summary>
	''' Covers Ex_Tackable2 to Ex_Tackable13 only.
	''' </summary>
	Private Sub Ex_Tackable_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable2.MouseDown, Ex_Tackable3.MouseDown, Ex_Tackable4.MouseDown, Ex_Tackable5.MouseDown, Ex_Tackable6.MouseDown, Ex_Tackable7.MouseDown, Ex_Tackable8.MouseDown, Ex_Tackable9.MouseDown, Ex_Tackable10.MouseDown, Ex_Tackable11.MouseDown, Ex_Tackable12.MouseDown, Ex_Tackable13.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
			' Unlike most handlers here, the Tag object goes to ConvertStrToInt without .ToString.
			' It is converted implicitly, which relies on Option Strict Off.
			newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag)), e, GaldaLinPAD.TileTypes.Tackable, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
		End If
	End Sub
#End Region
#Region "GLAZED"
	''' <summary>
	''' DirectCast to PictureBox means any sender that is not a PictureBox throws
	''' InvalidCastException. The late-bound handlers above accept any control that has a Tag.
	''' </summary>
	Private Sub Glazed_Centered_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed_Centered4.MouseDown, Ex_Glazed_Centered5.MouseDown, Ex_Glazed_Centered6.MouseDown, Ex_Glazed_Centered7.MouseDown, Ex_Glazed_Centered8.MouseDown, Ex_Glazed_Centered9.MouseDown, Ex_Glazed_Centered10.MouseDown, Ex_Glazed_Centered11.MouseDown, Ex_Glazed_Centered12.MouseDown, Ex_Glazed_Centered13.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
		    newTile_MouseDown(CInt(ConvertStrToInt(DirectCast(sender, System.Windows.Forms.PictureBox).Tag.ToString)), e, GaldaLinPAD.TileTypes.Glazed_Centered, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
        End If
	End Sub
    ''' <summary>
    ''' Handles only Ex_Glazed_Double4 and sends TileTypes.Glazed_Double.
    ''' </summary>
    Private Sub Glazed_Double_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed_Double4.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
		    newTile_MouseDown(CInt(ConvertStrToInt(DirectCast(sender, System.Windows.Forms.PictureBox).Tag.ToString)), e, GaldaLinPAD.TileTypes.Glazed_Double, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
		End If
	End Sub
	''' <summary>
	''' Ex_Open creates a Pass_Through tile. Like the other plain handlers, it passes every style
	''' and pattern argument as None.
	''' </summary>
	Private Sub Ex_Open_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
		    newTile_MouseDown(CInt(ConvertStrToInt(DirectCast(sender, System.Windows.Forms.PictureBox).Tag.ToString)), e, GaldaLinPAD.TileTypes.Pass_Through, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
		End If
	End Sub
	''' <summary>
	''' Reads the glazing style and the pattern from the control's name, not from its Tag. The Tag
	''' still supplies the number passed to newTile_MouseDown.
	''' </summary>
	Private Sub Glazed_Arch_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed_AS_L.MouseDown, Ex_Glazed_AS_D.MouseDown, Ex_Glazed_AS_C.MouseDown, Ex_Glazed_AD_L.MouseDown, Ex_Glazed_AD_D.MouseDown, Ex_Glazed_AD_C.MouseDown
		Dim Style As String
		Dim Tag As Integer
		If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
			' Characters 10 to 13 of the name are taken. For "Ex_Glazed_AS_L", index 10 is 'A', so
			' Style = "AS_L". Renaming a control changes this key, and a name shorter than 14
			' characters throws ArgumentOutOfRangeException.
			Style = DirectCast(sender, System.Windows.Forms.PictureBox).Name.Substring(10,4).ToString
            Tag = CInt(ConvertStrToInt(DirectCast(sender, System.Windows.Forms.PictureBox).Tag.ToString))
			' The second letter picks the glazing style (S or D). The last letter picks the
			' pattern: L gives Louvered, D gives Dot_Solo and C gives Circle. A key that matches
			' no Case creates no tile.
			Select Case Style
				Case "AS_L"
					newTile_MouseDown(Tag, e, GaldaLinPAD.TileTypes.Architectural_Glazed, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.S, GaldaLinPAD.TilePatterns.Louvered, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
				Case "AS_D"
					newTile_MouseDown(Tag, e, GaldaLinPAD.TileTypes.Architectural_Glazed, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.S, GaldaLinPAD.TilePatterns.Dot_Solo, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
				Case "AS_C"
					newTile_MouseDown(Tag, e, GaldaLinPAD.TileTypes.Architectural_Glazed, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.S, GaldaLinPAD.TilePatterns.Circle, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
					
				Case "AD_L"
					newTile_MouseDown(Tag, e, GaldaLinPAD.TileTypes.Architectural_Glazed, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.D, GaldaLinPAD.TilePatterns.Louvered, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
				Case "AD_C"
					newTile_MouseDown(Tag, e, GaldaLinPAD.TileTypes.Architectural_Glazed, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.D, GaldaLinPAD.TilePatterns.Circle, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
				Case "AD_D"
					newTile_MouseDown(Tag, e, GaldaLinPAD.TileTypes.Architectural_Glazed, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.D, GaldaLinPAD.TilePatterns.Dot_Solo, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
			End Select
		End If
	End Sub
#End Region
#Region "ACCESSORIES"
    ''' <summary>
    ''' Only the even-numbered accessory controls 2, 4, 6 and 8 are wired here. All of them create
    ''' an Accessory tile carrying their own Tag number.
    ''' </summary>
    Private Sub Ex_Accessory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Accessory2.MouseDown, Ex_Accessory4.MouseDown, Ex_Accessory6.MouseDown, Ex_Accessory8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.Accessory, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
        End If
    End Sub
    ''' <summary>
    ''' The tile type is chosen from the Tag value, not from which control was clicked.
    ''' </summary>
    Private Sub Ex_Grill_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Grill4.MouseDown, Ex_Grill14.MouseDown
        Dim Tag As Integer
        ' The Tag is converted before the button and catalog checks, so a bad Tag can fail even on
        ' a right-click.
        Tag = CInt(ConvertStrToInt(sender.Tag.ToString))
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' Only Tags 14 (Grill_Base) and 4 (Grill) produce a tile. Any other Tag value does
            ' nothing.
            Select Case Tag
                Case 14
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Grill_Base, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case 4
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Grill, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    Private Sub Ex_Whiteboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Whiteboard3.MouseDown, Ex_Whiteboard4.MouseDown, Ex_Whiteboard5.MouseDown, Ex_Whiteboard6.MouseDown, Ex_Whiteboard7.MouseDown, Ex_Whiteboard8.MouseDown, Ex_Whiteboard9.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.Whiteboard, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
        End If
    End Sub
    ''' <summary>
    ''' A Tag of 14 selects Veneer_Base, and any other value falls to Case Else and becomes plain
    ''' Veneer. For example, a Tag converting to 7 creates a Veneer tile with number 7.
    ''' </summary>
    Private Sub Ex_Veneer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_veneer1.MouseDown, Ex_veneer2.MouseDown, Ex_veneer3.MouseDown, Ex_veneer4.MouseDown, Ex_veneer5.MouseDown, Ex_veneer6.MouseDown, Ex_veneer7.MouseDown, Ex_veneer8.MouseDown, Ex_veneer9.MouseDown, Ex_veneer10.MouseDown, Ex_veneer11.MouseDown, Ex_veneer12.MouseDown, Ex_veneer13.MouseDown, Ex_veneerBase14.MouseDown
        Dim Tag As Integer
        Tag = CInt(ConvertStrToInt(sender.Tag.ToString))
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Select Case Tag
                Case 14
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Veneer_Base, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case Else
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Veneer, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same split as the veneer handler: Tag 14 gives Laminate_Base and every other value gives
    ''' Laminate.
    ''' </summary>
    Private Sub Ex_Laminate_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate1.MouseDown, Ex_Laminate2.MouseDown, Ex_Laminate3.MouseDown, Ex_Laminate4.MouseDown, Ex_Laminate5.MouseDown, Ex_Laminate6.MouseDown, Ex_Laminate7.MouseDown, Ex_Laminate8.MouseDown, Ex_Laminate9.MouseDown, Ex_Laminate10.MouseDown, Ex_Laminate11.MouseDown, Ex_Laminate12.MouseDown, Ex_Laminate13.MouseDown, Ex_Laminate14.MouseDown
        Dim Tag As Integer
        Tag = CInt(ConvertStrToInt(sender.Tag.ToString))

        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Select Case Tag
                Case 14
                    ' The Tag is converted a second time here instead of reusing Tag, but both
                    ' conversions yield the same number for the same control.
                    newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.Laminate_Base, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case Else
                    newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.Laminate, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
#End Region
#Region "ARCHITECTURAL"
    ''' <summary>
    ''' Takes both the architectural style and the pattern from a two-letter suffix of the control
    ''' name.
    ''' </summary>
    Private Sub Ex_Architectural_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchitecturalB_PC.MouseDown, Ex_Architecturalb_EC.MouseDown, Ex_ArchitecturalB_PD.MouseDown, Ex_ArchitecturalB_ED.MouseDown, Ex_Architectural4_PC.MouseDown, Ex_Architectural4_EC.MouseDown, Ex_Architectural4_PD.MouseDown, Ex_Architectural4_ED.MouseDown
        Dim Style As String
        Dim Tag As Integer
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' Characters 18 and 19 are read. For "Ex_ArchitecturalB_PC", index 18 is 'P', giving
            ' "PC". The B or 4 at index 16 is not read, and the lowercase b in
            ' Ex_Architecturalb_EC does not matter because only positions are used.
            Style = sender.Name.Substring(18, 2).ToString
            Tag = CInt(ConvertStrToInt(sender.Tag))
            ' The first letter picks TileArchitecturalStyles P or E. The second picks Circle (C)
            ' or Dot_Solo (D). An unmatched suffix creates nothing.
            Select Case Style
                Case "PC"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileArchitecturalStyles.P, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.Circle, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case "EC"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileArchitecturalStyles.E, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.Circle, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case "PD"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileArchitecturalStyles.P, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.Dot_Solo, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case "ED"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileArchitecturalStyles.E, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.Dot_Solo, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Maps access-door controls to three tile types using two characters taken at index 15 of the
    ''' name.
    ''' </summary>
    Private Sub Ex_AccessDoor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor_ADH.MouseDown, Ex_AccessDoor__AD.MouseDown, Ex_AccessDoor_APC.MouseDown, Ex_AccessDoor_AEC.MouseDown, Ex_AccessDoor_APD.MouseDown, Ex_AccessDoor_AED.MouseDown
        Dim Style As String
        Dim Tag As Integer
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' For "Ex_AccessDoor_APC", characters 15 and 16 are "PC". For "Ex_AccessDoor_ADH" they
            ' are "DH". In "Ex_AccessDoor__AD" the doubled underscore moves "AD" onto index 15, so
            ' that control also yields a key that matches a Case.
            Style = sender.Name.Substring(15, 2).ToString
            Tag = CInt(ConvertStrToInt(sender.Tag))
            ' E/P combined with D/C gives an Architectural_Access_Door with that style and
            ' pattern. "AD" gives a plain Access_Door and "DH" gives a Split_Access_Door, both
            ' with every style argument None.
            Select Case Style
                Case "ED"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Architectural_Access_Door, GaldaLinPAD.TileArchitecturalStyles.E, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.Dot_Solo, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case "EC"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Architectural_Access_Door, GaldaLinPAD.TileArchitecturalStyles.E, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.Circle, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case "PD"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Architectural_Access_Door, GaldaLinPAD.TileArchitecturalStyles.P, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.Dot_Solo, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case "PC"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Architectural_Access_Door, GaldaLinPAD.TileArchitecturalStyles.P, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.Circle, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case "AD"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Access_Door, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
                Case "DH"
                    newTile_MouseDown(CInt(Tag), e, GaldaLinPAD.TileTypes.Split_Access_Door, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Single cable-module control. It follows the plain pattern with TileTypes.CableModule.
    ''' </summary>
    Private Sub Ex_CableModule_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_CableModule.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CInt(ConvertStrToInt(sender.Tag.ToString)), e, GaldaLinPAD.TileTypes.CableModule, GaldaLinPAD.TileArchitecturalStyles.None, GaldaLinPAD.TileGlazingStyles.None, GaldaLinPAD.TilePatterns.None, GaldaLinPAD.TileFinishStyles.None, GaldaLinPAD.WhiteBoardOptions.None)
        End If
    End Sub
#End Region

#End Region

#Region "NEW PANEL CODE"
    ''' <summary>
    ''' When the pointer leaves any palette control, the cursor goes back to the default. This
    ''' undoes the custom cursor set by the MouseMove handler below.
    ''' </summary>
    Private Sub Ex_Element_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Glazed_Centered7.MouseLeave, Ex_Glazed_Centered4.MouseLeave, Ex_Glazed_Centered6.MouseLeave, Ex_Glazed_Centered9.MouseLeave, Ex_Glazed_Centered5.MouseLeave, Ex_Glazed_Centered11.MouseLeave, Ex_Glazed_Centered8.MouseLeave, Ex_Glazed_Centered10.MouseLeave, Ex_Glazed_Centered13.MouseLeave, Ex_Glazed_Centered12.MouseLeave, Ex_Glazed_Double4.MouseLeave, Ex_Glazed_AS_D.MouseLeave, Ex_Glazed_AS_C.MouseLeave, Ex_Glazed_AS_L.MouseLeave, Ex_Glazed_AD_D.MouseLeave, Ex_Glazed_AD_C.MouseLeave, Ex_Glazed_AD_L.MouseLeave, Ex_Open.MouseLeave, Ex_AccessDoor_ADH.MouseLeave, Ex_AccessDoor__AD.MouseLeave, Ex_AccessDoor_APC.MouseLeave, Ex_AccessDoor_AEC.MouseLeave, Ex_AccessDoor_APD.MouseLeave, Ex_AccessDoor_AED.MouseLeave, Ex_CableModule.MouseLeave, Ex_Laminate13.MouseLeave, Ex_Laminate12.MouseLeave, Ex_Laminate11.MouseLeave, Ex_Laminate10.MouseLeave, Ex_Laminate9.MouseLeave, Ex_Laminate8.MouseLeave, Ex_Laminate7.MouseLeave, Ex_Laminate6.MouseLeave, Ex_Laminate5.MouseLeave, Ex_Laminate4.MouseLeave, Ex_Laminate3.MouseLeave, Ex_Laminate2.MouseLeave, Ex_Laminate1.MouseLeave, Ex_Laminate14.MouseLeave, Ex_Tackable13.MouseLeave, Ex_Tackable12.MouseLeave, Ex_Tackable11.MouseLeave, Ex_Tackable10.MouseLeave, Ex_Tackable9.MouseLeave, Ex_Tackable8.MouseLeave, Ex_Tackable7.MouseLeave, Ex_Tackable6.MouseLeave, Ex_Tackable5.MouseLeave, Ex_Tackable4.MouseLeave, Ex_Tackable3.MouseLeave, Ex_Tackable2.MouseLeave, Ex_Accessory8.MouseLeave, Ex_Accessory6.MouseLeave, Ex_Accessory4.MouseLeave, Ex_Accessory2.MouseLeave, Ex_Grill14.MouseLeave, Ex_Grill4.MouseLeave, Ex_Painted13.MouseLeave, Ex_Painted12.MouseLeave, Ex_Painted11.MouseLeave, Ex_Painted10.MouseLeave, Ex_Painted9.MouseLeave, Ex_Painted8.MouseLeave, Ex_Painted7.MouseLeave, Ex_Painted6.MouseLeave, Ex_Painted5.MouseLeave, Ex_Painted4.MouseLeave, Ex_Painted3.MouseLeave, Ex_Painted2.MouseLeave, Ex_Painted1.MouseLeave, Ex_Painted14.MouseLeave, Ex_veneer13.MouseLeave, Ex_veneer12.MouseLeave, Ex_veneer11.MouseLeave, Ex_veneer10.MouseLeave, Ex_veneer9.MouseLeave, Ex_veneer8.MouseLeave, Ex_veneer7.MouseLeave, Ex_veneer6.MouseLeave, Ex_veneer5.MouseLeave, Ex_veneer4.MouseLeave, Ex_veneer3.MouseLeave, Ex_veneer2.MouseLeave, Ex_veneer1.MouseLeave, Ex_veneerBase14.MouseLeave, Ex_Whiteboard9.MouseLeave, Ex_Whiteboard8.MouseLeave, Ex_Whiteboard7.MouseLeave, Ex_Whiteboard6.MouseLeave, Ex_Whiteboard5.MouseLeave, Ex_Whiteboard4.MouseLeave, Ex_Whiteboard3.MouseLeave, Ex_Acoustic1.MouseLeave, Ex_Acoustic13.MouseLeave, Ex_Acoustic12.MouseLeave, Ex_Acoustic11.MouseLeave, Ex_Acoustic10.MouseLeave, Ex_Acoustic9.MouseLeave, Ex_Acoustic8.MouseLeave, Ex_Acoustic7.MouseLeave, Ex_Acoustic6.MouseLeave, Ex_Acoustic5.MouseLeave, Ex_Acoustic4.MouseLeave, Ex_Acoustic3.MouseLeave, Ex_Acoustic2.MouseLeave, Ex_Architecturalb_EC.MouseLeave, Ex_ArchitecturalB_ED.MouseLeave, Ex_Architectural4_EC.MouseLeave, Ex_Architectural4_ED.MouseLeave, Ex_ArchitecturalB_PC.MouseLeave, Ex_ArchitecturalB_PD.MouseLeave, Ex_Architectural4_PC.MouseLeave, Ex_Architectural4_PD.MouseLeave, Ex_Acoustic14.MouseLeave
		Me.Cursor = Cursors.Default
	End Sub
	''' <summary>
	''' While the button is held, Windows Forms captures the mouse to the control that was pressed,
	''' so drag moves arrive here rather than on the panel.
	''' </summary>
	Private Sub Ex_Element_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed_Centered7.MouseMove, Ex_Glazed_Centered4.MouseMove, Ex_Glazed_Centered6.MouseMove, Ex_Glazed_Centered9.MouseMove, Ex_Glazed_Centered5.MouseMove, Ex_Glazed_Centered11.MouseMove, Ex_Glazed_Centered8.MouseMove, Ex_Glazed_Centered10.MouseMove, Ex_Glazed_Centered13.MouseMove, Ex_Glazed_Centered12.MouseMove, Ex_Glazed_Double4.MouseMove, Ex_Glazed_AS_D.MouseMove, Ex_Glazed_AS_C.MouseMove, Ex_Glazed_AS_L.MouseMove, Ex_Glazed_AD_D.MouseMove, Ex_Glazed_AD_C.MouseMove, Ex_Glazed_AD_L.MouseMove, Ex_Open.MouseMove, Ex_AccessDoor_ADH.MouseMove, Ex_AccessDoor__AD.MouseMove, Ex_AccessDoor_APC.MouseMove, Ex_AccessDoor_AEC.MouseMove, Ex_AccessDoor_APD.MouseMove, Ex_AccessDoor_AED.MouseMove, Ex_CableModule.MouseMove, Ex_Laminate13.MouseMove, Ex_Laminate12.MouseMove, Ex_Laminate11.MouseMove, Ex_Laminate10.MouseMove, Ex_Laminate9.MouseMove, Ex_Laminate8.MouseMove, Ex_Laminate7.MouseMove, Ex_Laminate6.MouseMove, Ex_Laminate5.MouseMove, Ex_Laminate4.MouseMove, Ex_Laminate3.MouseMove, Ex_Laminate2.MouseMove, Ex_Laminate1.MouseMove, Ex_Laminate14.MouseMove, Ex_Tackable13.MouseMove, Ex_Tackable12.MouseMove, Ex_Tackable11.MouseMove, Ex_Tackable10.MouseMove, Ex_Tackable9.MouseMove, Ex_Tackable8.MouseMove, Ex_Tackable7.MouseMove, Ex_Tackable6.MouseMove, Ex_Tackable5.MouseMove, Ex_Tackable4.MouseMove, Ex_Tackable3.MouseMove, Ex_Tackable2.MouseMove, Ex_Accessory8.MouseMove, Ex_Accessory6.MouseMove, Ex_Accessory4.MouseMove, Ex_Accessory2.MouseMove, Ex_Grill14.MouseMove, Ex_Grill4.MouseMove, Ex_Painted13.MouseMove, Ex_Painted12.MouseMove, Ex_Painted11.MouseMove, Ex_Painted10.MouseMove, Ex_Painted9.MouseMove, Ex_Painted8.MouseMove, Ex_Painted7.MouseMove, Ex_Painted6.MouseMove, Ex_Painted5.MouseMove, Ex_Painted4.MouseMove, Ex_Painted3.MouseMove, Ex_Painted2.MouseMove, Ex_Painted1.MouseMove, Ex_Painted14.MouseMove, Ex_veneer13.MouseMove, Ex_veneer12.MouseMove, Ex_veneer11.MouseMove, Ex_veneer10.MouseMove, Ex_veneer9.MouseMove, Ex_veneer8.MouseMove, Ex_veneer7.MouseMove, Ex_veneer6.MouseMove, Ex_veneer5.MouseMove, Ex_veneer4.MouseMove, Ex_veneer3.MouseMove, Ex_veneer2.MouseMove, Ex_veneer1.MouseMove, Ex_veneerBase14.MouseMove, Ex_Whiteboard9.MouseMove, Ex_Whiteboard8.MouseMove, Ex_Whiteboard7.MouseMove, Ex_Whiteboard6.MouseMove, Ex_Whiteboard5.MouseMove, Ex_Whiteboard4.MouseMove, Ex_Whiteboard3.MouseMove, Ex_Acoustic1.MouseMove, Ex_Acoustic13.MouseMove, Ex_Acoustic12.MouseMove, Ex_Acoustic11.MouseMove, Ex_Acoustic10.MouseMove, Ex_Acoustic9.MouseMove, Ex_Acoustic8.MouseMove, Ex_Acoustic7.MouseMove, Ex_Acoustic6.MouseMove, Ex_Acoustic5.MouseMove, Ex_Acoustic4.MouseMove, Ex_Acoustic3.MouseMove, Ex_Acoustic2.MouseMove, Ex_Architecturalb_EC.MouseMove, Ex_ArchitecturalB_ED.MouseMove, Ex_Architectural4_EC.MouseMove, Ex_Architectural4_ED.MouseMove, Ex_ArchitecturalB_PC.MouseMove, Ex_ArchitecturalB_PD.MouseMove, Ex_Architectural4_PC.MouseMove, Ex_Architectural4_PD.MouseMove, Ex_Acoustic14.MouseMove
        If Dragging Then
            ' The drag acts on IntcurrentTile, not on the palette control under the pointer. The
            ' sender and its Tag are not used in this handler.
            TileMouseMove(IntcurrentTile)
        ElseIf runcatalog = True Then
            ' In catalog mode the cursor stays at the default, matching the MouseDown handlers,
            ' which ignore clicks while runcatalog is True.
            Me.Cursor = Cursors.Default
        Else
            ' Outside catalog mode and when no drag is under way, hovering shows custom cursor 1
            ' from cCursors to mark the control as draggable.
            Me.Cursor = cCursors.customCursors(1)
        End If
    End Sub
	''' <summary>
	''' Receives the release that ends a drag begun on a palette control, since mouse capture routes
	''' it back to that control.
	''' </summary>
	Private Sub Ex_Element_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed_Centered7.MouseUp, Ex_Glazed_Centered4.MouseUp, Ex_Glazed_Centered6.MouseUp, Ex_Glazed_Centered9.MouseUp, Ex_Glazed_Centered5.MouseUp, Ex_Glazed_Centered11.MouseUp, Ex_Glazed_Centered8.MouseUp, Ex_Glazed_Centered10.MouseUp, Ex_Glazed_Centered13.MouseUp, Ex_Glazed_Centered12.MouseUp, Ex_Glazed_Double4.MouseUp, Ex_Glazed_AS_D.MouseUp, Ex_Glazed_AS_C.MouseUp, Ex_Glazed_AS_L.MouseUp, Ex_Glazed_AD_D.MouseUp, Ex_Glazed_AD_C.MouseUp, Ex_Glazed_AD_L.MouseUp, Ex_Open.MouseUp, Ex_AccessDoor_ADH.MouseUp, Ex_AccessDoor__AD.MouseUp, Ex_AccessDoor_APC.MouseUp, Ex_AccessDoor_AEC.MouseUp, Ex_AccessDoor_APD.MouseUp, Ex_AccessDoor_AED.MouseUp, Ex_CableModule.MouseUp, Ex_Laminate13.MouseUp, Ex_Laminate12.MouseUp, Ex_Laminate11.MouseUp, Ex_Laminate10.MouseUp, Ex_Laminate9.MouseUp, Ex_Laminate8.MouseUp, Ex_Laminate7.MouseUp, Ex_Laminate6.MouseUp, Ex_Laminate5.MouseUp, Ex_Laminate4.MouseUp, Ex_Laminate3.MouseUp, Ex_Laminate2.MouseUp, Ex_Laminate1.MouseUp, Ex_Laminate14.MouseUp, Ex_Tackable13.MouseUp, Ex_Tackable12.MouseUp, Ex_Tackable11.MouseUp, Ex_Tackable10.MouseUp, Ex_Tackable9.MouseUp, Ex_Tackable8.MouseUp, Ex_Tackable7.MouseUp, Ex_Tackable6.MouseUp, Ex_Tackable5.MouseUp, Ex_Tackable4.MouseUp, Ex_Tackable3.MouseUp, Ex_Tackable2.MouseUp, Ex_Accessory8.MouseUp, Ex_Accessory6.MouseUp, Ex_Accessory4.MouseUp, Ex_Accessory2.MouseUp, Ex_Grill14.MouseUp, Ex_Grill4.MouseUp, Ex_Painted13.MouseUp, Ex_Painted12.MouseUp, Ex_Painted11.MouseUp, Ex_Painted10.MouseUp, Ex_Painted9.MouseUp, Ex_Painted8.MouseUp, Ex_Painted7.MouseUp, Ex_Painted6.MouseUp, Ex_Painted5.MouseUp, Ex_Painted4.MouseUp, Ex_Painted3.MouseUp, Ex_Painted2.MouseUp, Ex_Painted1.MouseUp, Ex_Painted14.MouseUp, Ex_veneer13.MouseUp, Ex_veneer12.MouseUp, Ex_veneer11.MouseUp, Ex_veneer10.MouseUp, Ex_veneer9.MouseUp, Ex_veneer8.MouseUp, Ex_veneer7.MouseUp, Ex_veneer6.MouseUp, Ex_veneer5.MouseUp, Ex_veneer4.MouseUp, Ex_veneer3.MouseUp, Ex_veneer2.MouseUp, Ex_veneer1.MouseUp, Ex_veneerBase14.MouseUp, Ex_Whiteboard9.MouseUp, Ex_Whiteboard8.MouseUp, Ex_Whiteboard7.MouseUp, Ex_Whiteboard6.MouseUp, Ex_Whiteboard5.MouseUp, Ex_Whiteboard4.MouseUp, Ex_Whiteboard3.MouseUp, Ex_Acoustic1.MouseUp, Ex_Acoustic13.MouseUp, Ex_Acoustic12.MouseUp, Ex_Acoustic11.MouseUp, Ex_Acoustic10.MouseUp, Ex_Acoustic9.MouseUp, Ex_Acoustic8.MouseUp, Ex_Acoustic7.MouseUp, Ex_Acoustic6.MouseUp, Ex_Acoustic5.MouseUp, Ex_Acoustic4.MouseUp, Ex_Acoustic3.MouseUp, Ex_Acoustic2.MouseUp, Ex_Architecturalb_EC.MouseUp, Ex_ArchitecturalB_ED.MouseUp, Ex_Architectural4_EC.MouseUp, Ex_Architectural4_ED.MouseUp, Ex_ArchitecturalB_PC.MouseUp, Ex_ArchitecturalB_PD.MouseUp, Ex_Architectural4_PC.MouseUp, Ex_Architectural4_PD.MouseUp, Ex_Acoustic14.MouseUp
        If Dragging Then
            ' Passes False where cTile_MouseUp passes True. Unlike cTile_MouseUp, this handler
            ' neither checks CtrL_Down nor resets Dragging itself.
            TileMouseUp(IntcurrentTile, False)
        End If
    End Sub
#End Region

#Region "100 MENUS"
    ''' <summary>
    ''' Closing goes through the normal Form.Close path, so the form's own closing events still run.
    ''' </summary>
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles SIF Tag 1 in the menu, the INI file and the runtime flag, in that order.
    ''' </summary>
    Private Sub mnuSIFTag1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag1.Click
        ' Checked is flipped first, so the value written and the value copied into bool_TAG1 are
        ' both the new state.
        mnuSIFTag1.Checked = Not mnuSIFTag1.Checked
        ' CStr of a Boolean writes "True" or "False" under section "Options", key "TAG 1", in the
        ' file at strPathINI.
        INI_Write("Options", "TAG 1", CStr(mnuSIFTag1.Checked), strPathINI)
        bool_TAG1 = mnuSIFTag1.Checked
    End Sub

#Region "FILE MENU"
    ''' <summary>
    ''' The New, Graphic and PN items only forward a fixed key to Menu_Click, which holds the actual
    ''' behaviour.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Call Menu_Click("New")
    End Sub
    Private Sub mnuGraphic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        Menu_Click("Graph")
    End Sub
    Private Sub mnuPN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        Menu_Click("PN")
    End Sub

    ''' <summary>
    ''' Dispatches a menu action by key string. The keys are matched exactly and case-sensitively,
    ''' and an unknown key does nothing.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        Dim Open_File As System.IO.Stream
        Dim Open_Dialog As System.Windows.Forms.OpenFileDialog
        Dim FileExtract As Integer
        Dim Name_Length As Integer
        Select Case mnuName
            Case "Open"
                Open_Dialog = New System.Windows.Forms.OpenFileDialog
                With Open_Dialog
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    .InitialDirectory = strTheProjectPath
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' CompareMethod.Text makes the search case-insensitive, so ".PTY" matches.
                        ' A name that contains no ".pty" at all gives 0 and is ignored, even when
                        ' chosen through the "All files" filter.
                        FileExtract = InStrRev(.FileName, ".pty", -1, CompareMethod.Text)
                        If FileExtract > 0 Then
                            ' The stream is only a check that the file can be opened. Load_PTY
                            ' receives the path, not the stream, and the stream is closed after
                            ' loading.
                            Open_File = .OpenFile()
                            If Not (Open_File Is Nothing) Then
                                If Load_PTY(.FileName) Then
                                    ' InStrRev is 1-based, so its result is also the 0-based index
                                    ' of the first character after the last backslash.
                                    Name_Length = InStrRev(.FileName, "\")
                                    If Name_Length > 0 Then
                                        ' For "C:\p\Wall.pty" (13 characters), Name_Length is 5
                                        ' and the count is 13 - 5 - 4 = 4, so the characters at 5
                                        ' to 8 give "Wall". The 4 removes the ".pty" extension.
                                        strPanelTypeName = New String(.FileName.ToCharArray(Name_Length, .FileName.Length - Name_Length - 4))
                                    End If
                                    PicturePanelType()
                                Else
                                    ' If loading fails, the list selection is reset to its first
                                    ' entry instead of keeping a selection for a file that did not
                                    ' load.
                                    SelectedListIndex = 0
                                End If
                                Open_File.Close()
                            End If
                        End If
                    End If
                End With
            Case "PN"
                ' In each toggle case the flag is flipped first and the matching routine is called
                ' straight after it.
                boolViewPartNumber = Not boolViewPartNumber
                ViewPN()
            Case "Graph"
                boolViewImgOnTile = Not boolViewImgOnTile
                ViewImg()
            Case "New"
                ' typeChanged is reset after ClearAll, so the cleared form does not count as
                ' modified.
                ClearAll()
                typeChanged = False
            Case "OnTop"
                boolAlwaysOnTop = Not boolAlwaysOnTop
                AllWaysOnTop()
            Case "StatusBar"
                boolViewStatusBar = Not boolViewStatusBar
                ViewStatusbar()
            Case "Help"
                ' The About form is modal, so the builder cannot be used until it closes.
                Dim frm_About As New frmAbout
                frm_About.ShowDialog()
        End Select
    End Sub
#End Region

#Region "OPTIONS"
    ''' <summary>
    ''' Opens the project explorer modally, then reapplies boolAlwaysOnTop.
    ''' </summary>
    Private Sub mnuPath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        Dim frm_Path As New frmProjectExplorer
        frm_Path.ShowDialog()
        ' After the project explorer closes, TopMost follows the always-on-top setting.
        TopMost = boolAlwaysOnTop
    End Sub
    Private Sub mnuOnTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Menu_Click("OnTop")
    End Sub
    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Menu_Click("Help")
    End Sub
    Private Sub mnuStatusbar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")
    End Sub
    ''' <summary>
    ''' Toggles the tips flag directly instead of going through Menu_Click, then calls ShowTips.
    ''' </summary>
    Private Sub mnuShowTip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        boolViewTips = Not boolViewTips
        ShowTips()
    End Sub
#End Region

#Region "SIF MENU"
    ''' <summary>
    ''' Despite its name, this handler is wired to mnuSIFTag3SideLevel and calls sifOption_Color
    ''' with False. The Color item below passes True.
    ''' </summary>
    Private Sub mnuSIFTag1SideLevel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag3SideLevel.Click
        sifOption_Color(False)
    End Sub
    Private Sub mnuSIFTag1Color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag3Color.Click
        sifOption_Color(True)
    End Sub
	
    Private Sub mnuSIFTAG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTAG2.Click
        Dim strResult As String
        ' The input box is shown while this form is not topmost. Afterwards TopMost follows the
        ' always-on-top setting.
        Me.TopMost = False
        ' The current strsifTag2 is offered as the default text. InputBox returns "" on Cancel, so
        ' cancelling or clearing the text leaves the tag unchanged.
        strResult = InputBox("Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value", strsifTag2)
        If strResult <> "" Then
            strsifTag2 = strResult
            ' Frame properties are refreshed only when a new value was stored. Index 0 is the same
            ' frame index used by the panel Properties item.
            UpdateFrameProperty(0)
        End If
        ' Runs on both the cancel path and the update path, so the topmost state is always
        ' restored.
        Me.TopMost = boolAlwaysOnTop
    End Sub

#End Region

    ''' <summary>
    ''' Decides whether the panel counts as having add-ons. The two remove menus use it to enable or
    ''' disable their items.
    ''' </summary>
    Private Function FoundAddOn() As Boolean
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then
            ' For a Super_Panel, a height above 97 alone is enough, even with StackOnCount 0. CInt
            ' rounds, so a height of 97.6 becomes 98 and returns True, while 97 returns False.
            If CInt(cPanel(0).pHeight) > 97 Or cPanel(0).StackOnCount > 0 Then Return True
            Return False
        End If
        ' Any panel type that is not a Super_Panel counts only stacked add-ons, whatever its
        ' height.
        If cPanel(0).StackOnCount > 0 Then Return True
        Return False
    End Function
    Private Sub mnuRemoveTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        ' Passes the current StackOnCount as the index to AddOn_Remove. A Super_Panel that is
        ' enabled only by its height therefore passes 0.
        AddOn_Remove(cPanel(0).StackOnCount)
    End Sub
    ''' <summary>
    ''' The context-menu twin behaves the same as mnuRemoveTop.
    ''' </summary>
    Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        AddOn_Remove(cPanel(0).StackOnCount)
    End Sub
    Private Sub mnuRemoveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        ' The menu-bar and context-menu items both call RemoveAllAddOns without checking anything.
        ' Whether they are enabled is set when their menus open.
        RemoveAllAddOns()
    End Sub
    Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        RemoveAllAddOns()
    End Sub
    Private Sub mnuClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        ' Tiles are cleared only when CheckIfTilesPlaced reports that some are placed, so an empty
        ' panel leaves ClearAllTiles uncalled.
        If CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub
    Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        If CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub

    ''' <summary>
    ''' Enabled states are worked out each time the menu opens, so they reflect the panel as it is
    ''' at that moment instead of being updated on every change.
    ''' </summary>
    Private Sub mnuOptions_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOptions.DropDownOpened
        If FoundAddOn() Then
            mnuRemoveTop.Enabled = True
            mnuRemoveAll.Enabled = True
        Else
            mnuRemoveTop.Enabled = False
            mnuRemoveAll.Enabled = False
        End If
        If CheckIfTilesPlaced() Then
            mnuClearAll.Enabled = True
        Else
            mnuClearAll.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same enable rules as the Options menu to the context-menu items.
    ''' </summary>
    Private Sub mnuPopupPanel_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupPanel.Opening
        If FoundAddOn() Then
            mnuCRemoveTop.Enabled = True
            mnuCRemoveAll.Enabled = True
        Else
            mnuCRemoveTop.Enabled = False
            mnuCRemoveAll.Enabled = False
        End If
        If CheckIfTilesPlaced() Then
            mnuCClearAll.Enabled = True
        Else
            mnuCClearAll.Enabled = False
        End If

    End Sub

    'Tiles Popup   
    Private Sub mnuProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
        ' Although it sits under the Tiles Popup heading, this item shows frame properties for
        ' index 0, not for the current tile.
        UpdateFrameProperty(0)
    End Sub
    Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
        ' Shows element properties for IntcurrentTile, which must already point at the tile that
        ' was right-clicked.
        UpdateElementProperty(IntcurrentTile)
    End Sub
    Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        ' CheckForStrays runs after the tile has been cleared, so it sees the panel without that
        ' tile.
        ClearTile(IntcurrentTile)
        CheckForStrays()
    End Sub
    Private Sub mnuTileProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        UpdateElementProperty(IntcurrentTile)
    End Sub
    Private Sub mnuPopupTile_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupTile.Opening
        ' Checked every time the popup opens. mnuInput is shown only for Special tiles and hidden
        ' for all other types.
        If cTile(IntcurrentTile).Type = GaldaLinPAD.TileTypes.Special Then mnuInput.Visible = True Else mnuInput.Visible = False
    End Sub
    Private Sub mnuInputSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInput.Click
        ' UseSpecialName is set before the modal frmInput opens, so the input form sees it while
        ' it is shown.
        UseSpecialName = True
        Dim frmTemp As New frmInput
        frmTemp.ShowDialog()
        ' Runs only after the dialog closes. It rebuilds the part number from the tile's height
        ' string and the fixed "xx" argument, then AssignTilePartnumber applies it.
        cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), "xx")
        AssignTilePartnumber(IntcurrentTile)
    End Sub
    Private Sub mnuMatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        ' Both the menu-bar and context-menu Match items call MatchInside2Outside with no
        ' arguments.
        MatchInside2Outside()
    End Sub
    Private Sub mnuCMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        MatchInside2Outside()
    End Sub

    Private Sub mnuTileToDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        ' The status bar swatch colour becomes the tile's button colour.
        cTile(IntcurrentTile).ButtonColor = picStatusBarColor.BackColor
        ' The ACAD colour is looked up from the same swatch colour, so the two colour fields stay
        ' consistent.
        cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)
        ' Marks the panel as modified. The reverse copy below leaves typeChanged untouched because
        ' it changes only the status bar swatch.
        typeChanged = True
    End Sub

    Private Sub mnuDefaultToTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
        ' Copies the current tile's colour into the status bar swatch. Applying that colour to
        ' other tiles afterwards uses mnuTileToDefault.
        picStatusBarColor.BackColor = cTile(IntcurrentTile).ButtonColor()
    End Sub

#End Region

#End Region


End Class
