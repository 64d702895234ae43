' Schemes (job 12): .fan files through the 方案 menu items, and cofig.cfg from one start to the next.
Public Class SchemeTest
    Private Shared Function Fan(ByVal name As String) As String
        ' The file sits beside the application. Any copy left by an earlier run is deleted, so a
        ' load sees only this test's save.
        Dim file = IO.Path.Combine(Application.StartupPath, name & ".fan")
        IO.File.Delete(file)
        Return file
    End Function

    Private Shared Sub SetCondition5(ByVal main As redblue, ByVal min As String, ByVal max As String)
        main.CheckBox_select_5.Checked = True
        main.ComboBox_min_5.Text = min : main.ComboBox_max_5.Text = max
        main.CheckBox_blue5.Checked = True
        ' 全部出错 is set before condition 5's error box; the block-button test shows error boxes are
        ' enabled only under it.
        main.CheckBox_allerror.Checked = True : main.CheckBox_error5.Checked = True
    End Sub

    Private Shared Sub AssertCondition5(ByVal main As redblue, ByVal min As String, ByVal max As String)
        Assert.True(main.CheckBox_select_5.Checked And main.CheckBox_blue5.Checked And main.CheckBox_error5.Checked)
        Assert.Equal({min, max}, {main.ComboBox_min_5.Text, main.ComboBox_max_5.Text})
    End Sub

    <Fact>
    Public Sub SchemeRestoresThePositionPicksAndTheConditions()
        Dim main = OpenMain()
        Dim file = Fan("all")
        ' Tab index 1 is 位势选号. Numbers 07 and 09 go to front position 2 only.
        main.TabControl_xuanhao.SelectedIndex = 1
        Answer(InDialog(Of form_xuanhao)(Sub(f) Check(f.Panel_redball, "07", "09")))
        main.Button_redball_2.PerformClick()
        SetCondition5(main, "30", "33")
        Answer(FileName(file))
        main.保存投注方案ToolStripMenuItem.PerformClick()
        ' The window is closed between the save and the load, so the restored values come from the
        ' .fan file and not from the open window.
        main.Close()

        main = OpenMain()
        Answer(FileName(file))
        main.调出投注方案ToolStripMenuItem.PerformClick()
        Assert.Equal(1, main.TabControl_xuanhao.SelectedIndex)
        Assert.True(main.CheckBox_redball_2.Checked)
        Assert.Equal("07 09", main.TextBox_redball_2.Text)
        ' Position 1 was never set, and the load leaves it unchecked.
        Assert.False(main.CheckBox_redball_1.Checked)
        AssertCondition5(main, "30", "33")
        main.Close()
    End Sub

    <Fact>
    Public Sub BetAndFilterSettingsLoadApartAndTheConfigKeepsThemToTheNextStart()
        Dim main = OpenMain()
        Dim bet = Fan("bet"), filter = Fan("filter")
        Pick(main, "03 09 27 31 35", "02 11")
        main.TabControl2.SelectedIndex = 1
        main.RadioButton_lenghao_zhushui.Checked = True
        main.TextBox_linghao_zhushui.Text = "07 08:1-2"
        SetCondition5(main, "28", "32")
        Answer(FileName(bet))
        main.保存投注设置ToolStripMenuItem.PerformClick()
        Answer(FileName(filter))
        main.保存过滤设置ToolStripMenuItem.PerformClick()
        ' The text is cleared by hand and 新建 then empties the picks and conditions, so each load
        ' below starts from blank fields.
        main.TextBox_linghao_zhushui.Text = ""
        main.新建投注方案ToolStripMenuItem.PerformClick()
        Assert.DoesNotContain(main.Panel_redball.Controls.Cast(Of CheckBox), Function(cb) cb.Checked)
        Assert.False(main.CheckBox_select_5.Checked)

        Answer(FileName(filter))
        main.调出过滤设置ToolStripMenuItem.PerformClick()
        AssertCondition5(main, "28", "32")
        Assert.Equal("", main.TextBox_linghao_zhushui.Text)   ' the filter file holds no bet settings
        ' Condition 5 is unchecked so that the bet-file load can be seen to leave it off.
        main.CheckBox_select_5.Checked = False
        Answer(FileName(bet))
        main.调出投注设置ToolStripMenuItem.PerformClick()
        Assert.False(main.CheckBox_select_5.Checked)          ' the bet file holds no conditions
        Dim restored = Sub(w As redblue)
                           ' Five front and two back numbers give C(5,5) × C(2,2) = 1 ticket.
                           Assert.EndsWith("5个前区号码，2个后区号码，共1注", w.ToolStripStatusLabel_选号模式.Text)
                           Assert.True(w.RadioButton_lenghao_zhushui.Checked)
                           Assert.Equal("07 08:1-2", w.TextBox_linghao_zhushui.Text)
                       End Sub
        restored(main)
        ' Condition 5 is checked again before Close, so the configuration written at close holds
        ' it for the next start.
        main.CheckBox_select_5.Checked = True
        main.Close()                                          ' writes cofig.cfg

        ' This start keeps the configuration, so the bet settings and condition 5 come from the
        ' cofig.cfg just written.
        main = OpenMain(keepConfig:=True)
        restored(main)
        AssertCondition5(main, "28", "32")
        main.Close()
    End Sub
End Class
