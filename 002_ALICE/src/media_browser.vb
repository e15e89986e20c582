''' <summary>
''' Lets the user pick a music or video file for the media player form and start playing it. The
''' shared flag fil_file sets the mode: 0 lists files from mp3_dir, and any other value lists all
''' files from video_dir. The mode buttons change the list box's folder, its file pattern and
''' fil_file. The select button joins the list's path and the chosen name, saves the folder back,
''' passes the path to media_player's player and then hides this form.
''' </summary>
Public Class media_browser

    Private Sub media_browser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In music mode the list first shows playlists (*.m3u), not mp3 files.
        If fil_file = 0 Then
            video_filelistbox.Path = mp3_dir & "\"
            video_filelistbox.Pattern = "*.m3u"
        Else
            video_filelistbox.Path = video_dir & "\"
            video_filelistbox.Pattern = "*.*"

        End If
    End Sub

#Region "選択項目移動"
#Region "選択上移動ボタン"
    Private Sub sel_up_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sel_up_btn.Click
        ' keybd_event sends key presses to the control that has focus, so the list box must get
        ' focus first. The Up press and release moves the selection one item, and Tab then moves
        ' focus off the list.
        video_filelistbox.Focus()
        keybd_event(VK_UP, 0, 0, 0)
        keybd_event(VK_UP, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_TAB, 0, 0, 0)
        keybd_event(VK_TAB, 0, KEYEVENTF_KEYUP, 0)
    End Sub
#End Region

#Region "選択下移動ボタン"
    Private Sub sel_down_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sel_down_btn.Click
        ' Works like the up button, but with the Down key.
        video_filelistbox.Focus()
        keybd_event(VK_DOWN, 0, 0, 0)
        keybd_event(VK_DOWN, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_TAB, 0, 0, 0)
        keybd_event(VK_TAB, 0, KEYEVENTF_KEYUP, 0)
    End Sub
#End Region

#End Region

#Region "選択"
    Private Sub select_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles select_btn.Click
        If fil_file = 0 Then

            ' The timer is paused while the player gets a new file. Both branches turn it back on,
            ' even when no file is selected; then nothing plays and this form stays visible.
            media_player.player_timer.Enabled = False
            player_filename = video_filelistbox.FileName
            ' Saving the list's current path makes the next load reopen this folder. The path is
            ' saved without a trailing backslash, which the other handlers add back.
            mp3_dir = video_filelistbox.Path
            player_play_file = mp3_dir & "\" & player_filename
            If player_filename = "" Then
                media_player.player_timer.Enabled = True
            Else
                media_player.player.URL = player_play_file
                Me.Visible = False
                media_player.Visible = True
                media_player.player.Ctlcontrols.play()
                media_player.player_timer.Enabled = True
            End If
        Else
            ' Works like the music branch, but saves the folder into video_dir.
            media_player.player_timer.Enabled = False
            player_filename = video_filelistbox.FileName
            video_dir = video_filelistbox.Path
            player_play_file = video_dir & "\" & player_filename
            If player_filename = "" Then
                media_player.player_timer.Enabled = True
            Else
                media_player.player.URL = player_play_file
                Me.Visible = False
                media_player.Visible = True
                media_player.player.Ctlcontrols.play()
                media_player.player_timer.Enabled = True
            End If
        End If
    End Sub
#End Region

#Region "MP3選択"
    Private Sub mp3_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mp3_btn.Click
        If mp3_dir = "" Then MsgBox("音楽保存先ディレクトリが指定されていません") : Exit Sub
        ' If music mode is already on, only the pattern changes, so a subfolder the user browsed
        ' to stays shown. Otherwise the list goes back to mp3_dir.
        If fil_file = 0 Then
            video_filelistbox.Pattern = "*.mp3"
        Else
            video_filelistbox.Path = mp3_dir & "\"
            video_filelistbox.Pattern = "*.mp3"
            fil_file = 0
        End If
    End Sub
#End Region

#Region "M3U選択"
    Private Sub m3u_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3u_btn.Click
        If mp3_dir = "" Then MsgBox("音楽保存先ディレクトリが指定されていません") : Exit Sub
        If fil_file = 0 Then
            video_filelistbox.Pattern = "*.m3u"
        Else
            video_filelistbox.Path = mp3_dir & "\"
            video_filelistbox.Pattern = "*.m3u"
            fil_file = 0
        End If
    End Sub
#End Region

#Region "Video選択"
    Private Sub video_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles video_btn.Click
        If video_dir = "" Then MsgBox("ビデオ保存先ディレクトリが指定されていません") : Exit Sub
        ' This only acts in music mode; in video mode the list is left as it is.
        If fil_file = 0 Then
            video_filelistbox.Path = video_dir & "\"
            video_filelistbox.Pattern = "*.*"
            fil_file = 1
        Else
        End If
    End Sub
#End Region
#Region "戻るボタン"
    Private Sub close_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_btn.Click
        ' Shows the player again without changing its file or timer.
        media_player.Visible = True
        Me.Visible = False
    End Sub
#End Region

End Class
