Partial Class redblue
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(redblue))
        Me.ToolStripStatusLabel_选号模式 = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新建投注方案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.调出投注方案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.调出过滤条件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.调出投注内容ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.调出投注结果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.保存投注方案ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存过滤条件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存投注设置ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.保存投注结果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.关闭系统ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.在线下载ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.开奖数据下载ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.软件在线升级ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.投注结果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.中奖查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.分解复式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.蓝球批量替换ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.机选号码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.号码分布统计ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.清空投注结果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.数据图表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.图表分析ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.开奖详细数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.选号技ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.论坛交流ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.注册购买ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.软件注册ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.购买方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.个性化功能定制ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.专家预测ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.软件帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.软件在线帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.双色球专家视频课堂ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.意见反馈ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.专家预测ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_在线升级 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_打印 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_开奖数据下载 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_updatekjhm = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_智能投注 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_tuobiaozhoushi = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_专家预测 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_用户注册 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_siteindex = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_fromcolse = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ImageList_tool = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ContextMenuStrip_touzhu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.调出投注设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存投注设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.选择全部号码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.清空全部号码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.随机选号ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button_add_danma = New System.Windows.Forms.Button
        Me.TextBox_add_danma = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ComboBox_fushi = New System.Windows.Forms.ComboBox
        Me.ComboBox_base_suoshui = New System.Windows.Forms.ComboBox
        Me.ComboBox_fushi_suoshui = New System.Windows.Forms.ComboBox
        Me.CheckBox_add_danma = New System.Windows.Forms.CheckBox
        Me.RadioButton_fushi_suoshui = New System.Windows.Forms.RadioButton
        Me.RadioButton_base_suoshui = New System.Windows.Forms.RadioButton
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button_lenghaozhushui = New System.Windows.Forms.Button
        Me.TextBox_linghao_zhushui = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.RadioButton_lenghao_zhushui = New System.Windows.Forms.RadioButton
        Me.ComboBox_biaozhun_max = New System.Windows.Forms.ComboBox
        Me.ComboBox_biaozhun_min = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.RadioButton_biaozhun_zhushui = New System.Windows.Forms.RadioButton
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Button_weihao_diejia = New System.Windows.Forms.Button
        Me.Button_fengzhu_diejia = New System.Windows.Forms.Button
        Me.Button_putong_dantuo = New System.Windows.Forms.Button
        Me.TextBox_weihao_diejia = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.RadioButton_weihao_diejia = New System.Windows.Forms.RadioButton
        Me.TextBox_fengzhu_diejia = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.RadioButton_fenzhu_diejia = New System.Windows.Forms.RadioButton
        Me.TextBox_putong_dantuo = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.RadioButton_putong_dantuo = New System.Windows.Forms.RadioButton
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.Button_menu_touzhu = New System.Windows.Forms.Button
        Me.TabControl_xuanhao = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel_blueball = New System.Windows.Forms.Panel
        Me.Button_blueball_Stochastic = New System.Windows.Forms.Button
        Me.TextBox_blueball_input = New System.Windows.Forms.TextBox
        Me.Button_blueball_clear = New System.Windows.Forms.Button
        Me.Button_blueball_all = New System.Windows.Forms.Button
        Me.Button_blueball_Instead = New System.Windows.Forms.Button
        Me.Button_blueball_input = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button_blueball_zhineng = New System.Windows.Forms.Button
        Me.Button_redball_Stochastic = New System.Windows.Forms.Button
        Me.TextBox_redball_input = New System.Windows.Forms.TextBox
        Me.Panel_redball = New System.Windows.Forms.Panel
        Me.Button_redball_clear = New System.Windows.Forms.Button
        Me.Button_redball_all = New System.Windows.Forms.Button
        Me.Button_redball_Instead = New System.Windows.Forms.Button
        Me.Button_redball_input = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button_redball_zhineng = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button_blueball_1 = New System.Windows.Forms.Button
        Me.Button_redball_6 = New System.Windows.Forms.Button
        Me.Button_redball_5 = New System.Windows.Forms.Button
        Me.Button_redball_4 = New System.Windows.Forms.Button
        Me.Button_redball_3 = New System.Windows.Forms.Button
        Me.Button_redball_2 = New System.Windows.Forms.Button
        Me.Button_redball_1 = New System.Windows.Forms.Button
        Me.TextBox_blueball_1 = New System.Windows.Forms.TextBox
        Me.TextBox_redball_6 = New System.Windows.Forms.TextBox
        Me.TextBox_redball_5 = New System.Windows.Forms.TextBox
        Me.TextBox_redball_4 = New System.Windows.Forms.TextBox
        Me.TextBox_redball_3 = New System.Windows.Forms.TextBox
        Me.TextBox_redball_2 = New System.Windows.Forms.TextBox
        Me.TextBox_redball_1 = New System.Windows.Forms.TextBox
        Me.CheckBox_blueball_1 = New System.Windows.Forms.CheckBox
        Me.CheckBox_redball_6 = New System.Windows.Forms.CheckBox
        Me.CheckBox_redball_5 = New System.Windows.Forms.CheckBox
        Me.CheckBox_redball_4 = New System.Windows.Forms.CheckBox
        Me.CheckBox_redball_3 = New System.Windows.Forms.CheckBox
        Me.CheckBox_redball_2 = New System.Windows.Forms.CheckBox
        Me.CheckBox_redball_1 = New System.Windows.Forms.CheckBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabe_version = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel_当前时间 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ContextMenuStrip_guolv = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.调出过滤设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存过滤设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.清空过滤条件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.过滤回收ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Button_cga_blueball = New System.Windows.Forms.Button
        Me.CheckBox_error15 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue15 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_15 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_15 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_15 = New System.Windows.Forms.Label
        Me.CheckBox_select_15 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error14 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue14 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_14 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_14 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_14 = New System.Windows.Forms.Label
        Me.CheckBox_select_14 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error13 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue13 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_13 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_13 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_13 = New System.Windows.Forms.Label
        Me.CheckBox_select_13 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error12 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue12 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_12 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_12 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_12 = New System.Windows.Forms.Label
        Me.CheckBox_select_12 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error11 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue11 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_11 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_11 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_11 = New System.Windows.Forms.Label
        Me.CheckBox_select_11 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error10 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue10 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_10 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_10 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_10 = New System.Windows.Forms.Label
        Me.CheckBox_select_10 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error9 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue9 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_9 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_9 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_9 = New System.Windows.Forms.Label
        Me.CheckBox_select_9 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error8 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue8 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_8 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_8 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_8 = New System.Windows.Forms.Label
        Me.CheckBox_select_8 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error7 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue7 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_7 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_7 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_7 = New System.Windows.Forms.Label
        Me.CheckBox_select_7 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error6 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue6 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_6 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_6 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_6 = New System.Windows.Forms.Label
        Me.CheckBox_select_6 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error5 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue5 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_5 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_5 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_5 = New System.Windows.Forms.Label
        Me.CheckBox_select_5 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error4 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue4 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_4 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_4 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_4 = New System.Windows.Forms.Label
        Me.CheckBox_select_4 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error3 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue3 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_3 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_3 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_3 = New System.Windows.Forms.Label
        Me.CheckBox_select_3 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error2 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue2 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_2 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_2 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_2 = New System.Windows.Forms.Label
        Me.CheckBox_select_2 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error1 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue1 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_1 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_1 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_1 = New System.Windows.Forms.Label
        Me.CheckBox_select_1 = New System.Windows.Forms.CheckBox
        Me.Button_cga_select = New System.Windows.Forms.Button
        Me.Button_cga_error = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Button_cgb_blueball = New System.Windows.Forms.Button
        Me.CheckBox_error30 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue30 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_30 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_30 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_30 = New System.Windows.Forms.Label
        Me.CheckBox_select_30 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error29 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue29 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_29 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_29 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_29 = New System.Windows.Forms.Label
        Me.CheckBox_select_29 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error28 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue28 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_28 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_28 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_28 = New System.Windows.Forms.Label
        Me.CheckBox_select_28 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error27 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue27 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_27 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_27 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_27 = New System.Windows.Forms.Label
        Me.CheckBox_select_27 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error26 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue26 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_26 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_26 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_26 = New System.Windows.Forms.Label
        Me.CheckBox_select_26 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error25 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue25 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_25 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_25 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_25 = New System.Windows.Forms.Label
        Me.CheckBox_select_25 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error24 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue24 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_24 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_24 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_24 = New System.Windows.Forms.Label
        Me.CheckBox_select_24 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error23 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue23 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_23 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_23 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_23 = New System.Windows.Forms.Label
        Me.CheckBox_select_23 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error22 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue22 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_22 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_22 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_22 = New System.Windows.Forms.Label
        Me.CheckBox_select_22 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error21 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue21 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_21 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_21 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_21 = New System.Windows.Forms.Label
        Me.CheckBox_select_21 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error20 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue20 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_20 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_20 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_20 = New System.Windows.Forms.Label
        Me.CheckBox_select_20 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error19 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue19 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_19 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_19 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_19 = New System.Windows.Forms.Label
        Me.CheckBox_select_19 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error18 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue18 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_18 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_18 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_18 = New System.Windows.Forms.Label
        Me.CheckBox_select_18 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error17 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue17 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_17 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_17 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_17 = New System.Windows.Forms.Label
        Me.CheckBox_select_17 = New System.Windows.Forms.CheckBox
        Me.CheckBox_error16 = New System.Windows.Forms.CheckBox
        Me.CheckBox_blue16 = New System.Windows.Forms.CheckBox
        Me.ComboBox_max_16 = New System.Windows.Forms.ComboBox
        Me.ComboBox_min_16 = New System.Windows.Forms.ComboBox
        Me.tiaojianname_16 = New System.Windows.Forms.Label
        Me.CheckBox_select_16 = New System.Windows.Forms.CheckBox
        Me.Button_cgb_select = New System.Windows.Forms.Button
        Me.Button_cgb_error = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TextBox_45 = New System.Windows.Forms.TextBox
        Me.CheckBox_error45 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_45 = New System.Windows.Forms.CheckBox
        Me.TextBox_44 = New System.Windows.Forms.TextBox
        Me.CheckBox_error44 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_44 = New System.Windows.Forms.CheckBox
        Me.TextBox_43 = New System.Windows.Forms.TextBox
        Me.CheckBox_error43 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_43 = New System.Windows.Forms.CheckBox
        Me.TextBox_42 = New System.Windows.Forms.TextBox
        Me.CheckBox_error42 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_42 = New System.Windows.Forms.CheckBox
        Me.TextBox_41 = New System.Windows.Forms.TextBox
        Me.CheckBox_error41 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_41 = New System.Windows.Forms.CheckBox
        Me.TextBox_40 = New System.Windows.Forms.TextBox
        Me.CheckBox_error40 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_40 = New System.Windows.Forms.CheckBox
        Me.TextBox_39 = New System.Windows.Forms.TextBox
        Me.CheckBox_error39 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_39 = New System.Windows.Forms.CheckBox
        Me.TextBox_38 = New System.Windows.Forms.TextBox
        Me.CheckBox_error38 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_38 = New System.Windows.Forms.CheckBox
        Me.TextBox_37 = New System.Windows.Forms.TextBox
        Me.CheckBox_error37 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_37 = New System.Windows.Forms.CheckBox
        Me.TextBox_36 = New System.Windows.Forms.TextBox
        Me.CheckBox_error36 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_36 = New System.Windows.Forms.CheckBox
        Me.TextBox_35 = New System.Windows.Forms.TextBox
        Me.CheckBox_error35 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_35 = New System.Windows.Forms.CheckBox
        Me.TextBox_34 = New System.Windows.Forms.TextBox
        Me.CheckBox_error34 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_34 = New System.Windows.Forms.CheckBox
        Me.TextBox_33 = New System.Windows.Forms.TextBox
        Me.CheckBox_error33 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_33 = New System.Windows.Forms.CheckBox
        Me.TextBox_32 = New System.Windows.Forms.TextBox
        Me.CheckBox_error32 = New System.Windows.Forms.CheckBox
        Me.CheckBox_select_32 = New System.Windows.Forms.CheckBox
        Me.TextBox_31 = New System.Windows.Forms.TextBox
        Me.CheckBox_error31 = New System.Windows.Forms.CheckBox
        Me.Button_gja_select = New System.Windows.Forms.Button
        Me.Button_gja_error = New System.Windows.Forms.Button
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.CheckBox_select_31 = New System.Windows.Forms.CheckBox
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TextBox_55 = New System.Windows.Forms.TextBox
        Me.CheckBox_error55 = New System.Windows.Forms.CheckBox
        Me.Button31 = New System.Windows.Forms.Button
        Me.CheckBox_select_55 = New System.Windows.Forms.CheckBox
        Me.TextBox_54 = New System.Windows.Forms.TextBox
        Me.CheckBox_error54 = New System.Windows.Forms.CheckBox
        Me.Button32 = New System.Windows.Forms.Button
        Me.CheckBox_select_54 = New System.Windows.Forms.CheckBox
        Me.TextBox_53 = New System.Windows.Forms.TextBox
        Me.CheckBox_error53 = New System.Windows.Forms.CheckBox
        Me.Button33 = New System.Windows.Forms.Button
        Me.CheckBox_select_53 = New System.Windows.Forms.CheckBox
        Me.TextBox_52 = New System.Windows.Forms.TextBox
        Me.CheckBox_error52 = New System.Windows.Forms.CheckBox
        Me.Button34 = New System.Windows.Forms.Button
        Me.CheckBox_select_52 = New System.Windows.Forms.CheckBox
        Me.TextBox_51 = New System.Windows.Forms.TextBox
        Me.CheckBox_error51 = New System.Windows.Forms.CheckBox
        Me.Button35 = New System.Windows.Forms.Button
        Me.CheckBox_select_51 = New System.Windows.Forms.CheckBox
        Me.TextBox_50 = New System.Windows.Forms.TextBox
        Me.CheckBox_error50 = New System.Windows.Forms.CheckBox
        Me.Button36 = New System.Windows.Forms.Button
        Me.CheckBox_select_50 = New System.Windows.Forms.CheckBox
        Me.TextBox_49 = New System.Windows.Forms.TextBox
        Me.CheckBox_error49 = New System.Windows.Forms.CheckBox
        Me.Button37 = New System.Windows.Forms.Button
        Me.CheckBox_select_49 = New System.Windows.Forms.CheckBox
        Me.TextBox_48 = New System.Windows.Forms.TextBox
        Me.CheckBox_error48 = New System.Windows.Forms.CheckBox
        Me.Button38 = New System.Windows.Forms.Button
        Me.CheckBox_select_48 = New System.Windows.Forms.CheckBox
        Me.TextBox_47 = New System.Windows.Forms.TextBox
        Me.CheckBox_error47 = New System.Windows.Forms.CheckBox
        Me.Button39 = New System.Windows.Forms.Button
        Me.CheckBox_select_47 = New System.Windows.Forms.CheckBox
        Me.TextBox_46 = New System.Windows.Forms.TextBox
        Me.CheckBox_error46 = New System.Windows.Forms.CheckBox
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button_gjb_select = New System.Windows.Forms.Button
        Me.Button_gjb_error = New System.Windows.Forms.Button
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.CheckBox_select_46 = New System.Windows.Forms.CheckBox
        Me.Button_Menu_guolv = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ContextMenuStrip_jieguo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem调出投注结果 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem保存投注结果 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem_复式分解 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_蓝球批量替换 = New System.Windows.Forms.ToolStripMenuItem
        Me.号码分布统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.自由选注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.复制选中注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.投注编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.删除选中注ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.全部删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataGridView_touzhu = New System.Windows.Forms.DataGridView
        Me.Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button_Memu_jieguo = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.WebBrowser_zhixun = New System.Windows.Forms.WebBrowser
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label_投注方式 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button_touzhu = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Button_guolv = New System.Windows.Forms.Button
        Me.ComboBox_error_max = New System.Windows.Forms.ComboBox
        Me.ComboBox_error_min = New System.Windows.Forms.ComboBox
        Me.CheckBox_allerror = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label_allpage = New System.Windows.Forms.Label
        Me.Label_allzhushuo = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button_previouspage = New System.Windows.Forms.Button
        Me.Button_nextpage = New System.Windows.Forms.Button
        Me.TextBox_gopage = New System.Windows.Forms.TextBox
        Me.Button_gopage = New System.Windows.Forms.Button
        Me.Button_endpage = New System.Windows.Forms.Button
        Me.Button_firstpage = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer_任务栏时间 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_update = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip_touzhu.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl_xuanhao.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ContextMenuStrip_guolv.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ContextMenuStrip_jieguo.SuspendLayout()
        CType(Me.DataGridView_touzhu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripStatusLabel_选号模式
        '
        Me.ToolStripStatusLabel_选号模式.AutoSize = False
        Me.ToolStripStatusLabel_选号模式.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel_选号模式.Name = "ToolStripStatusLabel_选号模式"
        Me.ToolStripStatusLabel_选号模式.Size = New System.Drawing.Size(430, 17)
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件ToolStripMenuItem, Me.在线下载ToolStripMenuItem, Me.投注结果ToolStripMenuItem, Me.数据图表ToolStripMenuItem, Me.注册购买ToolStripMenuItem, Me.软件帮助ToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(974, 24)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip1"
        '
        '文件ToolStripMenuItem
        '
        Me.文件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建投注方案ToolStripMenuItem, Me.ToolStripSeparator7, Me.调出投注方案ToolStripMenuItem, Me.调出过滤条件ToolStripMenuItem, Me.调出投注内容ToolStripMenuItem, Me.调出投注结果ToolStripMenuItem, Me.ToolStripSeparator8, Me.保存投注方案ToolStripMenuItem, Me.保存过滤条件ToolStripMenuItem, Me.保存投注设置ToolStripMenuItem1, Me.保存投注结果ToolStripMenuItem, Me.ToolStripSeparator10, Me.关闭系统ToolStripMenuItem})
        Me.文件ToolStripMenuItem.Name = "文件ToolStripMenuItem"
        Me.文件ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.文件ToolStripMenuItem.Text = "文件"
        '
        '新建投注方案ToolStripMenuItem
        '
        Me.新建投注方案ToolStripMenuItem.Name = "新建投注方案ToolStripMenuItem"
        Me.新建投注方案ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.新建投注方案ToolStripMenuItem.Text = "新建投注方案"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(139, 6)
        '
        '调出投注方案ToolStripMenuItem
        '
        Me.调出投注方案ToolStripMenuItem.Name = "调出投注方案ToolStripMenuItem"
        Me.调出投注方案ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.调出投注方案ToolStripMenuItem.Text = "调出投注方案"
        '
        '调出过滤条件ToolStripMenuItem
        '
        Me.调出过滤条件ToolStripMenuItem.Name = "调出过滤条件ToolStripMenuItem"
        Me.调出过滤条件ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.调出过滤条件ToolStripMenuItem.Text = "调出过滤条件"
        '
        '调出投注内容ToolStripMenuItem
        '
        Me.调出投注内容ToolStripMenuItem.Name = "调出投注内容ToolStripMenuItem"
        Me.调出投注内容ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.调出投注内容ToolStripMenuItem.Text = "调出投注设置"
        '
        '调出投注结果ToolStripMenuItem
        '
        Me.调出投注结果ToolStripMenuItem.Name = "调出投注结果ToolStripMenuItem"
        Me.调出投注结果ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.调出投注结果ToolStripMenuItem.Text = "调出投注结果"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(139, 6)
        '
        '保存投注方案ToolStripMenuItem
        '
        Me.保存投注方案ToolStripMenuItem.Name = "保存投注方案ToolStripMenuItem"
        Me.保存投注方案ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.保存投注方案ToolStripMenuItem.Text = "保存投注方案"
        '
        '保存过滤条件ToolStripMenuItem
        '
        Me.保存过滤条件ToolStripMenuItem.Name = "保存过滤条件ToolStripMenuItem"
        Me.保存过滤条件ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.保存过滤条件ToolStripMenuItem.Text = "保存过滤条件"
        '
        '保存投注设置ToolStripMenuItem1
        '
        Me.保存投注设置ToolStripMenuItem1.Name = "保存投注设置ToolStripMenuItem1"
        Me.保存投注设置ToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.保存投注设置ToolStripMenuItem1.Text = "保存投注设置"
        '
        '保存投注结果ToolStripMenuItem
        '
        Me.保存投注结果ToolStripMenuItem.Name = "保存投注结果ToolStripMenuItem"
        Me.保存投注结果ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.保存投注结果ToolStripMenuItem.Text = "保存投注结果"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(139, 6)
        '
        '关闭系统ToolStripMenuItem
        '
        Me.关闭系统ToolStripMenuItem.Name = "关闭系统ToolStripMenuItem"
        Me.关闭系统ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.关闭系统ToolStripMenuItem.Text = "关闭系统"
        '
        '在线下载ToolStripMenuItem
        '
        Me.在线下载ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.开奖数据下载ToolStripMenuItem, Me.ToolStripSeparator9, Me.软件在线升级ToolStripMenuItem})
        Me.在线下载ToolStripMenuItem.Name = "在线下载ToolStripMenuItem"
        Me.在线下载ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.在线下载ToolStripMenuItem.Text = "在线下载"
        '
        '开奖数据下载ToolStripMenuItem
        '
        Me.开奖数据下载ToolStripMenuItem.Name = "开奖数据下载ToolStripMenuItem"
        Me.开奖数据下载ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.开奖数据下载ToolStripMenuItem.Text = "开奖数据下载"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(139, 6)
        '
        '软件在线升级ToolStripMenuItem
        '
        Me.软件在线升级ToolStripMenuItem.Name = "软件在线升级ToolStripMenuItem"
        Me.软件在线升级ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.软件在线升级ToolStripMenuItem.Text = "软件在线升级"
        '
        '投注结果ToolStripMenuItem
        '
        Me.投注结果ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.打印ToolStripMenuItem, Me.ToolStripSeparator11, Me.中奖查询ToolStripMenuItem, Me.分解复式ToolStripMenuItem, Me.蓝球批量替换ToolStripMenuItem, Me.机选号码ToolStripMenuItem, Me.号码分布统计ToolStripMenuItem1, Me.ToolStripSeparator12, Me.清空投注结果ToolStripMenuItem})
        Me.投注结果ToolStripMenuItem.Name = "投注结果ToolStripMenuItem"
        Me.投注结果ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.投注结果ToolStripMenuItem.Text = "投注结果"
        '
        '打印ToolStripMenuItem
        '
        Me.打印ToolStripMenuItem.Name = "打印ToolStripMenuItem"
        Me.打印ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.打印ToolStripMenuItem.Text = "打印"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(139, 6)
        '
        '中奖查询ToolStripMenuItem
        '
        Me.中奖查询ToolStripMenuItem.Name = "中奖查询ToolStripMenuItem"
        Me.中奖查询ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.中奖查询ToolStripMenuItem.Text = "中奖查询"
        '
        '分解复式ToolStripMenuItem
        '
        Me.分解复式ToolStripMenuItem.Name = "分解复式ToolStripMenuItem"
        Me.分解复式ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.分解复式ToolStripMenuItem.Text = "分解复式"
        '
        '蓝球批量替换ToolStripMenuItem
        '
        Me.蓝球批量替换ToolStripMenuItem.Name = "蓝球批量替换ToolStripMenuItem"
        Me.蓝球批量替换ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.蓝球批量替换ToolStripMenuItem.Text = "蓝球批量替换"
        Me.蓝球批量替换ToolStripMenuItem.Visible = False
        '
        '机选号码ToolStripMenuItem
        '
        Me.机选号码ToolStripMenuItem.Name = "机选号码ToolStripMenuItem"
        Me.机选号码ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.机选号码ToolStripMenuItem.Text = "机选投注"
        '
        '号码分布统计ToolStripMenuItem1
        '
        Me.号码分布统计ToolStripMenuItem1.Name = "号码分布统计ToolStripMenuItem1"
        Me.号码分布统计ToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.号码分布统计ToolStripMenuItem1.Text = "号码分布统计"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(139, 6)
        '
        '清空投注结果ToolStripMenuItem
        '
        Me.清空投注结果ToolStripMenuItem.Name = "清空投注结果ToolStripMenuItem"
        Me.清空投注结果ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.清空投注结果ToolStripMenuItem.Text = "清空投注结果"
        '
        '数据图表ToolStripMenuItem
        '
        Me.数据图表ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.图表分析ToolStripMenuItem, Me.开奖详细数据ToolStripMenuItem, Me.选号技ToolStripMenuItem, Me.论坛交流ToolStripMenuItem})
        Me.数据图表ToolStripMenuItem.Name = "数据图表ToolStripMenuItem"
        Me.数据图表ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.数据图表ToolStripMenuItem.Text = "数据图表"
        '
        '图表分析ToolStripMenuItem
        '
        Me.图表分析ToolStripMenuItem.Name = "图表分析ToolStripMenuItem"
        Me.图表分析ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.图表分析ToolStripMenuItem.Text = "图表分析"
        '
        '开奖详细数据ToolStripMenuItem
        '
        Me.开奖详细数据ToolStripMenuItem.Name = "开奖详细数据ToolStripMenuItem"
        Me.开奖详细数据ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.开奖详细数据ToolStripMenuItem.Text = "详细开奖数据"
        '
        '选号技ToolStripMenuItem
        '
        Me.选号技ToolStripMenuItem.Name = "选号技ToolStripMenuItem"
        Me.选号技ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.选号技ToolStripMenuItem.Text = "选号技巧"
        '
        '论坛交流ToolStripMenuItem
        '
        Me.论坛交流ToolStripMenuItem.Name = "论坛交流ToolStripMenuItem"
        Me.论坛交流ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.论坛交流ToolStripMenuItem.Text = "论坛交流"
        '
        '注册购买ToolStripMenuItem
        '
        Me.注册购买ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.软件注册ToolStripMenuItem, Me.购买方式ToolStripMenuItem, Me.ToolStripSeparator13, Me.个性化功能定制ToolStripMenuItem, Me.专家预测ToolStripMenuItem1})
        Me.注册购买ToolStripMenuItem.Name = "注册购买ToolStripMenuItem"
        Me.注册购买ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.注册购买ToolStripMenuItem.Text = "注册购买"
        '
        '软件注册ToolStripMenuItem
        '
        Me.软件注册ToolStripMenuItem.Name = "软件注册ToolStripMenuItem"
        Me.软件注册ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.软件注册ToolStripMenuItem.Text = "软件注册"
        '
        '购买方式ToolStripMenuItem
        '
        Me.购买方式ToolStripMenuItem.Name = "购买方式ToolStripMenuItem"
        Me.购买方式ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.购买方式ToolStripMenuItem.Text = "购买方式"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(151, 6)
        '
        '个性化功能定制ToolStripMenuItem
        '
        Me.个性化功能定制ToolStripMenuItem.Name = "个性化功能定制ToolStripMenuItem"
        Me.个性化功能定制ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.个性化功能定制ToolStripMenuItem.Text = "个性化功能定制"
        '
        '专家预测ToolStripMenuItem1
        '
        Me.专家预测ToolStripMenuItem1.Name = "专家预测ToolStripMenuItem1"
        Me.专家预测ToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.专家预测ToolStripMenuItem1.Text = "专家预测"
        '
        '软件帮助ToolStripMenuItem
        '
        Me.软件帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.软件在线帮助ToolStripMenuItem, Me.双色球专家视频课堂ToolStripMenuItem, Me.ToolStripSeparator14, Me.意见反馈ToolStripMenuItem, Me.专家预测ToolStripMenuItem})
        Me.软件帮助ToolStripMenuItem.Name = "软件帮助ToolStripMenuItem"
        Me.软件帮助ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.软件帮助ToolStripMenuItem.Text = "使用帮助"
        '
        '软件在线帮助ToolStripMenuItem
        '
        Me.软件在线帮助ToolStripMenuItem.Name = "软件在线帮助ToolStripMenuItem"
        Me.软件在线帮助ToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.软件在线帮助ToolStripMenuItem.Text = "软件在线帮助"
        '
        '双色球专家视频课堂ToolStripMenuItem
        '
        Me.双色球专家视频课堂ToolStripMenuItem.Name = "双色球专家视频课堂ToolStripMenuItem"
        Me.双色球专家视频课堂ToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.双色球专家视频课堂ToolStripMenuItem.Text = "双色球专家视频课堂"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(175, 6)
        '
        '意见反馈ToolStripMenuItem
        '
        Me.意见反馈ToolStripMenuItem.Name = "意见反馈ToolStripMenuItem"
        Me.意见反馈ToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.意见反馈ToolStripMenuItem.Text = "意见反馈"
        '
        '专家预测ToolStripMenuItem
        '
        Me.专家预测ToolStripMenuItem.Name = "专家预测ToolStripMenuItem"
        Me.专家预测ToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.专家预测ToolStripMenuItem.Text = "专家预测"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton_在线升级, Me.ToolStripButton_打印, Me.ToolStripSeparator1, Me.ToolStripButton_开奖数据下载, Me.ToolStripButton_updatekjhm, Me.ToolStripButton_智能投注, Me.ToolStripButton6, Me.ToolStripButton_tuobiaozhoushi, Me.ToolStripButton8, Me.ToolStripButton_专家预测, Me.ToolStripButton_用户注册, Me.ToolStripButton_siteindex, Me.ToolStripButton_fromcolse, Me.ToolStripSeparator2})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip.Size = New System.Drawing.Size(974, 35)
        Me.ToolStrip.TabIndex = 1
        Me.ToolStrip.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.folder
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton1.Text = "调出方案"
        Me.ToolStripButton1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.SnapShot
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton2.Text = "保存方案"
        Me.ToolStripButton2.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_在线升级
        '
        Me.ToolStripButton_在线升级.Image = My.Resources.Resources.about
        Me.ToolStripButton_在线升级.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_在线升级.Name = "ToolStripButton_在线升级"
        Me.ToolStripButton_在线升级.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton_在线升级.Text = "在线升级"
        Me.ToolStripButton_在线升级.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_打印
        '
        Me.ToolStripButton_打印.Image = My.Resources.Resources.IMSmallToolbarQuick
        Me.ToolStripButton_打印.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_打印.Name = "ToolStripButton_打印"
        Me.ToolStripButton_打印.Size = New System.Drawing.Size(45, 32)
        Me.ToolStripButton_打印.Text = "打　印"
        Me.ToolStripButton_打印.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_打印.ToolTipText = "打　　印"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 35)
        '
        'ToolStripButton_开奖数据下载
        '
        Me.ToolStripButton_开奖数据下载.Image = My.Resources.Resources.update
        Me.ToolStripButton_开奖数据下载.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_开奖数据下载.Name = "ToolStripButton_开奖数据下载"
        Me.ToolStripButton_开奖数据下载.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton_开奖数据下载.Text = "数据下载"
        Me.ToolStripButton_开奖数据下载.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_updatekjhm
        '
        Me.ToolStripButton_updatekjhm.Image = My.Resources.Resources.zoomscale
        Me.ToolStripButton_updatekjhm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_updatekjhm.Name = "ToolStripButton_updatekjhm"
        Me.ToolStripButton_updatekjhm.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton_updatekjhm.Text = "数据维护"
        Me.ToolStripButton_updatekjhm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_智能投注
        '
        Me.ToolStripButton_智能投注.Image = My.Resources.Resources.money
        Me.ToolStripButton_智能投注.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_智能投注.Name = "ToolStripButton_智能投注"
        Me.ToolStripButton_智能投注.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton_智能投注.Text = "定做软件"
        Me.ToolStripButton_智能投注.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_智能投注.ToolTipText = "量身定制属于您自己的彩票分析软件"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources._02
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton6.Text = "中奖查询"
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_tuobiaozhoushi
        '
        Me.ToolStripButton_tuobiaozhoushi.Image = My.Resources.Resources._11002
        Me.ToolStripButton_tuobiaozhoushi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_tuobiaozhoushi.Name = "ToolStripButton_tuobiaozhoushi"
        Me.ToolStripButton_tuobiaozhoushi.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton_tuobiaozhoushi.Text = "走势图表"
        Me.ToolStripButton_tuobiaozhoushi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(6, 35)
        '
        'ToolStripButton_专家预测
        '
        Me.ToolStripButton_专家预测.Image = My.Resources.Resources.IMSmallToolbarAction1
        Me.ToolStripButton_专家预测.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_专家预测.Name = "ToolStripButton_专家预测"
        Me.ToolStripButton_专家预测.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton_专家预测.Text = "获得积分"
        Me.ToolStripButton_专家预测.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton_专家预测.ToolTipText = "获得积分"
        '
        'ToolStripButton_用户注册
        '
        Me.ToolStripButton_用户注册.Image = My.Resources.Resources.verifydialog
        Me.ToolStripButton_用户注册.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_用户注册.Name = "ToolStripButton_用户注册"
        Me.ToolStripButton_用户注册.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton_用户注册.Text = "用户注册"
        Me.ToolStripButton_用户注册.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_siteindex
        '
        Me.ToolStripButton_siteindex.Image = My.Resources.Resources.IDI_NAVIGATE_HOME_NORMAL
        Me.ToolStripButton_siteindex.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_siteindex.Name = "ToolStripButton_siteindex"
        Me.ToolStripButton_siteindex.Size = New System.Drawing.Size(57, 32)
        Me.ToolStripButton_siteindex.Text = "网站主页"
        Me.ToolStripButton_siteindex.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_fromcolse
        '
        Me.ToolStripButton_fromcolse.Image = My.Resources.Resources._stop
        Me.ToolStripButton_fromcolse.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_fromcolse.Name = "ToolStripButton_fromcolse"
        Me.ToolStripButton_fromcolse.Size = New System.Drawing.Size(45, 32)
        Me.ToolStripButton_fromcolse.Text = "退　出"
        Me.ToolStripButton_fromcolse.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 35)
        '
        'ImageList_tool
        '
        Me.ImageList_tool.ImageStream = CType(resources.GetObject("ImageList_tool.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_tool.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_tool.Images.SetKeyName(0, "UBCGlobal.ico")
        Me.ImageList_tool.Images.SetKeyName(1, "verifydialog.ico")
        Me.ImageList_tool.Images.SetKeyName(2, "2.ico")
        Me.ImageList_tool.Images.SetKeyName(3, "03b.ico")
        Me.ImageList_tool.Images.SetKeyName(4, "4.ico")
        Me.ImageList_tool.Images.SetKeyName(5, "7.ico")
        Me.ImageList_tool.Images.SetKeyName(6, "11.ico")
        Me.ImageList_tool.Images.SetKeyName(7, "11002.ico")
        Me.ImageList_tool.Images.SetKeyName(8, "Dimension.ico")
        Me.ImageList_tool.Images.SetKeyName(9, "IMBigToolbar3DShow.ico")
        Me.ImageList_tool.Images.SetKeyName(10, "IMSmallToolbarAction.ico")
        Me.ImageList_tool.Images.SetKeyName(11, "IMSmallToolbarCatch.ico")
        Me.ImageList_tool.Images.SetKeyName(12, "IMSmallToolbarQRing2.ico")
        Me.ImageList_tool.Images.SetKeyName(13, "IMSmallToolbarQuick.ico")
        Me.ImageList_tool.Images.SetKeyName(14, "KDE Settings - Control Panel.ico")
        Me.ImageList_tool.Images.SetKeyName(15, "money.ico")
        Me.ImageList_tool.Images.SetKeyName(16, "SearchButton.ico")
        Me.ImageList_tool.Images.SetKeyName(17, "System iExplorer.ico")
        Me.ImageList_tool.Images.SetKeyName(18, "Tipicon.ico")
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.ContextMenuStrip = Me.ContextMenuStrip_touzhu
        Me.GroupBox1.Controls.Add(Me.TabControl2)
        Me.GroupBox1.Controls.Add(Me.Button_menu_touzhu)
        Me.GroupBox1.Controls.Add(Me.TabControl_xuanhao)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 443)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.InitializeBetAndPickTabs()
        Me.InitializeConditions4To15()
        Me.InitializeConditions1To3And27To30()
        Me.InitializeConditions16To27()
        Me.InitializeConditions31To45And49To55()
        Me.InitializeConditions46To49AndResults()

    End Sub

End Class
