' Checks startup: the form's title, the company and pay-period lists with the last extracted
' period chosen, the default file location, and the exit when no data folder is found. It also
' checks the tpCentralMod helpers that find the data folder, rewrite a connection string and read
' ExportFile.tmp.
Imports Microsoft.Win32

Public Class StartTests
    <Fact>
    Public Sub StartShowsTitleCompaniesAndTheLastExtractedPayPeriod()
        Dim data As New TpCentralFolder("Acme Tools", "Birch Bakery")
        data.AddPeriod("Acme Tools", "20261101-20261114")
        data.AddPeriod("Birch Bakery", "20261018-20261031")
        Dim last = data.AddPeriod("Birch Bakery", "20261101-20261114")
        ' The first line names the last extracted period, which selects both the company and the
        ' period shown.
        File.WriteAllText(Path.Combine(data.Root, "ExportFile.tmp"), last & vbCrLf)

        TpCentralFolder.WithForm(
            Sub(form)
                Assert.Equal("SelteRix Export    Version: 4.0.0", form.Text)
                Assert.Equal({"Acme Tools", "Birch Bakery"}, form.cboxCompany.Items.Cast(Of Object).Select(AddressOf form.cboxCompany.GetItemText))
                Assert.Equal("Birch Bakery", form.cboxCompany.Text)
                Assert.Equal({"20261018-20261031", "20261101-20261114"}, form.cboxPayPeriods.Items.Cast(Of String).OrderBy(Function(period) period))
                Assert.Equal("20261101-20261114", form.cboxPayPeriods.Text)
                Assert.Equal(Path.Combine(data.Root, "Export"), form.TxtFileLocation.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartWithoutDataFolderSaysSoAndEnds()
        Dim home = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' With HOME set to a new empty folder, the program is expected to find no data folder and
        ' show a box titled Exp_SelteRix. xdotool finds that box and answers it with Return, and
        ' the program must then exit within 30 seconds.
        Using program = ProgramProcess.Start(home)
            Dim box = ProgramProcess.Run("xdotool", "search --sync --onlyvisible --name ""^Exp_SelteRix$""")
            ProgramProcess.Run("xdotool", "key --window " & box & " Return")
            Assert.True(program.WaitForExit(30000))
        End Using
    End Sub

    <Fact>
    Public Sub DataPathNeedsTheRegisteredFolderAndItsMainDatabase()
        Dim data As New TpCentralFolder("Acme Tools")
        Assert.True(TPGetDataPath())
        Assert.Equal(data.Root, tpDataPath.Root)
        Assert.Equal(Path.Combine(data.Root, "tpData.mdb"), tpDataPath.Database)

        ' Deleting only the database makes TPGetDataPath return False, even though the value is
        ' still registered.
        File.Delete(tpDataPath.Database)
        Assert.False(TPGetDataPath())

        ' With the value gone, GetValue returns the empty default, which also gives False.
        Registry.CurrentUser.OpenSubKey("Software\ZalvaRex\tpCentral", True).DeleteValue("DataPath")
        Assert.False(TPGetDataPath())
    End Sub

    <Fact>
    Public Sub ChangeDatabaseDataSourceReplacesTheDataSourceAlone()
        ' Only the Data Source part is replaced; Provider and the separators stay as they were.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/ta/Acme Tools/tpData.mdb",
                     TPChangeDatabaseDataSource("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\ZalvaRex\TA\tpData.mdb", "/ta/Acme Tools/tpData.mdb"))
    End Sub

    <Fact>
    Public Sub ExportFileTmpNamesTheLastExtractedPeriodElseLeavesTheName()
        Dim data As New TpCentralFolder("Acme Tools")
        TPGetDataPath()
        Dim name = "unchanged"
        tpGetExportFileTmp(name)
        Assert.Equal("unchanged", name)

        ' Only the first line of the file is taken.
        File.WriteAllText(Path.Combine(data.Root, "ExportFile.tmp"), "/ta/Acme Tools/20261101-20261114" & vbCrLf & "older")
        tpGetExportFileTmp(name)
        Assert.Equal("/ta/Acme Tools/20261101-20261114", name)
    End Sub
End Class
