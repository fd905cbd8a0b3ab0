''' <summary>
''' Settings form where the user picks a default output type and format, opens the application data
''' folder, and saves settings on OK. Changing the output type rebuilds the format list, with audio
''' codecs for "Audio Only" and video containers otherwise.
''' </summary>
Public Class settings


    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub cachefolder_Click(sender As Object, e As EventArgs) Handles cachefolder.Click
        MsgBox("Please note we try to store nothing on your computer except settings files. Please do not delete them (or you'll lose your settings !)")
        ' The path is wrapped in quotes so a folder path containing spaces reaches Explorer as one
        ' argument.
        Shell("explorer """ & Main.AppData & """", AppWinStyle.NormalFocus)
    End Sub

    Private Sub outputtypedefaut_SelectedIndexChanged(sender As Object, e As EventArgs) Handles outputtypedefaut.SelectedIndexChanged
        ' Compares the displayed text, so only the exact string "Audio Only" selects the audio
        ' list.
        If outputtypedefaut.Text = "Audio Only" Then
            With outputformatdefaut.Items
                .Clear()
                .Add("AAC")
                .Add("FLAC")
                .Add("MP3")
                .Add("M4A")
                .Add("Vorbis")
                .Add("WAV")
            End With
            ' Clearing the items drops the earlier choice, so a default format is set again.
            outputformatdefaut.Text = "MP3"
        Else
            With outputformatdefaut.Items
                .Clear()
                .Add("Original")
                .Add("MP4")
                .Add("FLV")
                .Add("OGG")
                .Add("WEBM")
                .Add("MKV")
                .Add("AVI")
            End With
            outputformatdefaut.Text = "Original"
        End If
    End Sub

    Private Sub okbutton_Click(sender As Object, e As EventArgs) Handles okbutton.Click
        ' This handler is the only place on the form that persists My.Settings.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub updateytdl_Click(sender As Object, e As EventArgs) Handles updateytdl.Click
        Main.updateytdl_Click(sender, e)
    End Sub

    Private Sub automanage_CheckedChanged(sender As Object, e As EventArgs) Handles automanage.CheckedChanged

    End Sub
End Class
