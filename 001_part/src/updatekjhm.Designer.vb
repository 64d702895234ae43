<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class updatekjhm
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DGrid = New System.Windows.Forms.DataGridView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.blueball = New System.Windows.Forms.TextBox
        Me.redball = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.kjqh = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.addhn = New System.Windows.Forms.Button
        Me.updatehm = New System.Windows.Forms.Button
        Me.delhm = New System.Windows.Forms.Button
        Me.closefrm = New System.Windows.Forms.Button
        CType(Me.DGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGrid
        '
        Me.DGrid.AllowUserToAddRows = False
        Me.DGrid.AllowUserToDeleteRows = False
        Me.DGrid.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGrid.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGrid.Location = New System.Drawing.Point(5, 5)
        Me.DGrid.Name = "DGrid"
        Me.DGrid.ReadOnly = True
        Me.DGrid.RowHeadersWidth = 5
        Me.DGrid.RowTemplate.Height = 23
        Me.DGrid.Size = New System.Drawing.Size(341, 264)
        Me.DGrid.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.blueball)
        Me.GroupBox1.Controls.Add(Me.redball)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.kjqh)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(353, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 203)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "开奖信息维护"
        '
        'blueball
        '
        Me.blueball.Location = New System.Drawing.Point(74, 132)
        Me.blueball.Name = "blueball"
        Me.blueball.Size = New System.Drawing.Size(146, 21)
        Me.blueball.TabIndex = 5
        '
        'redball
        '
        Me.redball.Location = New System.Drawing.Point(74, 90)
        Me.redball.Name = "redball"
        Me.redball.Size = New System.Drawing.Size(146, 21)
        Me.redball.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "后区号码："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "前区号码："
        '
        'kjqh
        '
        Me.kjqh.Location = New System.Drawing.Point(74, 48)
        Me.kjqh.Name = "kjqh"
        Me.kjqh.Size = New System.Drawing.Size(146, 21)
        Me.kjqh.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "开奖期号："
        '
        'addhn
        '
        Me.addhn.Location = New System.Drawing.Point(360, 232)
        Me.addhn.Name = "addhn"
        Me.addhn.Size = New System.Drawing.Size(53, 23)
        Me.addhn.TabIndex = 2
        Me.addhn.Text = "添加"
        Me.addhn.UseVisualStyleBackColor = True
        '
        'updatehm
        '
        Me.updatehm.Location = New System.Drawing.Point(417, 232)
        Me.updatehm.Name = "updatehm"
        Me.updatehm.Size = New System.Drawing.Size(53, 23)
        Me.updatehm.TabIndex = 3
        Me.updatehm.Text = "修改"
        Me.updatehm.UseVisualStyleBackColor = True
        '
        'delhm
        '
        Me.delhm.Location = New System.Drawing.Point(474, 232)
        Me.delhm.Name = "delhm"
        Me.delhm.Size = New System.Drawing.Size(53, 23)
        Me.delhm.TabIndex = 4
        Me.delhm.Text = "删除"
        Me.delhm.UseVisualStyleBackColor = True
        '
        'closefrm
        '
        Me.closefrm.Location = New System.Drawing.Point(531, 232)
        Me.closefrm.Name = "closefrm"
        Me.closefrm.Size = New System.Drawing.Size(53, 23)
        Me.closefrm.TabIndex = 5
        Me.closefrm.Text = "关闭"
        Me.closefrm.UseVisualStyleBackColor = True
        '
        'updatekjhm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 274)
        Me.Controls.Add(Me.closefrm)
        Me.Controls.Add(Me.delhm)
        Me.Controls.Add(Me.updatehm)
        Me.Controls.Add(Me.addhn)
        Me.Controls.Add(Me.DGrid)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "updatekjhm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "体彩大乐透开奖数据维护"
        CType(Me.DGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGrid As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents redball As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents kjqh As System.Windows.Forms.TextBox
    Friend WithEvents blueball As System.Windows.Forms.TextBox
    Friend WithEvents addhn As System.Windows.Forms.Button
    Friend WithEvents updatehm As System.Windows.Forms.Button
    Friend WithEvents delhm As System.Windows.Forms.Button
    Friend WithEvents closefrm As System.Windows.Forms.Button
End Class
