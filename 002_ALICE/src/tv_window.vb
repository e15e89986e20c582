''' <summary>
''' Closing speaks a phrase, hides an outside auxiliary window if one is found, then shows the main
''' menu in place of this form.
''' </summary>
Public Class tv_window
    Private Sub close_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_btn.Click
        ' Set a voice variable and Speak text
        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(tv_close_v)
        ' A zero flag finds the window by class name; otherwise the lookup is by caption.
        If aux1_cs = 0 Then
            aux1hndl = FindWindow(aux1_class, vbNullString)
            ' FindWindow returns 0 when nothing matches, so only the form swap happens.
            If aux1hndl = 0 Then
                main_menu.Visible = True
                Me.Visible = False
            Else
                ' Moves it to 0,50 at 800 by 430 before ShowWindow with 0 hides it.
                SetWindowPos(aux1hndl, kaijyo, 0, 50, 800, 430, pos_mode)
                ShowWindow(aux1hndl, 0)
                main_menu.Visible = True
                Me.Visible = False
            End If
        Else
            aux1hndl = FindWindow(vbNullString, aux1_cap)
            If aux1hndl = 0 Then
                main_menu.Visible = True
                Me.Visible = False
            Else
                SetWindowPos(aux1hndl, kaijyo, 0, 50, 800, 430, pos_mode)
                ShowWindow(aux1hndl, 0)
                main_menu.Visible = True
                Me.Visible = False
            End If
        End If
    End Sub
End Class
