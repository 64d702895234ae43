Partial Class redblue
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeConditions16To27()
        Me.ComboBox_min_27.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130"})
        Me.ComboBox_min_27.Location = New System.Drawing.Point(25, 281)
        Me.ComboBox_min_27.Name = "ComboBox_min_27"
        Me.ComboBox_min_27.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_27.TabIndex = 269
        Me.ComboBox_min_27.Text = "15"
        '
        'tiaojianname_27
        '
        Me.tiaojianname_27.AutoSize = True
        Me.tiaojianname_27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_27.Location = New System.Drawing.Point(60, 285)
        Me.tiaojianname_27.Name = "tiaojianname_27"
        Me.tiaojianname_27.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_27.TabIndex = 27
        Me.tiaojianname_27.Text = "≤  奇号和值  ≤"
        '
        'CheckBox_select_27
        '
        Me.CheckBox_select_27.AutoSize = True
        Me.CheckBox_select_27.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_27.Location = New System.Drawing.Point(9, 284)
        Me.CheckBox_select_27.Name = "CheckBox_select_27"
        Me.CheckBox_select_27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_27.TabIndex = 27
        Me.CheckBox_select_27.UseVisualStyleBackColor = False
        '
        'CheckBox_error26
        '
        Me.CheckBox_error26.AutoSize = True
        Me.CheckBox_error26.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error26.Location = New System.Drawing.Point(232, 261)
        Me.CheckBox_error26.Name = "CheckBox_error26"
        Me.CheckBox_error26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error26.TabIndex = 26
        Me.CheckBox_error26.UseVisualStyleBackColor = False
        '
        'CheckBox_blue26
        '
        Me.CheckBox_blue26.AutoSize = True
        Me.CheckBox_blue26.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue26.Location = New System.Drawing.Point(205, 261)
        Me.CheckBox_blue26.Name = "CheckBox_blue26"
        Me.CheckBox_blue26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue26.TabIndex = 26
        Me.CheckBox_blue26.UseVisualStyleBackColor = False
        '
        'ComboBox_max_26
        '
        Me.ComboBox_max_26.DisplayMember = "0"
        Me.ComboBox_max_26.FormattingEnabled = True
        Me.ComboBox_max_26.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110"})
        Me.ComboBox_max_26.Location = New System.Drawing.Point(160, 258)
        Me.ComboBox_max_26.Name = "ComboBox_max_26"
        Me.ComboBox_max_26.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_26.TabIndex = 265
        Me.ComboBox_max_26.Text = "90"
        '
        'ComboBox_min_26
        '
        Me.ComboBox_min_26.DisplayMember = "0"
        Me.ComboBox_min_26.FormattingEnabled = True
        Me.ComboBox_min_26.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110"})
        Me.ComboBox_min_26.Location = New System.Drawing.Point(25, 258)
        Me.ComboBox_min_26.Name = "ComboBox_min_26"
        Me.ComboBox_min_26.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_26.TabIndex = 263
        Me.ComboBox_min_26.Text = "0"
        '
        'tiaojianname_26
        '
        Me.tiaojianname_26.AutoSize = True
        Me.tiaojianname_26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_26.Location = New System.Drawing.Point(60, 262)
        Me.tiaojianname_26.Name = "tiaojianname_26"
        Me.tiaojianname_26.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_26.TabIndex = 26
        Me.tiaojianname_26.Text = "≤奇号偶号和差≤"
        '
        'CheckBox_select_26
        '
        Me.CheckBox_select_26.AutoSize = True
        Me.CheckBox_select_26.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_26.Location = New System.Drawing.Point(9, 261)
        Me.CheckBox_select_26.Name = "CheckBox_select_26"
        Me.CheckBox_select_26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_26.TabIndex = 26
        Me.CheckBox_select_26.UseVisualStyleBackColor = False
        '
        'CheckBox_error25
        '
        Me.CheckBox_error25.AutoSize = True
        Me.CheckBox_error25.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error25.Location = New System.Drawing.Point(232, 238)
        Me.CheckBox_error25.Name = "CheckBox_error25"
        Me.CheckBox_error25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error25.TabIndex = 25
        Me.CheckBox_error25.UseVisualStyleBackColor = False
        '
        'CheckBox_blue25
        '
        Me.CheckBox_blue25.AutoSize = True
        Me.CheckBox_blue25.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue25.Location = New System.Drawing.Point(205, 238)
        Me.CheckBox_blue25.Name = "CheckBox_blue25"
        Me.CheckBox_blue25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue25.TabIndex = 25
        Me.CheckBox_blue25.UseVisualStyleBackColor = False
        '
        'ComboBox_max_25
        '
        Me.ComboBox_max_25.DisplayMember = "0"
        Me.ComboBox_max_25.FormattingEnabled = True
        Me.ComboBox_max_25.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40"})
        Me.ComboBox_max_25.Location = New System.Drawing.Point(160, 235)
        Me.ComboBox_max_25.Name = "ComboBox_max_25"
        Me.ComboBox_max_25.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_25.TabIndex = 259
        Me.ComboBox_max_25.Text = "25"
        '
        'ComboBox_min_25
        '
        Me.ComboBox_min_25.DisplayMember = "0"
        Me.ComboBox_min_25.FormattingEnabled = True
        Me.ComboBox_min_25.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40"})
        Me.ComboBox_min_25.Location = New System.Drawing.Point(25, 235)
        Me.ComboBox_min_25.Name = "ComboBox_min_25"
        Me.ComboBox_min_25.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_25.TabIndex = 257
        Me.ComboBox_min_25.Text = "1"
        '
        'tiaojianname_25
        '
        Me.tiaojianname_25.AutoSize = True
        Me.tiaojianname_25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_25.Location = New System.Drawing.Point(60, 239)
        Me.tiaojianname_25.Name = "tiaojianname_25"
        Me.tiaojianname_25.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_25.TabIndex = 25
        Me.tiaojianname_25.Text = "≤奇偶个位和差≤"
        '
        'CheckBox_select_25
        '
        Me.CheckBox_select_25.AutoSize = True
        Me.CheckBox_select_25.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_25.Location = New System.Drawing.Point(9, 238)
        Me.CheckBox_select_25.Name = "CheckBox_select_25"
        Me.CheckBox_select_25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_25.TabIndex = 25
        Me.CheckBox_select_25.UseVisualStyleBackColor = False
        '
        'CheckBox_error24
        '
        Me.CheckBox_error24.AutoSize = True
        Me.CheckBox_error24.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error24.Location = New System.Drawing.Point(232, 215)
        Me.CheckBox_error24.Name = "CheckBox_error24"
        Me.CheckBox_error24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error24.TabIndex = 24
        Me.CheckBox_error24.UseVisualStyleBackColor = False
        '
        'CheckBox_blue24
        '
        Me.CheckBox_blue24.AutoSize = True
        Me.CheckBox_blue24.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue24.Location = New System.Drawing.Point(205, 215)
        Me.CheckBox_blue24.Name = "CheckBox_blue24"
        Me.CheckBox_blue24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue24.TabIndex = 24
        Me.CheckBox_blue24.UseVisualStyleBackColor = False
        '
        'ComboBox_max_24
        '
        Me.ComboBox_max_24.DisplayMember = "0"
        Me.ComboBox_max_24.FormattingEnabled = True
        Me.ComboBox_max_24.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.ComboBox_max_24.Location = New System.Drawing.Point(160, 212)
        Me.ComboBox_max_24.Name = "ComboBox_max_24"
        Me.ComboBox_max_24.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_24.TabIndex = 253
        Me.ComboBox_max_24.Text = "4"
        '
        'ComboBox_min_24
        '
        Me.ComboBox_min_24.DisplayMember = "0"
        Me.ComboBox_min_24.FormattingEnabled = True
        Me.ComboBox_min_24.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.ComboBox_min_24.Location = New System.Drawing.Point(25, 212)
        Me.ComboBox_min_24.Name = "ComboBox_min_24"
        Me.ComboBox_min_24.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_24.TabIndex = 251
        Me.ComboBox_min_24.Text = "2"
        '
        'tiaojianname_24
        '
        Me.tiaojianname_24.AutoSize = True
        Me.tiaojianname_24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_24.Location = New System.Drawing.Point(60, 216)
        Me.tiaojianname_24.Name = "tiaojianname_24"
        Me.tiaojianname_24.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_24.TabIndex = 24
        Me.tiaojianname_24.Text = "≤　质号个数　≤"
        '
        'CheckBox_select_24
        '
        Me.CheckBox_select_24.AutoSize = True
        Me.CheckBox_select_24.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_24.Location = New System.Drawing.Point(9, 215)
        Me.CheckBox_select_24.Name = "CheckBox_select_24"
        Me.CheckBox_select_24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_24.TabIndex = 24
        Me.CheckBox_select_24.UseVisualStyleBackColor = False
        '
        'CheckBox_error23
        '
        Me.CheckBox_error23.AutoSize = True
        Me.CheckBox_error23.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error23.Location = New System.Drawing.Point(232, 192)
        Me.CheckBox_error23.Name = "CheckBox_error23"
        Me.CheckBox_error23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error23.TabIndex = 23
        Me.CheckBox_error23.UseVisualStyleBackColor = False
        '
        'CheckBox_blue23
        '
        Me.CheckBox_blue23.AutoSize = True
        Me.CheckBox_blue23.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue23.Location = New System.Drawing.Point(205, 192)
        Me.CheckBox_blue23.Name = "CheckBox_blue23"
        Me.CheckBox_blue23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue23.TabIndex = 23
        Me.CheckBox_blue23.UseVisualStyleBackColor = False
        '
        'ComboBox_max_23
        '
        Me.ComboBox_max_23.DisplayMember = "0"
        Me.ComboBox_max_23.FormattingEnabled = True
        Me.ComboBox_max_23.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max_23.Location = New System.Drawing.Point(160, 189)
        Me.ComboBox_max_23.Name = "ComboBox_max_23"
        Me.ComboBox_max_23.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_23.TabIndex = 247
        Me.ComboBox_max_23.Text = "2"
        '
        'ComboBox_min_23
        '
        Me.ComboBox_min_23.DisplayMember = "0"
        Me.ComboBox_min_23.FormattingEnabled = True
        Me.ComboBox_min_23.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min_23.Location = New System.Drawing.Point(25, 189)
        Me.ComboBox_min_23.Name = "ComboBox_min_23"
        Me.ComboBox_min_23.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_23.TabIndex = 245
        Me.ComboBox_min_23.Text = "0"
        '
        'tiaojianname_23
        '
        Me.tiaojianname_23.AutoSize = True
        Me.tiaojianname_23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_23.Location = New System.Drawing.Point(60, 193)
        Me.tiaojianname_23.Name = "tiaojianname_23"
        Me.tiaojianname_23.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_23.TabIndex = 23
        Me.tiaojianname_23.Text = "≤　重码个数　≤"
        '
        'CheckBox_select_23
        '
        Me.CheckBox_select_23.AutoSize = True
        Me.CheckBox_select_23.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_23.Location = New System.Drawing.Point(9, 192)
        Me.CheckBox_select_23.Name = "CheckBox_select_23"
        Me.CheckBox_select_23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_23.TabIndex = 23
        Me.CheckBox_select_23.UseVisualStyleBackColor = False
        '
        'CheckBox_error22
        '
        Me.CheckBox_error22.AutoSize = True
        Me.CheckBox_error22.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error22.Location = New System.Drawing.Point(232, 169)
        Me.CheckBox_error22.Name = "CheckBox_error22"
        Me.CheckBox_error22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error22.TabIndex = 22
        Me.CheckBox_error22.UseVisualStyleBackColor = False
        '
        'CheckBox_blue22
        '
        Me.CheckBox_blue22.AutoSize = True
        Me.CheckBox_blue22.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue22.Location = New System.Drawing.Point(205, 169)
        Me.CheckBox_blue22.Name = "CheckBox_blue22"
        Me.CheckBox_blue22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue22.TabIndex = 22
        Me.CheckBox_blue22.UseVisualStyleBackColor = False
        '
        'ComboBox_max_22
        '
        Me.ComboBox_max_22.DisplayMember = "0"
        Me.ComboBox_max_22.FormattingEnabled = True
        Me.ComboBox_max_22.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max_22.Location = New System.Drawing.Point(160, 166)
        Me.ComboBox_max_22.Name = "ComboBox_max_22"
        Me.ComboBox_max_22.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_22.TabIndex = 241
        Me.ComboBox_max_22.Text = "6"
        '
        'ComboBox_min_22
        '
        Me.ComboBox_min_22.DisplayMember = "0"
        Me.ComboBox_min_22.FormattingEnabled = True
        Me.ComboBox_min_22.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min_22.Location = New System.Drawing.Point(25, 166)
        Me.ComboBox_min_22.Name = "ComboBox_min_22"
        Me.ComboBox_min_22.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_22.TabIndex = 239
        Me.ComboBox_min_22.Text = "4"
        '
        'tiaojianname_22
        '
        Me.tiaojianname_22.AutoSize = True
        Me.tiaojianname_22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_22.Location = New System.Drawing.Point(60, 170)
        Me.tiaojianname_22.Name = "tiaojianname_22"
        Me.tiaojianname_22.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_22.TabIndex = 22
        Me.tiaojianname_22.Text = "≤　新码个数　≤"
        '
        'CheckBox_select_22
        '
        Me.CheckBox_select_22.AutoSize = True
        Me.CheckBox_select_22.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_22.Location = New System.Drawing.Point(9, 169)
        Me.CheckBox_select_22.Name = "CheckBox_select_22"
        Me.CheckBox_select_22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_22.TabIndex = 22
        Me.CheckBox_select_22.UseVisualStyleBackColor = False
        '
        'CheckBox_error21
        '
        Me.CheckBox_error21.AutoSize = True
        Me.CheckBox_error21.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error21.Location = New System.Drawing.Point(232, 146)
        Me.CheckBox_error21.Name = "CheckBox_error21"
        Me.CheckBox_error21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error21.TabIndex = 21
        Me.CheckBox_error21.UseVisualStyleBackColor = False
        '
        'CheckBox_blue21
        '
        Me.CheckBox_blue21.AutoSize = True
        Me.CheckBox_blue21.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue21.Location = New System.Drawing.Point(205, 146)
        Me.CheckBox_blue21.Name = "CheckBox_blue21"
        Me.CheckBox_blue21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue21.TabIndex = 21
        Me.CheckBox_blue21.UseVisualStyleBackColor = False
        '
        'ComboBox_max_21
        '
        Me.ComboBox_max_21.DisplayMember = "0"
        Me.ComboBox_max_21.FormattingEnabled = True
        Me.ComboBox_max_21.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max_21.Location = New System.Drawing.Point(160, 143)
        Me.ComboBox_max_21.Name = "ComboBox_max_21"
        Me.ComboBox_max_21.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_21.TabIndex = 235
        Me.ComboBox_max_21.Text = "3"
        '
        'ComboBox_min_21
        '
        Me.ComboBox_min_21.DisplayMember = "0"
        Me.ComboBox_min_21.FormattingEnabled = True
        Me.ComboBox_min_21.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min_21.Location = New System.Drawing.Point(25, 143)
        Me.ComboBox_min_21.Name = "ComboBox_min_21"
        Me.ComboBox_min_21.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_21.TabIndex = 233
        Me.ComboBox_min_21.Text = "1"
        '
        'tiaojianname_21
        '
        Me.tiaojianname_21.AutoSize = True
        Me.tiaojianname_21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_21.Location = New System.Drawing.Point(60, 147)
        Me.tiaojianname_21.Name = "tiaojianname_21"
        Me.tiaojianname_21.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_21.TabIndex = 21
        Me.tiaojianname_21.Text = "≤　邻码个数　≤"
        '
        'CheckBox_select_21
        '
        Me.CheckBox_select_21.AutoSize = True
        Me.CheckBox_select_21.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_21.Location = New System.Drawing.Point(9, 146)
        Me.CheckBox_select_21.Name = "CheckBox_select_21"
        Me.CheckBox_select_21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_21.TabIndex = 21
        Me.CheckBox_select_21.UseVisualStyleBackColor = False
        '
        'CheckBox_error20
        '
        Me.CheckBox_error20.AutoSize = True
        Me.CheckBox_error20.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error20.Location = New System.Drawing.Point(232, 123)
        Me.CheckBox_error20.Name = "CheckBox_error20"
        Me.CheckBox_error20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error20.TabIndex = 20
        Me.CheckBox_error20.UseVisualStyleBackColor = False
        '
        'CheckBox_blue20
        '
        Me.CheckBox_blue20.AutoSize = True
        Me.CheckBox_blue20.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue20.Location = New System.Drawing.Point(205, 123)
        Me.CheckBox_blue20.Name = "CheckBox_blue20"
        Me.CheckBox_blue20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue20.TabIndex = 20
        Me.CheckBox_blue20.UseVisualStyleBackColor = False
        '
        'ComboBox_max_20
        '
        Me.ComboBox_max_20.DisplayMember = "0"
        Me.ComboBox_max_20.FormattingEnabled = True
        Me.ComboBox_max_20.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.ComboBox_max_20.Location = New System.Drawing.Point(160, 120)
        Me.ComboBox_max_20.Name = "ComboBox_max_20"
        Me.ComboBox_max_20.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_20.TabIndex = 229
        Me.ComboBox_max_20.Text = "3.5"
        '
        'ComboBox_min_20
        '
        Me.ComboBox_min_20.DisplayMember = "0"
        Me.ComboBox_min_20.FormattingEnabled = True
        Me.ComboBox_min_20.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.ComboBox_min_20.Location = New System.Drawing.Point(25, 120)
        Me.ComboBox_min_20.Name = "ComboBox_min_20"
        Me.ComboBox_min_20.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_20.TabIndex = 227
        Me.ComboBox_min_20.Text = "1.5"
        '
        'tiaojianname_20
        '
        Me.tiaojianname_20.AutoSize = True
        Me.tiaojianname_20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_20.Location = New System.Drawing.Point(60, 124)
        Me.tiaojianname_20.Name = "tiaojianname_20"
        Me.tiaojianname_20.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_20.TabIndex = 20
        Me.tiaojianname_20.Text = "≤　遗漏密度　≤"
        '
        'CheckBox_select_20
        '
        Me.CheckBox_select_20.AutoSize = True
        Me.CheckBox_select_20.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_20.Location = New System.Drawing.Point(9, 123)
        Me.CheckBox_select_20.Name = "CheckBox_select_20"
        Me.CheckBox_select_20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_20.TabIndex = 20
        Me.CheckBox_select_20.UseVisualStyleBackColor = False
        '
        'CheckBox_error19
        '
        Me.CheckBox_error19.AutoSize = True
        Me.CheckBox_error19.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error19.Location = New System.Drawing.Point(232, 100)
        Me.CheckBox_error19.Name = "CheckBox_error19"
        Me.CheckBox_error19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error19.TabIndex = 19
        Me.CheckBox_error19.UseVisualStyleBackColor = False
        '
        'CheckBox_blue19
        '
        Me.CheckBox_blue19.AutoSize = True
        Me.CheckBox_blue19.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue19.Location = New System.Drawing.Point(205, 100)
        Me.CheckBox_blue19.Name = "CheckBox_blue19"
        Me.CheckBox_blue19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue19.TabIndex = 19
        Me.CheckBox_blue19.UseVisualStyleBackColor = False
        '
        'ComboBox_max_19
        '
        Me.ComboBox_max_19.DisplayMember = "0"
        Me.ComboBox_max_19.FormattingEnabled = True
        Me.ComboBox_max_19.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox_max_19.Location = New System.Drawing.Point(160, 97)
        Me.ComboBox_max_19.Name = "ComboBox_max_19"
        Me.ComboBox_max_19.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_19.TabIndex = 223
        Me.ComboBox_max_19.Text = "8"
        '
        'ComboBox_min_19
        '
        Me.ComboBox_min_19.DisplayMember = "0"
        Me.ComboBox_min_19.FormattingEnabled = True
        Me.ComboBox_min_19.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox_min_19.Location = New System.Drawing.Point(25, 97)
        Me.ComboBox_min_19.Name = "ComboBox_min_19"
        Me.ComboBox_min_19.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_19.TabIndex = 221
        Me.ComboBox_min_19.Text = "6"
        '
        'tiaojianname_19
        '
        Me.tiaojianname_19.AutoSize = True
        Me.tiaojianname_19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_19.Location = New System.Drawing.Point(60, 101)
        Me.tiaojianname_19.Name = "tiaojianname_19"
        Me.tiaojianname_19.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_19.TabIndex = 19
        Me.tiaojianname_19.Text = "≤　间距密度　≤"
        '
        'CheckBox_select_19
        '
        Me.CheckBox_select_19.AutoSize = True
        Me.CheckBox_select_19.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_19.Location = New System.Drawing.Point(9, 100)
        Me.CheckBox_select_19.Name = "CheckBox_select_19"
        Me.CheckBox_select_19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_19.TabIndex = 19
        Me.CheckBox_select_19.UseVisualStyleBackColor = False
        '
        'CheckBox_error18
        '
        Me.CheckBox_error18.AutoSize = True
        Me.CheckBox_error18.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error18.Location = New System.Drawing.Point(232, 77)
        Me.CheckBox_error18.Name = "CheckBox_error18"
        Me.CheckBox_error18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error18.TabIndex = 18
        Me.CheckBox_error18.UseVisualStyleBackColor = False
        '
        'CheckBox_blue18
        '
        Me.CheckBox_blue18.AutoSize = True
        Me.CheckBox_blue18.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue18.Location = New System.Drawing.Point(205, 77)
        Me.CheckBox_blue18.Name = "CheckBox_blue18"
        Me.CheckBox_blue18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue18.TabIndex = 18
        Me.CheckBox_blue18.UseVisualStyleBackColor = False
        '
        'ComboBox_max_18
        '
        Me.ComboBox_max_18.DisplayMember = "0"
        Me.ComboBox_max_18.FormattingEnabled = True
        Me.ComboBox_max_18.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.ComboBox_max_18.Location = New System.Drawing.Point(160, 74)
        Me.ComboBox_max_18.Name = "ComboBox_max_18"
        Me.ComboBox_max_18.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_18.TabIndex = 217
        Me.ComboBox_max_18.Text = "6.5"
        '
        'ComboBox_min_18
        '
        Me.ComboBox_min_18.DisplayMember = "0"
        Me.ComboBox_min_18.FormattingEnabled = True
        Me.ComboBox_min_18.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.ComboBox_min_18.Location = New System.Drawing.Point(25, 74)
        Me.ComboBox_min_18.Name = "ComboBox_min_18"
        Me.ComboBox_min_18.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_18.TabIndex = 215
        Me.ComboBox_min_18.Text = "2.5"
        '
        'tiaojianname_18
        '
        Me.tiaojianname_18.AutoSize = True
        Me.tiaojianname_18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_18.Location = New System.Drawing.Point(60, 78)
        Me.tiaojianname_18.Name = "tiaojianname_18"
        Me.tiaojianname_18.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_18.TabIndex = 18
        Me.tiaojianname_18.Text = "≤　数据密度　≤"
        '
        'CheckBox_select_18
        '
        Me.CheckBox_select_18.AutoSize = True
        Me.CheckBox_select_18.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_18.Location = New System.Drawing.Point(9, 77)
        Me.CheckBox_select_18.Name = "CheckBox_select_18"
        Me.CheckBox_select_18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_18.TabIndex = 18
        Me.CheckBox_select_18.UseVisualStyleBackColor = False
        '
        'CheckBox_error17
        '
        Me.CheckBox_error17.AutoSize = True
        Me.CheckBox_error17.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error17.Location = New System.Drawing.Point(232, 54)
        Me.CheckBox_error17.Name = "CheckBox_error17"
        Me.CheckBox_error17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error17.TabIndex = 17
        Me.CheckBox_error17.UseVisualStyleBackColor = False
        '
        'CheckBox_blue17
        '
        Me.CheckBox_blue17.AutoSize = True
        Me.CheckBox_blue17.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue17.Location = New System.Drawing.Point(205, 54)
        Me.CheckBox_blue17.Name = "CheckBox_blue17"
        Me.CheckBox_blue17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue17.TabIndex = 17
        Me.CheckBox_blue17.UseVisualStyleBackColor = False
        '
        'ComboBox_max_17
        '
        Me.ComboBox_max_17.DisplayMember = "0"
        Me.ComboBox_max_17.FormattingEnabled = True
        Me.ComboBox_max_17.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80"})
        Me.ComboBox_max_17.Location = New System.Drawing.Point(160, 51)
        Me.ComboBox_max_17.Name = "ComboBox_max_17"
        Me.ComboBox_max_17.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_17.TabIndex = 211
        Me.ComboBox_max_17.Text = "60"
        '
        'ComboBox_min_17
        '
        Me.ComboBox_min_17.DisplayMember = "0"
        Me.ComboBox_min_17.FormattingEnabled = True
        Me.ComboBox_min_17.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80"})
        Me.ComboBox_min_17.Location = New System.Drawing.Point(25, 51)
        Me.ComboBox_min_17.Name = "ComboBox_min_17"
        Me.ComboBox_min_17.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_17.TabIndex = 209
        Me.ComboBox_min_17.Text = "15"
        '
        'tiaojianname_17
        '
        Me.tiaojianname_17.AutoSize = True
        Me.tiaojianname_17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_17.Location = New System.Drawing.Point(60, 55)
        Me.tiaojianname_17.Name = "tiaojianname_17"
        Me.tiaojianname_17.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_17.TabIndex = 17
        Me.tiaojianname_17.Text = "≤　遗漏总值　≤"
        '
        'CheckBox_select_17
        '
        Me.CheckBox_select_17.AutoSize = True
        Me.CheckBox_select_17.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_17.Location = New System.Drawing.Point(9, 54)
        Me.CheckBox_select_17.Name = "CheckBox_select_17"
        Me.CheckBox_select_17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_17.TabIndex = 17
        Me.CheckBox_select_17.UseVisualStyleBackColor = False
        '
        'CheckBox_error16
        '
        Me.CheckBox_error16.AutoSize = True
        Me.CheckBox_error16.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error16.Location = New System.Drawing.Point(232, 31)
        Me.CheckBox_error16.Name = "CheckBox_error16"
        Me.CheckBox_error16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error16.TabIndex = 16
        Me.CheckBox_error16.UseVisualStyleBackColor = False
        '
        'CheckBox_blue16
        '
        Me.CheckBox_blue16.AutoSize = True
        Me.CheckBox_blue16.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_blue16.Location = New System.Drawing.Point(205, 31)
        Me.CheckBox_blue16.Name = "CheckBox_blue16"
        Me.CheckBox_blue16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_blue16.TabIndex = 16
        Me.CheckBox_blue16.UseVisualStyleBackColor = False
        '
        'ComboBox_max_16
        '
        Me.ComboBox_max_16.DisplayMember = "0"
        Me.ComboBox_max_16.FormattingEnabled = True
        Me.ComboBox_max_16.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33"})
        Me.ComboBox_max_16.Location = New System.Drawing.Point(160, 28)
        Me.ComboBox_max_16.Name = "ComboBox_max_16"
        Me.ComboBox_max_16.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_max_16.TabIndex = 205
        Me.ComboBox_max_16.Text = "32"
        '
        'ComboBox_min_16
        '
        Me.ComboBox_min_16.DisplayMember = "0"
        Me.ComboBox_min_16.FormattingEnabled = True
        Me.ComboBox_min_16.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33"})
        Me.ComboBox_min_16.Location = New System.Drawing.Point(25, 28)
        Me.ComboBox_min_16.Name = "ComboBox_min_16"
        Me.ComboBox_min_16.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox_min_16.TabIndex = 203
        Me.ComboBox_min_16.Text = "13"
        '
        'tiaojianname_16
        '
        Me.tiaojianname_16.AutoSize = True
        Me.tiaojianname_16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tiaojianname_16.Location = New System.Drawing.Point(60, 32)
        Me.tiaojianname_16.Name = "tiaojianname_16"
        Me.tiaojianname_16.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_16.TabIndex = 16
        Me.tiaojianname_16.Text = "≤　间距总和　≤"
        '
        'CheckBox_select_16
        '
        Me.CheckBox_select_16.AutoSize = True
        Me.CheckBox_select_16.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_16.Location = New System.Drawing.Point(9, 31)
        Me.CheckBox_select_16.Name = "CheckBox_select_16"
        Me.CheckBox_select_16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_select_16.TabIndex = 16
        Me.CheckBox_select_16.UseVisualStyleBackColor = False
        '
        'Button_cgb_select
        '
        Me.Button_cgb_select.FlatAppearance.BorderSize = 0
        Me.Button_cgb_select.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cgb_select.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_cgb_select.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_cgb_select.Location = New System.Drawing.Point(0, 1)
        Me.Button_cgb_select.Name = "Button_cgb_select"
        Me.Button_cgb_select.Size = New System.Drawing.Size(37, 20)
        Me.Button_cgb_select.TabIndex = 15
        Me.Button_cgb_select.Text = "选择"
        Me.Button_cgb_select.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_cgb_select.UseVisualStyleBackColor = True
        '
        'Button_cgb_error
        '
        Me.Button_cgb_error.FlatAppearance.BorderSize = 0
        Me.Button_cgb_error.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cgb_error.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_cgb_error.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_cgb_error.Location = New System.Drawing.Point(221, 2)
        Me.Button_cgb_error.Name = "Button_cgb_error"
        Me.Button_cgb_error.Size = New System.Drawing.Size(37, 20)
        Me.Button_cgb_error.TabIndex = 15
        Me.Button_cgb_error.Text = "容错"
        Me.Button_cgb_error.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_cgb_error.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.Location = New System.Drawing.Point(-5, 23)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(266, 1)
        Me.Panel12.TabIndex = 198
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TextBox_45)
        Me.TabPage9.Controls.Add(Me.CheckBox_error45)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_45)
        Me.TabPage9.Controls.Add(Me.TextBox_44)
        Me.TabPage9.Controls.Add(Me.CheckBox_error44)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_44)
        Me.TabPage9.Controls.Add(Me.TextBox_43)
        Me.TabPage9.Controls.Add(Me.CheckBox_error43)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_43)
        Me.TabPage9.Controls.Add(Me.TextBox_42)
        Me.TabPage9.Controls.Add(Me.CheckBox_error42)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_42)
        Me.TabPage9.Controls.Add(Me.TextBox_41)
        Me.TabPage9.Controls.Add(Me.CheckBox_error41)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_41)
        Me.TabPage9.Controls.Add(Me.TextBox_40)
        Me.TabPage9.Controls.Add(Me.CheckBox_error40)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_40)
        Me.TabPage9.Controls.Add(Me.TextBox_39)
        Me.TabPage9.Controls.Add(Me.CheckBox_error39)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_39)
        Me.TabPage9.Controls.Add(Me.TextBox_38)
        Me.TabPage9.Controls.Add(Me.CheckBox_error38)
    End Sub

End Class
