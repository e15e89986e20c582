''' <summary>
''' Close button announces net_close_v through a SAPI voice, hides the browser window and returns to
''' main_menu. The browser window is looked up by class name when net_cs is 0, and by the caption
''' net_cap otherwise. A found window is moved to 0,50 at 800x430, then hidden with ShowWindow 0. If
''' no window is found, only main_menu is shown and this form hidden. When casa_vis is "0", Load
''' shows the cursor and hides the form, and closing hides the cursor again, so the two calls
''' balance each other.
''' </summary>
Public Class internet_browser

    Private Sub close_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_btn.Click

        voic = CreateObject("SAPI.SpVoice")
        voic.Speak(net_close_v)

        If casa_vis = "0" Then
            Cursor.Hide()
        End If

        If net_cs = 0 Then
            nethndl = FindWindow(net_class, Nothing)
            If nethndl = Nothing Then

                main_menu.Visible = True
                Me.Visible = False
                Exit Sub
            Else
                SetWindowPos(nethndl, kaijyo, 0, 50, 800, 430, pos_mode)
                ShowWindow(nethndl, 0)
            End If
            main_menu.Visible = True
            Me.Visible = False
        Else
            nethndl = FindWindow(Nothing, net_cap)
            If nethndl = Nothing Then
                main_menu.Visible = True

                Me.Visible = False
                Exit Sub
            Else


                SetWindowPos(nethndl, kaijyo, 0, 50, 800, 430, pos_mode)
                ShowWindow(nethndl, 0)
            End If
            main_menu.Visible = True

            Me.Visible = False
        End If
    End Sub

    Private Sub internet_browser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'changes the cursor if the visible option is set on no

        If casa_vis = "0" Then
            Cursor.Show()
            Me.Visible = False


        End If
    End Sub
End Class
