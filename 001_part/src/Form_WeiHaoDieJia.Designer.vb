<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_WeiHaoDieJia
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
        Me.Label_msg = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ComboBox_max = New System.Windows.Forms.ComboBox
        Me.ComboBox_min = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_AllClear = New System.Windows.Forms.Button
        Me.Button_selectAll = New System.Windows.Forms.Button
        Me.Button_clear = New System.Windows.Forms.Button
        Me.Button_delete = New System.Windows.Forms.Button
        Me.Button_change = New System.Windows.Forms.Button
        Me.Button_add = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button_OK = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_msg)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox_max)
        Me.GroupBox1.Controls.Add(Me.ComboBox_min)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button_AllClear)
        Me.GroupBox1.Controls.Add(Me.Button_selectAll)
        Me.GroupBox1.Controls.Add(Me.Button_clear)
        Me.GroupBox1.Controls.Add(Me.Button_delete)
        Me.GroupBox1.Controls.Add(Me.Button_change)
        Me.GroupBox1.Controls.Add(Me.Button_add)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(588, 286)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "投注条件设置"
        '
        'Label_msg
        '
        Me.Label_msg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_msg.Location = New System.Drawing.Point(360, 231)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(206, 23)
        Me.Label_msg.TabIndex = 13
        Me.Label_msg.Text = "当前序号/总数：0/0"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(360, 37)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(206, 194)
        Me.ListBox1.TabIndex = 12
        '
        'ComboBox_max
        '
        Me.ComboBox_max.FormattingEnabled = True
        Me.ComboBox_max.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_max.Location = New System.Drawing.Point(165, 210)
        Me.ComboBox_max.Name = "ComboBox_max"
        Me.ComboBox_max.Size = New System.Drawing.Size(47, 20)
        Me.ComboBox_max.TabIndex = 11
        Me.ComboBox_max.Text = "2"
        '
        'ComboBox_min
        '
        Me.ComboBox_min.FormattingEnabled = True
        Me.ComboBox_min.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_min.Location = New System.Drawing.Point(30, 210)
        Me.ComboBox_min.Name = "ComboBox_min"
        Me.ComboBox_min.Size = New System.Drawing.Size(47, 20)
        Me.ComboBox_min.TabIndex = 10
        Me.ComboBox_min.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(82, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 12)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "≤尾数个数≤"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 179)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 12)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "以上尾号出现的总次数范围："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "[条件设置]"
        '
        'Button_AllClear
        '
        Me.Button_AllClear.Location = New System.Drawing.Point(259, 232)
        Me.Button_AllClear.Name = "Button_AllClear"
        Me.Button_AllClear.Size = New System.Drawing.Size(75, 23)
        Me.Button_AllClear.TabIndex = 6
        Me.Button_AllClear.Text = "号码全清"
        Me.Button_AllClear.UseVisualStyleBackColor = True
        '
        'Button_selectAll
        '
        Me.Button_selectAll.Location = New System.Drawing.Point(259, 192)
        Me.Button_selectAll.Name = "Button_selectAll"
        Me.Button_selectAll.Size = New System.Drawing.Size(75, 23)
        Me.Button_selectAll.TabIndex = 5
        Me.Button_selectAll.Text = "号码全选"
        Me.Button_selectAll.UseVisualStyleBackColor = True
        '
        'Button_clear
        '
        Me.Button_clear.Location = New System.Drawing.Point(259, 152)
        Me.Button_clear.Name = "Button_clear"
        Me.Button_clear.Size = New System.Drawing.Size(75, 23)
        Me.Button_clear.TabIndex = 4
        Me.Button_clear.Text = "全删<<"
        Me.Button_clear.UseVisualStyleBackColor = True
        '
        'Button_delete
        '
        Me.Button_delete.Location = New System.Drawing.Point(259, 112)
        Me.Button_delete.Name = "Button_delete"
        Me.Button_delete.Size = New System.Drawing.Size(75, 23)
        Me.Button_delete.TabIndex = 3
        Me.Button_delete.Text = "删除<="
        Me.Button_delete.UseVisualStyleBackColor = True
        '
        'Button_change
        '
        Me.Button_change.Location = New System.Drawing.Point(259, 72)
        Me.Button_change.Name = "Button_change"
        Me.Button_change.Size = New System.Drawing.Size(75, 23)
        Me.Button_change.TabIndex = 2
        Me.Button_change.Text = "替换=>"
        Me.Button_change.UseVisualStyleBackColor = True
        '
        'Button_add
        '
        Me.Button_add.Location = New System.Drawing.Point(259, 32)
        Me.Button_add.Name = "Button_add"
        Me.Button_add.Size = New System.Drawing.Size(75, 23)
        Me.Button_add.TabIndex = 1
        Me.Button_add.Text = "添加=>"
        Me.Button_add.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(219, 118)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "选择尾号："
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckedListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox1.ColumnWidth = 50
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.HorizontalScrollbar = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(33, 31)
        Me.CheckedListBox1.MultiColumn = True
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(164, 64)
        Me.CheckedListBox1.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(14, 304)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "保存条件"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(132, 304)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "调出条件"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.Location = New System.Drawing.Point(360, 304)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(75, 23)
        Me.Button_OK.TabIndex = 4
        Me.Button_OK.Text = "确定"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.Location = New System.Drawing.Point(476, 304)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Button_Cancel.TabIndex = 5
        Me.Button_Cancel.Text = "关闭"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Form_WeiHaoDieJia
        '
        Me.AcceptButton = Me.Button_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_Cancel
        Me.ClientSize = New System.Drawing.Size(612, 339)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Form_WeiHaoDieJia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "尾号叠加投注"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_add As System.Windows.Forms.Button
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button_AllClear As System.Windows.Forms.Button
    Friend WithEvents Button_selectAll As System.Windows.Forms.Button
    Friend WithEvents Button_clear As System.Windows.Forms.Button
    Friend WithEvents Button_delete As System.Windows.Forms.Button
    Friend WithEvents Button_change As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_max As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_min As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label_msg As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
End Class
