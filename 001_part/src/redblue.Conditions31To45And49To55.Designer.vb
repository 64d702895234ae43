Partial Class redblue
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeConditions31To45And49To55()
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.CheckBox_select_38)
        Me.TabPage9.Controls.Add(Me.TextBox_37)
        Me.TabPage9.Controls.Add(Me.CheckBox_error37)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_37)
        Me.TabPage9.Controls.Add(Me.TextBox_36)
        Me.TabPage9.Controls.Add(Me.CheckBox_error36)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_36)
        Me.TabPage9.Controls.Add(Me.TextBox_35)
        Me.TabPage9.Controls.Add(Me.CheckBox_error35)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_35)
        Me.TabPage9.Controls.Add(Me.TextBox_34)
        Me.TabPage9.Controls.Add(Me.CheckBox_error34)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_34)
        Me.TabPage9.Controls.Add(Me.TextBox_33)
        Me.TabPage9.Controls.Add(Me.CheckBox_error33)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_33)
        Me.TabPage9.Controls.Add(Me.TextBox_32)
        Me.TabPage9.Controls.Add(Me.CheckBox_error32)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_32)
        Me.TabPage9.Controls.Add(Me.TextBox_31)
        Me.TabPage9.Controls.Add(Me.CheckBox_error31)
        Me.TabPage9.Controls.Add(Me.Button_gja_select)
        Me.TabPage9.Controls.Add(Me.Button_gja_error)
        Me.TabPage9.Controls.Add(Me.Panel13)
        Me.TabPage9.Controls.Add(Me.CheckBox_select_31)
        Me.TabPage9.Controls.Add(Me.Button25)
        Me.TabPage9.Controls.Add(Me.Button24)
        Me.TabPage9.Controls.Add(Me.Button23)
        Me.TabPage9.Controls.Add(Me.Button22)
        Me.TabPage9.Controls.Add(Me.Button21)
        Me.TabPage9.Controls.Add(Me.Button20)
        Me.TabPage9.Controls.Add(Me.Button19)
        Me.TabPage9.Controls.Add(Me.Button18)
        Me.TabPage9.Controls.Add(Me.Button13)
        Me.TabPage9.Controls.Add(Me.Button12)
        Me.TabPage9.Controls.Add(Me.Button11)
        Me.TabPage9.Controls.Add(Me.Button10)
        Me.TabPage9.Controls.Add(Me.Button9)
        Me.TabPage9.Controls.Add(Me.Button8)
        Me.TabPage9.Controls.Add(Me.Button7)
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(257, 374)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "高级A"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TextBox_45
        '
        Me.TextBox_45.Location = New System.Drawing.Point(78, 349)
        Me.TextBox_45.MaxLength = 2000
        Me.TextBox_45.Multiline = True
        Me.TextBox_45.Name = "TextBox_45"
        Me.TextBox_45.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_45.TabIndex = 45
        '
        'CheckBox_error45
        '
        Me.CheckBox_error45.AutoSize = True
        Me.CheckBox_error45.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error45.Location = New System.Drawing.Point(232, 353)
        Me.CheckBox_error45.Name = "CheckBox_error45"
        Me.CheckBox_error45.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error45.TabIndex = 45
        Me.CheckBox_error45.UseVisualStyleBackColor = False
        '
        'CheckBox_select_45
        '
        Me.CheckBox_select_45.AutoSize = True
        Me.CheckBox_select_45.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_45.Location = New System.Drawing.Point(9, 353)
        Me.CheckBox_select_45.Name = "CheckBox_select_45"
        Me.CheckBox_select_45.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_45.TabIndex = 45
        Me.CheckBox_select_45.Text = "遗漏区间"
        Me.CheckBox_select_45.UseVisualStyleBackColor = False
        '
        'TextBox_44
        '
        Me.TextBox_44.Location = New System.Drawing.Point(78, 326)
        Me.TextBox_44.MaxLength = 2000
        Me.TextBox_44.Multiline = True
        Me.TextBox_44.Name = "TextBox_44"
        Me.TextBox_44.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_44.TabIndex = 44
        '
        'CheckBox_error44
        '
        Me.CheckBox_error44.AutoSize = True
        Me.CheckBox_error44.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error44.Location = New System.Drawing.Point(232, 330)
        Me.CheckBox_error44.Name = "CheckBox_error44"
        Me.CheckBox_error44.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error44.TabIndex = 44
        Me.CheckBox_error44.UseVisualStyleBackColor = False
        '
        'CheckBox_select_44
        '
        Me.CheckBox_select_44.AutoSize = True
        Me.CheckBox_select_44.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_44.Location = New System.Drawing.Point(9, 330)
        Me.CheckBox_select_44.Name = "CheckBox_select_44"
        Me.CheckBox_select_44.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_44.TabIndex = 44
        Me.CheckBox_select_44.Text = "遗漏总值"
        Me.CheckBox_select_44.UseVisualStyleBackColor = False
        '
        'TextBox_43
        '
        Me.TextBox_43.Location = New System.Drawing.Point(78, 303)
        Me.TextBox_43.MaxLength = 2000
        Me.TextBox_43.Multiline = True
        Me.TextBox_43.Name = "TextBox_43"
        Me.TextBox_43.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_43.TabIndex = 43
        '
        'CheckBox_error43
        '
        Me.CheckBox_error43.AutoSize = True
        Me.CheckBox_error43.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error43.Location = New System.Drawing.Point(232, 307)
        Me.CheckBox_error43.Name = "CheckBox_error43"
        Me.CheckBox_error43.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error43.TabIndex = 43
        Me.CheckBox_error43.UseVisualStyleBackColor = False
        '
        'CheckBox_select_43
        '
        Me.CheckBox_select_43.AutoSize = True
        Me.CheckBox_select_43.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_43.Location = New System.Drawing.Point(9, 307)
        Me.CheckBox_select_43.Name = "CheckBox_select_43"
        Me.CheckBox_select_43.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_43.TabIndex = 43
        Me.CheckBox_select_43.Text = "开奖过滤"
        Me.CheckBox_select_43.UseVisualStyleBackColor = False
        '
        'TextBox_42
        '
        Me.TextBox_42.Location = New System.Drawing.Point(78, 280)
        Me.TextBox_42.MaxLength = 2000
        Me.TextBox_42.Multiline = True
        Me.TextBox_42.Name = "TextBox_42"
        Me.TextBox_42.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_42.TabIndex = 42
        '
        'CheckBox_error42
        '
        Me.CheckBox_error42.AutoSize = True
        Me.CheckBox_error42.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error42.Location = New System.Drawing.Point(232, 284)
        Me.CheckBox_error42.Name = "CheckBox_error42"
        Me.CheckBox_error42.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error42.TabIndex = 42
        Me.CheckBox_error42.UseVisualStyleBackColor = False
        '
        'CheckBox_select_42
        '
        Me.CheckBox_select_42.AutoSize = True
        Me.CheckBox_select_42.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_42.Location = New System.Drawing.Point(9, 284)
        Me.CheckBox_select_42.Name = "CheckBox_select_42"
        Me.CheckBox_select_42.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_42.TabIndex = 42
        Me.CheckBox_select_42.Text = "号码遗传"
        Me.CheckBox_select_42.UseVisualStyleBackColor = False
        '
        'TextBox_41
        '
        Me.TextBox_41.Location = New System.Drawing.Point(78, 257)
        Me.TextBox_41.MaxLength = 2000
        Me.TextBox_41.Multiline = True
        Me.TextBox_41.Name = "TextBox_41"
        Me.TextBox_41.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_41.TabIndex = 41
        '
        'CheckBox_error41
        '
        Me.CheckBox_error41.AutoSize = True
        Me.CheckBox_error41.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error41.Location = New System.Drawing.Point(232, 261)
        Me.CheckBox_error41.Name = "CheckBox_error41"
        Me.CheckBox_error41.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error41.TabIndex = 41
        Me.CheckBox_error41.UseVisualStyleBackColor = False
        '
        'CheckBox_select_41
        '
        Me.CheckBox_select_41.AutoSize = True
        Me.CheckBox_select_41.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_41.Location = New System.Drawing.Point(9, 261)
        Me.CheckBox_select_41.Name = "CheckBox_select_41"
        Me.CheckBox_select_41.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_41.TabIndex = 41
        Me.CheckBox_select_41.Text = "区间过滤"
        Me.CheckBox_select_41.UseVisualStyleBackColor = False
        '
        'TextBox_40
        '
        Me.TextBox_40.Location = New System.Drawing.Point(78, 234)
        Me.TextBox_40.MaxLength = 2000
        Me.TextBox_40.Multiline = True
        Me.TextBox_40.Name = "TextBox_40"
        Me.TextBox_40.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_40.TabIndex = 40
        '
        'CheckBox_error40
        '
        Me.CheckBox_error40.AutoSize = True
        Me.CheckBox_error40.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error40.Location = New System.Drawing.Point(232, 238)
        Me.CheckBox_error40.Name = "CheckBox_error40"
        Me.CheckBox_error40.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error40.TabIndex = 40
        Me.CheckBox_error40.UseVisualStyleBackColor = False
        '
        'CheckBox_select_40
        '
        Me.CheckBox_select_40.AutoSize = True
        Me.CheckBox_select_40.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_40.Location = New System.Drawing.Point(9, 238)
        Me.CheckBox_select_40.Name = "CheckBox_select_40"
        Me.CheckBox_select_40.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_40.TabIndex = 40
        Me.CheckBox_select_40.Text = "匹配过滤"
        Me.CheckBox_select_40.UseVisualStyleBackColor = False
        '
        'TextBox_39
        '
        Me.TextBox_39.Location = New System.Drawing.Point(78, 211)
        Me.TextBox_39.MaxLength = 2000
        Me.TextBox_39.Multiline = True
        Me.TextBox_39.Name = "TextBox_39"
        Me.TextBox_39.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_39.TabIndex = 39
        '
        'CheckBox_error39
        '
        Me.CheckBox_error39.AutoSize = True
        Me.CheckBox_error39.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error39.Location = New System.Drawing.Point(232, 215)
        Me.CheckBox_error39.Name = "CheckBox_error39"
        Me.CheckBox_error39.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error39.TabIndex = 39
        Me.CheckBox_error39.UseVisualStyleBackColor = False
        '
        'CheckBox_select_39
        '
        Me.CheckBox_select_39.AutoSize = True
        Me.CheckBox_select_39.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_39.Location = New System.Drawing.Point(9, 215)
        Me.CheckBox_select_39.Name = "CheckBox_select_39"
        Me.CheckBox_select_39.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_39.TabIndex = 39
        Me.CheckBox_select_39.Text = "交集滤除"
        Me.CheckBox_select_39.UseVisualStyleBackColor = False
        '
        'TextBox_38
        '
        Me.TextBox_38.Location = New System.Drawing.Point(78, 188)
        Me.TextBox_38.MaxLength = 2000
        Me.TextBox_38.Multiline = True
        Me.TextBox_38.Name = "TextBox_38"
        Me.TextBox_38.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_38.TabIndex = 38
        '
        'CheckBox_error38
        '
        Me.CheckBox_error38.AutoSize = True
        Me.CheckBox_error38.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error38.Location = New System.Drawing.Point(232, 192)
        Me.CheckBox_error38.Name = "CheckBox_error38"
        Me.CheckBox_error38.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error38.TabIndex = 38
        Me.CheckBox_error38.UseVisualStyleBackColor = False
        '
        'CheckBox_select_38
        '
        Me.CheckBox_select_38.AutoSize = True
        Me.CheckBox_select_38.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_38.Location = New System.Drawing.Point(9, 192)
        Me.CheckBox_select_38.Name = "CheckBox_select_38"
        Me.CheckBox_select_38.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_38.TabIndex = 38
        Me.CheckBox_select_38.Text = "交集保留"
        Me.CheckBox_select_38.UseVisualStyleBackColor = False
        '
        'TextBox_37
        '
        Me.TextBox_37.Location = New System.Drawing.Point(78, 165)
        Me.TextBox_37.MaxLength = 2000
        Me.TextBox_37.Multiline = True
        Me.TextBox_37.Name = "TextBox_37"
        Me.TextBox_37.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_37.TabIndex = 37
        '
        'CheckBox_error37
        '
        Me.CheckBox_error37.AutoSize = True
        Me.CheckBox_error37.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error37.Location = New System.Drawing.Point(232, 169)
        Me.CheckBox_error37.Name = "CheckBox_error37"
        Me.CheckBox_error37.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error37.TabIndex = 37
        Me.CheckBox_error37.UseVisualStyleBackColor = False
        '
        'CheckBox_select_37
        '
        Me.CheckBox_select_37.AutoSize = True
        Me.CheckBox_select_37.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_37.Location = New System.Drawing.Point(9, 169)
        Me.CheckBox_select_37.Name = "CheckBox_select_37"
        Me.CheckBox_select_37.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_37.TabIndex = 37
        Me.CheckBox_select_37.Text = "余数个数"
        Me.CheckBox_select_37.UseVisualStyleBackColor = False
        '
        'TextBox_36
        '
        Me.TextBox_36.Location = New System.Drawing.Point(78, 142)
        Me.TextBox_36.MaxLength = 2000
        Me.TextBox_36.Multiline = True
        Me.TextBox_36.Name = "TextBox_36"
        Me.TextBox_36.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_36.TabIndex = 36
        '
        'CheckBox_error36
        '
        Me.CheckBox_error36.AutoSize = True
        Me.CheckBox_error36.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error36.Location = New System.Drawing.Point(232, 146)
        Me.CheckBox_error36.Name = "CheckBox_error36"
        Me.CheckBox_error36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error36.TabIndex = 36
        Me.CheckBox_error36.UseVisualStyleBackColor = False
        '
        'CheckBox_select_36
        '
        Me.CheckBox_select_36.AutoSize = True
        Me.CheckBox_select_36.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_36.Location = New System.Drawing.Point(9, 146)
        Me.CheckBox_select_36.Name = "CheckBox_select_36"
        Me.CheckBox_select_36.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_36.TabIndex = 36
        Me.CheckBox_select_36.Text = "和值奇偶"
        Me.CheckBox_select_36.UseVisualStyleBackColor = False
        '
        'TextBox_35
        '
        Me.TextBox_35.Location = New System.Drawing.Point(78, 119)
        Me.TextBox_35.MaxLength = 2000
        Me.TextBox_35.Multiline = True
        Me.TextBox_35.Name = "TextBox_35"
        Me.TextBox_35.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_35.TabIndex = 35
        '
        'CheckBox_error35
        '
        Me.CheckBox_error35.AutoSize = True
        Me.CheckBox_error35.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error35.Location = New System.Drawing.Point(232, 123)
        Me.CheckBox_error35.Name = "CheckBox_error35"
        Me.CheckBox_error35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error35.TabIndex = 35
        Me.CheckBox_error35.UseVisualStyleBackColor = False
        '
        'CheckBox_select_35
        '
        Me.CheckBox_select_35.AutoSize = True
        Me.CheckBox_select_35.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_35.Location = New System.Drawing.Point(9, 123)
        Me.CheckBox_select_35.Name = "CheckBox_select_35"
        Me.CheckBox_select_35.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_35.TabIndex = 35
        Me.CheckBox_select_35.Text = "定位过滤"
        Me.CheckBox_select_35.UseVisualStyleBackColor = False
        '
        'TextBox_34
        '
        Me.TextBox_34.Location = New System.Drawing.Point(78, 96)
        Me.TextBox_34.MaxLength = 2000
        Me.TextBox_34.Multiline = True
        Me.TextBox_34.Name = "TextBox_34"
        Me.TextBox_34.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_34.TabIndex = 34
        '
        'CheckBox_error34
        '
        Me.CheckBox_error34.AutoSize = True
        Me.CheckBox_error34.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error34.Location = New System.Drawing.Point(232, 100)
        Me.CheckBox_error34.Name = "CheckBox_error34"
        Me.CheckBox_error34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error34.TabIndex = 34
        Me.CheckBox_error34.UseVisualStyleBackColor = False
        '
        'CheckBox_select_34
        '
        Me.CheckBox_select_34.AutoSize = True
        Me.CheckBox_select_34.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_34.Location = New System.Drawing.Point(9, 100)
        Me.CheckBox_select_34.Name = "CheckBox_select_34"
        Me.CheckBox_select_34.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_34.TabIndex = 34
        Me.CheckBox_select_34.Text = "号码尾数"
        Me.CheckBox_select_34.UseVisualStyleBackColor = False
        '
        'TextBox_33
        '
        Me.TextBox_33.Location = New System.Drawing.Point(78, 73)
        Me.TextBox_33.MaxLength = 2000
        Me.TextBox_33.Multiline = True
        Me.TextBox_33.Name = "TextBox_33"
        Me.TextBox_33.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_33.TabIndex = 33
        '
        'CheckBox_error33
        '
        Me.CheckBox_error33.AutoSize = True
        Me.CheckBox_error33.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error33.Location = New System.Drawing.Point(232, 77)
        Me.CheckBox_error33.Name = "CheckBox_error33"
        Me.CheckBox_error33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error33.TabIndex = 33
        Me.CheckBox_error33.UseVisualStyleBackColor = False
        '
        'CheckBox_select_33
        '
        Me.CheckBox_select_33.AutoSize = True
        Me.CheckBox_select_33.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_33.Location = New System.Drawing.Point(9, 77)
        Me.CheckBox_select_33.Name = "CheckBox_select_33"
        Me.CheckBox_select_33.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_33.TabIndex = 33
        Me.CheckBox_select_33.Text = "号码和值"
        Me.CheckBox_select_33.UseVisualStyleBackColor = False
        '
        'TextBox_32
        '
        Me.TextBox_32.Location = New System.Drawing.Point(78, 50)
        Me.TextBox_32.MaxLength = 2000
        Me.TextBox_32.Multiline = True
        Me.TextBox_32.Name = "TextBox_32"
        Me.TextBox_32.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_32.TabIndex = 31
        '
        'CheckBox_error32
        '
        Me.CheckBox_error32.AutoSize = True
        Me.CheckBox_error32.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error32.Location = New System.Drawing.Point(232, 54)
        Me.CheckBox_error32.Name = "CheckBox_error32"
        Me.CheckBox_error32.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error32.TabIndex = 32
        Me.CheckBox_error32.UseVisualStyleBackColor = False
        '
        'CheckBox_select_32
        '
        Me.CheckBox_select_32.AutoSize = True
        Me.CheckBox_select_32.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_32.Location = New System.Drawing.Point(9, 54)
        Me.CheckBox_select_32.Name = "CheckBox_select_32"
        Me.CheckBox_select_32.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_32.TabIndex = 32
        Me.CheckBox_select_32.Text = "连续号码"
        Me.CheckBox_select_32.UseVisualStyleBackColor = False
        '
        'TextBox_31
        '
        Me.TextBox_31.Location = New System.Drawing.Point(78, 27)
        Me.TextBox_31.MaxLength = 2000
        Me.TextBox_31.Multiline = True
        Me.TextBox_31.Name = "TextBox_31"
        Me.TextBox_31.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_31.TabIndex = 31
        '
        'CheckBox_error31
        '
        Me.CheckBox_error31.AutoSize = True
        Me.CheckBox_error31.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error31.Location = New System.Drawing.Point(232, 31)
        Me.CheckBox_error31.Name = "CheckBox_error31"
        Me.CheckBox_error31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error31.TabIndex = 31
        Me.CheckBox_error31.UseVisualStyleBackColor = False
        '
        'Button_gja_select
        '
        Me.Button_gja_select.FlatAppearance.BorderSize = 0
        Me.Button_gja_select.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_gja_select.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_gja_select.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_gja_select.Location = New System.Drawing.Point(0, 1)
        Me.Button_gja_select.Name = "Button_gja_select"
        Me.Button_gja_select.Size = New System.Drawing.Size(37, 20)
        Me.Button_gja_select.TabIndex = 30
        Me.Button_gja_select.Text = "选择"
        Me.Button_gja_select.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_gja_select.UseVisualStyleBackColor = True
        '
        'Button_gja_error
        '
        Me.Button_gja_error.FlatAppearance.BorderSize = 0
        Me.Button_gja_error.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_gja_error.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_gja_error.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_gja_error.Location = New System.Drawing.Point(221, 2)
        Me.Button_gja_error.Name = "Button_gja_error"
        Me.Button_gja_error.Size = New System.Drawing.Size(37, 20)
        Me.Button_gja_error.TabIndex = 30
        Me.Button_gja_error.Text = "容错"
        Me.Button_gja_error.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_gja_error.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Location = New System.Drawing.Point(-5, 23)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(266, 1)
        Me.Panel13.TabIndex = 201
        '
        'CheckBox_select_31
        '
        Me.CheckBox_select_31.AutoSize = True
        Me.CheckBox_select_31.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_31.Location = New System.Drawing.Point(9, 31)
        Me.CheckBox_select_31.Name = "CheckBox_select_31"
        Me.CheckBox_select_31.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_31.TabIndex = 31
        Me.CheckBox_select_31.Text = "分组号码"
        Me.CheckBox_select_31.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button25.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button25.Location = New System.Drawing.Point(195, 348)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(28, 22)
        Me.Button25.TabIndex = 45
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button25, "助手")
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button24.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button24.Location = New System.Drawing.Point(195, 325)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(28, 22)
        Me.Button24.TabIndex = 44
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button24, "助手")
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button23.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button23.Location = New System.Drawing.Point(195, 302)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(28, 22)
        Me.Button23.TabIndex = 43
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button23, "助手")
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button22.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button22.Location = New System.Drawing.Point(195, 279)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 22)
        Me.Button22.TabIndex = 42
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button22, "助手")
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button21.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button21.Location = New System.Drawing.Point(195, 256)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(28, 22)
        Me.Button21.TabIndex = 41
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button21, "助手")
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button20.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button20.Location = New System.Drawing.Point(195, 233)
        Me.Button20.Margin = New System.Windows.Forms.Padding(0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 22)
        Me.Button20.TabIndex = 40
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button20, "助手")
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button19.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button19.Location = New System.Drawing.Point(195, 210)
        Me.Button19.Margin = New System.Windows.Forms.Padding(0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(28, 22)
        Me.Button19.TabIndex = 39
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button19, "助手")
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button18.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button18.Location = New System.Drawing.Point(195, 187)
        Me.Button18.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(28, 22)
        Me.Button18.TabIndex = 38
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button18, "助手")
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button13.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button13.Location = New System.Drawing.Point(195, 164)
        Me.Button13.Margin = New System.Windows.Forms.Padding(0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(28, 22)
        Me.Button13.TabIndex = 37
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button13, "助手")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button12.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button12.Location = New System.Drawing.Point(195, 141)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(28, 22)
        Me.Button12.TabIndex = 36
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button12, "助手")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button11.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button11.Location = New System.Drawing.Point(195, 118)
        Me.Button11.Margin = New System.Windows.Forms.Padding(0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(28, 22)
        Me.Button11.TabIndex = 35
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button11, "助手")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button10.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button10.Location = New System.Drawing.Point(195, 95)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 22)
        Me.Button10.TabIndex = 34
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button10, "助手")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button9.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button9.Location = New System.Drawing.Point(195, 72)
        Me.Button9.Margin = New System.Windows.Forms.Padding(0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(28, 22)
        Me.Button9.TabIndex = 33
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button9, "助手")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button8.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button8.Location = New System.Drawing.Point(195, 49)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(28, 22)
        Me.Button8.TabIndex = 32
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button8, "助手")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button7.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button7.Location = New System.Drawing.Point(195, 26)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(28, 22)
        Me.Button7.TabIndex = 31
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button7, "助手")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TextBox_55)
        Me.TabPage10.Controls.Add(Me.CheckBox_error55)
        Me.TabPage10.Controls.Add(Me.Button31)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_55)
        Me.TabPage10.Controls.Add(Me.TextBox_54)
        Me.TabPage10.Controls.Add(Me.CheckBox_error54)
        Me.TabPage10.Controls.Add(Me.Button32)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_54)
        Me.TabPage10.Controls.Add(Me.TextBox_53)
        Me.TabPage10.Controls.Add(Me.CheckBox_error53)
        Me.TabPage10.Controls.Add(Me.Button33)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_53)
        Me.TabPage10.Controls.Add(Me.TextBox_52)
        Me.TabPage10.Controls.Add(Me.CheckBox_error52)
        Me.TabPage10.Controls.Add(Me.Button34)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_52)
        Me.TabPage10.Controls.Add(Me.TextBox_51)
        Me.TabPage10.Controls.Add(Me.CheckBox_error51)
        Me.TabPage10.Controls.Add(Me.Button35)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_51)
        Me.TabPage10.Controls.Add(Me.TextBox_50)
        Me.TabPage10.Controls.Add(Me.CheckBox_error50)
        Me.TabPage10.Controls.Add(Me.Button36)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_50)
        Me.TabPage10.Controls.Add(Me.TextBox_49)
        Me.TabPage10.Controls.Add(Me.CheckBox_error49)
        Me.TabPage10.Controls.Add(Me.Button37)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_49)
        Me.TabPage10.Controls.Add(Me.TextBox_48)
        Me.TabPage10.Controls.Add(Me.CheckBox_error48)
        Me.TabPage10.Controls.Add(Me.Button38)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_48)
        Me.TabPage10.Controls.Add(Me.TextBox_47)
        Me.TabPage10.Controls.Add(Me.CheckBox_error47)
        Me.TabPage10.Controls.Add(Me.Button39)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_47)
        Me.TabPage10.Controls.Add(Me.TextBox_46)
        Me.TabPage10.Controls.Add(Me.CheckBox_error46)
        Me.TabPage10.Controls.Add(Me.Button40)
        Me.TabPage10.Controls.Add(Me.Button_gjb_select)
        Me.TabPage10.Controls.Add(Me.Button_gjb_error)
        Me.TabPage10.Controls.Add(Me.Panel14)
        Me.TabPage10.Controls.Add(Me.CheckBox_select_46)
        Me.TabPage10.Location = New System.Drawing.Point(4, 21)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(257, 374)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "高级B"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TextBox_55
        '
        Me.TextBox_55.Location = New System.Drawing.Point(78, 234)
        Me.TextBox_55.MaxLength = 2000
        Me.TextBox_55.Multiline = True
        Me.TextBox_55.Name = "TextBox_55"
        Me.TextBox_55.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_55.TabIndex = 55
        '
        'CheckBox_error55
        '
        Me.CheckBox_error55.AutoSize = True
        Me.CheckBox_error55.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error55.Location = New System.Drawing.Point(232, 238)
        Me.CheckBox_error55.Name = "CheckBox_error55"
        Me.CheckBox_error55.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error55.TabIndex = 55
        Me.CheckBox_error55.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button31.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button31.Location = New System.Drawing.Point(195, 233)
        Me.Button31.Margin = New System.Windows.Forms.Padding(0)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(28, 22)
        Me.Button31.TabIndex = 55
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button31, "助手")
        Me.Button31.UseVisualStyleBackColor = True
        '
        'CheckBox_select_55
        '
        Me.CheckBox_select_55.AutoSize = True
        Me.CheckBox_select_55.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_55.Location = New System.Drawing.Point(9, 238)
        Me.CheckBox_select_55.Name = "CheckBox_select_55"
        Me.CheckBox_select_55.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_55.TabIndex = 55
        Me.CheckBox_select_55.Text = "位势号码"
        Me.CheckBox_select_55.UseVisualStyleBackColor = False
        '
        'TextBox_54
        '
        Me.TextBox_54.Location = New System.Drawing.Point(78, 211)
        Me.TextBox_54.MaxLength = 2000
        Me.TextBox_54.Multiline = True
        Me.TextBox_54.Name = "TextBox_54"
        Me.TextBox_54.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_54.TabIndex = 54
        '
        'CheckBox_error54
        '
        Me.CheckBox_error54.AutoSize = True
        Me.CheckBox_error54.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error54.Location = New System.Drawing.Point(232, 215)
        Me.CheckBox_error54.Name = "CheckBox_error54"
        Me.CheckBox_error54.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error54.TabIndex = 54
        Me.CheckBox_error54.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button32.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button32.Location = New System.Drawing.Point(195, 210)
        Me.Button32.Margin = New System.Windows.Forms.Padding(0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(28, 22)
        Me.Button32.TabIndex = 54
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button32, "助手")
        Me.Button32.UseVisualStyleBackColor = True
        '
        'CheckBox_select_54
        '
        Me.CheckBox_select_54.AutoSize = True
        Me.CheckBox_select_54.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_54.Location = New System.Drawing.Point(9, 215)
        Me.CheckBox_select_54.Name = "CheckBox_select_54"
        Me.CheckBox_select_54.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_54.TabIndex = 54
        Me.CheckBox_select_54.Text = "尾数匹配"
        Me.CheckBox_select_54.UseVisualStyleBackColor = False
        '
        'TextBox_53
        '
        Me.TextBox_53.Location = New System.Drawing.Point(78, 188)
        Me.TextBox_53.MaxLength = 2000
        Me.TextBox_53.Multiline = True
        Me.TextBox_53.Name = "TextBox_53"
        Me.TextBox_53.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_53.TabIndex = 53
        '
        'CheckBox_error53
        '
        Me.CheckBox_error53.AutoSize = True
        Me.CheckBox_error53.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error53.Location = New System.Drawing.Point(232, 192)
        Me.CheckBox_error53.Name = "CheckBox_error53"
        Me.CheckBox_error53.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error53.TabIndex = 53
        Me.CheckBox_error53.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button33.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button33.Location = New System.Drawing.Point(195, 187)
        Me.Button33.Margin = New System.Windows.Forms.Padding(0)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(28, 22)
        Me.Button33.TabIndex = 53
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button33, "助手")
        Me.Button33.UseVisualStyleBackColor = True
        '
        'CheckBox_select_53
        '
        Me.CheckBox_select_53.AutoSize = True
        Me.CheckBox_select_53.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_53.Location = New System.Drawing.Point(9, 192)
        Me.CheckBox_select_53.Name = "CheckBox_select_53"
        Me.CheckBox_select_53.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_53.TabIndex = 53
        Me.CheckBox_select_53.Text = "号码组合"
        Me.CheckBox_select_53.UseVisualStyleBackColor = False
        '
        'TextBox_52
        '
        Me.TextBox_52.Location = New System.Drawing.Point(78, 165)
        Me.TextBox_52.MaxLength = 2000
        Me.TextBox_52.Multiline = True
        Me.TextBox_52.Name = "TextBox_52"
        Me.TextBox_52.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_52.TabIndex = 52
        '
        'CheckBox_error52
        '
        Me.CheckBox_error52.AutoSize = True
        Me.CheckBox_error52.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error52.Location = New System.Drawing.Point(232, 169)
        Me.CheckBox_error52.Name = "CheckBox_error52"
        Me.CheckBox_error52.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error52.TabIndex = 52
        Me.CheckBox_error52.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button34.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button34.Location = New System.Drawing.Point(195, 164)
        Me.Button34.Margin = New System.Windows.Forms.Padding(0)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(28, 22)
        Me.Button34.TabIndex = 52
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button34, "助手")
        Me.Button34.UseVisualStyleBackColor = True
        '
        'CheckBox_select_52
        '
        Me.CheckBox_select_52.AutoSize = True
        Me.CheckBox_select_52.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_52.Location = New System.Drawing.Point(9, 169)
        Me.CheckBox_select_52.Name = "CheckBox_select_52"
        Me.CheckBox_select_52.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_52.TabIndex = 52
        Me.CheckBox_select_52.Text = "衡值轮盘"
        Me.CheckBox_select_52.UseVisualStyleBackColor = False
        '
        'TextBox_51
        '
        Me.TextBox_51.Location = New System.Drawing.Point(78, 142)
        Me.TextBox_51.MaxLength = 2000
        Me.TextBox_51.Multiline = True
        Me.TextBox_51.Name = "TextBox_51"
        Me.TextBox_51.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_51.TabIndex = 51
        '
        'CheckBox_error51
        '
        Me.CheckBox_error51.AutoSize = True
        Me.CheckBox_error51.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error51.Location = New System.Drawing.Point(232, 146)
        Me.CheckBox_error51.Name = "CheckBox_error51"
        Me.CheckBox_error51.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error51.TabIndex = 51
        Me.CheckBox_error51.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button35.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button35.Location = New System.Drawing.Point(195, 141)
        Me.Button35.Margin = New System.Windows.Forms.Padding(0)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(28, 22)
        Me.Button35.TabIndex = 51
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button35, "助手")
        Me.Button35.UseVisualStyleBackColor = True
        '
        'CheckBox_select_51
        '
        Me.CheckBox_select_51.AutoSize = True
        Me.CheckBox_select_51.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_51.Location = New System.Drawing.Point(9, 146)
        Me.CheckBox_select_51.Name = "CheckBox_select_51"
        Me.CheckBox_select_51.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_51.TabIndex = 51
        Me.CheckBox_select_51.Text = "江恩螺旋"
        Me.CheckBox_select_51.UseVisualStyleBackColor = False
        '
        'TextBox_50
        '
        Me.TextBox_50.Location = New System.Drawing.Point(78, 119)
        Me.TextBox_50.MaxLength = 2000
        Me.TextBox_50.Multiline = True
        Me.TextBox_50.Name = "TextBox_50"
        Me.TextBox_50.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_50.TabIndex = 50
        '
        'CheckBox_error50
        '
        Me.CheckBox_error50.AutoSize = True
        Me.CheckBox_error50.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_error50.Location = New System.Drawing.Point(232, 123)
        Me.CheckBox_error50.Name = "CheckBox_error50"
        Me.CheckBox_error50.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_error50.TabIndex = 50
        Me.CheckBox_error50.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button36.Image = My.Resources.Resources.IMSmallToolbarAction
        Me.Button36.Location = New System.Drawing.Point(195, 118)
        Me.Button36.Margin = New System.Windows.Forms.Padding(0)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(28, 22)
        Me.Button36.TabIndex = 50
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.Button36, "助手")
        Me.Button36.UseVisualStyleBackColor = True
        '
        'CheckBox_select_50
        '
        Me.CheckBox_select_50.AutoSize = True
        Me.CheckBox_select_50.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_select_50.Location = New System.Drawing.Point(9, 123)
        Me.CheckBox_select_50.Name = "CheckBox_select_50"
        Me.CheckBox_select_50.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_select_50.TabIndex = 50
        Me.CheckBox_select_50.Text = "行列组合"
        Me.CheckBox_select_50.UseVisualStyleBackColor = False
        '
        'TextBox_49
        '
        Me.TextBox_49.Location = New System.Drawing.Point(78, 96)
        Me.TextBox_49.MaxLength = 2000
        Me.TextBox_49.Multiline = True
        Me.TextBox_49.Name = "TextBox_49"
        Me.TextBox_49.Size = New System.Drawing.Size(121, 20)
    End Sub

End Class
