Partial Class redblue
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeConditions4To15()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(267, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(268, 443)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        '
        'ContextMenuStrip_guolv
        '
        Me.ContextMenuStrip_guolv.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.调出过滤设置ToolStripMenuItem, Me.保存过滤设置ToolStripMenuItem, Me.ToolStripSeparator4, Me.清空过滤条件ToolStripMenuItem, Me.过滤回收ToolStripMenuItem})
        Me.ContextMenuStrip_guolv.Name = "ContextMenuStrip_guolv"
        Me.ContextMenuStrip_guolv.Size = New System.Drawing.Size(143, 98)
        '
        '调出过滤设置ToolStripMenuItem
        '
        Me.调出过滤设置ToolStripMenuItem.Name = "调出过滤设置ToolStripMenuItem"
        Me.调出过滤设置ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.调出过滤设置ToolStripMenuItem.Text = "调出过滤设置"
        '
        '保存过滤设置ToolStripMenuItem
        '
        Me.保存过滤设置ToolStripMenuItem.Name = "保存过滤设置ToolStripMenuItem"
        Me.保存过滤设置ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.保存过滤设置ToolStripMenuItem.Text = "保存过滤设置"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(139, 6)
        '
        '清空过滤条件ToolStripMenuItem
        '
        Me.清空过滤条件ToolStripMenuItem.Name = "清空过滤条件ToolStripMenuItem"
        Me.清空过滤条件ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.清空过滤条件ToolStripMenuItem.Text = "清空过滤条件"
        '
        '过滤回收ToolStripMenuItem
        '
        Me.过滤回收ToolStripMenuItem.Name = "过滤回收ToolStripMenuItem"
        Me.过滤回收ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.过滤回收ToolStripMenuItem.Text = "过滤回收"
        '
        'TabControl3
        '
        Me.TabControl3.ContextMenuStrip = Me.ContextMenuStrip_guolv
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Location = New System.Drawing.Point(5, 41)
        Me.TabControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(265, 399)
        Me.TabControl3.TabIndex = 9
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button_cga_blueball)
        Me.TabPage7.Controls.Add(Me.CheckBox_error15)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue15)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_15)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_15)
        Me.TabPage7.Controls.Add(Me.tiaojianname_15)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_15)
        Me.TabPage7.Controls.Add(Me.CheckBox_error14)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue14)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_14)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_14)
        Me.TabPage7.Controls.Add(Me.tiaojianname_14)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_14)
        Me.TabPage7.Controls.Add(Me.CheckBox_error13)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue13)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_13)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_13)
        Me.TabPage7.Controls.Add(Me.tiaojianname_13)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_13)
        Me.TabPage7.Controls.Add(Me.CheckBox_error12)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue12)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_12)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_12)
        Me.TabPage7.Controls.Add(Me.tiaojianname_12)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_12)
        Me.TabPage7.Controls.Add(Me.CheckBox_error11)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue11)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_11)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_11)
        Me.TabPage7.Controls.Add(Me.tiaojianname_11)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_11)
        Me.TabPage7.Controls.Add(Me.CheckBox_error10)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue10)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_10)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_10)
        Me.TabPage7.Controls.Add(Me.tiaojianname_10)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_10)
        Me.TabPage7.Controls.Add(Me.CheckBox_error9)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue9)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_9)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_9)
        Me.TabPage7.Controls.Add(Me.tiaojianname_9)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_9)
        Me.TabPage7.Controls.Add(Me.CheckBox_error8)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue8)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_8)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_8)
        Me.TabPage7.Controls.Add(Me.tiaojianname_8)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_8)
        Me.TabPage7.Controls.Add(Me.CheckBox_error7)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue7)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_7)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_7)
        Me.TabPage7.Controls.Add(Me.tiaojianname_7)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_7)
        Me.TabPage7.Controls.Add(Me.CheckBox_error6)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue6)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_6)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_6)
        Me.TabPage7.Controls.Add(Me.tiaojianname_6)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_6)
        Me.TabPage7.Controls.Add(Me.CheckBox_error5)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue5)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_5)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_5)
        Me.TabPage7.Controls.Add(Me.tiaojianname_5)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_5)
        Me.TabPage7.Controls.Add(Me.CheckBox_error4)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue4)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_4)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_4)
        Me.TabPage7.Controls.Add(Me.tiaojianname_4)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_4)
        Me.TabPage7.Controls.Add(Me.CheckBox_error3)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue3)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_3)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_3)
        Me.TabPage7.Controls.Add(Me.tiaojianname_3)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_3)
        Me.TabPage7.Controls.Add(Me.CheckBox_error2)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue2)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_2)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_2)
        Me.TabPage7.Controls.Add(Me.tiaojianname_2)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_2)
        Me.TabPage7.Controls.Add(Me.CheckBox_error1)
        Me.TabPage7.Controls.Add(Me.CheckBox_blue1)
        Me.TabPage7.Controls.Add(Me.ComboBox_max_1)
        Me.TabPage7.Controls.Add(Me.ComboBox_min_1)
        Me.TabPage7.Controls.Add(Me.tiaojianname_1)
        Me.TabPage7.Controls.Add(Me.CheckBox_select_1)
        Me.TabPage7.Controls.Add(Me.Button_cga_select)
        Me.TabPage7.Controls.Add(Me.Button_cga_error)
        Me.TabPage7.Controls.Add(Me.Panel10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(257, 374)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "常规A"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Button_cga_blueball
        '
        Me.Button_cga_blueball.FlatAppearance.BorderSize = 0
        Me.Button_cga_blueball.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cga_blueball.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_cga_blueball.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_cga_blueball.Location = New System.Drawing.Point(192, 2)
        Me.Button_cga_blueball.Name = "Button_cga_blueball"
        Me.Button_cga_blueball.Size = New System.Drawing.Size(37, 20)
        Me.Button_cga_blueball.TabIndex = 0
        Me.Button_cga_blueball.Text = "后区"
        Me.Button_cga_blueball.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_cga_blueball.UseVisualStyleBackColor = True
        '
        'CheckBox_error15
        '
        Me.CheckBox_error15.AutoSize = True
        Me.CheckBox_error15.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error15.Location = New System.Drawing.Point(232, 353)
        Me.CheckBox_error15.Name = "CheckBox_error15"
        Me.CheckBox_error15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error15.TabIndex = 15
        Me.CheckBox_error15.UseVisualStyleBackColor = False
        '
        'CheckBox_blue15
        '
        Me.CheckBox_blue15.AutoSize = True
        Me.CheckBox_blue15.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue15.Location = New System.Drawing.Point(205, 353)
        Me.CheckBox_blue15.Name = "CheckBox_blue15"
        Me.CheckBox_blue15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue15.TabIndex = 15
        Me.CheckBox_blue15.UseVisualStyleBackColor = False
        '
        'ComboBox_max_15
        '
        Me.ComboBox_max_15.DisplayMember = "0"
        Me.ComboBox_max_15.FormattingEnabled = True
        Me.ComboBox_max_15.Items.AddRange(New Object() {"2", "3", "4", "5", "6"})
        Me.ComboBox_max_15.Location = New System.Drawing.Point(160, 350)
        Me.ComboBox_max_15.Name = "ComboBox_max_15"
        Me.ComboBox_max_15.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_15.TabIndex = 195
        Me.ComboBox_max_15.Text = "5"
        '
        'ComboBox_min_15
        '
        Me.ComboBox_min_15.DisplayMember = "0"
        Me.ComboBox_min_15.FormattingEnabled = True
        Me.ComboBox_min_15.Items.AddRange(New Object() {"2", "3", "4", "5", "6"})
        Me.ComboBox_min_15.Location = New System.Drawing.Point(25, 350)
        Me.ComboBox_min_15.Name = "ComboBox_min_15"
        Me.ComboBox_min_15.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_15.TabIndex = 193
        Me.ComboBox_min_15.Text = "3"
        '
        'tiaojianname_15
        '
        Me.tiaojianname_15.AutoSize = True
        Me.tiaojianname_15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_15.Location = New System.Drawing.Point(60, 354)
        Me.tiaojianname_15.Name = "tiaojianname_15"
        Me.tiaojianname_15.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_15.TabIndex = 15
        Me.tiaojianname_15.Text = "≤　尾数组数　≤"
        '
        'CheckBox_select_15
        '
        Me.CheckBox_select_15.AutoSize = True
        Me.CheckBox_select_15.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_15.Location = New System.Drawing.Point(9, 353)
        Me.CheckBox_select_15.Name = "CheckBox_select_15"
        Me.CheckBox_select_15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_15.TabIndex = 15
        Me.CheckBox_select_15.UseVisualStyleBackColor = False
        '
        'CheckBox_error14
        '
        Me.CheckBox_error14.AutoSize = True
        Me.CheckBox_error14.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error14.Location = New System.Drawing.Point(232, 330)
        Me.CheckBox_error14.Name = "CheckBox_error14"
        Me.CheckBox_error14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error14.TabIndex = 14
        Me.CheckBox_error14.UseVisualStyleBackColor = False
        '
        'CheckBox_blue14
        '
        Me.CheckBox_blue14.AutoSize = True
        Me.CheckBox_blue14.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue14.Location = New System.Drawing.Point(205, 330)
        Me.CheckBox_blue14.Name = "CheckBox_blue14"
        Me.CheckBox_blue14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue14.TabIndex = 14
        Me.CheckBox_blue14.UseVisualStyleBackColor = False
        '
        'ComboBox_max_14
        '
        Me.ComboBox_max_14.DisplayMember = "0"
        Me.ComboBox_max_14.FormattingEnabled = True
        Me.ComboBox_max_14.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBox_max_14.Location = New System.Drawing.Point(160, 327)
        Me.ComboBox_max_14.Name = "ComboBox_max_14"
        Me.ComboBox_max_14.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_14.TabIndex = 189
        Me.ComboBox_max_14.Text = "2"
        '
        'ComboBox_min_14
        '
        Me.ComboBox_min_14.DisplayMember = "0"
        Me.ComboBox_min_14.FormattingEnabled = True
        Me.ComboBox_min_14.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBox_min_14.Location = New System.Drawing.Point(25, 327)
        Me.ComboBox_min_14.Name = "ComboBox_min_14"
        Me.ComboBox_min_14.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_14.TabIndex = 187
        Me.ComboBox_min_14.Text = "0"
        '
        'tiaojianname_14
        '
        Me.tiaojianname_14.AutoSize = True
        Me.tiaojianname_14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_14.Location = New System.Drawing.Point(60, 331)
        Me.tiaojianname_14.Name = "tiaojianname_14"
        Me.tiaojianname_14.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_14.TabIndex = 14
        Me.tiaojianname_14.Text = "≤　连号组数　≤"
        '
        'CheckBox_select_14
        '
        Me.CheckBox_select_14.AutoSize = True
        Me.CheckBox_select_14.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_14.Location = New System.Drawing.Point(9, 330)
        Me.CheckBox_select_14.Name = "CheckBox_select_14"
        Me.CheckBox_select_14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_14.TabIndex = 14
        Me.CheckBox_select_14.UseVisualStyleBackColor = False
        '
        'CheckBox_error13
        '
        Me.CheckBox_error13.AutoSize = True
        Me.CheckBox_error13.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error13.Location = New System.Drawing.Point(232, 307)
        Me.CheckBox_error13.Name = "CheckBox_error13"
        Me.CheckBox_error13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error13.TabIndex = 13
        Me.CheckBox_error13.UseVisualStyleBackColor = False
        '
        'CheckBox_blue13
        '
        Me.CheckBox_blue13.AutoSize = True
        Me.CheckBox_blue13.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue13.Location = New System.Drawing.Point(205, 307)
        Me.CheckBox_blue13.Name = "CheckBox_blue13"
        Me.CheckBox_blue13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue13.TabIndex = 13
        Me.CheckBox_blue13.UseVisualStyleBackColor = False
        '
        'ComboBox_max_13
        '
        Me.ComboBox_max_13.DisplayMember = "0"
        Me.ComboBox_max_13.FormattingEnabled = True
        Me.ComboBox_max_13.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max_13.Location = New System.Drawing.Point(160, 304)
        Me.ComboBox_max_13.Name = "ComboBox_max_13"
        Me.ComboBox_max_13.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_13.TabIndex = 183
        Me.ComboBox_max_13.Text = "2"
        '
        'ComboBox_min_13
        '
        Me.ComboBox_min_13.DisplayMember = "0"
        Me.ComboBox_min_13.FormattingEnabled = True
        Me.ComboBox_min_13.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min_13.Location = New System.Drawing.Point(25, 304)
        Me.ComboBox_min_13.Name = "ComboBox_min_13"
        Me.ComboBox_min_13.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_13.TabIndex = 181
        Me.ComboBox_min_13.Text = "0"
        '
        'tiaojianname_13
        '
        Me.tiaojianname_13.AutoSize = True
        Me.tiaojianname_13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_13.Location = New System.Drawing.Point(60, 308)
        Me.tiaojianname_13.Name = "tiaojianname_13"
        Me.tiaojianname_13.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_13.TabIndex = 13
        Me.tiaojianname_13.Text = "≤　连号个数　≤"
        '
        'CheckBox_select_13
        '
        Me.CheckBox_select_13.AutoSize = True
        Me.CheckBox_select_13.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_13.Location = New System.Drawing.Point(9, 307)
        Me.CheckBox_select_13.Name = "CheckBox_select_13"
        Me.CheckBox_select_13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_13.TabIndex = 13
        Me.CheckBox_select_13.UseVisualStyleBackColor = False
        '
        'CheckBox_error12
        '
        Me.CheckBox_error12.AutoSize = True
        Me.CheckBox_error12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error12.Location = New System.Drawing.Point(232, 284)
        Me.CheckBox_error12.Name = "CheckBox_error12"
        Me.CheckBox_error12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error12.TabIndex = 12
        Me.CheckBox_error12.UseVisualStyleBackColor = False
        '
        'CheckBox_blue12
        '
        Me.CheckBox_blue12.AutoSize = True
        Me.CheckBox_blue12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue12.Location = New System.Drawing.Point(205, 284)
        Me.CheckBox_blue12.Name = "CheckBox_blue12"
        Me.CheckBox_blue12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue12.TabIndex = 12
        Me.CheckBox_blue12.UseVisualStyleBackColor = False
        '
        'ComboBox_max_12
        '
        Me.ComboBox_max_12.DisplayMember = "0"
        Me.ComboBox_max_12.FormattingEnabled = True
        Me.ComboBox_max_12.Items.AddRange(New Object() {"7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.ComboBox_max_12.Location = New System.Drawing.Point(160, 281)
        Me.ComboBox_max_12.Name = "ComboBox_max_12"
        Me.ComboBox_max_12.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_12.TabIndex = 177
        Me.ComboBox_max_12.Text = "15"
        '
        'ComboBox_min_12
        '
        Me.ComboBox_min_12.DisplayMember = "0"
        Me.ComboBox_min_12.FormattingEnabled = True
        Me.ComboBox_min_12.Items.AddRange(New Object() {"7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.ComboBox_min_12.Location = New System.Drawing.Point(25, 281)
        Me.ComboBox_min_12.Name = "ComboBox_min_12"
        Me.ComboBox_min_12.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_12.TabIndex = 175
        Me.ComboBox_min_12.Text = "7"
        '
        'tiaojianname_12
        '
        Me.tiaojianname_12.AutoSize = True
        Me.tiaojianname_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_12.Location = New System.Drawing.Point(60, 285)
        Me.tiaojianname_12.Name = "tiaojianname_12"
        Me.tiaojianname_12.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_12.TabIndex = 12
        Me.tiaojianname_12.Text = "≤ 　 AC值  　≤"
        '
        'CheckBox_select_12
        '
        Me.CheckBox_select_12.AutoSize = True
        Me.CheckBox_select_12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_12.Location = New System.Drawing.Point(9, 284)
        Me.CheckBox_select_12.Name = "CheckBox_select_12"
        Me.CheckBox_select_12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_12.TabIndex = 12
        Me.CheckBox_select_12.UseVisualStyleBackColor = False
        '
        'CheckBox_error11
        '
        Me.CheckBox_error11.AutoSize = True
        Me.CheckBox_error11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error11.Location = New System.Drawing.Point(232, 261)
        Me.CheckBox_error11.Name = "CheckBox_error11"
        Me.CheckBox_error11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error11.TabIndex = 11
        Me.CheckBox_error11.UseVisualStyleBackColor = False
        '
        'CheckBox_blue11
        '
        Me.CheckBox_blue11.AutoSize = True
        Me.CheckBox_blue11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue11.Location = New System.Drawing.Point(205, 261)
        Me.CheckBox_blue11.Name = "CheckBox_blue11"
        Me.CheckBox_blue11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue11.TabIndex = 11
        Me.CheckBox_blue11.UseVisualStyleBackColor = False
        '
        'ComboBox_max_11
        '
        Me.ComboBox_max_11.DisplayMember = "0"
        Me.ComboBox_max_11.FormattingEnabled = True
        Me.ComboBox_max_11.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox_max_11.Location = New System.Drawing.Point(160, 258)
        Me.ComboBox_max_11.Name = "ComboBox_max_11"
        Me.ComboBox_max_11.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_11.TabIndex = 171
        Me.ComboBox_max_11.Text = "3"
        '
        'ComboBox_min_11
        '
        Me.ComboBox_min_11.DisplayMember = "0"
        Me.ComboBox_min_11.FormattingEnabled = True
        Me.ComboBox_min_11.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox_min_11.Location = New System.Drawing.Point(25, 258)
        Me.ComboBox_min_11.Name = "ComboBox_min_11"
        Me.ComboBox_min_11.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_11.TabIndex = 169
        Me.ComboBox_min_11.Text = "1"
        '
        'tiaojianname_11
        '
        Me.tiaojianname_11.AutoSize = True
        Me.tiaojianname_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_11.Location = New System.Drawing.Point(60, 262)
        Me.tiaojianname_11.Name = "tiaojianname_11"
        Me.tiaojianname_11.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_11.TabIndex = 11
        Me.tiaojianname_11.Text = "≤最小邻号间距≤"
        '
        'CheckBox_select_11
        '
        Me.CheckBox_select_11.AutoSize = True
        Me.CheckBox_select_11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_11.Location = New System.Drawing.Point(9, 261)
        Me.CheckBox_select_11.Name = "CheckBox_select_11"
        Me.CheckBox_select_11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_11.TabIndex = 11
        Me.CheckBox_select_11.UseVisualStyleBackColor = False
        '
        'CheckBox_error10
        '
        Me.CheckBox_error10.AutoSize = True
        Me.CheckBox_error10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error10.Location = New System.Drawing.Point(232, 238)
        Me.CheckBox_error10.Name = "CheckBox_error10"
        Me.CheckBox_error10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error10.TabIndex = 10
        Me.CheckBox_error10.UseVisualStyleBackColor = False
        '
        'CheckBox_blue10
        '
        Me.CheckBox_blue10.AutoSize = True
        Me.CheckBox_blue10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue10.Location = New System.Drawing.Point(205, 238)
        Me.CheckBox_blue10.Name = "CheckBox_blue10"
        Me.CheckBox_blue10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue10.TabIndex = 10
        Me.CheckBox_blue10.UseVisualStyleBackColor = False
        '
        'ComboBox_max_10
        '
        Me.ComboBox_max_10.DisplayMember = "0"
        Me.ComboBox_max_10.FormattingEnabled = True
        Me.ComboBox_max_10.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.ComboBox_max_10.Location = New System.Drawing.Point(160, 235)
        Me.ComboBox_max_10.Name = "ComboBox_max_10"
        Me.ComboBox_max_10.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_10.TabIndex = 165
        Me.ComboBox_max_10.Text = "16"
        '
        'ComboBox_min_10
        '
        Me.ComboBox_min_10.DisplayMember = "0"
        Me.ComboBox_min_10.FormattingEnabled = True
        Me.ComboBox_min_10.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.ComboBox_min_10.Location = New System.Drawing.Point(25, 235)
        Me.ComboBox_min_10.Name = "ComboBox_min_10"
        Me.ComboBox_min_10.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_10.TabIndex = 163
        Me.ComboBox_min_10.Text = "6"
        '
        'tiaojianname_10
        '
        Me.tiaojianname_10.AutoSize = True
        Me.tiaojianname_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_10.Location = New System.Drawing.Point(60, 239)
        Me.tiaojianname_10.Name = "tiaojianname_10"
        Me.tiaojianname_10.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_10.TabIndex = 10
        Me.tiaojianname_10.Text = "≤最大邻号间距≤"
        '
        'CheckBox_select_10
        '
        Me.CheckBox_select_10.AutoSize = True
        Me.CheckBox_select_10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_10.Location = New System.Drawing.Point(9, 238)
        Me.CheckBox_select_10.Name = "CheckBox_select_10"
        Me.CheckBox_select_10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_10.TabIndex = 10
        Me.CheckBox_select_10.UseVisualStyleBackColor = False
        '
        'CheckBox_error9
        '
        Me.CheckBox_error9.AutoSize = True
        Me.CheckBox_error9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error9.Location = New System.Drawing.Point(232, 215)
        Me.CheckBox_error9.Name = "CheckBox_error9"
        Me.CheckBox_error9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error9.TabIndex = 9
        Me.CheckBox_error9.UseVisualStyleBackColor = False
        '
        'CheckBox_blue9
        '
        Me.CheckBox_blue9.AutoSize = True
        Me.CheckBox_blue9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue9.Location = New System.Drawing.Point(205, 215)
        Me.CheckBox_blue9.Name = "CheckBox_blue9"
        Me.CheckBox_blue9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue9.TabIndex = 9
        Me.CheckBox_blue9.UseVisualStyleBackColor = False
        '
        'ComboBox_max_9
        '
        Me.ComboBox_max_9.DisplayMember = "0"
        Me.ComboBox_max_9.FormattingEnabled = True
        Me.ComboBox_max_9.Items.AddRange(New Object() {"10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33"})
        Me.ComboBox_max_9.Location = New System.Drawing.Point(160, 212)
        Me.ComboBox_max_9.Name = "ComboBox_max_9"
        Me.ComboBox_max_9.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_9.TabIndex = 159
        Me.ComboBox_max_9.Text = "32"
        '
        'ComboBox_min_9
        '
        Me.ComboBox_min_9.DisplayMember = "0"
        Me.ComboBox_min_9.FormattingEnabled = True
        Me.ComboBox_min_9.Items.AddRange(New Object() {"10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33"})
        Me.ComboBox_min_9.Location = New System.Drawing.Point(25, 212)
        Me.ComboBox_min_9.Name = "ComboBox_min_9"
        Me.ComboBox_min_9.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_9.TabIndex = 157
        Me.ComboBox_min_9.Text = "13"
        '
        'tiaojianname_9
        '
        Me.tiaojianname_9.AutoSize = True
        Me.tiaojianname_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_9.Location = New System.Drawing.Point(60, 216)
        Me.tiaojianname_9.Name = "tiaojianname_9"
        Me.tiaojianname_9.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_9.TabIndex = 9
        Me.tiaojianname_9.Text = "≤　极号间距　≤"
        '
        'CheckBox_select_9
        '
        Me.CheckBox_select_9.AutoSize = True
        Me.CheckBox_select_9.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_9.Location = New System.Drawing.Point(9, 215)
        Me.CheckBox_select_9.Name = "CheckBox_select_9"
        Me.CheckBox_select_9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_9.TabIndex = 9
        Me.CheckBox_select_9.UseVisualStyleBackColor = False
        '
        'CheckBox_error8
        '
        Me.CheckBox_error8.AutoSize = True
        Me.CheckBox_error8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error8.Location = New System.Drawing.Point(232, 192)
        Me.CheckBox_error8.Name = "CheckBox_error8"
        Me.CheckBox_error8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error8.TabIndex = 8
        Me.CheckBox_error8.UseVisualStyleBackColor = False
        '
        'CheckBox_blue8
        '
        Me.CheckBox_blue8.AutoSize = True
        Me.CheckBox_blue8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue8.Location = New System.Drawing.Point(205, 192)
        Me.CheckBox_blue8.Name = "CheckBox_blue8"
        Me.CheckBox_blue8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue8.TabIndex = 8
        Me.CheckBox_blue8.UseVisualStyleBackColor = False
        '
        'ComboBox_max_8
        '
        Me.ComboBox_max_8.DisplayMember = "0"
        Me.ComboBox_max_8.FormattingEnabled = True
        Me.ComboBox_max_8.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max_8.Location = New System.Drawing.Point(160, 189)
        Me.ComboBox_max_8.Name = "ComboBox_max_8"
        Me.ComboBox_max_8.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_8.TabIndex = 153
        Me.ComboBox_max_8.Text = "3"
        '
        'ComboBox_min_8
        '
        Me.ComboBox_min_8.DisplayMember = "0"
        Me.ComboBox_min_8.FormattingEnabled = True
        Me.ComboBox_min_8.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min_8.Location = New System.Drawing.Point(25, 189)
        Me.ComboBox_min_8.Name = "ComboBox_min_8"
        Me.ComboBox_min_8.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_8.TabIndex = 151
        Me.ComboBox_min_8.Text = "0"
        '
        'tiaojianname_8
        '
        Me.tiaojianname_8.AutoSize = True
        Me.tiaojianname_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_8.Location = New System.Drawing.Point(60, 193)
        Me.tiaojianname_8.Name = "tiaojianname_8"
        Me.tiaojianname_8.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_8.TabIndex = 8
        Me.tiaojianname_8.Text = "≤　偶号连续　≤"
        '
        'CheckBox_select_8
        '
        Me.CheckBox_select_8.AutoSize = True
        Me.CheckBox_select_8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_8.Location = New System.Drawing.Point(9, 192)
        Me.CheckBox_select_8.Name = "CheckBox_select_8"
        Me.CheckBox_select_8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_8.TabIndex = 8
        Me.CheckBox_select_8.UseVisualStyleBackColor = False
        '
        'CheckBox_error7
        '
        Me.CheckBox_error7.AutoSize = True
        Me.CheckBox_error7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error7.Location = New System.Drawing.Point(232, 169)
        Me.CheckBox_error7.Name = "CheckBox_error7"
        Me.CheckBox_error7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error7.TabIndex = 7
        Me.CheckBox_error7.UseVisualStyleBackColor = False
        '
        'CheckBox_blue7
        '
        Me.CheckBox_blue7.AutoSize = True
        Me.CheckBox_blue7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue7.Location = New System.Drawing.Point(205, 169)
        Me.CheckBox_blue7.Name = "CheckBox_blue7"
        Me.CheckBox_blue7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue7.TabIndex = 7
        Me.CheckBox_blue7.UseVisualStyleBackColor = False
        '
        'ComboBox_max_7
        '
        Me.ComboBox_max_7.DisplayMember = "0"
        Me.ComboBox_max_7.FormattingEnabled = True
        Me.ComboBox_max_7.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max_7.Location = New System.Drawing.Point(160, 166)
        Me.ComboBox_max_7.Name = "ComboBox_max_7"
        Me.ComboBox_max_7.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_7.TabIndex = 147
        Me.ComboBox_max_7.Text = "3"
        '
        'ComboBox_min_7
        '
        Me.ComboBox_min_7.DisplayMember = "0"
        Me.ComboBox_min_7.FormattingEnabled = True
        Me.ComboBox_min_7.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min_7.Location = New System.Drawing.Point(25, 166)
        Me.ComboBox_min_7.Name = "ComboBox_min_7"
        Me.ComboBox_min_7.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_7.TabIndex = 145
        Me.ComboBox_min_7.Text = "0"
        '
        'tiaojianname_7
        '
        Me.tiaojianname_7.AutoSize = True
        Me.tiaojianname_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_7.Location = New System.Drawing.Point(60, 170)
        Me.tiaojianname_7.Name = "tiaojianname_7"
        Me.tiaojianname_7.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_7.TabIndex = 7
        Me.tiaojianname_7.Text = "≤　奇号连续　≤"
        '
        'CheckBox_select_7
        '
        Me.CheckBox_select_7.AutoSize = True
        Me.CheckBox_select_7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_7.Location = New System.Drawing.Point(9, 169)
        Me.CheckBox_select_7.Name = "CheckBox_select_7"
        Me.CheckBox_select_7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_7.TabIndex = 7
        Me.CheckBox_select_7.UseVisualStyleBackColor = False
        '
        'CheckBox_error6
        '
        Me.CheckBox_error6.AutoSize = True
        Me.CheckBox_error6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error6.Location = New System.Drawing.Point(232, 146)
        Me.CheckBox_error6.Name = "CheckBox_error6"
        Me.CheckBox_error6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error6.TabIndex = 6
        Me.CheckBox_error6.UseVisualStyleBackColor = False
        '
        'CheckBox_blue6
        '
        Me.CheckBox_blue6.AutoSize = True
        Me.CheckBox_blue6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue6.Location = New System.Drawing.Point(205, 146)
        Me.CheckBox_blue6.Name = "CheckBox_blue6"
        Me.CheckBox_blue6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue6.TabIndex = 6
        Me.CheckBox_blue6.UseVisualStyleBackColor = False
        '
        'ComboBox_max_6
        '
        Me.ComboBox_max_6.DisplayMember = "0"
        Me.ComboBox_max_6.FormattingEnabled = True
        Me.ComboBox_max_6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox_max_6.Location = New System.Drawing.Point(160, 143)
        Me.ComboBox_max_6.Name = "ComboBox_max_6"
        Me.ComboBox_max_6.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_6.TabIndex = 141
        Me.ComboBox_max_6.Text = "14"
        '
        'ComboBox_min_6
        '
        Me.ComboBox_min_6.DisplayMember = "0"
        Me.ComboBox_min_6.FormattingEnabled = True
        Me.ComboBox_min_6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "15", "16", "17", "18", "19", "20"})
        Me.ComboBox_min_6.Location = New System.Drawing.Point(25, 143)
        Me.ComboBox_min_6.Name = "ComboBox_min_6"
        Me.ComboBox_min_6.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_6.TabIndex = 139
        Me.ComboBox_min_6.Text = "1"
        '
        'tiaojianname_6
        '
        Me.tiaojianname_6.AutoSize = True
        Me.tiaojianname_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_6.Location = New System.Drawing.Point(60, 147)
        Me.tiaojianname_6.Name = "tiaojianname_6"
        Me.tiaojianname_6.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_6.TabIndex = 6
        Me.tiaojianname_6.Text = "≤　最小号码　≤"
        '
        'CheckBox_select_6
        '
        Me.CheckBox_select_6.AutoSize = True
        Me.CheckBox_select_6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_6.Location = New System.Drawing.Point(9, 146)
        Me.CheckBox_select_6.Name = "CheckBox_select_6"
        Me.CheckBox_select_6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_6.TabIndex = 6
        Me.CheckBox_select_6.UseVisualStyleBackColor = False
        '
        'CheckBox_error5
        '
        Me.CheckBox_error5.AutoSize = True
        Me.CheckBox_error5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error5.Location = New System.Drawing.Point(232, 123)
        Me.CheckBox_error5.Name = "CheckBox_error5"
        Me.CheckBox_error5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error5.TabIndex = 5
        Me.CheckBox_error5.UseVisualStyleBackColor = False
        '
        'CheckBox_blue5
        '
        Me.CheckBox_blue5.AutoSize = True
        Me.CheckBox_blue5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue5.Location = New System.Drawing.Point(205, 123)
        Me.CheckBox_blue5.Name = "CheckBox_blue5"
        Me.CheckBox_blue5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue5.TabIndex = 5
        Me.CheckBox_blue5.UseVisualStyleBackColor = False
        '
        'ComboBox_max_5
        '
        Me.ComboBox_max_5.DisplayMember = "0"
        Me.ComboBox_max_5.FormattingEnabled = True
        Me.ComboBox_max_5.Items.AddRange(New Object() {"15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33"})
        Me.ComboBox_max_5.Location = New System.Drawing.Point(160, 120)
        Me.ComboBox_max_5.Name = "ComboBox_max_5"
        Me.ComboBox_max_5.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_5.TabIndex = 135
        Me.ComboBox_max_5.Text = "33"
        '
        'ComboBox_min_5
        '
        Me.ComboBox_min_5.DisplayMember = "0"
        Me.ComboBox_min_5.FormattingEnabled = True
        Me.ComboBox_min_5.Items.AddRange(New Object() {"15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33"})
        Me.ComboBox_min_5.Location = New System.Drawing.Point(25, 120)
        Me.ComboBox_min_5.Name = "ComboBox_min_5"
        Me.ComboBox_min_5.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_5.TabIndex = 133
        Me.ComboBox_min_5.Text = "19"
        '
        'tiaojianname_5
        '
        Me.tiaojianname_5.AutoSize = True
        Me.tiaojianname_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_5.Location = New System.Drawing.Point(60, 124)
        Me.tiaojianname_5.Name = "tiaojianname_5"
        Me.tiaojianname_5.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_5.TabIndex = 5
        Me.tiaojianname_5.Text = "≤　最大号码　≤"
        '
        'CheckBox_select_5
        '
        Me.CheckBox_select_5.AutoSize = True
        Me.CheckBox_select_5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_5.Location = New System.Drawing.Point(9, 123)
        Me.CheckBox_select_5.Name = "CheckBox_select_5"
        Me.CheckBox_select_5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_5.TabIndex = 5
        Me.CheckBox_select_5.UseVisualStyleBackColor = False
        '
        'CheckBox_error4
        '
        Me.CheckBox_error4.AutoSize = True
        Me.CheckBox_error4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error4.Location = New System.Drawing.Point(232, 100)
        Me.CheckBox_error4.Name = "CheckBox_error4"
        Me.CheckBox_error4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error4.TabIndex = 4
        Me.CheckBox_error4.UseVisualStyleBackColor = False
        '
        'CheckBox_blue4
        '
        Me.CheckBox_blue4.AutoSize = True
        Me.CheckBox_blue4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue4.Location = New System.Drawing.Point(205, 100)
        Me.CheckBox_blue4.Name = "CheckBox_blue4"
        Me.CheckBox_blue4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue4.TabIndex = 4
        Me.CheckBox_blue4.UseVisualStyleBackColor = False
        '
        'ComboBox_max_4
        '
        Me.ComboBox_max_4.DisplayMember = "0"
        Me.ComboBox_max_4.FormattingEnabled = True
        Me.ComboBox_max_4.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.ComboBox_max_4.Location = New System.Drawing.Point(160, 97)
        Me.ComboBox_max_4.Name = "ComboBox_max_4"
        Me.ComboBox_max_4.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_4.TabIndex = 129
        Me.ComboBox_max_4.Text = "40"
        '
        'ComboBox_min_4
        '
        Me.ComboBox_min_4.DisplayMember = "0"
        Me.ComboBox_min_4.FormattingEnabled = True
        Me.ComboBox_min_4.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.ComboBox_min_4.Location = New System.Drawing.Point(25, 97)
        Me.ComboBox_min_4.Name = "ComboBox_min_4"
        Me.ComboBox_min_4.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_4.TabIndex = 127
        Me.ComboBox_min_4.Text = "13"
        '
        'tiaojianname_4
        '
        Me.tiaojianname_4.AutoSize = True
        Me.tiaojianname_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_4.Location = New System.Drawing.Point(60, 101)
        Me.tiaojianname_4.Name = "tiaojianname_4"
        Me.tiaojianname_4.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_4.TabIndex = 4
        Me.tiaojianname_4.Text = "≤　尾数和值　≤"
        '
        'CheckBox_select_4
        '
        Me.CheckBox_select_4.AutoSize = True
        Me.CheckBox_select_4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_4.Location = New System.Drawing.Point(9, 100)
        Me.CheckBox_select_4.Name = "CheckBox_select_4"
        Me.CheckBox_select_4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_4.TabIndex = 4
        Me.CheckBox_select_4.UseVisualStyleBackColor = False
        '
        'CheckBox_error3
        '
        Me.CheckBox_error3.AutoSize = True
        Me.CheckBox_error3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error3.Location = New System.Drawing.Point(232, 77)
        Me.CheckBox_error3.Name = "CheckBox_error3"
    End Sub

End Class
