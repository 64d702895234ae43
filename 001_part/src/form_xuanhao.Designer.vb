<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_xuanhao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_xuanhao))
        Me.Button_redball_Stochastic = New System.Windows.Forms.Button
        Me.TextBox_redball_input = New System.Windows.Forms.TextBox
        Me.Panel_redball = New System.Windows.Forms.Panel
        Me.Button_redball_clear = New System.Windows.Forms.Button
        Me.Button_redball_all = New System.Windows.Forms.Button
        Me.Button_redball_Instead = New System.Windows.Forms.Button
        Me.Button_redball_input = New System.Windows.Forms.Button
        Me.Label_ballname = New System.Windows.Forms.Label
        Me.Button_redball_zhineng = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button_redball_Stochastic
        '
        Me.Button_redball_Stochastic.FlatAppearance.BorderSize = 0
        Me.Button_redball_Stochastic.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_Stochastic.Location = New System.Drawing.Point(266, 5)
        Me.Button_redball_Stochastic.Name = "Button_redball_Stochastic"
        Me.Button_redball_Stochastic.Size = New System.Drawing.Size(22, 20)
        Me.Button_redball_Stochastic.TabIndex = 21
        Me.Button_redball_Stochastic.Text = "机"
        Me.Button_redball_Stochastic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_Stochastic.UseVisualStyleBackColor = True
        '
        'TextBox_redball_input
        '
        Me.TextBox_redball_input.Location = New System.Drawing.Point(118, 6)
        Me.TextBox_redball_input.MaxLength = 2
        Me.TextBox_redball_input.Multiline = True
        Me.TextBox_redball_input.Name = "TextBox_redball_input"
        Me.TextBox_redball_input.Size = New System.Drawing.Size(22, 18)
        Me.TextBox_redball_input.TabIndex = 20
        '
        'Panel_redball
        '
        Me.Panel_redball.Location = New System.Drawing.Point(11, 27)
        Me.Panel_redball.Name = "Panel_redball"
        Me.Panel_redball.Size = New System.Drawing.Size(309, 115)
        Me.Panel_redball.TabIndex = 14
        '
        'Button_redball_clear
        '
        Me.Button_redball_clear.FlatAppearance.BorderSize = 0
        Me.Button_redball_clear.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_clear.Location = New System.Drawing.Point(213, 5)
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
        Me.Button_redball_all.Location = New System.Drawing.Point(185, 5)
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
        Me.Button_redball_Instead.Location = New System.Drawing.Point(240, 5)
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
        Me.Button_redball_input.Location = New System.Drawing.Point(142, 5)
        Me.Button_redball_input.Name = "Button_redball_input"
        Me.Button_redball_input.Size = New System.Drawing.Size(37, 20)
        Me.Button_redball_input.TabIndex = 16
        Me.Button_redball_input.Text = "录入"
        Me.Button_redball_input.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_redball_input.UseVisualStyleBackColor = True
        '
        'Label_ballname
        '
        Me.Label_ballname.AutoSize = True
        Me.Label_ballname.Location = New System.Drawing.Point(12, 9)
        Me.Label_ballname.Name = "Label_ballname"
        Me.Label_ballname.Size = New System.Drawing.Size(65, 12)
        Me.Label_ballname.TabIndex = 13
        Me.Label_ballname.Text = "[选择前区号码]"
        '
        'Button_redball_zhineng
        '
        Me.Button_redball_zhineng.FlatAppearance.BorderSize = 0
        Me.Button_redball_zhineng.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Button_redball_zhineng.Location = New System.Drawing.Point(79, 5)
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
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Image = My.Resources.Resources._exit
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button1.Location = New System.Drawing.Point(326, 83)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 23)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "取消"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button16.Image = My.Resources.Resources.checked
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button16.Location = New System.Drawing.Point(326, 36)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(59, 23)
        Me.Button16.TabIndex = 22
        Me.Button16.Text = "确定"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.UseVisualStyleBackColor = True
        '
        'form_xuanhao
        '
        Me.AcceptButton = Me.Button16
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(396, 149)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button_redball_Stochastic)
        Me.Controls.Add(Me.TextBox_redball_input)
        Me.Controls.Add(Me.Panel_redball)
        Me.Controls.Add(Me.Button_redball_clear)
        Me.Controls.Add(Me.Button_redball_all)
        Me.Controls.Add(Me.Button_redball_Instead)
        Me.Controls.Add(Me.Button_redball_input)
        Me.Controls.Add(Me.Label_ballname)
        Me.Controls.Add(Me.Button_redball_zhineng)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "form_xuanhao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " 选择投注号码"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_redball_Stochastic As System.Windows.Forms.Button
    Friend WithEvents TextBox_redball_input As System.Windows.Forms.TextBox
    Friend WithEvents Panel_redball As System.Windows.Forms.Panel
    Friend WithEvents Button_redball_clear As System.Windows.Forms.Button
    Friend WithEvents Button_redball_all As System.Windows.Forms.Button
    Friend WithEvents Button_redball_Instead As System.Windows.Forms.Button
    Friend WithEvents Button_redball_input As System.Windows.Forms.Button
    Friend WithEvents Label_ballname As System.Windows.Forms.Label
    Friend WithEvents Button_redball_zhineng As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
