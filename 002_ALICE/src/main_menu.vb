''' <summary>
''' Main menu. It reads setting.txt and voice.txt into settings_data, then starts or finds each
''' external program and places its window over that program's form; the close buttons of those
''' forms undo exactly this.
''' </summary>
Public Class main_menu

    Private Sub main_menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = FreeFile()
        ' The same 29 lines, in the same order, that the settings utility reads and writes.
        FileOpen(i, "..\alice\setting\setting.txt", OpenMode.Input)
        gps_path = LineInput(i)
        gps_class = LineInput(i)
        gps_wait = LineInput(i)
        gps_cap = LineInput(i)
        gps_cs = LineInput(i)
        net_path = LineInput(i)
        net_class = LineInput(i)
        net_wait = LineInput(i)
        net_cap = LineInput(i)
        net_cs = LineInput(i)
        mail_path = LineInput(i)
        mail_class = LineInput(i)
        mail_wait = LineInput(i)
        mail_cap = LineInput(i)
        mail_cs = LineInput(i)
        aux1_path = LineInput(i)
        aux1_class = LineInput(i)
        aux1_wait = LineInput(i)
        aux1_cap = LineInput(i)
        aux1_cs = LineInput(i)
        aux2_path = LineInput(i)
        aux2_class = LineInput(i)
        aux2_wait = LineInput(i)
        aux2_cap = LineInput(i)
        aux2_cs = LineInput(i)
        mp3_dir = LineInput(i)
        video_dir = LineInput(i)
        end_mode = LineInput(i)
        casa_vis = LineInput(i)
        FileClose()
        FileOpen(i, "..\alice\setting\voice.txt", OpenMode.Input)
        start_v = LineInput(i)
        close_v = LineInput(i)
        gps_start_v = LineInput(i)
        gps_close_v = LineInput(i)
        player_start_v = LineInput(i)
        player_close_v = LineInput(i)
        net_start_v = LineInput(i)
        net_close_v = LineInput(i)
        mail_start_v = LineInput(i)
        mail_close_v = LineInput(i)
        tv_start_v = LineInput(i)
        tv_close_v = LineInput(i)
        camera_start_v = LineInput(i)
        camera_close_v = LineInput(i)
        data_start_v = LineInput(i)
        FileClose()

        ' The wait times are milliseconds, for Sleep.
        gps_wait_int = gps_wait
        net_wait_int = net_wait
        mail_wait_int = mail_wait
        aux1_wait_int = aux1_wait
        aux2_wait_int = aux2_wait

        If casa_vis = "0" Then
            Cursor.Hide()
        End If

        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(start_v)
    End Sub

    ''' <summary>
    ''' A zero cs finds the program's window by class name; any other value finds it by caption.
    ''' </summary>
    Private Function find_window(ByVal cs As String, ByVal class_name As String, ByVal cap As String) As Integer
        If cs = 0 Then
            Return FindWindow(class_name, vbNullString)
        End If
        Return FindWindow(vbNullString, cap)
    End Function

    ''' <summary>
    ''' The program's window; when there is none, the program is started from its path and looked
    ''' for again after its wait time.
    ''' </summary>
    Private Function start_program(ByVal program As Process, ByVal path As String, ByVal wait_int As Integer, ByVal cs As String, ByVal class_name As String, ByVal cap As String) As Integer
        Dim hndl As Integer = find_window(cs, class_name, cap)
        If hndl = 0 Then
            program.StartInfo.FileName = path
            program.Start()
            Sleep(wait_int)
            hndl = find_window(cs, class_name, cap)
        End If
        Return hndl
    End Function

    ''' <summary>
    ''' Shows the program's form in place of the menu, then the program's window over the form,
    ''' below its 50-pixel strip.
    ''' </summary>
    Private Sub show_program(ByVal program_form As Form, ByVal hndl As Integer)
        program_form.Visible = True
        Me.Visible = False
        SetWindowPos(hndl, all_most_top, 0, 50, 800, 430, pos_mode)
    End Sub

    ''' <summary>
    ''' Navi has no form of its own: its window covers the menu below the strip, where
    ''' gps_close_btn stays.
    ''' </summary>
    Private Sub gps_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gps_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(gps_start_v)
        gpshndl = start_program(gps_process, gps_path, gps_wait_int, gps_cs, gps_class, gps_cap)
        SetWindowPos(gpshndl, all_most_top, 0, 50, 800, 430, pos_mode)
    End Sub

    Private Sub gps_close_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gps_close_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(gps_close_v)
        gpshndl = find_window(gps_cs, gps_class, gps_cap)
        If gpshndl <> 0 Then
            SetWindowPos(gpshndl, kaijyo, 0, 50, 800, 430, pos_mode)
            ShowWindow(gpshndl, 0)
        End If
    End Sub

    Private Sub net_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles net_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(net_start_v)
        nethndl = start_program(net_process, net_path, net_wait_int, net_cs, net_class, net_cap)
        show_program(internet_browser, nethndl)
    End Sub

    Private Sub mail_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mail_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(mail_start_v)
        mailhndl = start_program(mail_process, mail_path, mail_wait_int, mail_cs, mail_class, mail_cap)
        show_program(mail_window, mailhndl)
    End Sub

    Private Sub aux1_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aux1_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(tv_start_v)
        aux1hndl = start_program(aux1_process, aux1_path, aux1_wait_int, aux1_cs, aux1_class, aux1_cap)
        show_program(tv_window, aux1hndl)
    End Sub

    Private Sub aux2_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aux2_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(camera_start_v)
        aux2hndl = start_program(aux2_process, aux2_path, aux2_wait_int, aux2_cs, aux2_class, aux2_cap)
        show_program(camera_window, aux2hndl)
    End Sub

    Private Sub player_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles player_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(player_start_v)
        media_player.Visible = True
        Me.Visible = False
    End Sub

    Private Sub exp_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exp_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(data_start_v)
        exp_process.StartInfo.FileName = "explorer.exe"
        exp_process.Start()
    End Sub

    ''' <summary>
    ''' end_mode 0 quits ALICE only; any other value also shuts Windows down.
    ''' </summary>
    Private Sub power_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles power_btn.Click
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(close_v)
        If end_mode <> 0 Then
            Process.Start("shutdown.exe", "-s -t 0")
        End If
        End
    End Sub
End Class
