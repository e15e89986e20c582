''' <summary>
''' Holds the application's shared state: Process objects, per-program settings, spoken phrases,
''' URLs and Win32 declarations. Because the members are module-level, every form reads and writes
''' them directly, so a value set in one form, such as player_filename, is seen by media_player.
''' Five programs each get a parallel group of fields with the same suffixes (hndl, wait_int, wait,
''' path, class, cap, cs), so adding a program means adding a whole group.
''' </summary>
Module settings_data

    ''' <summary>
    ''' Each Process object is created once, when the module initializes, and the same instance
    ''' stays in its field.
    ''' </summary>
    Public gps_process As New System.Diagnostics.Process()
    Public net_process As New System.Diagnostics.Process()
    Public mail_process As New System.Diagnostics.Process()
    Public aux1_process As New System.Diagnostics.Process()
    Public aux2_process As New System.Diagnostics.Process()

    Public exp_process As New Process()


    Public gpshndl As Integer
    Public gps_wait_int As Integer
    Public gps_wait As String
    Public gps_path As String
    Public gps_class As String
    Public gps_cap As String
    Public gps_cs As String

    Public nethndl As Integer
    Public net_wait_int As Integer
    Public net_wait As String
    Public net_path As String
    Public net_class As String
    Public net_cap As String
    Public net_cs As String

    Public mailhndl As Integer
    Public mail_wait_int As Integer
    Public mail_wait As String
    Public mail_path As String
    Public mail_class As String
    Public mail_cap As String
    Public mail_cs As String

    Public aux1hndl As Integer
    Public aux1_wait_int As Integer
    Public aux1_wait As String
    Public aux1_path As String
    Public aux1_class As String
    Public aux1_cap As String
    Public aux1_cs As String

    Public aux2hndl As Integer
    Public aux2_wait_int As Integer
    Public aux2_wait As String
    Public aux2_path As String
    Public aux2_class As String
    Public aux2_cap As String
    Public aux2_cs As String

    Public mp3_dir As String
    Public video_dir As String

    Public player_filename As String
    Public player_play_file As String
    Public fil_file As String

    ''' <summary>
    ''' The *_start_v and *_close_v strings are phrases for speech; media_player passes
    ''' player_close_v to Speak.
    ''' </summary>
    Public gps_start_v As String
    Public gps_close_v As String

    Public player_start_v As String
    Public player_close_v As String

    Public net_start_v As String
    Public net_close_v As String

    Public mail_start_v As String
    Public mail_close_v As String

    Public tv_start_v As String
    Public tv_close_v As String

    Public camera_start_v As String
    Public camera_close_v As String

    Public data_start_v As String
    Public start_v As String
    Public close_v As String

    Public end_mode As String

    ''' <summary>
    ''' Declared as Object so calls go through late binding; media_player stores a SAPI.SpVoice
    ''' here.
    ''' </summary>
    Public voic As Object

    Public casa_vis As String

    Public start_web As String

    Public url01 As String
    Public url02 As String
    Public url03 As String
    Public url04 As String
    Public url05 As String
    Public url06 As String
    Public url07 As String
    Public url08 As String
    Public url09 As String
    Public url10 As String

    Public url01a As String
    Public url02a As String
    Public url03a As String
    Public url04a As String
    Public url05a As String
    Public url06a As String
    Public url07a As String
    Public url08a As String
    Public url09a As String
    Public url10a As String

    Public h_time, m_time, s_time As String


    Declare Sub keybd_event Lib "user32.dll" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)
    ''' <summary>
    ''' Calls the ANSI FindWindowA and returns the handle as an Integer, zero when no top-level
    ''' window matches; passing Nothing for either argument matches any value.
    ''' </summary>
    Declare Function FindWindow Lib "user32" Alias "FindWindowA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpClassName As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpWindowName As String) As Integer
    Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    ''' <summary>
    ''' Win32 CloseWindow minimizes the window; it does not destroy it.
    ''' </summary>
    Declare Function CloseWindow Lib "USER32" (ByVal hWnd As Integer) As Integer
    Declare Function ShowWindow Lib "user32" (ByVal hwindow As Integer, ByVal cmdshow As Integer) As Integer
    ''' <summary>
    ''' Sleep blocks the calling thread, so calling it from a form's thread freezes that form for
    ''' the given milliseconds.
    ''' </summary>
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    Public Const pos_mode As Short = &H40S
    ''' <summary>
    ''' The negative Short values keep their sign when widened to SetWindowPos's Integer parameters.
    ''' </summary>
    Public Const all_most_top As Short = (-1)
    Public Const all_top As Short = 0
    Public Const kaijyo As Short = (-2)

    ''' <summary>
    ''' keybd_event's virtual keys up, down and tab, and its key-release flag.
    ''' </summary>
    Public Const VK_UP As Byte = &H26
    Public Const VK_DOWN As Byte = &H28
    Public Const VK_TAB As Byte = &H9
    ''' <summary>
    ''' A full keystroke takes two keybd_event calls: one with dwFlags 0 to press the key, then one
    ''' with this flag to release it.
    ''' </summary>
    Public Const KEYEVENTF_KEYUP As Integer = &H2

End Module
