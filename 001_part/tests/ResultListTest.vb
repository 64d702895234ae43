Imports System.Reflection

' The result list (job 10): its menu items on the tickets of a 全排 投注.
Public Class ResultListTest
    ' 全排 of 6 front numbers with 3 back numbers: 6 lines, each with the 3 back pairs, 18 tickets.
    Private Shared Function Bet() As redblue
        Dim main = OpenMain()
        Pick(main, "01 02 03 04 05 06", "01 02 03")
        ' Tab index 3 is the 全排 bet. Six front numbers give C(6,5) = 6 lines, and three back
        ' numbers give C(3,2) = 3 pairs, so there are 6 × 3 = 18 tickets.
        main.TabControl2.SelectedIndex = 3
        Answer(Reply(DialogResult.OK))
        main.Button_touzhu.PerformClick()
        Assert.Equal("18注", main.Label_allzhushuo.Text)
        Return main
    End Function

    <Fact>
    Public Sub SplitEditCopyAndDeleteTickets()
        Dim main = Bet()
        Dim grid = main.DataGridView_touzhu
        ' Splitting turns each line into one row per ticket. The rows are grouped by front
        ' combination, then by back pair.
        main.分解复式ToolStripMenuItem.PerformClick()
        Assert.Equal(18, grid.Rows.Count)
        Assert.Equal({"01 02 03 04 05|01 02", "01 02 03 04 06|01 02"}, Lines(main).Take(2))
        ' Double-click the first ticket; in Form_Edit_JieGuo 05 becomes 09 and back number 03 is added.
        Answer(InDialog(Of Form_Edit_JieGuo)(Sub(f)
                                                 ' The check boxes are found by control name, so r05
                                                 ' is front number 05 and b03 is back number 03.
                                                 CType(f.Panel_redball.Controls("r05"), CheckBox).Checked = False
                                                 CType(f.Panel_redball.Controls("r09"), CheckBox).Checked = True
                                                 CType(f.Panel_blueball.Controls("b03"), CheckBox).Checked = True
                                                 f.Button1.PerformClick()
                                             End Sub))
        ' OnCellMouseDoubleClick is protected, so reflection raises a left double-click on column
        ' 1 of row 0.
        GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid,
            {New DataGridViewCellMouseEventArgs(1, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))})
        ' With back numbers 01, 02 and 03 the edited ticket becomes three pairs, so the total goes
        ' from 18 − 1 + 3 to 20.
        Assert.Equal("01 02 03 04 09|01 02,01 03,02 03", grid.Rows(0).Cells(1).Value)
        Assert.Equal("20注", main.Label_allzhushuo.Text)
        grid.ClearSelection()
        grid.Rows(0).Selected = True : grid.Rows(1).Selected = True
        main.复制选中注ToolStripMenuItem.PerformClick()
        ' The clipboard text may list the rows in another order and with either line ending. It is
        ' split on both endings and sorted before the compare.
        Assert.Equal({"01 02 03 04 06|01 02", "01 02 03 04 09|01 02,01 03,02 03"}, Clipboard.GetText().Split({vbCrLf, vbLf}, StringSplitOptions.None).OrderBy(Function(s) s))
        main.删除选中注ToolStripMenuItem.PerformClick()
        Assert.Equal("16注", main.Label_allzhushuo.Text)   ' 20 less 3 and 1
        Assert.Equal(16, grid.Rows.Count)
        main.Close()
    End Sub

    <Fact>
    Public Sub SplitWithOneBackPairGivesEveryFiveOfALongLine()
        ' The 5+2 form of fuzhitodanshi, its back numbers given as one pair.
        Dim lines = New fushitodanshi().fuzhitodanshi(New ArrayList From {"01 02 03 04 05 06 07"}, True, New ArrayList From {"03", "07"}, True, 0)
        ' Each of the 21 five-number combinations gets the same pair, 03 07. The first and last
        ' combinations in ascending order are checked.
        Assert.Equal(21, lines.Count)   ' C(7,5)
        Assert.Contains("01 02 03 04 05|03 07", lines.Cast(Of String))
        Assert.Contains("03 04 05 06 07|03 07", lines.Cast(Of String))
    End Sub

    <Fact>
    Public Sub DistributionRandomPickAndDeleteAll()
        Dim main = Bet()
        Dim text = ""
        Answer(InDialog(Of Form_HaoMaFenBuTongJi)(Sub(f) text = f.TextBox1.Text))
        main.号码分布统计ToolStripMenuItem.PerformClick()
        ' Six lines of five front numbers make 30 front places, so 06 shows at 5/30. Eighteen
        ' tickets of two back numbers make 36 back places, so 03 shows at 12/36.
        Assert.Contains(String.Format("  {0}   出现{1,10:G}次，出现率{2,2:F}%", "06", 5, 500 / 30), text)   ' in 5 of the 6 lines
        Assert.Contains(String.Format("  {0}   出现{1,10:G}次，出现率{2,2:F}%", "03", 12, 1200 / 36), text)  ' in 2 of each line's 3 pairs
        ' The random-pick window is found as any form with exactly one text box. Typing 5 asks for
        ' five tickets, counted below as back pairs across the lines.
        Answer(InDialog(Of Form)(Sub(f) f.Controls.OfType(Of TextBox)().Single().Text = "5"))
        main.机选号码ToolStripMenuItem.PerformClick()
        Assert.Equal("5注", main.Label_allzhushuo.Text)
        Assert.Equal(5, Lines(main).Sum(Function(l) l.Split("|"c)(1).Split(","c).Length))
        main.全部删除ToolStripMenuItem.PerformClick()
        Assert.Equal(0, main.DataGridView_touzhu.Rows.Count)
        Assert.Equal("0注", main.Label_allzhushuo.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub SavedResultsLoadBack()
        Dim main = Bet()
        Dim file = IO.Path.Combine(Application.StartupPath, "tickets.txt")
        ' File.Delete does nothing when the file is absent. Deleting first means the lines read
        ' back come from this save only.
        IO.File.Delete(file)
        Answer(FileName(file))
        main.保存投注结果ToolStripMenuItem.PerformClick()
        Dim saved = IO.File.ReadAllLines(file)
        ' The file holds one row per grid line, six in all, not one per ticket.
        Assert.Equal(6, saved.Length)
        main.全部删除ToolStripMenuItem.PerformClick()
        Answer(FileName(file))
        main.调出投注结果ToolStripMenuItem.PerformClick()
        Assert.Equal(saved, Lines(main))
        Assert.Equal("18注", main.Label_allzhushuo.Text)
        ' A line without five front numbers is neither kept nor counted.
        IO.File.AppendAllLines(file, {"21 22 23|01 02"})
        Answer(FileName(file))
        main.调出投注结果ToolStripMenuItem.PerformClick()
        Assert.Equal(saved, Lines(main))
        Assert.Equal("18注", main.Label_allzhushuo.Text)
        main.Close()
    End Sub

    ''' <summary>The number of jobs that the default printer (the stand-in PDF queue) has completed.</summary>
    Private Shared Function PrintedJobs() As Integer
        Dim lpstat = Process.Start(New ProcessStartInfo("lpstat", "-W completed -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Each completed job is one non-empty output line. The output is read to the end before
        ' WaitForExit, so a full pipe cannot stall the wait.
        Dim jobs = lpstat.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        lpstat.WaitForExit()
        Return jobs
    End Function

    <Fact>
    Public Sub PrintPreviewHasALinePerTicketAndPrintReachesThePrinter()
        Dim main = Bet()
        Dim printed As ArrayList = Nothing, pages = 0
        Dim jobs = PrintedJobs()
        Answer(InDialog(Of Form_Print)(Sub(f)
                                           ' arrList is a private field of Form_Print, read by
                                           ' reflection to see the tickets sent to the preview.
                                           printed = GetType(Form_Print).GetField("arrList", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                           While f.ToolStripComboBox_pageIndex.Items.Count = 0   ' until the preview has drawn its pages
                                               Application.DoEvents()
                                           End While
                                           pages = f.ToolStripComboBox_pageIndex.Items.Count
                                           ' This answer is queued inside the preview's handler,
                                           ' before its print item opens the print dialog.
                                           Answer(InDialog(Of Form)(Sub(d) CType(d.AcceptButton, Button).PerformClick()))   ' OK in the print dialog
                                           f.打印ToolStripMenuItem.PerformClick()
                                       End Sub))
        main.打印ToolStripMenuItem.PerformClick()
        Assert.Equal(18, printed.Count)
        Assert.Equal({"01 02 03 04 05|01 02", "01 02 03 04 05|01 03", "01 02 03 04 05|02 03"}, printed.Cast(Of String).Take(3))
        Assert.Equal(1, pages)
        ' The printer finishes jobs on its own schedule, so the count is polled for up to 30
        ' seconds before the final check.
        Dim until = Now.AddSeconds(30)
        While PrintedJobs() = jobs And Now < until
            Threading.Thread.Sleep(200)
        End While
        Assert.Equal(jobs + 1, PrintedJobs())
        main.Close()
    End Sub

    <Fact>
    Public Sub BackNumbersReplacedInTurnRecountTheTotal()
        Dim main = Bet()
        ' In Form_LanQiuTiHuan: back numbers 07 and 09, handed out in turn, to the selected tickets or to all.
        Dim replace = Sub(all As Boolean)
                          Answer(InDialog(Of Form_LanQiuTiHuan)(Sub(f)
                                                                     ' RadioButton1 hands the numbers to all lines and
                                                                     ' RadioButton2 to the selected lines only.
                                                                     f.RadioButton1.Checked = all : f.RadioButton2.Checked = Not all
                                                                     f.CheckBox1.Checked = True
                                                                     Check(f.Panel_blueball, "07", "09")
                                                                     f.Button1.PerformClick()
                                                                 End Sub))
                          main.蓝球批量替换ToolStripMenuItem.PerformClick()
                      End Sub
        main.DataGridView_touzhu.ClearSelection()
        main.DataGridView_touzhu.Rows(1).Selected = True
        replace(False)
        ' With one line selected, only the first number in turn, 07, is handed out, and it
        ' replaces that line's three pairs.
        Assert.Equal("01 02 03 04 06|07", Lines(main)(1))
        Assert.Equal("16注", main.Label_allzhushuo.Text)   ' 18 less that line's 3 pairs, plus its 1
        replace(True)
        ' Over all six lines, 07 and 09 alternate in turn. Each line is left with one back number
        ' and so one ticket, six in total.
        Assert.Equal({"07", "09", "07", "09", "07", "09"}, Lines(main).Select(Function(l) l.Split("|"c)(1)))
        Assert.Equal("6注", main.Label_allzhushuo.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub PrintedColumnsLineUpWithinTheMargins()
        ' The 252 tickets of ten front numbers with back pair 01 02; the first has the one back number 07.
        Dim tickets As New ArrayList
        ' The nested loops keep a < b < c < d < e, giving every five-number combination of 1 to 10
        ' in ascending order: C(10,5) = 252.
        For a = 1 To 6 : For b = a + 1 To 7 : For c = b + 1 To 8 : For d = c + 1 To 9 : For e = d + 1 To 10
                            tickets.Add(String.Join(" ", {a, b, c, d, e}.Select(Function(n) n.ToString("00"))) & "|01 02")
                        Next : Next : Next : Next : Next
        tickets(0) = "01 02 03 04 05|07"
        Dim f As New Form_Print
        f.set_arr(tickets)
        f.Show()
        f.FontDialog1.Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 10)    ' fixed width, as 楷体 is
        Dim bottom = 0
        ' The handler records the margin's bottom edge of the printed page, used as the limit for
        ' where ink may reach.
        AddHandler f.PrintDocument1.PrintPage, Sub(s, ev) bottom = ev.MarginBounds.Bottom
        Dim preview As New Drawing.Printing.PreviewPrintController
        ' PreviewPrintController draws the pages as images instead of sending them to a printer,
        ' so the pixels can be inspected.
        f.PrintDocument1.PrintController = preview
        f.PrintDocument1.Print()
        Dim pages = preview.GetPreviewPageInfo().Select(Function(p) InkLines(CType(p.Image, Drawing.Bitmap))).ToArray()
        ' Three columns a line: the first line, led by the shorter ticket, ends where the second ends.
        Assert.Equal(2, pages.Length)
        ' pages(0)(0) is the first printed line and pages(0)(1) the second. Equal right edges mean
        ' the columns line up despite the shorter first ticket.
        Assert.Equal(pages(0)(1).Right, pages(0)(0).Right)
        Assert.InRange(pages.Max(Function(lines) lines.Last().Bottom), 0, bottom)
        f.Close()
    End Sub

    ''' <summary>The bounds of each printed line on a page: a run of pixel rows with dark pixels.</summary>
    Private Shared Function InkLines(ByVal page As Drawing.Bitmap) As List(Of Drawing.Rectangle)
        Dim lines As New List(Of Drawing.Rectangle)
        Dim top = -1, right = -1
        For y = 0 To page.Height    ' the row past the end closes the last line
            Dim ink = -1
            ' For the row past the end, the range is 0 To -1, which is empty. Ink stays -1 there,
            ' so any line still open gets closed.
            For x = 0 To If(y < page.Height, page.Width - 1, -1)
                ' A pixel counts as ink when it is not fully transparent and its brightness is
                ' below 0.5.
                If page.GetPixel(x, y).A > 0 AndAlso page.GetPixel(x, y).GetBrightness() < 0.5 Then ink = x
            Next
            If ink >= 0 Then
                If top < 0 Then top = y
                right = Math.Max(right, ink)
            ElseIf top >= 0 Then
                ' The rectangle runs from x 0 to one past the rightmost ink pixel, and from the
                ' first inked row to the first blank row, exclusive.
                lines.Add(Drawing.Rectangle.FromLTRB(0, top, right + 1, y))
                top = -1 : right = -1
            End If
        Next
        Return lines
    End Function
End Class
