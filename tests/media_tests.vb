''' <summary>
''' What the media player and media browser do, through the front end's own forms, on small WAV
''' files and a playlist that the tests write.
''' </summary>
<Collection("desktop")>
Public Class media_tests

    ''' <summary>
    ''' Writes a silent 8 kHz mono WAV file of the length given.
    ''' </summary>
    Private Shared Sub wav(ByVal file_path As String, ByVal seconds As Integer)
        ' A 44-byte header is followed by the samples. At 8000 one-byte samples a second, 2
        ' seconds gives 16000 data bytes and a RIFF size of 36 + 16000 = 16036.
        Using writer As New BinaryWriter(File.Create(file_path))
            writer.Write("RIFF".ToCharArray())
            writer.Write(36 + 8000 * seconds)
            writer.Write("WAVEfmt ".ToCharArray())
            ' The fmt chunk is written as five little-endian Int32 values: chunk size 16; PCM
            ' format 1 with one channel; sample rate 8000; byte rate 8000; block align 1 with 8
            ' bits per sample. Each pair of 16-bit fields is packed into &H10001 or &H80001.
            For Each format_field In {16, &H10001, 8000, 8000, &H80001}
                writer.Write(format_field)
            Next
            writer.Write("data".ToCharArray())
            writer.Write(8000 * seconds)
            ' The samples are all zero bytes; only their count matters, since the length read back
            ' is data bytes over byte rate.
            writer.Write(New Byte(8000 * seconds - 1) {})
        End Using
    End Sub

    ''' <summary>
    ''' An alice folder whose settings name a music folder (two WAV files, three playlists of them and
    ''' an mp3 file) and a video folder (one clip), or leave either unset; then the steps run on the
    ''' media player as the main menu opens it.
    ''' </summary>
    Private Shared Sub with_player(ByVal steps As Action(Of String), Optional ByVal music As Boolean = True, Optional ByVal video As Boolean = True)
        ' The music and video folders go in the parent of the folder that alice_folder returns.
        Dim folder = Path.GetDirectoryName(alice_folder(shipped("setting.txt"), shipped("voice.txt")))
        Directory.CreateDirectory(Path.Combine(folder, "music"))
        Directory.CreateDirectory(Path.Combine(folder, "video"))
        wav(Path.Combine(folder, "music", "first.wav"), 2)
        ' Two seconds reads back as "00:02" and 75 seconds as "01:15", since minutes floors 75 /
        ' 60 to 1 and takes 75 Mod 60 = 15.
        wav(Path.Combine(folder, "music", "second.wav"), 75)
        ' Entries are bare names; the player's URL setter joins each one to the playlist's own
        ' folder.
        File.WriteAllLines(Path.Combine(folder, "music", "both.m3u"), {"first.wav", "second.wav"})
        File.WriteAllLines(Path.Combine(folder, "music", "first.m3u"), {"first.wav"})
        File.WriteAllLines(Path.Combine(folder, "music", "second.m3u"), {"second.wav"})
        ' An empty file, present so that the browser lists its name.
        File.WriteAllText(Path.Combine(folder, "music", "song.mp3"), "")
        wav(Path.Combine(folder, "video", "clip.wav"), 1)
        Dim setting = shipped("setting.txt")
        ' Indexes 25 and 26 are mp3_dir and video_dir in load order; an empty line leaves that
        ' folder unset.
        setting(25) = If(music, Path.Combine(folder, "music"), "")
        setting(26) = If(video, Path.Combine(folder, "video"), "")
        File.WriteAllLines(Path.Combine("setting", "setting.txt"), setting)
        run(Sub()
                Try
                    forms.main_menu.Show()
                    ' The player button shows media_player and hides the menu, so the steps start
                    ' on the player.
                    forms.main_menu.player_btn.PerformClick()
                    steps(folder)
                Finally
                    close_front_end()
                    ' The settings_data fields are shared, so the file choice and file name are
                    ' cleared for the next test.
                    settings_data.fil_file = Nothing
                    settings_data.player_filename = Nothing
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub player_plays_pauses_winds_and_moves_through_a_playlist_shown_by_its_timer()
        with_player(Sub(folder)
                        Dim player = forms.media_player
                        player.play_btn.PerformClick()
                        ' With no URL set, play must not start the timer.
                        Assert.False(player.player_timer.Enabled)
                        settings_data.player_filename = "both.m3u"
                        ' The URL is built with a backslash, as the browser builds it; the setter
                        ' turns it into the platform separator.
                        player.player.URL = Path.Combine(folder, "music") & "\both.m3u"
                        player.play_btn.PerformClick()
                        ' This is the position after about one second at rate 1, while the length
                        ' box shows the 2-second file.
                        Assert.True(wait_for(Function() player.next_time_box.Text = "00:01"))
                        Assert.Equal("first", player.play_title.Text)
                        Assert.Equal("00:02", player.play_time_box.Text)
                        ' next loads entry 1 at position 0 and plays it at rate 1.
                        player.next_btn.PerformClick()
                        Assert.True(wait_for(Function() player.play_title.Text = "second"))
                        Assert.Equal("01:15", player.play_time_box.Text)
                        player.few_btn.PerformClick()
                        ' fastForward runs at rate 5, so about one second passes 00:05;
                        ' fastReverse then runs at rate -5 back down to 00:02.
                        Assert.True(wait_for(Function() player.next_time_box.Text = "00:05"))
                        player.rew_btn.PerformClick()
                        Assert.True(wait_for(Function() player.next_time_box.Text = "00:02"))
                        player.stop_btn.PerformClick()
                        Assert.False(player.player_timer.Enabled)
                        Dim paused = player.player.Ctlcontrols.currentPositionString
                        wait_for(Function() False, 1200)
                        ' seconds adds rate times the elapsed time, so a position that holds for
                        ' 1.2 seconds means a rate of 0.
                        Assert.Equal(paused, player.player.Ctlcontrols.currentPositionString)
                        player.back_btn.PerformClick()
                        player.play_btn.PerformClick()
                        ' Back then play is expected to show the first entry again; load clamps
                        ' any entry index to the playlist.
                        Assert.True(wait_for(Function() player.play_title.Text = "first"))
                        Assert.Equal("Media player closed", spoken(Sub() player.close_btn.PerformClick()).Trim())
                        Assert.True(forms.main_menu.Visible)
                        Assert.False(player.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub browser_lists_playlists_mp3_files_or_videos_and_warns_of_an_unset_folder()
        with_player(Sub(folder)
                        forms.media_player.file_btn.PerformClick()
                        Dim browser = forms.media_browser
                        ' The browser opens on the playlists, which FileListBox lists by name in
                        ' sorted order.
                        Assert.Equal({"both.m3u", "first.m3u", "second.m3u"}, browser.video_filelistbox.Items.Cast(Of String)())
                        browser.mp3_btn.PerformClick()
                        Assert.Equal({"song.mp3"}, browser.video_filelistbox.Items.Cast(Of String)())
                        browser.m3u_btn.PerformClick()
                        Assert.Equal(3, browser.video_filelistbox.Items.Count)
                        browser.video_btn.PerformClick()
                        ' The video list holds the .wav clip and the mp3 list holds only song.mp3;
                        ' switching back and forth gives the same lists each time.
                        Assert.Equal({"clip.wav"}, browser.video_filelistbox.Items.Cast(Of String)())
                        browser.mp3_btn.PerformClick()
                        Assert.Equal({"song.mp3"}, browser.video_filelistbox.Items.Cast(Of String)())
                    End Sub)
        with_player(Sub(folder)
                        forms.media_player.file_btn.PerformClick()
                        Dim browser = forms.media_browser
                        Dim listed = browser.video_filelistbox.Items.Cast(Of String)().ToList()
                        ' With both folders unset, each button raises one warning, answered with
                        ' OK. The list stays as it was and fil_file stays 0.
                        Assert.Equal(1, answering(DialogResult.OK, Sub() browser.mp3_btn.PerformClick()))
                        Assert.Equal(1, answering(DialogResult.OK, Sub() browser.video_btn.PerformClick()))
                        Assert.Equal(listed, browser.video_filelistbox.Items.Cast(Of String)())
                        Assert.Equal(0, CInt(settings_data.fil_file))
                    End Sub, music:=False, video:=False)
    End Sub

    <Fact>
    Public Sub browser_up_and_down_move_the_selection_and_select_plays_it()
        with_player(Sub(folder)
                        forms.media_player.file_btn.PerformClick()
                        Dim browser = forms.media_browser
                        Dim list = browser.video_filelistbox
                        ' Select with no selection leaves the browser open; FileName gives "" when
                        ' nothing is selected.
                        browser.select_btn.PerformClick()
                        Assert.True(browser.Visible)
                        ' The first press selects an entry, the second moves one down, and the up
                        ' press moves back to it.
                        touch(browser.sel_down_btn)
                        Assert.True(wait_for(Function() list.SelectedIndex >= 0))
                        Dim first = list.SelectedIndex
                        touch(browser.sel_down_btn)
                        Assert.True(wait_for(Function() list.SelectedIndex = first + 1))
                        touch(browser.sel_up_btn)
                        Assert.True(wait_for(Function() list.SelectedIndex = first))
                        Dim chosen = list.FileName
                        browser.select_btn.PerformClick()
                        Assert.True(forms.media_player.Visible)
                        Assert.False(browser.Visible)
                        ' The chosen name is joined to its folder with a backslash, and the
                        ' running timer shows that playback started.
                        Assert.EndsWith("\" & chosen, forms.media_player.player.URL)
                        Assert.True(forms.media_player.player_timer.Enabled)
                        forms.media_player.file_btn.PerformClick()
                        ' Close returns to the player.
                        browser.close_btn.PerformClick()
                        Assert.True(forms.media_player.Visible)
                        Assert.False(browser.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub a_click_on_a_playing_video_goes_full_screen_until_the_play_state_changes()
        with_player(Sub(folder)
                        Dim player = forms.media_player
                        touch(player.player)
                        wait_for(Function() False, 500)
                        ' A click with nothing playing must not go full screen.
                        Assert.False(player.player.fullScreen)
                        player.file_btn.PerformClick()
                        forms.media_browser.video_btn.PerformClick()
                        ' Entry 0 is clip.wav, the only file in the video list.
                        forms.media_browser.video_filelistbox.SelectedIndex = 0
                        forms.media_browser.select_btn.PerformClick()
                        touch(player.player)
                        Assert.True(wait_for(Function() player.player.fullScreen))
                        player.stop_btn.PerformClick()
                        ' AxWindowsMediaPlayer raises PlayStateChange from every call to change,
                        ' and stop is expected to leave full screen through it.
                        Assert.False(player.player.fullScreen)
                    End Sub)
    End Sub
End Class
