''' <summary>
''' What the main menu does, through the front end's own forms; X programs of this machine stand in
''' for navi (xclock, by class), the browser (xlogo, by class) and AUX2 (xcalc, by caption).
''' </summary>
<Collection("desktop")>
Public Class front_end_tests

    ''' <summary>
    ''' Twenty-nine lines in the order main_menu_Load reads them: path, class, wait, caption and cs
    ''' for navi, browser, mail, AUX1 and AUX2, then the music folder, video folder, end_mode and
    ''' casa_vis. A cs of "0" makes find_window look windows up by class, so xcalc, with "1", is
    ''' found by its caption. The waits give Sleep 2000 ms, end_mode "0" keeps power from shutting
    ''' down, and casa_vis "1" leaves the cursor shown.
    ''' </summary>
    Private Shared ReadOnly programs As String() = {
        "/usr/bin/xclock", "xclock", "2000", "", "0",
        "/usr/bin/xlogo", "xlogo", "2000", "", "0",
        "/usr/bin/xeyes", "xeyes", "2000", "", "0",
        "/usr/bin/xeyes", "xeyes", "2000", "", "0",
        "/usr/bin/xcalc", "", "2000", "Calculator", "1",
        "", "", "0", "1"}

    ''' <summary>
    ''' Runs the steps on a new main menu, as the program shows it, and ends the programs it started.
    ''' </summary>
    Private Shared Sub with_menu(ByVal steps As Action(Of main_menu))
        run(Sub()
                Try
                    ' Showing the menu raises its Load event, which reads both files and speaks
                    ' the start phrase before any step runs.
                    forms.main_menu.Show()
                    steps(forms.main_menu)
                Finally
                    ' Only the three programs these tests open are ended. Kill on a Process that
                    ' was never started throws InvalidOperationException, which is ignored here.
                    For Each program In {settings_data.gps_process, settings_data.net_process, settings_data.aux2_process}
                        Try
                            program.Kill()
                        Catch never_started As InvalidOperationException
                        End Try
                    Next
                    close_front_end()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub start_reads_both_files_and_speaks_the_start_phrase()
        alice_folder(programs, shipped("voice.txt"))
        Dim said = spoken(Sub() with_menu(Sub(menu)
                                                Assert.Equal("/usr/bin/xlogo", settings_data.net_path)
                                                Assert.Equal("Calculator", settings_data.aux2_cap)
                                                Assert.Equal("1", settings_data.aux2_cs)
                                                ' The wait is read as the string "2000" and
                                                ' converted to the integer that Sleep uses.
                                                Assert.Equal(2000, settings_data.gps_wait_int)
                                                Assert.Equal("1", settings_data.casa_vis)
                                                Assert.Equal("Explorer", settings_data.data_start_v)
                                            End Sub))
        ' The start phrase is the first line of voice.txt, spoken at the end of Load.
        Assert.Equal("Welcome to ALICE", said.Trim())
    End Sub

    <Fact>
    Public Sub browser_found_by_class_sits_over_its_form_until_closed_and_is_found_again()
        alice_folder(programs, shipped("voice.txt"))
        with_menu(Sub(menu)
                      menu.net_btn.PerformClick()
                      Assert.True(wait_for(Function() x_window("xlogo").shown))
                      ' No xlogo window exists yet, so start_program starts the program, sleeps
                      ' 2000 ms and finds the window by class. show_program then places it at x 0,
                      ' y 50, 800 by 430, below the form's 50-pixel strip.
                      Assert.Equal("800x430+0+50", x_window("xlogo").geometry)
                      Assert.True(x_window("xlogo").place < x_window("internet_browser").place)
                      Assert.True(forms.internet_browser.Visible)
                      Assert.False(menu.Visible)
                      Assert.Equal("Internet closed", spoken(Sub() forms.internet_browser.close_btn.PerformClick()).Trim())
                      Assert.True(wait_for(Function() Not x_window("xlogo").shown))
                      Assert.True(menu.Visible)
                      Assert.False(forms.internet_browser.Visible)
                      Dim started = settings_data.net_process.Id
                      menu.net_btn.PerformClick()
                      Assert.True(wait_for(Function() x_window("xlogo").shown))
                      ' The second click finds the already hidden window, so start_program skips
                      ' Process.Start and the same process is kept.
                      Assert.Equal(started, settings_data.net_process.Id)
                  End Sub)
    End Sub

    <Fact>
    Public Sub aux2_found_by_caption_sits_over_its_form_until_closed()
        alice_folder(programs, shipped("voice.txt"))
        with_menu(Sub(menu)
                      ' With cs "1", find_window passes a null class and the caption "Calculator".
                      Assert.Equal("AUX two", spoken(Sub() menu.aux2_btn.PerformClick()).Trim())
                      Assert.True(wait_for(Function() x_window("Calculator").shown))
                      Assert.Equal("800x430+0+50", x_window("Calculator").geometry)
                      Assert.True(x_window("Calculator").place < x_window("camera_window").place)
                      forms.camera_window.close_btn.PerformClick()
                      Assert.True(wait_for(Function() Not x_window("Calculator").shown))
                      Assert.True(menu.Visible)
                  End Sub)
    End Sub

    <Fact>
    Public Sub navi_covers_the_menu_below_its_strip_until_its_close_button()
        alice_folder(programs, shipped("voice.txt"))
        with_menu(Sub(menu)
                      menu.gps_btn.PerformClick()
                      Assert.True(wait_for(Function() x_window("xclock").shown))
                      Assert.Equal("800x430+0+50", x_window("xclock").geometry)
                      ' Navi has no form, so the menu stays visible under xclock. Its close button
                      ' hides the window with ShowWindow after a second SetWindowPos.
                      Assert.True(x_window("xclock").place < x_window("main_menu").place)
                      Assert.True(menu.Visible)
                      Assert.Equal("Navigation closed", spoken(Sub() menu.gps_close_btn.PerformClick()).Trim())
                      Assert.True(wait_for(Function() Not x_window("xclock").shown))
                  End Sub)
    End Sub

    <Fact>
    Public Sub explorer_speaks_and_starts_explorer_exe()
        alice_folder(programs, shipped("voice.txt"))
        with_menu(Sub(menu)
                      Assert.Equal("Explorer", spoken(Sub() menu.exp_btn.PerformClick()).Trim())
                      ' exp_btn starts explorer.exe without waiting, so the test waits up to 5000
                      ' ms for it to exit with code 0.
                      Assert.True(settings_data.exp_process.WaitForExit(5000))
                      Assert.Equal(0, settings_data.exp_process.ExitCode)
                  End Sub)
    End Sub

    <Theory>
    <InlineData("0", False)>
    <InlineData("1", True)>
    Public Sub power_quits_alice_and_shuts_windows_down_when_set(ByVal end_mode As String, ByVal shuts_down As Boolean)
        ' The first 27 entries are kept, and end_mode and casa_vis are appended. The whole program
        ' runs as its own process because power_btn_Click ends with End, which would end the test
        ' process too.
        alice_folder(programs.Take(27).Concat({end_mode, "1"}).ToArray(), shipped("voice.txt"))
        Using alice = start("ALICE.exe")
            Try
                Assert.True(wait_for(Function() click("電源") AndAlso alice.WaitForExit(3000), 30000))
                Dim printed = alice.StandardOutput.ReadToEnd()
                Assert.Contains("Good bye", printed)
                ' The shutdown command line is expected in the output only when end_mode is
                ' nonzero, the check power_btn_Click makes before End.
                Assert.Equal(shuts_down, printed.Contains("shutdown.exe -s -t 0"))
            Finally
                ' A failed assertion must not leave ALICE running for the next test.
                If Not alice.HasExited Then alice.Kill()
            End Try
        End Using
    End Sub
End Class
