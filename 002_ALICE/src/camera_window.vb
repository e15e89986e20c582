''' <summary>
''' Close button announces camera_close_v through a SAPI voice, then hides the auxiliary window and
''' returns to main_menu. When aux2_cs is 0, the window is found by class name. Otherwise, the
''' stored aux2hndl is tested first and only then looked up again by caption. A found window is
''' moved to 0,50 at 800x430 and hidden with ShowWindow 0. If none is found, only the form swap
''' happens. Handles and captions come from shared module-level values.
''' </summary>
Public Class camera_window
    Private Sub close_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_btn.Click
        'Sets up the SAPI voice object.
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(camera_close_v)
        If aux2_cs = 0 Then
            aux2hndl = FindWindow(aux2_class, Nothing)
            If aux2hndl = Nothing Then
                main_menu.Visible = True
                Me.Visible = False
                Exit Sub
            Else
                SetWindowPos(aux2hndl, kaijyo, 0, 50, 800, 430, pos_mode)
                ShowWindow(aux2hndl, 0)
            End If
            main_menu.Visible = True
            Me.Visible = False
        Else
            If aux2hndl = Nothing Then
                main_menu.Visible = True
                Me.Visible = False
                Exit Sub
            Else
                aux2hndl = FindWindow(Nothing, aux2_cap)
                SetWindowPos(aux2hndl, kaijyo, 0, 50, 800, 430, pos_mode)
                ShowWindow(aux2hndl, 0)
            End If
            main_menu.Visible = True
            Me.Visible = False
        End If
    End Sub

    Private Sub camera_window_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
