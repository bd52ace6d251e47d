Imports System.IO
Imports System.Data.OleDb

Module mMain




    Public Function StartPB(ByVal tmpFilePath As String) As Boolean
        Dim dtModif As Date
        ' Throws for a path shorter than four characters. The extension test ignores case, so
        ' ".CSN" is accepted.
        If tmpFilePath.Substring(tmpFilePath.Length - 4).ToLower = ".csn" Then
            mDeclare.TmpProjectFile = tmpFilePath
            dtModif = New FileInfo(tmpFilePath).LastWriteTime

        Else
            ' With any other extension, nothing in mDeclare has been changed yet.
            Return False
        End If

        mDeclare.PBwintype = "TLE"


        'Get database
        If StartUpLoadDataBase(tmpFilePath) Then
            'Load DataTableTLE
            LoadDataTableTLE()

        Else
            Return False
        End If
        Return True
    End Function

#Region "Other Hole sizes list"
    ''' <summary>
    ''' As a module field, this list lives for the whole process and keeps its entries between
    ''' launches.
    ''' </summary>
    Public OtherHoleSizeslist As New List(Of String)
#End Region

#Region "Step for decreasing value of opttab.selectedindex after removing condenser panel (special case)"
    Public Call_From_MakeWSRoom_RemoveCondPanel As Boolean = False
#End Region


End Module
