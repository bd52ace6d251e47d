''' <summary>
''' The tile button that the product tiles inherit. It holds what every tile shares: colour,
''' caption, placement feedback from Placeable, the status icon from Complete, and the option
''' counters. Mouse and paint events on the tile and its child controls are passed on to the host
''' with the tile as sender. The caption is drawn by the host's Paint handler.
''' </summary>
Public Class DragButton
    Public TileON_Counter, GTable_Counter As Integer
    ''' <summary>
    ''' Read 1-based by the tiles' picOption tooltip. Entry i is the number of options in group i.
    ''' </summary>
    Public TileON_Level() As Integer 'array to hold the level of each options
    Public TileOptions As String
    Public TileOptionDescriptions As String
    ''' <summary>
    ''' The five Shadows events hide the Control events of the same names. A handler bound through a
    ''' DragButton-typed variable gets these, including the ones forwarded from the child lines and
    ''' picOption. A handler bound through a Button or Control variable gets only the base events of
    ''' the tile's own surface.
    ''' </summary>
    Public Shadows Event MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Shadows Event MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Shadows Event Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Dim Tile_Index As Int16
    Dim Tile_Caption As String
    Dim Tile_ACAD_Color As String
    Dim Tile_StackOnLevel As Int16
    Dim Tile_Level As Int16
    Dim Tile_PartNumber As String
    Dim Tile_Placed As Boolean
    Dim Tile_PlaceLeft As Int32
    Dim Tile_PlaceTop As Int32
    Dim Tile_PlaceLevel As Int16
    Dim Tile_Placeable As PlacementConstants
    Dim Tile_Color As Color
    Dim Tile_Image As Image
    ''' <summary>
    ''' Written only by the StackOnLevel setter, so tStackOnLevelSTR returns Nothing until
    ''' StackOnLevel has been assigned at least once.
    ''' </summary>
    Dim Tile_StackOnLevelSTR As String
    Dim Tile_Bottom As Int32
    Dim Tile_complete As Boolean
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' One enum serves both products. The names of one meaning share a value: the move handlers set
    ''' NotPlaceable or PlaceOnlyOnOpposite where the drop handlers test PLACEMENT_ERROR or InValid.
    ''' Everywhere and Not_Available are set only by the designers and change no colour.
    ''' </summary>
    Public Enum PlacementConstants
        None = 0
        PLACEMENT_NONE = 0
        PLACEMENT_ERROR = 1
        NotPlaceable = 1
        InValid = 1
        PlaceOnlyOnOpposite = 1
        PLACEMENT_OK = 2
        Valid = 2
        ''' <summary>
        ''' The Placeable setter has no Case for 3 or 4, so these values leave both BackColor and
        ''' Picture as they were.
        ''' </summary>
        Everywhere = 3
        Not_Available = 4
    End Enum

    ''' <summary>
    ''' Each child handler passes e unchanged, so e.X and e.Y are measured from the child control's
    ''' corner, not the tile's. A host that turns them into tile or form positions must allow for
    ''' the child's offset.
    ''' </summary>
    Private Sub lnBottom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub lnLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub lnRight_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub lnTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub picOption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub picOption_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOption.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' The tiles build picOption's tooltip in their own MouseMove handler; this one passes the
    ''' move on, so a tile picked up by its option icon still follows the mouse.
    ''' </summary>
    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove
        ' Reassigning the ByVal parameter changes only the local copy. It puts the tile, not
        ' picOption, in the event's sender, so the host handles a drag the same whichever part was
        ' grabbed.
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    Private Sub lnBottom_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnBottom.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Private Sub lnBottom_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    Private Sub lnLeft_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnLeft.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Private Sub lnLeft_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    Private Sub lnRight_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnRight.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Private Sub lnRight_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    Private Sub lnTop_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnTop.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Private Sub lnTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    Private Sub lnBottom_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    Private Sub lnLeft_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    Private Sub lnRight_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    Private Sub lnTop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    Private Sub picOption_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    ''' <summary>
    ''' On events raised by MyBase the incoming sender is already the tile, so this reassignment
    ''' changes nothing. The other MyBase handlers below pass sender as it came.
    ''' </summary>
    Public Sub TileButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Public Sub TileButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        RaiseEvent MouseUp(sender, e)
    End Sub

    Public Sub TileButton_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        RaiseEvent MouseMove(sender, e)
    End Sub

    Public Sub TileButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        RaiseEvent MouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Only the tile's own Paint is forwarded. The child lines and picOption paint themselves
    ''' without raising this event.
    ''' </summary>
    Public Sub Tilebutton_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        RaiseEvent Paint(sender, e)
    End Sub

    ''' <summary>
    ''' Only the on-screen position moves. PlacedLeft, PlacedTop and TileBottom keep their stored
    ''' values until the caller sets them.
    ''' </summary>
    Public Sub TileMove(ByVal left As Integer, ByVal top As Integer)
        Me.Left = left
        Me.Top = top
    End Sub

    ''' <summary>
    ''' The icon is chosen from Placed at the moment Complete is set. Setting Placed afterwards does
    ''' not refresh picOption, so a caller should set Placed first and then Complete.
    ''' </summary>
    Public Property Complete() As Boolean
        Get
            Return Tile_complete
        End Get
        Set(ByVal Value As Boolean)
            Tile_complete = Value

            If Tile_Placed Then
                If Not Value Then
                    picOption.Image = My.Resources.Incomplete
                Else
                    picOption.Image = My.Resources.Complete
                End If
            Else
                ' An unplaced tile shows no status icon whatever Value is, but Value is still
                ' stored and returned by the getter.
                Me.picOption.Image = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' The value is stored before the colour changes, so the getter returns the new state even for
    ''' values the Select ignores.
    ''' </summary>
    Public Property Placeable() As PlacementConstants

        Get
            Return (Tile_Placeable)

        End Get
        Set(ByVal Value As PlacementConstants)

            Tile_Placeable = (Value)

            Select Case Value
                ' None restores the type colour but does not restore a Picture cleared by the
                ' other two states.
                Case PlacementConstants.None
                    ' Restores whatever ButtonColor last stored. If ButtonColor was never set,
                    ' Tile_Color is the default Color value.
                    Me.BackColor = ButtonColor
                Case PlacementConstants.PLACEMENT_ERROR
                    ' RGB packs red in the low byte: 255 + 128·256 + 128·65536 = 8421631. FromOle
                    ' reads it back the same way, giving the light red Color(255,128,128).
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 128))
                    ' Going through Picture clears both Tile_Image and BackgroundImage, so the
                    ' feedback colour is not hidden under the tile's image.
                    Me.Picture = Nothing

                Case PlacementConstants.PLACEMENT_OK
                    ' By the same packing, RGB(128,255,128) becomes the light green
                    ' Color(128,255,128).
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(128, 255, 128))
                    Me.Picture = Nothing
            End Select
        End Set

    End Property
    ''' <summary>
    ''' The image is kept in Tile_Image as well as shown as BackgroundImage. Setting BackgroundImage
    ''' directly would leave this getter returning the old image.
    ''' </summary>
    Public Property Picture() As Image

        Get
            Return (Tile_Image)

        End Get
        Set(ByVal Value As Image)

            Tile_Image = (Value)
            Me.BackgroundImage = Value

        End Set

    End Property
    ''' <summary>
    ''' Besides recolouring now, this records the colour that Placeable = None restores. Assigning
    ''' BackColor directly changes the look but not what None restores.
    ''' </summary>
    Public Property ButtonColor() As Color

        Get
            Return (Tile_Color)

        End Get
        Set(ByVal Value As Color)

            Tile_Color = (Value)
            Me.BackColor = Value

        End Set

    End Property
    Public Property Index() As Int16
        Get

            Return (Tile_Index)
        End Get
        Set(ByVal Value As Int16)
            Tile_Index = (Value)
        End Set
    End Property
    Public Property Caption() As String
        Get

            Return (Tile_Caption)
        End Get
        Set(ByVal Value As String)
            Tile_Caption = (Value)
        End Set
    End Property
    Public Property ACADColor() As String
        Get

            Return (Tile_ACAD_Color)
        End Get
        Set(ByVal Value As String)
            Tile_ACAD_Color = (Value)
        End Set
    End Property
    ''' <summary>
    ''' The label is rebuilt on every set. For example, 0 gives "Base" and 2 gives "Add-On 2". Any
    ''' non-zero value, negatives included, takes the "Add-On " form, so -1 gives "Add-On -1".
    ''' </summary>
    Public Property StackOnLevel() As Int16
        Get

            Return (Tile_StackOnLevel)
        End Get
        Set(ByVal Value As Int16)
            If Value = 0 Then
                Tile_StackOnLevelSTR = "Base"
            Else
                Tile_StackOnLevelSTR = "Add-On " & Value
            End If
            Tile_StackOnLevel = (Value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only mirror of the label the StackOnLevel setter builds. There is no way to set it
    ''' apart from StackOnLevel.
    ''' </summary>
    ReadOnly Property tStackOnLevelSTR() As String
        Get
            Return (Tile_StackOnLevelSTR)

        End Get

    End Property

    ''' <summary>
    ''' Nothing in this class ties Level to PlacedLevel. Each keeps only what its own setter was
    ''' last given.
    ''' </summary>
    Public Property Level() As Int16
        Get
            Return (Tile_Level)
        End Get
        Set(ByVal Value As Int16)
            Tile_Level = (Value)
        End Set
    End Property
    Public Property PlacedLevel() As Int16
        Get
            Return (Tile_PlaceLevel)
        End Get
        Set(ByVal Value As Int16)
            Tile_PlaceLevel = (Value)
        End Set
    End Property
    Public Property PartNumber() As String
        Get
            Return (Tile_PartNumber)
        End Get
        Set(ByVal Value As String)
            Tile_PartNumber = (Value)
        End Set
    End Property
    ''' <summary>
    ''' Only the flag is stored. The picOption icon changes only the next time Complete is set.
    ''' </summary>
    Public Property Placed() As Boolean
        Get
            Return (Tile_Placed)
        End Get
        Set(ByVal Value As Boolean)
            Tile_Placed = (Value)
        End Set
    End Property
    ''' <summary>
    ''' PlacedLeft and PlacedTop are stored values, not read from Left and Top. They can differ from
    ''' where TileMove has put the tile.
    ''' </summary>
    Public Property PlacedLeft() As Int32
        Get
            Return (Tile_PlaceLeft)
        End Get
        Set(ByVal Value As Int32)
            Tile_PlaceLeft = (Value)
        End Set
    End Property
    Public Property PlacedTop() As Int32
        Get
            Return (Tile_PlaceTop)
        End Get
        Set(ByVal Value As Int32)
            Tile_PlaceTop = (Value)
        End Set
    End Property
    ''' <summary>
    ''' Stored as given, not computed from Top and Height, so it stays as last set when the tile
    ''' moves or resizes.
    ''' </summary>
    Public Property TileBottom() As Int32
        Get
            Return (Tile_Bottom)
        End Get
        Set(ByVal Value As Int32)
            Tile_Bottom = (Value)
        End Set
    End Property

End Class
