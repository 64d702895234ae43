Imports System.Linq
Imports System.Reflection
Imports 大乐透中奖王

Public Class SuoShuiTest
    Implements IDisposable
    Private said As New List(Of String)
    Private w As New redblue

    Public Sub Dispose() Implements IDisposable.Dispose
        w.Close()
    End Sub

    ' The main window as Module_soft.Main builds it, with Load run and the 缩水 tab set as a user sets it:
    ' the picks toggled, 标准 or 复式 chosen with its option, 胆码 picked through 加胆's window.
    Private Sub Touzhu(picks As String(), fushi As String, zhongbao As String, dans As String())
        w.Show()
        Dim answer As New Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If TypeOf f Is form_xuanhao Then
                                            For Each cb As CheckBox In CType(f, form_xuanhao).Panel_redball.Controls
                                                cb.Checked = dans.Contains(cb.Text)
                                            Next
                                            f.DialogResult = DialogResult.OK
                                        ElseIf f.GetType.Name = "MessageBoxForm" Then
                                            said.Add(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                            f.DialogResult = DialogResult.OK
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        answer.Start()
        w.TabControl_xuanhao.SelectedIndex = 0
        w.TabControl2.SelectedIndex = 0
        For Each cb As CheckBox In w.Panel_redball.Controls
            cb.Checked = picks.Contains(cb.Text)
        Next
        For Each cb As CheckBox In w.Panel_blueball.Controls
            cb.Checked = False
        Next
        w.RadioButton_fushi_suoshui.Checked = fushi <> ""
        w.RadioButton_base_suoshui.Checked = fushi = ""
        If fushi <> "" Then w.ComboBox_fushi.Text = fushi
        CType(If(fushi = "", w.ComboBox_base_suoshui, w.ComboBox_fushi_suoshui), ComboBox).Text = zhongbao
        w.CheckBox_add_danma.Checked = dans.Length > 0
        If dans.Length > 0 Then w.Button_add_danma.PerformClick()
        w.Button_touzhu.PerformClick()
        answer.Dispose()
    End Sub

    <Theory>
    <InlineData("", "中4保4", "", 5, 1)>
    <InlineData("", "中5保4", "08", 5, 1)>
    <InlineData("复式七", "中5保5", "", 7, 21)>
    Public Sub TicketsKeepTheOptionsPromiseOnThePicks(fushi As String, zhongbao As String, dan As String, k As Integer, bets As Integer)
        Dim picks = {"03", "07", "11", "15", "19", "23", "27", "31", "35"}
        Dim dans = dan.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Touzhu(picks, fushi, zhongbao, dans)
        Dim tickets = (From r As DataGridViewRow In w.DataGridView_touzhu.Rows Select CStr(r.Cells(1).Value).Split(" "c)).ToList()
        Dim z = CInt(zhongbao.Substring(1, 1)), b = CInt(zhongbao.Substring(3, 1))
        Assert.NotEmpty(tickets)
        Assert.Equal(tickets.Count * bets & "注", w.Label_allzhushuo.Text)
        Assert.StartsWith("处理后共：" & w.Label_allzhushuo.Text, said.Single())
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
        Assert.Equal({"对不起，该组合无法进行缩水或缩水库文件丢失"}, said)
        Assert.Equal(0, w.DataGridView_touzhu.Rows.Count)
    End Sub
End Class
