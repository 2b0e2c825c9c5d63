Module tpCentralMod


    '-----------------------------------------------------------------------------
    ' Variables
    '-----------------------------------------------------------------------------
#Region "Variables"

    Public Structure tpDataPathRec
        Dim Root As String       ' tpCentral's data folder
        Dim Database As String       ' Root\tpData.mdb, the main database with the companies
    End Structure

    Public tpDataPath As tpDataPathRec

#End Region


    '-----------------------------------------------------------------------------
    ' tpCentral's Data
    '-----------------------------------------------------------------------------
#Region "tpCentral's Data"

    ''' <summary>
    ''' Reads the data folder that tpCentral stores for the user and fills tpDataPath. False when
    ''' the value is missing or the main database is not there.
    ''' </summary>
    Public Function TPGetDataPath() As Boolean
        Dim tpRoot As String
        tpRoot = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\ZalvaRex\tpCentral", "DataPath", "")
        If (tpRoot <> "") Then
            tpDataPath.Root = tpRoot
            tpDataPath.Database = System.IO.Path.Combine(tpRoot, "tpData.mdb")
            Return IO.File.Exists(tpDataPath.Database)
        End If
        Return False
    End Function

    Public Function TPChangeDatabaseDataSource(ByVal ConnectionString As String, ByVal DataSource As String) As String
        Dim tpParts() As String = ConnectionString.Split(";"c)
        Dim I As Integer
        For I = 0 To tpParts.GetUpperBound(0)
            If tpParts(I).Trim.StartsWith("Data Source=", StringComparison.OrdinalIgnoreCase) Then
                tpParts(I) = "Data Source=" & DataSource
            End If
        Next
        Return String.Join(";", tpParts)
    End Function

    ''' <summary>
    ''' The pay-period folder that tpCentral last extracted, from the first line of
    ''' Root\ExportFile.tmp. FileName is left as it is when there is no such file.
    ''' </summary>
    Public Sub tpGetExportFileTmp(ByRef FileName As String)
        Dim tpTmp As String
        tpTmp = System.IO.Path.Combine(tpDataPath.Root, "ExportFile.tmp")
        If IO.File.Exists(tpTmp) Then
            FileName = IO.File.ReadAllLines(tpTmp)(0)
        End If
    End Sub

    ''' <summary>
    ''' The file's lines joined by vbCrLf, whichever line ends the file was written with.
    ''' </summary>
    Public Function tpReadFile(ByVal FileName As String) As String
        Return String.Join(vbCrLf, IO.File.ReadAllLines(FileName))
    End Function


#End Region


End Module
