Imports System.Windows.Forms
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A tpCentral data folder made from stubs/tpCentral/schema.sql, registered as tpCentral's
''' DataPath for the user: the main tpData.mdb with the companies, and pay periods added to it.
''' </summary>
Friend Class TpCentralFolder
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New(ParamArray companies() As String)
        Dim rows As New List(Of String)
        For i = 0 To companies.Length - 1
            rows.Add($"INSERT INTO tblCompany (idxCompany, NameCompany) VALUES ({i + 1}, '{companies(i)}')")
        Next
        MakeDatabase(Root, rows.ToArray())
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\ZalvaRex\tpCentral", "DataPath", Root)
    End Sub

    ''' <summary>Makes Root/company/period with its tpData.mdb: the period dates and the rows given.</summary>
    Public Function AddPeriod(company As String, period As String, ParamArray rows() As String) As String
        Dim folder = Path.Combine(Root, company, period)
        MakeDatabase(folder, rows.Concat({"INSERT INTO tblSystem (idxSystem, StartDatePeriod, EndDatePeriod) VALUES (1, '2026-11-01 00:00:00', '2026-11-14 00:00:00')"}).ToArray())
        Return folder
    End Function

    Public Shared Sub MakeDatabase(folder As String, ParamArray rows() As String)
        Directory.CreateDirectory(folder)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, "tpData.mdb"))
            connection.Open()
            For Each statement In {File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tpCentral", "schema.sql"))}.Concat(rows)
                Using command As New SqliteCommand(statement, connection)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>Runs test on the program's form, shown so that its Load has run, then takes it down.</summary>
    Public Shared Sub WithForm(test As Action(Of Exp_Torvanor))
        Dim form As New Exp_Torvanor
        form.Show()
        Try
            test(form)
        Finally
            form.Dispose()
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Runs action while a timer answers the modal boxes that it opens (answer, else Close), and
    ''' gives the caption and text of each.
    ''' </summary>
    Public Shared Function Answering(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim boxes As New List(Of String)
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) TypeOf f IsNot Exp_Torvanor).ToList()
                        boxes.Add(box.Text & ": " & box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(box))
                        If answer Is Nothing Then box.Close() Else answer(box)
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return boxes
    End Function
End Class

''' <summary>The program itself, started as a process of its own with HOME at the folder given.</summary>
Friend Class ProgramProcess
    Public Shared Function Start(home As String) As Process
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Exp_SelteRix.exe") & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("HOME") = home
        Return Process.Start(info)
    End Function

    ''' <summary>Runs a tool, such as xdotool on the program's windows, for 30 seconds at most.</summary>
    Public Shared Function Run(tool As String, arguments As String, Optional home As String = Nothing) As String
        Dim info As New ProcessStartInfo("timeout", "30 " & tool & " " & arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        If home IsNot Nothing Then info.EnvironmentVariables("HOME") = home
        Using running = Process.Start(info)
            Dim output = running.StandardOutput.ReadToEnd()
            running.WaitForExit()
            Assert.Equal(0, running.ExitCode)
            Return output.Split(ChrW(10))(0)
        End Using
    End Function
End Class
