<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tubiao_K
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_max_n = New System.Windows.Forms.ComboBox()
        Me.tiaojianname_n = New System.Windows.Forms.Label()
        Me.Button_close = New System.Windows.Forms.Button()
        Me.Button_help = New System.Windows.Forms.Button()
        Me.Button_set = New System.Windows.Forms.Button()
        Me.Button_save = New System.Windows.Forms.Button()
        Me.Button_fresh = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_to = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox_from = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.TextBox_tiaojian_say = New System.Windows.Forms.TextBox()
        Me.ComboBox_min_n = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ComboBox_min_n)
        Me.GroupBox1.Controls.Add(Me.ComboBox_max_n)
        Me.GroupBox1.Controls.Add(Me.tiaojianname_n)
        Me.GroupBox1.Controls.Add(Me.Button_close)
        Me.GroupBox1.Controls.Add(Me.Button_help)
        Me.GroupBox1.Controls.Add(Me.Button_set)
        Me.GroupBox1.Controls.Add(Me.Button_save)
        Me.GroupBox1.Controls.Add(Me.Button_fresh)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox_to)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox_from)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(5, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 41)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'ComboBox_max_n
        '
        Me.ComboBox_max_n.DisplayMember = "0"
        Me.ComboBox_max_n.FormattingEnabled = True
        Me.ComboBox_max_n.Location = New System.Drawing.Point(508, 14)
        Me.ComboBox_max_n.Name = "ComboBox_max_n"
        Me.ComboBox_max_n.Size = New System.Drawing.Size(52, 20)
        Me.ComboBox_max_n.TabIndex = 114
        '
        'tiaojianname_n
        '
        Me.tiaojianname_n.AutoSize = True
        Me.tiaojianname_n.Location = New System.Drawing.Point(406, 18)
        Me.tiaojianname_n.Name = "tiaojianname_n"
        Me.tiaojianname_n.Size = New System.Drawing.Size(101, 12)
        Me.tiaojianname_n.TabIndex = 112
        Me.tiaojianname_n.Text = "≤　奇号个数　≤"
        '
        'Button_close
        '
        Me.Button_close.Location = New System.Drawing.Point(772, 12)
        Me.Button_close.Name = "Button_close"
        Me.Button_close.Size = New System.Drawing.Size(40, 23)
        Me.Button_close.TabIndex = 9
        Me.Button_close.Text = "关闭"
        Me.Button_close.UseVisualStyleBackColor = True
        '
        'Button_help
        '
        Me.Button_help.Location = New System.Drawing.Point(726, 12)
        Me.Button_help.Name = "Button_help"
        Me.Button_help.Size = New System.Drawing.Size(40, 23)
        Me.Button_help.TabIndex = 8
        Me.Button_help.Text = "帮助"
        Me.Button_help.UseVisualStyleBackColor = True
        Me.Button_help.Visible = False
        '
        'Button_set
        '
        Me.Button_set.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_set.Location = New System.Drawing.Point(575, 12)
        Me.Button_set.Name = "Button_set"
        Me.Button_set.Size = New System.Drawing.Size(50, 23)
        Me.Button_set.TabIndex = 7
        Me.Button_set.Text = "设置"
        Me.Button_set.UseVisualStyleBackColor = True
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(678, 12)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(40, 23)
        Me.Button_save.TabIndex = 6
        Me.Button_save.Text = "保存"
        Me.Button_save.UseVisualStyleBackColor = True
        '
        'Button_fresh
        '
        Me.Button_fresh.Location = New System.Drawing.Point(287, 12)
        Me.Button_fresh.Name = "Button_fresh"
        Me.Button_fresh.Size = New System.Drawing.Size(50, 23)
        Me.Button_fresh.TabIndex = 5
        Me.Button_fresh.Text = "刷新"
        Me.Button_fresh.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(266, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "期"
        '
        'ComboBox_to
        '
        Me.ComboBox_to.DisplayMember = "sqh"
        Me.ComboBox_to.FormattingEnabled = True
        Me.ComboBox_to.Location = New System.Drawing.Point(189, 14)
        Me.ComboBox_to.Name = "ComboBox_to"
        Me.ComboBox_to.Size = New System.Drawing.Size(74, 20)
        Me.ComboBox_to.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(172, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "至"
        '
        'ComboBox_from
        '
        Me.ComboBox_from.DisplayMember = "sqh"
        Me.ComboBox_from.FormattingEnabled = True
        Me.ComboBox_from.Location = New System.Drawing.Point(95, 14)
        Me.ComboBox_from.Name = "ComboBox_from"
        Me.ComboBox_from.Size = New System.Drawing.Size(74, 20)
        Me.ComboBox_from.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "统计范围：从"
        '
        'PictureBox
        '
        Me.PictureBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox.Location = New System.Drawing.Point(5, 45)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(832, 317)
        Me.PictureBox.TabIndex = 1
        Me.PictureBox.TabStop = False
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView.Location = New System.Drawing.Point(5, 366)
        Me.DataGridView.MultiSelect = False
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.ReadOnly = True
        Me.DataGridView.RowHeadersWidth = 10
        Me.DataGridView.RowTemplate.Height = 23
        Me.DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView.Size = New System.Drawing.Size(490, 163)
        Me.DataGridView.TabIndex = 2
        '
        'TextBox_tiaojian_say
        '
        Me.TextBox_tiaojian_say.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_tiaojian_say.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox_tiaojian_say.Location = New System.Drawing.Point(501, 366)
        Me.TextBox_tiaojian_say.Multiline = True
        Me.TextBox_tiaojian_say.Name = "TextBox_tiaojian_say"
        Me.TextBox_tiaojian_say.Size = New System.Drawing.Size(336, 163)
        Me.TextBox_tiaojian_say.TabIndex = 3
        '
        'ComboBox_min_n
        '
        Me.ComboBox_min_n.DisplayMember = "0"
        Me.ComboBox_min_n.FormattingEnabled = True
        Me.ComboBox_min_n.Location = New System.Drawing.Point(352, 14)
        Me.ComboBox_min_n.Name = "ComboBox_min_n"
        Me.ComboBox_min_n.Size = New System.Drawing.Size(52, 20)
        Me.ComboBox_min_n.TabIndex = 115
        '
        'tubiao_K
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(841, 533)
        Me.Controls.Add(Me.TextBox_tiaojian_say)
        Me.Controls.Add(Me.DataGridView)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "tubiao_K"
        Me.Text = "过滤助手"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents Button_fresh As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_to As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_from As System.Windows.Forms.ComboBox
    Friend WithEvents Button_close As System.Windows.Forms.Button
    Friend WithEvents Button_help As System.Windows.Forms.Button
    Friend WithEvents Button_set As System.Windows.Forms.Button
    Friend WithEvents ComboBox_max_n As System.Windows.Forms.ComboBox
    Friend WithEvents tiaojianname_n As System.Windows.Forms.Label
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox_tiaojian_say As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_min_n As System.Windows.Forms.ComboBox
End Class
