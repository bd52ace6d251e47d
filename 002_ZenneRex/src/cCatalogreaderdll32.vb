' Declares managed entry points into the native CatalogReaderDll.dll and thin wrappers that fill
' in their long argument lists. Two declarations bind to the same native CatalogReader entry
' point, one passing String arguments and one passing StringBuilder arguments. CatReader and
' CatReaderStringBuilder forward only the two inputs, the two file names and the process id, and
' supply fixed values for every other slot. PriceInfo does the same for the Ansi PriceInformation
' declaration. Results come back as the integer the native call returns, and through the files
' whose names the callers pass in.
Imports System.Runtime.InteropServices

Public Class cCatalogreaderdll32

    ''' <summary>
    ''' A String parameter declared this way is marshaled in only, so any text the native side puts
    ''' into it is not copied back. Output has to come back through the files named by pX and pY.
    ''' </summary>
    <DllImport("CatalogReaderDll.dll", EntryPoint:="CatalogReader")> _
    Public Shared Function CatalogReader(ByVal pM As String, ByVal pP As String, _
                                         ByVal pT1 As String, ByVal pT2 As String, _
                                         ByVal pT3 As String, ByVal pT4 As String, _
                                         ByVal pT5 As String, ByVal pZ As String, _
                                         ByVal pX As String, ByVal pY As String, _
                                         ByVal bF As Boolean, ByVal bS As Boolean, _
                                         ByVal pI As String, ByVal nPID As Integer, _
                                         ByVal bPO As Boolean, ByVal chCallSeelctMfg As String, _
                                         ByVal chCallSelectPartNum As String) As Integer
    End Function



    ''' <summary>
    ''' This binds to the same native entry point as CatalogReader. StringBuilder arguments are
    ''' marshaled as writable buffers, so text the native code writes into them is copied back to
    ''' the managed side.
    ''' </summary>
    <DllImport("CatalogReaderDll.dll", EntryPoint:="CatalogReader")> _
    Public Shared Function CatalogReaderStringBuilder(ByVal pM As System.Text.StringBuilder, ByVal pP As System.Text.StringBuilder, _
                                                      ByVal pT1 As System.Text.StringBuilder, ByVal pT2 As System.Text.StringBuilder, _
                                                      ByVal pT3 As System.Text.StringBuilder, ByVal pT4 As System.Text.StringBuilder, _
                                                      ByVal pT5 As System.Text.StringBuilder, ByVal pZ As System.Text.StringBuilder, _
                                                      ByVal pX As System.Text.StringBuilder, ByVal pY As System.Text.StringBuilder, _
                                                      ByVal bF As Boolean, ByVal bS As Boolean, _
                                                      ByVal pI As System.Text.StringBuilder, ByVal nPID As Integer, _
                                                      ByVal bPO As Boolean, ByVal chCallSeelctMfg As System.Text.StringBuilder, _
                                                      ByVal chCallSelectPartNum As System.Text.StringBuilder) As Integer
    End Function



    ''' <summary>
    ''' Only Pm, pP, pX, pY and pID come from the caller. Every other text slot gets its own new
    ''' empty builder, bF and bS are False, and bPO is True.
    ''' </summary>
    Shared Function CatReaderStringBuilder(ByVal Pm As System.Text.StringBuilder, ByVal pP As System.Text.StringBuilder, _
                                           ByVal pX As System.Text.StringBuilder, ByVal pY As System.Text.StringBuilder, _
                                           ByVal pID As Integer) As Integer

        ' The argument order must match the native signature slot for slot. pX and pY sit ninth
        ' and tenth, after six empty text arguments, and pID follows pI. Shifting one position
        ' would hand a file name to a flag or text slot.
        Return (CatalogReaderStringBuilder(Pm, pP, New System.Text.StringBuilder(""), New System.Text.StringBuilder(""), _
                                           New System.Text.StringBuilder(""), New System.Text.StringBuilder(""), _
                                           New System.Text.StringBuilder(""), New System.Text.StringBuilder(""), _
                                           pX, pY, False, False, New System.Text.StringBuilder(""), pID, True, _
                                           New System.Text.StringBuilder(""), New System.Text.StringBuilder("")))
    End Function


    ''' <summary>
    ''' This is the String form of CatReaderStringBuilder, with the same fixed slots. The native
    ''' integer result is returned unchanged.
    ''' </summary>
    Shared Function CatReader(ByVal Pm As String, ByVal pP As String, ByVal pX As String, ByVal pY As String, ByVal pID As Integer) As Integer

        ' Literal "" values fill the unused text slots. Under String marshaling nothing the native
        ' side writes into them comes back.
        Return (CatalogReader(Pm, pP, "", "", "", "", "", "", pX, pY, False, False, "", pID, True, "", ""))
    End Function

    ''' <summary>
    ''' Ansi marshals every string as a single-byte code page string, so characters outside that
    ''' code page do not reach the native side intact. chON is passed in only (LPStr): a Declare
    ''' copies its other strings back, and the options' no-break spaces did not survive that trip.
    ''' </summary>
    Private Declare Ansi Function PriceInformation Lib "CatalogReaderDll.dll" (ByVal chPN As String, _
                                                                               ByVal chMFC As String, ByVal chPZ As String, _
                                                                               <MarshalAs(UnmanagedType.LPStr)> ByVal chON As String, ByVal chOD As String, _
                                                                               ByVal chPL As String, ByVal chPD As String, _
                                                                               ByVal lpsTempFile As String, ByVal bUpdatePD As Boolean, _
                                                                               ByVal nPID As Integer) As Integer

    ''' <summary>
    ''' This forwards a price request to PriceInformation and returns its integer result without
    ''' checking it.
    ''' </summary>
    Shared Function PriceInfo(ByVal pN As String, ByVal catalogCode As String, ByVal optionsPassed As String, _
                              ByVal tempFileName As String, ByVal pID As Integer) As Integer

        ' The slots are filled in the order chPN, chMFC, chPZ, chON, chOD, chPL, chPD,
        ' lpsTempFile, bUpdatePD, nPID. So optionsPassed lands in chON and tempFileName in
        ' lpsTempFile, chPZ is fixed at "1", the next three texts are "X", and bUpdatePD is True.
        Return (PriceInformation(pN, catalogCode, ("1"), optionsPassed, ("X"), ("X"), ("X"), tempFileName, True, pID))

    End Function

End Class
