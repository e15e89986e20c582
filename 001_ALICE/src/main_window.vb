''' <summary>
''' Edits a launcher's settings. On load it reads two text files, setting.txt and voice.txt, line by
''' line into shared fields, then copies those fields into the form's text boxes and radio buttons.
''' Each radio's CheckedChanged handler writes a 0/1 flag back to a field, so the routines that set
''' radios during load also refresh those flags. Saving rebuilds both files from the boxes and flags
''' in the same line order that loading reads, so the two routines must change together.
''' </summary>
Public Class main_window

    ''' <summary>
    ''' Only 0 selects the off radio; any other value selects the on radio.
    ''' </summary>
    Private Sub casa_setting()
        If casa_vis = 0 Then
            casa_radio_off.Checked = True
        Else
            casa_radio_on.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' end_mode 0 picks pow_radio_ap; every other value picks pow_radio_all, whose handler stores
    ''' 1.
    ''' </summary>
    Private Sub power_setting()
        If end_mode = 0 Then
            pow_radio_ap.Checked = True
        Else
            pow_radio_all.Checked = True
        End If
    End Sub
    Private Sub navi_select()
        gps_wait_box.Text = gps_wait
        navi_path_box.Text = gps_path
        ' An exact match on the caption GrandMapNavi checks navi_radio1, whose handler overwrites
        ' the path and name boxes just filled with fixed texts and locks the class/caption choice.
        ' Otherwise the choice controls are enabled here directly, because navi_radio2's handler
        ' runs only if its checked state actually changes.
        If gps_cap = "GrandMapNavi" Then
            navi_radio1.Checked = True
        Else
            navi_class_radio.Enabled = True
            navi_cap_radio.Enabled = True
            navi_cs_box.Enabled = True
            navi_radio2.Checked = True
            ' gps_cs decides which stored string goes into the one shared name box: 0 shows the
            ' class, any other value the caption.
            If gps_cs = 0 Then
                navi_class_radio.Checked = True
                navi_cs_box.Text = gps_class
            Else
                navi_cap_radio.Checked = True
                navi_cs_box.Text = gps_cap
            End If
        End If
    End Sub
    ''' <summary>
    ''' A 0 flag shows the stored class in the name box, any other value the stored caption; the
    ''' mail and aux routines below work the same way.
    ''' </summary>
    Private Sub browser_setting()
        net_path_box.Text = net_path
        net_wait_box.Text = net_wait
        If net_cs = 0 Then
            net_class_radio.Checked = True
            net_cs_box.Text = net_class
        Else
            net_cap_radio.Checked = True
            net_cs_box.Text = net_cap
        End If
    End Sub
    Private Sub mail_setting()
        mail_path_box.Text = mail_path
        mail_wait_box.Text = mail_wait
        If mail_cs = 0 Then
            mail_class_radio.Checked = True
            mail_cs_box.Text = mail_class
        Else
            mail_cap_radio.Checked = True
            mail_cs_box.Text = mail_cap
        End If
    End Sub
    Private Sub aux1_setting()
        aux1_path_box.Text = aux1_path
        aux1_wait_box.Text = aux1_wait
        If aux1_cs = 0 Then
            aux1_class_radio.Checked = True
            aux1_cs_box.Text = aux1_class
        Else
            aux1_cap_radio.Checked = True
            aux1_cs_box.Text = aux1_cap
        End If
    End Sub
    Private Sub aux2_setting()
        aux2_path_box.Text = aux2_path
        aux2_wait_box.Text = aux2_wait
        If aux2_cs = 0 Then
            aux2_class_radio.Checked = True
            aux2_cs_box.Text = aux2_class
        Else
            aux2_cap_radio.Checked = True
            aux2_cs_box.Text = aux2_cap
        End If

    End Sub
    Private Sub main_window_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FreeFile returns an unused file number. It is reused for voice.txt because by then
        ' FileClose with no argument has closed every open file.
        Dim i As Integer = FreeFile()
        ' The path is relative to the current directory. Each field comes from a fixed line
        ' position: five lines per program (path, class, wait, caption, flag), then two folders
        ' and two flags, 29 lines in all. A file with fewer lines makes LineInput throw.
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
        ' voice.txt holds 15 lines: a start and close text for the launcher itself and for each
        ' program, plus a final data line.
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

        mp3_dir_box.Text = mp3_dir
        video_dir_box.Text = video_dir
        ' Radios are set only after both files are read. Setting one fires its CheckedChanged
        ' handler, which writes its flag again and, for navigation, may replace the boxes just
        ' filled.
        casa_setting()
        power_setting()
        navi_select()
        browser_setting()
        mail_setting()
        aux1_setting()
        aux2_setting()
        start_v_box.Text = start_v
        close_v_box.Text = close_v
        gps_start_box.Text = gps_start_v
        gps_close_box.Text = gps_close_v
        player_start_box.Text = player_start_v
        player_close_box.Text = player_close_v
        net_start_box.Text = net_start_v
        net_close_box.Text = net_close_v
        mail_start_box.Text = mail_start_v
        mail_close_box.Text = mail_close_v
        ' The aux1 boxes show the tv texts and the aux2 boxes the camera texts. The save routine
        ' writes them back into the same line positions.
        aux1_start_box.Text = tv_start_v
        aux1_close_box.Text = tv_close_v
        aux2_start_box.Text = camera_start_v
        aux2_close_box.Text = camera_close_v
        exp_start_box.Text = data_start_v


    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a radio is cleared as well as when it is set. So this handler and
    ''' its partner both run on every switch, and the field keeps whichever value is assigned last.
    ''' </summary>
    Private Sub casa_radio_on_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles casa_radio_on.CheckedChanged
        casa_vis = 1
    End Sub
    Private Sub casa_radio_off_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles casa_radio_off.CheckedChanged
        casa_vis = 0
    End Sub

    Private Sub pow_radio_ap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pow_radio_ap.CheckedChanged
        end_mode = 0
    End Sub

    Private Sub pow_radio_all_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pow_radio_all.CheckedChanged
        end_mode = 1
    End Sub

    ''' <summary>
    ''' Choosing the built-in navigator forces caption matching (gps_cs = 1) and fixed path and name
    ''' texts. Checking navi_cap_radio also runs its own handler, which sets the same flag.
    ''' </summary>
    Private Sub navi_radio1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navi_radio1.CheckedChanged
        navi_class_radio.Enabled = False
        navi_cap_radio.Enabled = False
        navi_cs_box.Enabled = False
        navi_cap_radio.Checked = True
        gps_cs = 1
        navi_path_box.Text = "E:\GrandMapPCNavi\GrandMapNavi_800.exe"
        navi_cs_box.Text = "GrandMapNavi"
    End Sub

    ''' <summary>
    ''' This only unlocks the controls. The path, name and flag keep the values navi_radio1 left
    ''' until the user edits them.
    ''' </summary>
    Private Sub navi_radio2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navi_radio2.CheckedChanged
        navi_class_radio.Enabled = True
        navi_cap_radio.Enabled = True
        navi_cs_box.Enabled = True

    End Sub

    Private Sub navi_class_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navi_class_radio.CheckedChanged
        gps_cs = 0
    End Sub

    Private Sub navi_cap_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navi_cap_radio.CheckedChanged
        gps_cs = 1
    End Sub

    Private Sub net_class_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles net_class_radio.CheckedChanged
        net_cs = 0
    End Sub

    Private Sub net_cap_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles net_cap_radio.CheckedChanged
        net_cs = 1
    End Sub

    Private Sub mail_class_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mail_class_radio.CheckedChanged
        mail_cs = 0
    End Sub

    Private Sub mail_cap_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mail_cap_radio.CheckedChanged
        mail_cs = 1
    End Sub

    Private Sub aux1_class_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aux1_class_radio.CheckedChanged
        aux1_cs = 0
    End Sub

    Private Sub aux1_cap_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aux1_cap_radio.CheckedChanged
        aux1_cs = 1
    End Sub

    Private Sub aux2_class_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aux2_class_radio.CheckedChanged
        aux2_cs = 0
    End Sub

    Private Sub aux2_cap_radio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aux2_cap_radio.CheckedChanged
        aux2_cs = 1
    End Sub

    ''' <summary>
    ''' Nothing is written unless the user answers Yes. Both files are opened for Output, which
    ''' truncates them, and are rewritten in load order.
    ''' </summary>
    Private Sub set_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set_button.Click
        If MessageBox.Show("設定を反映させますか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim setting_id As Integer = FreeFile()
            FileOpen(setting_id, "..\alice\setting\setting.txt", OpenMode.Output)
            PrintLine(setting_id, navi_path_box.Text)
            ' One name box fills both the class line and the caption line, so after saving they
            ' are equal. For example, with the class radio on and the text Foo, the second and
            ' fourth lines both become Foo and the fifth becomes 0.
            PrintLine(setting_id, navi_cs_box.Text)
            PrintLine(setting_id, gps_wait_box.Text)
            PrintLine(setting_id, navi_cs_box.Text)
            PrintLine(setting_id, gps_cs)
            PrintLine(setting_id, net_path_box.Text)
            PrintLine(setting_id, net_cs_box.Text)
            PrintLine(setting_id, net_wait_box.Text)
            PrintLine(setting_id, net_cs_box.Text)
            PrintLine(setting_id, net_cs)
            PrintLine(setting_id, mail_path_box.Text)
            PrintLine(setting_id, mail_cs_box.Text)
            PrintLine(setting_id, mail_wait_box.Text)
            PrintLine(setting_id, mail_cs_box.Text)
            PrintLine(setting_id, mail_cs)
            PrintLine(setting_id, aux1_path_box.Text)
            PrintLine(setting_id, aux1_cs_box.Text)
            PrintLine(setting_id, aux1_wait_box.Text)
            PrintLine(setting_id, aux1_cs_box.Text)
            PrintLine(setting_id, aux1_cs)
            PrintLine(setting_id, aux2_path_box.Text)
            PrintLine(setting_id, aux2_cs_box.Text)
            PrintLine(setting_id, aux2_wait_box.Text)
            PrintLine(setting_id, aux2_cs_box.Text)
            PrintLine(setting_id, aux2_cs)
            PrintLine(setting_id, mp3_dir_box.Text)
            PrintLine(setting_id, video_dir_box.Text)
            ' These flags are written from the fields, not read from the radios, so they hold
            ' whatever the last CheckedChanged handler stored.
            PrintLine(setting_id, end_mode)
            PrintLine(setting_id, casa_vis)
            FileClose()
            ' The start and close texts are written back in the same 15-line order that load reads
            ' them.
            FileOpen(setting_id, "..\alice\setting\voice.txt", OpenMode.Output)
            PrintLine(setting_id, start_v_box.Text)
            PrintLine(setting_id, close_v_box.Text)
            PrintLine(setting_id, gps_start_box.Text)
            PrintLine(setting_id, gps_close_box.Text)
            PrintLine(setting_id, player_start_box.Text)
            PrintLine(setting_id, player_close_box.Text)
            PrintLine(setting_id, net_start_box.Text)
            PrintLine(setting_id, net_close_box.Text)
            PrintLine(setting_id, mail_start_box.Text)
            PrintLine(setting_id, mail_close_box.Text)
            PrintLine(setting_id, aux1_start_box.Text)
            PrintLine(setting_id, aux1_close_box.Text)
            PrintLine(setting_id, aux2_start_box.Text)
            PrintLine(setting_id, aux2_close_box.Text)
            PrintLine(setting_id, exp_start_box.Text)
            FileClose()
            MsgBox("設定を反映させました")
        End If
    End Sub

    Private Sub close_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_button.Click
        ' End stops the process at once without saving, so unsaved edits are lost.
        If MessageBox.Show("終了しますか？", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            End
        End If
    End Sub
End Class
