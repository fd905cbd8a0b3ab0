''' <summary>
''' Opens the player from the main window's button and checks what it shows. Each test closes the
''' player afterwards, so the next test finds it shut.
''' </summary>
Public Class PlayerTests

    <Fact>
    Public Sub TheMainWindowOpensThePlayerOnItsStartUrlWithItsImages()
        OnUiThread(Sub()
                       My.Forms.Main.openplayer.PerformClick()
                       Dim player = My.Forms.player
                       Assert.True(player.Visible)
                       Assert.Equal(8, player.ImageList1.Images.Count)
                       Assert.Equal("http://www.youtube.com", player.address.Text)
                       player.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub ThePlayerMenuShowsTheSavedAdblockChoice()
        OnUiThread(Sub()
                       ' The setting is changed before the player opens, so the menu can reflect
                       ' it. Finally restores True even if an assert fails, so later tests see the
                       ' usual value.
                       My.Settings.useadblock = False
                       Try
                           My.Forms.Main.openplayer.PerformClick()
                           Assert.False(My.Forms.player.UseTheIntegratedAdblockexperimentalToolStripMenuItem.Checked)
                           My.Forms.player.Close()
                       Finally
                           My.Settings.useadblock = True
                       End Try
                   End Sub)
    End Sub
End Class
