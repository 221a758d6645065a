Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TabControl4)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox27)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label104)
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox18)
        Me.SplitContainer3.Panel2.Controls.Add(Me.bikar_ch)
        Me.SplitContainer3.Panel2.Controls.Add(Me.esterahat_after)
        Me.SplitContainer3.Panel2.Controls.Add(Me.bikar)
        Me.SplitContainer3.Panel2.Controls.Add(Me.bikar_ta)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label99)
        Me.SplitContainer3.Panel2.Controls.Add(Me.esterahat_cnt)
        Me.SplitContainer3.Panel2.Controls.Add(Me.esterahat_max)
        Me.SplitContainer3.Panel2.Controls.Add(Me.raghbari_rep)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button100)
        Me.SplitContainer3.Panel2.Controls.Add(Me.ragbari)
        Me.SplitContainer3.Panel2.Controls.Add(Me.CheckBox14)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox18)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Wait_for_run_complate)
        Me.SplitContainer3.Panel2.Controls.Add(Me.max_wait)
        Me.SplitContainer3.Panel2.Controls.Add(Me.CheckBox13)
        Me.SplitContainer3.Panel2.Controls.Add(Me.newdid)
        Me.SplitContainer3.Panel2.Controls.Add(Me.With_newDid)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label62)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label25)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button51)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button5)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label35)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Auto_jashn)
        Me.SplitContainer3.Panel2.Controls.Add(Me.CheckBox8)
        Me.SplitContainer3.Panel2.Controls.Add(Me.add_number)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button6)
        Me.SplitContainer3.Panel2.Controls.Add(Me.CheckBox10)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Wait_Time_For_Resource)
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button45)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button47)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button46)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label119)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label29)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button13)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button132)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button128)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button16)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button17)
        Me.SplitContainer3.Panel2.Controls.Add(Me.fill_pass_if_found)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button91)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button90)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button89)
        Me.SplitContainer3.Panel2.Controls.Add(Me.ComboBox3)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button30)
        Me.SplitContainer3.Panel2.Controls.Add(Me.fram_if)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button21)
        Me.SplitContainer3.Panel2.Controls.Add(Me.farm_t0)
        Me.SplitContainer3.Panel2.Controls.Add(Me.farm_t1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.rep_farm)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button20)
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox8)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button41)
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox10)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer3.Panel2.Controls.Add(Me.V_ID)
        Me.SplitContainer3.Panel2.Controls.Add(Me.ping_before_navigate)
        Me.SplitContainer3.Panel2.Controls.Add(Me.ANti_Bot_show)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button31)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button9)
        Me.SplitContainer3.Panel2.Controls.Add(Me.comment)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Romans1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.navigate_wait)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button133)
        Me.SplitContainer3.Panel2.Controls.Add(Me.hero_vil_id)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label114)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Farm_row)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Task_lists)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TextBox35)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Button8)
        Me.SplitContainer3.Panel2.Controls.Add(Me.WebBrowser2)
        Me.SplitContainer3.Size = New System.Drawing.Size(966, 903)
        Me.SplitContainer3.SplitterDistance = 250
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage3)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(0, 0)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.Size = New System.Drawing.Size(962, 250)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SplitContainer6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(954, 224)
        Me.TabPage3.Text = "TabPage3"
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.alert_sakht)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Button142)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Button18)
        Me.SplitContainer6.Panel1.Controls.Add(Me.D_sakht)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.Panel17)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Panel25)
        Me.SplitContainer6.Size = New System.Drawing.Size(954, 224)
        Me.SplitContainer6.SplitterDistance = 470
        '
        'alert_sakht
        '
        Me.alert_sakht.Controls.Add(Me.Label162)
        Me.alert_sakht.Controls.Add(Me.row_sakht)
        Me.alert_sakht.Controls.Add(Me.message_sakht)
        Me.alert_sakht.Location = New System.Drawing.Point(3, 3)
        Me.alert_sakht.Name = "alert_sakht"
        Me.alert_sakht.Size = New System.Drawing.Size(226, 45)
        Me.alert_sakht.Text = "اخطار ساخت"
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(6, 19)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(32, 20)
        Me.Label162.Text = "بستن"
        '
        'row_sakht
        '
        Me.row_sakht.Location = New System.Drawing.Point(44, 19)
        Me.row_sakht.Name = "row_sakht"
        Me.row_sakht.Size = New System.Drawing.Size(71, 20)
        Me.row_sakht.Text = "row_sakht"
        '
        'message_sakht
        '
        Me.message_sakht.Location = New System.Drawing.Point(121, 19)
        Me.message_sakht.Name = "message_sakht"
        Me.message_sakht.Size = New System.Drawing.Size(99, 20)
        Me.message_sakht.Text = "message_sakht"
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(235, 3)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(90, 25)
        Me.Button142.Text = "Button142"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(331, 3)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(90, 25)
        Me.Button18.Text = "Button18"
        '
        'D_sakht
        '
        Me.D_sakht.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.a1, Me.Column1, Me.Column2})
        Me.D_sakht.Location = New System.Drawing.Point(3, 54)
        Me.D_sakht.Name = "D_sakht"
        Me.D_sakht.Size = New System.Drawing.Size(462, 160)
        '
        'a1
        '
        Me.a1.HeaderText = "a1"
        Me.a1.Name = "a1"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Panel25
        '
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(0, 0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(480, 6)
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.SplitContainer4)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(480, 218)
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.Time_Building)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.Time_Resource)
        Me.SplitContainer4.Size = New System.Drawing.Size(480, 218)
        Me.SplitContainer4.SplitterDistance = 238
        '
        'Time_Building
        '
        Me.Time_Building.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Time_Building.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Time_Building.Location = New System.Drawing.Point(0, 0)
        Me.Time_Building.Name = "Time_Building"
        Me.Time_Building.Size = New System.Drawing.Size(238, 218)
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "نام دهکده"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "زمان"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "newdid"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "id"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Time_Resource
        '
        Me.Time_Resource.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Village_name, Me.time_R, Me.newdid_r, Me.id_r})
        Me.Time_Resource.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Time_Resource.Location = New System.Drawing.Point(0, 0)
        Me.Time_Resource.Name = "Time_Resource"
        Me.Time_Resource.Size = New System.Drawing.Size(238, 218)
        '
        'Village_name
        '
        Me.Village_name.HeaderText = "نام دهکده"
        Me.Village_name.Name = "Village_name"
        '
        'time_R
        '
        Me.time_R.HeaderText = "زمان"
        Me.time_R.Name = "time_R"
        '
        'newdid_r
        '
        Me.newdid_r.HeaderText = "newdid"
        Me.newdid_r.Name = "newdid_r"
        '
        'id_r
        '
        Me.id_r.HeaderText = "id"
        Me.id_r.Name = "id_r"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Button152)
        Me.GroupBox27.Controls.Add(Me.Button130)
        Me.GroupBox27.Controls.Add(Me.Button129)
        Me.GroupBox27.Controls.Add(Me.Button88)
        Me.GroupBox27.Controls.Add(Me.Label118)
        Me.GroupBox27.Controls.Add(Me.Label113)
        Me.GroupBox27.Controls.Add(Me.task_number2)
        Me.GroupBox27.Controls.Add(Me.add_R_cancle)
        Me.GroupBox27.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(294, 107)
        Me.GroupBox27.Text = "GroupBox27"
        '
        'Button152
        '
        Me.Button152.Location = New System.Drawing.Point(6, 19)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(90, 25)
        Me.Button152.Text = "Button152"
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(102, 19)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(90, 25)
        Me.Button130.Text = "Button130"
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(198, 19)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(90, 25)
        Me.Button129.Text = "Button129"
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(6, 50)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(90, 25)
        Me.Button88.Text = "Button88"
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(102, 50)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(64, 20)
        Me.Label118.Text = "Label118"
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(172, 50)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(64, 20)
        Me.Label113.Text = "Label113"
        '
        'task_number2
        '
        Me.task_number2.Location = New System.Drawing.Point(6, 81)
        Me.task_number2.Name = "task_number2"
        Me.task_number2.Size = New System.Drawing.Size(92, 20)
        Me.task_number2.Text = "task_number2"
        '
        'add_R_cancle
        '
        Me.add_R_cancle.Location = New System.Drawing.Point(104, 81)
        Me.add_R_cancle.Name = "add_R_cancle"
        Me.add_R_cancle.Size = New System.Drawing.Size(110, 20)
        Me.add_R_cancle.Text = "add_R_cancle"
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(303, 3)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(64, 20)
        Me.Label104.Text = "Label104"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.RadioButton17)
        Me.GroupBox18.Controls.Add(Me.Danger)
        Me.GroupBox18.Controls.Add(Me.RadioButton14)
        Me.GroupBox18.Controls.Add(Me.RadioButton13)
        Me.GroupBox18.Controls.Add(Me.RadioButton12)
        Me.GroupBox18.Controls.Add(Me.RadioButton11)
        Me.GroupBox18.Location = New System.Drawing.Point(373, 3)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(326, 97)
        Me.GroupBox18.Text = "GroupBox18"
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(117, 20)
        Me.RadioButton17.Text = "RadioButton17"
        '
        'Danger
        '
        Me.Danger.Location = New System.Drawing.Point(129, 19)
        Me.Danger.Name = "Danger"
        Me.Danger.Size = New System.Drawing.Size(68, 20)
        Me.Danger.Text = "Danger"
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(203, 19)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(117, 20)
        Me.RadioButton14.Text = "RadioButton14"
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(6, 45)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(117, 20)
        Me.RadioButton13.Text = "RadioButton13"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(129, 45)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(117, 20)
        Me.RadioButton12.Text = "RadioButton12"
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(6, 71)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(117, 20)
        Me.RadioButton11.Text = "RadioButton11"
        '
        'bikar_ch
        '
        Me.bikar_ch.Location = New System.Drawing.Point(705, 3)
        Me.bikar_ch.Name = "bikar_ch"
        Me.bikar_ch.Size = New System.Drawing.Size(82, 20)
        Me.bikar_ch.Text = "bikar_ch"
        '
        'esterahat_after
        '
        Me.esterahat_after.Location = New System.Drawing.Point(793, 3)
        Me.esterahat_after.Name = "esterahat_after"
        Me.esterahat_after.Size = New System.Drawing.Size(131, 20)
        Me.esterahat_after.Text = "esterahat_after"
        '
        'bikar_ta
        '
        Me.bikar_ta.Location = New System.Drawing.Point(66, 116)
        Me.bikar_ta.Name = "bikar_ta"
        Me.bikar_ta.Size = New System.Drawing.Size(80, 20)
        '
        'esterahat_cnt
        '
        Me.esterahat_cnt.Location = New System.Drawing.Point(215, 116)
        Me.esterahat_cnt.Name = "esterahat_cnt"
        Me.esterahat_cnt.Size = New System.Drawing.Size(93, 20)
        Me.esterahat_cnt.Text = "حداکثر استراحت"
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(152, 116)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(57, 20)
        Me.Label99.Text = "Label99"
        '
        'bikar
        '
        Me.bikar.Location = New System.Drawing.Point(3, 116)
        Me.bikar.Name = "bikar"
        Me.bikar.Size = New System.Drawing.Size(57, 20)
        Me.bikar.Text = "بیکار تا"
        '
        'esterahat_max
        '
        Me.esterahat_max.Location = New System.Drawing.Point(314, 116)
        Me.esterahat_max.Name = "esterahat_max"
        Me.esterahat_max.Size = New System.Drawing.Size(80, 20)
        '
        'raghbari_rep
        '
        Me.raghbari_rep.Location = New System.Drawing.Point(400, 116)
        Me.raghbari_rep.Name = "raghbari_rep"
        Me.raghbari_rep.Size = New System.Drawing.Size(110, 20)
        Me.raghbari_rep.Text = "raghbari_rep"
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(516, 116)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(90, 25)
        Me.Button100.Text = "پاک کردن"
        '
        'ragbari
        '
        Me.ragbari.Location = New System.Drawing.Point(612, 116)
        Me.ragbari.Name = "ragbari"
        Me.ragbari.Size = New System.Drawing.Size(80, 20)
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(698, 116)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox14.Text = "CheckBox14"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(800, 116)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(80, 20)
        '
        'max_wait
        '
        Me.max_wait.Location = New System.Drawing.Point(96, 147)
        Me.max_wait.Name = "max_wait"
        Me.max_wait.Size = New System.Drawing.Size(80, 20)
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(182, 147)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox13.Text = "CheckBox13"
        '
        'newdid
        '
        Me.newdid.Location = New System.Drawing.Point(284, 147)
        Me.newdid.Name = "newdid"
        Me.newdid.Size = New System.Drawing.Size(50, 20)
        Me.newdid.Text = "newdid"
        '
        'With_newDid
        '
        Me.With_newDid.Location = New System.Drawing.Point(340, 147)
        Me.With_newDid.Name = "With_newDid"
        Me.With_newDid.Size = New System.Drawing.Size(103, 20)
        Me.With_newDid.Text = "With_newDid"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(449, 147)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 20)
        Me.Label62.Text = "Label62"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(512, 147)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 20)
        Me.Label25.Text = "Label25"
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(575, 147)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(107, 25)
        Me.Button51.Text = "بروزرسانی دهکده"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(688, 147)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 25)
        Me.Button5.Text = "Button5"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(784, 147)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(57, 20)
        Me.Label35.Text = "Label35"
        '
        'Auto_jashn
        '
        Me.Auto_jashn.Location = New System.Drawing.Point(847, 147)
        Me.Auto_jashn.Name = "Auto_jashn"
        Me.Auto_jashn.Size = New System.Drawing.Size(96, 20)
        Me.Auto_jashn.Text = "Auto_jashn"
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(3, 178)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox8.Text = "CheckBox8"
        '
        'add_number
        '
        Me.add_number.Location = New System.Drawing.Point(98, 178)
        Me.add_number.Name = "add_number"
        Me.add_number.Size = New System.Drawing.Size(80, 20)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(184, 178)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 25)
        Me.Button6.Text = "Button6"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(280, 178)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox10.Text = "CheckBox10"
        '
        'Wait_Time_For_Resource
        '
        Me.Wait_Time_For_Resource.Location = New System.Drawing.Point(382, 178)
        Me.Wait_Time_For_Resource.Name = "Wait_Time_For_Resource"
        Me.Wait_Time_For_Resource.Size = New System.Drawing.Size(80, 20)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.add_task_to)
        Me.GroupBox1.Controls.Add(Me.Button22)
        Me.GroupBox1.Controls.Add(Me.add_task_from)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Location = New System.Drawing.Point(468, 178)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(274, 76)
        Me.GroupBox1.Text = "GroupBox1"
        '
        'add_task_to
        '
        Me.add_task_to.Location = New System.Drawing.Point(6, 19)
        Me.add_task_to.Name = "add_task_to"
        Me.add_task_to.Size = New System.Drawing.Size(80, 20)
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(92, 19)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(90, 25)
        Me.Button22.Text = "Button22"
        '
        'add_task_from
        '
        Me.add_task_from.Location = New System.Drawing.Point(188, 19)
        Me.add_task_from.Name = "add_task_from"
        Me.add_task_from.Size = New System.Drawing.Size(80, 20)
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(6, 50)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(57, 20)
        Me.Label37.Text = "Label37"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(69, 50)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 20)
        Me.Label36.Text = "Label36"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(132, 50)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(57, 20)
        Me.Label52.Text = "Label52"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(748, 178)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(90, 25)
        Me.Button45.Text = "Button45"
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(844, 178)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(90, 25)
        Me.Button47.Text = "Button47"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(3, 260)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(90, 25)
        Me.Button46.Text = "Button46"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(99, 260)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(64, 20)
        Me.Label119.Text = "Label119"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(169, 260)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 20)
        Me.Label29.Text = "Label29"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(232, 260)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(90, 25)
        Me.Button13.Text = "Button13"
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(328, 260)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(90, 25)
        Me.Button132.Text = "Button132"
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(424, 260)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(90, 25)
        Me.Button128.Text = "Button128"
        '
        'Wait_for_run_complate
        '
        Me.Wait_for_run_complate.Location = New System.Drawing.Point(3, 147)
        Me.Wait_for_run_complate.Name = "Wait_for_run_complate"
        Me.Wait_for_run_complate.Size = New System.Drawing.Size(87, 20)
        Me.Wait_for_run_complate.Text = "حداکثر انتظار"
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(520, 260)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(90, 25)
        Me.Button16.Text = "Button16"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(616, 260)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(90, 25)
        Me.Button17.Text = "Button17"
        '
        'fill_pass_if_found
        '
        Me.fill_pass_if_found.Location = New System.Drawing.Point(712, 260)
        Me.fill_pass_if_found.Name = "fill_pass_if_found"
        Me.fill_pass_if_found.Size = New System.Drawing.Size(142, 25)
        Me.fill_pass_if_found.Text = "fill_pass_if_found"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(260, 916)
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(860, 260)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(90, 25)
        Me.Button91.Text = "Button91"
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(3, 291)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(90, 25)
        Me.Button90.Text = "Button90"
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(99, 291)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(90, 25)
        Me.Button89.Text = "Button89"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(195, 291)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(322, 291)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(90, 25)
        Me.Button30.Text = "Button30"
        '
        'fram_if
        '
        Me.fram_if.Location = New System.Drawing.Point(418, 291)
        Me.fram_if.Name = "fram_if"
        Me.fram_if.Size = New System.Drawing.Size(80, 20)
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(504, 291)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(90, 25)
        Me.Button21.Text = "Button21"
        '
        'farm_t0
        '
        Me.farm_t0.Location = New System.Drawing.Point(600, 291)
        Me.farm_t0.Name = "farm_t0"
        Me.farm_t0.Size = New System.Drawing.Size(80, 20)
        '
        'farm_t1
        '
        Me.farm_t1.Location = New System.Drawing.Point(686, 291)
        Me.farm_t1.Name = "farm_t1"
        Me.farm_t1.Size = New System.Drawing.Size(57, 20)
        Me.farm_t1.Text = "farm_t1"
        '
        'rep_farm
        '
        Me.rep_farm.Location = New System.Drawing.Point(749, 291)
        Me.rep_farm.Name = "rep_farm"
        Me.rep_farm.Size = New System.Drawing.Size(82, 20)
        Me.rep_farm.Text = "rep_farm"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(837, 291)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(90, 25)
        Me.Button20.Text = "Button20"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Logout_b_farm)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 322)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(129, 45)
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Logout_b_farm
        '
        Me.Logout_b_farm.Location = New System.Drawing.Point(6, 19)
        Me.Logout_b_farm.Name = "Logout_b_farm"
        Me.Logout_b_farm.Size = New System.Drawing.Size(117, 20)
        Me.Logout_b_farm.Text = "Logout_b_farm"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.gh3)
        Me.GroupBox8.Controls.Add(Me.Panel6)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.gh_cnt)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.gh_cnt_iii)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Location = New System.Drawing.Point(138, 322)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(297, 103)
        Me.GroupBox8.Text = "GroupBox8"
        '
        'gh3
        '
        Me.gh3.Location = New System.Drawing.Point(6, 19)
        Me.gh3.Name = "gh3"
        Me.gh3.Size = New System.Drawing.Size(47, 20)
        Me.gh3.Text = "gh3"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.gh2)
        Me.Panel6.Controls.Add(Me.gh1)
        Me.Panel6.Controls.Add(Me.paaksazi)
        Me.Panel6.Location = New System.Drawing.Point(59, 19)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(194, 26)
        '
        'gh2
        '
        Me.gh2.Location = New System.Drawing.Point(3, 3)
        Me.gh2.Name = "gh2"
        Me.gh2.Size = New System.Drawing.Size(47, 20)
        Me.gh2.Text = "gh2"
        '
        'gh1
        '
        Me.gh1.Location = New System.Drawing.Point(56, 3)
        Me.gh1.Name = "gh1"
        Me.gh1.Size = New System.Drawing.Size(47, 20)
        Me.gh1.Text = "gh1"
        '
        'paaksazi
        '
        Me.paaksazi.Location = New System.Drawing.Point(109, 3)
        Me.paaksazi.Name = "paaksazi"
        Me.paaksazi.Size = New System.Drawing.Size(82, 20)
        Me.paaksazi.Text = "paaksazi"
        '
        'gh_cnt
        '
        Me.gh_cnt.Location = New System.Drawing.Point(71, 51)
        Me.gh_cnt.Name = "gh_cnt"
        Me.gh_cnt.Size = New System.Drawing.Size(80, 20)
        '
        'gh_cnt_iii
        '
        Me.gh_cnt_iii.Location = New System.Drawing.Point(213, 51)
        Me.gh_cnt_iii.Name = "gh_cnt_iii"
        Me.gh_cnt_iii.Size = New System.Drawing.Size(78, 20)
        Me.gh_cnt_iii.Text = "gh_cnt_iii"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(6, 77)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 20)
        Me.Label38.Text = "Label38"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(6, 51)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(59, 20)
        Me.Label66.Text = "تعداد gh"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(157, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 20)
        Me.Label28.Text = "gh_cnt"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(441, 322)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(90, 25)
        Me.Button41.Text = "Button41"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.id_up)
        Me.GroupBox10.Controls.Add(Me.Label56)
        Me.GroupBox10.Controls.Add(Me.up_list)
        Me.GroupBox10.Controls.Add(Me.Button43)
        Me.GroupBox10.Controls.Add(Me.Button44)
        Me.GroupBox10.Controls.Add(Me.CheckBox2)
        Me.GroupBox10.Controls.Add(Me.Label55)
        Me.GroupBox10.Controls.Add(Me.TextBox3)
        Me.GroupBox10.Location = New System.Drawing.Point(537, 322)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(293, 177)
        Me.GroupBox10.Text = "GroupBox10"
        '
        'id_up
        '
        Me.id_up.Location = New System.Drawing.Point(6, 19)
        Me.id_up.Name = "id_up"
        Me.id_up.Size = New System.Drawing.Size(43, 20)
        Me.id_up.Text = "id_up"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(55, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(57, 20)
        Me.Label56.Text = "Label56"
        '
        'up_list
        '
        Me.up_list.Location = New System.Drawing.Point(118, 19)
        Me.up_list.Name = "up_list"
        Me.up_list.Size = New System.Drawing.Size(120, 95)
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(6, 120)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(90, 25)
        Me.Button43.Text = "Button43"
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(102, 120)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(90, 25)
        Me.Button44.Text = "Button44"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(198, 120)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox2.Text = "CheckBox2"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(6, 151)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(57, 20)
        Me.Label55.Text = "Label55"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(69, 151)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(80, 20)
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label131)
        Me.GroupBox12.Controls.Add(Me.Label125)
        Me.GroupBox12.Controls.Add(Me.Tozih_1)
        Me.GroupBox12.Controls.Add(Me.Button112)
        Me.GroupBox12.Controls.Add(Me.Button92)
        Me.GroupBox12.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox12.Controls.Add(Me.TextBox5)
        Me.GroupBox12.Controls.Add(Me.Button53)
        Me.GroupBox12.Controls.Add(Me.tekrar_upup)
        Me.GroupBox12.Controls.Add(Me.Label129)
        Me.GroupBox12.Controls.Add(Me.id_upup)
        Me.GroupBox12.Controls.Add(Me.Label61)
        Me.GroupBox12.Controls.Add(Me.list_upup)
        Me.GroupBox12.Controls.Add(Me.Button52)
        Me.GroupBox12.Controls.Add(Me.up_upup)
        Me.GroupBox12.Controls.Add(Me.CheckBox3)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox12.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(964, 779)
        Me.GroupBox12.Text = "GroupBox12"
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(6, 19)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 20)
        Me.Label131.Text = "Label131"
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(76, 19)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(64, 20)
        Me.Label125.Text = "Label125"
        '
        'Tozih_1
        '
        Me.Tozih_1.Location = New System.Drawing.Point(146, 19)
        Me.Tozih_1.Name = "Tozih_1"
        Me.Tozih_1.Size = New System.Drawing.Size(80, 20)
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(232, 19)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(90, 25)
        Me.Button112.Text = "توضیحات"
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(328, 19)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(90, 25)
        Me.Button92.Text = "Button92"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.Location = New System.Drawing.Point(424, 19)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(150, 94)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(580, 19)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 20)
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(666, 19)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(90, 25)
        Me.Button53.Text = "Button53"
        '
        'tekrar_upup
        '
        Me.tekrar_upup.Location = New System.Drawing.Point(762, 19)
        Me.tekrar_upup.Name = "tekrar_upup"
        Me.tekrar_upup.Size = New System.Drawing.Size(103, 20)
        Me.tekrar_upup.Text = "tekrar_upup"
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(871, 19)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(64, 20)
        Me.Label129.Text = "Label129"
        '
        'id_upup
        '
        Me.id_upup.Location = New System.Drawing.Point(6, 119)
        Me.id_upup.Name = "id_upup"
        Me.id_upup.Size = New System.Drawing.Size(57, 20)
        Me.id_upup.Text = "id_upup"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(69, 119)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(57, 20)
        Me.Label61.Text = "Label61"
        '
        'list_upup
        '
        Me.list_upup.Location = New System.Drawing.Point(132, 119)
        Me.list_upup.Name = "list_upup"
        Me.list_upup.Size = New System.Drawing.Size(120, 95)
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(258, 119)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(90, 25)
        Me.Button52.Text = "Button52"
        '
        'up_upup
        '
        Me.up_upup.Location = New System.Drawing.Point(354, 119)
        Me.up_upup.Name = "up_upup"
        Me.up_upup.Size = New System.Drawing.Size(80, 20)
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(440, 119)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox3.Text = "CheckBox3"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(10, 279)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(83, 21)
        '
        'V_ID
        '
        Me.V_ID.Location = New System.Drawing.Point(84, 505)
        Me.V_ID.Name = "V_ID"
        Me.V_ID.Size = New System.Drawing.Size(80, 20)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(3, 505)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 20)
        Me.Label6.Text = "شناسه دهکده"
        '
        'ping_before_navigate
        '
        Me.ping_before_navigate.Location = New System.Drawing.Point(170, 505)
        Me.ping_before_navigate.Name = "ping_before_navigate"
        Me.ping_before_navigate.Size = New System.Drawing.Size(166, 20)
        Me.ping_before_navigate.Text = "ping_before_navigate"
        '
        'ANti_Bot_show
        '
        Me.ANti_Bot_show.Location = New System.Drawing.Point(342, 505)
        Me.ANti_Bot_show.Name = "ANti_Bot_show"
        Me.ANti_Bot_show.Size = New System.Drawing.Size(90, 25)
        Me.ANti_Bot_show.Text = "آنتی بات"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(438, 505)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(90, 25)
        Me.Button31.Text = "Button31"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(534, 505)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 25)
        Me.Button9.Text = "Button9"
        '
        'comment
        '
        Me.comment.Location = New System.Drawing.Point(630, 505)
        Me.comment.Name = "comment"
        Me.comment.Size = New System.Drawing.Size(80, 20)
        '
        'Romans1
        '
        Me.Romans1.Location = New System.Drawing.Point(716, 505)
        Me.Romans1.Name = "Romans1"
        Me.Romans1.Size = New System.Drawing.Size(75, 20)
        Me.Romans1.Text = "Romans1"
        '
        'navigate_wait
        '
        Me.navigate_wait.Location = New System.Drawing.Point(797, 505)
        Me.navigate_wait.Name = "navigate_wait"
        Me.navigate_wait.Size = New System.Drawing.Size(121, 21)
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(3, 536)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(90, 25)
        Me.Button133.Text = "Button133"
        '
        'hero_vil_id
        '
        Me.hero_vil_id.Location = New System.Drawing.Point(99, 536)
        Me.hero_vil_id.Name = "hero_vil_id"
        Me.hero_vil_id.Size = New System.Drawing.Size(80, 20)
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(185, 536)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(64, 20)
        Me.Label114.Text = "Label114"
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(44, 50)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(120, 25)
        Me.Button87.Text = "Button87"
        '
        'Farm_row
        '
        Me.Farm_row.Location = New System.Drawing.Point(255, 536)
        Me.Farm_row.Name = "Farm_row"
        Me.Farm_row.Size = New System.Drawing.Size(80, 20)
        '
        'Task_lists
        '
        Me.Task_lists.Location = New System.Drawing.Point(341, 536)
        Me.Task_lists.Name = "Task_lists"
        Me.Task_lists.Size = New System.Drawing.Size(150, 94)
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(497, 536)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(80, 20)
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(583, 536)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(90, 25)
        Me.Button8.Text = "Button8"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(679, 536)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(250, 100)
        '
        'web_komaki
        '
        Me.web_komaki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.web_komaki.Location = New System.Drawing.Point(0, 0)
        Me.web_komaki.Name = "web_komaki"
        Me.web_komaki.Size = New System.Drawing.Size(349, 1198)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage23)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(980, 935)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(972, 909)
        Me.TabPage1.Text = "TabPage1"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.OnLine)
        Me.Panel10.Controls.Add(Me.GroupBox34)
        Me.Panel10.Controls.Add(Me.Button109)
        Me.Panel10.Controls.Add(Me.Button151)
        Me.Panel10.Controls.Add(Me.GroupBox33)
        Me.Panel10.Controls.Add(Me.GroupBox29)
        Me.Panel10.Controls.Add(Me.katakata)
        Me.Panel10.Controls.Add(Me.TextBox41)
        Me.Panel10.Controls.Add(Me.Button35)
        Me.Panel10.Controls.Add(Me.Button32)
        Me.Panel10.Controls.Add(Me.Button34)
        Me.Panel10.Controls.Add(Me.Button40)
        Me.Panel10.Controls.Add(Me.lvl)
        Me.Panel10.Controls.Add(Me.Button39)
        Me.Panel10.Controls.Add(Me.kata)
        Me.Panel10.Controls.Add(Me.Stat_tasks)
        Me.Panel10.Controls.Add(Me.Label64)
        Me.Panel10.Controls.Add(Me.V_Name)
        Me.Panel10.Controls.Add(Me.Label65)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(972, 909)
        '
        'OnLine
        '
        Me.OnLine.Location = New System.Drawing.Point(3, 3)
        Me.OnLine.Name = "OnLine"
        Me.OnLine.Size = New System.Drawing.Size(50, 20)
        Me.OnLine.Text = "OnLine"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label160)
        Me.GroupBox34.Controls.Add(Me.Label159)
        Me.GroupBox34.Controls.Add(Me.Label155)
        Me.GroupBox34.Controls.Add(Me.dont_save_refresh_timer)
        Me.GroupBox34.Controls.Add(Me.Auto_Refresh_for_speedTra)
        Me.GroupBox34.Location = New System.Drawing.Point(59, 3)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(302, 71)
        Me.GroupBox34.Text = "GroupBox34"
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(6, 19)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(64, 20)
        Me.Label160.Text = "Label160"
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(76, 19)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(64, 20)
        Me.Label159.Text = "Label159"
        '
        'dont_save_refresh_timer
        '
        Me.dont_save_refresh_timer.Location = New System.Drawing.Point(216, 19)
        Me.dont_save_refresh_timer.Name = "dont_save_refresh_timer"
        Me.dont_save_refresh_timer.Size = New System.Drawing.Size(80, 20)
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(146, 19)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(64, 20)
        Me.Label155.Text = "Label155"
        '
        'Auto_Refresh_for_speedTra
        '
        Me.Auto_Refresh_for_speedTra.Location = New System.Drawing.Point(6, 45)
        Me.Auto_Refresh_for_speedTra.Name = "Auto_Refresh_for_speedTra"
        Me.Auto_Refresh_for_speedTra.Size = New System.Drawing.Size(201, 20)
        Me.Auto_Refresh_for_speedTra.Text = "Auto_Refresh_for_speedTra"
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(367, 3)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(90, 25)
        Me.Button109.Text = "Button109"
        '
        'Button151
        '
        Me.Button151.Location = New System.Drawing.Point(463, 3)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(90, 25)
        Me.Button151.Text = "Button151"
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Task_numbers)
        Me.GroupBox33.Controls.Add(Me.Stat_Code)
        Me.GroupBox33.Controls.Add(Me.chandomin_task)
        Me.GroupBox33.Location = New System.Drawing.Point(559, 3)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(281, 45)
        Me.GroupBox33.Text = "GroupBox33"
        '
        'Task_numbers
        '
        Me.Task_numbers.Location = New System.Drawing.Point(6, 19)
        Me.Task_numbers.Name = "Task_numbers"
        Me.Task_numbers.Size = New System.Drawing.Size(80, 20)
        '
        'Stat_Code
        '
        Me.Stat_Code.Location = New System.Drawing.Point(92, 19)
        Me.Stat_Code.Name = "Stat_Code"
        Me.Stat_Code.Size = New System.Drawing.Size(71, 20)
        Me.Stat_Code.Text = "Stat_Code"
        '
        'chandomin_task
        '
        Me.chandomin_task.Location = New System.Drawing.Point(169, 19)
        Me.chandomin_task.Name = "chandomin_task"
        Me.chandomin_task.Size = New System.Drawing.Size(106, 20)
        Me.chandomin_task.Text = "chandomin_task"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label151)
        Me.GroupBox29.Controls.Add(Me.dont_save_3_stop_time)
        Me.GroupBox29.Controls.Add(Me.Label137)
        Me.GroupBox29.Controls.Add(Me.c_hour)
        Me.GroupBox29.Controls.Add(Me.Label136)
        Me.GroupBox29.Controls.Add(Me.c_min)
        Me.GroupBox29.Controls.Add(Me.c_sec)
        Me.GroupBox29.Controls.Add(Me.Label75)
        Me.GroupBox29.Controls.Add(Me.dont_save_4_stop_check)
        Me.GroupBox29.Controls.Add(Me.c_day)
        Me.GroupBox29.Controls.Add(Me.Label153)
        Me.GroupBox29.Controls.Add(Me.Label154)
        Me.GroupBox29.Controls.Add(Me.Label152)
        Me.GroupBox29.Controls.Add(Me.Label140)
        Me.GroupBox29.Controls.Add(Me.Label138)
        Me.GroupBox29.Location = New System.Drawing.Point(3, 80)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(506, 97)
        Me.GroupBox29.Text = "زمان توقف"
        '
        'dont_save_4_stop_check
        '
        Me.dont_save_4_stop_check.Location = New System.Drawing.Point(6, 45)
        Me.dont_save_4_stop_check.Name = "dont_save_4_stop_check"
        Me.dont_save_4_stop_check.Size = New System.Drawing.Size(162, 20)
        Me.dont_save_4_stop_check.Text = "توقف در زمان تعیین شده"
        '
        'dont_save_3_stop_time
        '
        Me.dont_save_3_stop_time.Location = New System.Drawing.Point(75, 19)
        Me.dont_save_3_stop_time.Name = "dont_save_3_stop_time"
        Me.dont_save_3_stop_time.Size = New System.Drawing.Size(80, 20)
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(6, 19)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(63, 20)
        Me.Label151.Text = "زمان توقف"
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(161, 19)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(63, 20)
        Me.Label137.Text = "ساعت توقف"
        '
        'c_day
        '
        Me.c_day.Location = New System.Drawing.Point(174, 45)
        Me.c_day.Name = "c_day"
        Me.c_day.Size = New System.Drawing.Size(26, 20)
        Me.c_day.Text = "روز"
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(206, 45)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(64, 20)
        Me.Label153.Text = "Label153"
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(276, 45)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(64, 20)
        Me.Label154.Text = "Label154"
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(346, 45)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(64, 20)
        Me.Label152.Text = "Label152"
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(416, 45)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(64, 20)
        Me.Label140.Text = "Label140"
        '
        'c_hour
        '
        Me.c_hour.Location = New System.Drawing.Point(230, 19)
        Me.c_hour.Name = "c_hour"
        Me.c_hour.Size = New System.Drawing.Size(32, 20)
        Me.c_hour.Text = "ساعت"
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(6, 71)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(64, 20)
        Me.Label138.Text = "Label138"
        '
        'c_min
        '
        Me.c_min.Location = New System.Drawing.Point(343, 19)
        Me.c_min.Name = "c_min"
        Me.c_min.Size = New System.Drawing.Size(38, 20)
        Me.c_min.Text = "دقیقه"
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(268, 19)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(69, 20)
        Me.Label136.Text = "دقیقه توقف"
        '
        'c_sec
        '
        Me.c_sec.Location = New System.Drawing.Point(387, 19)
        Me.c_sec.Name = "c_sec"
        Me.c_sec.Size = New System.Drawing.Size(38, 20)
        Me.c_sec.Text = "ثانیه"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(431, 19)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(69, 20)
        Me.Label75.Text = "ثانیه توقف"
        '
        'katakata
        '
        Me.katakata.Location = New System.Drawing.Point(515, 80)
        Me.katakata.Name = "katakata"
        Me.katakata.Size = New System.Drawing.Size(64, 20)
        Me.katakata.Text = "katakata"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(585, 80)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(80, 20)
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(671, 80)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(90, 25)
        Me.Button35.Text = "Button35"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(767, 80)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(90, 25)
        Me.Button32.Text = "Button32"
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(863, 80)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(90, 25)
        Me.Button34.Text = "Button34"
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(3, 183)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(90, 25)
        Me.Button40.Text = "Button40"
        '
        'lvl
        '
        Me.lvl.Location = New System.Drawing.Point(99, 183)
        Me.lvl.Name = "lvl"
        Me.lvl.Size = New System.Drawing.Size(29, 20)
        Me.lvl.Text = "lvl"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(134, 183)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(90, 25)
        Me.Button39.Text = "Button39"
        '
        'kata
        '
        Me.kata.Controls.Add(Me.Label132)
        Me.kata.Controls.Add(Me.CheckBox37)
        Me.kata.Controls.Add(Me.Button147)
        Me.kata.Controls.Add(Me.B_1_4)
        Me.kata.Controls.Add(Me.Button38)
        Me.kata.Controls.Add(Me.Button139)
        Me.kata.Controls.Add(Me.Button33)
        Me.kata.Controls.Add(Me.Button75)
        Me.kata.Controls.Add(Me.RadioButton21)
        Me.kata.Controls.Add(Me.Button42)
        Me.kata.Controls.Add(Me.RadioButton20)
        Me.kata.Controls.Add(Me.Button37)
        Me.kata.Controls.Add(Me.Complated_work)
        Me.kata.Controls.Add(Me.Button36)
        Me.kata.Location = New System.Drawing.Point(230, 183)
        Me.kata.Name = "kata"
        Me.kata.Size = New System.Drawing.Size(390, 213)
        Me.kata.Text = "kata"
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(6, 19)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(64, 20)
        Me.Label132.Text = "Label132"
        '
        'CheckBox37
        '
        Me.CheckBox37.Location = New System.Drawing.Point(76, 19)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox37.Text = "CheckBox37"
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(178, 19)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(90, 25)
        Me.Button147.Text = "Button147"
        '
        'B_1_4
        '
        Me.B_1_4.Location = New System.Drawing.Point(274, 19)
        Me.B_1_4.Name = "B_1_4"
        Me.B_1_4.Size = New System.Drawing.Size(90, 25)
        Me.B_1_4.Text = "B_1_4"
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(6, 50)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(90, 25)
        Me.Button38.Text = "Button38"
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(102, 50)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(90, 25)
        Me.Button139.Text = "Button139"
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(198, 50)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(90, 25)
        Me.Button33.Text = "Button33"
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(294, 50)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(90, 25)
        Me.Button75.Text = "Button75"
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(6, 81)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(117, 20)
        Me.RadioButton21.Text = "RadioButton21"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(129, 81)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(90, 25)
        Me.Button42.Text = "Button42"
        '
        'RadioButton20
        '
        Me.RadioButton20.Location = New System.Drawing.Point(225, 81)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(117, 20)
        Me.RadioButton20.Text = "RadioButton20"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(6, 112)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(90, 25)
        Me.Button37.Text = "Button37"
        '
        'Complated_work
        '
        Me.Complated_work.Location = New System.Drawing.Point(102, 112)
        Me.Complated_work.Name = "Complated_work"
        Me.Complated_work.Size = New System.Drawing.Size(120, 95)
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(228, 112)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(90, 25)
        Me.Button36.Text = "Button36"
        '
        'Stat_tasks
        '
        Me.Stat_tasks.Location = New System.Drawing.Point(626, 183)
        Me.Stat_tasks.Name = "Stat_tasks"
        Me.Stat_tasks.Size = New System.Drawing.Size(80, 20)
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(712, 183)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 20)
        Me.Label64.Text = "نام دهکده"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(867, 183)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(69, 20)
        Me.Label65.Text = "دهکده فعلی"
        '
        'V_Name
        '
        Me.V_Name.Location = New System.Drawing.Point(781, 183)
        Me.V_Name.Name = "V_Name"
        Me.V_Name.Size = New System.Drawing.Size(80, 20)
        '
        'WebBrowser7
        '
        Me.WebBrowser7.Location = New System.Drawing.Point(370, 113)
        Me.WebBrowser7.Name = "WebBrowser7"
        Me.WebBrowser7.Size = New System.Drawing.Size(120, 50)
        '
        'Button162
        '
        Me.Button162.Location = New System.Drawing.Point(9, 560)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(218, 29)
        Me.Button162.Text = "Button162"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.SplitContainer2)
        Me.TabPage8.Controls.Add(Me.GroupBox24)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(972, 909)
        Me.TabPage8.Text = "TabPage8"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.GroupBox25)
        Me.GroupBox24.Controls.Add(Me.farm_D)
        Me.GroupBox24.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox24.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(972, 75)
        Me.GroupBox24.Text = "GroupBox24"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Farm_name)
        Me.GroupBox25.Controls.Add(Me.Button138)
        Me.GroupBox25.Controls.Add(Me.Farm_ID)
        Me.GroupBox25.Controls.Add(Me.Button114)
        Me.GroupBox25.Controls.Add(Me.tozih_2)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(456, 50)
        Me.GroupBox25.Text = "GroupBox25"
        '
        'Farm_name
        '
        Me.Farm_name.Location = New System.Drawing.Point(6, 19)
        Me.Farm_name.Name = "Farm_name"
        Me.Farm_name.Size = New System.Drawing.Size(80, 20)
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(92, 19)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(90, 25)
        Me.Button138.Text = "Button138"
        '
        'Farm_ID
        '
        Me.Farm_ID.Location = New System.Drawing.Point(188, 19)
        Me.Farm_ID.Name = "Farm_ID"
        Me.Farm_ID.Size = New System.Drawing.Size(80, 20)
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(274, 19)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(90, 25)
        Me.Button114.Text = "Button114"
        '
        'tozih_2
        '
        Me.tozih_2.Location = New System.Drawing.Point(370, 19)
        Me.tozih_2.Name = "tozih_2"
        Me.tozih_2.Size = New System.Drawing.Size(80, 20)
        '
        'farm_D
        '
        Me.farm_D.Location = New System.Drawing.Point(468, 19)
        Me.farm_D.Name = "farm_D"
        Me.farm_D.Size = New System.Drawing.Size(300, 50)
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel12)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl2)
        Me.SplitContainer2.Size = New System.Drawing.Size(972, 834)
        Me.SplitContainer2.SplitterDistance = 25
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.SplitContainer5)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(972, 25)
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.L0abe2222222222222)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Size = New System.Drawing.Size(972, 25)
        Me.SplitContainer5.SplitterDistance = 200
        '
        'L0abe2222222222222
        '
        Me.L0abe2222222222222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L0abe2222222222222.Location = New System.Drawing.Point(0, 0)
        Me.L0abe2222222222222.Name = "L0abe2222222222222"
        Me.L0abe2222222222222.Size = New System.Drawing.Size(200, 25)
        Me.L0abe2222222222222.Text = "L0abe2222222222222"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Size = New System.Drawing.Size(972, 805)
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox4)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(964, 779)
        Me.TabPage11.Text = "TabPage11"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label98)
        Me.GroupBox4.Controls.Add(Me.TextBox24)
        Me.GroupBox4.Controls.Add(Me.Label158)
        Me.GroupBox4.Controls.Add(Me.TextBox6)
        Me.GroupBox4.Controls.Add(Me.Label97)
        Me.GroupBox4.Controls.Add(Me.advan_az)
        Me.GroupBox4.Controls.Add(Me.Label96)
        Me.GroupBox4.Controls.Add(Me.advan_ta)
        Me.GroupBox4.Controls.Add(Me.Advan_start)
        Me.GroupBox4.Controls.Add(Me.Button137)
        Me.GroupBox4.Controls.Add(Me.Button29)
        Me.GroupBox4.Controls.Add(Me.Button28)
        Me.GroupBox4.Controls.Add(Me.ListBox5)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(964, 779)
        Me.GroupBox4.Text = "ماجراجوئی"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(83, 19)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(80, 20)
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(719, 19)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(90, 25)
        Me.Button137.Text = "Button137"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(6, 19)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(71, 20)
        Me.Label98.Text = "TextBox24"
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(169, 19)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(64, 20)
        Me.Label158.Text = "TextBox6"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(325, 19)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(81, 20)
        Me.Label97.Text = "ماجراجوئی از"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(498, 19)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(20, 20)
        Me.Label96.Text = "تا"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(239, 19)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 20)
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(815, 19)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(90, 25)
        Me.Button29.Text = "Button29"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(6, 50)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(90, 25)
        Me.Button28.Text = "Button28"
        '
        'ListBox5
        '
        Me.ListBox5.Location = New System.Drawing.Point(102, 50)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(120, 95)
        '
        'advan_az
        '
        Me.advan_az.Location = New System.Drawing.Point(412, 19)
        Me.advan_az.Name = "advan_az"
        Me.advan_az.Size = New System.Drawing.Size(80, 20)
        '
        'advan_ta
        '
        Me.advan_ta.Location = New System.Drawing.Point(524, 19)
        Me.advan_ta.Name = "advan_ta"
        Me.advan_ta.Size = New System.Drawing.Size(80, 20)
        '
        'Advan_start
        '
        Me.Advan_start.Location = New System.Drawing.Point(610, 19)
        Me.Advan_start.Name = "Advan_start"
        Me.Advan_start.Size = New System.Drawing.Size(103, 20)
        Me.Advan_start.Text = "Advan_start"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel5)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(964, 779)
        Me.TabPage12.Text = "TabPage12"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.GroupBox20)
        Me.Panel5.Controls.Add(Me.GroupBox19)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(964, 779)
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Panel24)
        Me.GroupBox20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox20.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(431, 779)
        Me.GroupBox20.Text = "GroupBox20"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Button124)
        Me.Panel24.Controls.Add(Me.Button123)
        Me.Panel24.Controls.Add(Me.rep_collection)
        Me.Panel24.Controls.Add(Me.TextBox1)
        Me.Panel24.Controls.Add(Me.Button122)
        Me.Panel24.Controls.Add(Me.Button121)
        Me.Panel24.Controls.Add(Me.CheckedListBox2)
        Me.Panel24.Controls.Add(Me.Button120)
        Me.Panel24.Controls.Add(Me.vill_collections)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(0, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(425, 757)
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(6, 386)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(90, 25)
        Me.Button124.Text = "Button124"
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(120, 386)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(90, 25)
        Me.Button123.Text = "Button123"
        '
        'rep_collection
        '
        Me.rep_collection.Location = New System.Drawing.Point(6, 416)
        Me.rep_collection.Name = "rep_collection"
        Me.rep_collection.Size = New System.Drawing.Size(124, 20)
        Me.rep_collection.Text = "rep_collection"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(140, 416)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 20)
        '
        'Button122
        '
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.GroupBox28.Controls.Add(Me.Button153)
        Me.GroupBox28.Controls.Add(Me.CheckBox41)
        Me.GroupBox28.Controls.Add(Me.Label70)
        Me.GroupBox28.Controls.Add(Me.Label69)
        Me.GroupBox28.Controls.Add(Me.Label67)
        Me.GroupBox28.Controls.Add(Me.CheckBox40)
        Me.GroupBox28.Controls.Add(Me.TextBox40)
        Me.GroupBox28.Controls.Add(Me.TextBox12)
        Me.GroupBox28.Controls.Add(Me.TextBox39)
        Me.GroupBox28.Controls.Add(Me.TextBox38)
        Me.GroupBox28.Controls.Add(Me.TextBox10)
        Me.GroupBox28.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox28.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(972, 56)
        Me.GroupBox28.Text = "GroupBox28"
        '
        'Button153
        '
        Me.Button153.Location = New System.Drawing.Point(6, 19)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(90, 25)
        Me.Button153.Text = "Button153"
        '
        'CheckBox41
        '
        Me.CheckBox41.Location = New System.Drawing.Point(102, 19)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox41.Text = "CheckBox41"
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(204, 19)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(57, 20)
        Me.Label70.Text = "Label70"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(267, 19)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(57, 20)
        Me.Label69.Text = "Label69"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(330, 19)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(57, 20)
        Me.Label67.Text = "Label67"
        '
        'CheckBox40
        '
        Me.CheckBox40.Location = New System.Drawing.Point(393, 19)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox40.Text = "CheckBox40"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(495, 19)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(80, 20)
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(581, 19)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(80, 20)
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(667, 19)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(80, 20)
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(753, 19)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(80, 20)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(839, 19)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(80, 20)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox16)
        Me.SplitContainer1.Size = New System.Drawing.Size(1250, 935)
        Me.SplitContainer1.SplitterDistance = 980
        '
        'Stat00
        '
        Me.Stat00.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Stat})
        Me.Stat00.Location = New System.Drawing.Point(0, 0)
        Me.Stat00.Name = "Stat00"
        Me.Stat00.Size = New System.Drawing.Size(1250, 25)
        '
        'Stat
        '
        Me.Stat.Name = "Stat"
        Me.Stat.Size = New System.Drawing.Size(26, 22)
        Me.Stat.Text = "Stat"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.WebBrowser1)
        Me.GroupBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox16.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(266, 935)
        Me.GroupBox16.Text = "GroupBox16"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1250, 960)
        Me.Controls.Add(Me.message_sleep)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Stat00)
        Me.Name = "Form1"
        Me.Text = "Valnozo"
        Me.TabPage7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit()
        Me.message_sleep.ResumeLayout(False)
        CType(Me.sleep_robot,System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3,System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6,System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        Me.alert_sakht.ResumeLayout(False)
        CType(Me.D_sakht,System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4,System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.Time_Building,System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Time_Resource,System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.kata.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        CType(Me.farm_D,System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2,System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer5,System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        CType(Me.vill_collections,System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.hiden_group.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer7,System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        CType(Me.alarm_pic,System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1,System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Stat00.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
