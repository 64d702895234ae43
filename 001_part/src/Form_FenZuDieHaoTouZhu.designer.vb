<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_FenZuDieHaoTouZhu
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox_max = New System.Windows.Forms.ComboBox
        Me.ComboBox_min = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button_selectClear = New System.Windows.Forms.Button
        Me.Button_selectAll = New System.Windows.Forms.Button
        Me.Button_clear = New System.Windows.Forms.Button
        Me.Button_remove = New System.Windows.Forms.Button
        Me.Button_change = New System.Windows.Forms.Button
        Me.Button_add = New System.Windows.Forms.Button
        Me.Button_redball_Stochastic = New System.Windows.Forms.Button
        Me.TextBox_redball_input = New System.Windows.Forms.TextBox
        Me.Panel_redball = New System.Windows.Forms.Panel
        Me.Button_redball_clear = New System.Windows.Forms.Button
        Me.Button_redball_all = New System.Windows.Forms.Button
        Me.Button_redball_Instead = New System.Windows.Forms.Button
        Me.Button_redball_input = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button_save_tiaojian = New System.Windows.Forms.Button
        Me.Button_load_tiaojian = New System.Windows.Forms.Button
        Me.Button_OK = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox_max)
        Me.GroupBox1.Controls.Add(Me.ComboBox_min)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.Button_selectClear)
        Me.GroupBox1.Controls.Add(Me.Button_selectAll)
        Me.GroupBox1.Controls.Add(Me.Button_clear)
        Me.GroupBox1.Controls.Add(Me.Button_remove)
        Me.GroupBox1.Controls.Add(Me.Button_change)
        Me.GroupBox1.Controls.Add(Me.Button_add)
        Me.GroupBox1.Controls.Add(Me.Button_redball_Stochastic)
        Me.GroupBox1.Controls.Add(Me.TextBox_redball_input)
        Me.GroupBox1.Controls.Add(Me.Panel_redball)
        Me.GroupBox1.Controls.Add(Me.Button_redball_clear)
        Me.GroupBox1.Controls.Add(Me.Button_redball_all)
        Me.GroupBox1.Controls.Add(Me.Button_redball_Instead)
        Me.GroupBox1.Controls.Add(Me.Button_redball_input)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(606, 273)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "投注条件设置"
        '
        'ComboBox_max
        '
        Me.ComboBox_max.FormattingEnabled = True
        Me.ComboBox_max.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max.Location = New System.Drawing.Point(204, 223)
        Me.ComboBox_max.Name = "ComboBox_max"
        Me.ComboBox_max.Size = New System.Drawing.Size(46, 20)
        Me.ComboBox_max.TabIndex = 32
        Me.ComboBox_max.Text = "2"
        '
        'ComboBox_min
        '
        Me.ComboBox_min.FormattingEnabled = True
        Me.ComboBox_min.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min.Location = New System.Drawing.Point(77, 223)
        Me.ComboBox_min.Name = "ComboBox_min"
        Me.ComboBox_min.Size = New System.Drawing.Size(46, 20)
        Me.ComboBox_min.TabIndex = 30
        Me.ComboBox_min.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 227)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "条件设置："
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(386, 246)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 18)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "当前序号/总数：0/0 "
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(386, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(210, 230)
        Me.ListBox1.TabIndex = 27
        '
        'Button_selectClear
        '
        Me.Button_selectClear.Location = New System.Drawing.Point(284, 226)
        Me.Button_selectClear.Name = "Button_selectClear"
        Me.Button_selectClear.Size = New System.Drawing.Size(75, 23)
        Me.Button_selectClear.TabIndex = 26
        Me.Button_selectClear.Text = "号码全清"
        Me.Button_selectClear.UseVisualStyleBackColor = True
        '
        'Button_selectAll
        '
        Me.Button_selectAll.Location = New System.Drawing.Point(284, 186)
        Me.Button_selectAll.Name = "Button_selectAll"
        Me.Button_selectAll.Size = New System.Drawing.Size(75, 23)
        Me.Button_selectAll.TabIndex = 25
        Me.Button_selectAll.Text = "号码全选"
        Me.Button_selectAll.UseVisualStyleBackColor = True
        '
        'Button_clear
        '
        Me.Button_clear.Location = New System.Drawing.Point(284, 146)
        Me.Button_clear.Name = "Button_clear"
        Me.Button_clear.Size = New System.Drawing.Size(75, 23)
        Me.Button_clear.TabIndex = 24
        Me.Button_clear.Text = "全删<<"
        Me.Button_clear.UseVisualStyleBackColor = True
        '
        'Button_remove
        '
        Me.Button_remove.Location = New System.Drawing.Point(284, 106)
        Me.Button_remove.Name = "Button_remove"
        Me.Button_remove.Size = New System.Drawing.Size(75, 23)
        Me.Button_remove.TabIndex = 23
        Me.Button_remove.Text = "删除<="
        Me.Button_remove.UseVisualStyleBackColor = True
        '
        'Button_change
        '
        Me.Button_change.Location = New System.Drawing.Point(284, 66)
        Me.Button_change.Name = "Button_change"
        Me.Button_change.Size = New System.Drawing.Size(75, 23)
        Me.Button_change.TabIndex = 22
        Me.Button_change.Text = "替换>="
        Me.Button_change.UseVisualStyleBackColor = True
        '
        'Button_add
        '
        Me.Button_add.Location = New System.Drawing.Point(284, 26)
        Me.Button_add.Name = "Button_add"
        Me.Button_add.Size = New System.Drawing.Size(75, 23)
        Me.Button_add.TabIndex = 1
        Me.Button_add.Text = "添加=>"
        Me.Button_add.UseVisualStyleBackColor = True
        '
        'Button_redball_Stochastic
        '
        Me.Button_redball_Stochastic.FlatAppearance.BorderSize = 0
        Me.Button_redball_Stochastic.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_Stochastic.Location = New System.Drawing.Point(237, 22)
        Me.Button_redball_Stochastic.Name = "Button_redball_Stochastic"
        Me.Button_redball_Stochastic.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_Stochastic.TabIndex = 21
        Me.Button_redball_Stochastic.Text = "机"
        Me.Button_redball_Stochastic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_Stochastic.UseVisualStyleBackColor = True
        '
        'TextBox_redball_input
        '
        Me.TextBox_redball_input.Location = New System.Drawing.Point(107, 23)
        Me.TextBox_redball_input.MaxLength = 2
        Me.TextBox_redball_input.Multiline = True
        Me.TextBox_redball_input.Name = "TextBox_redball_input"
        Me.TextBox_redball_input.Size = New System.Drawing.Size(31, 18)
        Me.TextBox_redball_input.TabIndex = 20
        '
        'Panel_redball
        '
        Me.Panel_redball.Location = New System.Drawing.Point(11, 44)
        Me.Panel_redball.Name = "Panel_redball"
        Me.Panel_redball.Size = New System.Drawing.Size(248, 116)
        Me.Panel_redball.TabIndex = 14
        '
        'Button_redball_clear
        '
        Me.Button_redball_clear.FlatAppearance.BorderSize = 0
        Me.Button_redball_clear.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_clear.Location = New System.Drawing.Point(195, 22)
        Me.Button_redball_clear.Name = "Button_redball_clear"
        Me.Button_redball_clear.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_clear.TabIndex = 19
        Me.Button_redball_clear.Text = "清"
        Me.Button_redball_clear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_clear.UseVisualStyleBackColor = True
        '
        'Button_redball_all
        '
        Me.Button_redball_all.FlatAppearance.BorderSize = 0
        Me.Button_redball_all.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_all.Location = New System.Drawing.Point(174, 22)
        Me.Button_redball_all.Name = "Button_redball_all"
        Me.Button_redball_all.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_all.TabIndex = 18
        Me.Button_redball_all.Text = "全"
        Me.Button_redball_all.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_all.UseVisualStyleBackColor = True
        '
        'Button_redball_Instead
        '
        Me.Button_redball_Instead.FlatAppearance.BorderSize = 0
        Me.Button_redball_Instead.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_Instead.Location = New System.Drawing.Point(216, 22)
        Me.Button_redball_Instead.Name = "Button_redball_Instead"
        Me.Button_redball_Instead.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_Instead.TabIndex = 17
        Me.Button_redball_Instead.Text = "反"
        Me.Button_redball_Instead.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_Instead.UseVisualStyleBackColor = True
        '
        'Button_redball_input
        '
        Me.Button_redball_input.FlatAppearance.BorderSize = 0
        Me.Button_redball_input.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_input.Location = New System.Drawing.Point(138, 22)
        Me.Button_redball_input.Name = "Button_redball_input"
        Me.Button_redball_input.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_input.TabIndex = 16
        Me.Button_redball_input.Text = "录入"
        Me.Button_redball_input.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_input.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "[分组叠加投注]"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(125, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "≤复式猜中≤"
        '
        'Button_save_tiaojian
        '
        Me.Button_save_tiaojian.Location = New System.Drawing.Point(19, 299)
        Me.Button_save_tiaojian.Name = "Button_save_tiaojian"
        Me.Button_save_tiaojian.Size = New System.Drawing.Size(75, 23)
        Me.Button_save_tiaojian.TabIndex = 2
        Me.Button_save_tiaojian.Text = "保存条件"
        Me.Button_save_tiaojian.UseVisualStyleBackColor = True
        '
        'Button_load_tiaojian
        '
        Me.Button_load_tiaojian.Location = New System.Drawing.Point(124, 299)
        Me.Button_load_tiaojian.Name = "Button_load_tiaojian"
        Me.Button_load_tiaojian.Size = New System.Drawing.Size(75, 23)
        Me.Button_load_tiaojian.TabIndex = 3
        Me.Button_load_tiaojian.Text = "调出条件"
        Me.Button_load_tiaojian.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.Location = New System.Drawing.Point(440, 299)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(75, 23)
        Me.Button_OK.TabIndex = 4
        Me.Button_OK.Text = "确定"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.Location = New System.Drawing.Point(539, 299)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Button_Cancel.TabIndex = 5
        Me.Button_Cancel.Text = "关闭"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Form_FenZuDieHaoTouZhu
        '
        Me.AcceptButton = Me.Button_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_Cancel
        Me.ClientSize = New System.Drawing.Size(626, 331)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Button_load_tiaojian)
        Me.Controls.Add(Me.Button_save_tiaojian)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Form_FenZuDieHaoTouZhu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "分组叠加投注"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_redball_Stochastic As System.Windows.Forms.Button
    Friend WithEvents TextBox_redball_input As System.Windows.Forms.TextBox
    Friend WithEvents Panel_redball As System.Windows.Forms.Panel
    Friend WithEvents Button_redball_clear As System.Windows.Forms.Button
    Friend WithEvents Button_redball_all As System.Windows.Forms.Button
    Friend WithEvents Button_redball_Instead As System.Windows.Forms.Button
    Friend WithEvents Button_redball_input As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_selectClear As System.Windows.Forms.Button
    Friend WithEvents Button_selectAll As System.Windows.Forms.Button
    Friend WithEvents Button_clear As System.Windows.Forms.Button
    Friend WithEvents Button_remove As System.Windows.Forms.Button
    Friend WithEvents Button_change As System.Windows.Forms.Button
    Friend WithEvents Button_add As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_min As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_max As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_save_tiaojian As System.Windows.Forms.Button
    Friend WithEvents Button_load_tiaojian As System.Windows.Forms.Button
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
End Class
