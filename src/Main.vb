Public Class Main

    ''' <summary>
    ''' The program's own folder in the user's application data folder; the Settings dialog opens it.
    ''' </summary>
    Public AppData As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "VideoDownloader")

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IO.Directory.CreateDirectory(AppData)
    End Sub

    ''' <summary>
    ''' Runs the download engine's own update and shows what it printed. The Settings dialog calls it too.
    ''' </summary>
    Public Sub updateytdl_Click(sender As Object, e As EventArgs) Handles updateytdl.Click
        Dim engine As New Process()
        engine.StartInfo = New ProcessStartInfo("youtube-dl", "-U") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        engine.Start()
        ' Errors are read alongside the output, so that neither pipe fills up and stalls the engine.
        Dim errors = engine.StandardError.ReadToEndAsync()
        Dim output = engine.StandardOutput.ReadToEnd()
        engine.WaitForExit()
        MsgBox(output & errors.Result)
    End Sub

    Private Sub openplayer_Click(sender As Object, e As EventArgs) Handles openplayer.Click
        player.Show()
    End Sub

    Private Sub opensettings_Click(sender As Object, e As EventArgs) Handles opensettings.Click
        settings.ShowDialog()
    End Sub
End Class
