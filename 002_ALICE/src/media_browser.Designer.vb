<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class media_browser
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.video_filelistbox = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.sel_up_btn = New System.Windows.Forms.Button()
        Me.sel_down_btn = New System.Windows.Forms.Button()
        Me.select_btn = New System.Windows.Forms.Button()
        Me.close_btn = New System.Windows.Forms.Button()
        Me.mp3_btn = New System.Windows.Forms.Button()
        Me.m3u_btn = New System.Windows.Forms.Button()
        Me.video_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'video_filelistbox
        '
        Me.video_filelistbox.BackColor = System.Drawing.SystemColors.WindowText
        Me.video_filelistbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.video_filelistbox.CausesValidation = False
        Me.video_filelistbox.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.video_filelistbox.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.video_filelistbox.FormattingEnabled = True
        Me.video_filelistbox.Location = New System.Drawing.Point(12, 60)
        Me.video_filelistbox.Name = "video_filelistbox"
        Me.video_filelistbox.Pattern = "*.*"
        Me.video_filelistbox.ScrollAlwaysVisible = True
        Me.video_filelistbox.Size = New System.Drawing.Size(444, 405)
        Me.video_filelistbox.TabIndex = 5
        Me.video_filelistbox.TabStop = False
        '
        'sel_up_btn
        '
        Me.sel_up_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.sel_up_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sel_up_btn.FlatAppearance.BorderSize = 0
        Me.sel_up_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sel_up_btn.Location = New System.Drawing.Point(628, 60)
        Me.sel_up_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.sel_up_btn.Name = "sel_up_btn"
        Me.sel_up_btn.Size = New System.Drawing.Size(160, 80)
        Me.sel_up_btn.TabIndex = 1
        Me.sel_up_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&1"
        Me.sel_up_btn.UseVisualStyleBackColor = False
        '
        'sel_down_btn
        '
        Me.sel_down_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.sel_down_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sel_down_btn.FlatAppearance.BorderSize = 0
        Me.sel_down_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sel_down_btn.Location = New System.Drawing.Point(628, 160)
        Me.sel_down_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.sel_down_btn.Name = "sel_down_btn"
        Me.sel_down_btn.Size = New System.Drawing.Size(160, 80)
        Me.sel_down_btn.TabIndex = 2
        Me.sel_down_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&2"
        Me.sel_down_btn.UseVisualStyleBackColor = False
        '
        'select_btn
        '
        Me.select_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.select_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.select_btn.FlatAppearance.BorderSize = 0
        Me.select_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.select_btn.Location = New System.Drawing.Point(628, 260)
        Me.select_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.select_btn.Name = "select_btn"
        Me.select_btn.Size = New System.Drawing.Size(160, 80)
        Me.select_btn.TabIndex = 3
        Me.select_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&3"
        Me.select_btn.UseVisualStyleBackColor = False
        '
        'close_btn
        '
        Me.close_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.close_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.close_btn.FlatAppearance.BorderSize = 0
        Me.close_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.close_btn.Location = New System.Drawing.Point(628, 362)
        Me.close_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.close_btn.Name = "close_btn"
        Me.close_btn.Size = New System.Drawing.Size(160, 80)
        Me.close_btn.TabIndex = 4
        Me.close_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&9"
        Me.close_btn.UseVisualStyleBackColor = False
        '
        'mp3_btn
        '
        Me.mp3_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.mp3_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mp3_btn.FlatAppearance.BorderSize = 0
        Me.mp3_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mp3_btn.Location = New System.Drawing.Point(462, 60)
        Me.mp3_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.mp3_btn.Name = "mp3_btn"
        Me.mp3_btn.Size = New System.Drawing.Size(160, 80)
        Me.mp3_btn.TabIndex = 6
        Me.mp3_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&4"
        Me.mp3_btn.UseVisualStyleBackColor = False
        '
        'm3u_btn
        '
        Me.m3u_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.m3u_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.m3u_btn.FlatAppearance.BorderSize = 0
        Me.m3u_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m3u_btn.Location = New System.Drawing.Point(462, 160)
        Me.m3u_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.m3u_btn.Name = "m3u_btn"
        Me.m3u_btn.Size = New System.Drawing.Size(160, 80)
        Me.m3u_btn.TabIndex = 7
        Me.m3u_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&5"
        Me.m3u_btn.UseVisualStyleBackColor = False
        '
        'video_btn
        '
        Me.video_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.video_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.video_btn.FlatAppearance.BorderSize = 0
        Me.video_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.video_btn.Location = New System.Drawing.Point(462, 260)
        Me.video_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.video_btn.Name = "video_btn"
        Me.video_btn.Size = New System.Drawing.Size(160, 80)
        Me.video_btn.TabIndex = 8
        Me.video_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&6"
        Me.video_btn.UseVisualStyleBackColor = False
        '
        'media_browser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 480)
        Me.Controls.Add(Me.video_btn)
        Me.Controls.Add(Me.m3u_btn)
        Me.Controls.Add(Me.mp3_btn)
        Me.Controls.Add(Me.close_btn)
        Me.Controls.Add(Me.select_btn)
        Me.Controls.Add(Me.sel_down_btn)
        Me.Controls.Add(Me.sel_up_btn)
        Me.Controls.Add(Me.video_filelistbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "media_browser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "video_browser"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sel_up_btn As System.Windows.Forms.Button
    Friend WithEvents sel_down_btn As System.Windows.Forms.Button
    Friend WithEvents select_btn As System.Windows.Forms.Button
    Friend WithEvents close_btn As System.Windows.Forms.Button
    Friend WithEvents video_filelistbox As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents mp3_btn As System.Windows.Forms.Button
    Friend WithEvents m3u_btn As System.Windows.Forms.Button
    Friend WithEvents video_btn As System.Windows.Forms.Button
End Class
