' Picking and 投注 on the 标准选号 tab: the status-bar count, repeated runs, the 胆码 checks (issue 7).
Public Class SlipsTest
    <Fact>
    Public Sub StatusBarCountsFiveFrontAndTwoBackNumbersATicket()
        Dim main = OpenMain()
        Pick(main, "01 02 03 04 05", "01 02")
        ' The status label ends with the ticket count, and five front plus two back picks make
        ' exactly one ticket.
        Assert.EndsWith("共1注", main.ToolStripStatusLabel_选号模式.Text)
        Pick(main, "01 02 03 04 05 06 07", "01 02 03")
        ' 21 front fives times 3 back pairs gives 63.
        Assert.EndsWith("共63注", main.ToolStripStatusLabel_选号模式.Text)   ' C(7,5) × C(3,2)
        main.Close()
    End Sub

    <Fact>
    Public Sub ZhuShuiAndDanTuoStartAfreshAfterTheListWasReplaced()
        Dim main = OpenMain()
        Pick(main, "01 02 03 04 05 06", "")
        ' Each run answers 投注's closing message, expects the same count, then replaces the list. A
        ' second run that counted on from the first would fail its assert.
        Dim twice = Sub(bets As String)
                        For run = 1 To 2
                            Answer(Reply(DialogResult.OK))
                            main.Button_touzhu.PerformClick()
                            Assert.Equal(bets, main.Label_allzhushuo.Text)
                            main.分解复式ToolStripMenuItem.PerformClick()   ' replaces the result list
                        Next
                    End Sub
        main.TabControl2.SelectedIndex = 1
        main.RadioButton_biaozhun_zhushui.Checked = True
        ' Min and max both 5 keep only tickets with exactly five of the six picks: C(6,5) = 6.
        main.ComboBox_biaozhun_min.Text = "5" : main.ComboBox_biaozhun_max.Text = "5"
        twice("6注")                                  ' 5 of the 6 picks
        main.RadioButton_lenghao_zhushui.Checked = True
        ' The rule is the cold numbers, a colon, then the min-max count of them per ticket:
        ' C(6,4)·2 = 15·2 = 30.
        main.TextBox_linghao_zhushui.Text = "07 08:1-1"
        twice("30注")                                 ' 4 of the 6 picks and 1 of the 2 cold numbers
        main.TabControl2.SelectedIndex = 2
        main.RadioButton_putong_dantuo.Checked = True
        ' With 01 as 胆码, four places are left for the other five picks: C(5,4) = 5.
        main.TextBox_putong_dantuo.Text = "01"
        twice("5注")                                  ' 01 and 4 of the other 5
        main.Close()
    End Sub

    <Fact>
    Public Sub DanMaTakesAtMostTwoNumbersAndNoneOfThePicks()
        Dim main = OpenMain()
        Pick(main, "01 02 03 04 05 06 07 08", "")
        main.TabControl2.SelectedIndex = 0
        main.CheckBox_add_danma.Checked = True
        ' The dialog checks three numbers. The queued Reply answers the message this raises, which
        ' is the first of the two asserted below, and the window keeps only the first two numbers.
        Answer(InDialog(Of form_xuanhao)(Sub(f) Check(f.Panel_redball, "10", "11", "12")), Reply(DialogResult.OK))
        main.Button_add_danma.PerformClick()
        Assert.Equal("10 11", main.TextBox_add_danma.Text)
        ' 08 is among the picks, so 投注 raises the duplicate message, which comes second in
        ' Messages.
        main.TextBox_add_danma.Text = "08"
        Answer(Reply(DialogResult.OK))
        main.Button_touzhu.PerformClick()
        Assert.Equal({"本系统最多支持两个胆码!!请你重新选择!!", "胆码和所选前区号码不能重复！！请重新选号！！"}, Messages)
        main.Close()
    End Sub
End Class
