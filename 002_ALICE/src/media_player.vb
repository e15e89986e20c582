''' <summary>
''' Form that drives an embedded Windows Media Player control through its Ctlcontrols commands and
''' copies playback details into text boxes. Play turns on a timer whose ticks refresh those boxes,
''' and stop pauses and turns it off, so the boxes update only while playing. Play relies on
''' settings_data.player_filename being set elsewhere. Leaving the form hides it and shows
''' media_browser or main_menu instead of closing it.
''' </summary>
Public Class media_player

    Private Sub media_player_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub rew_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rew_btn.Click

        player.Ctlcontrols.fastReverse()

    End Sub

    Private Sub stop_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stop_btn.Click
        player.Ctlcontrols.pause()
        player_timer.Enabled = False
    End Sub

    Private Sub play_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles play_btn.Click

        ' VB's = treats a Nothing string as equal to "", so an unassigned filename also returns
        ' here, leaving the player and timer untouched.
        If settings_data.player_filename = "" Then
            Exit Sub
        End If

        player.Ctlcontrols.play()
        player_timer.Enabled = True

    End Sub

    Private Sub few_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles few_btn.Click

        player.Ctlcontrols.fastForward()

    End Sub

    Private Sub file_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file_btn.Click

        Me.Visible = False
        media_browser.Visible = True

    End Sub

    Private Sub close_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_btn.Click

        ' A new SAPI voice is created on every close and stored in the shared voic field; Speak
        ' with default flags waits until the phrase ends before the menu shows.
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(settings_data.player_close_v)

        main_menu.Visible = True
        Me.Visible = False


    End Sub

    Private Sub player_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles player_timer.Tick

        play_title.Text = player.currentMedia.name
        play_time_box.Text = player.currentMedia.durationString
        next_time_box.Text = player.Ctlcontrols.currentPositionString

    End Sub

    Private Sub player_ClickEvent(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_ClickEvent) Handles player.ClickEvent


        ' fil_file is a String compared with a number, so its text is converted first; a value of
        ' zero keeps the player out of fullscreen.
        If settings_data.fil_file = 0 Then

            Exit Sub

        End If

        player.fullScreen = True

    End Sub

    Private Sub player_PlayStateChange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles player.PlayStateChange


        ' Any play state change, such as pausing or a track ending, drops fullscreen and refocuses
        ' the form, so fullscreen lasts only within one state.
        player.fullScreen = False


        Me.Focus()

    End Sub

    Private Sub back_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back_btn.Click
        player.Ctlcontrols.previous()

    End Sub

    Private Sub next_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles next_btn.Click
        player.Ctlcontrols.next()

    End Sub
End Class
