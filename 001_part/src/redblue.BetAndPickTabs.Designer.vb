Partial Public Class redblue
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeBetAndPickTabs()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(redblue))
        '
        'ContextMenuStrip_touzhu
        '
        Me.ContextMenuStrip_touzhu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.调出投注设置ToolStripMenuItem, Me.保存投注设置ToolStripMenuItem, Me.ToolStripSeparator3, Me.选择全部号码ToolStripMenuItem, Me.清空全部号码ToolStripMenuItem, Me.随机选号ToolStripMenuItem})
        Me.ContextMenuStrip_touzhu.Name = "ContextMenuStrip_touzhu"
        Me.ContextMenuStrip_touzhu.Size = New System.Drawing.Size(143, 120)
        '
        '调出投注设置ToolStripMenuItem
        '
        Me.调出投注设置ToolStripMenuItem.Name = "调出投注设置ToolStripMenuItem"
        Me.调出投注设置ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.调出投注设置ToolStripMenuItem.Text = "调出投注设置"
        '
        '保存投注设置ToolStripMenuItem
        '
        Me.保存投注设置ToolStripMenuItem.Name = "保存投注设置ToolStripMenuItem"
        Me.保存投注设置ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.保存投注设置ToolStripMenuItem.Text = "保存投注设置"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(139, 6)
        '
        '选择全部号码ToolStripMenuItem
        '
        Me.选择全部号码ToolStripMenuItem.Name = "选择全部号码ToolStripMenuItem"
        Me.选择全部号码ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.选择全部号码ToolStripMenuItem.Text = "选择全部号码"
        '
        '清空全部号码ToolStripMenuItem
        '
        Me.清空全部号码ToolStripMenuItem.Name = "清空全部号码ToolStripMenuItem"
        Me.清空全部号码ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.清空全部号码ToolStripMenuItem.Text = "清空全部号码"
        '
        '随机选号ToolStripMenuItem
        '
        Me.随机选号ToolStripMenuItem.Name = "随机选号ToolStripMenuItem"
        Me.随机选号ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.随机选号ToolStripMenuItem.Text = "随机选号"
        '
        'TabControl2
        '
        Me.TabControl2.ContextMenuStrip = Me.ContextMenuStrip_touzhu
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.HotTrack = True
        Me.TabControl2.ItemSize = New System.Drawing.Size(50, 20)
        Me.TabControl2.Location = New System.Drawing.Point(3, 318)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = New System.Drawing.Point(3, 3)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.ShowToolTips = True
        Me.TabControl2.Size = New System.Drawing.Size(258, 122)
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl2.TabIndex = 6
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.Button_add_danma)
        Me.TabPage3.Controls.Add(Me.TextBox_add_danma)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.ComboBox_fushi)
        Me.TabPage3.Controls.Add(Me.ComboBox_base_suoshui)
        Me.TabPage3.Controls.Add(Me.ComboBox_fushi_suoshui)
        Me.TabPage3.Controls.Add(Me.CheckBox_add_danma)
        Me.TabPage3.Controls.Add(Me.RadioButton_fushi_suoshui)
        Me.TabPage3.Controls.Add(Me.RadioButton_base_suoshui)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TabPage3.Size = New System.Drawing.Size(250, 94)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "缩水"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button_add_danma
        '
        Me.Button_add_danma.Enabled = False
        Me.Button_add_danma.FlatAppearance.BorderSize = 0
        Me.Button_add_danma.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_add_danma.Image = CType(resources.GetObject("Button_add_danma.Image"), System.Drawing.Image)
        Me.Button_add_danma.Location = New System.Drawing.Point(208, 61)
        Me.Button_add_danma.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_add_danma.Name = "Button_add_danma"
        Me.Button_add_danma.Size = New System.Drawing.Size(25, 25)
        Me.Button_add_danma.TabIndex = 12
        Me.ToolTip.SetToolTip(Me.Button_add_danma, "选择胆码")
        Me.Button_add_danma.UseVisualStyleBackColor = True
        '
        'TextBox_add_danma
        '
        Me.TextBox_add_danma.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_add_danma.Location = New System.Drawing.Point(86, 66)
        Me.TextBox_add_danma.Name = "TextBox_add_danma"
        Me.TextBox_add_danma.Size = New System.Drawing.Size(119, 14)
        Me.TextBox_add_danma.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel2.Location = New System.Drawing.Point(85, 82)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(120, 1)
        Me.Panel2.TabIndex = 9
        '
        'ComboBox_fushi
        '
        Me.ComboBox_fushi.FormattingEnabled = True
        Me.ComboBox_fushi.Items.AddRange(New Object() {"复式六", "复式七", "复式八", "复式九"})
        Me.ComboBox_fushi.Location = New System.Drawing.Point(159, 37)
        Me.ComboBox_fushi.Name = "ComboBox_fushi"
        Me.ComboBox_fushi.Size = New System.Drawing.Size(69, 20)
        Me.ComboBox_fushi.TabIndex = 8
        Me.ComboBox_fushi.Text = "复式六"
        '
        'ComboBox_base_suoshui
        '
        Me.ComboBox_base_suoshui.DisplayMember = "0"
        Me.ComboBox_base_suoshui.FormattingEnabled = True
        Me.ComboBox_base_suoshui.Items.AddRange(New Object() {"中5保4", "中5保3", "中4保4", "中4保3", "中3保3", "中3保2", "中2保2"})
        Me.ComboBox_base_suoshui.Location = New System.Drawing.Point(86, 12)
        Me.ComboBox_base_suoshui.Name = "ComboBox_base_suoshui"
        Me.ComboBox_base_suoshui.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox_base_suoshui.TabIndex = 7
        Me.ComboBox_base_suoshui.Text = "中5保4"
        '
        'ComboBox_fushi_suoshui
        '
        Me.ComboBox_fushi_suoshui.FormattingEnabled = True
        Me.ComboBox_fushi_suoshui.Items.AddRange(New Object() {"中7保5", "中7保5", "中7保4", "中6保5", "中6保5", "中6保4", "中5保5", "中5保4", "中5保3", "中4保4", "中4保3", "中3保3", "中3保2", "中2保2"})
        Me.ComboBox_fushi_suoshui.Location = New System.Drawing.Point(86, 37)
        Me.ComboBox_fushi_suoshui.Name = "ComboBox_fushi_suoshui"
        Me.ComboBox_fushi_suoshui.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox_fushi_suoshui.TabIndex = 5
        Me.ComboBox_fushi_suoshui.Text = "中5保5"
        '
        'CheckBox_add_danma
        '
        Me.CheckBox_add_danma.AutoSize = True
        Me.CheckBox_add_danma.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_add_danma.Location = New System.Drawing.Point(11, 67)
        Me.CheckBox_add_danma.Name = "CheckBox_add_danma"
        Me.CheckBox_add_danma.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_add_danma.TabIndex = 5
        Me.CheckBox_add_danma.Text = "加胆缩水"
        Me.CheckBox_add_danma.UseVisualStyleBackColor = False
        '
        'RadioButton_fushi_suoshui
        '
        Me.RadioButton_fushi_suoshui.AutoSize = True
        Me.RadioButton_fushi_suoshui.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_fushi_suoshui.Location = New System.Drawing.Point(11, 39)
        Me.RadioButton_fushi_suoshui.Name = "RadioButton_fushi_suoshui"
        Me.RadioButton_fushi_suoshui.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_fushi_suoshui.TabIndex = 6
        Me.RadioButton_fushi_suoshui.TabStop = True
        Me.RadioButton_fushi_suoshui.Text = "复式缩水"
        Me.RadioButton_fushi_suoshui.UseVisualStyleBackColor = False
        '
        'RadioButton_base_suoshui
        '
        Me.RadioButton_base_suoshui.AutoSize = True
        Me.RadioButton_base_suoshui.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_base_suoshui.Checked = True
        Me.RadioButton_base_suoshui.Location = New System.Drawing.Point(11, 14)
        Me.RadioButton_base_suoshui.Name = "RadioButton_base_suoshui"
        Me.RadioButton_base_suoshui.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_base_suoshui.TabIndex = 5
        Me.RadioButton_base_suoshui.TabStop = True
        Me.RadioButton_base_suoshui.Text = "标准缩水"
        Me.RadioButton_base_suoshui.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.Button_lenghaozhushui)
        Me.TabPage4.Controls.Add(Me.TextBox_linghao_zhushui)
        Me.TabPage4.Controls.Add(Me.Panel6)
        Me.TabPage4.Controls.Add(Me.RadioButton_lenghao_zhushui)
        Me.TabPage4.Controls.Add(Me.ComboBox_biaozhun_max)
        Me.TabPage4.Controls.Add(Me.ComboBox_biaozhun_min)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.RadioButton_biaozhun_zhushui)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(250, 94)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "注水"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button_lenghaozhushui
        '
        Me.Button_lenghaozhushui.Enabled = False
        Me.Button_lenghaozhushui.FlatAppearance.BorderSize = 0
        Me.Button_lenghaozhushui.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_lenghaozhushui.Image = CType(resources.GetObject("Button_lenghaozhushui.Image"), System.Drawing.Image)
        Me.Button_lenghaozhushui.Location = New System.Drawing.Point(207, 45)
        Me.Button_lenghaozhushui.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_lenghaozhushui.Name = "Button_lenghaozhushui"
        Me.Button_lenghaozhushui.Size = New System.Drawing.Size(25, 25)
        Me.Button_lenghaozhushui.TabIndex = 18
        Me.ToolTip.SetToolTip(Me.Button_lenghaozhushui, "冷号注水")
        Me.Button_lenghaozhushui.UseVisualStyleBackColor = True
        '
        'TextBox_linghao_zhushui
        '
        Me.TextBox_linghao_zhushui.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_linghao_zhushui.Location = New System.Drawing.Point(85, 50)
        Me.TextBox_linghao_zhushui.Name = "TextBox_linghao_zhushui"
        Me.TextBox_linghao_zhushui.Size = New System.Drawing.Size(119, 14)
        Me.TextBox_linghao_zhushui.TabIndex = 17
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel6.Location = New System.Drawing.Point(84, 66)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(120, 1)
        Me.Panel6.TabIndex = 16
        '
        'RadioButton_lenghao_zhushui
        '
        Me.RadioButton_lenghao_zhushui.AutoSize = True
        Me.RadioButton_lenghao_zhushui.Location = New System.Drawing.Point(14, 51)
        Me.RadioButton_lenghao_zhushui.Name = "RadioButton_lenghao_zhushui"
        Me.RadioButton_lenghao_zhushui.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_lenghao_zhushui.TabIndex = 14
        Me.RadioButton_lenghao_zhushui.TabStop = True
        Me.RadioButton_lenghao_zhushui.Text = "冷号注水"
        Me.RadioButton_lenghao_zhushui.UseVisualStyleBackColor = True
        '
        'ComboBox_biaozhun_max
        '
        Me.ComboBox_biaozhun_max.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ComboBox_biaozhun_max.DisplayMember = "0"
        Me.ComboBox_biaozhun_max.FormattingEnabled = True
        Me.ComboBox_biaozhun_max.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_biaozhun_max.Location = New System.Drawing.Point(196, 11)
        Me.ComboBox_biaozhun_max.Name = "ComboBox_biaozhun_max"
        Me.ComboBox_biaozhun_max.Size = New System.Drawing.Size(40, 20)
        Me.ComboBox_biaozhun_max.TabIndex = 13
        Me.ComboBox_biaozhun_max.Text = "3"
        '
        'ComboBox_biaozhun_min
        '
        Me.ComboBox_biaozhun_min.DisplayMember = "0"
        Me.ComboBox_biaozhun_min.FormattingEnabled = True
        Me.ComboBox_biaozhun_min.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_biaozhun_min.Location = New System.Drawing.Point(83, 12)
        Me.ComboBox_biaozhun_min.Name = "ComboBox_biaozhun_min"
        Me.ComboBox_biaozhun_min.Size = New System.Drawing.Size(40, 20)
        Me.ComboBox_biaozhun_min.TabIndex = 11
        Me.ComboBox_biaozhun_min.Text = "2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(121, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 12)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "≤复式测中≤"
        '
        'RadioButton_biaozhun_zhushui
        '
        Me.RadioButton_biaozhun_zhushui.AutoSize = True
        Me.RadioButton_biaozhun_zhushui.Checked = True
        Me.RadioButton_biaozhun_zhushui.Location = New System.Drawing.Point(14, 14)
        Me.RadioButton_biaozhun_zhushui.Name = "RadioButton_biaozhun_zhushui"
        Me.RadioButton_biaozhun_zhushui.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_biaozhun_zhushui.TabIndex = 6
        Me.RadioButton_biaozhun_zhushui.TabStop = True
        Me.RadioButton_biaozhun_zhushui.Text = "标准注水"
        Me.RadioButton_biaozhun_zhushui.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.Button_weihao_diejia)
        Me.TabPage5.Controls.Add(Me.Button_fengzhu_diejia)
        Me.TabPage5.Controls.Add(Me.Button_putong_dantuo)
        Me.TabPage5.Controls.Add(Me.TextBox_weihao_diejia)
        Me.TabPage5.Controls.Add(Me.Panel9)
        Me.TabPage5.Controls.Add(Me.RadioButton_weihao_diejia)
        Me.TabPage5.Controls.Add(Me.TextBox_fengzhu_diejia)
        Me.TabPage5.Controls.Add(Me.Panel8)
        Me.TabPage5.Controls.Add(Me.RadioButton_fenzhu_diejia)
        Me.TabPage5.Controls.Add(Me.TextBox_putong_dantuo)
        Me.TabPage5.Controls.Add(Me.Panel7)
        Me.TabPage5.Controls.Add(Me.RadioButton_putong_dantuo)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(250, 94)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "胆拖"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button_weihao_diejia
        '
        Me.Button_weihao_diejia.Enabled = False
        Me.Button_weihao_diejia.FlatAppearance.BorderSize = 0
        Me.Button_weihao_diejia.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_weihao_diejia.Image = CType(resources.GetObject("Button_weihao_diejia.Image"), System.Drawing.Image)
        Me.Button_weihao_diejia.Location = New System.Drawing.Point(206, 58)
        Me.Button_weihao_diejia.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_weihao_diejia.Name = "Button_weihao_diejia"
        Me.Button_weihao_diejia.Size = New System.Drawing.Size(25, 25)
        Me.Button_weihao_diejia.TabIndex = 29
        Me.ToolTip.SetToolTip(Me.Button_weihao_diejia, "尾号叠加选号")
        Me.Button_weihao_diejia.UseVisualStyleBackColor = True
        '
        'Button_fengzhu_diejia
        '
        Me.Button_fengzhu_diejia.Enabled = False
        Me.Button_fengzhu_diejia.FlatAppearance.BorderSize = 0
        Me.Button_fengzhu_diejia.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_fengzhu_diejia.Image = CType(resources.GetObject("Button_fengzhu_diejia.Image"), System.Drawing.Image)
        Me.Button_fengzhu_diejia.Location = New System.Drawing.Point(206, 33)
        Me.Button_fengzhu_diejia.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_fengzhu_diejia.Name = "Button_fengzhu_diejia"
        Me.Button_fengzhu_diejia.Size = New System.Drawing.Size(25, 25)
        Me.Button_fengzhu_diejia.TabIndex = 28
        Me.ToolTip.SetToolTip(Me.Button_fengzhu_diejia, "分组叠加选号")
        Me.Button_fengzhu_diejia.UseVisualStyleBackColor = True
        '
        'Button_putong_dantuo
        '
        Me.Button_putong_dantuo.FlatAppearance.BorderSize = 0
        Me.Button_putong_dantuo.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_putong_dantuo.Image = CType(resources.GetObject("Button_putong_dantuo.Image"), System.Drawing.Image)
        Me.Button_putong_dantuo.Location = New System.Drawing.Point(206, 8)
        Me.Button_putong_dantuo.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_putong_dantuo.Name = "Button_putong_dantuo"
        Me.Button_putong_dantuo.Size = New System.Drawing.Size(25, 25)
        Me.Button_putong_dantuo.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.Button_putong_dantuo, "普通胆拖选胆")
        Me.Button_putong_dantuo.UseVisualStyleBackColor = True
        '
        'TextBox_weihao_diejia
        '
        Me.TextBox_weihao_diejia.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_weihao_diejia.Location = New System.Drawing.Point(84, 63)
        Me.TextBox_weihao_diejia.Name = "TextBox_weihao_diejia"
        Me.TextBox_weihao_diejia.Size = New System.Drawing.Size(119, 14)
        Me.TextBox_weihao_diejia.TabIndex = 26
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel9.Location = New System.Drawing.Point(83, 79)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(120, 1)
        Me.Panel9.TabIndex = 25
        '
        'RadioButton_weihao_diejia
        '
        Me.RadioButton_weihao_diejia.AutoSize = True
        Me.RadioButton_weihao_diejia.Location = New System.Drawing.Point(14, 64)
        Me.RadioButton_weihao_diejia.Name = "RadioButton_weihao_diejia"
        Me.RadioButton_weihao_diejia.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_weihao_diejia.TabIndex = 3
        Me.RadioButton_weihao_diejia.Text = "尾号叠加"
        Me.RadioButton_weihao_diejia.UseVisualStyleBackColor = True
        '
        'TextBox_fengzhu_diejia
        '
        Me.TextBox_fengzhu_diejia.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_fengzhu_diejia.Location = New System.Drawing.Point(84, 38)
        Me.TextBox_fengzhu_diejia.Name = "TextBox_fengzhu_diejia"
        Me.TextBox_fengzhu_diejia.Size = New System.Drawing.Size(119, 14)
        Me.TextBox_fengzhu_diejia.TabIndex = 23
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel8.Location = New System.Drawing.Point(83, 54)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(120, 1)
        Me.Panel8.TabIndex = 22
        '
        'RadioButton_fenzhu_diejia
        '
        Me.RadioButton_fenzhu_diejia.AutoSize = True
        Me.RadioButton_fenzhu_diejia.Location = New System.Drawing.Point(14, 39)
        Me.RadioButton_fenzhu_diejia.Name = "RadioButton_fenzhu_diejia"
        Me.RadioButton_fenzhu_diejia.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_fenzhu_diejia.TabIndex = 2
        Me.RadioButton_fenzhu_diejia.Text = "分组叠加"
        Me.RadioButton_fenzhu_diejia.UseVisualStyleBackColor = True
        '
        'TextBox_putong_dantuo
        '
        Me.TextBox_putong_dantuo.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_putong_dantuo.Location = New System.Drawing.Point(84, 13)
        Me.TextBox_putong_dantuo.Name = "TextBox_putong_dantuo"
        Me.TextBox_putong_dantuo.Size = New System.Drawing.Size(119, 14)
        Me.TextBox_putong_dantuo.TabIndex = 20
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel7.Location = New System.Drawing.Point(83, 29)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(120, 1)
        Me.Panel7.TabIndex = 19
        '
        'RadioButton_putong_dantuo
        '
        Me.RadioButton_putong_dantuo.AutoSize = True
        Me.RadioButton_putong_dantuo.Checked = True
        Me.RadioButton_putong_dantuo.Location = New System.Drawing.Point(14, 14)
        Me.RadioButton_putong_dantuo.Name = "RadioButton_putong_dantuo"
        Me.RadioButton_putong_dantuo.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_putong_dantuo.TabIndex = 1
        Me.RadioButton_putong_dantuo.TabStop = True
        Me.RadioButton_putong_dantuo.Text = "普通胆拖"
        Me.RadioButton_putong_dantuo.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Transparent
        Me.TabPage6.Controls.Add(Me.RadioButton8)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(250, 94)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "全排"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Location = New System.Drawing.Point(14, 14)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(119, 16)
        Me.RadioButton8.TabIndex = 6
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "全排组合(中5保5)"
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'Button_menu_touzhu
        '
        Me.Button_menu_touzhu.ContextMenuStrip = Me.ContextMenuStrip_touzhu
        Me.Button_menu_touzhu.Location = New System.Drawing.Point(184, 11)
        Me.Button_menu_touzhu.Name = "Button_menu_touzhu"
        Me.Button_menu_touzhu.Size = New System.Drawing.Size(76, 23)
        Me.Button_menu_touzhu.TabIndex = 3
        Me.Button_menu_touzhu.Text = "投注操作↓"
        Me.Button_menu_touzhu.UseVisualStyleBackColor = True
        '
        'TabControl_xuanhao
        '
        Me.TabControl_xuanhao.ContextMenuStrip = Me.ContextMenuStrip_touzhu
        Me.TabControl_xuanhao.Controls.Add(Me.TabPage1)
        Me.TabControl_xuanhao.Controls.Add(Me.TabPage2)
        Me.TabControl_xuanhao.HotTrack = True
        Me.TabControl_xuanhao.ImageList = Me.ImageList_tool
        Me.TabControl_xuanhao.Location = New System.Drawing.Point(3, 41)
        Me.TabControl_xuanhao.Name = "TabControl_xuanhao"
        Me.TabControl_xuanhao.SelectedIndex = 0
        Me.TabControl_xuanhao.Size = New System.Drawing.Size(258, 277)
        Me.TabControl_xuanhao.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel_blueball)
        Me.TabPage1.Controls.Add(Me.Button_blueball_Stochastic)
        Me.TabPage1.Controls.Add(Me.TextBox_blueball_input)
        Me.TabPage1.Controls.Add(Me.Button_blueball_clear)
        Me.TabPage1.Controls.Add(Me.Button_blueball_all)
        Me.TabPage1.Controls.Add(Me.Button_blueball_Instead)
        Me.TabPage1.Controls.Add(Me.Button_blueball_input)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Button_blueball_zhineng)
        Me.TabPage1.Controls.Add(Me.Button_redball_Stochastic)
        Me.TabPage1.Controls.Add(Me.TextBox_redball_input)
        Me.TabPage1.Controls.Add(Me.Panel_redball)
        Me.TabPage1.Controls.Add(Me.Button_redball_clear)
        Me.TabPage1.Controls.Add(Me.Button_redball_all)
        Me.TabPage1.Controls.Add(Me.Button_redball_Instead)
        Me.TabPage1.Controls.Add(Me.Button_redball_input)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Button_redball_zhineng)
        Me.TabPage1.ImageKey = "money.ico"
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(250, 250)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "标准选号"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel_blueball
        '
        Me.Panel_blueball.Location = New System.Drawing.Point(1, 173)
        Me.Panel_blueball.Name = "Panel_blueball"
        Me.Panel_blueball.Size = New System.Drawing.Size(248, 74)
        Me.Panel_blueball.TabIndex = 21
        '
        'Button_blueball_Stochastic
        '
        Me.Button_blueball_Stochastic.FlatAppearance.BorderSize = 0
        Me.Button_blueball_Stochastic.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_Stochastic.Location = New System.Drawing.Point(227, 148)
        Me.Button_blueball_Stochastic.Name = "Button_blueball_Stochastic"
        Me.Button_blueball_Stochastic.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_Stochastic.TabIndex = 20
        Me.Button_blueball_Stochastic.Text = "机"
        Me.Button_blueball_Stochastic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_Stochastic.UseVisualStyleBackColor = True
        '
        'TextBox_blueball_input
        '
        Me.TextBox_blueball_input.Location = New System.Drawing.Point(106, 149)
        Me.TextBox_blueball_input.MaxLength = 2
        Me.TextBox_blueball_input.Multiline = True
        Me.TextBox_blueball_input.Name = "TextBox_blueball_input"
        Me.TextBox_blueball_input.Size = New System.Drawing.Size(22, 18)
        Me.TextBox_blueball_input.TabIndex = 19
        '
        'Button_blueball_clear
        '
        Me.Button_blueball_clear.FlatAppearance.BorderSize = 0
        Me.Button_blueball_clear.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_clear.Location = New System.Drawing.Point(185, 148)
        Me.Button_blueball_clear.Name = "Button_blueball_clear"
        Me.Button_blueball_clear.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_clear.TabIndex = 18
        Me.Button_blueball_clear.Text = "清"
        Me.Button_blueball_clear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_clear.UseVisualStyleBackColor = True
        '
        'Button_blueball_all
        '
        Me.Button_blueball_all.FlatAppearance.BorderSize = 0
        Me.Button_blueball_all.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_all.Location = New System.Drawing.Point(164, 148)
        Me.Button_blueball_all.Name = "Button_blueball_all"
        Me.Button_blueball_all.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_all.TabIndex = 17
        Me.Button_blueball_all.Text = "全"
        Me.Button_blueball_all.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_all.UseVisualStyleBackColor = True
        '
        'Button_blueball_Instead
        '
        Me.Button_blueball_Instead.FlatAppearance.BorderSize = 0
        Me.Button_blueball_Instead.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_Instead.Location = New System.Drawing.Point(206, 148)
        Me.Button_blueball_Instead.Name = "Button_blueball_Instead"
        Me.Button_blueball_Instead.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_Instead.TabIndex = 16
        Me.Button_blueball_Instead.Text = "反"
        Me.Button_blueball_Instead.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_Instead.UseVisualStyleBackColor = True
        '
        'Button_blueball_input
        '
        Me.Button_blueball_input.FlatAppearance.BorderSize = 0
        Me.Button_blueball_input.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_input.Location = New System.Drawing.Point(128, 148)
        Me.Button_blueball_input.Name = "Button_blueball_input"
        Me.Button_blueball_input.Size = New System.Drawing.Size(37, 20)
        Me.Button_blueball_input.TabIndex = 15
        Me.Button_blueball_input.Text = "录入"
        Me.Button_blueball_input.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_input.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "[选择后区]"
        '
        'Button_blueball_zhineng
        '
        Me.Button_blueball_zhineng.FlatAppearance.BorderSize = 0
        Me.Button_blueball_zhineng.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_zhineng.Location = New System.Drawing.Point(69, 148)
        Me.Button_blueball_zhineng.Name = "Button_blueball_zhineng"
        Me.Button_blueball_zhineng.Size = New System.Drawing.Size(37, 20)
        Me.Button_blueball_zhineng.TabIndex = 14
        Me.Button_blueball_zhineng.Text = "智能"
        Me.Button_blueball_zhineng.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_zhineng.UseVisualStyleBackColor = True
        '
        'Button_redball_Stochastic
        '
        Me.Button_redball_Stochastic.FlatAppearance.BorderSize = 0
        Me.Button_redball_Stochastic.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_Stochastic.Location = New System.Drawing.Point(227, 5)
        Me.Button_redball_Stochastic.Name = "Button_redball_Stochastic"
        Me.Button_redball_Stochastic.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_Stochastic.TabIndex = 12
        Me.Button_redball_Stochastic.Text = "机"
        Me.Button_redball_Stochastic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_Stochastic.UseVisualStyleBackColor = True
        '
        'TextBox_redball_input
        '
        Me.TextBox_redball_input.Location = New System.Drawing.Point(106, 6)
        Me.TextBox_redball_input.MaxLength = 2
        Me.TextBox_redball_input.Multiline = True
        Me.TextBox_redball_input.Name = "TextBox_redball_input"
        Me.TextBox_redball_input.Size = New System.Drawing.Size(22, 18)
        Me.TextBox_redball_input.TabIndex = 11
        '
        'Panel_redball
        '
        Me.Panel_redball.Location = New System.Drawing.Point(1, 27)
        Me.Panel_redball.Name = "Panel_redball"
        Me.Panel_redball.Size = New System.Drawing.Size(248, 116)
        Me.Panel_redball.TabIndex = 5
        '
        'Button_redball_clear
        '
        Me.Button_redball_clear.FlatAppearance.BorderSize = 0
        Me.Button_redball_clear.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_clear.Location = New System.Drawing.Point(185, 5)
        Me.Button_redball_clear.Name = "Button_redball_clear"
        Me.Button_redball_clear.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_clear.TabIndex = 9
        Me.Button_redball_clear.Text = "清"
        Me.Button_redball_clear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_clear.UseVisualStyleBackColor = True
        '
        'Button_redball_all
        '
        Me.Button_redball_all.FlatAppearance.BorderSize = 0
        Me.Button_redball_all.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_all.Location = New System.Drawing.Point(164, 5)
        Me.Button_redball_all.Name = "Button_redball_all"
        Me.Button_redball_all.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_all.TabIndex = 8
        Me.Button_redball_all.Text = "全"
        Me.Button_redball_all.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_all.UseVisualStyleBackColor = True
        '
        'Button_redball_Instead
        '
        Me.Button_redball_Instead.FlatAppearance.BorderSize = 0
        Me.Button_redball_Instead.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_Instead.Location = New System.Drawing.Point(206, 5)
        Me.Button_redball_Instead.Name = "Button_redball_Instead"
        Me.Button_redball_Instead.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_Instead.TabIndex = 7
        Me.Button_redball_Instead.Text = "反"
        Me.Button_redball_Instead.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_Instead.UseVisualStyleBackColor = True
        '
        'Button_redball_input
        '
        Me.Button_redball_input.FlatAppearance.BorderSize = 0
        Me.Button_redball_input.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_input.Location = New System.Drawing.Point(128, 5)
        Me.Button_redball_input.Name = "Button_redball_input"
        Me.Button_redball_input.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_input.TabIndex = 6
        Me.Button_redball_input.Text = "录入"
        Me.Button_redball_input.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_input.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "[选择前区]"
        '
        'Button_redball_zhineng
        '
        Me.Button_redball_zhineng.FlatAppearance.BorderSize = 0
        Me.Button_redball_zhineng.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_zhineng.Location = New System.Drawing.Point(69, 5)
        Me.Button_redball_zhineng.Name = "Button_redball_zhineng"
        Me.Button_redball_zhineng.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_zhineng.TabIndex = 5
        Me.Button_redball_zhineng.Text = "智能"
        Me.Button_redball_zhineng.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_zhineng.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button_blueball_1)
        Me.TabPage2.Controls.Add(Me.Button_redball_6)
        Me.TabPage2.Controls.Add(Me.Button_redball_5)
        Me.TabPage2.Controls.Add(Me.Button_redball_4)
        Me.TabPage2.Controls.Add(Me.Button_redball_3)
        Me.TabPage2.Controls.Add(Me.Button_redball_2)
        Me.TabPage2.Controls.Add(Me.Button_redball_1)
        Me.TabPage2.Controls.Add(Me.TextBox_blueball_1)
        Me.TabPage2.Controls.Add(Me.TextBox_redball_6)
        Me.TabPage2.Controls.Add(Me.TextBox_redball_5)
        Me.TabPage2.Controls.Add(Me.TextBox_redball_4)
        Me.TabPage2.Controls.Add(Me.TextBox_redball_3)
        Me.TabPage2.Controls.Add(Me.TextBox_redball_2)
        Me.TabPage2.Controls.Add(Me.TextBox_redball_1)
        Me.TabPage2.Controls.Add(Me.CheckBox_blueball_1)
        Me.TabPage2.Controls.Add(Me.CheckBox_redball_6)
        Me.TabPage2.Controls.Add(Me.CheckBox_redball_5)
        Me.TabPage2.Controls.Add(Me.CheckBox_redball_4)
        Me.TabPage2.Controls.Add(Me.CheckBox_redball_3)
        Me.TabPage2.Controls.Add(Me.CheckBox_redball_2)
        Me.TabPage2.Controls.Add(Me.CheckBox_redball_1)
        Me.TabPage2.Controls.Add(Me.Panel11)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.ImageKey = "IMSmallToolbarQRing2.ico"
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(250, 250)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "位势选号"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button_blueball_1
        '
        Me.Button_blueball_1.FlatAppearance.BorderSize = 0
        Me.Button_blueball_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_1.Location = New System.Drawing.Point(184, 195)
        Me.Button_blueball_1.Name = "Button_blueball_1"
        Me.Button_blueball_1.Size = New System.Drawing.Size(37, 20)
        Me.Button_blueball_1.TabIndex = 7
        Me.Button_blueball_1.Text = "选号"
        Me.Button_blueball_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_1.UseVisualStyleBackColor = True
        '
        'Button_redball_6
        '
        Me.Button_redball_6.FlatAppearance.BorderSize = 0
        Me.Button_redball_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_6.Location = New System.Drawing.Point(184, 161)
        Me.Button_redball_6.Name = "Button_redball_6"
        Me.Button_redball_6.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_6.TabIndex = 6
        Me.Button_redball_6.Text = "选号"
        Me.Button_redball_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_6.UseVisualStyleBackColor = True
        Me.Button_redball_6.Visible = False
        '
        'Button_redball_5
        '
        Me.Button_redball_5.FlatAppearance.BorderSize = 0
        Me.Button_redball_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_5.Location = New System.Drawing.Point(184, 137)
        Me.Button_redball_5.Name = "Button_redball_5"
        Me.Button_redball_5.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_5.TabIndex = 5
        Me.Button_redball_5.Text = "选号"
        Me.Button_redball_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_5.UseVisualStyleBackColor = True
        '
        'Button_redball_4
        '
        Me.Button_redball_4.FlatAppearance.BorderSize = 0
        Me.Button_redball_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_4.Location = New System.Drawing.Point(184, 113)
        Me.Button_redball_4.Name = "Button_redball_4"
        Me.Button_redball_4.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_4.TabIndex = 4
        Me.Button_redball_4.Text = "选号"
        Me.Button_redball_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_4.UseVisualStyleBackColor = True
        '
        'Button_redball_3
        '
        Me.Button_redball_3.FlatAppearance.BorderSize = 0
        Me.Button_redball_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_3.Location = New System.Drawing.Point(184, 90)
        Me.Button_redball_3.Name = "Button_redball_3"
        Me.Button_redball_3.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_3.TabIndex = 3
        Me.Button_redball_3.Text = "选号"
        Me.Button_redball_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_3.UseVisualStyleBackColor = True
        '
        'Button_redball_2
        '
        Me.Button_redball_2.FlatAppearance.BorderSize = 0
        Me.Button_redball_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_2.Location = New System.Drawing.Point(184, 66)
        Me.Button_redball_2.Name = "Button_redball_2"
        Me.Button_redball_2.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_2.TabIndex = 2
        Me.Button_redball_2.Text = "选号"
        Me.Button_redball_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_2.UseVisualStyleBackColor = True
        '
        'Button_redball_1
        '
        Me.Button_redball_1.FlatAppearance.BorderSize = 0
        Me.Button_redball_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_1.Location = New System.Drawing.Point(184, 42)
        Me.Button_redball_1.Name = "Button_redball_1"
        Me.Button_redball_1.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_1.TabIndex = 1
        Me.Button_redball_1.Text = "选号"
        Me.Button_redball_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_1.UseVisualStyleBackColor = True
        '
        'TextBox_blueball_1
        '
        Me.TextBox_blueball_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_blueball_1.Location = New System.Drawing.Point(70, 197)
        Me.TextBox_blueball_1.MaxLength = 100
        Me.TextBox_blueball_1.Multiline = True
        Me.TextBox_blueball_1.Name = "TextBox_blueball_1"
        Me.TextBox_blueball_1.Size = New System.Drawing.Size(108, 18)
        Me.TextBox_blueball_1.TabIndex = 7
        '
        'TextBox_redball_6
        '
        Me.TextBox_redball_6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_redball_6.Location = New System.Drawing.Point(70, 163)
        Me.TextBox_redball_6.MaxLength = 100
        Me.TextBox_redball_6.Multiline = True
        Me.TextBox_redball_6.Name = "TextBox_redball_6"
        Me.TextBox_redball_6.ReadOnly = True
        Me.TextBox_redball_6.Size = New System.Drawing.Size(108, 18)
        Me.TextBox_redball_6.TabIndex = 6
        Me.TextBox_redball_6.Visible = False
        '
        'TextBox_redball_5
        '
        Me.TextBox_redball_5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_redball_5.Location = New System.Drawing.Point(70, 139)
        Me.TextBox_redball_5.MaxLength = 100
        Me.TextBox_redball_5.Multiline = True
        Me.TextBox_redball_5.Name = "TextBox_redball_5"
        Me.TextBox_redball_5.ReadOnly = True
        Me.TextBox_redball_5.Size = New System.Drawing.Size(108, 18)
        Me.TextBox_redball_5.TabIndex = 5
        '
        'TextBox_redball_4
        '
        Me.TextBox_redball_4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_redball_4.Location = New System.Drawing.Point(70, 115)
        Me.TextBox_redball_4.MaxLength = 100
        Me.TextBox_redball_4.Multiline = True
        Me.TextBox_redball_4.Name = "TextBox_redball_4"
        Me.TextBox_redball_4.ReadOnly = True
        Me.TextBox_redball_4.Size = New System.Drawing.Size(108, 18)
        Me.TextBox_redball_4.TabIndex = 4
        '
        'TextBox_redball_3
        '
        Me.TextBox_redball_3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_redball_3.Location = New System.Drawing.Point(70, 91)
        Me.TextBox_redball_3.MaxLength = 100
        Me.TextBox_redball_3.Multiline = True
        Me.TextBox_redball_3.Name = "TextBox_redball_3"
        Me.TextBox_redball_3.ReadOnly = True
        Me.TextBox_redball_3.Size = New System.Drawing.Size(108, 18)
        Me.TextBox_redball_3.TabIndex = 3
        '
        'TextBox_redball_2
        '
        Me.TextBox_redball_2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_redball_2.Location = New System.Drawing.Point(70, 67)
        Me.TextBox_redball_2.MaxLength = 100
        Me.TextBox_redball_2.Multiline = True
        Me.TextBox_redball_2.Name = "TextBox_redball_2"
        Me.TextBox_redball_2.ReadOnly = True
        Me.TextBox_redball_2.Size = New System.Drawing.Size(108, 18)
        Me.TextBox_redball_2.TabIndex = 2
        '
        'TextBox_redball_1
        '
        Me.TextBox_redball_1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_redball_1.Location = New System.Drawing.Point(70, 43)
        Me.TextBox_redball_1.MaxLength = 100
        Me.TextBox_redball_1.Multiline = True
        Me.TextBox_redball_1.Name = "TextBox_redball_1"
        Me.TextBox_redball_1.ReadOnly = True
        Me.TextBox_redball_1.Size = New System.Drawing.Size(108, 18)
        Me.TextBox_redball_1.TabIndex = 1
        '
        'CheckBox_blueball_1
        '
        Me.CheckBox_blueball_1.AutoSize = True
        Me.CheckBox_blueball_1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blueball_1.Location = New System.Drawing.Point(11, 199)
        Me.CheckBox_blueball_1.Name = "CheckBox_blueball_1"
        Me.CheckBox_blueball_1.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_blueball_1.TabIndex = 7
        Me.CheckBox_blueball_1.Text = "后　区"
        Me.CheckBox_blueball_1.UseVisualStyleBackColor = False
        '
        'CheckBox_redball_6
        '
        Me.CheckBox_redball_6.AutoSize = True
        Me.CheckBox_redball_6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_redball_6.Location = New System.Drawing.Point(11, 165)
        Me.CheckBox_redball_6.Name = "CheckBox_redball_6"
        Me.CheckBox_redball_6.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_redball_6.TabIndex = 6
        Me.CheckBox_redball_6.Text = "前区六"
        Me.CheckBox_redball_6.UseVisualStyleBackColor = False
        Me.CheckBox_redball_6.Visible = False
        '
        'CheckBox_redball_5
        '
        Me.CheckBox_redball_5.AutoSize = True
        Me.CheckBox_redball_5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_redball_5.Location = New System.Drawing.Point(11, 141)
        Me.CheckBox_redball_5.Name = "CheckBox_redball_5"
        Me.CheckBox_redball_5.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_redball_5.TabIndex = 5
        Me.CheckBox_redball_5.Text = "前区五"
        Me.CheckBox_redball_5.UseVisualStyleBackColor = False
        '
        'CheckBox_redball_4
        '
        Me.CheckBox_redball_4.AutoSize = True
        Me.CheckBox_redball_4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_redball_4.Location = New System.Drawing.Point(11, 117)
        Me.CheckBox_redball_4.Name = "CheckBox_redball_4"
        Me.CheckBox_redball_4.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_redball_4.TabIndex = 4
        Me.CheckBox_redball_4.Text = "前区四"
        Me.CheckBox_redball_4.UseVisualStyleBackColor = False
        '
        'CheckBox_redball_3
        '
        Me.CheckBox_redball_3.AutoSize = True
        Me.CheckBox_redball_3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_redball_3.Location = New System.Drawing.Point(11, 93)
        Me.CheckBox_redball_3.Name = "CheckBox_redball_3"
        Me.CheckBox_redball_3.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_redball_3.TabIndex = 3
        Me.CheckBox_redball_3.Text = "前区三"
        Me.CheckBox_redball_3.UseVisualStyleBackColor = False
        '
        'CheckBox_redball_2
        '
        Me.CheckBox_redball_2.AutoSize = True
        Me.CheckBox_redball_2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_redball_2.Location = New System.Drawing.Point(11, 69)
        Me.CheckBox_redball_2.Name = "CheckBox_redball_2"
        Me.CheckBox_redball_2.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_redball_2.TabIndex = 2
        Me.CheckBox_redball_2.Text = "前区二"
        Me.CheckBox_redball_2.UseVisualStyleBackColor = False
        '
        'CheckBox_redball_1
        '
        Me.CheckBox_redball_1.AutoSize = True
        Me.CheckBox_redball_1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_redball_1.Location = New System.Drawing.Point(11, 44)
        Me.CheckBox_redball_1.Name = "CheckBox_redball_1"
        Me.CheckBox_redball_1.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_redball_1.TabIndex = 1
        Me.CheckBox_redball_1.Text = "前区一"
        Me.CheckBox_redball_1.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.GrayText
        Me.Panel11.Location = New System.Drawing.Point(4, 28)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(240, 1)
        Me.Panel11.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(120, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 12)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "[选取号码]"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "[号码位]"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GrayText
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(265, 1)
        Me.Panel1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "①设置复式投注并投注"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabe_version, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel_选号模式, Me.ToolStripStatusLabel_当前时间})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 536)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(974, 22)
        Me.StatusStrip.TabIndex = 4
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabe_version
        '
        Me.ToolStripStatusLabe_version.AutoSize = False
        Me.ToolStripStatusLabe_version.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabe_version.Name = "ToolStripStatusLabe_version"
        Me.ToolStripStatusLabe_version.Size = New System.Drawing.Size(150, 17)
        Me.ToolStripStatusLabe_version.Text = "软件版本："
        Me.ToolStripStatusLabe_version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel2.ImageTransparentColor = System.Drawing.Color.Silver
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(120, 17)
        Me.ToolStripStatusLabel2.Text = "授权状态：未注册"
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel_当前时间
        '
        Me.ToolStripStatusLabel_当前时间.AutoSize = False
        Me.ToolStripStatusLabel_当前时间.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel_当前时间.Name = "ToolStripStatusLabel_当前时间"
        Me.ToolStripStatusLabel_当前时间.Size = New System.Drawing.Size(260, 17)
        Me.ToolStripStatusLabel_当前时间.Text = "当前时间："
        '
        'GroupBox2
        '
        Me.GroupBox2.ContextMenuStrip = Me.ContextMenuStrip_guolv
        Me.GroupBox2.Controls.Add(Me.TabControl3)
        Me.GroupBox2.Controls.Add(Me.Button_Menu_guolv)
        Me.GroupBox2.Controls.Add(Me.Panel3)
    End Sub

End Class
