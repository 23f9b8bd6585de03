Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AI = New System.Windows.Forms.CheckBox()
        Me.ALL_Village = New System.Windows.Forms.CheckBox()
        Me.ANBAR_EZAFI = New System.Windows.Forms.CheckBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Gold_up_Level = New System.Windows.Forms.TextBox()
        Me.Gold_up_Level_check = New System.Windows.Forms.CheckBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.Max_level_1 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Plan3_ID_Counter = New System.Windows.Forms.TextBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Up_Res_ta = New System.Windows.Forms.TextBox()
        Me.ch_send_majra = New System.Windows.Forms.CheckBox()
        Me.check_ordogah = New System.Windows.Forms.Label()
        Me.check_sakht = New System.Windows.Forms.CheckBox()
        Me.chk_ahangari = New System.Windows.Forms.CheckBox()
        Me.chk_dar_alfonon = New System.Windows.Forms.CheckBox()
        Me.dar_hale_kar = New System.Windows.Forms.CheckBox()
        Me.end_Counter_majara = New System.Windows.Forms.TextBox()
        Me.list_sat = New System.Windows.Forms.ListBox()
        Me.log_plan3__dont_save = New System.Windows.Forms.TextBox()
        Me.majara_taa_counter = New System.Windows.Forms.TextBox()
        Me.run_label = New System.Windows.Forms.Label()
        Me.sakht_az = New System.Windows.Forms.TextBox()
        Me.sakht_chandomi = New System.Windows.Forms.TextBox()
        Me.sakht_ta = New System.Windows.Forms.TextBox()
        Me.sakht_wait = New System.Windows.Forms.TextBox()
        Me.stat_sakht = New System.Windows.Forms.ToolStripStatusLabel()
        Me.up_res_all = New System.Windows.Forms.CheckBox()
        Me.waiting_majera1 = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ID_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Delay_in_PWait___dont_save = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.exit_counter = New System.Windows.Forms.Label()
        Me.exit_msg = New System.Windows.Forms.TextBox()
        Me.exit_timer = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.jashn_list = New System.Windows.Forms.CheckedListBox()
        Me.ahangari_check = New System.Windows.Forms.CheckBox()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Last_KK1 = New System.Windows.Forms.TextBox()
        Me.Last_KK_ALL = New System.Windows.Forms.TextBox()
        Me.TextBox8_dont_save = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.web2_cur_url = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.منوهایکمکیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.قهرمانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.منابعToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ساختمانهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ماجراجوئیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تنظیمتمبازیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.نمایشلاگوبToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.عمارتقهرمانToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.web2_Go_url = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.gharat_check = New System.Windows.Forms.CheckBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.del_stop = New System.Windows.Forms.Button()
        Me.del_start = New System.Windows.Forms.Button()
        Me.del_check = New System.Windows.Forms.CheckBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.del_az = New System.Windows.Forms.TextBox()
        Me.del_ta = New System.Windows.Forms.TextBox()
        Me.check_Update = New System.Windows.Forms.Button()
        Me.web2 = New System.Windows.Forms.WebBrowser()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        InitializeFirstThreePages()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.Button28)
        Me.TabPage1.Controls.Add(Me.Button29)
        Me.TabPage1.Controls.Add(Me.Button30)
        Me.TabPage1.Controls.Add(Me.Button31)
        Me.TabPage1.Controls.Add(Me.Button35)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.StatusStrip2)
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Me.check_sakht)
        Me.TabPage1.Controls.Add(Me.run_label)
        Me.TabPage1.Controls.Add(Me.sakht_az)
        Me.TabPage1.Controls.Add(Me.sakht_chandomi)
        Me.TabPage1.Controls.Add(Me.sakht_ta)
        Me.TabPage1.Controls.Add(Me.sakht_wait)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1276, 560)
        Me.TabPage1.Text = "TabPage1"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox5)
        Me.TabPage9.Controls.Add(Me.GroupBox21)
        Me.TabPage9.Controls.Add(Me.GroupBox17)
        Me.TabPage9.Controls.Add(Me.jashn_list)
        Me.TabPage9.Controls.Add(Me.Button62)
        Me.TabPage9.Controls.Add(Me.ahangari_check)
        Me.TabPage9.Controls.Add(Me.Button88)
        Me.TabPage9.Controls.Add(Me.Button2)
        Me.TabPage9.Controls.Add(Me.Last_KK1)
        Me.TabPage9.Controls.Add(Me.Last_KK_ALL)
        Me.TabPage9.Controls.Add(Me.TextBox17)
        Me.TabPage9.Controls.Add(Me.TextBox18)
        Me.TabPage9.Controls.Add(Me.Delay_in_PWait___dont_save)
        Me.TabPage9.Controls.Add(Me.exit_counter)
        Me.TabPage9.Controls.Add(Me.exit_msg)
        Me.TabPage9.Controls.Add(Me.Button20)
        Me.TabPage9.Controls.Add(Me.check_Update)
        Me.TabPage9.Controls.Add(Me.TextBox8_dont_save)
        Me.TabPage9.Controls.Add(Me.Panel7)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1276, 560)
        Me.TabPage9.Text = "TabPage9"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox5.Controls.Add(Me.gharat_check)
        '
        'gharat_check
        '
        Me.gharat_check.Location = New System.Drawing.Point(10, 18)
        Me.gharat_check.Name = "gharat_check"
        Me.gharat_check.Size = New System.Drawing.Size(180, 20)
        Me.gharat_check.Text = "غارت"
        '
        'GroupBox21
        '
        Me.GroupBox21.Location = New System.Drawing.Point(8, 54)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(200, 48)
        Me.GroupBox21.Controls.Add(Me.CheckBox39)
        Me.GroupBox21.Controls.Add(Me.Button75)
        '
        'CheckBox39
        '
        Me.CheckBox39.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(20, 20)
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(40, 16)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(150, 25)
        Me.Button75.Text = "شروع / توقف"
        '
        'GroupBox17
        '
        Me.GroupBox17.Location = New System.Drawing.Point(8, 106)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(200, 106)
        Me.GroupBox17.Controls.Add(Me.del_start)
        Me.GroupBox17.Controls.Add(Me.del_stop)
        Me.GroupBox17.Controls.Add(Me.del_check)
        Me.GroupBox17.Controls.Add(Me.Label67)
        Me.GroupBox17.Controls.Add(Me.del_az)
        Me.GroupBox17.Controls.Add(Me.Label68)
        Me.GroupBox17.Controls.Add(Me.del_ta)
        '
        'del_start
        '
        Me.del_start.Location = New System.Drawing.Point(10, 18)
        Me.del_start.Name = "del_start"
        Me.del_start.Size = New System.Drawing.Size(85, 25)
        Me.del_start.Text = "شروع"
        '
        'del_stop
        '
        Me.del_stop.Location = New System.Drawing.Point(105, 18)
        Me.del_stop.Name = "del_stop"
        Me.del_stop.Size = New System.Drawing.Size(85, 25)
        Me.del_stop.Text = "توقف"
        '
        'del_check
        '
        Me.del_check.Location = New System.Drawing.Point(10, 48)
        Me.del_check.Name = "del_check"
        Me.del_check.Size = New System.Drawing.Size(180, 20)
        Me.del_check.Text = "درحال کار"
        Me.del_check.Enabled = False
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(10, 78)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(30, 20)
        Me.Label67.Text = "از :"
        '
        'del_az
        '
        Me.del_az.Location = New System.Drawing.Point(40, 76)
        Me.del_az.Name = "del_az"
        Me.del_az.Size = New System.Drawing.Size(50, 20)
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(100, 78)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(30, 20)
        Me.Label68.Text = "تا :"
        '
        'del_ta
        '
        Me.del_ta.Location = New System.Drawing.Point(130, 76)
        Me.del_ta.Name = "del_ta"
        Me.del_ta.Size = New System.Drawing.Size(50, 20)
        '
        'jashn_list
        '
        Me.jashn_list.Location = New System.Drawing.Point(8, 218)
        Me.jashn_list.Name = "jashn_list"
        Me.jashn_list.Size = New System.Drawing.Size(200, 94)
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(8, 314)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(200, 25)
        Me.Button62.Text = "انتخاب همه"
        '
        'ahangari_check
        '
        Me.ahangari_check.Location = New System.Drawing.Point(8, 347)
        Me.ahangari_check.Name = "ahangari_check"
        Me.ahangari_check.Size = New System.Drawing.Size(95, 20)
        Me.ahangari_check.Text = "آهنگری"
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(108, 344)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(100, 25)
        Me.Button88.Text = "شروع / توقف"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 374)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 25)
        '
        'Last_KK1
        '
        Me.Last_KK1.Location = New System.Drawing.Point(8, 404)
        Me.Last_KK1.Name = "Last_KK1"
        Me.Last_KK1.Size = New System.Drawing.Size(97, 20)
        '
        'Last_KK_ALL
        '
        Me.Last_KK_ALL.Location = New System.Drawing.Point(111, 404)
        Me.Last_KK_ALL.Name = "Last_KK_ALL"
        Me.Last_KK_ALL.Size = New System.Drawing.Size(97, 20)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(8, 430)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(97, 20)
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(111, 430)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(97, 20)
        '
        'Delay_in_PWait___dont_save
        '
        Me.Delay_in_PWait___dont_save.Location = New System.Drawing.Point(8, 456)
        Me.Delay_in_PWait___dont_save.Name = "Delay_in_PWait___dont_save"
        Me.Delay_in_PWait___dont_save.Size = New System.Drawing.Size(97, 20)
        '
        'exit_counter
        '
        Me.exit_counter.Location = New System.Drawing.Point(8, 484)
        Me.exit_counter.Name = "exit_counter"
        Me.exit_counter.Size = New System.Drawing.Size(40, 20)
        '
        'exit_msg
        '
        Me.exit_msg.Location = New System.Drawing.Point(52, 482)
        Me.exit_msg.Name = "exit_msg"
        Me.exit_msg.Size = New System.Drawing.Size(156, 20)
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(8, 508)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(97, 25)
        Me.Button20.Text = "لغو خروج"
        '
        'check_Update
        '
        Me.check_Update.Location = New System.Drawing.Point(111, 508)
        Me.check_Update.Name = "check_Update"
        Me.check_Update.Size = New System.Drawing.Size(97, 25)
        Me.check_Update.Text = "بررسی نسخه جدید"
        '
        'TextBox8_dont_save
        '
        Me.TextBox8_dont_save.Location = New System.Drawing.Point(216, 6)
        Me.TextBox8_dont_save.Name = "TextBox8_dont_save"
        Me.TextBox8_dont_save.Size = New System.Drawing.Size(250, 544)
        Me.TextBox8_dont_save.Multiline = True
        Me.TextBox8_dont_save.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox8_dont_save.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.web2)
        Me.Panel7.Controls.Add(Me.MenuStrip2)
        Me.Panel7.Controls.Add(Me.Label66)
        Me.Panel7.Controls.Add(Me.web2_cur_url)
        Me.Panel7.Controls.Add(Me.Button89)
        Me.Panel7.Controls.Add(Me.web2_Go_url)
        Me.Panel7.Controls.Add(Me.Button90)
        Me.Panel7.Controls.Add(Me.Button91)
        Me.Panel7.Location = New System.Drawing.Point(474, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(0, 60, 0, 0)
        Me.Panel7.Size = New System.Drawing.Size(796, 548)
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.منوهایکمکیToolStripMenuItem, Me.ID_1})
        Me.MenuStrip2.Name = "MenuStrip2"
        '
        'منوهایکمکیToolStripMenuItem
        '
        Me.منوهایکمکیToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.قهرمانToolStripMenuItem, Me.منابعToolStripMenuItem, Me.ساختمانهاToolStripMenuItem, Me.ماجراجوئیToolStripMenuItem, Me.تنظیمتمبازیToolStripMenuItem, Me.نمایشلاگوبToolStripMenuItem, Me.عمارتقهرمانToolStripMenuItem})
        Me.منوهایکمکیToolStripMenuItem.Name = "منوهایکمکیToolStripMenuItem"
        Me.منوهایکمکیToolStripMenuItem.Text = "منوهای کمکی"
        '
        'قهرمانToolStripMenuItem
        '
        Me.قهرمانToolStripMenuItem.Name = "قهرمانToolStripMenuItem"
        Me.قهرمانToolStripMenuItem.Text = "قهرمان"
        '
        'منابعToolStripMenuItem
        '
        Me.منابعToolStripMenuItem.Name = "منابعToolStripMenuItem"
        Me.منابعToolStripMenuItem.Text = "منابع"
        '
        'ساختمانهاToolStripMenuItem
        '
        Me.ساختمانهاToolStripMenuItem.Name = "ساختمانهاToolStripMenuItem"
        Me.ساختمانهاToolStripMenuItem.Text = "ساختمانها"
        '
        'ماجراجوئیToolStripMenuItem
        '
        Me.ماجراجوئیToolStripMenuItem.Name = "ماجراجوئیToolStripMenuItem"
        Me.ماجراجوئیToolStripMenuItem.Text = "ماجراجوئی"
        '
        'تنظیمتمبازیToolStripMenuItem
        '
        Me.تنظیمتمبازیToolStripMenuItem.Name = "تنظیمتمبازیToolStripMenuItem"
        Me.تنظیمتمبازیToolStripMenuItem.Text = "تنظیمات بازی"
        '
        'نمایشلاگوبToolStripMenuItem
        '
        Me.نمایشلاگوبToolStripMenuItem.Name = "نمایشلاگوبToolStripMenuItem"
        Me.نمایشلاگوبToolStripMenuItem.Text = "نمایش لاگ وب"
        '
        'عمارتقهرمانToolStripMenuItem
        '
        Me.عمارتقهرمانToolStripMenuItem.Name = "عمارتقهرمانToolStripMenuItem"
        Me.عمارتقهرمانToolStripMenuItem.Text = "عمارت قهرمان"
        '
        'ID_1
        '
        Me.ID_1.Name = "ID_1"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(6, 8)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(50, 20)
        Me.Label66.Text = "آدرس :"
        '
        'web2_cur_url
        '
        Me.web2_cur_url.Location = New System.Drawing.Point(60, 6)
        Me.web2_cur_url.Name = "web2_cur_url"
        Me.web2_cur_url.Size = New System.Drawing.Size(600, 20)
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(666, 4)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(120, 25)
        Me.Button89.Text = "آدرس فعلی"
        '
        'web2_Go_url
        '
        Me.web2_Go_url.Location = New System.Drawing.Point(60, 34)
        Me.web2_Go_url.Name = "web2_Go_url"
        Me.web2_Go_url.Size = New System.Drawing.Size(510, 20)
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(576, 32)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(100, 25)
        Me.Button90.Text = "برو"
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(686, 32)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(100, 25)
        Me.Button91.Text = "بازگشت"
        '
        'web2
        '
        Me.web2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.web2.Name = "web2"
        '
        'ALL_Village
        '
        Me.ALL_Village.Name = "ALL_Village"
        '
        'Button63
        '
        Me.Button63.Name = "Button63"
        '
        'Button67
        '
        Me.Button67.Name = "Button67"
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        '
        'CheckBox18
        '
        Me.CheckBox18.Name = "CheckBox18"
        '
        'CheckBox19
        '
        Me.CheckBox19.Name = "CheckBox19"
        '
        'CheckBox20
        '
        Me.CheckBox20.Name = "CheckBox20"
        '
        'CheckBox21
        '
        Me.CheckBox21.Name = "CheckBox21"
        '
        'CheckBox22
        '
        Me.CheckBox22.Name = "CheckBox22"
        '
        'CheckBox23
        '
        Me.CheckBox23.Name = "CheckBox23"
        '
        'CheckBox24
        '
        Me.CheckBox24.Name = "CheckBox24"
        '
        'CheckBox25
        '
        Me.CheckBox25.Name = "CheckBox25"
        '
        'CheckBox26
        '
        Me.CheckBox26.Name = "CheckBox26"
        '
        'CheckBox27
        '
        Me.CheckBox27.Name = "CheckBox27"
        '
        'CheckBox28
        '
        Me.CheckBox28.Name = "CheckBox28"
        '
        'CheckBox29
        '
        Me.CheckBox29.Name = "CheckBox29"
        '
        'CheckBox30
        '
        Me.CheckBox30.Name = "CheckBox30"
        '
        'CheckBox31
        '
        Me.CheckBox31.Name = "CheckBox31"
        '
        'CheckBox32
        '
        Me.CheckBox32.Name = "CheckBox32"
        '
        'CheckBox33
        '
        Me.CheckBox33.Name = "CheckBox33"
        '
        'CheckBox34
        '
        Me.CheckBox34.Name = "CheckBox34"
        '
        'CheckBox35
        '
        Me.CheckBox35.Name = "CheckBox35"
        '
        'CheckBox36
        '
        Me.CheckBox36.Name = "CheckBox36"
        '
        'CheckBox37
        '
        Me.CheckBox37.Name = "CheckBox37"
        '
        'CheckBox38
        '
        Me.CheckBox38.Name = "CheckBox38"
        '
        'Gold_up_Level
        '
        Me.Gold_up_Level.Name = "Gold_up_Level"
        '
        'GroupBox19
        '
        Me.GroupBox19.Name = "GroupBox19"
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        '
        'ListBox5
        '
        Me.ListBox5.Name = "ListBox5"
        '
        'Panel2
        '
        Me.Panel2.Name = "Panel2"
        '
        'Plan3_ID_Counter
        '
        Me.Plan3_ID_Counter.Name = "Plan3_ID_Counter"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        '
        'Up_Res_ta
        '
        Me.Up_Res_ta.Name = "Up_Res_ta"
        '
        'ch_send_majra
        '
        Me.ch_send_majra.Name = "ch_send_majra"
        '
        'end_Counter_majara
        '
        Me.end_Counter_majara.Name = "end_Counter_majara"
        '
        'list_sat
        '
        Me.list_sat.Name = "list_sat"
        '
        'up_res_all
        '
        Me.up_res_all.Name = "up_res_all"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1284, 586)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFirstThreePages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button31.TabIndex = 42
        Me.Button31.Text = "همه ارتقاء یابد"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Gainsboro
        Me.Button30.ForeColor = System.Drawing.Color.Black
        Me.Button30.Location = New System.Drawing.Point(8, 67)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(130, 22)
        Me.Button30.TabIndex = 42
        Me.Button30.Text = "ساختمانهای 21 تا 38"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Gainsboro
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(8, 42)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(130, 22)
        Me.Button29.TabIndex = 42
        Me.Button29.Text = "ساختمانهای 19 تا 20"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Gainsboro
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Location = New System.Drawing.Point(8, 17)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(130, 21)
        Me.Button28.TabIndex = 42
        Me.Button28.Text = " منابع 1 تا 18 "
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Yellow
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(513, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 24)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "☻♥☺"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(6, 10)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox14.Size = New System.Drawing.Size(318, 181)
        Me.TextBox14.TabIndex = 37
        Me.TextBox14.Text = resources.GetString("TextBox14.Text")
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sakht_chandomi
        '
        Me.sakht_chandomi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sakht_chandomi.Enabled = False
        Me.sakht_chandomi.Location = New System.Drawing.Point(498, 145)
        Me.sakht_chandomi.Name = "sakht_chandomi"
        Me.sakht_chandomi.Size = New System.Drawing.Size(45, 20)
        Me.sakht_chandomi.TabIndex = 5
        Me.sakht_chandomi.Text = "1"
        Me.sakht_chandomi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sakht_wait
        '
        Me.sakht_wait.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sakht_wait.Location = New System.Drawing.Point(531, 80)
        Me.sakht_wait.Name = "sakht_wait"
        Me.sakht_wait.Size = New System.Drawing.Size(31, 20)
        Me.sakht_wait.TabIndex = 3
        Me.sakht_wait.Text = "3"
        Me.sakht_wait.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sakht_ta
        '
        Me.sakht_ta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sakht_ta.Location = New System.Drawing.Point(596, 59)
        Me.sakht_ta.Name = "sakht_ta"
        Me.sakht_ta.Size = New System.Drawing.Size(45, 20)
        Me.sakht_ta.TabIndex = 2
        Me.sakht_ta.Text = "18"
        Me.sakht_ta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sakht_az
        '
        Me.sakht_az.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sakht_az.Location = New System.Drawing.Point(596, 25)
        Me.sakht_az.Name = "sakht_az"
        Me.sakht_az.Size = New System.Drawing.Size(45, 20)
        Me.sakht_az.TabIndex = 1
        Me.sakht_az.Text = "1"
        Me.sakht_az.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'check_sakht
        '
        Me.check_sakht.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.check_sakht.AutoSize = True
        Me.check_sakht.BackColor = System.Drawing.Color.HotPink
        Me.check_sakht.Enabled = False
        Me.check_sakht.Location = New System.Drawing.Point(492, 27)
        Me.check_sakht.Name = "check_sakht"
        Me.check_sakht.Size = New System.Drawing.Size(98, 17)
        Me.check_sakht.TabIndex = 3
        Me.check_sakht.Text = "تکرار این قسمت"
        Me.check_sakht.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(564, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "تاخیر برای بررسی مجدد "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(556, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(139, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "درحال کار روی خانه شماره :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(662, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "تا :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(662, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "از  :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.ForestGreen
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button6.Location = New System.Drawing.Point(488, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(196, 38)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "شروع ساخت محدوده"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.BurlyWood
        Me.GroupBox6.Controls.Add(Me.check_ordogah)
        Me.GroupBox6.Controls.Add(Me.waiting_majera1)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.dar_hale_kar)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.majara_taa_counter)
        Me.GroupBox6.Controls.Add(Me.TextBox16)
        Me.GroupBox6.Controls.Add(Me.CheckBox7)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Button8)
        Me.GroupBox6.Location = New System.Drawing.Point(106, 311)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(609, 154)
        Me.GroupBox6.TabIndex = 48
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "با تیک زدن موارد زیر ، درکنار سایر کارها انجام می شوند"
        '
        'check_ordogah
        '
        Me.check_ordogah.AutoSize = True
        Me.check_ordogah.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.check_ordogah.Location = New System.Drawing.Point(6, 15)
        Me.check_ordogah.Name = "check_ordogah"
        Me.check_ordogah.Size = New System.Drawing.Size(17, 17)
        Me.check_ordogah.TabIndex = 52
        Me.check_ordogah.Text = "0"
        '
        'waiting_majera1
        '
        Me.waiting_majera1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.waiting_majera1.Enabled = False
        Me.waiting_majera1.Location = New System.Drawing.Point(156, 25)
        Me.waiting_majera1.Name = "waiting_majera1"
        Me.waiting_majera1.Size = New System.Drawing.Size(30, 20)
        Me.waiting_majera1.TabIndex = 51
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.SaddleBrown
        Me.GroupBox8.Controls.Add(Me.Button47)
        Me.GroupBox8.Controls.Add(Me.Button46)
        Me.GroupBox8.Controls.Add(Me.Button45)
        Me.GroupBox8.Controls.Add(Me.Button44)
        Me.GroupBox8.Location = New System.Drawing.Point(235, 15)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(166, 36)
        Me.GroupBox8.TabIndex = 50
        Me.GroupBox8.TabStop = False
        '
        'Button47
        '
        Me.Button47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button47.AutoSize = True
        Me.Button47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button47.BackColor = System.Drawing.Color.OrangeRed
        Me.Button47.Location = New System.Drawing.Point(126, 8)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(35, 23)
        Me.Button47.TabIndex = 52
        Me.Button47.Text = "300"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button46.AutoSize = True
        Me.Button46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button46.BackColor = System.Drawing.Color.Green
        Me.Button46.Location = New System.Drawing.Point(82, 8)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(35, 23)
        Me.Button46.TabIndex = 51
        Me.Button46.Text = "200"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button45.AutoSize = True
        Me.Button45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button45.BackColor = System.Drawing.Color.OliveDrab
        Me.Button45.Location = New System.Drawing.Point(41, 8)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(35, 23)
        Me.Button45.TabIndex = 50
        Me.Button45.Text = "100"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button44.AutoSize = True
        Me.Button44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button44.BackColor = System.Drawing.Color.Lime
        Me.Button44.Location = New System.Drawing.Point(6, 8)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(29, 23)
        Me.Button44.TabIndex = 49
        Me.Button44.Text = "20"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'dar_hale_kar
        '
        Me.dar_hale_kar.AutoSize = True
        Me.dar_hale_kar.Location = New System.Drawing.Point(444, 42)
        Me.dar_hale_kar.Name = "dar_hale_kar"
        Me.dar_hale_kar.Size = New System.Drawing.Size(151, 17)
        Me.dar_hale_kar.TabIndex = 47
        Me.dar_hale_kar.Text = "درحال کار - لطفا دست نزنید"
        Me.dar_hale_kar.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupBox7.Controls.Add(Me.CheckBox9)
        Me.GroupBox7.Controls.Add(Me.CheckBox8)
        Me.GroupBox7.Controls.Add(Me.CheckBox6)
        Me.GroupBox7.Location = New System.Drawing.Point(193, 60)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(409, 66)
        Me.GroupBox7.TabIndex = 46
        Me.GroupBox7.TabStop = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(32, 38)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(187, 17)
        Me.CheckBox9.TabIndex = 44
        Me.CheckBox9.Text = "ارتقاء نیروها در اسلحه سازی"
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(228, 38)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(174, 17)
        Me.CheckBox8.TabIndex = 45
        Me.CheckBox8.Text = "ارتقاء نیروها در زره سازی"
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.CheckBox8.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.Color.YellowGreen
        Me.CheckBox6.Location = New System.Drawing.Point(223, 14)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(179, 17)
        Me.CheckBox6.TabIndex = 42
        Me.CheckBox6.Text = "ارتقاء خودکار نیروها در آهنگری "
        Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'majara_taa_counter
        '
        Me.majara_taa_counter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.majara_taa_counter.Location = New System.Drawing.Point(190, 25)
        Me.majara_taa_counter.Name = "majara_taa_counter"
        Me.majara_taa_counter.Size = New System.Drawing.Size(37, 20)
        Me.majara_taa_counter.TabIndex = 43
        Me.majara_taa_counter.Text = "20"
        Me.majara_taa_counter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox16.Location = New System.Drawing.Point(116, 25)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(38, 20)
        Me.TextBox16.TabIndex = 43
        Me.TextBox16.Text = "0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox7
        '
        Me.CheckBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.BackColor = System.Drawing.Color.YellowGreen
        Me.CheckBox7.Location = New System.Drawing.Point(437, 19)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(157, 17)
        Me.CheckBox7.TabIndex = 42
        Me.CheckBox7.Text = "ارسال خودکار به ماجراجوئی"
        Me.CheckBox7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(17, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 27)
        Me.Label56.TabIndex = 52
        Me.Label56.Text = "تعداد ماجراجوئی انجام شده"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(15, 66)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(155, 31)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "پیدا کردن جای خالی"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Lime
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button35.Location = New System.Drawing.Point(8, 3)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(267, 36)
        Me.Button35.TabIndex = 47
        Me.Button35.Text = "بقیه را متوقف و این مورد را شروع کن"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"ارتقاء محدوده ای", "ساخت هوشمند منابع", "پلن ویژه"})
        Me.ComboBox1.Location = New System.Drawing.Point(295, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(218, 32)
        Me.ComboBox1.TabIndex = 46
        Me.ComboBox1.Text = "ارتقاء محدوده ای"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Olive
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label39.Location = New System.Drawing.Point(521, 13)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(186, 20)
        Me.Label39.TabIndex = 45
        Me.Label39.Text = "لطفا یک مورد را انتخاب کنید:"
        '
        'run_label
        '
        Me.run_label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.run_label.AutoSize = True
        Me.run_label.BackColor = System.Drawing.Color.DarkCyan
        Me.run_label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.run_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.run_label.Location = New System.Drawing.Point(103, 280)
        Me.run_label.Name = "run_label"
        Me.run_label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.run_label.Size = New System.Drawing.Size(19, 24)
        Me.run_label.TabIndex = 44
        Me.run_label.Text = "-"
        Me.run_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(618, 286)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(85, 13)
        Me.Label38.TabIndex = 43
        Me.Label38.Text = "درحال اجرای کار"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Red
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button24.Location = New System.Drawing.Point(8, 45)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(114, 36)
        Me.Button24.TabIndex = 39
        Me.Button24.Text = "توقف همه"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stat_sakht})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 538)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(1276, 22)
        Me.StatusStrip2.TabIndex = 4
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'stat_sakht
        '
        Me.stat_sakht.Name = "stat_sakht"
        Me.stat_sakht.Size = New System.Drawing.Size(82, 17)
        Me.stat_sakht.Text = "---------------"
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(144, 44)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 13)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "براساس میلی ثانیه"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.Visible = False
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(305, 44)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(103, 13)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "وقفه بعد از ساخت ها"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Olive
        Me.GroupBox3.Controls.Add(Me.Button34)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.Button39)
        Me.GroupBox3.Controls.Add(Me.ANBAR_EZAFI)
        Me.GroupBox3.Controls.Add(Me.chk_ahangari)
        Me.GroupBox3.Controls.Add(Me.Button37)
        Me.GroupBox3.Controls.Add(Me.chk_dar_alfonon)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Max_level_1)
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Location = New System.Drawing.Point(270, 87)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox3.Size = New System.Drawing.Size(440, 185)
        Me.GroupBox3.TabIndex = 41
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "3-  پلن ویژه "
        Me.GroupBox3.Visible = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.ForestGreen
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button34.Location = New System.Drawing.Point(325, 16)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(108, 44)
        Me.Button34.TabIndex = 0
        Me.Button34.Text = "خودش بسازه"
        Me.Button34.UseVisualStyleBackColor = False
        Me.Button34.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.Color.HotPink
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(331, 66)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(98, 17)
        Me.CheckBox5.TabIndex = 3
        Me.CheckBox5.Text = "تکرار این قسمت"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(169, 161)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(135, 21)
        Me.Button39.TabIndex = 11
        Me.Button39.Text = "انبار بسازه و لول 20 بشه"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'ANBAR_EZAFI
        '
        Me.ANBAR_EZAFI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ANBAR_EZAFI.AutoSize = True
        Me.ANBAR_EZAFI.BackColor = System.Drawing.Color.YellowGreen
        Me.ANBAR_EZAFI.Location = New System.Drawing.Point(169, 139)
        Me.ANBAR_EZAFI.Name = "ANBAR_EZAFI"
        Me.ANBAR_EZAFI.Size = New System.Drawing.Size(136, 17)
        Me.ANBAR_EZAFI.TabIndex = 10
        Me.ANBAR_EZAFI.Text = "انبارهای اضافی  نسازه"
        Me.ANBAR_EZAFI.UseVisualStyleBackColor = False
        '
        'chk_ahangari
        '
        Me.chk_ahangari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk_ahangari.AutoSize = True
        Me.chk_ahangari.BackColor = System.Drawing.Color.YellowGreen
        Me.chk_ahangari.Location = New System.Drawing.Point(337, 159)
        Me.chk_ahangari.Name = "chk_ahangari"
        Me.chk_ahangari.Size = New System.Drawing.Size(94, 17)
        Me.chk_ahangari.TabIndex = 10
        Me.chk_ahangari.Text = "آهنگری نسازه"
        Me.chk_ahangari.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.SandyBrown
        Me.Button37.Location = New System.Drawing.Point(10, 133)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(124, 36)
        Me.Button37.TabIndex = 9
        Me.Button37.Text = "چه زمانی این گزینه ها" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " تیک زده  شود "
        Me.Button37.UseVisualStyleBackColor = False
        '
        'chk_dar_alfonon
        '
        Me.chk_dar_alfonon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk_dar_alfonon.AutoSize = True
        Me.chk_dar_alfonon.BackColor = System.Drawing.Color.YellowGreen
        Me.chk_dar_alfonon.Location = New System.Drawing.Point(328, 138)
        Me.chk_dar_alfonon.Name = "chk_dar_alfonon"
        Me.chk_dar_alfonon.Size = New System.Drawing.Size(103, 17)
        Me.chk_dar_alfonon.TabIndex = 8
        Me.chk_dar_alfonon.Text = "دارالفنون را نساز"
        Me.chk_dar_alfonon.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(368, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 26)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "بهتر است عدد" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " را 5  بزارید"
        '
        'Max_level_1
        '
        Me.Max_level_1.Location = New System.Drawing.Point(311, 99)
        Me.Max_level_1.Name = "Max_level_1"
        Me.Max_level_1.Size = New System.Drawing.Size(38, 20)
        Me.Max_level_1.TabIndex = 6
        Me.Max_level_1.Text = "5"
        Me.Max_level_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(108, 16)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox13.Size = New System.Drawing.Size(197, 111)
        Me.TextBox13.TabIndex = 5
        Me.TextBox13.Text = "حداکثر لول" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " سربازخانه و " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "دارالفنون و" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "اصطبل و " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " آهنگری" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.SpringGreen
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.Button26)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Location = New System.Drawing.Point(270, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 184)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2-    ساخت هوشمند منابع"
        Me.GroupBox2.Visible = False
        '
        'CheckBox11
        '
        Me.CheckBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.BackColor = System.Drawing.Color.Gold
        Me.CheckBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(159, 142)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(261, 21)
        Me.CheckBox11.TabIndex = 6
        Me.CheckBox11.Text = "اگر دو ساخت در صف داشت - گلد آپ کند"
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.BackColor = System.Drawing.Color.ForestGreen
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button26.Location = New System.Drawing.Point(199, 19)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(224, 33)
        Me.Button26.TabIndex = 0
        Me.Button26.Text = "شروع ساخت هوشمند منابع"
        Me.Button26.UseVisualStyleBackColor = False
        Me.Button26.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(252, 81)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(45, 20)
        Me.TextBox11.TabIndex = 5
        Me.TextBox11.Text = "1"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(303, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "درحال کار روی ساخت :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.Location = New System.Drawing.Point(252, 107)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(45, 20)
        Me.TextBox12.TabIndex = 5
        Me.TextBox12.Text = "2"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(303, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "تاخیر برای بررسی مجدد "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox4
        '
        Me.CheckBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.HotPink
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(324, 58)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(98, 17)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "تکرار این قسمت"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox2)
        Me.TabPage6.Controls.Add(Me.Panel3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1276, 560)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "----"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Plum
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(1276, 76)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Panel3.Controls.Add(Me.Button36)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.TextBox15)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.Button23)
        Me.Panel3.Controls.Add(Me.Button22)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1276, 560)
        Me.Panel3.TabIndex = 0
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Teal
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button36.Location = New System.Drawing.Point(677, 219)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(255, 38)
        Me.Button36.TabIndex = 8
        Me.Button36.Text = "تنظیم زمان ساخت آهنگری"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(667, 156)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(258, 26)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "بعد از این مقدار ثانیه و بعد از ساخته شدن آهنگری" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ضمنا مد نظر داشته باشید که آهنگری به سطح آخر برسد" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(769, 185)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(59, 29)
        Me.TextBox15.TabIndex = 6
        Me.TextBox15.Text = "30"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(0, 517)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(1276, 43)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "--"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(471, 263)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(166, 24)
        Me.CheckBox3.TabIndex = 5
        Me.CheckBox3.Text = "ماجراجوئی هم چک شود"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(677, 128)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "درحال کار"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button23.Location = New System.Drawing.Point(677, 87)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(106, 35)
        Me.Button23.TabIndex = 3
        Me.Button23.Text = "توقف"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Green
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button22.Location = New System.Drawing.Point(8, 82)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(629, 175)
        Me.Button22.TabIndex = 2
        Me.Button22.Text = "شروع ارتقاء فقط آهنگری" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "این دکمه را زمانی بزنید که آهنگر" & _
            "ی ساخته شده و فقط میخواهید  " & _
            "ارتقاء نیروها در آهنگری انجام شود" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ضمنا باید" & _
            " آهنگری سطح آخر باشد و همزمان با کارهای دیگر نمی توان انجام داد"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage2.Controls.Add(Me.SplitContainer2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1276, 560)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "پلن ویژه 3 "
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.MediumAquamarine
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label65)
        Me.SplitContainer2.Panel1.Controls.Add(Me.log_plan3__dont_save)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox20)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox14)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox19)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ListBox5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ch_send_majra)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.end_Counter_majara)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer2.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Panel2.Enabled = False
        Me.SplitContainer2.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer2.Size = New System.Drawing.Size(1270, 554)
        Me.SplitContainer2.SplitterDistance = 374
        Me.SplitContainer2.SplitterIncrement = 10
        Me.SplitContainer2.SplitterWidth = 15
        Me.SplitContainer2.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label65.Location = New System.Drawing.Point(1226, 6)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(19, 11)
        Me.Label65.TabIndex = 67
        Me.Label65.Text = "Log"
        '
        'log_plan3__dont_save
        '
        Me.log_plan3__dont_save.Location = New System.Drawing.Point(898, 29)
        Me.log_plan3__dont_save.Multiline = True
        Me.log_plan3__dont_save.Name = "log_plan3__dont_save"
        Me.log_plan3__dont_save.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.log_plan3__dont_save.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.log_plan3__dont_save.Size = New System.Drawing.Size(313, 321)
        Me.log_plan3__dont_save.TabIndex = 66
        Me.log_plan3__dont_save.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.log_plan3__dont_save.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Lime
        Me.GroupBox20.Controls.Add(Me.Button72)
        Me.GroupBox20.Controls.Add(Me.Button18)
        Me.GroupBox20.Controls.Add(Me.Button71)
        Me.GroupBox20.Controls.Add(Me.Button74)
        Me.GroupBox20.Controls.Add(Me.Button68)
        Me.GroupBox20.Location = New System.Drawing.Point(521, 150)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(260, 213)
        Me.GroupBox20.TabIndex = 65
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "تنظمیات دلخواه"
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Button72.Location = New System.Drawing.Point(17, 155)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(64, 22)
        Me.Button72.TabIndex = 64
        Me.Button72.Text = "انبارها"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.LightBlue
        Me.Button18.Location = New System.Drawing.Point(141, 123)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(113, 22)
        Me.Button18.TabIndex = 62
        Me.Button18.Text = "Vision 1"
        Me.Button18.UseVisualStyleBackColor = False
        Me.Button18.Visible = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Thistle
        Me.Button71.Location = New System.Drawing.Point(17, 64)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(237, 28)
        Me.Button71.TabIndex = 60
        Me.Button71.Text = "حداکثر سطح انتخاب ها به 8 باشد"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.SteelBlue
        Me.Button74.Location = New System.Drawing.Point(141, 151)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(113, 23)
        Me.Button74.TabIndex = 58
        Me.Button74.Text = "Level 20_End"
        Me.Button74.UseVisualStyleBackColor = False
        Me.Button74.Visible = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.SteelBlue
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button68.Location = New System.Drawing.Point(17, 14)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(237, 34)
        Me.Button68.TabIndex = 58
        Me.Button68.Text = "همه به لول 20 برسند"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.LightSlateGray
        Me.GroupBox14.Controls.Add(Me.Gold_up_Level_check)
        Me.GroupBox14.Controls.Add(Me.AI)
        Me.GroupBox14.Controls.Add(Me.Label54)
        Me.GroupBox14.Controls.Add(Me.Gold_up_Level)
        Me.GroupBox14.Controls.Add(Me.Up_Res_ta)
        Me.GroupBox14.Controls.Add(Me.list_sat)
        Me.GroupBox14.Controls.Add(Me.up_res_all)
        Me.GroupBox14.Controls.Add(Me.Button67)
        Me.GroupBox14.Controls.Add(Me.TextBox38)
        Me.GroupBox14.Controls.Add(Me.CheckBox38)
        Me.GroupBox14.Controls.Add(Me.TextBox37)
        Me.GroupBox14.Controls.Add(Me.CheckBox37)
        Me.GroupBox14.Controls.Add(Me.TextBox36)
        Me.GroupBox14.Controls.Add(Me.CheckBox36)
        Me.GroupBox14.Controls.Add(Me.CheckBox35)
        Me.GroupBox14.Controls.Add(Me.TextBox35)
        Me.GroupBox14.Controls.Add(Me.TextBox40)
        Me.GroupBox14.Controls.Add(Me.CheckBox34)
        Me.GroupBox14.Controls.Add(Me.CheckBox33)
        Me.GroupBox14.Controls.Add(Me.TextBox34)
        Me.GroupBox14.Controls.Add(Me.CheckBox27)
        Me.GroupBox14.Controls.Add(Me.TextBox33)
        Me.GroupBox14.Controls.Add(Me.CheckBox26)
        Me.GroupBox14.Controls.Add(Me.CheckBox32)
        Me.GroupBox14.Controls.Add(Me.CheckBox31)
        Me.GroupBox14.Controls.Add(Me.CheckBox30)
        Me.GroupBox14.Controls.Add(Me.CheckBox28)
        Me.GroupBox14.Controls.Add(Me.CheckBox29)
        Me.GroupBox14.Controls.Add(Me.TextBox31)
        Me.GroupBox14.Controls.Add(Me.CheckBox24)
        Me.GroupBox14.Controls.Add(Me.TextBox32)
        Me.GroupBox14.Controls.Add(Me.TextBox28)
        Me.GroupBox14.Controls.Add(Me.TextBox29)
        Me.GroupBox14.Controls.Add(Me.TextBox30)
        Me.GroupBox14.Controls.Add(Me.CheckBox25)
        Me.GroupBox14.Controls.Add(Me.CheckBox21)
        Me.GroupBox14.Controls.Add(Me.CheckBox22)
        Me.GroupBox14.Controls.Add(Me.CheckBox23)
        Me.GroupBox14.Controls.Add(Me.TextBox27)
        Me.GroupBox14.Controls.Add(Me.TextBox26)
        Me.GroupBox14.Controls.Add(Me.TextBox25)
        Me.GroupBox14.Controls.Add(Me.CheckBox20)
        Me.GroupBox14.Controls.Add(Me.CheckBox19)
        Me.GroupBox14.Controls.Add(Me.CheckBox18)
        Me.GroupBox14.Controls.Add(Me.Plan3_ID_Counter)
        Me.GroupBox14.Controls.Add(Me.ALL_Village)
        Me.GroupBox14.Controls.Add(Me.Button63)
        Me.GroupBox14.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox14.Size = New System.Drawing.Size(504, 442)
        Me.GroupBox14.TabIndex = 12
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "ارتقاء دلخواه"
        '
        'Gold_up_Level_check
        '
        Me.Gold_up_Level_check.AutoSize = True
        Me.Gold_up_Level_check.BackColor = System.Drawing.Color.SpringGreen
        Me.Gold_up_Level_check.Location = New System.Drawing.Point(262, 65)
        Me.Gold_up_Level_check.Name = "Gold_up_Level_check"
        Me.Gold_up_Level_check.Size = New System.Drawing.Size(127, 30)
        Me.Gold_up_Level_check.TabIndex = 63
        Me.Gold_up_Level_check.Text = "اگر منابع به سطح " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "روبرو رسید گلدآپ کند"
        Me.Gold_up_Level_check.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Gold_up_Level_check.UseVisualStyleBackColor = False
        '
        'AI
        '
        Me.AI.AutoSize = True
        Me.AI.Checked = True
        Me.AI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AI.Location = New System.Drawing.Point(428, 42)
        Me.AI.Name = "AI"
        Me.AI.Size = New System.Drawing.Size(62, 17)
        Me.AI.TabIndex = 61
        Me.AI.Text = "هوشمند"
        Me.ToolTip1.SetToolTip(Me.AI, "اگر این گزینه تیک خورده باشد ، منابع را تا سطح 20 بالا میبره")
        Me.AI.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(147, 145)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 13)
        Me.Label54.TabIndex = 59
        Me.Label54.Text = "7"
        '
    End Sub

    Friend WithEvents AI As System.Windows.Forms.CheckBox
    Friend WithEvents ALL_Village As System.Windows.Forms.CheckBox
    Friend WithEvents ANBAR_EZAFI As System.Windows.Forms.CheckBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Gold_up_Level As System.Windows.Forms.TextBox
    Friend WithEvents Gold_up_Level_check As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents Max_level_1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Plan3_ID_Counter As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Up_Res_ta As System.Windows.Forms.TextBox
    Friend WithEvents ch_send_majra As System.Windows.Forms.CheckBox
    Friend WithEvents check_ordogah As System.Windows.Forms.Label
    Friend WithEvents check_sakht As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ahangari As System.Windows.Forms.CheckBox
    Friend WithEvents chk_dar_alfonon As System.Windows.Forms.CheckBox
    Friend WithEvents dar_hale_kar As System.Windows.Forms.CheckBox
    Friend WithEvents end_Counter_majara As System.Windows.Forms.TextBox
    Friend WithEvents list_sat As System.Windows.Forms.ListBox
    Friend WithEvents log_plan3__dont_save As System.Windows.Forms.TextBox
    Friend WithEvents majara_taa_counter As System.Windows.Forms.TextBox
    Friend WithEvents run_label As System.Windows.Forms.Label
    Friend WithEvents sakht_az As System.Windows.Forms.TextBox
    Friend WithEvents sakht_chandomi As System.Windows.Forms.TextBox
    Friend WithEvents sakht_ta As System.Windows.Forms.TextBox
    Friend WithEvents sakht_wait As System.Windows.Forms.TextBox
    Friend WithEvents stat_sakht As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents up_res_all As System.Windows.Forms.CheckBox
    Friend WithEvents waiting_majera1 As System.Windows.Forms.TextBox
    Friend WithEvents web2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button20 As System.Windows.Forms.Button

End Class
