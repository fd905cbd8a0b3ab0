''' <summary>
''' Drives the modal Settings dialog from the main window's button on the program's thread.
''' WithTheDialog opens the dialog through Drive, whose timer hands the visible dialog to the test
''' body. ClickOnTheSecondTab nests a second Drive to collect the message boxes that a button on the
''' second tab shows.
''' </summary>
Public Class SettingsTests

    Private Shared Sub WithTheDialog(act As Action(Of settings))
        ' open blocks in ShowDialog until act closes the dialog. Drive's timer ticks inside that
        ' modal loop, which is how act gets to run.
        Drive(Sub() My.Forms.Main.opensettings.PerformClick(), act)
    End Sub

    ''' <summary>
    ''' Clicks a button of the "Update and Files" tab (a button on a hidden tab takes no click),
    ''' then closes the dialog. Returns the texts of the message boxes that the click showed.
    ''' </summary>
    Private Shared Function ClickOnTheSecondTab(button As Func(Of settings, Button)) As List(Of String)
        Dim texts As List(Of String) = Nothing
        WithTheDialog(Sub(dialog)
                          dialog.TabControl1.SelectedTab = dialog.TabPage2
                          ' The outer timer stopped before act, so only this inner Drive closes
                          ' and keeps these boxes.
                          texts = Drive(Of Form)(Sub() button(dialog).PerformClick())
                          dialog.Close()
                      End Sub)
        Return texts
    End Function

    <Fact>
    Public Sub SwitchingTheTypeListsItsFormatsAndChoosesItsDefault()
        OnUiThread(Sub()
                       Dim seen As New Dictionary(Of String, String())
                       WithTheDialog(Sub(dialog)
                                         Dim start = dialog.outputtypedefaut.SelectedIndex
                                         ' The two types are assumed to sit at indexes 0 and 1.
                                         ' Starting at 0, it visits 1 and then 0, leaving the type
                                         ' where it began.
                                         For Each index In {1 - start, start}
                                             dialog.outputtypedefaut.SelectedIndex = index
                                             ' Each entry is the format list followed by the
                                             ' format chosen after the switch, so each expected
                                             ' array ends with that type's default.
                                             seen(dialog.outputtypedefaut.Text) = dialog.outputformatdefaut.Items.Cast(Of String)().Concat({dialog.outputformatdefaut.Text}).ToArray()
                                         Next
                                         dialog.Close()
                                     End Sub)
                       Assert.Equal({"Original", "MP4", "FLV", "OGG", "WEBM", "MKV", "AVI", "Original"}, seen("Video and Audio"))
                       Assert.Equal({"AAC", "FLAC", "MP3", "M4A", "Vorbis", "WAV", "MP3"}, seen("Audio Only"))
                   End Sub)
    End Sub

    ''' <summary>
    ''' As at a first start (only this test saves; Reload drops what the others changed), the type
    ''' is left at its default, the format and a check box are changed.
    ''' </summary>
    <Fact>
    Public Sub OkSavesTheSettingsForTheNextStartAndCloses()
        OnUiThread(Sub()
                       My.Settings.Reload()
                       WithTheDialog(Sub(dialog)
                                         dialog.outputformatdefaut.Text = "FLAC"
                                         dialog.autoclose.Checked = True
                                         dialog.okbutton.PerformClick()
                                     End Sub)
                       Assert.False(My.Forms.settings.Visible)
                       ' The type was never changed. Reading it back as Audio Only relies on
                       ' MySettings_SettingsSaving also writing values still at their default.
                       Dim saved As New My.MySettings()
                       Assert.Equal({"Audio Only", "FLAC", "True"}, {saved.outputtypedefaut, saved.outputformatdefaut, CStr(saved.autoclose)})
                   End Sub)
    End Sub

    <Fact>
    Public Sub OpenTheCacheFolderShowsItsNoticeThenRunsExplorerOnTheProgramsFolder()
        OnUiThread(Sub()
                       Dim record = Path.Combine(FakeBin, "explorer.folder")
                       Assert.Single(ClickOnTheSecondTab(Function(dialog) dialog.cachefolder))
                       ' The fake explorer runs as its own process, so the record may appear after
                       ' the click returns. This polls every 50 ms for up to ten seconds.
                       Dim deadline = Date.Now.AddSeconds(10)
                       Do Until File.Exists(record) OrElse Date.Now > deadline
                           Threading.Thread.Sleep(50)
                       Loop
                       ' The fake explorer echoes its first argument, so the record holds the
                       ' folder path and a newline.
                       Assert.Equal(My.Forms.Main.AppData & vbLf, File.ReadAllText(record))
                   End Sub)
    End Sub

    <Fact>
    Public Sub UpdateTheDownloadEngineGoesThroughTheMainWindow()
        OnUiThread(Sub()
                       Assert.Equal({"engine says -U" & vbLf & "engine error" & vbLf}, ClickOnTheSecondTab(Function(dialog) dialog.updateytdl))
                   End Sub)
    End Sub
End Class
