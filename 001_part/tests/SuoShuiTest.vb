''' <summary>
''' Checks the tickets that 缩水 gives for nine or thirteen picks. Touzhu sets up the main window w as
''' a user would: it selects the tabs, makes the picks, chooses 标准 or 复式 with its option and adds
''' any 胆码 through the dialog, then clicks 投注 and answers the closing message. Dispose closes w. The
''' theory reads z and b from the option's second and fourth characters, so 中5保4 gives z = 5 and b =
''' 4. It checks that each ticket holds k distinct numbers from the picks and 胆码, including every
''' 胆码. It then walks all 2^9 = 512 subsets of the picks: wherever a subset plus the 胆码 makes z
''' numbers, some ticket must share at least b of them.
''' </summary>
Public Class SuoShuiTest
    Implements IDisposable
    Private w As redblue = OpenMain()

    Public Sub Dispose() Implements IDisposable.Dispose
        w.Close()
    End Sub

    ' The 缩水 tab set as a user sets it: the picks toggled, 标准 or 复式 chosen with its option,
    ' 胆码 picked through 加胆's window.
    Private Sub Touzhu(picks As String(), fushi As String, zhongbao As String, dans As String())
        w.TabControl_xuanhao.SelectedIndex = 0
        w.TabControl2.SelectedIndex = 0
        Pick(w, String.Join(" ", picks), "")
        w.RadioButton_fushi_suoshui.Checked = fushi <> ""
        w.RadioButton_base_suoshui.Checked = fushi = ""
        If fushi <> "" Then w.ComboBox_fushi.Text = fushi
        CType(If(fushi = "", w.ComboBox_base_suoshui, w.ComboBox_fushi_suoshui), ComboBox).Text = zhongbao
        w.CheckBox_add_danma.Checked = dans.Length > 0
        If dans.Length > 0 Then
            Answer(InDialog(Of form_xuanhao)(Sub(f) Check(f.Panel_redball, dans)))
            w.Button_add_danma.PerformClick()
        End If
        Answer(Reply(DialogResult.OK))
        w.Button_touzhu.PerformClick()
    End Sub

    <Theory>
    <InlineData("", "中4保4", "", 5, 1)>
    <InlineData("", "中5保4", "08", 5, 1)>
    <InlineData("复式七", "中5保5", "", 7, 21)>
    Public Sub TicketsKeepTheOptionsPromiseOnThePicks(fushi As String, zhongbao As String, dan As String, k As Integer, bets As Integer)
        Dim picks = {"03", "07", "11", "15", "19", "23", "27", "31", "35"}
        Dim dans = dan.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Touzhu(picks, fushi, zhongbao, dans)
        Dim tickets = Lines(w).Select(Function(t) t.Split(" "c)).ToList()
        Dim z = CInt(zhongbao.Substring(1, 1)), b = CInt(zhongbao.Substring(3, 1))
        Assert.NotEmpty(tickets)
        Assert.Equal(tickets.Count * bets & "注", w.Label_allzhushuo.Text)
        Assert.StartsWith("处理后共：" & w.Label_allzhushuo.Text, Messages.Single())
        For Each t In tickets
            Assert.Equal(k, t.Distinct().Count())
            Assert.True(t.All(Function(x) picks.Contains(x) Or dans.Contains(x)) And dans.All(Function(x) t.Contains(x)))
        Next
        ' Whenever z numbers drawn are the 胆码 and z − d of the picks, some ticket holds b of them.
        For mask = 0 To (1 << picks.Length) - 1
            Dim m = mask
            Dim drawn = picks.Where(Function(x, i) (m >> i And 1) = 1).Concat(dans).ToList()
            If drawn.Count = z Then Assert.Contains(tickets, Function(t) t.Count(Function(x) drawn.Contains(x)) >= b)
        Next
    End Sub

    <Fact>
    Public Sub MoreThanTwelvePicksHaveNoTable()
        Touzhu({"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13"}, "", "中4保4", {})
        Assert.Equal({"对不起，该组合无法进行缩水或缩水库文件丢失"}, Messages)
        Assert.Equal(0, w.DataGridView_touzhu.Rows.Count)
    End Sub
End Class
