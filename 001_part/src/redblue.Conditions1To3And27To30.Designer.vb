Partial Class redblue
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeConditions1To3And27To30()
        '
        'CheckBox_error3
        '
        Me.CheckBox_error3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error3.TabIndex = 3
        Me.CheckBox_error3.UseVisualStyleBackColor = False
        '
        'CheckBox_blue3
        '
        Me.CheckBox_blue3.AutoSize = True
        Me.CheckBox_blue3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue3.Location = New System.Drawing.Point(205, 77)
        Me.CheckBox_blue3.Name = "CheckBox_blue3"
        Me.CheckBox_blue3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue3.TabIndex = 3
        Me.CheckBox_blue3.UseVisualStyleBackColor = False
        '
        'ComboBox_max_3
        '
        Me.ComboBox_max_3.DisplayMember = "0"
        Me.ComboBox_max_3.FormattingEnabled = True
        Me.ComboBox_max_3.Items.AddRange(New Object() {"40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160"})
        Me.ComboBox_max_3.Location = New System.Drawing.Point(160, 74)
        Me.ComboBox_max_3.Name = "ComboBox_max_3"
        Me.ComboBox_max_3.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_3.TabIndex = 123
        Me.ComboBox_max_3.Text = "140"
        '
        'ComboBox_min_3
        '
        Me.ComboBox_min_3.DisplayMember = "0"
        Me.ComboBox_min_3.FormattingEnabled = True
        Me.ComboBox_min_3.Items.AddRange(New Object() {"40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160"})
        Me.ComboBox_min_3.Location = New System.Drawing.Point(25, 74)
        Me.ComboBox_min_3.Name = "ComboBox_min_3"
        Me.ComboBox_min_3.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_3.TabIndex = 121
        Me.ComboBox_min_3.Text = "70"
        '
        'tiaojianname_3
        '
        Me.tiaojianname_3.AutoSize = True
        Me.tiaojianname_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_3.Location = New System.Drawing.Point(60, 78)
        Me.tiaojianname_3.Name = "tiaojianname_3"
        Me.tiaojianname_3.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_3.TabIndex = 3
        Me.tiaojianname_3.Text = "≤　号码和值　≤"
        '
        'CheckBox_select_3
        '
        Me.CheckBox_select_3.AutoSize = True
        Me.CheckBox_select_3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_3.Location = New System.Drawing.Point(9, 77)
        Me.CheckBox_select_3.Name = "CheckBox_select_3"
        Me.CheckBox_select_3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_3.TabIndex = 3
        Me.CheckBox_select_3.UseVisualStyleBackColor = False
        '
        'CheckBox_error2
        '
        Me.CheckBox_error2.AutoSize = True
        Me.CheckBox_error2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error2.Location = New System.Drawing.Point(232, 54)
        Me.CheckBox_error2.Name = "CheckBox_error2"
        Me.CheckBox_error2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error2.TabIndex = 2
        Me.CheckBox_error2.UseVisualStyleBackColor = False
        '
        'CheckBox_blue2
        '
        Me.CheckBox_blue2.AutoSize = True
        Me.CheckBox_blue2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue2.Location = New System.Drawing.Point(205, 54)
        Me.CheckBox_blue2.Name = "CheckBox_blue2"
        Me.CheckBox_blue2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue2.TabIndex = 2
        Me.CheckBox_blue2.UseVisualStyleBackColor = False
        '
        'ComboBox_max_2
        '
        Me.ComboBox_max_2.DisplayMember = "0"
        Me.ComboBox_max_2.FormattingEnabled = True
        Me.ComboBox_max_2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max_2.Location = New System.Drawing.Point(160, 51)
        Me.ComboBox_max_2.Name = "ComboBox_max_2"
        Me.ComboBox_max_2.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_2.TabIndex = 117
        Me.ComboBox_max_2.Text = "4"
        '
        'ComboBox_min_2
        '
        Me.ComboBox_min_2.DisplayMember = "0"
        Me.ComboBox_min_2.FormattingEnabled = True
        Me.ComboBox_min_2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min_2.Location = New System.Drawing.Point(25, 51)
        Me.ComboBox_min_2.Name = "ComboBox_min_2"
        Me.ComboBox_min_2.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_2.TabIndex = 115
        Me.ComboBox_min_2.Text = "2"
        '
        'tiaojianname_2
        '
        Me.tiaojianname_2.AutoSize = True
        Me.tiaojianname_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_2.Location = New System.Drawing.Point(60, 55)
        Me.tiaojianname_2.Name = "tiaojianname_2"
        Me.tiaojianname_2.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_2.TabIndex = 2
        Me.tiaojianname_2.Text = "≤　大号个数　≤"
        '
        'CheckBox_select_2
        '
        Me.CheckBox_select_2.AutoSize = True
        Me.CheckBox_select_2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_2.Location = New System.Drawing.Point(9, 54)
        Me.CheckBox_select_2.Name = "CheckBox_select_2"
        Me.CheckBox_select_2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_2.TabIndex = 2
        Me.CheckBox_select_2.UseVisualStyleBackColor = False
        '
        'CheckBox_error1
        '
        Me.CheckBox_error1.AutoSize = True
        Me.CheckBox_error1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error1.Location = New System.Drawing.Point(232, 31)
        Me.CheckBox_error1.Name = "CheckBox_error1"
        Me.CheckBox_error1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error1.TabIndex = 1
        Me.CheckBox_error1.UseVisualStyleBackColor = False
        '
        'CheckBox_blue1
        '
        Me.CheckBox_blue1.AutoSize = True
        Me.CheckBox_blue1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue1.Location = New System.Drawing.Point(205, 31)
        Me.CheckBox_blue1.Name = "CheckBox_blue1"
        Me.CheckBox_blue1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue1.TabIndex = 1
        Me.CheckBox_blue1.UseVisualStyleBackColor = False
        '
        'ComboBox_max_1
        '
        Me.ComboBox_max_1.DisplayMember = "0"
        Me.ComboBox_max_1.FormattingEnabled = True
        Me.ComboBox_max_1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.ComboBox_max_1.Location = New System.Drawing.Point(160, 28)
        Me.ComboBox_max_1.Name = "ComboBox_max_1"
        Me.ComboBox_max_1.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_1.TabIndex = 111
        Me.ComboBox_max_1.Text = "4"
        '
        'ComboBox_min_1
        '
        Me.ComboBox_min_1.DisplayMember = "0"
        Me.ComboBox_min_1.FormattingEnabled = True
        Me.ComboBox_min_1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.ComboBox_min_1.Location = New System.Drawing.Point(25, 28)
        Me.ComboBox_min_1.Name = "ComboBox_min_1"
        Me.ComboBox_min_1.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_1.TabIndex = 109
        Me.ComboBox_min_1.Text = "2"
        '
        'tiaojianname_1
        '
        Me.tiaojianname_1.AutoSize = True
        Me.tiaojianname_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_1.Location = New System.Drawing.Point(60, 32)
        Me.tiaojianname_1.Name = "tiaojianname_1"
        Me.tiaojianname_1.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_1.TabIndex = 1
        Me.tiaojianname_1.Text = "≤　奇号个数　≤"
        '
        'CheckBox_select_1
        '
        Me.CheckBox_select_1.AutoSize = True
        Me.CheckBox_select_1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_1.Location = New System.Drawing.Point(9, 31)
        Me.CheckBox_select_1.Name = "CheckBox_select_1"
        Me.CheckBox_select_1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_1.TabIndex = 1
        Me.CheckBox_select_1.UseVisualStyleBackColor = False
        '
        'Button_cga_select
        '
        Me.Button_cga_select.FlatAppearance.BorderSize = 0
        Me.Button_cga_select.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cga_select.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_cga_select.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_cga_select.Location = New System.Drawing.Point(0, 1)
        Me.Button_cga_select.Name = "Button_cga_select"
        Me.Button_cga_select.Size = New System.Drawing.Size(37, 20)
        Me.Button_cga_select.TabIndex = 0
        Me.Button_cga_select.Text = "选择"
        Me.Button_cga_select.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_cga_select.UseVisualStyleBackColor = True
        '
        'Button_cga_error
        '
        Me.Button_cga_error.FlatAppearance.BorderSize = 0
        Me.Button_cga_error.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cga_error.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_cga_error.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_cga_error.Location = New System.Drawing.Point(221, 2)
        Me.Button_cga_error.Name = "Button_cga_error"
        Me.Button_cga_error.Size = New System.Drawing.Size(37, 20)
        Me.Button_cga_error.TabIndex = 0
        Me.Button_cga_error.Text = "容错"
        Me.Button_cga_error.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_cga_error.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.Location = New System.Drawing.Point(-5, 23)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(266, 1)
        Me.Panel10.TabIndex = 104
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button_cgb_blueball)
        Me.TabPage8.Controls.Add(Me.CheckBox_error30)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue30)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_30)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_30)
        Me.TabPage8.Controls.Add(Me.tiaojianname_30)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_30)
        Me.TabPage8.Controls.Add(Me.CheckBox_error29)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue29)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_29)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_29)
        Me.TabPage8.Controls.Add(Me.tiaojianname_29)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_29)
        Me.TabPage8.Controls.Add(Me.CheckBox_error28)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue28)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_28)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_28)
        Me.TabPage8.Controls.Add(Me.tiaojianname_28)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_28)
        Me.TabPage8.Controls.Add(Me.CheckBox_error27)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue27)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_27)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_27)
        Me.TabPage8.Controls.Add(Me.tiaojianname_27)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_27)
        Me.TabPage8.Controls.Add(Me.CheckBox_error26)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue26)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_26)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_26)
        Me.TabPage8.Controls.Add(Me.tiaojianname_26)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_26)
        Me.TabPage8.Controls.Add(Me.CheckBox_error25)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue25)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_25)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_25)
        Me.TabPage8.Controls.Add(Me.tiaojianname_25)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_25)
        Me.TabPage8.Controls.Add(Me.CheckBox_error24)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue24)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_24)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_24)
        Me.TabPage8.Controls.Add(Me.tiaojianname_24)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_24)
        Me.TabPage8.Controls.Add(Me.CheckBox_error23)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue23)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_23)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_23)
        Me.TabPage8.Controls.Add(Me.tiaojianname_23)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_23)
        Me.TabPage8.Controls.Add(Me.CheckBox_error22)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue22)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_22)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_22)
        Me.TabPage8.Controls.Add(Me.tiaojianname_22)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_22)
        Me.TabPage8.Controls.Add(Me.CheckBox_error21)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue21)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_21)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_21)
        Me.TabPage8.Controls.Add(Me.tiaojianname_21)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_21)
        Me.TabPage8.Controls.Add(Me.CheckBox_error20)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue20)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_20)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_20)
        Me.TabPage8.Controls.Add(Me.tiaojianname_20)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_20)
        Me.TabPage8.Controls.Add(Me.CheckBox_error19)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue19)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_19)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_19)
        Me.TabPage8.Controls.Add(Me.tiaojianname_19)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_19)
        Me.TabPage8.Controls.Add(Me.CheckBox_error18)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue18)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_18)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_18)
        Me.TabPage8.Controls.Add(Me.tiaojianname_18)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_18)
        Me.TabPage8.Controls.Add(Me.CheckBox_error17)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue17)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_17)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_17)
        Me.TabPage8.Controls.Add(Me.tiaojianname_17)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_17)
        Me.TabPage8.Controls.Add(Me.CheckBox_error16)
        Me.TabPage8.Controls.Add(Me.CheckBox_blue16)
        Me.TabPage8.Controls.Add(Me.ComboBox_max_16)
        Me.TabPage8.Controls.Add(Me.ComboBox_min_16)
        Me.TabPage8.Controls.Add(Me.tiaojianname_16)
        Me.TabPage8.Controls.Add(Me.CheckBox_select_16)
        Me.TabPage8.Controls.Add(Me.Button_cgb_select)
        Me.TabPage8.Controls.Add(Me.Button_cgb_error)
        Me.TabPage8.Controls.Add(Me.Panel12)
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(257, 374)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "常规B"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button_cgb_blueball
        '
        Me.Button_cgb_blueball.FlatAppearance.BorderSize = 0
        Me.Button_cgb_blueball.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cgb_blueball.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_cgb_blueball.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_cgb_blueball.Location = New System.Drawing.Point(192, 2)
        Me.Button_cgb_blueball.Name = "Button_cgb_blueball"
        Me.Button_cgb_blueball.Size = New System.Drawing.Size(37, 20)
        Me.Button_cgb_blueball.TabIndex = 15
        Me.Button_cgb_blueball.Text = "后区"
        Me.Button_cgb_blueball.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_cgb_blueball.UseVisualStyleBackColor = True
        '
        'CheckBox_error30
        '
        Me.CheckBox_error30.AutoSize = True
        Me.CheckBox_error30.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error30.Location = New System.Drawing.Point(232, 353)
        Me.CheckBox_error30.Name = "CheckBox_error30"
        Me.CheckBox_error30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error30.TabIndex = 30
        Me.CheckBox_error30.UseVisualStyleBackColor = False
        '
        'CheckBox_blue30
        '
        Me.CheckBox_blue30.AutoSize = True
        Me.CheckBox_blue30.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue30.Location = New System.Drawing.Point(205, 353)
        Me.CheckBox_blue30.Name = "CheckBox_blue30"
        Me.CheckBox_blue30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue30.TabIndex = 30
        Me.CheckBox_blue30.UseVisualStyleBackColor = False
        '
        'ComboBox_max_30
        '
        Me.ComboBox_max_30.DisplayMember = "0"
        Me.ComboBox_max_30.FormattingEnabled = True
        Me.ComboBox_max_30.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80"})
        Me.ComboBox_max_30.Location = New System.Drawing.Point(160, 350)
        Me.ComboBox_max_30.Name = "ComboBox_max_30"
        Me.ComboBox_max_30.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_30.TabIndex = 289
        Me.ComboBox_max_30.Text = "55"
        '
        'ComboBox_min_30
        '
        Me.ComboBox_min_30.DisplayMember = "0"
        Me.ComboBox_min_30.FormattingEnabled = True
        Me.ComboBox_min_30.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80"})
        Me.ComboBox_min_30.Location = New System.Drawing.Point(25, 350)
        Me.ComboBox_min_30.Name = "ComboBox_min_30"
        Me.ComboBox_min_30.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_30.TabIndex = 287
        Me.ComboBox_min_30.Text = "15"
        '
        'tiaojianname_30
        '
        Me.tiaojianname_30.AutoSize = True
        Me.tiaojianname_30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_30.Location = New System.Drawing.Point(60, 354)
        Me.tiaojianname_30.Name = "tiaojianname_30"
        Me.tiaojianname_30.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_30.TabIndex = 30
        Me.tiaojianname_30.Text = "≤　小号和值　≤"
        '
        'CheckBox_select_30
        '
        Me.CheckBox_select_30.AutoSize = True
        Me.CheckBox_select_30.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_30.Location = New System.Drawing.Point(9, 353)
        Me.CheckBox_select_30.Name = "CheckBox_select_30"
        Me.CheckBox_select_30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_30.TabIndex = 30
        Me.CheckBox_select_30.UseVisualStyleBackColor = False
        '
        'CheckBox_error29
        '
        Me.CheckBox_error29.AutoSize = True
        Me.CheckBox_error29.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error29.Location = New System.Drawing.Point(232, 330)
        Me.CheckBox_error29.Name = "CheckBox_error29"
        Me.CheckBox_error29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error29.TabIndex = 29
        Me.CheckBox_error29.UseVisualStyleBackColor = False
        '
        'CheckBox_blue29
        '
        Me.CheckBox_blue29.AutoSize = True
        Me.CheckBox_blue29.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue29.Location = New System.Drawing.Point(205, 330)
        Me.CheckBox_blue29.Name = "CheckBox_blue29"
        Me.CheckBox_blue29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue29.TabIndex = 29
        Me.CheckBox_blue29.UseVisualStyleBackColor = False
        '
        'ComboBox_max_29
        '
        Me.ComboBox_max_29.DisplayMember = "0"
        Me.ComboBox_max_29.FormattingEnabled = True
        Me.ComboBox_max_29.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170"})
        Me.ComboBox_max_29.Location = New System.Drawing.Point(160, 327)
        Me.ComboBox_max_29.Name = "ComboBox_max_29"
        Me.ComboBox_max_29.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_29.TabIndex = 283
        Me.ComboBox_max_29.Text = "120"
        '
        'ComboBox_min_29
        '
        Me.ComboBox_min_29.DisplayMember = "0"
        Me.ComboBox_min_29.FormattingEnabled = True
        Me.ComboBox_min_29.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170"})
        Me.ComboBox_min_29.Location = New System.Drawing.Point(25, 327)
        Me.ComboBox_min_29.Name = "ComboBox_min_29"
        Me.ComboBox_min_29.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_29.TabIndex = 281
        Me.ComboBox_min_29.Text = "30"
        '
        'tiaojianname_29
        '
        Me.tiaojianname_29.AutoSize = True
        Me.tiaojianname_29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_29.Location = New System.Drawing.Point(60, 331)
        Me.tiaojianname_29.Name = "tiaojianname_29"
        Me.tiaojianname_29.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_29.TabIndex = 29
        Me.tiaojianname_29.Text = "≤　大号和值　≤"
        '
        'CheckBox_select_29
        '
        Me.CheckBox_select_29.AutoSize = True
        Me.CheckBox_select_29.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_29.Location = New System.Drawing.Point(9, 330)
        Me.CheckBox_select_29.Name = "CheckBox_select_29"
        Me.CheckBox_select_29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_29.TabIndex = 29
        Me.CheckBox_select_29.UseVisualStyleBackColor = False
        '
        'CheckBox_error28
        '
        Me.CheckBox_error28.AutoSize = True
        Me.CheckBox_error28.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error28.Location = New System.Drawing.Point(232, 307)
        Me.CheckBox_error28.Name = "CheckBox_error28"
        Me.CheckBox_error28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error28.TabIndex = 28
        Me.CheckBox_error28.UseVisualStyleBackColor = False
        '
        'CheckBox_blue28
        '
        Me.CheckBox_blue28.AutoSize = True
        Me.CheckBox_blue28.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue28.Location = New System.Drawing.Point(205, 307)
        Me.CheckBox_blue28.Name = "CheckBox_blue28"
        Me.CheckBox_blue28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue28.TabIndex = 28
        Me.CheckBox_blue28.UseVisualStyleBackColor = False
        '
        'ComboBox_max_28
        '
        Me.ComboBox_max_28.DisplayMember = "0"
        Me.ComboBox_max_28.FormattingEnabled = True
        Me.ComboBox_max_28.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130"})
        Me.ComboBox_max_28.Location = New System.Drawing.Point(160, 304)
        Me.ComboBox_max_28.Name = "ComboBox_max_28"
        Me.ComboBox_max_28.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_28.TabIndex = 277
        Me.ComboBox_max_28.Text = "100"
        '
        'ComboBox_min_28
        '
        Me.ComboBox_min_28.DisplayMember = "0"
        Me.ComboBox_min_28.FormattingEnabled = True
        Me.ComboBox_min_28.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130"})
        Me.ComboBox_min_28.Location = New System.Drawing.Point(25, 304)
        Me.ComboBox_min_28.Name = "ComboBox_min_28"
        Me.ComboBox_min_28.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_28.TabIndex = 275
        Me.ComboBox_min_28.Text = "15"
        '
        'tiaojianname_28
        '
        Me.tiaojianname_28.AutoSize = True
        Me.tiaojianname_28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_28.Location = New System.Drawing.Point(60, 308)
        Me.tiaojianname_28.Name = "tiaojianname_28"
        Me.tiaojianname_28.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_28.TabIndex = 28
        Me.tiaojianname_28.Text = "≤　偶号和值　≤"
        '
        'CheckBox_select_28
        '
        Me.CheckBox_select_28.AutoSize = True
        Me.CheckBox_select_28.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_28.Location = New System.Drawing.Point(9, 307)
        Me.CheckBox_select_28.Name = "CheckBox_select_28"
        Me.CheckBox_select_28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_28.TabIndex = 28
        Me.CheckBox_select_28.UseVisualStyleBackColor = False
        '
        'CheckBox_error27
        '
        Me.CheckBox_error27.AutoSize = True
        Me.CheckBox_error27.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error27.Location = New System.Drawing.Point(232, 284)
        Me.CheckBox_error27.Name = "CheckBox_error27"
        Me.CheckBox_error27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error27.TabIndex = 27
        Me.CheckBox_error27.UseVisualStyleBackColor = False
        '
        'CheckBox_blue27
        '
        Me.CheckBox_blue27.AutoSize = True
        Me.CheckBox_blue27.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue27.Location = New System.Drawing.Point(205, 284)
        Me.CheckBox_blue27.Name = "CheckBox_blue27"
        Me.CheckBox_blue27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue27.TabIndex = 27
        Me.CheckBox_blue27.UseVisualStyleBackColor = False
        '
        'ComboBox_max_27
        '
        Me.ComboBox_max_27.DisplayMember = "0"
        Me.ComboBox_max_27.FormattingEnabled = True
        Me.ComboBox_max_27.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130"})
        Me.ComboBox_max_27.Location = New System.Drawing.Point(160, 281)
        Me.ComboBox_max_27.Name = "ComboBox_max_27"
        Me.ComboBox_max_27.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_27.TabIndex = 271
        Me.ComboBox_max_27.Text = "100"
        '
        'ComboBox_min_27
        '
        Me.ComboBox_min_27.DisplayMember = "0"
        Me.ComboBox_min_27.FormattingEnabled = True
    End Sub
End Class
