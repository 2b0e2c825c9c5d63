' Exports worked time from an extracted pay-period database to a comma-separated payroll upload
' file, and keeps the export settings in a small definition file. On load the form finds the data
' path and points the shared connection-string setting at the main database. It fills the company
' list and restores saved settings. Picking a company rebuilds the pay-period list, and each combo
' change rebuilds the pay-period folder path. Export first repoints the same setting at that
' folder's tpData.mdb, then reads the transactions through it and writes two record blocks.
' Closing saves the settings and ends the program.
Imports System.IO
Imports System.Data
Imports System.Data.OleDb

Public Class Exp_Torvanor
    Dim tpConnection As New System.Data.OleDb.OleDbConnection
    Dim tpDataSet As New DataSet
    Dim tpDataAdaptor As New OleDbDataAdapter
    Dim tpSql As String
    ''' <summary>
    ''' Folder of the chosen pay period, built as data root, then company name, then pay-period
    ''' folder name; rebuilt on load, on export and whenever either combo box changes.
    ''' </summary>
    Dim tpPayPeriodFileName As String
    Dim DefinitionFileName As String
    ''' <summary>
    ''' Full path of the saved settings file. It is set on load before GetDefinitions runs, and
    ''' SetDefinitions reuses it on close.
    ''' </summary>
    Dim tpDefinitionFileName As String
    ''' <summary>
    ''' Period start and end dates, written through ByRef by tpGetPeriodDates.
    ''' </summary>
    Dim tpBeginPP As Date
    Dim tpEndPP As Date

    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click

        ' Save the export settings even if no periods were kept open.
        SetDefinitions()

        End
    End Sub

    Private Sub BtnBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBrowse.Click
        FolderBrowser.SelectedPath = TxtFileLocation.Text
        FolderBrowser.ShowDialog()
        TxtFileLocation.Text = FolderBrowser.SelectedPath
    End Sub

    Private Sub BtnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        ' The folder is rebuilt here from the current combo texts rather than trusting the value
        ' kept from the last change event.
        tpPayPeriodFileName = System.IO.Path.Combine(tpDataPath.Root, cboxCompany.Text)
        tpPayPeriodFileName = System.IO.Path.Combine(tpPayPeriodFileName, cboxPayPeriods.Text)
        ' NavigateRecords reads the connection-string setting that tpGetPeriodDates has just
        ' repointed, so a failed lookup must stop the export.
        If tpGetPeriodDates(tpPayPeriodFileName, tpBeginPP, tpEndPP) Then
            Call NavigateRecords()
        End If
    End Sub

    ''' <summary>
    ''' Repoints the shared connection setting at the period folder's tpData.mdb and reads the
    ''' period's start and end dates from the first system row. Any exception returns False, for
    ''' example a missing database or an empty system table where Rows(0) throws. In that case
    ''' TBegin and TEnd keep whatever they held.
    ''' </summary>
    Function tpGetPeriodDates(ByVal PPPath As String, ByRef TBegin As Date, ByRef TEnd As Date) As Boolean
        Dim tpDat As DataTable
        tpGetPeriodDates = False
        Try
            ' Saving the setting matters because every table adapter created later, including
            ' those in NavigateRecords, takes its connection string from this setting.
            My.Settings.Item("TPDataConnectionString") = TPChangeDatabaseDataSource(My.Settings.Item("TPDataConnectionString"), PPPath & "\tpData.mdb")
            My.Settings.Save()
            taExtSystem.Connection.ConnectionString = My.Settings.Item("TPDataConnectionString")
            taExtSystem.Fill(DsExtractData.tblSystem)
            tpDat = DsExtractData.tblSystem
            TBegin = tpDat.Rows(0).Item("StartDatePeriod")
            TEnd = tpDat.Rows(0).Item("EndDatePeriod")
            tpGetPeriodDates = True
        Catch
        End Try
    End Function

    Private Sub NavigateRecords()

        Dim strRegularHours As String
        ' FillByCurrent runs against the period database chosen by the last successful
        ' tpGetPeriodDates call.
        Dim tpdat As New SelteRix.dsExtractDataTableAdapters.tblTransactionsTableAdapter
        tpdat.Connection.ConnectionString = My.Settings.Item("TPDataConnectionString")
        tpdat.FillByCurrent(DsExtractData.tblTransactions)
        Dim dt = DsExtractData.tblTransactions
        Dim taProf As New SelteRix.dsExtractDataTableAdapters.tblProfileTableAdapter
        Dim DatePPFileName As String
        Dim strAbsenceHours As String
        Dim dtCurrentPeriod As Date
        Dim AltID As String
        Dim Actual As Double
        Dim ExportType As Integer
        Dim iRow As Integer
        Dim tpSAPFileHDR As String

        strRegularHours = ""
        strAbsenceHours = ""
        Dim deli As String = vbTab


        ' The output folder is created if it is missing, so a typed path that does not yet exist
        ' still works.
        If Not IO.Directory.Exists(TxtFileLocation.Text) Then
            IO.Directory.CreateDirectory(TxtFileLocation.Text)
        End If
        If txtFileName.Text.Trim <> "" Then

            DatePPFileName = System.IO.Path.Combine(TxtFileLocation.Text, txtFileName.Text)

            Dim objStreamWriter As IO.StreamWriter
            ' CreateText overwrites any existing file of the same name.
            objStreamWriter = File.CreateText(DatePPFileName)

            For iRow = 0 To dt.Rows.Count - 1

                ' Time columns hold minutes, so dividing by 60 gives hours.
                Actual = dt.Rows(iRow).Item("TimeAmount") / 60

                ' The alternate ID is looked up for every row, even rows that will emit no record.
                AltID = taProf.GetAltID(dt.Rows(iRow).Item("ptrProfile"))
                ' A positive TimeAmount marks a typed transaction that gives one record or none.
                ' Otherwise the row's regular and overtime columns are each exported on their own.
                If Actual > 0 Then

                    ' Format rounds to two decimals, but the result is stored back into a Double.
                    ' For 90 minutes this gives 1.5, which is written as "1.5", not "1.50".
                    Actual = Format((dt.Rows(iRow).Item("TimeAmount") / 60), "0.00")
                    ExportType = dt.Rows(iRow).Item("TransType")
                    dtCurrentPeriod = dt.Rows(iRow).Item("CalcAsTransDate")
                    ' The variable is reused to hold the date as eight digits: four-digit year,
                    ' two-digit month, two-digit day.
                    DatePPFileName = Format(dtCurrentPeriod, "yyyy") & Format(dtCurrentPeriod, "MM") & Format(dtCurrentPeriod, "dd")

                    ' Transaction types map to the wage or absence codes typed on the form. Types
                    ' 8–13 and 28–30 become absence records with the same begin and end date. Type
                    ' 22 becomes an attendance record, and any other type gives no output.
                    Select Case ExportType
                        Case 8 To 9
                            strAbsenceHours = strAbsenceHours & "2," & AltID & "," & DatePPFileName & "," & DatePPFileName & "," & TxtVac.Text & "," & Actual & vbCrLf
                        Case 12 To 13
                            strAbsenceHours = strAbsenceHours & "2," & AltID & "," & DatePPFileName & "," & DatePPFileName & "," & TxtHoliday.Text & "," & Actual & vbCrLf
                        Case 10 To 11
                            strAbsenceHours = strAbsenceHours & "2," & AltID & "," & DatePPFileName & "," & DatePPFileName & "," & TxtSick.Text & "," & Actual & vbCrLf
                        Case 28
                            strAbsenceHours = strAbsenceHours & "2," & AltID & "," & DatePPFileName & "," & DatePPFileName & "," & txtPTO.Text & "," & Actual & vbCrLf
                        Case 29
                            strAbsenceHours = strAbsenceHours & "2," & AltID & "," & DatePPFileName & "," & DatePPFileName & "," & txtJury.Text & "," & Actual & vbCrLf
                        Case 30
                            strAbsenceHours = strAbsenceHours & "2," & AltID & "," & DatePPFileName & "," & DatePPFileName & "," & txtBereavement.Text & "," & Actual & vbCrLf
                        Case 22
                            strRegularHours = strRegularHours & "1," & AltID & "," & DatePPFileName & "," & TxtRegular.Text & "," & Actual & ",001" & vbCrLf
                    End Select
                Else

                    ' Each positive column adds its own attendance line with the matching code. A
                    ' row with 120 regular minutes and 30 OT1 minutes gives two lines, with 2 and
                    ' 0.5 hours.
                    If dt.Rows(iRow).Item("RegularTime") > 0 Then
                        Actual = Format((dt.Rows(iRow).Item("RegularTime") / 60), "0.00")
                        dtCurrentPeriod = dt.Rows(iRow).Item("CalcAsTransDate")
                        DatePPFileName = Format(dtCurrentPeriod, "yyyy") & Format(dtCurrentPeriod, "MM") & Format(dtCurrentPeriod, "dd")
                        strRegularHours = strRegularHours & "1," & AltID & "," & DatePPFileName & "," & TxtRegular.Text & "," & Actual & ",001" & vbCrLf
                    End If
                    If dt.Rows(iRow).Item("OT1") > 0 Then
                        Actual = Format((dt.Rows(iRow).Item("OT1") / 60), "0.00")
                        dtCurrentPeriod = dt.Rows(iRow).Item("CalcAsTransDate")
                        DatePPFileName = Format(dtCurrentPeriod, "yyyy") & Format(dtCurrentPeriod, "MM") & Format(dtCurrentPeriod, "dd")
                        strRegularHours = strRegularHours & "1," & AltID & "," & DatePPFileName & "," & TxtOT1.Text & "," & Actual & ",001" & vbCrLf
                    End If
                    If dt.Rows(iRow).Item("OT2") > 0 Then
                        Actual = Format((dt.Rows(iRow).Item("OT2") / 60), "0.00")
                        dtCurrentPeriod = dt.Rows(iRow).Item("CalcAsTransDate")
                        DatePPFileName = Format(dtCurrentPeriod, "yyyy") & Format(dtCurrentPeriod, "MM") & Format(dtCurrentPeriod, "dd")
                        strRegularHours = strRegularHours & "1," & AltID & "," & DatePPFileName & "," & TxtOT2.Text & "," & Actual & ",001" & vbCrLf
                    End If
                End If
            Next

            ' Records are built up in two strings during the loop so that each block can be
            ' written under its own three header lines afterwards: attendance first, then absence.
            tpSAPFileHDR = "2010,P0000,P2010,P2010,P2010,P2010"
            objStreamWriter.WriteLine(tpSAPFileHDR)

            tpSAPFileHDR = """Record Indicator"",PERNR,BEGDA,LGART,ANZHL,EITXT"
            objStreamWriter.WriteLine(tpSAPFileHDR)

            tpSAPFileHDR = """Attendance type (Constant)"",""Personnel Number"",""Date (YYYYMMDD)"",""Wage Type (refer Wage type list)"",Number,""Unit (Hrs = 001)"""
            objStreamWriter.WriteLine(tpSAPFileHDR)

            ' Each accumulated line ends in a line break, so the last piece after splitting is
            ' empty. The loop stops one short of the upper bound to skip it.
            Dim tpstr() As String = strRegularHours.Split(vbCrLf)
            Dim tpli As Integer
            Dim tpstrLine As String
            For tpli = 0 To tpstr.GetUpperBound(0) - 1
                tpstrLine = tpTorvanorMod.Trim_CRLF(tpstr(tpli))
                objStreamWriter.WriteLine(tpstrLine)
            Next

            tpSAPFileHDR = "2001,P0000,P2001,P2001,P2001,P2001"
            objStreamWriter.WriteLine(tpSAPFileHDR)

            tpSAPFileHDR = """Record Indicator"",PERNR,BEGDA,ENDA,AWART,STDAZ"
            objStreamWriter.WriteLine(tpSAPFileHDR)

            tpSAPFileHDR = """Absence Type (Constant)"",""Personnel Number"",""Begin Date (YYYYMMDD)"",""End Date (YYYYMMDD)"",""Absence Type"",""Hours"""
            objStreamWriter.WriteLine(tpSAPFileHDR)

            Dim tpstr2() As String = strAbsenceHours.Split(vbCrLf)
            For tpli = 0 To tpstr2.GetUpperBound(0) - 1
                tpstrLine = tpTorvanorMod.Trim_CRLF(tpstr2(tpli))
                objStreamWriter.WriteLine(tpstrLine)
            Next

            ' The success message is shown only after the writer is closed and the file is
            ' complete.
            objStreamWriter.Close()
            MsgBox("The export was created successfully!", vbInformation, "Successful Export")
        Else
            MsgBox("You must enter a name for the file to continue.", vbInformation, "Export Error")
        End If

    End Sub

    Sub GetDefinitions()
        Dim tpFoldPath As String
        Dim tpRD As String
        Dim tpLine() As String

        tpFoldPath = IO.Directory.GetParent(tpDefinitionFileName).FullName
        ' The parent folder is created here so the later SetDefinitions call can write the file on
        ' close.
        If Not IO.Directory.Exists(tpFoldPath) Then
            IO.Directory.CreateDirectory(tpFoldPath)
        End If

        If IO.File.Exists(tpDefinitionFileName) Then
            Try
                tpRD = tpReadFile(tpDefinitionFileName)
                ' Trim on each value removes any line-break characters left over after the split.
                tpLine = tpRD.Split(vbCrLf)
                TxtFileLocation.Text = tpLine(2).Trim
                txtFileName.Text = tpLine(3).Trim
                TxtRegular.Text = tpLine(4).Trim
                TxtOT1.Text = tpLine(5).Trim
                TxtOT2.Text = tpLine(6).Trim
                txtOT3.Text = tpLine(7).Trim
                TxtVac.Text = tpLine(8).Trim
                TxtHoliday.Text = tpLine(9).Trim
                TxtSick.Text = tpLine(10).Trim
                txtPTO.Text = tpLine(11).Trim
                txtJury.Text = tpLine(12).Trim
                txtBereavement.Text = tpLine(13).Trim

            Catch
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes a fixed layout: a version marker, a separator, then twelve form values whose
    ''' positions GetDefinitions depends on. If the file cannot be written, the error is ignored.
    ''' </summary>
    Sub SetDefinitions()
        Try
            Dim objStreamWriter
            objStreamWriter = File.CreateText(tpDefinitionFileName)

            objStreamWriter.WriteLine("V4.00")
            objStreamWriter.WriteLine("*******************************")
            objStreamWriter.WriteLine(TxtFileLocation.Text)
            objStreamWriter.WriteLine(txtFileName.Text)
            objStreamWriter.WriteLine(TxtRegular.Text)
            objStreamWriter.WriteLine(TxtOT1.Text)
            objStreamWriter.WriteLine(TxtOT2.Text)
            objStreamWriter.WriteLine(txtOT3.Text)
            objStreamWriter.WriteLine(TxtVac.Text)
            objStreamWriter.WriteLine(TxtHoliday.Text)
            objStreamWriter.WriteLine(TxtSick.Text)
            objStreamWriter.WriteLine(txtPTO.Text)
            objStreamWriter.WriteLine(txtJury.Text)
            objStreamWriter.WriteLine(txtBereavement.Text)

            objStreamWriter.Close()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Only the exact, case-sensitive text "True" gives True; "true" or "TRUE" give False.
    ''' </summary>
    Function ToBoolean(ByVal S As String) As Boolean
        If S = "True" Then
            ToBoolean = True
        Else
            ToBoolean = False
        End If
    End Function

    ''' <summary>
    ''' Builds a name from Loc, the period end date as month, day and two-digit year, and ".csv".
    ''' Loc is joined as plain text, so it needs its own trailing separator. The lookup's result is
    ''' not checked, so a failed lookup reuses the previous end date.
    ''' </summary>
    Function tpCreateFileName(ByVal FN As String, ByVal Loc As String) As String
        tpGetPeriodDates(FN, tpBeginPP, tpEndPP)
        tpCreateFileName = Loc & Format$(tpEndPP, "MMddyy") & ".csv"
    End Function

    Function GetProgramTitle() As String
        Dim tpTitle As String
        tpTitle = ""

        '----- GET VERSION INFO FROM EXECUTING ASSEMBLY
        Dim myAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim myAssemblyName As System.Reflection.AssemblyName = myAssembly.GetName()
        ' The first four characters of the assembly name are dropped, so a name shorter than four
        ' characters throws here. A name "AbcdXyz" at version 1.2.3 gives "Xyz Export    Version:
        ' 1.2.3".
        tpTitle = myAssemblyName.Name.Substring(4) & " Export    "
        tpTitle = tpTitle & "Version: " & myAssemblyName.Version.Major & "." & _
            myAssemblyName.Version.Minor & "." & myAssemblyName.Version.Build
        GetProgramTitle = tpTitle

    End Function

    ''' <summary>
    ''' Fills the pay-period combo with the subfolder names of the selected company's folder, in
    ''' reverse of the order GetDirectories returns, and selects the first. When the folder is
    ''' missing or empty, a single placeholder item is shown instead. A non-empty FN is read as a
    ''' period folder path: its last name selects the period and its parent's name selects the
    ''' company.
    ''' </summary>
    Sub UpdatePayPeriodList(ByVal FN As String)
        Dim I As Object
        Dim tpFold As String
        Dim tpFoldData As String
        Dim tpLast As String

        tpFold = System.IO.Path.Combine(tpDataPath.Root, cboxCompany.Text)
        If IO.Directory.Exists(tpFold) Then
            Dim dirs() As String = IO.Directory.GetDirectories(tpFold)
            Array.Reverse(dirs)
            If dirs.GetUpperBound(0) >= 0 Then
                cboxPayPeriods.Items.Clear()
                For I = 0 To dirs.GetUpperBound(0)
                    cboxPayPeriods.Items.Add(System.IO.Path.GetFileName(dirs(I)))
                Next
                cboxPayPeriods.SelectedIndex = 0
            Else
                cboxPayPeriods.Items.Clear()
                cboxPayPeriods.Items.Add("No Extracted Pay Period")
                cboxPayPeriods.SelectedIndex = 0
            End If
        Else
            cboxPayPeriods.Items.Clear()
            cboxPayPeriods.Items.Add("No Extracted Pay Period")
            cboxPayPeriods.SelectedIndex = 0
        End If
        If FN <> "" Then
            tpFoldData = System.IO.Path.GetFileName(FN)
            tpLast = System.IO.Path.GetDirectoryName(FN)
            tpLast = System.IO.Path.GetFileName(tpLast)
            cboxCompany.Text = tpLast
            cboxPayPeriods.Text = tpFoldData
            cboxCompany.SelectedText = tpLast
            cboxPayPeriods.SelectedText = tpFoldData
        End If
    End Sub

    ''' <summary>
    ''' The list is rebuilt before the path so the path uses the newly selected first pay period.
    ''' </summary>
    Private Sub cboxCompany_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxCompany.SelectedIndexChanged
        UpdatePayPeriodList("")

        tpPayPeriodFileName = System.IO.Path.Combine(tpDataPath.Root, cboxCompany.Text)
        tpPayPeriodFileName = System.IO.Path.Combine(tpPayPeriodFileName, cboxPayPeriods.Text)
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdates.Click
        tpCheckForUpdates()
    End Sub

    ''' <summary>
    ''' Brings an already running updater to the front by process ID. Otherwise it starts the
    ''' updater from the subfolder under the program folder, with the /checknow argument. Launch
    ''' failures are reported in two message boxes and not rethrown.
    ''' </summary>
    Function tpCheckForUpdates() As Boolean
        Dim I As Object
        Dim tpProcesses() As System.Diagnostics.Process
        Dim tpAppID As Integer
        Dim startInfo As New ProcessStartInfo
        Dim tpMod As String
        tpMod = System.Windows.Forms.Application.StartupPath
        startInfo.FileName = tpMod & "\" & "Payroll Export Updaters" & "\Exp_SelteRix_Updater.exe"
        startInfo.Arguments = "/checknow"

        If System.Diagnostics.Process.GetProcessesByName("Exp_SelteRix_Updater").Length > 0 Then
            tpProcesses = System.Diagnostics.Process.GetProcesses
            For I = 0 To tpProcesses.GetUpperBound(0)
                If tpProcesses(I).ProcessName = "Exp_SelteRix_Updater" Then
                    tpAppID = tpProcesses(I).Id
                    Exit For
                End If
            Next
            AppActivate(tpAppID)
        Else
            Try
                System.Diagnostics.Process.Start(startInfo)
            Catch ex As Exception
                MsgBox(ex.Message)
                MsgBox("Failed to launch SAP-Thrive Updater." & vbCrLf & vbCrLf & "Check to make sure that SAP-Thrive Updater is installed on this computer.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            End Try

        End If

    End Function

    Private Sub cboxPayPeriods_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxPayPeriods.SelectedIndexChanged
        tpPayPeriodFileName = System.IO.Path.Combine(tpDataPath.Root, cboxCompany.Text)
        tpPayPeriodFileName = System.IO.Path.Combine(tpPayPeriodFileName, cboxPayPeriods.Text)
    End Sub

    Private Sub btnUserGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserGuide.Click


        Dim path As String = System.Windows.Forms.Application.StartupPath
        ' Process.Start opens the PDF with whatever program the shell links to that file type.
        System.Diagnostics.Process.Start(path & "\" & "PaychoiceExport.pdf")
    End Sub

    Private Sub Exp_Torvanor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Text = GetProgramTitle()

        ' Everything below depends on the data path; without it the program shows a message and
        ' ends before any other setup.
        If TPGetDataPath() Then
            ' Sets the default export folder before GetDefinitions runs, so a saved folder in the
            ' settings file replaces it.
            TxtFileLocation.Text = System.IO.Path.Combine(tpDataPath.Root, "Export")

            ' Points the shared connection setting at the main database. Later, tpGetPeriodDates
            ' repoints it at a period database.
            My.Settings.Item("TPDataConnectionString") = TPChangeDatabaseDataSource(My.Settings.Item("TPDataConnectionString"), tpDataPath.Database)
            My.Settings.Save()

            taCompany.Connection.ConnectionString = My.Settings.Item("TPDataConnectionString")
            taTotals.Connection.ConnectionString = My.Settings.Item("TPDataConnectionString")
            taExtProfile.Connection.ConnectionString = My.Settings.Item("TPDataConnectionString")
            taExtSystem.Connection.ConnectionString = My.Settings.Item("TPDataConnectionString")
            taCompany.Fill(DsTPData.tblCompany)
            tpPayPeriodFileName = ""
            ' tpPayPeriodFileName is cleared first, so unless tpGetExportFileTmp puts a path into
            ' it, UpdatePayPeriodList receives an empty name and does not override the combo
            ' selections.
            tpGetExportFileTmp(tpPayPeriodFileName)
            UpdatePayPeriodList(tpPayPeriodFileName)

            tpPayPeriodFileName = System.IO.Path.Combine(tpDataPath.Root, cboxCompany.Text)
            tpPayPeriodFileName = System.IO.Path.Combine(tpPayPeriodFileName, cboxPayPeriods.Text)

            tpDefinitionFileName = System.IO.Path.Combine(tpDataPath.Root, "ExportDef\TP_SelteRix.def")
            GetDefinitions()
            ' The folder browser opens at the restored folder, which may have come from the
            ' settings file.
            FolderBrowser.SelectedPath = TxtFileLocation.Text
        Else
            MsgBox("The data path has not been established." & vbCrLf & vbCrLf & "Run 'tpCentral' and configure you software before attempting to export time data.", MsgBoxStyle.Information)
            End
        End If


    End Sub

End Class
