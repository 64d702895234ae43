<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tubiao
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
        Me.WebBrowser_tubiao = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'WebBrowser_tubiao
        '
        Me.WebBrowser_tubiao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser_tubiao.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser_tubiao.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_tubiao.Name = "WebBrowser_tubiao"
        Me.WebBrowser_tubiao.Size = New System.Drawing.Size(901, 483)
        Me.WebBrowser_tubiao.TabIndex = 0
        '
        'tubiao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(901, 483)
        Me.Controls.Add(Me.WebBrowser_tubiao)
        Me.Name = "tubiao"
        Me.Text = "超级大乐透走势图表"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser_tubiao As System.Windows.Forms.WebBrowser
End Class
