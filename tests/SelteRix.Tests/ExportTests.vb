' Drives the export form end to end against tpCentral folders built by TpCentralFolder. Each test
' builds the folder and its pay-period databases, then WithForm shows the form so that its Load
' runs. The test then sets controls and clicks buttons, while Answering closes or answers the
' modal boxes and collects their text. The checks cover the company and period lists, the folder
' browser, the CSV that Export writes, the messages for a blank name or a period without a
' database, saving and reloading the settings, and a few helpers.
Imports System.Windows.Forms

Public Class ExportTests
    ''' <summary>
    ''' Builds one tblTransactions insert dated the given day of November 2026 at 08:00, with the
    ''' day padded to two digits. TimeAmount, RegularTime, OT1 and OT2 are in minutes, and
    ''' NotCurrent 1 hides the row from FillByCurrent.
    ''' </summary>
    Private Shared Function Transaction(id As Integer, profile As Integer, day As Integer, type As Integer, minutes As Integer, Optional regular As Integer = 0, Optional ot1 As Integer = 0, Optional ot2 As Integer = 0, Optional notCurrent As Integer = 0) As String
        Return $"INSERT INTO tblTransactions (idxTransaction, ptrProfile, CalcAsTransDate, TransType, TimeAmount, RegularTime, OT1, OT2, NotCurrent) VALUES ({id}, {profile}, '2026-11-{day:00} 08:00:00', {type}, {minutes}, {regular}, {ot1}, {ot2}, {notCurrent})"
    End Function

    ''' <summary>
    ''' The ten wage-code boxes in a fixed order that matches the codes arrays below, index by
    ''' index: TxtVac takes the fifth code, and so on.
    ''' </summary>
    Private Shared Function WageCodes(form As Exp_Torvanor) As TextBox()
        Return {form.TxtRegular, form.TxtOT1, form.TxtOT2, form.txtOT3, form.TxtVac, form.TxtSick, form.TxtHoliday, form.txtPTO, form.txtJury, form.txtBereavement}
    End Function

    <Fact>
    Public Sub ChoosingACompanyListsItsPayPeriods()
        ' Only the first company gets pay periods; the second gets an empty folder and the third
        ' gets no folder at all.
        Dim data As New TpCentralFolder("Acme Tools", "Birch Bakery", "Cedar Farm")
        data.AddPeriod("Acme Tools", "20261018-20261031")
        data.AddPeriod("Acme Tools", "20261101-20261114")
        Directory.CreateDirectory(Path.Combine(data.Root, "Birch Bakery"))

        TpCentralFolder.WithForm(
            Sub(form)
                form.cboxCompany.SelectedIndex = 0
                ' The periods are sorted before comparing, since the test does not rely on the
                ' order in which the form lists the period folders.
                Assert.Equal({"20261018-20261031", "20261101-20261114"}, form.cboxPayPeriods.Items.Cast(Of String).OrderBy(Function(period) period))
                form.cboxCompany.SelectedIndex = 1
                ' An empty company folder and a missing one both leave only the placeholder item.
                Assert.Equal({"No Extracted Pay Period"}, form.cboxPayPeriods.Items.Cast(Of String))
                form.cboxCompany.SelectedIndex = 2
                Assert.Equal({"No Extracted Pay Period"}, form.cboxPayPeriods.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub BrowseOpensAtTheLocationAndTakesTheFolderChosen()
        Dim data As New TpCentralFolder("Acme Tools")
        Dim chosen = Directory.CreateDirectory(Path.Combine(data.Root, "Payroll")).FullName
        Dim openedAt As String = Nothing

        TpCentralFolder.WithForm(
            Sub(form)
                ' The answer records where the dialog opened before changing the path, then
                ' accepts the new folder through the dialog's AcceptButton.
                TpCentralFolder.Answering(AddressOf form.BtnBrowse.PerformClick,
                    Sub(dialog)
                        openedAt = form.FolderBrowser.SelectedPath
                        form.FolderBrowser.SelectedPath = chosen
                        dialog.AcceptButton.PerformClick()
                    End Sub)
                ' With no saved settings, the browser starts at the default location, Root/Export.
                Assert.Equal(Path.Combine(data.Root, "Export"), openedAt)
                Assert.Equal(chosen, form.TxtFileLocation.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheAttendanceAndAbsenceBlocksOfTheCurrentTransactions()
        Dim data As New TpCentralFolder("Acme Tools")
        ' Profiles 101 and 102 have personnel numbers and 103 has none. Types 8 and 9 map to V030,
        ' 10 and 11 to S365, 12 and 13 to H040, and 28, 29 and 30 to P050, J155 and B150. Type 4
        ' and the NotCurrent row leave no line.
        data.AddPeriod("Acme Tools", "20261101-20261114",
            "INSERT INTO tblProfile (idxProfile, AltID) VALUES (101, '00010001')",
            "INSERT INTO tblProfile (idxProfile, AltID) VALUES (102, '00010002')",
            Transaction(1, 101, 2, 1, 0, regular:=480, ot1:=90),
            Transaction(2, 102, 3, 1, 0, regular:=500, ot2:=45),
            Transaction(3, 101, 4, 22, 120),
            Transaction(4, 101, 5, 8, 480),
            Transaction(5, 102, 5, 9, 240),
            Transaction(6, 101, 6, 10, 450),
            Transaction(7, 102, 6, 11, 500),
            Transaction(8, 101, 11, 12, 480),
            Transaction(9, 102, 11, 13, 480),
            Transaction(10, 101, 9, 28, 360),
            Transaction(11, 102, 10, 29, 480),
            Transaction(12, 102, 12, 30, 480),
            Transaction(13, 101, 13, 1, 0, regular:=999, notCurrent:=1),
            Transaction(14, 101, 13, 4, 60),
            Transaction(15, 103, 13, 1, 0, regular:=60))

        TpCentralFolder.WithForm(
            Sub(form)
                form.cboxCompany.SelectedIndex = 0
                form.TxtFileLocation.Text = Path.Combine(data.Root, "Out")
                form.txtFileName.Text = "November.csv"
                Dim codes = {"R100", "O110", "O120", "O130", "V030", "S365", "H040", "P050", "J155", "B150"}
                For i = 0 To codes.Length - 1
                    WageCodes(form)(i).Text = codes(i)
                Next

                Dim boxes = TpCentralFolder.Answering(AddressOf form.BtnExport.PerformClick)

                Assert.Equal({"Successful Export: The export was created successfully!"}, boxes)
                ' Minutes become hours rounded to two places: 480 gives 8, 90 gives 1.5, 500 gives
                ' 8.33 and 45 gives 0.75, and an OT column of zero gives no line. Type 22 counts
                ' its TimeAmount as regular time. Each block keeps transaction order rather than
                ' date order, so the P050 line for the 9th follows the H040 lines for the 11th.
                Assert.Equal({
                    "2010,P0000,P2010,P2010,P2010,P2010",
                    """Record Indicator"",PERNR,BEGDA,LGART,ANZHL,EITXT",
                    """Attendance type (Constant)"",""Personnel Number"",""Date (YYYYMMDD)"",""Wage Type (refer Wage type list)"",Number,""Unit (Hrs = 001)""",
                    "1,00010001,20261102,R100,8,001",
                    "1,00010001,20261102,O110,1.5,001",
                    "1,00010002,20261103,R100,8.33,001",
                    "1,00010002,20261103,O120,0.75,001",
                    "1,00010001,20261104,R100,2,001",
                    "1,,20261113,R100,1,001",
                    "2001,P0000,P2001,P2001,P2001,P2001",
                    """Record Indicator"",PERNR,BEGDA,ENDA,AWART,STDAZ",
                    """Absence Type (Constant)"",""Personnel Number"",""Begin Date (YYYYMMDD)"",""End Date (YYYYMMDD)"",""Absence Type"",""Hours""",
                    "2,00010001,20261105,20261105,V030,8",
                    "2,00010002,20261105,20261105,V030,4",
                    "2,00010001,20261106,20261106,S365,7.5",
                    "2,00010002,20261106,20261106,S365,8.33",
                    "2,00010001,20261111,20261111,H040,8",
                    "2,00010002,20261111,20261111,H040,8",
                    "2,00010001,20261109,20261109,P050,6",
                    "2,00010002,20261110,20261110,J155,8",
                    "2,00010002,20261112,20261112,B150,8"}, File.ReadAllLines(Path.Combine(data.Root, "Out", "November.csv")))
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportWithoutAFileNameSaysSoAndWritesNothing()
        Dim data As New TpCentralFolder("Acme Tools")
        data.AddPeriod("Acme Tools", "20261101-20261114")

        TpCentralFolder.WithForm(
            Sub(form)
                form.cboxCompany.SelectedIndex = 0
                ' A name made only of a space counts as no name.
                form.txtFileName.Text = " "
                Dim boxes = TpCentralFolder.Answering(AddressOf form.BtnExport.PerformClick)

                Assert.Equal({"Export Error: You must enter a name for the file to continue."}, boxes)
                Assert.Empty(Directory.GetFiles(form.TxtFileLocation.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportOfAPayPeriodWithoutDatabaseWritesNothing()
        Dim data As New TpCentralFolder("Acme Tools")
        Directory.CreateDirectory(Path.Combine(data.Root, "Acme Tools", "20261101-20261114"))

        TpCentralFolder.WithForm(
            Sub(form)
                ' The period folder exists but holds no tpData.mdb.
                form.cboxCompany.SelectedIndex = 0
                Dim boxes = TpCentralFolder.Answering(AddressOf form.BtnExport.PerformClick)

                ' No box appears at all, and the export folder is not even created.
                Assert.Empty(boxes)
                Assert.False(Directory.Exists(form.TxtFileLocation.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub CloseSavesTheSettingsThatTheNextStartShows()
        Dim data As New TpCentralFolder("Acme Tools")
        Dim codes = {"R100", "O110", "O120", "O130", "V030", "S365", "H040", "P050", "J155", "B150"}
        TpCentralFolder.WithForm(
            Sub(form)
                form.TxtFileLocation.Text = "/srv/payroll"
                form.txtFileName.Text = "November.csv"
                For i = 0 To codes.Length - 1
                    WageCodes(form)(i).Text = codes(i)
                Next
                ' Called directly, since WithForm takes the form down with Dispose. The settings
                ' go to Root/ExportDef/TP_SelteRix.def.
                form.SetDefinitions()
            End Sub)
        Assert.True(File.Exists(Path.Combine(data.Root, "ExportDef", "TP_SelteRix.def")))

        TpCentralFolder.WithForm(
            Sub(form)
                ' A second form, loading the same file, shows every saved value, including a
                ' location that does not exist.
                Assert.Equal("/srv/payroll", form.TxtFileLocation.Text)
                Assert.Equal("November.csv", form.txtFileName.Text)
                Assert.Equal(codes, WageCodes(form).Select(Function(box) box.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub CreateFileNameIsTheLocationAndThePeriodEnd()
        Dim data As New TpCentralFolder("Acme Tools")
        Dim period = data.AddPeriod("Acme Tools", "20261101-20261114")
        TpCentralFolder.WithForm(
            Sub(form)
                Dim periodBegin, periodEnd As Date
                ' AddPeriod stores 1 and 14 November 2026 in tblSystem, and these are the dates
                ' expected.
                Assert.True(form.tpGetPeriodDates(period, periodBegin, periodEnd))
                Assert.Equal({#11/1/2026#, #11/14/2026#}, {periodBegin, periodEnd})
                ' The name is the period end as MMddyy plus .csv, so 11/14/2026 gives 111426.csv.
                ' It is appended to the location exactly as passed, trailing slash included.
                Assert.Equal("/srv/payroll/111426.csv", form.tpCreateFileName(period, "/srv/payroll/"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ToBooleanTakesTheExactTextTrue()
        Using form As New Exp_Torvanor
            Assert.True(form.ToBoolean("True"))
            ' Only the exact text True counts as True; the comparison is case-sensitive.
            Assert.False(form.ToBoolean("true"))
        End Using
    End Sub

    <Fact>
    Public Sub TrimCRLFDropsLineBreaksAndKeepsNothing()
        ' CR and LF are removed with nothing put in their place, and Nothing stays Nothing.
        Assert.Equal("AB", Trim_CRLF("A" & vbCrLf & "B"))
        Assert.Null(Trim_CRLF(Nothing))
    End Sub
End Class
