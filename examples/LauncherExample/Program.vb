' The library's example: a form hosting a DownloadBar, with buttons that open AltWindow and
' RealmWindow. Arguments: the game folder, ending in a backslash, and the server-list file in it.
Module Program
    Sub Main(ByVal args() As String)
        Dim form As New Form With {.Text = "Legacy Launcher Control", .ClientSize = New Size(620, 100)}
        Dim bar As New DownloadBar With {.Location = New Point(9, 9), .stage = DownloadBar.Stages.Available}
        bar.ProgressBar.BarColor = Color.Green
        bar.ProgressBar.Value = 60
        Dim message As New Button With {.Text = "AltWindow", .Location = New Point(9, 64), .AutoSize = True}
        AddHandler message.Click, Sub() Call New AltWindow("Hello", "A message from the example.").ShowDialog()
        Dim realms As New Button With {.Text = "RealmWindow", .Location = New Point(120, 64), .AutoSize = True}
        AddHandler realms.Click, Sub() Call New RealmWindow(args(0), args(1)).ShowDialog()
        form.Controls.AddRange(New Control() {bar, message, realms})
        Application.Run(form)
    End Sub
End Module
