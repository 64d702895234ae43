<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_LengZhuShui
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
        Me.Button_redball_Stochastic = New System.Windows.Forms.Button()
        Me.TextBox_redball_input = New System.Windows.Forms.TextBox()
        Me.Panel_redball = New System.Windows.Forms.Panel()
        Me.Button_redball_clear = New System.Windows.Forms.Button()
        Me.Button_redball_all = New System.Windows.Forms.Button()
        Me.Button_redball_Instead = New System.Windows.Forms.Button()
        Me.Button_redball_input = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_redball_zhineng = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_lengCountMax = New System.Windows.Forms.ComboBox()
        Me.ComboBox_lengCountMin = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_redball_Stochastic)
        Me.GroupBox1.Controls.Add(Me.TextBox_redball_input)
        Me.GroupBox1.Controls.Add(Me.Panel_redball)
        Me.GroupBox1.Controls.Add(Me.Button_redball_clear)
        Me.GroupBox1.Controls.Add(Me.Button_redball_all)
        Me.GroupBox1.Controls.Add(Me.Button_redball_Instead)
        Me.GroupBox1.Controls.Add(Me.Button_redball_input)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button_redball_zhineng)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(269, 170)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "投注结果"
        '
        'Button_redball_Stochastic
        '
        Me.Button_redball_Stochastic.FlatAppearance.BorderSize = 0
        Me.Button_redball_Stochastic.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_Stochastic.Location = New System.Drawing.Point(236, 23)
        Me.Button_redball_Stochastic.Name = "Button_redball_Stochastic"
        Me.Button_redball_Stochastic.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_Stochastic.TabIndex = 21
        Me.Button_redball_Stochastic.Text = "机"
        Me.Button_redball_Stochastic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_Stochastic.UseVisualStyleBackColor = True
        '
        'TextBox_redball_input
        '
        Me.TextBox_redball_input.Location = New System.Drawing.Point(115, 24)
        Me.TextBox_redball_input.MaxLength = 2
        Me.TextBox_redball_input.Multiline = True
        Me.TextBox_redball_input.Name = "TextBox_redball_input"
        Me.TextBox_redball_input.Size = New System.Drawing.Size(22, 18)
        Me.TextBox_redball_input.TabIndex = 20
        '
        'Panel_redball
        '
        Me.Panel_redball.Location = New System.Drawing.Point(10, 45)
        Me.Panel_redball.Name = "Panel_redball"
        Me.Panel_redball.Size = New System.Drawing.Size(248, 116)
        Me.Panel_redball.TabIndex = 14
        '
        'Button_redball_clear
        '
        Me.Button_redball_clear.FlatAppearance.BorderSize = 0
        Me.Button_redball_clear.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_clear.Location = New System.Drawing.Point(194, 23)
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
        Me.Button_redball_all.Location = New System.Drawing.Point(173, 23)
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
        Me.Button_redball_Instead.Location = New System.Drawing.Point(215, 23)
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
        Me.Button_redball_input.Location = New System.Drawing.Point(137, 23)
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
        Me.Label2.Location = New System.Drawing.Point(11, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "[冷号注水投注]"
        '
        'Button_redball_zhineng
        '
        Me.Button_redball_zhineng.FlatAppearance.BorderSize = 0
        Me.Button_redball_zhineng.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_zhineng.Location = New System.Drawing.Point(78, 23)
        Me.Button_redball_zhineng.Name = "Button_redball_zhineng"
        Me.Button_redball_zhineng.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_zhineng.TabIndex = 15
        Me.Button_redball_zhineng.Text = "智能"
        Me.Button_redball_zhineng.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_zhineng.UseVisualStyleBackColor = True
        Me.Button_redball_zhineng.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ComboBox_lengCountMax)
        Me.GroupBox2.Controls.Add(Me.ComboBox_lengCountMin)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 179)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(269, 39)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(63, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "≤冷号个数≤"
        '
        'ComboBox_lengCountMax
        '
        Me.ComboBox_lengCountMax.FormattingEnabled = True
        Me.ComboBox_lengCountMax.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_lengCountMax.Location = New System.Drawing.Point(150, 13)
        Me.ComboBox_lengCountMax.Name = "ComboBox_lengCountMax"
        Me.ComboBox_lengCountMax.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_lengCountMax.TabIndex = 1
        Me.ComboBox_lengCountMax.Text = "2"
        '
        'ComboBox_lengCountMin
        '
        Me.ComboBox_lengCountMin.FormattingEnabled = True
        Me.ComboBox_lengCountMin.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBox_lengCountMin.Location = New System.Drawing.Point(6, 12)
        Me.ComboBox_lengCountMin.Name = "ComboBox_lengCountMin"
        Me.ComboBox_lengCountMin.Size = New System.Drawing.Size(51, 20)
        Me.ComboBox_lengCountMin.TabIndex = 0
        Me.ComboBox_lengCountMin.Text = "1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(288, 29)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "全选"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(288, 85)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(57, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "全清"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button3.Image = My.Resources.Resources.checked
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(288, 141)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(57, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "确定"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Image = My.Resources.Resources._exit
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(288, 189)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(57, 23)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "取消"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form_LengZhuShui
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(378, 230)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.MaximizeBox = False
        Me.Name = "Form_LengZhuShui"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "冷号注水"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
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
    Friend WithEvents Button_redball_zhineng As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_lengCountMax As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_lengCountMin As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
