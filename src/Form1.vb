Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart2()
    End Sub
    Private Sub InitializeComponentPart3()
    End Sub
    Private Sub InitializeComponentPart4()
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button122.Location = New System.Drawing.Point(88, 146)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(101, 30)
        Me.Button122.TabIndex = 78
        Me.Button122.Text = "check none"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.Orange
        Me.Button121.Location = New System.Drawing.Point(2, 146)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(78, 31)
        Me.Button121.TabIndex = 78
        Me.Button121.Text = "check all"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.FormattingEnabled = True
        Me.CheckedListBox2.Items.AddRange(New Object() {"آسیاب", "خشت سازی", "چوب بری", "ذوب آهن", "نانوائی", "اقامتگاه", "مخفیگاه", "بازار", "تله ساز", "عمارت قهرمان"})
        Me.CheckedListBox2.Location = New System.Drawing.Point(6, 181)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckedListBox2.Size = New System.Drawing.Size(185, 199)
        Me.CheckedListBox2.TabIndex = 77
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.Olive
        Me.Button120.Location = New System.Drawing.Point(203, 145)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(174, 31)
        Me.Button120.TabIndex = 76
        Me.Button120.Text = "دریافت اسامی دهکده ها"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'vill_collections
        '
        Me.vill_collections.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.vill_collections.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.vill_collections.BackgroundColor = System.Drawing.Color.Snow
        Me.vill_collections.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.vill_collections.Dock = System.Windows.Forms.DockStyle.Top
        Me.vill_collections.Location = New System.Drawing.Point(0, 0)
        Me.vill_collections.Name = "vill_collections"
        Me.vill_collections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vill_collections.Size = New System.Drawing.Size(379, 141)
        Me.vill_collections.TabIndex = 75
        '
        'GroupBox19
        '
        Me.GroupBox19.AutoSize = True
        Me.GroupBox19.BackColor = System.Drawing.Color.YellowGreen
        Me.GroupBox19.Controls.Add(Me.Button87)
        Me.GroupBox19.Controls.Add(Me.CheckBox15)
        Me.GroupBox19.Controls.Add(Me.GroupBox23)
        Me.GroupBox19.Controls.Add(Me.TextBox15)
        Me.GroupBox19.Controls.Add(Me.max_res)
        Me.GroupBox19.Controls.Add(Me.Label53)
        Me.GroupBox19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox19.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(533, 432)
        Me.GroupBox19.TabIndex = 109
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "مرحله اول"
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(140, 17)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox15.TabIndex = 111
        Me.CheckBox15.Text = "درحال آپ منابع "
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.DarkKhaki
        Me.GroupBox23.Controls.Add(Me.GroupBox17)
        Me.GroupBox23.Controls.Add(Me.Button98)
        Me.GroupBox23.Controls.Add(Me.GroupBox9)
        Me.GroupBox23.Controls.Add(Me.Button97)
        Me.GroupBox23.Controls.Add(Me.Label50)
        Me.GroupBox23.Controls.Add(Me.Button96)
        Me.GroupBox23.Controls.Add(Me.Label49)
        Me.GroupBox23.Controls.Add(Me.Button95)
        Me.GroupBox23.Controls.Add(Me.Label48)
        Me.GroupBox23.Controls.Add(Me.Label47)
        Me.GroupBox23.Controls.Add(Me.Button48)
        Me.GroupBox23.Controls.Add(Me.Label46)
        Me.GroupBox23.Controls.Add(Me.Label45)
        Me.GroupBox23.Controls.Add(Me.Label44)
        Me.GroupBox23.Controls.Add(Me.Label43)
        Me.GroupBox23.Location = New System.Drawing.Point(27, 111)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(500, 330)
        Me.GroupBox23.TabIndex = 110
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "مرحله 2"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.DarkKhaki
        Me.GroupBox17.Controls.Add(Me.up_8)
        Me.GroupBox17.Controls.Add(Me.up_7)
        Me.GroupBox17.Controls.Add(Me.up_6)
        Me.GroupBox17.Controls.Add(Me.up_5)
        Me.GroupBox17.Controls.Add(Me.up_4)
        Me.GroupBox17.Controls.Add(Me.up_3)
        Me.GroupBox17.Controls.Add(Me.up_2)
        Me.GroupBox17.Controls.Add(Me.up_1)
        Me.GroupBox17.Location = New System.Drawing.Point(264, 9)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(107, 301)
        Me.GroupBox17.TabIndex = 106
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "حداکثر سطح"
        '
        'up_8
        '
        Me.up_8.Location = New System.Drawing.Point(14, 261)
        Me.up_8.Name = "up_8"
        Me.up_8.Size = New System.Drawing.Size(83, 20)
        Me.up_8.TabIndex = 91
        Me.up_8.Text = "10"
        Me.up_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'up_7
        '
        Me.up_7.Location = New System.Drawing.Point(14, 228)
        Me.up_7.Name = "up_7"
        Me.up_7.Size = New System.Drawing.Size(83, 20)
        Me.up_7.TabIndex = 89
        Me.up_7.Text = "3"
        Me.up_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'up_6
        '
        Me.up_6.Location = New System.Drawing.Point(14, 194)
        Me.up_6.Name = "up_6"
        Me.up_6.Size = New System.Drawing.Size(83, 20)
        Me.up_6.TabIndex = 87
        Me.up_6.Text = "5"
        Me.up_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'up_5
        '
        Me.up_5.Location = New System.Drawing.Point(14, 158)
        Me.up_5.Name = "up_5"
        Me.up_5.Size = New System.Drawing.Size(83, 20)
        Me.up_5.TabIndex = 85
        Me.up_5.Text = "10"
        Me.up_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'up_4
        '
        Me.up_4.Location = New System.Drawing.Point(14, 122)
        Me.up_4.Name = "up_4"
        Me.up_4.Size = New System.Drawing.Size(83, 20)
        Me.up_4.TabIndex = 83
        Me.up_4.Text = "1"
        Me.up_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'up_3
        '
        Me.up_3.Location = New System.Drawing.Point(14, 88)
        Me.up_3.Name = "up_3"
        Me.up_3.Size = New System.Drawing.Size(83, 20)
        Me.up_3.TabIndex = 81
        Me.up_3.Text = "10"
        Me.up_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'up_2
        '
        Me.up_2.Location = New System.Drawing.Point(14, 56)
        Me.up_2.Name = "up_2"
        Me.up_2.Size = New System.Drawing.Size(83, 20)
        Me.up_2.TabIndex = 79
        Me.up_2.Text = "10"
        Me.up_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'up_1
        '
        Me.up_1.Location = New System.Drawing.Point(14, 24)
        Me.up_1.Name = "up_1"
        Me.up_1.Size = New System.Drawing.Size(83, 20)
        Me.up_1.TabIndex = 77
        Me.up_1.Text = "20"
        Me.up_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.Violet
        Me.Button98.Location = New System.Drawing.Point(17, 218)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(114, 38)
        Me.Button98.TabIndex = 108
        Me.Button98.Text = " انبار بسازه"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.DarkKhaki
        Me.GroupBox9.Controls.Add(Me.ComboBox1)
        Me.GroupBox9.Controls.Add(Me.g8)
        Me.GroupBox9.Controls.Add(Me.g7)
        Me.GroupBox9.Controls.Add(Me.g6)
        Me.GroupBox9.Controls.Add(Me.g5)
        Me.GroupBox9.Controls.Add(Me.g4)
        Me.GroupBox9.Controls.Add(Me.g3)
        Me.GroupBox9.Controls.Add(Me.g2)
        Me.GroupBox9.Controls.Add(Me.g1)
        Me.GroupBox9.Location = New System.Drawing.Point(377, 10)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(108, 298)
        Me.GroupBox9.TabIndex = 102
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "سطح فعلی"
        '
        'g8
        '
        Me.g8.Location = New System.Drawing.Point(10, 259)
        Me.g8.Name = "g8"
        Me.g8.ReadOnly = True
        Me.g8.Size = New System.Drawing.Size(83, 20)
        Me.g8.TabIndex = 101
        Me.g8.Text = "0"
        Me.g8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g7
        '
        Me.g7.Location = New System.Drawing.Point(10, 225)
        Me.g7.Name = "g7"
        Me.g7.ReadOnly = True
        Me.g7.Size = New System.Drawing.Size(83, 20)
        Me.g7.TabIndex = 100
        Me.g7.Text = "0"
        Me.g7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g6
        '
        Me.g6.Location = New System.Drawing.Point(10, 192)
        Me.g6.Name = "g6"
        Me.g6.ReadOnly = True
        Me.g6.Size = New System.Drawing.Size(83, 20)
        Me.g6.TabIndex = 99
        Me.g6.Text = "0"
        Me.g6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g5
        '
        Me.g5.Location = New System.Drawing.Point(10, 155)
        Me.g5.Name = "g5"
        Me.g5.ReadOnly = True
        Me.g5.Size = New System.Drawing.Size(83, 20)
        Me.g5.TabIndex = 98
        Me.g5.Text = "0"
        Me.g5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g4
        '
        Me.g4.Location = New System.Drawing.Point(10, 119)
        Me.g4.Name = "g4"
        Me.g4.ReadOnly = True
        Me.g4.Size = New System.Drawing.Size(83, 20)
        Me.g4.TabIndex = 97
        Me.g4.Text = "0"
        Me.g4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g3
        '
        Me.g3.Location = New System.Drawing.Point(10, 86)
        Me.g3.Name = "g3"
        Me.g3.ReadOnly = True
        Me.g3.Size = New System.Drawing.Size(83, 20)
        Me.g3.TabIndex = 96
        Me.g3.Text = "0"
        Me.g3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g2
        '
        Me.g2.Location = New System.Drawing.Point(10, 53)
        Me.g2.Name = "g2"
        Me.g2.ReadOnly = True
        Me.g2.Size = New System.Drawing.Size(83, 20)
        Me.g2.TabIndex = 95
        Me.g2.Text = "0"
        Me.g2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g1
        '
        Me.g1.Location = New System.Drawing.Point(10, 21)
        Me.g1.Name = "g1"
        Me.g1.ReadOnly = True
        Me.g1.Size = New System.Drawing.Size(83, 20)
        Me.g1.TabIndex = 94
        Me.g1.Text = "0"
        Me.g1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button97.Location = New System.Drawing.Point(17, 164)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(114, 38)
        Me.Button97.TabIndex = 108
        Me.Button97.Text = "ارتقاء کامل زیرساختها"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(185, 272)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(42, 13)
        Me.Label50.TabIndex = 90
        Me.Label50.Text = "اصطبل"
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Turquoise
        Me.Button96.Location = New System.Drawing.Point(17, 111)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(114, 38)
        Me.Button96.TabIndex = 108
        Me.Button96.Text = "ارتقاء ساده"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(180, 238)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 13)
        Me.Label49.TabIndex = 88
        Me.Label49.Text = "آهنگری"
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Beige
        Me.Button95.Location = New System.Drawing.Point(17, 58)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(114, 38)
        Me.Button95.TabIndex = 108
        Me.Button95.Text = "ارتقاء پیش فرض"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(180, 204)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(57, 13)
        Me.Label48.TabIndex = 86
        Me.Label48.Text = "دارالفنون"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(180, 168)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(63, 13)
        Me.Label47.TabIndex = 84
        Me.Label47.Text = "سربازخانه"
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Turquoise
        Me.Button48.Location = New System.Drawing.Point(17, 20)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(114, 32)
        Me.Button48.TabIndex = 105
        Me.Button48.Text = "پلن جدید"
        Me.Button48.UseVisualStyleBackColor = False
        Me.Button48.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(180, 132)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(50, 13)
        Me.Label46.TabIndex = 82
        Me.Label46.Text = "اردوگاه"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(180, 98)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 13)
        Me.Label45.TabIndex = 80
        Me.Label45.Text = "انبار غذا"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(180, 66)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 13)
        Me.Label44.TabIndex = 78
        Me.Label44.Text = "انبار منابع"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(167, 36)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(91, 13)
        Me.Label43.TabIndex = 76
        Me.Label43.Text = "ساختمان اصلی "
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox15.Location = New System.Drawing.Point(27, 104)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox15.Size = New System.Drawing.Size(500, 70)
        Me.TextBox15.TabIndex = 109
        Me.TextBox15.Text = resources.GetString("TextBox15.Text")
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'max_res
        '
        Me.max_res.Location = New System.Drawing.Point(44, 15)
        Me.max_res.Name = "max_res"
        Me.max_res.Size = New System.Drawing.Size(83, 20)
        Me.max_res.TabIndex = 79
        Me.max_res.Text = "5"
        Me.max_res.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Location = New System.Drawing.Point(266, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(203, 15)
        Me.Label53.TabIndex = 78
        Me.Label53.Text = "اول منابع را به سطح روبرو برسونه "
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Panel8)
        Me.TabPage13.Location = New System.Drawing.Point(4, 67)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(582, 449)
        Me.TabPage13.TabIndex = 9
        Me.TabPage13.Text = "ارتقاء سطحی"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.GroupBox12)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(582, 449)
        Me.Panel8.TabIndex = 0
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.hiden_group)
        Me.TabPage23.Controls.Add(Me.Logs)
        Me.TabPage23.Controls.Add(Me.Button161)
        Me.TabPage23.Controls.Add(Me.dont_save2)
        Me.TabPage23.Controls.Add(Me.dont_save1)
        Me.TabPage23.Controls.Add(Me.TextBox34)
        Me.TabPage23.Controls.Add(Me.Button99)
        Me.TabPage23.Controls.Add(Me.RichTextBox3)
        Me.TabPage23.Location = New System.Drawing.Point(4, 67)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(582, 449)
        Me.TabPage23.TabIndex = 15
        Me.TabPage23.Text = "راهنما"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'hiden_group
        '
        Me.hiden_group.Controls.Add(Me.Panel1)
        Me.hiden_group.Location = New System.Drawing.Point(8, 8)
        Me.hiden_group.Name = "hiden_group"
        Me.hiden_group.Size = New System.Drawing.Size(599, 186)
        Me.hiden_group.TabIndex = 7
        Me.hiden_group.TabStop = False
        Me.hiden_group.Text = "GroupBox3"
        Me.hiden_group.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.web_k2)
        Me.Panel1.Controls.Add(Me.WebBrowser7)
        Me.Panel1.Controls.Add(Me.RichTextBox6)
        Me.Panel1.Controls.Add(Me.RichTextBox5)
        Me.Panel1.Controls.Add(Me.Tribe)
        Me.Panel1.Controls.Add(Me.msg_id)
        Me.Panel1.Controls.Add(Me.Err_open)
        Me.Panel1.Controls.Add(Me.Tekrari)
        Me.Panel1.Controls.Add(Me.Last_captcha)
        Me.Panel1.Controls.Add(Me.c_kkk)
        Me.Panel1.Controls.Add(Me.LAST_ADDR)
        Me.Panel1.Controls.Add(Me.chk_stop)
        Me.Panel1.Controls.Add(Me.O_P)
        Me.Panel1.Controls.Add(Me.First_captcha)
        Me.Panel1.Controls.Add(Me.CheckBox9)
        Me.Panel1.Controls.Add(Me.ooopening)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.Runing_)
        Me.Panel1.Controls.Add(Me.T_Run)
        Me.Panel1.Controls.Add(Me.wo3)
        Me.Panel1.Controls.Add(Me.wo2)
        Me.Panel1.Controls.Add(Me.wo1)
        Me.Panel1.Controls.Add(Me.old_timer)
        Me.Panel1.Controls.Add(Me.kkkk_tekrari)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.R_T)
        Me.Panel1.Controls.Add(Me.error_open_log)
        Me.Panel1.Controls.Add(Me.id_niro)
        Me.Panel1.Controls.Add(Me.KKKK_code)
        Me.Panel1.Controls.Add(Me.KKKK)
        Me.Panel1.Controls.Add(Me.ooooopening_cnt)
        Me.Panel1.Controls.Add(Me.Work_c)
        Me.Panel1.Controls.Add(Me.Hash_user_)
        Me.Panel1.Controls.Add(Me.bikaaar)
        Me.Panel1.Controls.Add(Me.Login_Stat)
        Me.Panel1.Controls.Add(Me.Captcha_Code)
        Me.Panel1.Controls.Add(Me.end_counter)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(593, 167)
        Me.Panel1.TabIndex = 2
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Location = New System.Drawing.Point(499, 102)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(61, 29)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = ""
        '
        'web_k2
        '
        Me.web_k2.Location = New System.Drawing.Point(509, 125)
        Me.web_k2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web_k2.Name = "web_k2"
        Me.web_k2.ScriptErrorsSuppressed = True
        Me.web_k2.Size = New System.Drawing.Size(128, 82)
        Me.web_k2.TabIndex = 3
        Me.web_k2.Visible = False
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Enabled = False
        Me.RichTextBox6.Location = New System.Drawing.Point(499, 67)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(61, 29)
        Me.RichTextBox6.TabIndex = 2
        Me.RichTextBox6.Text = ""
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Enabled = False
        Me.RichTextBox5.Location = New System.Drawing.Point(499, 32)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(61, 29)
        Me.RichTextBox5.TabIndex = 2
        Me.RichTextBox5.Text = ""
        '
        'Tribe
        '
        Me.Tribe.Enabled = False
        Me.Tribe.Location = New System.Drawing.Point(59, 35)
        Me.Tribe.Name = "Tribe"
        Me.Tribe.Size = New System.Drawing.Size(44, 20)
        Me.Tribe.TabIndex = 0
        '
        'msg_id
        '
        Me.msg_id.Enabled = False
        Me.msg_id.Location = New System.Drawing.Point(59, 9)
        Me.msg_id.Name = "msg_id"
        Me.msg_id.Size = New System.Drawing.Size(44, 20)
        Me.msg_id.TabIndex = 0
        '
        'Err_open
        '
        Me.Err_open.Enabled = False
        Me.Err_open.Location = New System.Drawing.Point(109, 61)
        Me.Err_open.Name = "Err_open"
        Me.Err_open.Size = New System.Drawing.Size(44, 20)
        Me.Err_open.TabIndex = 0
        '
        'Tekrari
        '
        Me.Tekrari.Enabled = False
        Me.Tekrari.Location = New System.Drawing.Point(59, 61)
        Me.Tekrari.Name = "Tekrari"
        Me.Tekrari.Size = New System.Drawing.Size(44, 20)
        Me.Tekrari.TabIndex = 0
        '
        'Last_captcha
        '
        Me.Last_captcha.Location = New System.Drawing.Point(3, 60)
        Me.Last_captcha.Name = "Last_captcha"
        Me.Last_captcha.Size = New System.Drawing.Size(44, 20)
        Me.Last_captcha.TabIndex = 0
        '
        'c_kkk
        '
        Me.c_kkk.Location = New System.Drawing.Point(3, 34)
        Me.c_kkk.Name = "c_kkk"
        Me.c_kkk.Size = New System.Drawing.Size(44, 20)
        Me.c_kkk.TabIndex = 0
        '
        'LAST_ADDR
        '
        Me.LAST_ADDR.Location = New System.Drawing.Point(3, 9)
        Me.LAST_ADDR.Name = "LAST_ADDR"
        Me.LAST_ADDR.Size = New System.Drawing.Size(44, 20)
        Me.LAST_ADDR.TabIndex = 0
        '
        'chk_stop
        '
        Me.chk_stop.AutoSize = True
        Me.chk_stop.Enabled = False
        Me.chk_stop.Location = New System.Drawing.Point(546, 8)
        Me.chk_stop.Name = "chk_stop"
        Me.chk_stop.Size = New System.Drawing.Size(35, 17)
        Me.chk_stop.TabIndex = 1
        Me.chk_stop.Text = "R"
        Me.chk_stop.UseVisualStyleBackColor = True
        '
        'O_P
        '
        Me.O_P.AutoSize = True
        Me.O_P.Enabled = False
        Me.O_P.Location = New System.Drawing.Point(499, 9)
        Me.O_P.Name = "O_P"
        Me.O_P.Size = New System.Drawing.Size(35, 17)
        Me.O_P.TabIndex = 1
        Me.O_P.Text = "R"
        Me.O_P.UseVisualStyleBackColor = True
        '
        'First_captcha
        '
        Me.First_captcha.AutoSize = True
        Me.First_captcha.Enabled = False
        Me.First_captcha.Location = New System.Drawing.Point(458, 10)
        Me.First_captcha.Name = "First_captcha"
        Me.First_captcha.Size = New System.Drawing.Size(35, 17)
        Me.First_captcha.TabIndex = 1
        Me.First_captcha.Text = "R"
        Me.First_captcha.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Enabled = False
        Me.CheckBox9.Location = New System.Drawing.Point(376, 32)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(35, 17)
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "R"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'ooopening
        '
        Me.ooopening.AutoSize = True
        Me.ooopening.Enabled = False
        Me.ooopening.Location = New System.Drawing.Point(458, 35)
        Me.ooopening.Name = "ooopening"
        Me.ooopening.Size = New System.Drawing.Size(35, 17)
        Me.ooopening.TabIndex = 1
        Me.ooopening.Text = "R"
        Me.ooopening.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Location = New System.Drawing.Point(417, 36)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(35, 17)
        Me.CheckBox6.TabIndex = 1
        Me.CheckBox6.Text = "R"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Runing_
        '
        Me.Runing_.AutoSize = True
        Me.Runing_.Enabled = False
        Me.Runing_.Location = New System.Drawing.Point(417, 9)
        Me.Runing_.Name = "Runing_"
        Me.Runing_.Size = New System.Drawing.Size(35, 17)
        Me.Runing_.TabIndex = 1
        Me.Runing_.Text = "R"
        Me.Runing_.UseVisualStyleBackColor = True
        '
        'T_Run
        '
        Me.T_Run.AutoSize = True
        Me.T_Run.Enabled = False
        Me.T_Run.Location = New System.Drawing.Point(321, maxCH)
        Me.T_Run.Name = "T_Run"
        Me.T_Run.Size = New System.Drawing.Size(90, 17)
        Me.T_Run.TabIndex = 1
        Me.T_Run.Text = "CheckBox1"
        Me.T_Run.UseVisualStyleBackColor = True
        '
        'wo3
        '
        Me.wo3.Enabled = False
        Me.wo3.Location = New System.Drawing.Point(321, 34)
        Me.wo3.Name = "wo3"
        Me.wo3.Size = New System.Drawing.Size(44, 20)
        Me.wo3.TabIndex = 0
        '
        'wo2
        '
        Me.wo2.Enabled = False
        Me.wo2.Location = New System.Drawing.Point(265, 35)
        Me.wo2.Name = "wo2"
        Me.wo2.Size = New System.Drawing.Size(44, 20)
        Me.wo2.TabIndex = 0
        '
        'wo1
        '
        Me.wo1.Enabled = False
        Me.wo1.Location = New System.Drawing.Point(215, 35)
        Me.wo1.Name = "wo1"
        Me.wo1.Size = New System.Drawing.Size(44, 20)
        Me.wo1.TabIndex = 0
        '
        'old_timer
        '
        Me.old_timer.Enabled = False
        Me.old_timer.Location = New System.Drawing.Point(265, 61)
        Me.old_timer.Name = "old_timer"
        Me.old_timer.Size = New System.Drawing.Size(44, 20)
        Me.old_timer.TabIndex = 0
        '
        'kkkk_tekrari
        '
        Me.kkkk_tekrari.Enabled = False
        Me.kkkk_tekrari.Location = New System.Drawing.Point(66, 87)
        Me.kkkk_tekrari.Name = "kkkk_tekrari"
        Me.kkkk_tekrari.Size = New System.Drawing.Size(44, 20)
        Me.kkkk_tekrari.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(59, 87)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(44, 20)
        Me.TextBox2.TabIndex = 0
        '
        'R_T
        '
        Me.R_T.Enabled = False
        Me.R_T.Location = New System.Drawing.Point(216, 87)
        Me.R_T.Name = "R_T"
        Me.R_T.Size = New System.Drawing.Size(44, 20)
        Me.R_T.TabIndex = 0
        '
        'error_open_log
        '
        Me.error_open_log.Enabled = False
        Me.error_open_log.Location = New System.Drawing.Point(166, 87)
        Me.error_open_log.Name = "error_open_log"
        Me.error_open_log.Size = New System.Drawing.Size(44, 20)
        Me.error_open_log.TabIndex = 0
        '
        'id_niro
        '
        Me.id_niro.Enabled = False
        Me.id_niro.Location = New System.Drawing.Point(116, 87)
        Me.id_niro.Name = "id_niro"
        Me.id_niro.Size = New System.Drawing.Size(44, 20)
        Me.id_niro.TabIndex = 0
        '
        'KKKK_code
        '
        Me.KKKK_code.Enabled = False
        Me.KKKK_code.Location = New System.Drawing.Point(321, 61)
        Me.KKKK_code.Name = "KKKK_code"
        Me.KKKK_code.Size = New System.Drawing.Size(44, 20)
        Me.KKKK_code.TabIndex = 0
        '
        'KKKK
        '
        Me.KKKK.Enabled = False
        Me.KKKK.Location = New System.Drawing.Point(215, 61)
        Me.KKKK.Name = "KKKK"
        Me.KKKK.Size = New System.Drawing.Size(44, 20)
        Me.KKKK.TabIndex = 0
        '
        'ooooopening_cnt
        '
        Me.ooooopening_cnt.Enabled = False
        Me.ooooopening_cnt.Location = New System.Drawing.Point(159, 61)
        Me.ooooopening_cnt.Name = "ooooopening_cnt"
        Me.ooooopening_cnt.Size = New System.Drawing.Size(44, 20)
        Me.ooooopening_cnt.TabIndex = 0
        '
        'Work_c
        '
        Me.Work_c.Enabled = False
        Me.Work_c.Location = New System.Drawing.Point(159, 35)
        Me.Work_c.Name = "Work_c"
        Me.Work_c.Size = New System.Drawing.Size(44, 20)
        Me.Work_c.TabIndex = 0
        '
        'Hash_user_
        '
        Me.Hash_user_.Enabled = False
        Me.Hash_user_.Location = New System.Drawing.Point(159, 8)
        Me.Hash_user_.Name = "Hash_user_"
        Me.Hash_user_.Size = New System.Drawing.Size(44, 20)
        Me.Hash_user_.TabIndex = 0
        '
        'bikaaar
        '
        Me.bikaaar.Enabled = False
        Me.bikaaar.Location = New System.Drawing.Point(109, 34)
        Me.bikaaar.Name = "bikaaar"
        Me.bikaaar.Size = New System.Drawing.Size(44, 20)
        Me.bikaaar.TabIndex = 0
        '
        'Login_Stat
        '
        Me.Login_Stat.Enabled = False
        Me.Login_Stat.Location = New System.Drawing.Point(109, 9)
        Me.Login_Stat.Name = "Login_Stat"
        Me.Login_Stat.Size = New System.Drawing.Size(44, 20)
        Me.Login_Stat.TabIndex = 0
        '
        'Captcha_Code
        '
        Me.Captcha_Code.Enabled = False
        Me.Captcha_Code.Location = New System.Drawing.Point(265, 8)
        Me.Captcha_Code.Name = "Captcha_Code"
        Me.Captcha_Code.Size = New System.Drawing.Size(44, 20)
        Me.Captcha_Code.TabIndex = 0
        '
        'end_counter
        '
        Me.end_counter.Enabled = False
        Me.end_counter.Location = New System.Drawing.Point(215, 9)
        Me.end_counter.Name = "end_counter"
        Me.end_counter.Size = New System.Drawing.Size(44, 20)
        Me.end_counter.TabIndex = 0
        '
        'Logs
        '
        Me.Logs.Location = New System.Drawing.Point(90, maxCH)
        Me.Logs.Multiline = True
        Me.Logs.Name = "Logs"
        Me.Logs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Logs.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Logs.Size = New System.Drawing.Size(303, 227)
        Me.Logs.TabIndex = 6
        Me.Logs.Visible = False
        '
        'Button161
        '
        Me.Button161.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button161.Location = New System.Drawing.Point(26, 13)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(44, 35)
        Me.Button161.TabIndex = 5
        Me.Button161.Text = "S/H Logs"
        Me.Button161.UseVisualStyleBackColor = True
        '
        'dont_save2
        '
        Me.dont_save2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dont_save2.Location = New System.Drawing.Point(0, 271)
        Me.dont_save2.Multiline = True
        Me.dont_save2.Name = "dont_save2"
        Me.dont_save2.ReadOnly = True
        Me.dont_save2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.dont_save2.Size = New System.Drawing.Size(673, 310)
        Me.dont_save2.TabIndex = 4
        Me.dont_save2.Text = resources.GetString("dont_save2.Text")
        Me.dont_save2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dont_save1
        '
        Me.dont_save1.Dock = System.Windows.Forms.DockStyle.Top
        Me.dont_save1.Location = New System.Drawing.Point(0, 0)
        Me.dont_save1.Multiline = True
        Me.dont_save1.Name = "dont_save1"
        Me.dont_save1.ReadOnly = True
        Me.dont_save1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.dont_save1.Size = New System.Drawing.Size(582, 191)
        Me.dont_save1.TabIndex = 3
        Me.dont_save1.Text = resources.GetString("dont_save1.Text")
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(600, 296)
        Me.TextBox34.Multiline = True
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(495, 72)
        Me.TextBox34.TabIndex = 2
        Me.TextBox34.Text = "Timer5" & ChrW(13) & ChrW(10) & "و click_err" & ChrW(13) & ChrW(10) & "رو فعال کردم" & ChrW(13) & ChrW(10)
        Me.TextBox34.Visible = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.DarkOrange
        Me.Button99.Location = New System.Drawing.Point(3, 212)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(313, 45)
        Me.Button99.TabIndex = 1
        Me.Button99.Text = "فایل راهنما"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(582, 449)
        Me.RichTextBox3.TabIndex = 0
        Me.RichTextBox3.Text = ""
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Panel26)
        Me.TabPage17.Location = New System.Drawing.Point(4, 67)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(582, 449)
        Me.TabPage17.TabIndex = 21
        Me.TabPage17.Text = "اخطار حمله"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.AutoScroll = True
        Me.Panel26.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Panel26.Controls.Add(Me.SplitContainer7)
        Me.Panel26.Controls.Add(Me.GroupBox28)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel26.Size = New System.Drawing.Size(582, 449)
        Me.Panel26.TabIndex = 0
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.Panel27)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.Panel28)
        Me.SplitContainer7.Size = New System.Drawing.Size(565, 1198)
        Me.SplitContainer7.SplitterDistance = 212
        Me.SplitContainer7.TabIndex = 1
        '
        'Panel27
        '
        Me.Panel27.AutoScroll = True
        Me.Panel27.Controls.Add(Me.dont_save_addr_alarm)
        Me.Panel27.Controls.Add(Me.TextBox4)
        Me.Panel27.Controls.Add(Me.Button162)
        Me.Panel27.Controls.Add(Me.Button78)
        Me.Panel27.Controls.Add(Me.Button106)
        Me.Panel27.Controls.Add(Me.Button105)
        Me.Panel27.Controls.Add(Me.Button104)
        Me.Panel27.Controls.Add(Me.Button103)
        Me.Panel27.Controls.Add(Me.Button50)
        Me.Panel27.Controls.Add(Me.Button49)
        Me.Panel27.Controls.Add(Me.Button27)
        Me.Panel27.Controls.Add(Me.Button26)
        Me.Panel27.Controls.Add(Me.Button25)
        Me.Panel27.Controls.Add(Me.Button24)
        Me.Panel27.Controls.Add(Me.alarm_pic)
        Me.Panel27.Controls.Add(Me.alert_snd_chk)
        Me.Panel27.Controls.Add(Me.Button160)
        Me.Panel27.Controls.Add(Me.alarm_refresh_count)
        Me.Panel27.Controls.Add(Me.alarm_counter)
        Me.Panel27.Controls.Add(Me.Label72)
        Me.Panel27.Controls.Add(Me.Auto_Alarm)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel27.Location = New System.Drawing.Point(0, 0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(212, 1198)
        Me.Panel27.TabIndex = 0
        '
        'dont_save_addr_alarm
        '
        Me.dont_save_addr_alarm.Location = New System.Drawing.Point(10, 615)
        Me.dont_save_addr_alarm.Name = "dont_save_addr_alarm"
        Me.dont_save_addr_alarm.Size = New System.Drawing.Size(214, 20)
        Me.dont_save_addr_alarm.TabIndex = 33
        Me.dont_save_addr_alarm.Text = "about:blank"
        '
        'TextBox4
        '
        Me.TextBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox4.Size = New System.Drawing.Size(288, 150)
        Me.TextBox4.TabIndex = 32
        Me.TextBox4.Text = resources.GetString("TextBox4.Text")
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Gold
        Me.Button78.Location = New System.Drawing.Point(9, 524)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(218, 29)
        Me.Button78.TabIndex = 30
        Me.Button78.Text = "ریفرش"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Violet
        Me.Button106.Location = New System.Drawing.Point(125, 437)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(103, 35)
        Me.Button106.TabIndex = 29
        Me.Button106.Text = "back"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.SlateBlue
        Me.Button105.Location = New System.Drawing.Point(125, 390)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(103, 38)
        Me.Button105.TabIndex = 28
        Me.Button105.Text = "پروفایل"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button104.Location = New System.Drawing.Point(125, 346)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(103, 38)
        Me.Button104.TabIndex = 27
        Me.Button104.Text = "ماجراجوئی"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.DarkKhaki
        Me.Button103.Location = New System.Drawing.Point(124, 306)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(103, 34)
        Me.Button103.TabIndex = 26
        Me.Button103.Text = "قهرمان"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button50.Location = New System.Drawing.Point(124, 478)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(104, 38)
        Me.Button50.TabIndex = 25
        Me.Button50.Text = "ساختمان ها"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button49.Location = New System.Drawing.Point(9, 478)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(93, 38)
        Me.Button49.TabIndex = 24
        Me.Button49.Text = "منابع"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Violet
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button27.Location = New System.Drawing.Point(9, 434)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(93, 38)
        Me.Button27.TabIndex = 23
        Me.Button27.Text = "اصطبل"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Violet
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button26.Location = New System.Drawing.Point(9, 390)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(93, 38)
        Me.Button26.TabIndex = 22
        Me.Button26.Text = "سربازخانه"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Violet
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button25.Location = New System.Drawing.Point(9, 346)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(93, 38)
        Me.Button25.TabIndex = 20
        Me.Button25.Text = "اردوگاه"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Violet
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button24.Location = New System.Drawing.Point(9, 302)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(93, 38)
        Me.Button24.TabIndex = 21
        Me.Button24.Text = "بازار"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'alarm_pic
        '
        Me.alarm_pic.Image = My.Resources.Resources.tawcs_alarm_icon
        Me.alarm_pic.Location = New System.Drawing.Point(196, 156)
        Me.alarm_pic.Name = "alarm_pic"
        Me.alarm_pic.Size = New System.Drawing.Size(92, 96)
        Me.alarm_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.alarm_pic.TabIndex = 7
        Me.alarm_pic.TabStop = False
        Me.alarm_pic.Visible = False
        '
        'alert_snd_chk
        '
        Me.alert_snd_chk.AutoSize = True
        Me.alert_snd_chk.Location = New System.Drawing.Point(9, 213)
        Me.alert_snd_chk.Name = "alert_snd_chk"
        Me.alert_snd_chk.Size = New System.Drawing.Size(57, 17)
        Me.alert_snd_chk.TabIndex = 6
        Me.alert_snd_chk.Text = "Alarm"
        Me.alert_snd_chk.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.YellowGreen
        Me.Button160.Location = New System.Drawing.Point(92, 204)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(98, 33)
        Me.Button160.TabIndex = 5
        Me.Button160.Text = "توقف آلارم"
        Me.Button160.UseVisualStyleBackColor = False
        '
        'alarm_refresh_count
        '
        Me.alarm_refresh_count.Location = New System.Drawing.Point(8, 236)
        Me.alarm_refresh_count.Name = "alarm_refresh_count"
        Me.alarm_refresh_count.Size = New System.Drawing.Size(52, 20)
        Me.alarm_refresh_count.TabIndex = 3
        Me.alarm_refresh_count.Text = "30"
        Me.alarm_refresh_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'alarm_counter
        '
        Me.alarm_counter.AutoSize = True
        Me.alarm_counter.BackColor = System.Drawing.Color.Yellow
        Me.alarm_counter.Location = New System.Drawing.Point(82, 239)
        Me.alarm_counter.Name = "alarm_counter"
        Me.alarm_counter.Size = New System.Drawing.Size(14, 13)
        Me.alarm_counter.TabIndex = 2
        Me.alarm_counter.Text = "0"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(5, 181)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(158, 13)
        Me.Label72.TabIndex = 2
        Me.Label72.Text = "تایمر بررسی خودکار (ثانیه)"
        '
        'Auto_Alarm
        '
        Me.Auto_Alarm.AutoSize = True
        Me.Auto_Alarm.BackColor = System.Drawing.Color.YellowGreen
        Me.Auto_Alarm.Location = New System.Drawing.Point(8, 154)
        Me.Auto_Alarm.Name = "Auto_Alarm"
        Me.Auto_Alarm.Size = New System.Drawing.Size(143, 17)
        Me.Auto_Alarm.TabIndex = 0
        Me.Auto_Alarm.Text = "بررسی خودکار حملات"
        Me.Auto_Alarm.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.web_komaki)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(0, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(349, 1198)
        Me.Panel28.TabIndex = 0
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Button153)
        Me.GroupBox28.Controls.Add(Me.CheckBox41)
        Me.GroupBox28.Controls.Add(Me.Label70)
        Me.GroupBox28.Controls.Add(Me.Label69)
        Me.GroupBox28.Controls.Add(Me.Label67)
        Me.GroupBox28.Controls.Add(Me.CheckBox40)
        Me.GroupBox28.Controls.Add(Me.TextBox40)
        Me.GroupBox28.Controls.Add(Me.TextBox12)
        Me.GroupBox28.Controls.Add(Me.TextBox39)
    End Sub
    Private Sub InitializeComponentPart6()
    End Sub
End Class
