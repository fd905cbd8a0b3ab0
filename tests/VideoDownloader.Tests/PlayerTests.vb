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
End Class
