Option Strict Off
Option Explicit On 
Module mFont
	''' <summary>
	''' The field order and sizes follow the ANSI TEXTMETRIC layout with single-byte characters,
	''' which GetTextMetricsA fills. Reordering or retyping a field breaks the marshalling.
	''' </summary>
	Private Structure TEXTMETRIC
		Dim tmHeight As Integer
		Dim tmAscent As Integer
		Dim tmDescent As Integer
		Dim tmInternalLeading As Integer
		Dim tmExternalLeading As Integer
		Dim tmAveCharWidth As Integer
		Dim tmMaxCharWidth As Integer
		Dim tmWeight As Integer
		Dim tmOverhang As Integer
		Dim tmDigitizedAspectX As Integer
		Dim tmDigitizedAspectY As Integer
		Dim tmFirstChar As Byte
		Dim tmLastChar As Byte
		Dim tmDefaultChar As Byte
		Dim tmBreakChar As Byte
		Dim tmItalic As Byte
		Dim tmUnderlined As Byte
		Dim tmStruckOut As Byte
		Dim tmPitchAndFamily As Byte
		Dim tmCharSet As Byte
	End Structure
	
	Private Declare Function GetTextMetrics Lib "GDI32" Alias "GetTextMetricsA" (ByVal hDC As Integer, ByRef lpMetrics As TEXTMETRIC) As Integer
	
	Private Declare Function SetMapMode Lib "GDI32" (ByVal hDC As Integer, ByVal nMapMode As Integer) As Integer
	Private Declare Function GetDesktopWindow Lib "user32" () As Integer
	Private Declare Function GetWindowDC Lib "user32" (ByVal hwnd As Integer) As Integer
	Private Declare Function ReleaseDC Lib "user32" (ByVal hwnd As Integer, ByVal hDC As Integer) As Integer
	
	Const MM_TEXT As Short = 1
	
	''' <summary>
	''' This returns True when the desktop font height is 16 pixels or less. For example, 16 counts
	''' as small and 20 as large. It also returns True when no device context is obtained.
	''' </summary>
	Public Function FindSmallFonts() As Boolean
        Dim rc As Integer
        Dim mhwnd As Integer
        Dim mhdc As Integer
        Dim tm As TEXTMETRIC
        Dim PrevMapMode As Integer

        'Get the desktop window and device context.
        mhwnd = GetDesktopWindow()
        mhdc = GetWindowDC(mhwnd)

        'Change the mapping mode to MM_TEXT for
        'PixelsPerLogicalInch output. In MM_TEXT mapping mode, one
        'logical unit equals one device pixel.
        If mhdc Then
            ' The previous mode is kept so the shared desktop DC can be restored before it is
            ' released.
            PrevMapMode = SetMapMode(mhdc, MM_TEXT)

            'Obtain the window metrics associated
            'With the selected device context.
            rc = GetTextMetrics(mhdc, tm)
            ' The desktop DC is left in the mapping mode it had before.
            PrevMapMode = SetMapMode(mhdc, PrevMapMode)

            'Release the device context created by this function ' and check its cHeight if its less than cHeight = 16 for small font, cHeight = 20 for large font
            rc = ReleaseDC(mhwnd, mhdc)
            If tm.tmHeight > 16 Then
                FindSmallFonts = False
            Else
                FindSmallFonts = True
            End If
        Else
            'if mhdc = 0 means NO device context exists.
            FindSmallFonts = True
        End If
    End Function
	
	''' <summary>
	''' This returns True only when large fonts are found and the user does not choose Yes.
	''' Otherwise it keeps the default False.
	''' </summary>
	Public Function UsingLargFont() As Boolean
		If FindSmallFonts() = False Then
			If MsgBox("Your computer is currently set to 'Large Fonts'. " & vbNewLine & "This program REQUIRES 'Small Fonts' to display and run correctly. " & vbNewLine & vbNewLine & "Would you like to continue anyways? Some Function may not work correctly.", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, " System Not Using Small Fonts") <> MsgBoxResult.Yes Then
				UsingLargFont = True
			End If
		End If
	End Function
End Module
