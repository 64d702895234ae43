' Jobs 5c–5i: 投注 in the 注水, 胆拖, 全排 and 位势选号 modes on a small pick, each mode's rule set through its own
' window, and the input checks of Button_touzhu_Click.
Public Class TouZhuTest
    Implements IDisposable
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets a fresh window with settings
    ''' deleted by OpenMain.
    ''' </summary>
    Private ReadOnly w As redblue = OpenMain()
    Private Shared ReadOnly Seven As String() = {"03", "07", "13", "18", "23", "29", "33"}

    Public Sub Dispose() Implements IDisposable.Dispose
        w.Close()
    End Sub

    ' Picks the numbers on 标准选号 and chooses the mode's tab and option, as a user does.
    Private Sub PickFor(ByVal tab As String, ByVal opt As RadioButton, ByVal picks As String(), Optional ByVal backs As String() = Nothing)
        ' Single finds the tab by its shown text and throws when no tab, or more than one, has
        ' that text.
        w.TabControl2.SelectedTab = w.TabControl2.TabPages.Cast(Of TabPage).Single(Function(p) p.Text = tab)
        ' Nothing is passed for 全排, which has no option to choose.
        If opt IsNot Nothing Then opt.Checked = True
        ' Nothing becomes an empty string, which matches no numbered button, so no back number
        ' stays picked.
        Pick(w, String.Join(" ", picks), If(backs Is Nothing, "", String.Join(" ", backs)))
    End Sub

    ' Checks the given numbers in a dialog's number panel.
    ' Clicks 投注, answers its closing message and returns the lines of the first page, sorted.
    Private Function Touzhu() As String()
        ' 投注 shows a modal message that would block PerformClick, so its answer must be queued
        ' before the click.
        Answer(Reply(DialogResult.OK))
        w.Button_touzhu.PerformClick()
        ' Messages collects every Reply since OpenMain. Single therefore holds only when this is
        ' the test's one answered message box, and it fails if an input check spoke as well.
        Assert.StartsWith("处理后共：" & w.Label_allzhushuo.Text, Messages.Single())
        ' The lines are sorted so they compare directly with Fives, which also returns them
        ' ordered.
        Return Lines(w).OrderBy(Function(t) t).ToArray()
    End Function

    ' Every five of the numbers (given ascending) that keep the rule, as a ticket line.
    Private Shared Function Fives(ByVal nums As IEnumerable(Of String), ByVal rule As Func(Of String(), Boolean)) As String()
        ' Starts from one empty combination. Each of the five rounds extends every combination by
        ' each later number, so every five-number set is built once, in ascending order.
        Dim sets As IEnumerable(Of String()) = {New String() {}}
        For k = 1 To 5
            ' n > t.Last() compares strings, which follows numeric order only because every number
            ' is two zero-padded digits.
            sets = sets.SelectMany(Function(t) nums.Where(Function(n) t.Length = 0 OrElse n > t.Last()).Select(Function(n) t.Concat({n}).ToArray()))
        Next
        Return (From t In sets Where rule(t) Let s = String.Join(" ", t) Order By s Select s).ToArray()
    End Function

    <Fact>
    Public Sub BiaoZhunZhuShuiKeepsTicketsWithinTheRangeOfPicks()
        Dim picks = Seven.Take(6).ToArray()
        PickFor("注水", w.RadioButton_biaozhun_zhushui, picks)
        w.ComboBox_biaozhun_min.Text = "4"
        w.ComboBox_biaozhun_max.Text = "5"
        Dim page = Touzhu()
        ' Of all five-of-35 tickets, those holding 4 or 5 of the 6 picks: C(6,4)·29 + C(6,5).
        Assert.Equal("441注", w.Label_allzhushuo.Text)
        ' The grid holds the first 100 of the 441 tickets, so the checks below cover only those.
        Assert.Equal(100, page.Length)
        For Each t In page
            Dim n = t.Split(" "c)
            ' This one assert demands both ascending order and no repeated number.
            Assert.Equal(n.OrderBy(Function(x) x).Distinct(), n)
            Assert.Equal(5, n.Length)
            Assert.InRange(n.Count(Function(x) picks.Contains(x)), 4, 5)
        Next
    End Sub

    <Fact>
    Public Sub LengHaoZhuShuiAddsTheColdNumbersWithinTheirRange()
        Dim picks = Seven.Take(5).ToArray(), cold = {"20", "30"}
        PickFor("注水", w.RadioButton_lenghao_zhushui, picks)
        Answer(InDialog(Of Form_LengZhuShui)(Sub(f)
                                                Assert.False(f.Panel_redball.Controls("r03").Enabled)   ' a pick is no cold number
                                                Check(f.Panel_redball, cold)
                                                ' Min and max 1 require exactly one of the two cold
                                                ' numbers per ticket: C(5,4)·2 = 10.
                                                f.ComboBox_lengCountMin.Text = "1"
                                                f.ComboBox_lengCountMax.Text = "1"
                                                f.Button3.PerformClick()
                                            End Sub))
        w.Button_lenghaozhushui.PerformClick()
        ' The window writes each cold number followed by a space, then the colon and range.
        Assert.Equal("20 30 :1-1", w.TextBox_linghao_zhushui.Text)
        Assert.Equal(Fives(picks.Concat(cold), Function(t) t.Count(Function(x) cold.Contains(x)) = 1), Touzhu())
    End Sub

    <Fact>
    Public Sub LengHaoRuleWithNumbersRunTogetherOrWithoutRange()
        Dim picks = Seven.Take(5).ToArray()
        PickFor("注水", w.RadioButton_lenghao_zhushui, picks)
        ' Numbers run together: 12 and 25 are the cold numbers, not the 22 between them.
        w.TextBox_linghao_zhushui.Text = "1225:1-1"
        ' The window opens on the text already in the box and is confirmed unchanged, so only its
        ' rewriting of 1225 is tested.
        Answer(InDialog(Of Form_LengZhuShui)(Sub(f) f.Button3.PerformClick()))
        w.Button_lenghaozhushui.PerformClick()
        Assert.Equal("12 25 :1-1", w.TextBox_linghao_zhushui.Text)
        ' With a count box emptied, the window gives the range 0-0.
        Answer(InDialog(Of Form_LengZhuShui)(Sub(f)
                                                f.ComboBox_lengCountMax.Text = ""
                                                f.Button3.PerformClick()
                                            End Sub))
        w.Button_lenghaozhushui.PerformClick()
        Assert.Equal("12 25 :0-0", w.TextBox_linghao_zhushui.Text)
        ' Cold numbers without a range add none.
        w.TextBox_linghao_zhushui.Text = "12 25"
        ' With no range, the cold numbers add nothing, so the only ticket is the five picks
        ' themselves.
        Assert.Equal(Fives(picks, Function(t) True), Touzhu())
    End Sub

    <Fact>
    Public Sub PuTongDanTuoPutTheDanInEveryTicket()
        PickFor("胆拖", w.RadioButton_putong_dantuo, Seven)
        Answer(InDialog(Of Form_PuTongDanTuo)(Sub(f)
                                                 Check(f.Panel_redball, "07", "23")
                                                 f.Button1.PerformClick()
                                             End Sub))
        w.Button_putong_dantuo.PerformClick()
        ' Trim is needed because the box may hold spaces around the numbers.
        Assert.Equal("07 23", w.TextBox_putong_dantuo.Text.Trim())
        ' Both 胆 in every ticket leaves three of the other five: C(5,3) = 10.
        Assert.Equal(Fives(Seven, Function(t) t.Contains("07") And t.Contains("23")), Touzhu())
    End Sub

    <Fact>
    Public Sub FenZuDieJiaKeepsTicketsThatMeetAnyGroup()
        Dim g1 = {"03", "07", "13"}, g2 = {"29", "33"}
        PickFor("胆拖", w.RadioButton_fenzhu_diejia, Seven)
        Answer(InDialog(Of Form_FenZuDieHaoTouZhu)(Sub(f)
                                                      ' The list is cleared so that the rule holds only
                                                      ' the two groups added below.
                                                      f.ListBox1.Items.Clear()
                                                      Check(f.Panel_redball, g1)
                                                      f.ComboBox_min.Text = "3"
                                                      f.ComboBox_max.Text = "3"
                                                      f.Button_add.PerformClick()
                                                      Check(f.Panel_redball, g2)
                                                      f.ComboBox_min.Text = "2"
                                                      f.ComboBox_max.Text = "2"
                                                      f.Button_add.PerformClick()
                                                  End Sub))
        w.Button_fengzhu_diejia.PerformClick()
        ' Each group is written as numbers:min-max, and groups are joined by semicolons.
        Assert.Equal("03 07 13:3-3;29 33:2-2", w.TextBox_fengzhu_diejia.Text)
        ' Or keeps a ticket that meets either group. Six tickets hold 03 07 13 and ten hold 29 33;
        ' one holds both, so 15 tickets remain.
        Assert.Equal(Fives(Seven, Function(t) t.Count(Function(x) g1.Contains(x)) = 3 Or t.Count(Function(x) g2.Contains(x)) = 2), Touzhu())
    End Sub

    <Fact>
    Public Sub WeiHaoDieJiaKeepsEveryTailRuleAtOnce()
        PickFor("胆拖", w.RadioButton_weihao_diejia, Seven)
        Answer(InDialog(Of Form_WeiHaoDieJia)(Sub(f)
                                                 f.ListBox1.Items.Clear()
                                                 For Each rule In {"3:2-3", "89:0-1"}
                                                     ' AllClear runs between rules so that tails checked
                                                     ' for the first rule don't carry into the second.
                                                     f.Button_AllClear.PerformClick()
                                                     ' Each digit before the colon is an item index, so
                                                     ' 89 checks items 8 and 9.
                                                     For Each d In rule.Split(":"c)(0)
                                                         f.CheckedListBox1.SetItemChecked(Val(d), True)
                                                     Next
                                                     ' The min and max are the single digits either side
                                                     ' of the dash: 3:2-3 gives 2 and 3.
                                                     f.ComboBox_min.Text = rule(rule.Length - 3)
                                                     f.ComboBox_max.Text = rule(rule.Length - 1)
                                                     f.Button_add.PerformClick()
                                                 Next
                                             End Sub))
        w.Button_weihao_diejia.PerformClick()
        Assert.Equal("3:2-3;89:0-1", w.TextBox_weihao_diejia.Text)
        ' Counts the numbers whose second digit is one of d. Of Seven, 03 13 23 33 end in 3 and 18
        ' 29 end in 8 or 9.
        Dim tails = Function(t As String(), d As String) t.Count(Function(x) d.Contains(x(1)))
        ' A ticket drops two of the seven. It must drop one tail-3 number and one of 18 or 29,
        ' which gives 4·2 = 8 tickets.
        Assert.Equal(Fives(Seven, Function(t) tails(t, "3") >= 2 And tails(t, "3") <= 3 And tails(t, "89") <= 1), Touzhu())
    End Sub

    <Fact>
    Public Sub QuanPaiGivesEveryFiveOfThePicksWithTheBackPairs()
        PickFor("全排", Nothing, Seven, {"01", "05", "12"})
        Dim page = Touzhu()
        ' Every ticket carries all C(3,2) = 3 back pairs on one line after the bar.
        Assert.Equal(Fives(Seven, Function(t) True).Select(Function(t) t & "|01 05,01 12,05 12"), page)
        Assert.Equal("63注", w.Label_allzhushuo.Text)   ' 21 tickets × 3 back pairs
    End Sub

    <Fact>
    Public Sub WeiShiXuanHaoKeepsEachPositionsNumbers()
        w.TabControl_xuanhao.SelectedIndex = 1
        ' The four red buttons fix the numbers of positions one to four, and the blue button sets
        ' the back numbers.
        For Each p In {New With {.b = w.Button_redball_1, .n = {"01", "02"}}, New With {.b = w.Button_redball_2, .n = {"03"}},
                       New With {.b = w.Button_redball_3, .n = {"10"}}, New With {.b = w.Button_redball_4, .n = {"20", "21"}},
                       New With {.b = w.Button_blueball_1, .n = {"04", "09"}}}
            Dim nums = p.n
            Answer(InDialog(Of form_xuanhao)(Sub(f) Check(f.Panel_redball, nums)))
            p.b.PerformClick()
        Next
        Dim all = Enumerable.Range(1, 35).Select(Function(i) i.ToString("00"))
        ' The fifth position is free above t(3): 15 numbers after 20 and 14 after 21, so 2·(15+14)
        ' = 58 tickets.
        Dim expected = Fives(all, Function(t) {"01", "02"}.Contains(t(0)) And t(1) = "03" And t(2) = "10" And {"20", "21"}.Contains(t(3)))
        Assert.Equal(expected.Select(Function(t) t & "|04 09"), Touzhu())
        Assert.Equal(58, expected.Length)
    End Sub

    <Theory>
    <InlineData("全排", "", 4, 0, "前区号码个数不能少于5个！！")>
    <InlineData("全排", "", 5, 1, "后区号码个数不能为1个！！")>
    <InlineData("注水", "RadioButton_lenghao_zhushui", 5, 0, "冷号注水不能为空！！")>
    <InlineData("胆拖", "RadioButton_putong_dantuo", 5, 0, "普通胆码不能为空！！")>
    <InlineData("胆拖", "RadioButton_fenzhu_diejia", 5, 0, "分组叠加不能为空！！")>
    <InlineData("胆拖", "RadioButton_weihao_diejia", 5, 0, "尾号叠加不能为空！！")>
    Public Sub TouZhuRefusesIncompleteInput(ByVal tab As String, ByVal opt As String, ByVal fronts As Integer, ByVal backs As Integer, ByVal message As String)
        ' Find searches the whole window by control name. fronts and backs take that many numbers
        ' from Seven and from {"01"}.
        PickFor(tab, If(opt = "", Nothing, w.Controls.Find(opt, True).Single()), Seven.Take(fronts).ToArray(), {"01"}.Take(backs).ToArray())
        Answer(Reply(DialogResult.OK))
        w.Button_touzhu.PerformClick()
        ' The check's message must be the only one, and no ticket may reach the grid.
        Assert.Equal({message}, Messages)
        Assert.Equal(0, w.DataGridView_touzhu.Rows.Count)
    End Sub
End Class
