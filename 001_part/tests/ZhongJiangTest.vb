' Job 11: 中奖查询 checks a ticket file against a chosen draw.
Public Class ZhongJiangTest
    <Fact>
    Public Sub ChecksATicketFileAgainstTheChosenDraw()
        Dim main = OpenMain()
        ' The draws are replaced with two known ones straight in the SQLite file that the program
        ' reads.
        Sql("delete from skj; insert into skj(sqh, redballkj, blueballkj) values ('2009001', '02 04 06 08 10', '01 02'), ('2009002', '01 03 05 07 09', '03 04')")
        Dim file = IO.Path.Combine(Application.StartupPath, "zhongjiang.txt")
        ' 4 front + 1 back of 2009001 (五等奖), and a miss.
        IO.File.WriteAllLines(file, {"02 04 06 08 12|01 03", "", "13 15 17 19 21|05 06"})
        Dim said As String() = Nothing
        Answer(InDialog(Of Form_ZhongJianChaXun)(
            Sub(f)
                ' The draws are listed newest first, so index 1 is 2009001.
                Assert.Equal({"2009002", "2009001"}, f.ComboBox_qihao.Items.Cast(Of String)())
                f.ComboBox_qihao.SelectedIndex = 1
                Assert.Equal({"02 04 06 08 10", "01 02"}, {f.TextBox_reds.Text, f.TextBox_blue.Text})
                ' The file dialog opens inside this dialog, so its answer is queued from here. The
                ' timer then serves it as the topmost modal window.
                Answer(FileName(file))
                f.Button1.PerformClick()
                ' The row kept for new input is subtracted, and the blank line in the file yields
                ' no row.
                Assert.Equal(2, f.DataGridView_touZhu.Rows.Count - If(f.DataGridView_touZhu.AllowUserToAddRows, 1, 0))
                f.Button2.PerformClick()
                said = f.TextBox_jieGuo.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            End Sub))
        main.中奖查询ToolStripMenuItem.PerformClick()
        ' said(0), the heading line, is skipped; eight prize lines follow it.
        Assert.Equal({"一等奖：0注", "二等奖：0注", "三等奖：0注", "四等奖：0注", "五等奖：1注", "六等奖：0注", "七等奖：0注", "八等奖：0注"}, said.Skip(1).Take(8))
        Assert.Equal({"中奖详细：", "五等奖", "02 04 06 08 12|01 03"}, said.Skip(9))
        main.Close()
    End Sub
End Class
