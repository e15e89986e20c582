<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class media_player
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(media_player))
        Me.player = New AxWMPLib.AxWindowsMediaPlayer
        Me.rew_btn = New System.Windows.Forms.Button
        Me.stop_btn = New System.Windows.Forms.Button
        Me.play_btn = New System.Windows.Forms.Button
        Me.few_btn = New System.Windows.Forms.Button
        Me.file_btn = New System.Windows.Forms.Button
        Me.close_btn = New System.Windows.Forms.Button
        Me.play_time_box = New System.Windows.Forms.TextBox
        Me.next_time_box = New System.Windows.Forms.TextBox
        Me.player_timer = New System.Windows.Forms.Timer(Me.components)
        Me.play_title = New System.Windows.Forms.TextBox
        Me.next_btn = New System.Windows.Forms.Button
        Me.back_btn = New System.Windows.Forms.Button
        CType(Me.player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'player
        '
        Me.player.Enabled = True
        Me.player.Location = New System.Drawing.Point(11, 140)
        Me.player.Margin = New System.Windows.Forms.Padding(0)
        Me.player.Name = "player"
        Me.player.OcxState = CType(resources.GetObject("player.OcxState"), System.Windows.Forms.AxHost.State)
        Me.player.Size = New System.Drawing.Size(437, 327)
        Me.player.TabIndex = 7
        '
        'rew_btn
        '
        Me.rew_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rew_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rew_btn.FlatAppearance.BorderSize = 0
        Me.rew_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rew_btn.Location = New System.Drawing.Point(464, 87)
        Me.rew_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.rew_btn.Name = "rew_btn"
        Me.rew_btn.Size = New System.Drawing.Size(160, 80)
        Me.rew_btn.TabIndex = 1
        Me.rew_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&1"
        Me.rew_btn.UseVisualStyleBackColor = False
        '
        'stop_btn
        '
        Me.stop_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.stop_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.stop_btn.FlatAppearance.BorderSize = 0
        Me.stop_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stop_btn.Location = New System.Drawing.Point(464, 287)
        Me.stop_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.stop_btn.Name = "stop_btn"
        Me.stop_btn.Size = New System.Drawing.Size(160, 80)
        Me.stop_btn.TabIndex = 2
        Me.stop_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&5"
        Me.stop_btn.UseVisualStyleBackColor = False
        '
        'play_btn
        '
        Me.play_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.play_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.play_btn.FlatAppearance.BorderSize = 0
        Me.play_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.play_btn.Location = New System.Drawing.Point(630, 287)
        Me.play_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.play_btn.Name = "play_btn"
        Me.play_btn.Size = New System.Drawing.Size(160, 80)
        Me.play_btn.TabIndex = 3
        Me.play_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&6"
        Me.play_btn.UseVisualStyleBackColor = False
        '
        'few_btn
        '
        Me.few_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.few_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.few_btn.FlatAppearance.BorderSize = 0
        Me.few_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.few_btn.Location = New System.Drawing.Point(630, 87)
        Me.few_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.few_btn.Name = "few_btn"
        Me.few_btn.Size = New System.Drawing.Size(160, 80)
        Me.few_btn.TabIndex = 4
        Me.few_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&2"
        Me.few_btn.UseVisualStyleBackColor = False
        '
        'file_btn
        '
        Me.file_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.file_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.file_btn.FlatAppearance.BorderSize = 0
        Me.file_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.file_btn.Location = New System.Drawing.Point(464, 387)
        Me.file_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.file_btn.Name = "file_btn"
        Me.file_btn.Size = New System.Drawing.Size(160, 80)
        Me.file_btn.TabIndex = 5
        Me.file_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&7"
        Me.file_btn.UseVisualStyleBackColor = False
        '
        'close_btn
        '
        Me.close_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.close_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.close_btn.FlatAppearance.BorderSize = 0
        Me.close_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.close_btn.Location = New System.Drawing.Point(630, 387)
        Me.close_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.close_btn.Name = "close_btn"
        Me.close_btn.Size = New System.Drawing.Size(160, 80)
        Me.close_btn.TabIndex = 6
        Me.close_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&9"
        Me.close_btn.UseVisualStyleBackColor = False
        '
        'play_time_box
        '
        Me.play_time_box.BackColor = System.Drawing.SystemColors.ControlText
        Me.play_time_box.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.play_time_box.Font = New System.Drawing.Font("MS UI Gothic", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.play_time_box.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.play_time_box.Location = New System.Drawing.Point(266, 105)
        Me.play_time_box.Name = "play_time_box"
        Me.play_time_box.Size = New System.Drawing.Size(119, 30)
        Me.play_time_box.TabIndex = 8
        Me.play_time_box.Text = "00:00:00"
        Me.play_time_box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'next_time_box
        '
        Me.next_time_box.BackColor = System.Drawing.SystemColors.ControlText
        Me.next_time_box.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.next_time_box.Font = New System.Drawing.Font("MS UI Gothic", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.next_time_box.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.next_time_box.Location = New System.Drawing.Point(46, 105)
        Me.next_time_box.Name = "next_time_box"
        Me.next_time_box.Size = New System.Drawing.Size(119, 30)
        Me.next_time_box.TabIndex = 9
        Me.next_time_box.Text = "00:00:00"
        Me.next_time_box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'player_timer
        '
        '
        'play_title
        '
        Me.play_title.BackColor = System.Drawing.SystemColors.ControlText
        Me.play_title.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.play_title.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.play_title.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.play_title.Location = New System.Drawing.Point(14, 53)
        Me.play_title.Name = "play_title"
        Me.play_title.Size = New System.Drawing.Size(776, 27)
        Me.play_title.TabIndex = 10
        '
        'next_btn
        '
        Me.next_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.next_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.next_btn.FlatAppearance.BorderSize = 0
        Me.next_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.next_btn.Location = New System.Drawing.Point(630, 187)
        Me.next_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.next_btn.Name = "next_btn"
        Me.next_btn.Size = New System.Drawing.Size(160, 80)
        Me.next_btn.TabIndex = 12
        Me.next_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&4"
        Me.next_btn.UseVisualStyleBackColor = False
        '
        'back_btn
        '
        Me.back_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.back_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.back_btn.FlatAppearance.BorderSize = 0
        Me.back_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.back_btn.Location = New System.Drawing.Point(464, 187)
        Me.back_btn.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.back_btn.Name = "back_btn"
        Me.back_btn.Size = New System.Drawing.Size(160, 80)
        Me.back_btn.TabIndex = 11
        Me.back_btn.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&3"
        Me.back_btn.UseVisualStyleBackColor = False
        '
        'media_player
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 480)
        Me.Controls.Add(Me.next_btn)
        Me.Controls.Add(Me.back_btn)
        Me.Controls.Add(Me.play_title)
        Me.Controls.Add(Me.next_time_box)
        Me.Controls.Add(Me.play_time_box)
        Me.Controls.Add(Me.close_btn)
        Me.Controls.Add(Me.file_btn)
        Me.Controls.Add(Me.few_btn)
        Me.Controls.Add(Me.play_btn)
        Me.Controls.Add(Me.stop_btn)
        Me.Controls.Add(Me.rew_btn)
        Me.Controls.Add(Me.player)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "media_player"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "video_player"
        CType(Me.player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents rew_btn As System.Windows.Forms.Button
    Friend WithEvents stop_btn As System.Windows.Forms.Button
    Friend WithEvents play_btn As System.Windows.Forms.Button
    Friend WithEvents few_btn As System.Windows.Forms.Button
    Friend WithEvents file_btn As System.Windows.Forms.Button
    Friend WithEvents close_btn As System.Windows.Forms.Button
    Friend WithEvents play_time_box As System.Windows.Forms.TextBox
    Friend WithEvents next_time_box As System.Windows.Forms.TextBox
    Friend WithEvents player_timer As System.Windows.Forms.Timer
    Friend WithEvents play_title As System.Windows.Forms.TextBox
    Friend WithEvents next_btn As System.Windows.Forms.Button
    Friend WithEvents back_btn As System.Windows.Forms.Button
End Class
