''' <summary>
''' Wraps the native catalog reader behind shared helpers that add the class-wide pID constant, so
''' callers never supply that number. GetCatalogReader, GetCatalogReaderStringBuilder and
''' GetPriceInformation each forward their arguments to the matching cCatalogreaderdll32 wrapper.
''' The two catalog calls then pump the window message queue once the blocking native call returns.
''' WriteOptionToTempFile writes an option string through VB file number 1.
''' </summary>
Public Class cCatalogReader
    Private Const pID As Integer = 301

    Public Shared Sub WriteOptionToTempFile(ByVal sON As String, ByVal sTempY As String)
        ' File number 1 is fixed, so whatever is open on it is closed first; FileOpen would fail
        ' on a number still in use.
        FileClose(1) 'make sure everything is closed to start

        FileOpen(1, sTempY, OpenMode.Output)

        ' Output mode creates or truncates the file, and PrintLine adds its own CRLF, so the file
        ' holds sON followed by CRLF, CR, CRLF, CRLF.
        PrintLine(1, sON & vbCrLf & vbCr & vbCrLf)
        FileClose(1)

    End Sub

    Public Shared Sub GetCatalogReaderStringBuilder(ByVal Pm As System.Text.StringBuilder, ByVal Pp As System.Text.StringBuilder _
                                       , ByVal sTempFileNameX As System.Text.StringBuilder, ByVal sTempFileNameY As System.Text.StringBuilder, Optional ByVal isProjectSpec As Boolean = False)


        Dim NoptionsX As New System.Text.StringBuilder
        Dim NoptionsY As New System.Text.StringBuilder
        Dim err As Integer = cCatalogreaderdll32.CatReaderStringBuilder(Pm, Pp, sTempFileNameX, sTempFileNameY, pID)

        Application.DoEvents()
    End Sub
    Public Shared Sub GetCatalogReader(ByVal Pm As String, _
    ByVal Pp As String, ByVal sTempFileNameX As String, ByVal sTempFileNameY As String _
    , Optional ByVal isProjectSpec As Boolean = False)

        Dim NoptionsX As New System.Text.StringBuilder
        Dim NoptionsY As New System.Text.StringBuilder

        Dim err As Integer = cCatalogreaderdll32.CatReader(Pm, Pp, sTempFileNameX, sTempFileNameY, pID)

        Application.DoEvents()
    End Sub

    Public Shared Sub GetPriceInformation(ByVal pN As String, ByVal catalogCode As String, ByVal optionsPassed As String, _
    ByVal tempFileName As String, _
    Optional ByVal isProjectSpc As Boolean = False)

        Dim err As Integer = cCatalogreaderdll32.PriceInfo(pN, catalogCode, optionsPassed, tempFileName, pID)
    End Sub

End Class
