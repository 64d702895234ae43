' Jobs 7–9: 过滤 with the condition panel, its block buttons, and a condition's chart.
Public Class FilterTest
    <Fact>
    Public Sub FilterKeepsTheTicketsAndBackPairsWithinTheConditions()
        Dim main = OpenMain()
        Sql("delete from skj; insert into skj(sqh, redballkj, blueballkj) values ('2009001', '10 12 14 16 18', '01 02'), ('2009002', '01 03 05 20 30', '04 09')")
        Dim before = Bet(main)
        Assert.Equal(21, before.Length)

        ' 2 ≤ odd numbers (back pair counted) ≤ 4, and 1 ≤ numbers repeated from the newest draw ≤ 2;
        ' 1 ≤ big numbers, which every ticket misses, is let pass as one error (全部出错 allows 0–1).
        main.清空过滤条件ToolStripMenuItem.PerformClick()
        main.CheckBox_select_1.Checked = True : main.ComboBox_min_1.Text = "2" : main.ComboBox_max_1.Text = "4" : main.CheckBox_blue1.Checked = True
        main.CheckBox_select_23.Checked = True : main.ComboBox_min_23.Text = "1" : main.ComboBox_max_23.Text = "2"
        main.CheckBox_allerror.Checked = True
        main.CheckBox_select_2.Checked = True : main.ComboBox_min_2.Text = "1" : main.CheckBox_error2.Checked = True

        ' Unregistered, 过滤 asks to register; answered No, the result stays as it was.
        redblue.reg_succ = 0
        Answer(Reply(DialogResult.No))
        main.Button_guolv.PerformClick()
        Assert.Contains("软件没有注册", Messages.Last())
        Assert.Equal(before, Lines(main))

        Guolv(main)

        Dim drawn = {"01", "03", "05", "20", "30"}
        Dim odd = Function(numbers As String) numbers.Split(" "c).Count(Function(x) CInt(x) Mod 2 = 1)
        Dim expected As New List(Of String)
        For Each line In before
            Dim front = line.Split("|"c)(0)
            Dim pairs = line.Split("|"c)(1).Split(","c).Where(Function(p) odd(front & " " & p) >= 2 And odd(front & " " & p) <= 4).ToList()
            Dim repeats = front.Split(" "c).Count(Function(x) drawn.Contains(x))
            If pairs.Count > 0 And repeats >= 1 And repeats <= 2 Then expected.Add(front & "|" & String.Join(",", pairs))
        Next
        Assert.Equal(15, expected.Count)
        Assert.Equal(expected.ToArray(), Lines(main))
        Assert.Equal(expected.Sum(Function(l) l.Split(","c).Length) & "注", main.Label_allzhushuo.Text)
        main.Close()
    End Sub

    ''' <summary>全排 of seven front numbers with three back numbers: 21 tickets, each with the pairs 03 08, 03 11, 08 11.</summary>
    Private Function Bet(ByVal main As redblue) As String()
        main.TabControl2.SelectedTab = main.TabPage6
        Pick(main, "01 02 03 04 05 06 07", "03 08 11")
        Answer(Reply(DialogResult.OK))
        main.Button_touzhu.PerformClick()
        Return Lines(main)
    End Function

    ''' <summary>Presses 过滤 behind the registration check and waits for its worker to end.</summary>
    Private Sub Guolv(ByVal main As redblue)
        redblue.reg_succ = 1    ' the test begins behind the registration check
        main.Button_guolv.PerformClick()
        Dim until = Now.AddSeconds(30)
        While Application.OpenForms.OfType(Of progress)().Any() And Now < until
            Application.DoEvents() : Threading.Thread.Sleep(10)
        End While
    End Sub

    <Fact>
    Public Sub ErrorMinimumDropsTheBackPairsWithTooFewErrorsWhateverTheLastCondition()
        Dim main = OpenMain()
        Sql("delete from skj; insert into skj(sqh, redballkj, blueballkj) values ('2009001', '10 12 14 16 18', '01 02')")
        Dim before = Bet(main)

        ' 全部出错 with 1 ≤ errors ≤ 2; 30 ≤ 和值 (back pair counted) ≤ 38 may err; the last chosen
        ' condition, 0 ≤ 新码个数 ≤ 5, may not and never fails. A pair whose sum is within 30–38 has no
        ' error, below the minimum, and goes.
        main.清空过滤条件ToolStripMenuItem.PerformClick()
        main.CheckBox_allerror.Checked = True
        main.ComboBox_error_min.Text = "1" : main.ComboBox_error_max.Text = "2"
        main.CheckBox_select_3.Checked = True : main.ComboBox_min_3.Text = "30" : main.ComboBox_max_3.Text = "38"
        main.CheckBox_blue3.Checked = True : main.CheckBox_error3.Checked = True
        main.CheckBox_select_22.Checked = True : main.ComboBox_min_22.Text = "0" : main.ComboBox_max_22.Text = "5"
        Guolv(main)

        Dim expected As New List(Of String)
        For Each line In before
            Dim front = line.Split("|"c)(0)
            Dim sum = Function(p As String) (front & " " & p).Split(" "c).Sum(Function(x) CInt(x))
            Dim pairs = line.Split("|"c)(1).Split(","c).Where(Function(p) sum(p) < 30 Or sum(p) > 38).ToList()
            If pairs.Count > 0 Then expected.Add(front & "|" & String.Join(",", pairs))
        Next
        Assert.Equal(expected.ToArray(), Lines(main))
        main.Close()
    End Sub

    <Fact>
    Public Sub BlockButtonsToggleTheirFifteenConditions()
        Dim main = OpenMain()
        Dim c = Function(name As String, i As Integer) main.s_c.findcontrol(name & i, main.TabControl3)
        Dim checkedOf = Function(name As String) Enumerable.Range(1, 30).Where(Function(i) CType(c(name, i), CheckBox).Checked).ToArray()
        Dim enabledOf = Function(name As String) Enumerable.Range(1, 30).Where(Function(i) c(name, i).Enabled).ToArray()
        Dim first = Enumerable.Range(1, 15).ToArray()
        Dim withBack = {1, 3, 4, 6, 7, 8, 9, 15}    ' the block's conditions that can count the back numbers
        Assert.Equal({1}, checkedOf("CheckBox_select_"))

        main.Button_cga_select.PerformClick()
        Assert.Equal(first, checkedOf("CheckBox_select_"))
        Assert.Equal(first, enabledOf("ComboBox_min_"))
        Assert.Equal(withBack, enabledOf("CheckBox_blue"))
        main.Button_cga_blueball.PerformClick()
        Assert.Equal(withBack, checkedOf("CheckBox_blue"))
        main.Button_cga_blueball.PerformClick()
        Assert.Empty(checkedOf("CheckBox_blue"))

        ' 全部出错 opens the error boxes of the chosen conditions and the error range.
        Assert.Empty(enabledOf("CheckBox_error"))
        main.CheckBox_allerror.Checked = True
        Assert.Equal(first, enabledOf("CheckBox_error"))
        Assert.True(main.ComboBox_error_min.Enabled And main.ComboBox_error_max.Enabled)
        main.Button_cga_error.PerformClick()
        Assert.Equal(first, checkedOf("CheckBox_error"))
        main.Button_cga_error.PerformClick()
        Assert.Empty(checkedOf("CheckBox_error"))

        ' Pressed again with its block all chosen, 选择 clears it; the other block has its own button.
        main.Button_cga_select.PerformClick()
        main.TabControl3.SelectedTab = main.TabPage8    ' 常规B
        main.Button_cgb_select.PerformClick()
        Assert.Equal(Enumerable.Range(16, 15).ToArray(), checkedOf("CheckBox_select_"))
        Assert.Equal(Enumerable.Range(16, 15).ToArray(), enabledOf("ComboBox_max_"))
        main.清空过滤条件ToolStripMenuItem.PerformClick()
        Assert.Empty(checkedOf("CheckBox_select_"))
        Assert.Empty(enabledOf("ComboBox_min_"))
        main.Close()
    End Sub

    <Fact>
    Public Sub ChartShowsAConditionOverThe21NewestDrawsAndWritesTheRangeBack()
        Dim main = OpenMain()
        Sql("delete from skj")
        For k = 1 To 25
            Dim red = Enumerable.Range(0, 5).Select(Function(j) (k * 3 + j * 7) Mod 35 + 1).OrderBy(Function(x) x).Select(Function(x) x.ToString("00"))
            Sql(String.Format("insert into skj(sqh, redballkj, blueballkj) values ('{0}', '{1}', '{2:00} {3:00}')", 2009000 + k, String.Join(" ", red), k Mod 6 + 1, k Mod 6 + 7))
        Next
        main.CheckBox_select_3.Checked = True : main.CheckBox_blue3.Checked = True    ' 号码和值, back numbers counted
        Answer(InDialog(Of tubiao_K)(
            Sub(f)
                Dim sums = (From r As DataGridViewRow In f.DataGridView.Rows Select CInt(r.Cells(3).Value)).ToList()
                Assert.Equal("2009005", f.DataGridView.Rows(0).Cells(0).Value)
                Assert.Equal(21, sums.Count)
                For Each r As DataGridViewRow In f.DataGridView.Rows
                    Assert.Equal((CStr(r.Cells(1).Value) & " " & CStr(r.Cells(2).Value)).Split(" "c).Sum(Function(x) CInt(x)), CInt(r.Cells(3).Value))
                Next
                Assert.Contains("最大值为：" & sums.Max() & Environment.NewLine & "最小值为：" & sums.Min(), f.TextBox_tiaojian_say.Text)
                f.ComboBox_min_n.Text = "60" : f.ComboBox_max_n.Text = "110"
                f.Button_set.PerformClick()
            End Sub))
        Click(main.tiaojianname_3)
        Assert.Equal({"60", "110"}, {main.ComboBox_min_3.Text, main.ComboBox_max_3.Text})
        ' 关闭 leaves the range as it was.
        Answer(InDialog(Of tubiao_K)(
            Sub(f)
                f.ComboBox_min_n.Text = "70"
                f.Button_close.PerformClick()
            End Sub))
        Click(main.tiaojianname_3)
        Assert.Equal({"60", "110"}, {main.ComboBox_min_3.Text, main.ComboBox_max_3.Text})
        main.Close()
    End Sub

    <Fact>
    Public Sub ChartOfMissesCountsEveryFrontAndBackNumber()
        Dim main = OpenMain()
        Sql("delete from skj")
        For k = 1 To 21
            Dim red = If(k = 1, "31 32 33 34 35", If(k = 21, "06 07 08 09 35", "01 02 03 04 05"))
            Sql(String.Format("insert into skj(sqh, redballkj, blueballkj) values ('{0}', '{1}', '01 02')", 2009000 + k, red))
        Next
        main.CheckBox_blue17.Checked = True    ' 遗漏总值, back numbers counted
        Dim values, refreshed As List(Of Double)
        Dim shown = Function(f As tubiao_K) (From r As DataGridViewRow In f.DataGridView.Rows Select CDbl(r.Cells(3).Value)).ToList()
        Answer(InDialog(Of tubiao_K)(
            Sub(f)
                values = shown(f)
                f.Button_fresh.PerformClick()    ' 刷新 over the same range gives the same values
                refreshed = shown(f)
            End Sub, DialogResult.Cancel))
        main.TabControl3.SelectedIndex = 1
        Click(main.tiaojianname_17)
        ' First draw: five front and two back numbers, each one draw since the start; last draw:
        ' 06-09 never drawn (21 each), 35 twenty draws ago, the back pair the draw before.
        Assert.Equal({7.0, 106.0}, {values.First(), values.Last()})
        Assert.Equal(values, refreshed)
        main.Close()
    End Sub
End Class
