Public Class cCatalogReader
    ''' <summary>
    ''' Every native call made from this class passes this value as nPID.
    ''' </summary>
    Const pID As Integer = 301


    Public Shared Sub WriteOptionToTempFile(ByVal sON As String, ByVal sTempY As String)
        ' Closing file number 1 first lets FileOpen reuse that number even if an earlier call left
        ' it open.
        FileClose(1)
        FileOpen(1, sTempY, OpenMode.Output)
        ' Output mode truncates the file, so it holds only this option text and the line breaks
        ' written after it.
        PrintLine(1, sON & vbCrLf & vbCr & vbCrLf)
        FileClose(1)
    End Sub

#Region "New CatalogReader Function"



    Public Shared Sub GetCatalogReaderStringBuilder(ByVal Pm As System.Text.StringBuilder, ByVal Pp As System.Text.StringBuilder, _
                                                    ByVal sTempFileNameX As System.Text.StringBuilder, ByVal sTempFileNameY As System.Text.StringBuilder, _
                                                    Optional ByVal isProjectSpec As Boolean = False)


        Dim t1 As New System.Text.StringBuilder
        Dim t2 As New System.Text.StringBuilder
        Dim Ret As Integer = cCatalogreaderdll32.CatReaderStringBuilder(Pm, Pp, sTempFileNameX, sTempFileNameY, pID)

        ' Lets the form process pending messages once the blocking native call has returned.
        Application.DoEvents()

    End Sub

    Public Shared Sub GetCatalogReader(ByVal Pm As String, ByVal Pp As String, ByVal sTempFileNameX As String, ByVal sTempFileNameY As String, Optional ByVal isProjectSpec As Boolean = False)

        Dim t1 As New System.Text.StringBuilder
        Dim t2 As New System.Text.StringBuilder

        Dim Ret As Integer = cCatalogreaderdll32.CatReader(Pm, Pp, sTempFileNameX, sTempFileNameY, pID)

        Application.DoEvents()

    End Sub

#End Region

#Region "New Price Information Function"

    ''' <summary>
    ''' Gets Price Information.  The results are stored in the tempFileName parameter
    ''' </summary>
    ''' <param name="pN">Part Number of piece you are pricing</param>
    ''' <param name="catalogCode">Catalog Code of selected parent item to price</param>
    ''' <param name="optionsPassed">options to price with.</param>
    ''' <param name="tempFileName">temp name to save result to.</param>
    ''' <param name="isProjectSpc">Check to see if this is a project specific part</param>
    Public Shared Sub GetPriceInformation(ByVal pN As String, ByVal catalogCode As String, ByVal optionsPassed As String, _
                                          ByVal tempFileName As String, Optional ByVal isProjectSpc As Boolean = False)

        Dim Ret As Integer
        ' The native reader writes its results to tempFileName as "PD=", "PL=", "ON=", "OD=",
        ' "OG=" and "OL=" lines, which cPriceLine.getPL reads back.
        Ret = cCatalogreaderdll32.PriceInfo(pN, catalogCode, optionsPassed, tempFileName, pID)

    End Sub

#End Region


End Class
