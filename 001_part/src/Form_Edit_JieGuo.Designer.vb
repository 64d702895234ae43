<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Edit_JieGuo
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel_blueball = New System.Windows.Forms.Panel
        Me.Button_blueball_Stochastic = New System.Windows.Forms.Button
        Me.TextBox_blueball_input = New System.Windows.Forms.TextBox
        Me.Button_blueball_clear = New System.Windows.Forms.Button
        Me.Button_blueball_all = New System.Windows.Forms.Button
        Me.Button_blueball_Instead = New System.Windows.Forms.Button
        Me.Button_blueball_input = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button_blueball_zhineng = New System.Windows.Forms.Button
        Me.Button_redball_Stochastic = New System.Windows.Forms.Button
        Me.TextBox_redball_input = New System.Windows.Forms.TextBox
        Me.Panel_redball = New System.Windows.Forms.Panel
        Me.Button_redball_clear = New System.Windows.Forms.Button
        Me.Button_redball_all = New System.Windows.Forms.Button
        Me.Button_redball_Instead = New System.Windows.Forms.Button
        Me.Button_redball_input = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button_redball_zhineng = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Panel_blueball)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_Stochastic)
        Me.GroupBox1.Controls.Add(Me.TextBox_blueball_input)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_clear)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_all)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_Instead)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_input)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button_blueball_zhineng)
        Me.GroupBox1.Controls.Add(Me.Button_redball_Stochastic)
        Me.GroupBox1.Controls.Add(Me.TextBox_redball_input)
        Me.GroupBox1.Controls.Add(Me.Panel_redball)
        Me.GroupBox1.Controls.Add(Me.Button_redball_clear)
        Me.GroupBox1.Controls.Add(Me.Button_redball_all)
        Me.GroupBox1.Controls.Add(Me.Button_redball_Instead)
        Me.GroupBox1.Controls.Add(Me.Button_redball_input)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button_redball_zhineng)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(266, 291)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "投注结果"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 266)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 12)
        Me.Label1.TabIndex = 31
        '
        'Panel_blueball
        '
        Me.Panel_blueball.Location = New System.Drawing.Point(8, 189)
        Me.Panel_blueball.Name = "Panel_blueball"
        Me.Panel_blueball.Size = New System.Drawing.Size(248, 74)
        Me.Panel_blueball.TabIndex = 30
        '
        'Button_blueball_Stochastic
        '
        Me.Button_blueball_Stochastic.FlatAppearance.BorderSize = 0
        Me.Button_blueball_Stochastic.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_Stochastic.Location = New System.Drawing.Point(234, 164)
        Me.Button_blueball_Stochastic.Name = "Button_blueball_Stochastic"
        Me.Button_blueball_Stochastic.Size = New System.Drawing.Size(22, 20)
        Me.Button_blueball_Stochastic.TabIndex = 29
        Me.Button_blueball_Stochastic.Text = "机"
        Me.Button_blueball_Stochastic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_Stochastic.UseVisualStyleBackColor = True
        '
        'TextBox_blueball_input
        '
        Me.TextBox_blueball_input.Location = New System.Drawing.Point(113, 165)
        Me.TextBox_blueball_input.MaxLength = 2
        Me.TextBox_blueball_input.Multiline = True
        Me.TextBox_blueball_input.Name = "TextBox_blueball_input"
        Me.TextBox_blueball_input.Size = New System.Drawing.Size(22, 18)
        Me.TextBox_blueball_input.TabIndex = 28
        '
        'Button_blueball_clear
        '
        Me.Button_blueball_clear.FlatAppearance.BorderSize = 0
        Me.Button_blueball_clear.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_clear.Location = New System.Drawing.Point(192, 164)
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
        Me.Button_blueball_all.Location = New System.Drawing.Point(171, 164)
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
        Me.Button_blueball_Instead.Location = New System.Drawing.Point(213, 164)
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
        Me.Button_blueball_input.Location = New System.Drawing.Point(135, 164)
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
        Me.Label3.Location = New System.Drawing.Point(9, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "[后区号码]"
        '
        'Button_blueball_zhineng
        '
        Me.Button_blueball_zhineng.FlatAppearance.BorderSize = 0
        Me.Button_blueball_zhineng.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_blueball_zhineng.Location = New System.Drawing.Point(76, 164)
        Me.Button_blueball_zhineng.Name = "Button_blueball_zhineng"
        Me.Button_blueball_zhineng.Size = New System.Drawing.Size(37, 20)
        Me.Button_blueball_zhineng.TabIndex = 23
        Me.Button_blueball_zhineng.Text = "智能"
        Me.Button_blueball_zhineng.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_blueball_zhineng.UseVisualStyleBackColor = True
        Me.Button_blueball_zhineng.Visible = False
        '
        'Button_redball_Stochastic
        '
        Me.Button_redball_Stochastic.FlatAppearance.BorderSize = 0
        Me.Button_redball_Stochastic.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_Stochastic.Location = New System.Drawing.Point(234, 13)
        Me.Button_redball_Stochastic.Name = "Button_redball_Stochastic"
        Me.Button_redball_Stochastic.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_Stochastic.TabIndex = 21
        Me.Button_redball_Stochastic.Text = "机"
        Me.Button_redball_Stochastic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_Stochastic.UseVisualStyleBackColor = True
        '
        'TextBox_redball_input
        '
        Me.TextBox_redball_input.Location = New System.Drawing.Point(113, 14)
        Me.TextBox_redball_input.MaxLength = 2
        Me.TextBox_redball_input.Multiline = True
        Me.TextBox_redball_input.Name = "TextBox_redball_input"
        Me.TextBox_redball_input.Size = New System.Drawing.Size(22, 18)
        Me.TextBox_redball_input.TabIndex = 20
        '
        'Panel_redball
        '
        Me.Panel_redball.Location = New System.Drawing.Point(8, 35)
        Me.Panel_redball.Name = "Panel_redball"
        Me.Panel_redball.Size = New System.Drawing.Size(248, 116)
        Me.Panel_redball.TabIndex = 14
        '
        'Button_redball_clear
        '
        Me.Button_redball_clear.FlatAppearance.BorderSize = 0
        Me.Button_redball_clear.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_clear.Location = New System.Drawing.Point(192, 13)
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
        Me.Button_redball_all.Location = New System.Drawing.Point(171, 13)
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
        Me.Button_redball_Instead.Location = New System.Drawing.Point(213, 13)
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
        Me.Button_redball_input.Location = New System.Drawing.Point(135, 13)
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
        Me.Label2.Location = New System.Drawing.Point(9, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "[前区号码]"
        '
        'Button_redball_zhineng
        '
        Me.Button_redball_zhineng.FlatAppearance.BorderSize = 0
        Me.Button_redball_zhineng.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_zhineng.Location = New System.Drawing.Point(76, 13)
        Me.Button_redball_zhineng.Name = "Button_redball_zhineng"
        Me.Button_redball_zhineng.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_zhineng.TabIndex = 15
        Me.Button_redball_zhineng.Text = "智能"
        Me.Button_redball_zhineng.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_zhineng.UseVisualStyleBackColor = True
        Me.Button_redball_zhineng.Visible = False
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Image = My.Resources.Resources.checked
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(295, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 25)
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
        Me.Button2.Location = New System.Drawing.Point(295, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(69, 25)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "取消"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form_Edit_JieGuo
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(400, 302)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Form_Edit_JieGuo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "投注结果编辑 "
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
    Friend WithEvents Button_redball_zhineng As System.Windows.Forms.Button
    Friend WithEvents Panel_blueball As System.Windows.Forms.Panel
    Friend WithEvents Button_blueball_Stochastic As System.Windows.Forms.Button
    Friend WithEvents TextBox_blueball_input As System.Windows.Forms.TextBox
    Friend WithEvents Button_blueball_clear As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_all As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_Instead As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_input As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_blueball_zhineng As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
