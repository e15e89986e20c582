''' <summary>
''' Holds program-wide settings as public String fields of a Module, so all code shares one copy and
''' each field is Nothing until assigned.
''' </summary>
Module data
    '起動設定ファイル


    '起動入力
    Public gps_wait As String
    ''' <summary>
    ''' Each launch group (gps, net, mail, aux1, aux2) repeats the same five suffixes: wait, path,
    ''' class, cap and cs.
    ''' </summary>
    Public gps_path As String
    Public gps_class As String
    Public gps_cap As String
    Public gps_cs As String
    Public net_wait As String
    Public net_path As String
    Public net_class As String
    Public net_cap As String
    Public net_cs As String
    Public mail_wait As String
    Public mail_path As String
    Public mail_class As String
    Public mail_cap As String
    Public mail_cs As String
    Public aux1_wait As String
    Public aux1_path As String
    Public aux1_class As String
    Public aux1_cap As String
    Public aux1_cs As String
    Public aux2_wait As String
    Public aux2_path As String
    Public aux2_class As String
    Public aux2_cap As String
    Public aux2_cs As String

    '接続設定ファイルosk.ini
    '起動キーデフォルト
    Public gps_start_v As String
    ''' <summary>
    ''' Start and close values pair up per feature, but data_start_v has no close partner, and
    ''' start_v and close_v have no feature prefix.
    ''' </summary>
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

    ''' <summary>
    ''' Directories are kept as plain text.
    ''' </summary>
    Public mp3_dir As String
    Public video_dir As String

    '設定
    Public end_mode As String
    Public casa_vis As String
End Module
