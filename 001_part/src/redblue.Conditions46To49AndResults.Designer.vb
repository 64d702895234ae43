Partial Class redblue
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeConditions46To49AndResults()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(redblue))
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TextBox_49
        '
        Me.TextBox_49.TabIndex = 49
        '
        'CheckBox_error49
        '
        Me.CheckBox_error49.AutoSize = True
        Me.CheckBox_error49.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error49.Location = New System.Drawing.Point(232, 100)
        Me.CheckBox_error49.Name = "CheckBox_error49"
        Me.CheckBox_error49.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error49.TabIndex = 49
        Me.CheckBox_error49.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button37.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button37.Location = New System.Drawing.Point(195, 95)
        Me.Button37.Margin = New System.Windows.Forms.Padding(0)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(28, 22)
        Me.Button37.TabIndex = 49
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button37, "助手")
        Me.Button37.UseVisualStyleBackColor = True
        '
        'CheckBox_select_49
        '
        Me.CheckBox_select_49.AutoSize = True
        Me.CheckBox_select_49.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_49.Location = New System.Drawing.Point(9, 100)
        Me.CheckBox_select_49.Name = "CheckBox_select_49"
        Me.CheckBox_select_49.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_49.TabIndex = 49
        Me.CheckBox_select_49.Text = "号码搭配"
        Me.CheckBox_select_49.UseVisualStyleBackColor = False
        '
        'TextBox_48
        '
        Me.TextBox_48.Location = New System.Drawing.Point(78, 73)
        Me.TextBox_48.MaxLength = 2000
        Me.TextBox_48.Multiline = True
        Me.TextBox_48.Name = "TextBox_48"
        Me.TextBox_48.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_48.TabIndex = 48
        '
        'CheckBox_error48
        '
        Me.CheckBox_error48.AutoSize = True
        Me.CheckBox_error48.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error48.Location = New System.Drawing.Point(232, 77)
        Me.CheckBox_error48.Name = "CheckBox_error48"
        Me.CheckBox_error48.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error48.TabIndex = 48
        Me.CheckBox_error48.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button38.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button38.Location = New System.Drawing.Point(195, 72)
        Me.Button38.Margin = New System.Windows.Forms.Padding(0)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(28, 22)
        Me.Button38.TabIndex = 48
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button38, "助手")
        Me.Button38.UseVisualStyleBackColor = True
        '
        'CheckBox_select_48
        '
        Me.CheckBox_select_48.AutoSize = True
        Me.CheckBox_select_48.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_48.Location = New System.Drawing.Point(9, 77)
        Me.CheckBox_select_48.Name = "CheckBox_select_48"
        Me.CheckBox_select_48.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_48.TabIndex = 48
        Me.CheckBox_select_48.Text = "号码生克"
        Me.CheckBox_select_48.UseVisualStyleBackColor = False
        '
        'TextBox_47
        '
        Me.TextBox_47.Location = New System.Drawing.Point(78, 50)
        Me.TextBox_47.MaxLength = 2000
        Me.TextBox_47.Multiline = True
        Me.TextBox_47.Name = "TextBox_47"
        Me.TextBox_47.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_47.TabIndex = 47
        '
        'CheckBox_error47
        '
        Me.CheckBox_error47.AutoSize = True
        Me.CheckBox_error47.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error47.Location = New System.Drawing.Point(232, 54)
        Me.CheckBox_error47.Name = "CheckBox_error47"
        Me.CheckBox_error47.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error47.TabIndex = 47
        Me.CheckBox_error47.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button39.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button39.Location = New System.Drawing.Point(195, 49)
        Me.Button39.Margin = New System.Windows.Forms.Padding(0)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(28, 22)
        Me.Button39.TabIndex = 47
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button39, "助手")
        Me.Button39.UseVisualStyleBackColor = True
        '
        'CheckBox_select_47
        '
        Me.CheckBox_select_47.AutoSize = True
        Me.CheckBox_select_47.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_47.Location = New System.Drawing.Point(9, 54)
        Me.CheckBox_select_47.Name = "CheckBox_select_47"
        Me.CheckBox_select_47.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_47.TabIndex = 47
        Me.CheckBox_select_47.Text = "散度偏度"
        Me.CheckBox_select_47.UseVisualStyleBackColor = False
        '
        'TextBox_46
        '
        Me.TextBox_46.Location = New System.Drawing.Point(78, 27)
        Me.TextBox_46.MaxLength = 2000
        Me.TextBox_46.Multiline = True
        Me.TextBox_46.Name = "TextBox_46"
        Me.TextBox_46.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_46.TabIndex = 46
        '
        'CheckBox_error46
        '
        Me.CheckBox_error46.AutoSize = True
        Me.CheckBox_error46.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error46.Location = New System.Drawing.Point(232, 31)
        Me.CheckBox_error46.Name = "CheckBox_error46"
        Me.CheckBox_error46.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error46.TabIndex = 46
        Me.CheckBox_error46.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button40.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button40.Location = New System.Drawing.Point(195, 26)
        Me.Button40.Margin = New System.Windows.Forms.Padding(0)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(28, 22)
        Me.Button40.TabIndex = 46
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button40, "助手")
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button_gjb_select
        '
        Me.Button_gjb_select.FlatAppearance.BorderSize = 0
        Me.Button_gjb_select.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_gjb_select.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_gjb_select.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_gjb_select.Location = New System.Drawing.Point(0, 1)
        Me.Button_gjb_select.Name = "Button_gjb_select"
        Me.Button_gjb_select.Size = New System.Drawing.Size(37, 20)
        Me.Button_gjb_select.TabIndex = 45
        Me.Button_gjb_select.Text = "选择"
        Me.Button_gjb_select.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_gjb_select.UseVisualStyleBackColor = True
        '
        'Button_gjb_error
        '
        Me.Button_gjb_error.FlatAppearance.BorderSize = 0
        Me.Button_gjb_error.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_gjb_error.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_gjb_error.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_gjb_error.Location = New System.Drawing.Point(221, 2)
        Me.Button_gjb_error.Name = "Button_gjb_error"
        Me.Button_gjb_error.Size = New System.Drawing.Size(37, 20)
        Me.Button_gjb_error.TabIndex = 45
        Me.Button_gjb_error.Text = "容错"
        Me.Button_gjb_error.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_gjb_error.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Silver
        Me.Panel14.Location = New System.Drawing.Point(-5, 23)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(266, 1)
        Me.Panel14.TabIndex = 265
        '
        'CheckBox_select_46
        '
        Me.CheckBox_select_46.AutoSize = True
        Me.CheckBox_select_46.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_46.Location = New System.Drawing.Point(9, 31)
        Me.CheckBox_select_46.Name = "CheckBox_select_46"
        Me.CheckBox_select_46.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_46.TabIndex = 46
        Me.CheckBox_select_46.Text = "历史排除"
        Me.CheckBox_select_46.UseVisualStyleBackColor = False
        '
        'Button_Menu_guolv
        '
        Me.Button_Menu_guolv.Location = New System.Drawing.Point(189, 11)
        Me.Button_Menu_guolv.Name = "Button_Menu_guolv"
        Me.Button_Menu_guolv.Size = New System.Drawing.Size(76, 23)
        Me.Button_Menu_guolv.TabIndex = 7
        Me.Button_Menu_guolv.Text = "过滤操作↓"
        Me.Button_Menu_guolv.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.GrayText
        Me.Panel3.Location = New System.Drawing.Point(1, 37)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(266, 1)
        Me.Panel3.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "②设置过滤条件并过滤"
        '
        'GroupBox3
        '
        Me.GroupBox3.ContextMenuStrip = Me.ContextMenuStrip_jieguo
        Me.GroupBox3.Controls.Add(Me.DataGridView_touzhu)
        Me.GroupBox3.Controls.Add(Me.Button_Memu_jieguo)
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(537, 58)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(231, 443)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'ContextMenuStrip_jieguo
        '
        Me.ContextMenuStrip_jieguo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem调出投注结果, Me.ToolStripMenuItem保存投注结果, Me.ToolStripSeparator5, Me.ToolStripMenuItem_复式分解, Me.ToolStripMenuItem_蓝球批量替换, Me.号码分布统计ToolStripMenuItem, Me.自由选注ToolStripMenuItem, Me.ToolStripSeparator6, Me.复制选中注ToolStripMenuItem, Me.投注编辑ToolStripMenuItem, Me.删除选中注ToolStripMenuItem, Me.全部删除ToolStripMenuItem})
        Me.ContextMenuStrip_jieguo.Name = "ContextMenuStrip_guolv"
        Me.ContextMenuStrip_jieguo.Size = New System.Drawing.Size(167, 236)
        '
        'ToolStripMenuItem调出投注结果
        '
        Me.ToolStripMenuItem调出投注结果.Image = My.Resources.Resources.folder
        Me.ToolStripMenuItem调出投注结果.Name = "ToolStripMenuItem调出投注结果"
        Me.ToolStripMenuItem调出投注结果.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem调出投注结果.Text = "调出投注结果"
        '
        'ToolStripMenuItem保存投注结果
        '
        Me.ToolStripMenuItem保存投注结果.Image = My.Resources.Resources.zoomscale
        Me.ToolStripMenuItem保存投注结果.Name = "ToolStripMenuItem保存投注结果"
        Me.ToolStripMenuItem保存投注结果.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem保存投注结果.Text = "保存投注结果"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(163, 6)
        '
        'ToolStripMenuItem_复式分解
        '
        Me.ToolStripMenuItem_复式分解.Name = "ToolStripMenuItem_复式分解"
        Me.ToolStripMenuItem_复式分解.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem_复式分解.Text = "分解复式"
        '
        'ToolStripMenuItem_蓝球批量替换
        '
        Me.ToolStripMenuItem_蓝球批量替换.Image = My.Resources.Resources._01
        Me.ToolStripMenuItem_蓝球批量替换.Name = "ToolStripMenuItem_蓝球批量替换"
        Me.ToolStripMenuItem_蓝球批量替换.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem_蓝球批量替换.Text = "后区号码批量替换"
        Me.ToolStripMenuItem_蓝球批量替换.Visible = False
        '
        '号码分布统计ToolStripMenuItem
        '
        Me.号码分布统计ToolStripMenuItem.Image = My.Resources.Resources._11002
        Me.号码分布统计ToolStripMenuItem.Name = "号码分布统计ToolStripMenuItem"
        Me.号码分布统计ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.号码分布统计ToolStripMenuItem.Text = "号码分布统计"
        '
        '自由选注ToolStripMenuItem
        '
        Me.自由选注ToolStripMenuItem.Name = "自由选注ToolStripMenuItem"
        Me.自由选注ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.自由选注ToolStripMenuItem.Text = "机选投注"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(163, 6)
        '
        '复制选中注ToolStripMenuItem
        '
        Me.复制选中注ToolStripMenuItem.Name = "复制选中注ToolStripMenuItem"
        Me.复制选中注ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.复制选中注ToolStripMenuItem.Text = "复制选中注"
        '
        '投注编辑ToolStripMenuItem
        '
        Me.投注编辑ToolStripMenuItem.Name = "投注编辑ToolStripMenuItem"
        Me.投注编辑ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.投注编辑ToolStripMenuItem.Text = "投注编辑"
        Me.投注编辑ToolStripMenuItem.Visible = False
        '
        '删除选中注ToolStripMenuItem
        '
        Me.删除选中注ToolStripMenuItem.Name = "删除选中注ToolStripMenuItem"
        Me.删除选中注ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.删除选中注ToolStripMenuItem.Text = "删除选中注"
        '
        '全部删除ToolStripMenuItem
        '
        Me.全部删除ToolStripMenuItem.Name = "全部删除ToolStripMenuItem"
        Me.全部删除ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.全部删除ToolStripMenuItem.Text = "全部删除"
        '
        'DataGridView_touzhu
        '
        Me.DataGridView_touzhu.AllowUserToAddRows = False
        Me.DataGridView_touzhu.AllowUserToDeleteRows = False
        Me.DataGridView_touzhu.AllowUserToResizeColumns = False
        Me.DataGridView_touzhu.AllowUserToResizeRows = False
        Me.DataGridView_touzhu.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGridView_touzhu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView_touzhu.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_touzhu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_touzhu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column, Me.Column1})
        Me.DataGridView_touzhu.ContextMenuStrip = Me.ContextMenuStrip_jieguo
        Me.DataGridView_touzhu.Location = New System.Drawing.Point(3, 40)
        Me.DataGridView_touzhu.Name = "DataGridView_touzhu"
        Me.DataGridView_touzhu.ReadOnly = True
        Me.DataGridView_touzhu.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_touzhu.RowHeadersVisible = False
        Me.DataGridView_touzhu.RowHeadersWidth = 5
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridView_touzhu.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView_touzhu.RowTemplate.Height = 23
        Me.DataGridView_touzhu.Size = New System.Drawing.Size(227, 400)
        Me.DataGridView_touzhu.TabIndex = 9
        '
        'Column
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Column.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column.HeaderText = "注号"
        Me.Column.Name = "Column"
        Me.Column.ReadOnly = True
        Me.Column.Width = 55
        '
        'Column1
        '
        Me.Column1.HeaderText = "投注结果"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 169
        '
        'Button_Memu_jieguo
        '
        Me.Button_Memu_jieguo.Location = New System.Drawing.Point(152, 11)
        Me.Button_Memu_jieguo.Name = "Button_Memu_jieguo"
        Me.Button_Memu_jieguo.Size = New System.Drawing.Size(76, 23)
        Me.Button_Memu_jieguo.TabIndex = 7
        Me.Button_Memu_jieguo.Text = "过滤操作↓"
        Me.Button_Memu_jieguo.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GrayText
        Me.Panel4.Location = New System.Drawing.Point(1, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(235, 1)
        Me.Panel4.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "③投注结果并打印"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.WebBrowser_zhixun)
        Me.GroupBox4.Location = New System.Drawing.Point(770, 58)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 443)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        '
        'WebBrowser_zhixun
        '
        Me.WebBrowser_zhixun.Location = New System.Drawing.Point(3, 11)
        Me.WebBrowser_zhixun.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_zhixun.Name = "WebBrowser_zhixun"
        Me.WebBrowser_zhixun.ScrollBarsEnabled = False
        Me.WebBrowser_zhixun.Size = New System.Drawing.Size(194, 429)
        Me.WebBrowser_zhixun.TabIndex = 0
        Me.WebBrowser_zhixun.Url = New System.Uri("", System.UriKind.Relative)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label_投注方式)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Button_touzhu)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 497)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(262, 36)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        '
        'Label_投注方式
        '
        Me.Label_投注方式.AutoSize = True
        Me.Label_投注方式.Location = New System.Drawing.Point(71, 16)
        Me.Label_投注方式.Name = "Label_投注方式"
        Me.Label_投注方式.Size = New System.Drawing.Size(53, 12)
        Me.Label_投注方式.TabIndex = 0
        Me.Label_投注方式.Text = "标准缩水"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "投注方式："
        '
        'Button_touzhu
        '
        Me.Button_touzhu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_touzhu.Location = New System.Drawing.Point(184, 9)
        Me.Button_touzhu.Name = "Button_touzhu"
        Me.Button_touzhu.Size = New System.Drawing.Size(75, 23)
        Me.Button_touzhu.TabIndex = 4
        Me.Button_touzhu.Text = "投注＞＞"
        Me.Button_touzhu.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(69, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 12)
        Me.Label8.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button_guolv)
        Me.GroupBox6.Controls.Add(Me.ComboBox_error_max)
        Me.GroupBox6.Controls.Add(Me.ComboBox_error_min)
        Me.GroupBox6.Controls.Add(Me.CheckBox_allerror)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Location = New System.Drawing.Point(267, 497)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(268, 36)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        '
        'Button_guolv
        '
        Me.Button_guolv.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_guolv.Location = New System.Drawing.Point(189, 9)
        Me.Button_guolv.Name = "Button_guolv"
        Me.Button_guolv.Size = New System.Drawing.Size(75, 23)
        Me.Button_guolv.TabIndex = 11
        Me.Button_guolv.Text = "过滤＞＞"
        Me.Button_guolv.UseVisualStyleBackColor = True
        '
        'ComboBox_error_max
        '
        Me.ComboBox_error_max.DisplayMember = "0"
        Me.ComboBox_error_max.FormattingEnabled = True
        Me.ComboBox_error_max.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox_error_max.Location = New System.Drawing.Point(126, 11)
        Me.ComboBox_error_max.Name = "ComboBox_error_max"
        Me.ComboBox_error_max.Size = New System.Drawing.Size(40, 20)
        Me.ComboBox_error_max.TabIndex = 10
        Me.ComboBox_error_max.Text = "1"
        '
        'ComboBox_error_min
        '
        Me.ComboBox_error_min.DisplayMember = "0"
        Me.ComboBox_error_min.FormattingEnabled = True
        Me.ComboBox_error_min.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox_error_min.Location = New System.Drawing.Point(25, 12)
        Me.ComboBox_error_min.Name = "ComboBox_error_min"
        Me.ComboBox_error_min.Size = New System.Drawing.Size(40, 20)
        Me.ComboBox_error_min.TabIndex = 8
        Me.ComboBox_error_min.Text = "0"
        '
        'CheckBox_allerror
        '
        Me.CheckBox_allerror.AutoSize = True
        Me.CheckBox_allerror.Location = New System.Drawing.Point(8, 15)
        Me.CheckBox_allerror.Name = "CheckBox_allerror"
        Me.CheckBox_allerror.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_allerror.TabIndex = 0
        Me.CheckBox_allerror.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 12)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "≤总容错≤"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label_allpage)
        Me.GroupBox7.Controls.Add(Me.Label_allzhushuo)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Panel5)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Button_previouspage)
        Me.GroupBox7.Controls.Add(Me.Button_nextpage)
        Me.GroupBox7.Controls.Add(Me.TextBox_gopage)
        Me.GroupBox7.Controls.Add(Me.Button_gopage)
        Me.GroupBox7.Controls.Add(Me.Button_endpage)
        Me.GroupBox7.Controls.Add(Me.Button_firstpage)
        Me.GroupBox7.Location = New System.Drawing.Point(537, 497)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(433, 36)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        '
        'Label_allpage
        '
        Me.Label_allpage.AutoSize = True
        Me.Label_allpage.Location = New System.Drawing.Point(181, 15)
        Me.Label_allpage.Name = "Label_allpage"
        Me.Label_allpage.Size = New System.Drawing.Size(23, 12)
        Me.Label_allpage.TabIndex = 14
        Me.Label_allpage.Text = "0页"
        '
        'Label_allzhushuo
        '
        Me.Label_allzhushuo.AutoSize = True
        Me.Label_allzhushuo.Location = New System.Drawing.Point(293, 15)
        Me.Label_allzhushuo.Name = "Label_allzhushuo"
        Me.Label_allzhushuo.Size = New System.Drawing.Size(23, 12)
        Me.Label_allzhushuo.TabIndex = 17
        Me.Label_allzhushuo.Text = "0注"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(245, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "投注数："
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel5.Location = New System.Drawing.Point(138, 28)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(35, 1)
        Me.Panel5.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(172, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 12)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "/"
        '
        'Button_previouspage
        '
        Me.Button_previouspage.FlatAppearance.BorderSize = 0
        Me.Button_previouspage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_previouspage.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_previouspage.Image = My.Resources.Resources.ARW07LT
        Me.Button_previouspage.Location = New System.Drawing.Point(50, 12)
        Me.Button_previouspage.Name = "Button_previouspage"
        Me.Button_previouspage.Size = New System.Drawing.Size(22, 20)
        Me.Button_previouspage.TabIndex = 13
        Me.Button_previouspage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.Button_previouspage, "上一页")
        Me.Button_previouspage.UseVisualStyleBackColor = True
        '
        'Button_nextpage
        '
        Me.Button_nextpage.FlatAppearance.BorderSize = 0
        Me.Button_nextpage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_nextpage.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_nextpage.Image = My.Resources.Resources.ARW07RT
        Me.Button_nextpage.Location = New System.Drawing.Point(27, 12)
        Me.Button_nextpage.Name = "Button_nextpage"
        Me.Button_nextpage.Size = New System.Drawing.Size(22, 20)
        Me.Button_nextpage.TabIndex = 12
        Me.Button_nextpage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.Button_nextpage, "下一页")
        Me.Button_nextpage.UseVisualStyleBackColor = True
        '
        'TextBox_gopage
        '
        Me.TextBox_gopage.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_gopage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_gopage.Location = New System.Drawing.Point(141, 14)
        Me.TextBox_gopage.Name = "TextBox_gopage"
        Me.TextBox_gopage.Size = New System.Drawing.Size(33, 14)
        Me.TextBox_gopage.TabIndex = 10
        Me.TextBox_gopage.Text = "0"
        Me.TextBox_gopage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_gopage
        '
        Me.Button_gopage.FlatAppearance.BorderSize = 0
        Me.Button_gopage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_gopage.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_gopage.Location = New System.Drawing.Point(96, 13)
        Me.Button_gopage.Name = "Button_gopage"
        Me.Button_gopage.Size = New System.Drawing.Size(40, 20)
        Me.Button_gopage.TabIndex = 9
        Me.Button_gopage.Text = "跳到"
        Me.Button_gopage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_gopage.UseVisualStyleBackColor = True
        '
        'Button_endpage
        '
        Me.Button_endpage.FlatAppearance.BorderSize = 0
        Me.Button_endpage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_endpage.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_endpage.Image = My.Resources.Resources.ARW06RT
        Me.Button_endpage.Location = New System.Drawing.Point(72, 12)
        Me.Button_endpage.Name = "Button_endpage"
        Me.Button_endpage.Size = New System.Drawing.Size(22, 20)
        Me.Button_endpage.TabIndex = 8
        Me.Button_endpage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.Button_endpage, "最后一页")
        Me.Button_endpage.UseVisualStyleBackColor = True
        '
        'Button_firstpage
        '
        Me.Button_firstpage.FlatAppearance.BorderSize = 0
        Me.Button_firstpage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_firstpage.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_firstpage.Image = My.Resources.Resources.ARW06LT
        Me.Button_firstpage.Location = New System.Drawing.Point(4, 12)
        Me.Button_firstpage.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_firstpage.Name = "Button_firstpage"
        Me.Button_firstpage.Size = New System.Drawing.Size(22, 20)
        Me.Button_firstpage.TabIndex = 7
        Me.Button_firstpage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.Button_firstpage, "首页")
        Me.Button_firstpage.UseVisualStyleBackColor = True
        '
        'Timer_任务栏时间
        '
        Me.Timer_任务栏时间.Enabled = True
        Me.Timer_任务栏时间.Interval = 1000
        '
        'Timer_update
        '
        Me.Timer_update.Enabled = True
        Me.Timer_update.Interval = 12000
        '
        'redblue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(974, 558)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "redblue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "体彩超级大乐透优化大师"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip_touzhu.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabControl_xuanhao.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ContextMenuStrip_guolv.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ContextMenuStrip_jieguo.ResumeLayout(False)
        CType(Me.DataGridView_touzhu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
