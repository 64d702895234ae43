<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_LanQiuTiHuan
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
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Panel_blueball = New System.Windows.Forms.Panel
        Me.Button_blueball_Stochastic = New System.Windows.Forms.Button
        Me.TextBox_blueball_input = New System.Windows.Forms.TextBox
        Me.Button_blueball_clear = New System.Windows.Forms.Button
        Me.Button_blueball_all = New System.Windows.Forms.Button
        Me.Button_blueball_Instead = New System.Windows.Forms.Button
        Me.Button_blueball_input = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Panel_blueball)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_Stochastic)
        Me.GroupBox1.Controls.Add(Me.TextBox_blueball_input)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_clear)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_all)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_Instead)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_input)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(284, 205)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "条件设置"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(26, 176)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(167, 16)
        Me.RadioButton2.TabIndex = 33
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "只替换当前选择的投注结果"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(26, 154)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(119, 16)
        Me.RadioButton1.TabIndex = 32
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "替换全部投注结果"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(26, 132)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(180, 16)
        Me.CheckBox1.TabIndex = 31
        Me.CheckBox1.Text = "使用选择的后区号码逐个替换"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel_blueball
        '
        Me.Panel_blueball.Location = New System.Drawing.Point(17, 44)
        Me.Panel_blueball.Name = "Panel_blueball"
        Me.Panel_blueball.Size = New System.Drawing.Size(248, 74)
        Me.Panel_blueball.TabIndex = 30
        '
        'Button_blueball_Stochastic
        '
        Me.Button_blueball_Stochastic.FlatAppearance.BorderSize = 0
        Me.Button_blueball_Stochastic.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_Stochastic.Location = New System.Drawing.Point(243, 19)
        Me.Button_blueball_Stochastic.Name = "Button_blueball_Stochastic"
        Me.Button_blueball_Stochastic.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_Stochastic.TabIndex = 29
        Me.Button_blueball_Stochastic.Text = "机"
        Me.Button_blueball_Stochastic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_Stochastic.UseVisualStyleBackColor = True
        '
        'TextBox_blueball_input
        '
        Me.TextBox_blueball_input.Location = New System.Drawing.Point(100, 20)
        Me.TextBox_blueball_input.MaxLength = 2
        Me.TextBox_blueball_input.Multiline = True
        Me.TextBox_blueball_input.Name = "TextBox_blueball_input"
        Me.TextBox_blueball_input.Size = New System.Drawing.Size(44, 18)
        Me.TextBox_blueball_input.TabIndex = 28
        '
        'Button_blueball_clear
        '
        Me.Button_blueball_clear.FlatAppearance.BorderSize = 0
        Me.Button_blueball_clear.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_clear.Location = New System.Drawing.Point(201, 19)
        Me.Button_blueball_clear.Name = "Button_blueball_clear"
        Me.Button_blueball_clear.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_clear.TabIndex = 27
        Me.Button_blueball_clear.Text = "清"
        Me.Button_blueball_clear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_clear.UseVisualStyleBackColor = True
        '
        'Button_blueball_all
        '
        Me.Button_blueball_all.FlatAppearance.BorderSize = 0
        Me.Button_blueball_all.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_all.Location = New System.Drawing.Point(180, 19)
        Me.Button_blueball_all.Name = "Button_blueball_all"
        Me.Button_blueball_all.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_all.TabIndex = 26
        Me.Button_blueball_all.Text = "全"
        Me.Button_blueball_all.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_all.UseVisualStyleBackColor = True
        '
        'Button_blueball_Instead
        '
        Me.Button_blueball_Instead.FlatAppearance.BorderSize = 0
        Me.Button_blueball_Instead.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_Instead.Location = New System.Drawing.Point(222, 19)
        Me.Button_blueball_Instead.Name = "Button_blueball_Instead"
        Me.Button_blueball_Instead.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_Instead.TabIndex = 25
        Me.Button_blueball_Instead.Text = "反"
        Me.Button_blueball_Instead.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_Instead.UseVisualStyleBackColor = True
        '
        'Button_blueball_input
        '
        Me.Button_blueball_input.FlatAppearance.BorderSize = 0
        Me.Button_blueball_input.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_input.Location = New System.Drawing.Point(144, 19)
        Me.Button_blueball_input.Name = "Button_blueball_input"
        Me.Button_blueball_input.Size = New System.Drawing.Size(37, 20)
        Me.Button_blueball_input.TabIndex = 24
        Me.Button_blueball_input.Text = "录入"
        Me.Button_blueball_input.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_input.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "[选择前区号码]"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Image = My.Resources.Resources.checked
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(314, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "确定"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = My.Resources.Resources._stop
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(314, 75)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "取消"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form_LanQiuTiHuan
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(401, 229)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Form_LanQiuTiHuan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "后区号码批量替换"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_blueball As System.Windows.Forms.Panel
    Friend WithEvents Button_blueball_Stochastic As System.Windows.Forms.Button
    Friend WithEvents TextBox_blueball_input As System.Windows.Forms.TextBox
    Friend WithEvents Button_blueball_clear As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_all As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_Instead As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_input As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
