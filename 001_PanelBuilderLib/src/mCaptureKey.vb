' Declares the standard Windows virtual-key codes for modifier keys, mouse buttons, the number
' pad, function keys and editing keys, plus the user32 GetAsyncKeyState import that reports a
' key's live state. GetAsyncKeyState returns a Short, so a key held down sets the sign bit and
' reads as a negative value. The module-level kbArray holds a 256-byte buffer, one slot per
' possible key code, so every constant here can index it directly. kbArray is shared by all
' callers and its array stays Nothing until Initialize runs.
Option Strict Off
Option Explicit On 
Module mCaptureKey
	'--- Constants
	' Keyboard
	Public Const KEY_MENU As Short = 18
	''' <summary>
	''' Left and right variants (160 to 165) tell the two physical keys apart, while 16, 17 and 18
	''' report either side.
	''' </summary>
	Public Const KEY_LMENU As Short = 164
	Public Const KEY_RMENU As Short = 165
	Public Const KEY_SHIFT As Short = 16
	Public Const KEY_LSHIFT As Short = 160
	Public Const KEY_RSHIFT As Short = 161
	Public Const KEY_CONTROL As Short = 17
	Public Const KEY_LCONTROL As Short = 162
	Public Const KEY_RCONTROL As Short = 163
	' Mouse
	Public Const KEY_LBUTTON As Short = 1
	''' <summary>
	''' The middle button is 4, not 3, because 3 is taken by the Cancel code declared below.
	''' </summary>
	Public Const KEY_MBUTTON As Short = 4
	Public Const KEY_RBUTTON As Short = 2
	' Number Pad
	Public Const KEY_NUMPAD0 As Short = 96
	''' <summary>
	''' Number pad digits run without gaps from 96, so digit d is 96 + d; for example 7 gives 103.
	''' </summary>
	Public Const KEY_NUMPAD1 As Short = 97
	Public Const KEY_NUMPAD2 As Short = 98
	Public Const KEY_NUMPAD3 As Short = 99
	Public Const KEY_NUMPAD4 As Short = 100
	Public Const KEY_NUMPAD5 As Short = 101
	Public Const KEY_NUMPAD6 As Short = 102
	Public Const KEY_NUMPAD7 As Short = 103
	Public Const KEY_NUMPAD8 As Short = 104
	Public Const KEY_NUMPAD9 As Short = 105
	''' <summary>
	''' F1 to F24 run without gaps from 112, so Fn is 111 + n; F5 gives 116 and F24 gives 135.
	''' </summary>
	Public Const KEY_F1 As Short = 112
	Public Const KEY_F2 As Short = 113
	Public Const KEY_F3 As Short = 114
	Public Const KEY_F4 As Short = 115
	Public Const KEY_F5 As Short = 116
	Public Const KEY_F6 As Short = 117
	Public Const KEY_F7 As Short = 118
	Public Const KEY_F8 As Short = 119
	Public Const KEY_F9 As Short = 120
	Public Const KEY_F10 As Short = 121
	Public Const KEY_F11 As Short = 122
	Public Const KEY_F12 As Short = 123
	Public Const KEY_F13 As Short = 124
	Public Const KEY_F14 As Short = 125
	Public Const KEY_F15 As Short = 126
	Public Const KEY_F16 As Short = 127
	Public Const KEY_F17 As Short = 128
	Public Const KEY_F18 As Short = 129
	Public Const KEY_F19 As Short = 130
	Public Const KEY_F20 As Short = 131
	Public Const KEY_F21 As Short = 132
	Public Const KEY_F22 As Short = 133
	Public Const KEY_F23 As Short = 134
	Public Const KEY_F24 As Short = 135
	Public Const KEY_ADD As Short = 107
	Public Const KEY_ATTN As Short = 246
	Public Const KEY_BACK As Short = 8
	Public Const KEY_CANCEL As Short = 3
	Public Const KEY_CAPITAL As Short = 20
	Public Const KEY_CLEAR As Short = 12
	Public Const KEY_CRSEL As Short = 247
	Public Const KEY_DECIMAL As Short = 110
	Public Const KEY_DELETE As Short = 46
	Public Const KEY_DIVIDE As Short = 111
	Public Const KEY_DOWN As Short = 40
	Public Const KEY_END As Short = 35
	Public Const KEY_EREOF As Short = 249
	Public Const KEY_ESCAPE As Short = 27
	Public Const KEY_EXECUTE As Short = 43
	Public Const KEY_EXSEL As Short = 248
	Public Const KEY_HELP As Short = 47
	Public Const KEY_HOME As Short = 36
	Public Const KEY_INSERT As Short = 45
	Public Const KEY_LEFT As Short = 37
	Public Const KEY_MULTIPLY As Short = 106
	Public Const KEY_NEXT As Short = 34
	Public Const KEY_NONAME As Short = 252
	Public Const KEY_NUMLOCK As Short = 144
	Public Const KEY_OEM_CLEAR As Short = 254
	Public Const KEY_PA1 As Short = 253
	Public Const KEY_PAUSE As Short = 19
	Public Const KEY_PLAY As Short = 250
	Public Const KEY_PRINT As Short = 42
	Public Const KEY_PRIOR As Short = 33
	Public Const KEY_PROCESSKEY As Short = 229
	Public Const KEY_RETURN As Short = 13
	Public Const KEY_RIGHT As Short = 39
	Public Const KEY_SCROLL As Short = 145
	Public Const KEY_SELECT As Short = 41
	Public Const KEY_SEPARATOR As Short = 108
	Public Const KEY_SNAPSHOT As Short = 44
	Public Const KEY_SPACE As Short = 32
	Public Const KEY_SUBTRACT As Short = 109
	Public Const KEY_TAB As Short = 9
	Public Const KEY_UP As Short = 38
	Public Const KEY_ZOOM As Short = 251
	'--- API Calls
	Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Short
	'--- Structure
	Public kbArray As KeyboardBytes
	''' <summary>
	''' VBFixedArray(255) sets a fixed size only for file I/O and marshaling; the field itself is
	''' still an unallocated array.
	''' </summary>
	Structure KeyboardBytes
		' In some instances, you will need the keyboard state and in other instances only the
		' Current state, so this be I declare a Byte(255) array rather then just a single
		' Byte. I also create a function the fills this array with the current keyboard state.
        <VBFixedArray(255)> Dim kbByte() As Byte
		
		''' <summary>
		''' Call this on each new instance before kbByte is read or written; otherwise indexing it
		''' throws because the array is Nothing.
		''' </summary>
		Public Sub Initialize()
            ' An upper bound of 255 gives 256 elements, indexes 0 to 255, which covers every key
            ' code.
            ReDim kbByte(255)
		End Sub
	End Structure
End Module
