' Job 6: paging through a 投注 result of three pages (100 lines a page).
Public Class PagingTest
    <Fact>
    Public Sub PagesThroughTheResult()
        Dim w = OpenMain()
        w.TabControl2.SelectedTab = w.TabControl2.TabPages.Cast(Of TabPage).Single(Function(p) p.Text = "全排")
        Pick(w, "01 02 03 04 05 06 07 08 09 10", "")
        Answer(Reply(DialogResult.OK))
        w.Button_touzhu.PerformClick()          ' C(10,5) = 252 tickets
        Assert.Equal("3页", w.Label_allpage.Text)
        Dim seen As New HashSet(Of String)
        ' The page box and the serial numbers of the first and last rows shown, noting the lines.
        Dim shown = Function()
                        Dim rows = w.DataGridView_touzhu.Rows.Cast(Of DataGridViewRow)().ToList()
                        seen.UnionWith(rows.Select(Function(r) CStr(r.Cells(1).Value)))
                        Return w.TextBox_gopage.Text & ":" & rows.First().Cells(0).Value & "-" & rows.Last().Cells(0).Value
                    End Function
        Dim enabled = Function() String.Join(" ", {w.Button_firstpage, w.Button_previouspage, w.Button_nextpage, w.Button_endpage}.Select(Function(b) b.Enabled))

        Assert.Equal("1:1-100", shown())
        Assert.Equal("False False True True", enabled())
        w.Button_nextpage.PerformClick()
        Assert.Equal("2:101-200", shown())
        Assert.Equal("True True True True", enabled())
        w.Button_endpage.PerformClick()
        Assert.Equal("3:201-252", shown())
        Assert.Equal("True True False False", enabled())
        Assert.Equal(252, seen.Count)
        w.Button_previouspage.PerformClick()
        Assert.Equal("2:101-200", shown())
        w.Button_firstpage.PerformClick()
        Assert.Equal("1:1-100", shown())
        ' 转到 goes to the page typed, kept within 1 to the last page; text that is no number goes to page 1.
        For Each go In {"3:3:201-252", "9:3:201-252", "0:1:1-100", "2:2:101-200", "x:1:1-100"}
            w.TextBox_gopage.Text = go.Split(":"c)(0)
            w.Button_gopage.PerformClick()
            Assert.Equal(go.Substring(go.IndexOf(":") + 1), shown())
        Next
        w.Close()
    End Sub
End Class
