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

    ''' <summary>
    ''' End stops the process at once, so no code after a call to this runs. The shared objects are
    ''' released first.
    ''' </summary>
    Public Sub EndTheProgram()
        cPB = Nothing
        cColor = Nothing
        cCopy = Nothing
        cPrint = Nothing
        ' A class library can't use End: the process is ended the same way.
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' The step after the project manager has closed on a project, in the exe's Main and in the
    ''' plug-in: the project's folders, the version in the INI, then the designer (modal).
    ''' </summary>
    Public Sub ShowPanelBuilder(ByVal AppProdName As String, ByVal frmTileMenu As frmPanelBuilder)
        ' These paths are copied only after ShowProjectBuilt, once the project is chosen.
        strThe3DSym_Dir = CPB.The3DSym_Dir
        strTheProjectName = CPB.ThheProjectNam
        strTheProjectPath = CPB.TheProjectPath
        strPathINI = CPB.PathINI
        strTheSIFFiles_Dir = CPB.TheSIFFiles_Dir
        strVersion = Application.ProductVersion.ToString()
        ' Writes the version under section PPTFE, key Version.
        CPB.INI_Write(AppProdName, "Version", strVersion, strPathINI)
        Application.DoEvents()

        frmTileMenu.ShowDialog()
    End Sub

    ''' <summary>
    ''' The host's project file is the plug-in's data base: the panel builder starts on it as the
    ''' exe starts (licence, checks, AutoCAD link, INI, colours, splash).
    ''' </summary>
    Private Function StartUpLoadDataBase(ByVal tmpFilePath As String) As Boolean
        If Not File.Exists(tmpFilePath) Then Return False
        Return cPB.StartApp(False, False, AppDomain.CurrentDomain.BaseDirectory, "ZenneRex", My.Resources.Splash, planSymbol2D, planName2D, _
                            My.Resources.PPTLE, 425, "PPTFE", CatalogCode, STITLE)
    End Function

    Public DataTableTLE As DataTable
    ''' <summary>
    ''' Holds the TLE data of the plug-in's start; nothing reads it yet.
    ''' </summary>
    Private Sub LoadDataTableTLE()
        DataTableTLE = New DataTable("TLE")
    End Sub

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
