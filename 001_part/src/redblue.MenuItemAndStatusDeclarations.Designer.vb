Partial Class redblue
    Inherits System.Windows.Forms.Form

    Friend WithEvents 新建投注方案ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 调出投注方案ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存投注方案ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 调出过滤条件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存过滤条件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 调出投注内容ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 调出投注结果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存投注设置ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存投注结果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 关闭系统ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_在线升级 As System.Windows.Forms.ToolStripButton
    Friend WithEvents 开奖数据下载ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 软件在线升级ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 中奖查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 分解复式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 蓝球批量替换ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 机选号码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 号码分布统计ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 清空投注结果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 图表分析ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 开奖详细数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选号技ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 论坛交流ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 软件注册ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 购买方式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 个性化功能定制ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 软件在线帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 双色球专家视频课堂ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 专家预测ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 意见反馈ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 专家预测ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_专家预测 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel_当前时间 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer_任务栏时间 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabe_version As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_选号模式 As System.Windows.Forms.ToolStripStatusLabel

End Class
