''' <summary>
''' Handles the mail screen's close button: it speaks a closing message through SAPI, hides the
''' external mail window if it can be found, and returns to the main menu.
''' </summary>
Public Class mail_window

    Private Sub close_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_btn.Click
        ' A new SAPI voice is created on each click, and Speak runs to completion before the
        ' window is hidden.
        settings_data.voic = CreateObject("SAPI.SpVoice")
        settings_data.voic.Speak(settings_data.mail_close_v)
        ' mail_cs picks the lookup: 0 finds the mail window by class name, anything else by
        ' caption.
        If settings_data.mail_cs = 0 Then
            settings_data.mailhndl = settings_data.FindWindow(settings_data.mail_class, vbNullString)
            If settings_data.mailhndl = 0 Then
                main_menu.Visible = True
                Me.Visible = False
            Else
                ' The window is placed at 0,50 with size 800x430, then hidden with ShowWindow
                ' command 0.
                settings_data.SetWindowPos(settings_data.mailhndl, settings_data.kaijyo, 0, 50, 800, 430, settings_data.pos_mode)
                settings_data.ShowWindow(settings_data.mailhndl, 0)
                main_menu.Visible = True
                Me.Visible = False
            End If
        Else
            settings_data.mailhndl = settings_data.FindWindow(vbNullString, settings_data.mail_cap)
            If settings_data.mailhndl = 0 Then
                main_menu.Visible = True
                Me.Visible = False
            Else
                settings_data.SetWindowPos(settings_data.mailhndl, settings_data.kaijyo, 0, 50, 800, 430, settings_data.pos_mode)
                settings_data.ShowWindow(settings_data.mailhndl, 0)
                main_menu.Visible = True
                Me.Visible = False
            End If
        End If
    End Sub

End Class
