<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main_menu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gps_btn = New System.Windows.Forms.Button
        Me.net_btn = New System.Windows.Forms.Button
        Me.mail_btn = New System.Windows.Forms.Button
        Me.aux1_btn = New System.Windows.Forms.Button
        Me.aux2_btn = New System.Windows.Forms.Button
        Me.player_btn = New System.Windows.Forms.Button
        Me.exp_btn = New System.Windows.Forms.Button
        Me.power_btn = New System.Windows.Forms.Button
        Me.gps_close_btn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'gps_btn
        '
        Me.gps_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.gps_btn.FlatAppearance.BorderSize = 0
        Me.gps_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gps_btn.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gps_btn.Location = New System.Drawing.Point(12, 70)
        Me.gps_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.gps_btn.Name = "gps_btn"
        Me.gps_btn.Size = New System.Drawing.Size(185, 185)
        Me.gps_btn.TabIndex = 0
        Me.gps_btn.Text = "ナビ"
        Me.gps_btn.UseVisualStyleBackColor = False
        '
        'net_btn
        '
        Me.net_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.net_btn.FlatAppearance.BorderSize = 0
        Me.net_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.net_btn.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.net_btn.Location = New System.Drawing.Point(209, 70)
        Me.net_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.net_btn.Name = "net_btn"
        Me.net_btn.Size = New System.Drawing.Size(185, 185)
        Me.net_btn.TabIndex = 1
        Me.net_btn.Text = "ブラウザ"
        Me.net_btn.UseVisualStyleBackColor = False
        '
        'mail_btn
        '
        Me.mail_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.mail_btn.FlatAppearance.BorderSize = 0
        Me.mail_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mail_btn.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mail_btn.Location = New System.Drawing.Point(406, 70)
        Me.mail_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.mail_btn.Name = "mail_btn"
        Me.mail_btn.Size = New System.Drawing.Size(185, 185)
        Me.mail_btn.TabIndex = 2
        Me.mail_btn.Text = "メーラー"
        Me.mail_btn.UseVisualStyleBackColor = False
        '
        'aux1_btn
        '
        Me.aux1_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.aux1_btn.FlatAppearance.BorderSize = 0
        Me.aux1_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.aux1_btn.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aux1_btn.Location = New System.Drawing.Point(603, 70)
        Me.aux1_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.aux1_btn.Name = "aux1_btn"
        Me.aux1_btn.Size = New System.Drawing.Size(185, 185)
        Me.aux1_btn.TabIndex = 3
        Me.aux1_btn.Text = "AUX1"
        Me.aux1_btn.UseVisualStyleBackColor = False
        '
        'aux2_btn
        '
        Me.aux2_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.aux2_btn.FlatAppearance.BorderSize = 0
        Me.aux2_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.aux2_btn.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aux2_btn.Location = New System.Drawing.Point(12, 275)
        Me.aux2_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.aux2_btn.Name = "aux2_btn"
        Me.aux2_btn.Size = New System.Drawing.Size(185, 185)
        Me.aux2_btn.TabIndex = 4
        Me.aux2_btn.Text = "AUX2"
        Me.aux2_btn.UseVisualStyleBackColor = False
        '
        'player_btn
        '
        Me.player_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.player_btn.FlatAppearance.BorderSize = 0
        Me.player_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.player_btn.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.player_btn.Location = New System.Drawing.Point(209, 275)
        Me.player_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.player_btn.Name = "player_btn"
        Me.player_btn.Size = New System.Drawing.Size(185, 185)
        Me.player_btn.TabIndex = 5
        Me.player_btn.Text = "プレーヤー"
        Me.player_btn.UseVisualStyleBackColor = False
        '
        'exp_btn
        '
        Me.exp_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.exp_btn.FlatAppearance.BorderSize = 0
        Me.exp_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exp_btn.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.exp_btn.Location = New System.Drawing.Point(406, 275)
        Me.exp_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.exp_btn.Name = "exp_btn"
        Me.exp_btn.Size = New System.Drawing.Size(185, 185)
        Me.exp_btn.TabIndex = 6
        Me.exp_btn.Text = "エクスプローラー"
        Me.exp_btn.UseVisualStyleBackColor = False
        '
        'power_btn
        '
        Me.power_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.power_btn.FlatAppearance.BorderSize = 0
        Me.power_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.power_btn.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.power_btn.Location = New System.Drawing.Point(603, 275)
        Me.power_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.power_btn.Name = "power_btn"
        Me.power_btn.Size = New System.Drawing.Size(185, 185)
        Me.power_btn.TabIndex = 7
        Me.power_btn.Text = "電源"
        Me.power_btn.UseVisualStyleBackColor = False
        '
        'gps_close_btn
        '
        Me.gps_close_btn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.gps_close_btn.FlatAppearance.BorderSize = 0
        Me.gps_close_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gps_close_btn.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gps_close_btn.Location = New System.Drawing.Point(661, 9)
        Me.gps_close_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.gps_close_btn.Name = "gps_close_btn"
        Me.gps_close_btn.Size = New System.Drawing.Size(130, 35)
        Me.gps_close_btn.TabIndex = 8
        Me.gps_close_btn.Text = "ナビを閉じる"
        Me.gps_close_btn.UseVisualStyleBackColor = False
        '
        'main_menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 480)
        Me.Controls.Add(Me.gps_btn)
        Me.Controls.Add(Me.net_btn)
        Me.Controls.Add(Me.mail_btn)
        Me.Controls.Add(Me.aux1_btn)
        Me.Controls.Add(Me.aux2_btn)
        Me.Controls.Add(Me.player_btn)
        Me.Controls.Add(Me.exp_btn)
        Me.Controls.Add(Me.power_btn)
        Me.Controls.Add(Me.gps_close_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "main_menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "main_menu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gps_btn As System.Windows.Forms.Button
    Friend WithEvents net_btn As System.Windows.Forms.Button
    Friend WithEvents mail_btn As System.Windows.Forms.Button
    Friend WithEvents aux1_btn As System.Windows.Forms.Button
    Friend WithEvents aux2_btn As System.Windows.Forms.Button
    Friend WithEvents player_btn As System.Windows.Forms.Button
    Friend WithEvents exp_btn As System.Windows.Forms.Button
    Friend WithEvents power_btn As System.Windows.Forms.Button
    Friend WithEvents gps_close_btn As System.Windows.Forms.Button
End Class
