Partial Class redblue
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线下载ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 投注结果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据图表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 注册购买ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 软件帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_打印 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_开奖数据下载 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_updatekjhm As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_tuobiaozhoushi As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_用户注册 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_siteindex As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_fromcolse As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageList_tool As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_menu_touzhu As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip_touzhu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 调出投注设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存投注设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 选择全部号码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 清空全部号码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 随机选号ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents TabControl_xuanhao As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_redball_zhineng As System.Windows.Forms.Button
    Friend WithEvents Button_redball_Instead As System.Windows.Forms.Button
    Friend WithEvents Button_redball_input As System.Windows.Forms.Button
    Friend WithEvents TextBox_redball_input As System.Windows.Forms.TextBox
    Friend WithEvents Button_redball_clear As System.Windows.Forms.Button
    Friend WithEvents Button_redball_all As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_Stochastic As System.Windows.Forms.Button
    Friend WithEvents TextBox_blueball_input As System.Windows.Forms.TextBox
    Friend WithEvents Button_blueball_clear As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_all As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_Instead As System.Windows.Forms.Button
    Friend WithEvents Button_blueball_input As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
