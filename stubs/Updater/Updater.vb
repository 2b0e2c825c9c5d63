' Stand-in for Exp_SelteRix_Updater.exe, the update checker that Check for Updates starts. The
' real one asks its maker for updates and is not rebuilt here: this one opens one window that
' says what it is and shows the arguments it was given, and stays open until it is closed.
Module Updater

    Sub Main(ByVal args() As String)
        Dim window As New Form With {.Text = "Exp_SelteRix_Updater (stand-in)", .Width = 460, .Height = 140}
        window.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "This is the stand-in for the update checker; it checks for no updates." & vbCrLf & vbCrLf & "Arguments: " & String.Join(" ", args)})
        Application.Run(window)
    End Sub

End Module
