<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main_window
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
        Me.main_tab = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.mp3_dir_label = New System.Windows.Forms.Label()
        Me.mp3_dir_box = New System.Windows.Forms.TextBox()
        Me.video_dir_label = New System.Windows.Forms.Label()
        Me.video_dir_box = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pow_radio_ap = New System.Windows.Forms.RadioButton()
        Me.pow_radio_all = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.casa_radio_on = New System.Windows.Forms.RadioButton()
        Me.casa_radio_off = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.mail_cs_box = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.mail_wait_box = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.mail_path_box = New System.Windows.Forms.TextBox()
        Me.mail_cap_radio = New System.Windows.Forms.RadioButton()
        Me.mail_class_radio = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.net_cs_box = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.net_wait_box = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.net_path_box = New System.Windows.Forms.TextBox()
        Me.net_cap_radio = New System.Windows.Forms.RadioButton()
        Me.net_class_radio = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.navi_radio1 = New System.Windows.Forms.RadioButton()
        Me.navi_radio2 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.navi_path_box = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.navi_class_radio = New System.Windows.Forms.RadioButton()
        Me.navi_cap_radio = New System.Windows.Forms.RadioButton()
        Me.navi_cs_box = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gps_wait_box = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.aux2_cs_box = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.aux2_wait_box = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.aux2_path_box = New System.Windows.Forms.TextBox()
        Me.aux2_cap_radio = New System.Windows.Forms.RadioButton()
        Me.aux2_class_radio = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.aux1_cs_box = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.aux1_wait_box = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.aux1_path_box = New System.Windows.Forms.TextBox()
        Me.aux1_cap_radio = New System.Windows.Forms.RadioButton()
        Me.aux1_class_radio = New System.Windows.Forms.RadioButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.aux2_close_box = New System.Windows.Forms.TextBox()
        Me.aux2_start_box = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.exp_start_box = New System.Windows.Forms.TextBox()
        Me.aux1_close_box = New System.Windows.Forms.TextBox()
        Me.aux1_start_box = New System.Windows.Forms.TextBox()
        Me.mail_close_box = New System.Windows.Forms.TextBox()
        Me.mail_start_box = New System.Windows.Forms.TextBox()
        Me.net_close_box = New System.Windows.Forms.TextBox()
        Me.net_start_box = New System.Windows.Forms.TextBox()
        Me.player_close_box = New System.Windows.Forms.TextBox()
        Me.player_start_box = New System.Windows.Forms.TextBox()
        Me.gps_close_box = New System.Windows.Forms.TextBox()
        Me.gps_start_box = New System.Windows.Forms.TextBox()
        Me.close_v_box = New System.Windows.Forms.TextBox()
        Me.start_v_box = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.set_button = New System.Windows.Forms.Button()
        Me.close_button = New System.Windows.Forms.Button()
        Me.main_tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'main_tab
        '
        Me.main_tab.Controls.Add(Me.TabPage1)
        Me.main_tab.Controls.Add(Me.TabPage2)
        Me.main_tab.Controls.Add(Me.TabPage3)
        Me.main_tab.Controls.Add(Me.TabPage4)
        Me.main_tab.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.main_tab.Location = New System.Drawing.Point(12, 12)
        Me.main_tab.Name = "main_tab"
        Me.main_tab.SelectedIndex = 0
        Me.main_tab.Size = New System.Drawing.Size(768, 434)
        Me.main_tab.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(760, 405)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本設定"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(469, 318)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(272, 64)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "WINDOWSも終了に設定すると前回再起" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "動している場合は再起動になり、前回シャ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ットダウンにしていればシャットダウンになりま" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "す。"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(469, 267)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 32)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "タッチパネル使用時にはカーソルを非表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "にすると使いやすくなります。"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.mp3_dir_label)
        Me.GroupBox3.Controls.Add(Me.mp3_dir_box)
        Me.GroupBox3.Controls.Add(Me.video_dir_label)
        Me.GroupBox3.Controls.Add(Me.video_dir_box)
        Me.GroupBox3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(22, 17)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(711, 227)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "再生ファイルのフォルダ設定"
        '
        'mp3_dir_label
        '
        Me.mp3_dir_label.AutoSize = True
        Me.mp3_dir_label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mp3_dir_label.Location = New System.Drawing.Point(42, 43)
        Me.mp3_dir_label.Name = "mp3_dir_label"
        Me.mp3_dir_label.Size = New System.Drawing.Size(177, 16)
        Me.mp3_dir_label.TabIndex = 0
        Me.mp3_dir_label.Text = "音楽ファイルの保存フォルダ"
        '
        'mp3_dir_box
        '
        Me.mp3_dir_box.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mp3_dir_box.Location = New System.Drawing.Point(24, 77)
        Me.mp3_dir_box.Name = "mp3_dir_box"
        Me.mp3_dir_box.Size = New System.Drawing.Size(660, 23)
        Me.mp3_dir_box.TabIndex = 1
        '
        'video_dir_label
        '
        Me.video_dir_label.AutoSize = True
        Me.video_dir_label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.video_dir_label.Location = New System.Drawing.Point(42, 136)
        Me.video_dir_label.Name = "video_dir_label"
        Me.video_dir_label.Size = New System.Drawing.Size(177, 16)
        Me.video_dir_label.TabIndex = 2
        Me.video_dir_label.Text = "動画ファイルの保存フォルダ"
        '
        'video_dir_box
        '
        Me.video_dir_box.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.video_dir_box.Location = New System.Drawing.Point(24, 167)
        Me.video_dir_box.Name = "video_dir_box"
        Me.video_dir_box.Size = New System.Drawing.Size(660, 23)
        Me.video_dir_box.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pow_radio_ap)
        Me.GroupBox2.Controls.Add(Me.pow_radio_all)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(243, 267)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(198, 126)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "パワーボタンの設定"
        '
        'pow_radio_ap
        '
        Me.pow_radio_ap.AutoSize = True
        Me.pow_radio_ap.Location = New System.Drawing.Point(26, 39)
        Me.pow_radio_ap.Name = "pow_radio_ap"
        Me.pow_radio_ap.Size = New System.Drawing.Size(128, 20)
        Me.pow_radio_ap.TabIndex = 8
        Me.pow_radio_ap.TabStop = True
        Me.pow_radio_ap.Text = "ALICEのみ終了"
        Me.pow_radio_ap.UseVisualStyleBackColor = True
        '
        'pow_radio_all
        '
        Me.pow_radio_all.AutoSize = True
        Me.pow_radio_all.Location = New System.Drawing.Point(26, 79)
        Me.pow_radio_all.Name = "pow_radio_all"
        Me.pow_radio_all.Size = New System.Drawing.Size(139, 20)
        Me.pow_radio_all.TabIndex = 9
        Me.pow_radio_all.TabStop = True
        Me.pow_radio_all.Text = "WINDOWSも終了"
        Me.pow_radio_all.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.casa_radio_on)
        Me.GroupBox1.Controls.Add(Me.casa_radio_off)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(22, 267)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 126)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "カーソルの設定"
        '
        'casa_radio_on
        '
        Me.casa_radio_on.AutoSize = True
        Me.casa_radio_on.Location = New System.Drawing.Point(24, 39)
        Me.casa_radio_on.Name = "casa_radio_on"
        Me.casa_radio_on.Size = New System.Drawing.Size(95, 20)
        Me.casa_radio_on.TabIndex = 5
        Me.casa_radio_on.TabStop = True
        Me.casa_radio_on.Text = "表示させる"
        Me.casa_radio_on.UseVisualStyleBackColor = True
        '
        'casa_radio_off
        '
        Me.casa_radio_off.AutoSize = True
        Me.casa_radio_off.Location = New System.Drawing.Point(24, 79)
        Me.casa_radio_off.Name = "casa_radio_off"
        Me.casa_radio_off.Size = New System.Drawing.Size(113, 20)
        Me.casa_radio_off.TabIndex = 6
        Me.casa_radio_off.TabStop = True
        Me.casa_radio_off.Text = "非表示にする"
        Me.casa_radio_off.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(760, 405)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "アプリケーションの設定1"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.mail_cs_box)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.mail_wait_box)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.mail_path_box)
        Me.GroupBox6.Controls.Add(Me.mail_cap_radio)
        Me.GroupBox6.Controls.Add(Me.mail_class_radio)
        Me.GroupBox6.Location = New System.Drawing.Point(515, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(240, 393)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "メーラーの設定"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(30, 259)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(183, 64)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "デフォルト設定はワードパット" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自分の使用しているメーラー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に適宜変更してください。"
        '
        'mail_cs_box
        '
        Me.mail_cs_box.Location = New System.Drawing.Point(6, 170)
        Me.mail_cs_box.Name = "mail_cs_box"
        Me.mail_cs_box.Size = New System.Drawing.Size(227, 23)
        Me.mail_cs_box.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "起動待ち時間"
        '
        'mail_wait_box
        '
        Me.mail_wait_box.Location = New System.Drawing.Point(6, 90)
        Me.mail_wait_box.Name = "mail_wait_box"
        Me.mail_wait_box.Size = New System.Drawing.Size(104, 23)
        Me.mail_wait_box.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(123, 16)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "実行ファイルのパス"
        '
        'mail_path_box
        '
        Me.mail_path_box.Location = New System.Drawing.Point(6, 45)
        Me.mail_path_box.Name = "mail_path_box"
        Me.mail_path_box.Size = New System.Drawing.Size(227, 23)
        Me.mail_path_box.TabIndex = 2
        '
        'mail_cap_radio
        '
        Me.mail_cap_radio.AutoSize = True
        Me.mail_cap_radio.Location = New System.Drawing.Point(6, 145)
        Me.mail_cap_radio.Name = "mail_cap_radio"
        Me.mail_cap_radio.Size = New System.Drawing.Size(139, 20)
        Me.mail_cap_radio.TabIndex = 1
        Me.mail_cap_radio.TabStop = True
        Me.mail_cap_radio.Text = "キャプションを指定"
        Me.mail_cap_radio.UseVisualStyleBackColor = True
        '
        'mail_class_radio
        '
        Me.mail_class_radio.AutoSize = True
        Me.mail_class_radio.Location = New System.Drawing.Point(6, 119)
        Me.mail_class_radio.Name = "mail_class_radio"
        Me.mail_class_radio.Size = New System.Drawing.Size(104, 20)
        Me.mail_class_radio.TabIndex = 0
        Me.mail_class_radio.TabStop = True
        Me.mail_class_radio.Text = "クラスを指定"
        Me.mail_class_radio.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.net_cs_box)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.net_wait_box)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.net_path_box)
        Me.GroupBox5.Controls.Add(Me.net_cap_radio)
        Me.GroupBox5.Controls.Add(Me.net_class_radio)
        Me.GroupBox5.Location = New System.Drawing.Point(269, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(240, 393)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ブラウザの設定"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 259)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(212, 64)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "デフォルト設定はインターネットエ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "クスプローラーです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自分の使用しているブラウザに適" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "適変更してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'net_cs_box
        '
        Me.net_cs_box.Location = New System.Drawing.Point(6, 170)
        Me.net_cs_box.Name = "net_cs_box"
        Me.net_cs_box.Size = New System.Drawing.Size(231, 23)
        Me.net_cs_box.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "起動待ち時間"
        '
        'net_wait_box
        '
        Me.net_wait_box.Location = New System.Drawing.Point(6, 90)
        Me.net_wait_box.Name = "net_wait_box"
        Me.net_wait_box.Size = New System.Drawing.Size(104, 23)
        Me.net_wait_box.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "実行ファイルのパス"
        '
        'net_path_box
        '
        Me.net_path_box.Location = New System.Drawing.Point(6, 45)
        Me.net_path_box.Name = "net_path_box"
        Me.net_path_box.Size = New System.Drawing.Size(231, 23)
        Me.net_path_box.TabIndex = 2
        '
        'net_cap_radio
        '
        Me.net_cap_radio.AutoSize = True
        Me.net_cap_radio.Location = New System.Drawing.Point(6, 145)
        Me.net_cap_radio.Name = "net_cap_radio"
        Me.net_cap_radio.Size = New System.Drawing.Size(139, 20)
        Me.net_cap_radio.TabIndex = 1
        Me.net_cap_radio.TabStop = True
        Me.net_cap_radio.Text = "キャプションを指定"
        Me.net_cap_radio.UseVisualStyleBackColor = True
        '
        'net_class_radio
        '
        Me.net_class_radio.AutoSize = True
        Me.net_class_radio.Location = New System.Drawing.Point(6, 119)
        Me.net_class_radio.Name = "net_class_radio"
        Me.net_class_radio.Size = New System.Drawing.Size(104, 20)
        Me.net_class_radio.TabIndex = 0
        Me.net_class_radio.TabStop = True
        Me.net_class_radio.Text = "クラスを指定"
        Me.net_class_radio.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.navi_path_box)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.navi_cs_box)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.gps_wait_box)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(257, 393)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ナビの設定"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.navi_radio1)
        Me.Panel2.Controls.Add(Me.navi_radio2)
        Me.Panel2.Location = New System.Drawing.Point(4, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(233, 60)
        Me.Panel2.TabIndex = 19
        '
        'navi_radio1
        '
        Me.navi_radio1.AutoSize = True
        Me.navi_radio1.Location = New System.Drawing.Point(2, 5)
        Me.navi_radio1.Name = "navi_radio1"
        Me.navi_radio1.Size = New System.Drawing.Size(198, 20)
        Me.navi_radio1.TabIndex = 0
        Me.navi_radio1.TabStop = True
        Me.navi_radio1.Text = "Grand Map PC Naviを使う"
        Me.navi_radio1.UseVisualStyleBackColor = True
        '
        'navi_radio2
        '
        Me.navi_radio2.AutoSize = True
        Me.navi_radio2.Location = New System.Drawing.Point(2, 31)
        Me.navi_radio2.Name = "navi_radio2"
        Me.navi_radio2.Size = New System.Drawing.Size(158, 20)
        Me.navi_radio2.TabIndex = 12
        Me.navi_radio2.TabStop = True
        Me.navi_radio2.Text = "その他のソフトを利用"
        Me.navi_radio2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "実行ファイルのパス"
        '
        'navi_path_box
        '
        Me.navi_path_box.Location = New System.Drawing.Point(6, 104)
        Me.navi_path_box.Name = "navi_path_box"
        Me.navi_path_box.Size = New System.Drawing.Size(231, 23)
        Me.navi_path_box.TabIndex = 17
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.navi_class_radio)
        Me.Panel1.Controls.Add(Me.navi_cap_radio)
        Me.Panel1.Location = New System.Drawing.Point(4, 193)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(233, 68)
        Me.Panel1.TabIndex = 16
        '
        'navi_class_radio
        '
        Me.navi_class_radio.AutoSize = True
        Me.navi_class_radio.Enabled = False
        Me.navi_class_radio.Location = New System.Drawing.Point(3, 12)
        Me.navi_class_radio.Name = "navi_class_radio"
        Me.navi_class_radio.Size = New System.Drawing.Size(104, 20)
        Me.navi_class_radio.TabIndex = 13
        Me.navi_class_radio.TabStop = True
        Me.navi_class_radio.Text = "クラスを指定"
        Me.navi_class_radio.UseVisualStyleBackColor = True
        '
        'navi_cap_radio
        '
        Me.navi_cap_radio.AutoSize = True
        Me.navi_cap_radio.Enabled = False
        Me.navi_cap_radio.Location = New System.Drawing.Point(2, 38)
        Me.navi_cap_radio.Name = "navi_cap_radio"
        Me.navi_cap_radio.Size = New System.Drawing.Size(139, 20)
        Me.navi_cap_radio.TabIndex = 14
        Me.navi_cap_radio.TabStop = True
        Me.navi_cap_radio.Text = "キャプションを指定"
        Me.navi_cap_radio.UseVisualStyleBackColor = True
        '
        'navi_cs_box
        '
        Me.navi_cs_box.Enabled = False
        Me.navi_cs_box.Location = New System.Drawing.Point(6, 267)
        Me.navi_cs_box.Name = "navi_cs_box"
        Me.navi_cs_box.Size = New System.Drawing.Size(231, 23)
        Me.navi_cs_box.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 337)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(227, 32)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "その他のPC用ナビソフトが販売され" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "次第サポート追加していきます。"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "起動待ち時間"
        '
        'gps_wait_box
        '
        Me.gps_wait_box.Location = New System.Drawing.Point(6, 164)
        Me.gps_wait_box.Name = "gps_wait_box"
        Me.gps_wait_box.Size = New System.Drawing.Size(107, 23)
        Me.gps_wait_box.TabIndex = 9
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(760, 405)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "アプリケーションの設定2"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(521, 346)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(214, 32)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "サンプルサイト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "http://www.homepage.example/"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(509, 246)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(237, 64)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "動作確認済みのソフトウエアと設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "方法は、随時ホームページの方でア" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ナウンスしていきますので参考にしてく" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ださい。"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.aux2_cs_box)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.aux2_wait_box)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Controls.Add(Me.aux2_path_box)
        Me.GroupBox11.Controls.Add(Me.aux2_cap_radio)
        Me.GroupBox11.Controls.Add(Me.aux2_class_radio)
        Me.GroupBox11.Location = New System.Drawing.Point(249, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(240, 393)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "AUX2の設定"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 243)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(218, 96)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "デフォルト設定は電卓です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "削除やデフォルト以外のディレクト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リにインストールしている場合は変" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "更しないとエラーになります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "適宜、使いたいソフトに変更してく" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ださい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'aux2_cs_box
        '
        Me.aux2_cs_box.Location = New System.Drawing.Point(6, 170)
        Me.aux2_cs_box.Name = "aux2_cs_box"
        Me.aux2_cs_box.Size = New System.Drawing.Size(231, 23)
        Me.aux2_cs_box.TabIndex = 6
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 71)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 16)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "起動待ち時間"
        '
        'aux2_wait_box
        '
        Me.aux2_wait_box.Location = New System.Drawing.Point(6, 90)
        Me.aux2_wait_box.Name = "aux2_wait_box"
        Me.aux2_wait_box.Size = New System.Drawing.Size(104, 23)
        Me.aux2_wait_box.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(123, 16)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "実行ファイルのパス"
        '
        'aux2_path_box
        '
        Me.aux2_path_box.Location = New System.Drawing.Point(6, 45)
        Me.aux2_path_box.Name = "aux2_path_box"
        Me.aux2_path_box.Size = New System.Drawing.Size(231, 23)
        Me.aux2_path_box.TabIndex = 2
        '
        'aux2_cap_radio
        '
        Me.aux2_cap_radio.AutoSize = True
        Me.aux2_cap_radio.Location = New System.Drawing.Point(6, 145)
        Me.aux2_cap_radio.Name = "aux2_cap_radio"
        Me.aux2_cap_radio.Size = New System.Drawing.Size(139, 20)
        Me.aux2_cap_radio.TabIndex = 1
        Me.aux2_cap_radio.TabStop = True
        Me.aux2_cap_radio.Text = "キャプションを指定"
        Me.aux2_cap_radio.UseVisualStyleBackColor = True
        '
        'aux2_class_radio
        '
        Me.aux2_class_radio.AutoSize = True
        Me.aux2_class_radio.Location = New System.Drawing.Point(6, 119)
        Me.aux2_class_radio.Name = "aux2_class_radio"
        Me.aux2_class_radio.Size = New System.Drawing.Size(104, 20)
        Me.aux2_class_radio.TabIndex = 0
        Me.aux2_class_radio.TabStop = True
        Me.aux2_class_radio.Text = "クラスを指定"
        Me.aux2_class_radio.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.aux1_cs_box)
        Me.GroupBox10.Controls.Add(Me.Label24)
        Me.GroupBox10.Controls.Add(Me.aux1_wait_box)
        Me.GroupBox10.Controls.Add(Me.Label25)
        Me.GroupBox10.Controls.Add(Me.aux1_path_box)
        Me.GroupBox10.Controls.Add(Me.aux1_cap_radio)
        Me.GroupBox10.Controls.Add(Me.aux1_class_radio)
        Me.GroupBox10.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(240, 393)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "AUX1の設定"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 243)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(221, 96)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "デフォルト設定はMSペイントです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "削除やデフォルト以外のディレクト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リにインストールしている場合は変" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "更しないとエラーになります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "適宜、使いたいソフトに変更してく" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ださい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'aux1_cs_box
        '
        Me.aux1_cs_box.Location = New System.Drawing.Point(6, 170)
        Me.aux1_cs_box.Name = "aux1_cs_box"
        Me.aux1_cs_box.Size = New System.Drawing.Size(231, 23)
        Me.aux1_cs_box.TabIndex = 6
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 71)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 16)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "起動待ち時間"
        '
        'aux1_wait_box
        '
        Me.aux1_wait_box.Location = New System.Drawing.Point(6, 90)
        Me.aux1_wait_box.Name = "aux1_wait_box"
        Me.aux1_wait_box.Size = New System.Drawing.Size(104, 23)
        Me.aux1_wait_box.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 16)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "実行ファイルのパス"
        '
        'aux1_path_box
        '
        Me.aux1_path_box.Location = New System.Drawing.Point(6, 45)
        Me.aux1_path_box.Name = "aux1_path_box"
        Me.aux1_path_box.Size = New System.Drawing.Size(231, 23)
        Me.aux1_path_box.TabIndex = 2
        '
        'aux1_cap_radio
        '
        Me.aux1_cap_radio.AutoSize = True
        Me.aux1_cap_radio.Location = New System.Drawing.Point(6, 145)
        Me.aux1_cap_radio.Name = "aux1_cap_radio"
        Me.aux1_cap_radio.Size = New System.Drawing.Size(139, 20)
        Me.aux1_cap_radio.TabIndex = 1
        Me.aux1_cap_radio.TabStop = True
        Me.aux1_cap_radio.Text = "キャプションを指定"
        Me.aux1_cap_radio.UseVisualStyleBackColor = True
        '
        'aux1_class_radio
        '
        Me.aux1_class_radio.AutoSize = True
        Me.aux1_class_radio.Location = New System.Drawing.Point(6, 119)
        Me.aux1_class_radio.Name = "aux1_class_radio"
        Me.aux1_class_radio.Size = New System.Drawing.Size(104, 20)
        Me.aux1_class_radio.TabIndex = 0
        Me.aux1_class_radio.TabStop = True
        Me.aux1_class_radio.Text = "クラスを指定"
        Me.aux1_class_radio.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.aux2_close_box)
        Me.TabPage4.Controls.Add(Me.aux2_start_box)
        Me.TabPage4.Controls.Add(Me.Label45)
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.exp_start_box)
        Me.TabPage4.Controls.Add(Me.aux1_close_box)
        Me.TabPage4.Controls.Add(Me.aux1_start_box)
        Me.TabPage4.Controls.Add(Me.mail_close_box)
        Me.TabPage4.Controls.Add(Me.mail_start_box)
        Me.TabPage4.Controls.Add(Me.net_close_box)
        Me.TabPage4.Controls.Add(Me.net_start_box)
        Me.TabPage4.Controls.Add(Me.player_close_box)
        Me.TabPage4.Controls.Add(Me.player_start_box)
        Me.TabPage4.Controls.Add(Me.gps_close_box)
        Me.TabPage4.Controls.Add(Me.gps_start_box)
        Me.TabPage4.Controls.Add(Me.close_v_box)
        Me.TabPage4.Controls.Add(Me.start_v_box)
        Me.TabPage4.Controls.Add(Me.Label43)
        Me.TabPage4.Controls.Add(Me.Label42)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(760, 405)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "ボイスの設定"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'aux2_close_box
        '
        Me.aux2_close_box.Location = New System.Drawing.Point(516, 91)
        Me.aux2_close_box.Name = "aux2_close_box"
        Me.aux2_close_box.Size = New System.Drawing.Size(220, 23)
        Me.aux2_close_box.TabIndex = 30
        '
        'aux2_start_box
        '
        Me.aux2_start_box.Location = New System.Drawing.Point(516, 35)
        Me.aux2_start_box.Name = "aux2_start_box"
        Me.aux2_start_box.Size = New System.Drawing.Size(220, 23)
        Me.aux2_start_box.TabIndex = 29
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(522, 72)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(126, 16)
        Me.Label45.TabIndex = 28
        Me.Label45.Text = "AUX2終了時音声"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(522, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(126, 16)
        Me.Label46.TabIndex = 27
        Me.Label46.Text = "AUX2起動時音声"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(522, 287)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(214, 48)
        Me.Label44.TabIndex = 26
        Me.Label44.Text = "読み上げは英語のみです。機種" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "や環境によっては読み上げされな" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "い事があります。"
        '
        'exp_start_box
        '
        Me.exp_start_box.Location = New System.Drawing.Point(516, 146)
        Me.exp_start_box.Name = "exp_start_box"
        Me.exp_start_box.Size = New System.Drawing.Size(220, 23)
        Me.exp_start_box.TabIndex = 25
        '
        'aux1_close_box
        '
        Me.aux1_close_box.Location = New System.Drawing.Point(271, 316)
        Me.aux1_close_box.Name = "aux1_close_box"
        Me.aux1_close_box.Size = New System.Drawing.Size(220, 23)
        Me.aux1_close_box.TabIndex = 24
        '
        'aux1_start_box
        '
        Me.aux1_start_box.Location = New System.Drawing.Point(271, 256)
        Me.aux1_start_box.Name = "aux1_start_box"
        Me.aux1_start_box.Size = New System.Drawing.Size(220, 23)
        Me.aux1_start_box.TabIndex = 23
        '
        'mail_close_box
        '
        Me.mail_close_box.Location = New System.Drawing.Point(271, 201)
        Me.mail_close_box.Name = "mail_close_box"
        Me.mail_close_box.Size = New System.Drawing.Size(220, 23)
        Me.mail_close_box.TabIndex = 22
        '
        'mail_start_box
        '
        Me.mail_start_box.Location = New System.Drawing.Point(271, 146)
        Me.mail_start_box.Name = "mail_start_box"
        Me.mail_start_box.Size = New System.Drawing.Size(220, 23)
        Me.mail_start_box.TabIndex = 21
        '
        'net_close_box
        '
        Me.net_close_box.Location = New System.Drawing.Point(271, 91)
        Me.net_close_box.Name = "net_close_box"
        Me.net_close_box.Size = New System.Drawing.Size(220, 23)
        Me.net_close_box.TabIndex = 20
        '
        'net_start_box
        '
        Me.net_start_box.Location = New System.Drawing.Point(271, 36)
        Me.net_start_box.Name = "net_start_box"
        Me.net_start_box.Size = New System.Drawing.Size(220, 23)
        Me.net_start_box.TabIndex = 19
        '
        'player_close_box
        '
        Me.player_close_box.Location = New System.Drawing.Point(6, 316)
        Me.player_close_box.Name = "player_close_box"
        Me.player_close_box.Size = New System.Drawing.Size(220, 23)
        Me.player_close_box.TabIndex = 18
        '
        'player_start_box
        '
        Me.player_start_box.Location = New System.Drawing.Point(6, 256)
        Me.player_start_box.Name = "player_start_box"
        Me.player_start_box.Size = New System.Drawing.Size(220, 23)
        Me.player_start_box.TabIndex = 17
        '
        'gps_close_box
        '
        Me.gps_close_box.Location = New System.Drawing.Point(6, 201)
        Me.gps_close_box.Name = "gps_close_box"
        Me.gps_close_box.Size = New System.Drawing.Size(220, 23)
        Me.gps_close_box.TabIndex = 16
        '
        'gps_start_box
        '
        Me.gps_start_box.Location = New System.Drawing.Point(6, 146)
        Me.gps_start_box.Name = "gps_start_box"
        Me.gps_start_box.Size = New System.Drawing.Size(220, 23)
        Me.gps_start_box.TabIndex = 15
        '
        'close_v_box
        '
        Me.close_v_box.Location = New System.Drawing.Point(6, 91)
        Me.close_v_box.Name = "close_v_box"
        Me.close_v_box.Size = New System.Drawing.Size(220, 23)
        Me.close_v_box.TabIndex = 14
        '
        'start_v_box
        '
        Me.start_v_box.Location = New System.Drawing.Point(6, 36)
        Me.start_v_box.Name = "start_v_box"
        Me.start_v_box.Size = New System.Drawing.Size(220, 23)
        Me.start_v_box.TabIndex = 13
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(522, 127)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(184, 16)
        Me.Label43.TabIndex = 12
        Me.Label43.Text = "エクスプローラー起動時音声"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(277, 297)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(126, 16)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "AUX1終了時音声"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(277, 237)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(126, 16)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "AUX1起動時音声"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(277, 182)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(136, 16)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "メーラー終了時音声"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(277, 127)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(136, 16)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "メーラー起動時音声"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(277, 72)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(136, 16)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "ブラウザ終了時音声"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(277, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(136, 16)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "ブラウザ起動時音声"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 297)
        Me.Label36.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(151, 16)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "プレーヤー終了時音声"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 237)
        Me.Label35.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(151, 16)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "プレーヤー起動時音声"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 182)
        Me.Label34.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(112, 16)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "ナビ終了時音声"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 127)
        Me.Label33.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(112, 16)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "ナビ起動時音声"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 72)
        Me.Label32.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "終了時音声"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 16)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "起動時音声"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.TextBox1)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.TextBox3)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.Controls.Add(Me.RadioButton2)
        Me.GroupBox7.Location = New System.Drawing.Point(515, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(240, 393)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "メーラーの設定"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(30, 259)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 48)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "デフォルト設定はワードパット" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自分の使用しているメーラー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に適宜変更してください。"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 170)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(227, 19)
        Me.TextBox1.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 12)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "起動待ち時間"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(6, 90)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(104, 19)
        Me.TextBox2.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 12)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "実行ファイルのパス"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(6, 45)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(227, 19)
        Me.TextBox3.TabIndex = 2
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 145)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(108, 16)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "キャプションを指定"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 119)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "クラスを指定"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.TextBox4)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.TextBox5)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.TextBox6)
        Me.GroupBox8.Controls.Add(Me.RadioButton3)
        Me.GroupBox8.Controls.Add(Me.RadioButton4)
        Me.GroupBox8.Location = New System.Drawing.Point(269, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(240, 393)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "ブラウザの設定"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(27, 259)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 60)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "デフォルト設定はインターネッ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "トエクスプローラーです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "インストールフォルダを変更し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ていたり、削除している場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "エラーとなります。"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(6, 170)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(231, 19)
        Me.TextBox4.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 71)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 12)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "起動待ち時間"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(6, 90)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(104, 19)
        Me.TextBox5.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 12)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "実行ファイルのパス"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(6, 45)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(231, 19)
        Me.TextBox6.TabIndex = 2
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 145)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(108, 16)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "キャプションを指定"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(6, 119)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "クラスを指定"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.TextBox7)
        Me.GroupBox9.Controls.Add(Me.TextBox8)
        Me.GroupBox9.Controls.Add(Me.RadioButton5)
        Me.GroupBox9.Controls.Add(Me.RadioButton6)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.TextBox9)
        Me.GroupBox9.Controls.Add(Me.TextBox10)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.RadioButton7)
        Me.GroupBox9.Controls.Add(Me.RadioButton8)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(257, 393)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "ナビの設定"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 321)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(149, 24)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Grand Map以外では正常に動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作しない事があります。"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 125)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 12)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "起動待ち時間"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 144)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(107, 19)
        Me.TextBox7.TabIndex = 9
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(6, 270)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(242, 19)
        Me.TextBox8.TabIndex = 8
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(9, 244)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(108, 16)
        Me.RadioButton5.TabIndex = 7
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "キャプションを指定"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(9, 218)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "クラスを指定"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 170)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(92, 12)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "実行ファイルのパス"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(6, 189)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(242, 19)
        Me.TextBox9.TabIndex = 3
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(6, 99)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(107, 19)
        Me.TextBox10.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(124, 12)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Grand Mapのあるドライブ"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(6, 48)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(117, 16)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "その他のソフトを使う"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(152, 16)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Grand Map PC Naviを使う"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'set_button
        '
        Me.set_button.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.set_button.Location = New System.Drawing.Point(356, 456)
        Me.set_button.Name = "set_button"
        Me.set_button.Size = New System.Drawing.Size(209, 45)
        Me.set_button.TabIndex = 1
        Me.set_button.Text = "適応"
        Me.set_button.UseVisualStyleBackColor = True
        '
        'close_button
        '
        Me.close_button.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.close_button.Location = New System.Drawing.Point(571, 456)
        Me.close_button.Name = "close_button"
        Me.close_button.Size = New System.Drawing.Size(209, 45)
        Me.close_button.TabIndex = 3
        Me.close_button.Text = "閉じる"
        Me.close_button.UseVisualStyleBackColor = True
        '
        'main_window
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 513)
        Me.Controls.Add(Me.close_button)
        Me.Controls.Add(Me.set_button)
        Me.Controls.Add(Me.main_tab)
        Me.Name = "main_window"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ALICE設定ユーティリティー"
        Me.main_tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents main_tab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents video_dir_box As System.Windows.Forms.TextBox
    Friend WithEvents video_dir_label As System.Windows.Forms.Label
    Friend WithEvents mp3_dir_box As System.Windows.Forms.TextBox
    Friend WithEvents mp3_dir_label As System.Windows.Forms.Label
    Friend WithEvents casa_radio_off As System.Windows.Forms.RadioButton
    Friend WithEvents casa_radio_on As System.Windows.Forms.RadioButton
    Friend WithEvents pow_radio_all As System.Windows.Forms.RadioButton
    Friend WithEvents pow_radio_ap As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents navi_radio1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents net_wait_box As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents net_path_box As System.Windows.Forms.TextBox
    Friend WithEvents net_cap_radio As System.Windows.Forms.RadioButton
    Friend WithEvents net_class_radio As System.Windows.Forms.RadioButton
    Friend WithEvents net_cs_box As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents gps_wait_box As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents mail_cs_box As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents mail_wait_box As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents mail_path_box As System.Windows.Forms.TextBox
    Friend WithEvents mail_cap_radio As System.Windows.Forms.RadioButton
    Friend WithEvents mail_class_radio As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents aux2_cs_box As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents aux2_wait_box As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents aux2_path_box As System.Windows.Forms.TextBox
    Friend WithEvents aux2_cap_radio As System.Windows.Forms.RadioButton
    Friend WithEvents aux2_class_radio As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents aux1_cs_box As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents aux1_wait_box As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents aux1_path_box As System.Windows.Forms.TextBox
    Friend WithEvents aux1_cap_radio As System.Windows.Forms.RadioButton
    Friend WithEvents aux1_class_radio As System.Windows.Forms.RadioButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents mail_close_box As System.Windows.Forms.TextBox
    Friend WithEvents mail_start_box As System.Windows.Forms.TextBox
    Friend WithEvents net_close_box As System.Windows.Forms.TextBox
    Friend WithEvents net_start_box As System.Windows.Forms.TextBox
    Friend WithEvents player_close_box As System.Windows.Forms.TextBox
    Friend WithEvents player_start_box As System.Windows.Forms.TextBox
    Friend WithEvents gps_close_box As System.Windows.Forms.TextBox
    Friend WithEvents gps_start_box As System.Windows.Forms.TextBox
    Friend WithEvents close_v_box As System.Windows.Forms.TextBox
    Friend WithEvents start_v_box As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents exp_start_box As System.Windows.Forms.TextBox
    Friend WithEvents aux1_close_box As System.Windows.Forms.TextBox
    Friend WithEvents aux1_start_box As System.Windows.Forms.TextBox
    Friend WithEvents aux2_close_box As System.Windows.Forms.TextBox
    Friend WithEvents aux2_start_box As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents set_button As System.Windows.Forms.Button
    Friend WithEvents close_button As System.Windows.Forms.Button
    Friend WithEvents navi_radio2 As System.Windows.Forms.RadioButton
    Friend WithEvents navi_cs_box As System.Windows.Forms.TextBox
    Friend WithEvents navi_cap_radio As System.Windows.Forms.RadioButton
    Friend WithEvents navi_class_radio As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents navi_path_box As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
