Option Strict Off
Option Explicit On

''' <summary>
''' AutoCAD colour index table, the tile colours and the colour picker's palette. The palette
''' arrays are Shared, so frmColorPicker (through cClr) and each program's own cColor see the
''' same ten slots (1..10; index 0 is unused).
''' </summary>
Public Class cACADColor

    Public Shared ColorPal_Color(10) As Color
    Public Shared ColorPal_Label(10) As String
    Public Shared ColorPal_Code() As String = {"", "", "", "", "", "", "", "", "", "", ""}

    Public PreviouseColor As Color
    Public ColorToChangeTo As Color
    Private ColorOk As Boolean

    '--- Default palette, used by the picker's "Default Color" (labels FB1..FB10)
    Public Color_1 As Color = Color.FromArgb(104, 152, 208)
    Public Color_2 As Color = Color.FromArgb(153, 51, 51)
    Public Color_3 As Color = Color.FromArgb(51, 102, 51)
    Public Color_4 As Color = Color.FromArgb(204, 153, 51)
    Public Color_5 As Color = Color.FromArgb(102, 51, 153)
    Public Color_6 As Color = Color.FromArgb(51, 153, 153)
    Public Color_7 As Color = Color.FromArgb(153, 102, 51)
    Public Color_8 As Color = Color.FromArgb(102, 102, 102)
    Public Color_9 As Color = Color.FromArgb(204, 102, 153)
    Public Color_10 As Color = Color.FromArgb(51, 51, 102)

    '--- Tile and panel colours
    Public panelColordefault As Color = Color.FromArgb(192, 192, 192)
    Public tileColorFabric As Color = Color.FromArgb(104, 152, 208)
    Public tileColorFundation As Color = Color.FromArgb(128, 128, 128)
    Public tileColorGlazed As Color = Color.FromArgb(204, 255, 255)
    Public tileColorLaminate As Color = Color.FromArgb(230, 220, 190)
    Public tileColorSteel As Color = Color.FromArgb(160, 160, 164)
    Public tileColorWhiteboard As Color = Color.White
    Public tileColorWood As Color = Color.FromArgb(204, 153, 102)
    Public tileColorOpen As Color = Color.FromArgb(236, 233, 216)
    Public tileColorSpecial As Color = Color.FromArgb(255, 204, 153)
    Public tileColorNone As Color = Color.FromArgb(212, 208, 200)
    Public tileColorPerforated As Color = Color.FromArgb(176, 176, 176)

    ''' <summary>
    ''' True when the last LoadColorPicker closed with OK.
    ''' </summary>
    Public ReadOnly Property OkToChangeColor() As Boolean
        Get
            Return ColorOk
        End Get
    End Property

    ''' <summary>
    ''' Fills ACAD_Color(0..255) with the AutoCAD colour index: 1..9 are the named colours, 10..249
    ''' run in 24 hues 15 degrees apart (ten shades each, even = full, odd = half-white, darker in
    ''' pairs) and 250..255 are the grey shades.
    ''' </summary>
    Public Sub SetACADColors()
        Dim i As Integer
        Dim h, r, g, b, f As Double
        Dim shade() As Double = {1.0, 0.8, 0.6, 0.5, 0.3}

        ACAD_Color(0) = Color.FromArgb(0, 0, 0)
        ACAD_Color(1) = Color.FromArgb(255, 0, 0)
        ACAD_Color(2) = Color.FromArgb(255, 255, 0)
        ACAD_Color(3) = Color.FromArgb(0, 255, 0)
        ACAD_Color(4) = Color.FromArgb(0, 255, 255)
        ACAD_Color(5) = Color.FromArgb(0, 0, 255)
        ACAD_Color(6) = Color.FromArgb(255, 0, 255)
        ACAD_Color(7) = Color.FromArgb(255, 255, 255)
        ACAD_Color(8) = Color.FromArgb(128, 128, 128)
        ACAD_Color(9) = Color.FromArgb(192, 192, 192)

        For i = 10 To 249
            h = ((i \ 10) - 1) * 15 / 60
            r = Math.Min(1, Math.Max(0, Math.Abs(h - 3) - 1))
            g = Math.Min(1, Math.Max(0, 2 - Math.Abs(h - 2)))
            b = Math.Min(1, Math.Max(0, 2 - Math.Abs(h - 4)))
            If i Mod 2 = 1 Then
                r = (1 + r) / 2
                g = (1 + g) / 2
                b = (1 + b) / 2
            End If
            f = shade((i Mod 10) \ 2) * 255
            ACAD_Color(i) = Color.FromArgb(Fix(r * f), Fix(g * f), Fix(b * f))
        Next

        For i = 250 To 255
            ACAD_Color(i) = Color.FromArgb(Fix(51 + (i - 250) * 40.8), Fix(51 + (i - 250) * 40.8), Fix(51 + (i - 250) * 40.8))
        Next

        ACAD_Color_Red = ACAD_Color(1)
        ACAD_Color_Yellow = ACAD_Color(2)
        ACAD_Color_Green = ACAD_Color(3)
        ACAD_Color_Cyan = ACAD_Color(4)
        ACAD_Color_Blue = ACAD_Color(5)
        ACAD_Color_Magenta = ACAD_Color(6)
        ACAD_Color_White = ACAD_Color(7)
    End Sub

    ''' <summary>
    ''' Returns the colour index (1..255) whose colour is nearest to clr, as text. An exact match
    ''' gives its own index; of equal ones the lowest index wins, so white gives "7".
    ''' </summary>
    Public Function FindACAD_Color(ByVal clr As Color) As String
        Dim i, best As Integer
        Dim d, bestD As Long
        best = 7
        bestD = Long.MaxValue
        For i = 1 To 255
            d = (CLng(clr.R) - ACAD_Color(i).R) ^ 2 + (CLng(clr.G) - ACAD_Color(i).G) ^ 2 + (CLng(clr.B) - ACAD_Color(i).B) ^ 2
            If d < bestD Then
                bestD = d
                best = i
            End If
        Next
        Return CStr(best)
    End Function

    ''' <summary>
    ''' Opens frmColorPicker on the palette given as ten space-separated OLE colours and ten
    ''' space-separated labels. After it closes, OkToChangeColor tells whether OK was pressed,
    ''' ColorToChangeTo holds the colour picked, and ColorPal_Color/ColorPal_Label the palette.
    ''' </summary>
    Public Sub LoadColorPicker(ByVal previous As Color, ByVal oleColors As String, ByVal labels As String)
        Dim i As Integer
        Dim clr() As String = Split(oleColors, " ")
        Dim lbl() As String = Split(labels, " ")
        Dim frm As New frmColorPicker

        PreviouseColor = previous
        frm.SetControlArray()
        For i = 1 To 10
            txtColor(i).BackColor = ColorTranslator.FromOle(CInt(clr(i - 1)))
            txtColor(i).Text = lbl(i - 1)
        Next
        frm.lblCurrentColor.BackColor = previous
        frm.ShowDialog()

        ColorOk = frm.ColorOk
        ColorToChangeTo = frm.lblCurrentColor.BackColor
        For i = 1 To 10
            ColorPal_Color(i) = txtColor(i).BackColor
            ColorPal_Label(i) = txtColor(i).Text
        Next
        frm.Dispose()
    End Sub

End Class
