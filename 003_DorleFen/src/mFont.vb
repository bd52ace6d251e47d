' Decides whether Windows is using small fonts by reading the text metrics of the desktop window's
' device context, and builds a startup check on that result. FindSmallFonts queries GDI and treats
' a character height of 16 or less as small fonts. UsingLargFont warns the user when that test
' fails and asks whether to carry on.
Option Strict Off
Option Explicit On
Module mFont
	
	
	''' <summary>
	''' Field order and sizes must match the GDI TEXTMETRICA layout, because GetTextMetricsA fills
	''' this structure by reference.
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
	
	Private Const MM_TEXT As Short = 1
	
	Private Declare Function GetTextMetrics Lib "GDI32" Alias "GetTextMetricsA" (ByVal hDC As Integer, ByRef lpMetrics As TEXTMETRIC) As Integer
	Private Declare Function SetMapMode Lib "GDI32" (ByVal hDC As Integer, ByVal nMapMode As Integer) As Integer
	Private Declare Function GetDesktopWindow Lib "user32" () As Integer
	Private Declare Function GetWindowDC Lib "user32" (ByVal hwnd As Integer) As Integer
	Private Declare Function ReleaseDC Lib "user32" (ByVal hwnd As Integer, ByVal hDC As Integer) As Integer
	
	Public Function FindSmallFonts() As Boolean
        Dim winHandle As Integer
        winHandle = GetDesktopWindow()
		Dim hDC As Integer
		hDC = GetWindowDC(winHandle)
		Dim OldMapMode As Integer
        Dim FontInfo As TEXTMETRIC
        Dim rc As Integer
		
		' A zero handle means no device context was obtained, so the check assumes small fonts
		' rather than blocking startup.
		If hDC Then
			OldMapMode = SetMapMode(hDC, MM_TEXT)
			rc = GetTextMetrics(hDC, FontInfo)
			' The earlier mapping mode is put back before the context is released, so the desktop
			' DC is left in its previous mode.
			OldMapMode = SetMapMode(hDC, OldMapMode)
			rc = ReleaseDC(winHandle, hDC)
			If FontInfo.tmHeight > 16 Then
				FindSmallFonts = False
			Else
				FindSmallFonts = True
			End If
		Else
			FindSmallFonts = True
		End If
	End Function
	
	''' <summary>
	''' Returns True only when large fonts are found and the user answers anything but Yes; small
	''' fonts or a Yes answer leave the default False.
	''' </summary>
	Public Function UsingLargFont() As Boolean
		
		If FindSmallFonts = False Then
			If MsgBox("Your computer is currently set to 'Large Fonts'. " & vbCrLf & "This program REQUIRES 'Small Fonts' to display and run correctly. " & vbCrLf & vbCrLf & "Would you like to continue anyways? Some Function may not work correctly.", MsgBoxStyle.Exclamation Or MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, " System Not Using Small Fonts") <> MsgBoxResult.Yes Then
				
				
				UsingLargFont = True
			End If
		End If
		
	End Function
End Module
