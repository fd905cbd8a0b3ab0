''' <summary>
''' Checks the main window's folder and its update button against the fake home and the fake engine
''' that Desktop sets up.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub TheMainWindowMakesItsFolderInTheApplicationDataFolder()
        OnUiThread(Sub()
                       Assert.True(My.Forms.Main.Visible)
                       Assert.Equal(Path.Combine(Home, "config", "VideoDownloader"), My.Forms.Main.AppData)
                       Assert.True(Directory.Exists(My.Forms.Main.AppData))
                   End Sub)
    End Sub

    <Fact>
    Public Sub UpdateRunsTheEngineAndShowsItsOutputAndErrors()
        OnUiThread(Sub()
                       Dim texts = Drive(Of Form)(Sub() My.Forms.Main.updateytdl.PerformClick())
                       ' The output comes before the errors, as updateytdl_Click joins them, so
                       ' one box holds both echoed lines.
                       Assert.Equal({"engine says -U" & vbLf & "engine error" & vbLf}, texts)
                   End Sub)
    End Sub
End Class
