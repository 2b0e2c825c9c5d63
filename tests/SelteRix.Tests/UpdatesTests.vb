''' <summary>
''' Checks the update and user-guide features. The first test runs the program, clicks its Check for
''' Updates window with xdotool, and finds the updater it starts by comparing /proc command lines
''' before and after the click. The second test clicks the updates button with no updater installed.
''' The third checks that the shipped guide is a PDF.
''' </summary>
Public Class UpdatesTests
    Private Shared Function UpdaterProcesses() As IEnumerable(Of String)
        ' Each /proc folder with a cmdline file is a process, whose arguments are separated by NUL
        ' bytes.
        Return Directory.GetDirectories("/proc").Where(Function(folder) File.Exists(Path.Combine(folder, "cmdline")) AndAlso File.ReadAllText(Path.Combine(folder, "cmdline")).Contains("Exp_SelteRix_Updater.exe"))
    End Function

    <Fact>
    Public Sub CheckForUpdatesStartsTheUpdaterWithCheckNow()
        Dim home = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ProgramProcess.Run("bash", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tpCentral", "setup") & """ """ & Path.Combine(home, "ta") & """", home)
        ' This snapshot lets Except later return only the updater started by the click.
        Dim before = UpdaterProcesses().ToList()

        Using program = ProgramProcess.Start(home)
            Dim button = ProgramProcess.Run("xdotool", "search --sync --onlyvisible --name ""^Check for Updates...$""")
            ProgramProcess.Run("xdotool", "mousemove --window " & button & " 5 5 click 1")
            Dim started As String = Nothing
            ' Polls up to 100 times at 200 ms, so it waits about 20 seconds.
            For wait = 1 To 100
                started = UpdaterProcesses().Except(before).FirstOrDefault()
                If started IsNot Nothing Then Exit For
                Threading.Thread.Sleep(200)
            Next
            program.Kill()
            Assert.NotNull(started)
            Dim commandLine = File.ReadAllText(Path.Combine(started, "cmdline"))
            ' The /proc folder name is the process id.
            Process.GetProcessById(CInt(Path.GetFileName(started))).Kill()
            ' Because the arguments end in NUL, this passes only when /checknow is the single
            ' argument after the executable.
            Assert.EndsWith("Exp_SelteRix_Updater.exe" & vbNullChar & "/checknow" & vbNullChar, commandLine)
        End Using
    End Sub

    <Fact>
    Public Sub CheckForUpdatesWithoutTheUpdaterSaysSo()
        ' The test requires that no updater exists beside the program.
        Assert.False(File.Exists(Path.Combine(Windows.Forms.Application.StartupPath, "Payroll Export Updaters", "Exp_SelteRix_Updater.exe")))
        Dim data As New TpCentralFolder("Acme Tools")
        TpCentralFolder.WithForm(
            Sub(form)
                Dim boxes = TpCentralFolder.Answering(AddressOf form.btnUpdates.PerformClick)

                Assert.Equal(2, boxes.Count)
                Assert.Contains("Failed to launch", boxes(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub UserGuideShipsBesideTheProgram()
        ' PDF files begin with the bytes "%PDF-".
        Assert.StartsWith("%PDF-", File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PaychoiceExport.pdf")))
    End Sub
End Class
