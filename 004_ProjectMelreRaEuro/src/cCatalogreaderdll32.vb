' Declares entry points of the native CatalogReaderDll.dll and wraps them in short shared
' functions that fill the long native argument lists with fixed values. The two imports bind the
' same CatalogReader export. One passes read-only strings. The other passes StringBuilder buffers
' the native side can write into. PriceInformation is private, so within this class it is reached
' only through PriceInfo. Each wrapper returns the native integer result unchanged.
Option Strict Off
Option Explicit On 
Public Class cCatalogreaderdll32
    <System.Runtime.InteropServices.DllImport("CatalogReaderDll.dll", EntryPoint:="CatalogReader")> _
    Public Shared Function CatalogReader(ByVal pM As String, ByVal pP As String,
          ByVal pT1 As String, ByVal pT2 As String, ByVal pT3 As String, ByVal pT4 As String, ByVal pT5 As String, ByVal pZ As String,
          ByVal pX As String, ByVal pY As String, ByVal bF As Boolean, ByVal bS As Boolean, ByVal pI As String,
          ByVal nPID As Integer, ByVal bPO As Boolean, ByVal chCallSeelctMfg As String, ByVal chCallSelectPartNum As String) As Integer
    End Function
    ''' <summary>
    ''' Binds the same export as CatalogReader, but StringBuilder arguments are marshalled as
    ''' writable character buffers, so text the native code writes back lands in the caller's
    ''' builders.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("CatalogReaderDll.dll", EntryPoint:="CatalogReader")> _
    Public Shared Function CatalogReaderStringBuilder(ByVal pM As System.Text.StringBuilder, ByVal pP As System.Text.StringBuilder,
        ByVal pT1 As System.Text.StringBuilder, ByVal pT2 As System.Text.StringBuilder, ByVal pT3 As System.Text.StringBuilder, ByVal pT4 As System.Text.StringBuilder, ByVal pT5 As System.Text.StringBuilder, ByVal pZ As System.Text.StringBuilder,
        ByVal pX As System.Text.StringBuilder, ByVal pY As System.Text.StringBuilder, ByVal bF As Boolean, ByVal bS As Boolean, ByVal pI As System.Text.StringBuilder,
        ByVal nPID As Integer, ByVal bPO As Boolean, ByVal chCallSeelctMfg As System.Text.StringBuilder, ByVal chCallSelectPartNum As System.Text.StringBuilder) As Integer
    End Function

    Private Declare Function PriceInformation Lib "CatalogReaderDll.dll" Alias "PriceInformation" (ByVal chPN As String, ByVal chMFC As String,
            ByVal chPZ As String, ByVal chON As String, ByVal chOD As String, ByVal chPL As String,
            ByVal chPD As String, ByVal lpsTempFile As String, ByVal bUpdatePD As Boolean, ByVal nPID As Integer) As Integer

    Public Shared Function CatReaderStringBuilder(ByVal Pm As System.Text.StringBuilder, ByVal pP As System.Text.StringBuilder, ByVal pX As System.Text.StringBuilder, ByVal pY As System.Text.StringBuilder, ByVal pID As Integer) As Integer

        ' Arguments follow the 17-parameter order: pT1 to pT5, pZ, pI and both trailing select
        ' arguments get fresh empty builders, bF and bS are False, and bPO is True. Anything
        ' written into those fresh buffers is dropped when the call returns.
        Return CatalogReaderStringBuilder(Pm, pP, New System.Text.StringBuilder(""), New System.Text.StringBuilder(""), New System.Text.StringBuilder(""), New System.Text.StringBuilder(""), New System.Text.StringBuilder(""), New System.Text.StringBuilder(""), pX, pY, False, False, New System.Text.StringBuilder(""), pID, True, New System.Text.StringBuilder(""), New System.Text.StringBuilder(""))
    End Function

    Public Shared Function CatReader(ByVal Pm As String, ByVal pP As String, ByVal pX As String, ByVal pY As String, ByVal pID As Integer) As Integer

        ' String counterpart of the call above, with the same fixed values in the same positions.
        Return CatalogReader (Pm, pP, "", "", "", "", "", "", pX, pY, False, False, "", pID, True, "", "")
    End Function


    Public Shared Function PriceInfo(ByVal pN As String, ByVal catalogCode As String, ByVal optionsPassed As String, _
        ByVal tempFileName As String, _
            ByVal pID As Integer) As Integer
        ' catalogCode goes in as chMFC and optionsPassed as chON. chPZ is fixed to "1", chOD, chPL
        ' and chPD are empty, and bUpdatePD is True.
        Return PriceInformation(pN, catalogCode, "1", optionsPassed, "", "", "", tempFileName, True, pID)
    End Function

End Class
