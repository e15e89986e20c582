''' <summary>
''' Loading and saving in the settings utility, through its own main_window.
''' </summary>
<Collection("desktop")>
Public Class settings_utility_tests

    ''' <summary>
    ''' Copies the lines and applies the changes as index, value pairs, leaving the shipped array
    ''' untouched. For example, edited(lines, 23, "Calculator", 24, "1") sets aux2's caption and
    ''' switches its cs to caption lookup.
    ''' </summary>
    Private Shared Function edited(ByVal lines As String(), ParamArray changes As Object()) As String()
        Dim result = CType(lines.Clone(), String())
        For i = 0 To changes.Length - 1 Step 2
            result(CInt(changes(i))) = CStr(changes(i + 1))
        Next
        Return result
    End Function

    <Fact>
    Public Sub start_shows_both_files_on_all_four_tabs()
        ' Indexes in load order: 23 and 24 are aux2's caption and cs, 25 and 26 the music and
        ' video folders, 27 end_mode and 28 casa_vis.
        alice_folder(edited(shipped("setting.txt"), 23, "Calculator", 24, "1", 25, "/music", 26, "/video", 27, "1", 28, "0"), shipped("voice.txt"))
        run(Sub()
                Using window As New main_window()
                    window.Show()
                    Assert.Equal("/music", window.mp3_dir_box.Text)
                    Assert.Equal("/video", window.video_dir_box.Text)
                    ' casa_vis "0" checks the cursor-off radio, and end_mode "1" checks the
                    ' shut-down radio.
                    Assert.True(window.casa_radio_off.Checked)
                    Assert.True(window.pow_radio_all.Checked)
                    Assert.Equal("C:\Program Files\Internet Explorer\iexplore.exe", window.net_path_box.Text)
                    Assert.True(window.net_class_radio.Checked)
                    ' Each cs box shows the class when the class radio is checked and the caption
                    ' otherwise, as aux2 shows below.
                    Assert.Equal("IEFrame", window.net_cs_box.Text)
                    Assert.Equal("WordPadClass", window.mail_cs_box.Text)
                    Assert.Equal("MSPaintApp", window.aux1_cs_box.Text)
                    Assert.True(window.aux2_cap_radio.Checked)
                    Assert.Equal("Calculator", window.aux2_cs_box.Text)
                    Assert.Equal("Welcome to ALICE", window.start_v_box.Text)
                    ' The last voice line, data_start_v, is what the explorer box shows.
                    Assert.Equal("Explorer", window.exp_start_box.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub navi_choice_fills_the_grand_map_path_and_locks_the_class_controls()
        alice_folder(shipped("setting.txt"), shipped("voice.txt"))
        run(Sub()
                Using window As New main_window()
                    window.Show()
                    Assert.True(window.navi_radio1.Checked)
                    Assert.Equal("E:\GrandMapPCNavi\GrandMapNavi_800.exe", window.navi_path_box.Text)
                    ' With the first navi choice, the path is fixed and the class controls are
                    ' locked.
                    Assert.False(window.navi_cs_box.Enabled)
                    window.navi_radio2.Checked = True
                    Assert.True(window.navi_cs_box.Enabled)
                    Assert.True(window.navi_class_radio.Enabled)
                    window.navi_path_box.Text = "/usr/bin/xlogo"
                    window.navi_radio1.Checked = True
                    ' Going back to the first choice refills the fixed path and class over the
                    ' edited path.
                    Assert.Equal("E:\GrandMapPCNavi\GrandMapNavi_800.exe", window.navi_path_box.Text)
                    Assert.Equal("GrandMapNavi", window.navi_cs_box.Text)
                End Using
            End Sub)
        ' A navi entry with another path, class xlogo and cs "0" loads as the second choice with
        ' class lookup.
        alice_folder(edited(shipped("setting.txt"), 0, "/usr/bin/xlogo", 1, "xlogo", 3, "logo", 4, "0"), shipped("voice.txt"))
        run(Sub()
                Using window As New main_window()
                    window.Show()
                    Assert.True(window.navi_radio2.Checked)
                    Assert.True(window.navi_class_radio.Checked)
                    Assert.True(window.navi_cs_box.Enabled)
                    Assert.Equal("xlogo", window.navi_cs_box.Text)
                    Assert.Equal("/usr/bin/xlogo", window.navi_path_box.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub save_with_yes_writes_both_files_in_load_order_and_with_no_writes_nothing()
        Dim folder = alice_folder(shipped("setting.txt"), shipped("voice.txt"))
        Dim setting_file = Path.Combine(folder, "setting", "setting.txt")
        Dim voice_file = Path.Combine(folder, "setting", "voice.txt")
        run(Sub()
                Using window As New main_window()
                    window.Show()
                    window.mp3_dir_box.Text = "/music"
                    window.net_cap_radio.Checked = True
                    window.net_cs_box.Text = "Internet Explorer"
                    window.casa_radio_off.Checked = True
                    window.pow_radio_all.Checked = True
                    window.aux1_start_box.Text = "Paint on"
                    ' answering counts one dialog when No is answered and two when Yes is; with
                    ' No, neither file changes.
                    Assert.Equal(1, answering(DialogResult.No, Sub() window.set_button.PerformClick()))
                    Assert.Equal(shipped("setting.txt"), File.ReadAllLines(setting_file))
                    Assert.Equal(shipped("voice.txt"), File.ReadAllLines(voice_file))
                    Assert.Equal(2, answering(DialogResult.Yes, Sub() window.set_button.PerformClick()))
                End Using
            End Sub)
        ' With the caption radio, the cs box text goes to both index 6, the class, and index 8,
        ' the caption, and cs becomes "1". Voice index 10 is tv_start_v, the phrase AUX1 speaks.
        Assert.Equal(edited(shipped("setting.txt"), 6, "Internet Explorer", 8, "Internet Explorer", 9, "1", 25, "/music", 27, "1", 28, "0"), File.ReadAllLines(setting_file))
        Assert.Equal(edited(shipped("voice.txt"), 10, "Paint on"), File.ReadAllLines(voice_file))
    End Sub

    <Fact>
    Public Sub close_with_no_stays_open_and_with_yes_ends_the_program()
        alice_folder(shipped("setting.txt"), shipped("voice.txt"))
        ' The utility runs as its own process because answering Yes to close ends it.
        Using utility = start("ALICE設定.exe")
            Try
                Assert.True(wait_for(Function() click("閉じる") AndAlso wait_for(Function() click("No"), 1000), 20000))
                ' Answering No keeps it open past one second; answering Yes ends it within ten.
                Assert.False(utility.WaitForExit(1000))
                Assert.True(wait_for(Function() click("閉じる") AndAlso wait_for(Function() click("Yes"), 1000)))
                Assert.True(utility.WaitForExit(10000))
            Finally
                If Not utility.HasExited Then utility.Kill()
            End Try
        End Using
    End Sub
End Class
