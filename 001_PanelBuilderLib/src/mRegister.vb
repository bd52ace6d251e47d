' Reads the default value under a full registry key path.
Option Strict Off
Option Explicit On 
Imports Microsoft.Win32

Module mRegister
	Public Function GetString(ByVal keyName As String) As String
		' Returns "" when the value is absent, and Nothing when the key itself is missing.
		Return Registry.GetValue(keyName, "", "")
	End Function
End Module
