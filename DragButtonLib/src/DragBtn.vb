''' <summary>
''' The button of the TALNEDOR main menu. It keeps the colour set and the bitmap that the menu's
''' designer gives it.
''' </summary>
Public Class DragBtn
    Inherits System.Windows.Forms.Button

    Dim Btn_Colorset() As Integer
    Dim Btn_DragBmp As Image

    Public Property Colorset() As Integer()
        Get
            Return (Btn_Colorset)
        End Get
        Set(ByVal Value As Integer())
            Btn_Colorset = (Value)
        End Set
    End Property
    Public Property DragBmp() As Image
        Get
            Return (Btn_DragBmp)
        End Get
        Set(ByVal Value As Image)
            Btn_DragBmp = (Value)
        End Set
    End Property

End Class
