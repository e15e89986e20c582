''' <summary>
''' Test helpers: one long-lived UI thread for the forms, message boxes answered as a user would,
''' an alice folder of settings made for each test, and clicks on the X windows of a program run
''' as a process of its own.
''' </summary>
Module ui
    Private invoker As Form

    ''' <summary>
    ''' Runs the steps on the UI thread that every test shares, as WinForms wants; what they throw is
    ''' thrown here.
    ''' </summary>
    Sub run(ByVal steps As Action)
        If invoker Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loop_thread As New Thread(Sub()
                                              invoker = New Form()
                                              Dim handle = invoker.Handle
                                              ready.Set()
                                              Application.Run()
                                          End Sub)
            loop_thread.IsBackground = True
            loop_thread.SetApartmentState(ApartmentState.STA)
            loop_thread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        invoker.Invoke(Sub()
                           Try
                               steps()
                           Catch thrown As Exception
                               failure = thrown
                           End Try
                       End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Pumps events until the condition holds; False when it still fails after the time given.
    ''' </summary>
    Function wait_for(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 5000) As Boolean
        Dim watch = Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > milliseconds Then Return False
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs the steps, answering each message box they show with the answer given; returns how
    ''' many were shown.
    ''' </summary>
    Function answering(ByVal answer As DialogResult, ByVal steps As Action) As Integer
        Dim shown As Integer = 0
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None).ToList()
                                       shown += 1
                                       box.DialogResult = answer
                                   Next
                               End Sub
        timer.Start()
        steps()
        wait_for(Function() False, 300)
        timer.Dispose()
        Return shown
    End Function

    ''' <summary>
    ''' What the steps print, where the speech stand-in prints each phrase it says.
    ''' </summary>
    Function spoken(ByVal steps As Action) As String
        Dim said As New StringWriter()
        Dim console_out = Console.Out
        Console.SetOut(said)
        Try
            steps()
        Finally
            Console.SetOut(console_out)
        End Try
        Return said.ToString()
    End Function

    ''' <summary>
    ''' Where the top-level X window with this name stands: its place from the front (0 in front),
    ''' its size and position, and whether it is shown.
    ''' </summary>
    Function x_window(ByVal name As String) As (place As Integer, geometry As String, shown As Boolean)
        Dim children = Process.Start(New ProcessStartInfo("xwininfo", "-root -children") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd().Split(ControlChars.Lf).Where(Function(line) line.StartsWith("     0x")).ToList()
        Dim place = children.FindIndex(Function(line) line.Contains("""" & name & """:"))
        If place < 0 Then Return (place, "", False)
        Dim found = Text.RegularExpressions.Regex.Match(children(place), "(0x[0-9a-f]+) .*  (\d+x\d+\+-?\d+\+-?\d+)  ")
        Dim state = Process.Start(New ProcessStartInfo("xwininfo", "-id " & found.Groups(1).Value) With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Return (place, found.Groups(2).Value, state.Contains("IsViewable"))
    End Function

    ''' <summary>
    ''' The front end's forms, each the one instance that the program itself shows.
    ''' </summary>
    ReadOnly Property forms As Global.ALICE.My.MyProject.MyForms
        Get
            Return Global.ALICE.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Closes every form of the front end, so that the next test starts it anew.
    ''' </summary>
    Sub close_front_end()
        For Each open_form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Assembly Is GetType(main_menu).Assembly).ToList()
            open_form.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Makes a new alice folder holding setting.txt and voice.txt and makes it the current folder,
    ''' as a start from the alice folder does; returns the folder.
    ''' </summary>
    Function alice_folder(ByVal setting As String(), ByVal voice As String()) As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "alice")
        Directory.CreateDirectory(Path.Combine(folder, "setting"))
        File.WriteAllLines(Path.Combine(folder, "setting", "setting.txt"), setting)
        File.WriteAllLines(Path.Combine(folder, "setting", "voice.txt"), voice)
        Environment.CurrentDirectory = folder
        Return folder
    End Function

    ''' <summary>
    ''' The lines of a settings file as shipped in the repository's alice folder.
    ''' </summary>
    Function shipped(ByVal name As String) As String()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(folder, "alice", "setting"))
            folder = Path.GetDirectoryName(folder.TrimEnd("/"c))
        Loop
        Return File.ReadAllLines(Path.Combine(folder, "alice", "setting", name))
    End Function

    ''' <summary>
    ''' Starts a program of the build from the current alice folder, as a process of its own.
    ''' </summary>
    Function start(ByVal exe As String) As Process
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe) & """")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Return Process.Start(info)
    End Function

    ''' <summary>
    ''' Clicks, as a user does, the middle of the first X window with this name; False while there is
    ''' none.
    ''' </summary>
    Function click(ByVal name As String) As Boolean
        Dim tree As New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim found = Text.RegularExpressions.Regex.Match(Process.Start(tree).StandardOutput.ReadToEnd(), """" & name & """: \(.*\)  (\d+)x(\d+)\+-?\d+\+-?\d+  \+(-?\d+)\+(-?\d+)")
        If Not found.Success Then Return False
        click_at(CInt(found.Groups(3).Value) + CInt(found.Groups(1).Value) \ 2, CInt(found.Groups(4).Value) + CInt(found.Groups(2).Value) \ 2)
        Return True
    End Function

    ''' <summary>
    ''' Touches the middle of a control on the screen, as a finger or a mouse does.
    ''' </summary>
    Sub touch(ByVal control As Control)
        Dim middle = control.PointToScreen(New Drawing.Point(control.Width \ 2, control.Height \ 2))
        click_at(middle.X, middle.Y)
    End Sub

    Private Sub click_at(ByVal x As Integer, ByVal y As Integer)
        Process.Start("xdotool", "mousemove " & x & " " & y & " sleep 0.2 click 1").WaitForExit()
    End Sub
End Module
