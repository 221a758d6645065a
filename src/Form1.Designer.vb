<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.S_N = New System.Windows.Forms.TextBox()
        Me.dont_save_reg_msg = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.reg_serv1_2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.version1 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.tozih_aval_app = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button154 = New System.Windows.Forms.Button()
        Me.Button149 = New System.Windows.Forms.Button()
        Me.Button148 = New System.Windows.Forms.Button()
        Me.Button143 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.PassWord = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.username_combo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Stop_check = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Addr0 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.message_sleep = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sleep_robot = New System.Windows.Forms.PictureBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.stop_sleep_c = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.alert_sakht = New System.Windows.Forms.GroupBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.row_sakht = New System.Windows.Forms.Label()
        Me.message_sakht = New System.Windows.Forms.Label()
        Me.Button142 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.D_sakht = New System.Windows.Forms.DataGridView()
        Me.a1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.Time_Building = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Time_Resource = New System.Windows.Forms.DataGridView()
        Me.Village_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.time_R = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newdid_r = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_r = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Button152 = New System.Windows.Forms.Button()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.task_number2 = New System.Windows.Forms.Label()
        Me.add_R_cancle = New System.Windows.Forms.CheckBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.Danger = New System.Windows.Forms.CheckBox()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.bikar_ch = New System.Windows.Forms.CheckBox()
        Me.esterahat_after = New System.Windows.Forms.CheckBox()
        Me.bikar_ta = New System.Windows.Forms.TextBox()
        Me.esterahat_cnt = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.bikar = New System.Windows.Forms.Label()
        Me.esterahat_max = New System.Windows.Forms.TextBox()
        Me.raghbari_rep = New System.Windows.Forms.CheckBox()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.ragbari = New System.Windows.Forms.TextBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.max_wait = New System.Windows.Forms.TextBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.newdid = New System.Windows.Forms.Label()
        Me.With_newDid = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Auto_jashn = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.add_number = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Wait_Time_For_Resource = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.add_task_to = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.add_task_from = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Wait_for_run_complate = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.fill_pass_if_found = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.End_reg = New System.Windows.Forms.Timer(Me.components)
        Me.fram_if = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.farm_t0 = New System.Windows.Forms.TextBox()
        Me.farm_t1 = New System.Windows.Forms.Label()
        Me.rep_farm = New System.Windows.Forms.CheckBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Logout_b_farm = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.gh3 = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.gh2 = New System.Windows.Forms.CheckBox()
        Me.gh1 = New System.Windows.Forms.CheckBox()
        Me.paaksazi = New System.Windows.Forms.CheckBox()
        Me.gh_cnt = New System.Windows.Forms.TextBox()
        Me.gh_cnt_iii = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button41 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.id_up = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.up_list = New System.Windows.Forms.ListBox()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Tozih_1 = New System.Windows.Forms.TextBox()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.tekrar_upup = New System.Windows.Forms.CheckBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.id_upup = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.list_upup = New System.Windows.Forms.ListBox()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.up_upup = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.V_ID = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ping_before_navigate = New System.Windows.Forms.CheckBox()
        Me.ANti_Bot_show = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.comment = New System.Windows.Forms.TextBox()
        Me.Romans1 = New System.Windows.Forms.CheckBox()
        Me.navigate_wait = New System.Windows.Forms.ComboBox()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.hero_vil_id = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Farm_row = New System.Windows.Forms.TextBox()
        Me.Task_lists = New System.Windows.Forms.CheckedListBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.web_komaki = New System.Windows.Forms.WebBrowser()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.OnLine = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.dont_save_refresh_timer = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Auto_Refresh_for_speedTra = New System.Windows.Forms.CheckBox()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button151 = New System.Windows.Forms.Button()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Task_numbers = New System.Windows.Forms.TextBox()
        Me.Stat_Code = New System.Windows.Forms.Label()
        Me.chandomin_task = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.dont_save_4_stop_check = New System.Windows.Forms.CheckBox()
        Me.dont_save_3_stop_time = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.c_day = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.c_hour = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.c_min = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.c_sec = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.katakata = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.lvl = New System.Windows.Forms.Label()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.kata = New System.Windows.Forms.GroupBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.Button147 = New System.Windows.Forms.Button()
        Me.B_1_4 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Complated_work = New System.Windows.Forms.ListBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Stat_tasks = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.V_Name = New System.Windows.Forms.TextBox()
        Me.WebBrowser7 = New System.Windows.Forms.WebBrowser()
        Me.Button162 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Farm_name = New System.Windows.Forms.TextBox()
        Me.Button138 = New System.Windows.Forms.Button()
        Me.Farm_ID = New System.Windows.Forms.TextBox()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.tozih_2 = New System.Windows.Forms.TextBox()
        Me.farm_D = New System.Windows.Forms.DataGridView()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.L0abe2222222222222 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.advan_az = New System.Windows.Forms.TextBox()
        Me.advan_ta = New System.Windows.Forms.TextBox()
        Me.Advan_start = New System.Windows.Forms.CheckBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.rep_collection = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.vill_collections = New System.Windows.Forms.DataGridView()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.up_8 = New System.Windows.Forms.TextBox()
        Me.up_7 = New System.Windows.Forms.TextBox()
        Me.up_6 = New System.Windows.Forms.TextBox()
        Me.up_5 = New System.Windows.Forms.TextBox()
        Me.up_4 = New System.Windows.Forms.TextBox()
        Me.up_3 = New System.Windows.Forms.TextBox()
        Me.up_2 = New System.Windows.Forms.TextBox()
        Me.up_1 = New System.Windows.Forms.TextBox()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.g8 = New System.Windows.Forms.TextBox()
        Me.g7 = New System.Windows.Forms.TextBox()
        Me.g6 = New System.Windows.Forms.TextBox()
        Me.g5 = New System.Windows.Forms.TextBox()
        Me.g4 = New System.Windows.Forms.TextBox()
        Me.g3 = New System.Windows.Forms.TextBox()
        Me.g2 = New System.Windows.Forms.TextBox()
        Me.g1 = New System.Windows.Forms.TextBox()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.max_res = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.hiden_group = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.web_k2 = New System.Windows.Forms.WebBrowser()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.Tribe = New System.Windows.Forms.TextBox()
        Me.msg_id = New System.Windows.Forms.TextBox()
        Me.Err_open = New System.Windows.Forms.TextBox()
        Me.Tekrari = New System.Windows.Forms.TextBox()
        Me.Last_captcha = New System.Windows.Forms.TextBox()
        Me.c_kkk = New System.Windows.Forms.TextBox()
        Me.LAST_ADDR = New System.Windows.Forms.TextBox()
        Me.chk_stop = New System.Windows.Forms.CheckBox()
        Me.O_P = New System.Windows.Forms.CheckBox()
        Me.First_captcha = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.ooopening = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Runing_ = New System.Windows.Forms.CheckBox()
        Me.T_Run = New System.Windows.Forms.CheckBox()
        Me.wo3 = New System.Windows.Forms.TextBox()
        Me.wo2 = New System.Windows.Forms.TextBox()
        Me.wo1 = New System.Windows.Forms.TextBox()
        Me.old_timer = New System.Windows.Forms.TextBox()
        Me.kkkk_tekrari = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.R_T = New System.Windows.Forms.TextBox()
        Me.error_open_log = New System.Windows.Forms.TextBox()
        Me.id_niro = New System.Windows.Forms.TextBox()
        Me.KKKK_code = New System.Windows.Forms.TextBox()
        Me.KKKK = New System.Windows.Forms.TextBox()
        Me.ooooopening_cnt = New System.Windows.Forms.TextBox()
        Me.Work_c = New System.Windows.Forms.TextBox()
        Me.Hash_user_ = New System.Windows.Forms.TextBox()
        Me.bikaaar = New System.Windows.Forms.TextBox()
        Me.Login_Stat = New System.Windows.Forms.TextBox()
        Me.Captcha_Code = New System.Windows.Forms.TextBox()
        Me.end_counter = New System.Windows.Forms.TextBox()
        Me.Logs = New System.Windows.Forms.TextBox()
        Me.Button161 = New System.Windows.Forms.Button()
        Me.dont_save2 = New System.Windows.Forms.TextBox()
        Me.dont_save1 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.dont_save_addr_alarm = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.alarm_pic = New System.Windows.Forms.PictureBox()
        Me.alert_snd_chk = New System.Windows.Forms.CheckBox()
        Me.Button160 = New System.Windows.Forms.Button()
        Me.alarm_refresh_count = New System.Windows.Forms.TextBox()
        Me.alarm_counter = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Auto_Alarm = New System.Windows.Forms.CheckBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Button153 = New System.Windows.Forms.Button()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Stat00 = New System.Windows.Forms.ToolStrip()
        Me.Stat = New System.Windows.Forms.ToolStripLabel()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timering = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.multi_saz = New System.Windows.Forms.Timer(Me.components)
        Me.insert_timer = New System.Windows.Forms.Timer(Me.components)
        Me.Stop_sleep = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage7.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.GroupBox13.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.message_sleep.SuspendLayout
        CType(Me.sleep_robot,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage2.SuspendLayout
        CType(Me.SplitContainer3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SplitContainer3.Panel1.SuspendLayout
        Me.SplitContainer3.Panel2.SuspendLayout
        Me.SplitContainer3.SuspendLayout
        Me.TabControl4.SuspendLayout
        Me.TabPage3.SuspendLayout
        CType(Me.SplitContainer6,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SplitContainer6.Panel1.SuspendLayout
        Me.SplitContainer6.Panel2.SuspendLayout
        Me.SplitContainer6.SuspendLayout
        Me.alert_sakht.SuspendLayout
        CType(Me.D_sakht,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel17.SuspendLayout
        CType(Me.SplitContainer4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SplitContainer4.Panel1.SuspendLayout
        Me.SplitContainer4.Panel2.SuspendLayout
        Me.SplitContainer4.SuspendLayout
        CType(Me.Time_Building,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Time_Resource,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox27.SuspendLayout
        Me.GroupBox18.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox8.SuspendLayout
        Me.Panel6.SuspendLayout
        Me.GroupBox10.SuspendLayout
        Me.GroupBox12.SuspendLayout
        Me.TabControl1.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.Panel10.SuspendLayout
        Me.GroupBox34.SuspendLayout
        Me.GroupBox33.SuspendLayout
        Me.GroupBox29.SuspendLayout
        Me.kata.SuspendLayout
        Me.TabPage8.SuspendLayout
        Me.GroupBox24.SuspendLayout
        Me.GroupBox25.SuspendLayout
        CType(Me.farm_D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SplitContainer2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SplitContainer2.Panel1.SuspendLayout
        Me.SplitContainer2.Panel2.SuspendLayout
        Me.SplitContainer2.SuspendLayout
        Me.Panel12.SuspendLayout
        CType(Me.SplitContainer5,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SplitContainer5.Panel1.SuspendLayout
        Me.SplitContainer5.SuspendLayout
        Me.TabControl2.SuspendLayout
        Me.TabPage11.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.TabPage12.SuspendLayout
        Me.Panel5.SuspendLayout
        Me.GroupBox20.SuspendLayout
        Me.Panel24.SuspendLayout
        CType(Me.vill_collections,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox19.SuspendLayout
        Me.GroupBox23.SuspendLayout
        Me.GroupBox17.SuspendLayout
        Me.GroupBox9.SuspendLayout
        Me.TabPage13.SuspendLayout
        Me.Panel8.SuspendLayout
        Me.TabPage23.SuspendLayout
        Me.hiden_group.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.TabPage17.SuspendLayout
        Me.Panel26.SuspendLayout
        CType(Me.SplitContainer7,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SplitContainer7.Panel1.SuspendLayout
        Me.SplitContainer7.Panel2.SuspendLayout
        Me.SplitContainer7.SuspendLayout
        Me.Panel27.SuspendLayout
        CType(Me.alarm_pic,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel28.SuspendLayout
        Me.GroupBox28.SuspendLayout
        CType(Me.SplitContainer1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SplitContainer1.Panel1.SuspendLayout
        Me.SplitContainer1.Panel2.SuspendLayout
        Me.SplitContainer1.SuspendLayout
        Me.Stat00.SuspendLayout
        Me.GroupBox16.SuspendLayout
        Me.SuspendLayout
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = true
        Me.TabPage7.BackColor = System.Drawing.Color.LightGray
        Me.TabPage7.Controls.Add(Me.RichTextBox4)
        Me.TabPage7.Controls.Add(Me.S_N)
        Me.TabPage7.Controls.Add(Me.dont_save_reg_msg)
        Me.TabPage7.Controls.Add(Me.Label161)
        Me.TabPage7.Controls.Add(Me.reg_serv1_2)
        Me.TabPage7.Controls.Add(Me.Label26)
        Me.TabPage7.Controls.Add(Me.StatusStrip2)
        Me.TabPage7.Controls.Add(Me.Panel2)
        Me.TabPage7.Controls.Add(Me.Label27)
        Me.TabPage7.ImeMode = System.Windows.Forms.ImeMode.AlphaFull
        Me.TabPage7.Location = New System.Drawing.Point(4, 67)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPage7.Size = New System.Drawing.Size(642, 449)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "ورود"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.LightPink
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Right
        Me.RichTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(362, 167)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = true
        Me.RichTextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RichTextBox4.Size = New System.Drawing.Size(277, 257)
        Me.RichTextBox4.TabIndex = 112
        Me.RichTextBox4.Text = resources.GetString("RichTextBox4.Text")
        '
        'S_N
        '
        Me.S_N.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.S_N.BackColor = System.Drawing.Color.Yellow
        Me.S_N.Cursor = System.Windows.Forms.Cursors.Hand
        Me.S_N.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.S_N.Location = New System.Drawing.Point(3, 342)
        Me.S_N.Multiline = true
        Me.S_N.Name = "S_N"
        Me.S_N.ReadOnly = true
        Me.S_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.S_N.Size = New System.Drawing.Size(351, 66)
        Me.S_N.TabIndex = 74
        Me.S_N.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.S_N, resources.GetString("S_N.ToolTip"))
        '
        'dont_save_reg_msg
        '
        Me.dont_save_reg_msg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dont_save_reg_msg.BackColor = System.Drawing.Color.DarkKhaki
        Me.dont_save_reg_msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.dont_save_reg_msg.ForeColor = System.Drawing.Color.Red
        Me.dont_save_reg_msg.Location = New System.Drawing.Point(3, 171)
        Me.dont_save_reg_msg.Multiline = true
        Me.dont_save_reg_msg.Name = "dont_save_reg_msg"
        Me.dont_save_reg_msg.ReadOnly = true
        Me.dont_save_reg_msg.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.dont_save_reg_msg.Size = New System.Drawing.Size(358, 138)
        Me.dont_save_reg_msg.TabIndex = 74
        Me.dont_save_reg_msg.Text = "Please Wait For Checking Registeration ..."
        Me.dont_save_reg_msg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label161
        '
        Me.Label161.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label161.AutoSize = true
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label161.Location = New System.Drawing.Point(6, 383)
        Me.Label161.Name = "Label161"
        Me.Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label161.Size = New System.Drawing.Size(13, 17)
        Me.Label161.TabIndex = 73
        Me.Label161.Text = "."
        '
        'reg_serv1_2
        '
        Me.reg_serv1_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.reg_serv1_2.AutoSize = true
        Me.reg_serv1_2.BackColor = System.Drawing.Color.LightGray
        Me.reg_serv1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.reg_serv1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.reg_serv1_2.Location = New System.Drawing.Point(194, 325)
        Me.reg_serv1_2.Name = "reg_serv1_2"
        Me.reg_serv1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.reg_serv1_2.Size = New System.Drawing.Size(36, 11)
        Me.reg_serv1_2.TabIndex = 73
        Me.reg_serv1_2.Text = "Server"
        '
        'Label26
        '
        Me.Label26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = true
        Me.Label26.BackColor = System.Drawing.Color.MediumOrchid
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 314)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(163, 26)
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "شماره سریال بات شما"
        Me.ToolTip1.SetToolTip(Me.Label26, "این سریال را درصورت اطمینان از صحت کارکرد بات"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"و ج"& _
                "هت فعالسازی با توجه به مدت زمانی که میخواهید"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"برای برنامه "& _
                "نویس ارسال ، تا فعالسازی بعد از پرداخل هزینه توسط شما"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"صورت گیرد"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10))
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Location = New System.Drawing.Point(3, 424)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusStrip2.Size = New System.Drawing.Size(636, 22)
        Me.StatusStrip2.TabIndex = 77
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = true
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Controls.Add(Me.GroupBox13)
        Me.Panel2.Controls.Add(Me.tozih_aval_app)
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Button154)
        Me.Panel2.Controls.Add(Me.Button149)
        Me.Panel2.Controls.Add(Me.Button148)
        Me.Panel2.Controls.Add(Me.Button143)
        Me.Panel2.Controls.Add(Me.Button93)
        Me.Panel2.Controls.Add(Me.Button54)
        Me.Panel2.Controls.Add(Me.Label163)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Button19)
        Me.Panel2.Controls.Add(Me.PassWord)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.username_combo)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Stop_check)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Addr0)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Label108)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel2.Size = New System.Drawing.Size(636, 164)
        Me.Panel2.TabIndex = 76
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.DimGray
        Me.GroupBox13.Controls.Add(Me.version1)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Location = New System.Drawing.Point(523, 0)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(147, 86)
        Me.GroupBox13.TabIndex = 114
        Me.GroupBox13.TabStop = false
        '
        'version1
        '
        Me.version1.AutoSize = true
        Me.version1.BackColor = System.Drawing.Color.Aqua
        Me.version1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.version1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.version1.Location = New System.Drawing.Point(6, 48)
        Me.version1.Name = "version1"
        Me.version1.Size = New System.Drawing.Size(22, 28)
        Me.version1.TabIndex = 76
        Me.version1.Text = "-"
        '
        'Label54
        '
        Me.Label54.AutoSize = true
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(133, 19)
        Me.Label54.TabIndex = 76
        Me.Label54.Text = "** Mini Version **"
        Me.ToolTip1.SetToolTip(Me.Label54, "+ اسپیدترا +")
        '
        'tozih_aval_app
        '
        Me.tozih_aval_app.Location = New System.Drawing.Point(737, 25)
        Me.tozih_aval_app.Name = "tozih_aval_app"
        Me.tozih_aval_app.Size = New System.Drawing.Size(77, 22)
        Me.tozih_aval_app.TabIndex = 113
        Me.tozih_aval_app.Text = resources.GetString("tozih_aval_app.Text")
        Me.tozih_aval_app.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tozih_aval_app.Visible = false
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = true
        Me.Label60.BackColor = System.Drawing.Color.Teal
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label60.Location = New System.Drawing.Point(4211, 37)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(94, 19)
        Me.Label60.TabIndex = 79
        Me.Label60.Text = "1401-03-10"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.gooood
        Me.PictureBox1.Location = New System.Drawing.Point(676, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(171, 119)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 96
        Me.PictureBox1.TabStop = false
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.LightGreen
        Me.Button154.Location = New System.Drawing.Point(332, 5)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(41, 24)
        Me.Button154.TabIndex = 84
        Me.Button154.Text = "Past"
        Me.ToolTip1.SetToolTip(Me.Button154, "لطفا آدرس سایت را کپی و در این قسمت"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Past"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"کنید "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button154.UseVisualStyleBackColor = false
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.CadetBlue
        Me.Button149.Location = New System.Drawing.Point(242, 97)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(130, 26)
        Me.Button149.TabIndex = 83
        Me.Button149.Text = "Load All Settings"
        Me.ToolTip1.SetToolTip(Me.Button149, "Load All Settings")
        Me.Button149.UseVisualStyleBackColor = false
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.IndianRed
        Me.Button148.Location = New System.Drawing.Point(85, 96)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(133, 26)
        Me.Button148.TabIndex = 82
        Me.Button148.Text = "Save All Setings"
        Me.ToolTip1.SetToolTip(Me.Button148, "Save All Setting")
        Me.Button148.UseVisualStyleBackColor = false
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.Yellow
        Me.Button143.Location = New System.Drawing.Point(442, 64)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(63, 22)
        Me.Button143.TabIndex = 81
        Me.Button143.Text = "Logout"
        Me.Button143.UseVisualStyleBackColor = false
        Me.Button143.Visible = false
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(691, 82)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(74, 23)
        Me.Button93.TabIndex = 77
        Me.Button93.Text = "Button93"
        Me.Button93.UseVisualStyleBackColor = true
        Me.Button93.Visible = false
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Button54.Location = New System.Drawing.Point(382, 96)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(288, 27)
        Me.Button54.TabIndex = 80
        Me.Button54.Text = "حداقل سیستم مورد نیاز"
        Me.ToolTip1.SetToolTip(Me.Button54, resources.GetString("Button54.ToolTip"))
        Me.Button54.UseVisualStyleBackColor = false
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Yellow
        Me.Label163.Location = New System.Drawing.Point(285, 7)
        Me.Label163.Name = "Label163"
        Me.Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label163.Size = New System.Drawing.Size(43, 19)
        Me.Label163.TabIndex = 65
        Me.Label163.Text = "راهنما"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(4, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Server :"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.MediumPurple
        Me.Button19.Location = New System.Drawing.Point(290, 38)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(82, 50)
        Me.Button19.TabIndex = 75
        Me.Button19.Text = "انتخاب"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"کاربران"
        Me.Button19.UseVisualStyleBackColor = false
        Me.Button19.Visible = false
        '
        'PassWord
        '
        Me.PassWord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.PassWord.Location = New System.Drawing.Point(79, 66)
        Me.PassWord.Name = "PassWord"
        Me.PassWord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9762)
        Me.PassWord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PassWord.Size = New System.Drawing.Size(169, 21)
        Me.PassWord.TabIndex = 4
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Button7.Location = New System.Drawing.Point(258, 67)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 21)
        Me.Button7.TabIndex = 74
        Me.Button7.Text = Global.Microsoft.VisualBasic.ChrW(9762)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button7.UseVisualStyleBackColor = false
        '
        'username_combo
        '
        Me.username_combo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.username_combo.Location = New System.Drawing.Point(79, 38)
        Me.username_combo.Name = "username_combo"
        Me.username_combo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.username_combo.Size = New System.Drawing.Size(199, 21)
        Me.username_combo.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(6, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "Password :"
        '
        'Stop_check
        '
        Me.Stop_check.AutoSize = true
        Me.Stop_check.Location = New System.Drawing.Point(800, 75)
        Me.Stop_check.Name = "Stop_check"
        Me.Stop_check.Size = New System.Drawing.Size(52, 17)
        Me.Stop_check.TabIndex = 73
        Me.Stop_check.Text = "Stop"
        Me.Stop_check.UseVisualStyleBackColor = true
        Me.Stop_check.Visible = false
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkViolet
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Button3.Location = New System.Drawing.Point(382, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(123, 56)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Login"
        Me.Button3.UseVisualStyleBackColor = false
        '
        'Addr0
        '
        Me.Addr0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Addr0.FormattingEnabled = true
        Me.Addr0.Items.AddRange(New Object() {"http://e.s.gamehost.example/", "https://ts1.traviana.ir/", "https://ts2.traviana.ir/", "https://ts1.tramian.ir/", "https://ts2.tramian.ir/", "https://ts3.tramian.ir/", "http://y1.gamehost.example/", "https://ts31.x3.international.trav"& _
        "ian.com/", "https://travianwars.ir/ts1/", "https://tx2.speedtra.com/", "https://ts3.traviani.ir/", "http://eternal.traspeed.com/", "https://ts1.travianvip.ir/"})
        Me.Addr0.Location = New System.Drawing.Point(79, 4)
        Me.Addr0.Name = "Addr0"
        Me.Addr0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Addr0.Size = New System.Drawing.Size(199, 24)
        Me.Addr0.TabIndex = 2
        Me.Addr0.Text = "http://y1.gamehost.example/"
        Me.ToolTip1.SetToolTip(Me.Addr0, resources.GetString("Addr0.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(4, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "User Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(383, 63)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 24)
        Me.Button4.TabIndex = 68
        Me.Button4.Text = "Stop"
        Me.Button4.UseVisualStyleBackColor = false
        '
        'Label108
        '
        Me.Label108.AutoSize = true
        Me.Label108.BackColor = System.Drawing.Color.Yellow
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Red
        Me.Label108.Location = New System.Drawing.Point(399, 17)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(66, 40)
        Me.Label108.TabIndex = 65
        Me.Label108.Text = "لطفا کمی"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"صبر کنید"
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 128)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(209, 20)
        Me.Label27.TabIndex = 73
        Me.Label27.Text = "Registeration Message  :"
        '
        'message_sleep
        '
        Me.message_sleep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.message_sleep.BackColor = System.Drawing.Color.FromArgb(CType(CType(245,Byte),Integer), CType(CType(31,Byte),Integer), CType(CType(36,Byte),Integer))
        Me.message_sleep.Controls.Add(Me.Label4)
        Me.message_sleep.Controls.Add(Me.sleep_robot)
        Me.message_sleep.Controls.Add(Me.Label90)
        Me.message_sleep.Controls.Add(Me.stop_sleep_c)
        Me.message_sleep.Controls.Add(Me.Label150)
        Me.message_sleep.Location = New System.Drawing.Point(-217, 54)
        Me.message_sleep.Name = "message_sleep"
        Me.message_sleep.Size = New System.Drawing.Size(166, 847)
        Me.message_sleep.TabIndex = 118
        Me.message_sleep.TabStop = false
        Me.message_sleep.Visible = false
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Thistle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(102, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "وضعیت برنامه :"
        '
        'sleep_robot
        '
        Me.sleep_robot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.sleep_robot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sleep_robot.Image = My.Resources.Resources.images
        Me.sleep_robot.Location = New System.Drawing.Point(35, 398)
        Me.sleep_robot.Name = "sleep_robot"
        Me.sleep_robot.Size = New System.Drawing.Size(116, 95)
        Me.sleep_robot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sleep_robot.TabIndex = 122
        Me.sleep_robot.TabStop = false
        Me.ToolTip1.SetToolTip(Me.sleep_robot, resources.GetString("sleep_robot.ToolTip"))
        '
        'Label90
        '
        Me.Label90.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label90.Location = New System.Drawing.Point(20, 505)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(141, 275)
        Me.Label90.TabIndex = 121
        Me.Label90.Text = "بعد از اتمام تایمر ، بصورت خودکار فعال می شود"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"لطفا منتظر بماند"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stop_sleep_c
        '
        Me.stop_sleep_c.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.stop_sleep_c.AutoSize = true
        Me.stop_sleep_c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stop_sleep_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.stop_sleep_c.Location = New System.Drawing.Point(72, 367)
        Me.stop_sleep_c.Name = "stop_sleep_c"
        Me.stop_sleep_c.Size = New System.Drawing.Size(43, 31)
        Me.stop_sleep_c.TabIndex = 121
        Me.stop_sleep_c.Text = "60"
        Me.stop_sleep_c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178,Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(-149, 92)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(309, 265)
        Me.Label150.TabIndex = 120
        Me.Label150.Text = "به جهت بهبود عملکرد بات در سرور بی"&Global.Microsoft.VisualBasic.ChrW(8204)&"پایان،"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"بات هر  چند  ساعت ، درصورتیکه درحال کار باشد" & _
            "  ، 60  ثانیه در حالت استراحت قرار  می"&Global.Microsoft.VisualBasic.ChrW(8204)&"گیرد"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Thistle
        Me.TabPage2.Controls.Add(Me.SplitContainer3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 67)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(582, 449)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "ساخت"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer3.Cursor = System.Windows.Forms.Cursors.Default
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents S_N As System.Windows.Forms.TextBox
    Friend WithEvents dont_save_reg_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents version1 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents tozih_aval_app As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button154 As System.Windows.Forms.Button
    Friend WithEvents Button149 As System.Windows.Forms.Button
    Friend WithEvents Button148 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents PassWord As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents username_combo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Stop_check As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Addr0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents a1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Button152 As System.Windows.Forms.Button
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents task_number2 As System.Windows.Forms.Label
    Friend WithEvents add_R_cancle As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents Danger As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents add_number As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents add_task_to As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents add_task_from As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents fill_pass_if_found As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents End_reg As System.Windows.Forms.Timer
    Friend WithEvents fram_if As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents farm_t0 As System.Windows.Forms.TextBox
    Friend WithEvents farm_t1 As System.Windows.Forms.Label
    Friend WithEvents rep_farm As System.Windows.Forms.CheckBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Logout_b_farm As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents gh3 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents gh2 As System.Windows.Forms.CheckBox
    Friend WithEvents gh1 As System.Windows.Forms.CheckBox
    Friend WithEvents paaksazi As System.Windows.Forms.CheckBox
    Friend WithEvents gh_cnt As System.Windows.Forms.TextBox
    Friend WithEvents gh_cnt_iii As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents id_up As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents up_list As System.Windows.Forms.ListBox
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents tekrar_upup As System.Windows.Forms.CheckBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents id_upup As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents list_upup As System.Windows.Forms.ListBox
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents up_upup As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents comment As System.Windows.Forms.TextBox
    Friend WithEvents Romans1 As System.Windows.Forms.CheckBox
    Friend WithEvents navigate_wait As System.Windows.Forms.ComboBox
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents hero_vil_id As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Farm_row As System.Windows.Forms.TextBox
    Friend WithEvents Task_lists As System.Windows.Forms.CheckedListBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents web_komaki As System.Windows.Forms.WebBrowser
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button151 As System.Windows.Forms.Button
    Friend WithEvents Task_numbers As System.Windows.Forms.TextBox
    Friend WithEvents Stat_Code As System.Windows.Forms.Label
    Friend WithEvents chandomin_task As System.Windows.Forms.Label
    Friend WithEvents katakata As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents lvl As System.Windows.Forms.Label
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents kata As System.Windows.Forms.GroupBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents B_1_4 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Complated_work As System.Windows.Forms.ListBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser7 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button162 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Farm_name As System.Windows.Forms.TextBox
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Farm_ID As System.Windows.Forms.TextBox
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents tozih_2 As System.Windows.Forms.TextBox
    Friend WithEvents farm_D As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents advan_az As System.Windows.Forms.TextBox
    Friend WithEvents advan_ta As System.Windows.Forms.TextBox
    Friend WithEvents Advan_start As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents rep_collection As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents vill_collections As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents up_8 As System.Windows.Forms.TextBox
    Friend WithEvents up_7 As System.Windows.Forms.TextBox
    Friend WithEvents up_6 As System.Windows.Forms.TextBox
    Friend WithEvents up_5 As System.Windows.Forms.TextBox
    Friend WithEvents up_4 As System.Windows.Forms.TextBox
    Friend WithEvents up_3 As System.Windows.Forms.TextBox
    Friend WithEvents up_2 As System.Windows.Forms.TextBox
    Friend WithEvents up_1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents g8 As System.Windows.Forms.TextBox
    Friend WithEvents g7 As System.Windows.Forms.TextBox
    Friend WithEvents g6 As System.Windows.Forms.TextBox
    Friend WithEvents g5 As System.Windows.Forms.TextBox
    Friend WithEvents g4 As System.Windows.Forms.TextBox
    Friend WithEvents g3 As System.Windows.Forms.TextBox
    Friend WithEvents g2 As System.Windows.Forms.TextBox
    Friend WithEvents g1 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents max_res As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents web_k2 As System.Windows.Forms.WebBrowser
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Err_open As System.Windows.Forms.TextBox
    Friend WithEvents Tekrari As System.Windows.Forms.TextBox
    Friend WithEvents Last_captcha As System.Windows.Forms.TextBox
    Friend WithEvents chk_stop As System.Windows.Forms.CheckBox
    Friend WithEvents O_P As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents ooopening As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents wo3 As System.Windows.Forms.TextBox
    Friend WithEvents wo2 As System.Windows.Forms.TextBox
    Friend WithEvents wo1 As System.Windows.Forms.TextBox
    Friend WithEvents old_timer As System.Windows.Forms.TextBox
    Friend WithEvents kkkk_tekrari As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents R_T As System.Windows.Forms.TextBox
    Friend WithEvents error_open_log As System.Windows.Forms.TextBox
    Friend WithEvents id_niro As System.Windows.Forms.TextBox
    Friend WithEvents KKKK_code As System.Windows.Forms.TextBox
    Friend WithEvents KKKK As System.Windows.Forms.TextBox
    Friend WithEvents ooooopening_cnt As System.Windows.Forms.TextBox
    Friend WithEvents Work_c As System.Windows.Forms.TextBox
    Friend WithEvents bikaaar As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents dont_save_addr_alarm As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents alarm_refresh_count As System.Windows.Forms.TextBox
    Friend WithEvents alarm_counter As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Auto_Alarm As System.Windows.Forms.CheckBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Button153 As System.Windows.Forms.Button
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents multi_saz As System.Windows.Forms.Timer
End Class
