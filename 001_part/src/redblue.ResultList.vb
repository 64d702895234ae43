' Handles the result-list commands of the redblue form, whose bets live as strings in arrList,
' each a red part followed, after a separator such as '|', by comma-separated blue numbers.
' zhongzhushuo holds the running bet total, and most handlers that change the list adjust it,
' usually through fun_zhu per entry. DataGridView_touzhu shows entries, and each row's first cell
' holds the 1-based position of its entry in arrList, which is how grid edits find their entry.
' Random selection and decomposition call fuzhitodanshi before touching arrList, and they,
' clearing and deletion all finish in rebuild_jieguo to redo paging and labels. yanzheng gates
' features on reg_succ.
Partial Public Class redblue
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton_打印_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_打印.Click, 打印ToolStripMenuItem.Click
        ' An empty list is refused before fuzhitodanshi runs or the print dialog opens.
        If arrList.Count = 0 Then
            MessageBox.Show("您投注的号码列表为空，请您投注后再打印！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            Exit Sub
        End If
        fuzhitodanshi()
        ' Any exception thrown while passing the list over or showing the dialog gets the same
        ' printer message.
        Try
            Form_Print.set_arr(arrList)
            Form_Print.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("您的电脑没有连接打印机，请重新设置打印机！！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub 号码分布统计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 号码分布统计ToolStripMenuItem.Click, 号码分布统计ToolStripMenuItem1.Click
        If arrList.Count = 0 Then
            MessageBox.Show("您投注的号码列表为空，请您投注后再统计！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            Exit Sub
        End If
        fuzhitodanshi()
        ' The statistics dialog receives arrList as it stands after fuzhitodanshi.
        Form_HaoMaFenBuTongJi.set_arr(arrList)
        Form_HaoMaFenBuTongJi.ShowDialog()
    End Sub


    Private Sub 自由选注ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自由选注ToolStripMenuItem.Click, 机选号码ToolStripMenuItem.Click
        If (zhongzhushuo = 0) Then
            MessageBox.Show("您投注的号码列表为空，请您投注后再机选！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim strInput As String
        strInput = InputBox("请输入您随机选择的组数", "系统提示", "")
        Dim int_input_zhushuo As Integer '定义您想要投的注数
        If Not Integer.TryParse(strInput, int_input_zhushuo) Then
            MsgBox("请正确输入整形数字！", vbOKOnly, "系统提示")
            Exit Sub
        End If
        '来判断是否超出了限制
        If int_input_zhushuo >= zhongzhushuo Or int_input_zhushuo < 1 Then
            Exit Sub
        End If
        If int_input_zhushuo > 10000 Then
            If MessageBox.Show("您机选的注数过多，在实际购买彩票过程中风险太大！！" & vbCrLf & "建议您设置优化条件进行过滤。您是否还要机选？？", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                Exit Sub
            End If
        End If
        fuzhitodanshi()
        Dim arrtemp As ArrayList = New ArrayList()
        ' The total restarts at zero because it now counts only the bets copied into arrtemp.
        zhongzhushuo = 0
        Dim r As Random = New Random()
        Dim int_rand_hongqiu As Integer = 0
        Dim blue_pairs As ArrayList = New ArrayList()
        Dim blue_nos As String = ""
        Dim j As Int16 = 0
        Dim str_ary() As String
        ' Each pass draws a random entry; an entry already in arrtemp is skipped, so the loop
        ' relies on enough distinct entries. Every added amount is at most what is still missing,
        ' so the loop ends with zhongzhushuo equal to int_input_zhushuo exactly.
        While zhongzhushuo < int_input_zhushuo
            blue_pairs.Clear()
            int_rand_hongqiu = r.Next(0, arrList.Count) '随机产生一个索引号
            If arrtemp.Contains(arrList(int_rand_hongqiu).ToString) = False Then
                ' Splitting on any of '-', '|' or '+' leaves the red part in element 0 and the
                ' blue list in element 1.
                str_ary = arrList(int_rand_hongqiu).ToString.Split("-|+".ToCharArray)
                ' An entry with no separator leaves blue_pairs empty and counts as one bet below.
                If str_ary.Length > 1 Then blue_pairs.AddRange(str_ary(1).Split(","c))

                If blue_pairs.Count > 0 Then
                    ' Example: target 10, total 8, entry "R|03,07,11" gives three blue numbers; 8
                    ' + 3 > 10, so the loop takes j = 0 and 1, builds "03,07", leaves j at 2, and
                    ' the total becomes 10 with "R|03,07" added.
                    If (zhongzhushuo + blue_pairs.Count) > int_input_zhushuo Then '判断是否大于总的注数
                        blue_nos = ""
                        For j = 0 To int_input_zhushuo - zhongzhushuo - 1
                            If j = 0 Then
                                blue_nos = blue_pairs(j)
                            Else
                                blue_nos = blue_nos & "," & blue_pairs(j)
                            End If

                        Next j
                        zhongzhushuo = zhongzhushuo + j
                        arrtemp.Add(str_ary(0) & "|" & blue_nos.Trim)
                    Else
                        zhongzhushuo = zhongzhushuo + blue_pairs.Count
                        arrtemp.Add(arrList(int_rand_hongqiu).ToString)
                    End If
                Else
                    zhongzhushuo = zhongzhushuo + 1
                    arrtemp.Add(arrList(int_rand_hongqiu).ToString)
                End If
            End If

        End While
        ' The random picks replace the whole list; entries not picked are dropped.
        arrList = arrtemp
        rebuild_jieguo()
    End Sub

    Private Sub rebuild_jieguo()
        ' Example with a pagesize of 10: 25 entries give 2 full pages plus 1 for the remainder, so
        ' 3; an empty list still reports 1 page.
        pageCount = arrList.Count \ pagesize ' 获取数据记录总的页数
        If arrList.Count Mod pagesize > 0 Then pageCount = pageCount + 1
        If pageCount = 0 Then pageCount = 1
        ' Paging always restarts at page 1 after a rebuild.
        change_page(1, first_tz, blue_ary)
        Label_allzhushuo.Text = zhongzhushuo & "注"
        Label_allpage.Text = pageCount & "页"
        ' The result column is narrowed to 150 once there are more than 16 entries, otherwise set
        ' to 170.
        If arrList.Count > 16 Then DataGridView_touzhu.Columns(1).Width = 150 Else DataGridView_touzhu.Columns(1).Width = 170
    End Sub

    Private Sub 全部删除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全部删除ToolStripMenuItem.Click, 清空投注结果ToolStripMenuItem.Click
        ' Clearing resets both the list and the total, so the two stay consistent.
        arrList.Clear()
        zhongzhushuo = 0
        rebuild_jieguo()
    End Sub

    Private Sub ToolStripMenuItem_复式分解_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_复式分解.Click, 分解复式ToolStripMenuItem.Click
        ' Refused when the total exceeds 1,000,000 bets, before any change is made.
        If zhongzhushuo > 1000000 Then
            MessageBox.Show("分解后的单式注数将超过1000000注！！请您优化后再分解为单式！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            Exit Sub
        End If
        fuzhitodanshi()
        Application.DoEvents()
        Dim a_blue As Array '获取蓝球字符串
        Dim redary As Array '获取红球字符串
        Dim count, i As Integer
        Dim j As Int16
        Dim temparr As ArrayList = New ArrayList
        Dim strtemp As String = ""
        ' The count is taken before the loop, so entries appended during it are not visited again.
        count = arrList.Count
        i = 0 : j = 0
        For i = 0 To count - 1
            ' Entries without '|' are left as they are.
            If arrList(i).IndexOf("|") <> -1 Then
                redary = arrList(i).ToString.Split("|")
                a_blue = redary(1).Trim.Split(",")
                ' Example: "R|03,07,11" keeps "R|03" at its position and appends "R|07" and "R|11"
                ' at the end of the list.
                If a_blue.Length > 1 Then
                    For j = 1 To a_blue.Length - 1
                        '分解投注并且重新添加选中注
                        arrList.Add(redary(0) & "|" & a_blue(j))
                    Next
                    arrList(i) = redary(0) & "|" & a_blue(0)
                End If
            End If
            ' DoEvents lets the form process messages during long runs over the list.
            If i Mod 10000 <> 0 Then Application.DoEvents()
        Next
        '重新更新
        rebuild_jieguo()
    End Sub

    Private Sub ToolStripMenuItem_蓝球批量替换_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_蓝球批量替换.Click, 蓝球批量替换ToolStripMenuItem.Click
        If zhongzhushuo = 0 Then
            MessageBox.Show("您投注的号码列表为空，请您投注后再替换后区号码！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Only an OK result with at least one blue number chosen changes anything.
        If Form_LanQiuTiHuan.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '成功添加
            fuzhitodanshi()
            If Form_LanQiuTiHuan.blue_nos.Count > 0 Then
                '替换每一个号码，并且重新更新蓝球+纯红球
                If Form_LanQiuTiHuan.RadioButton1.Checked Then '批量替换
                    '批量替换所选择的后区号码
                    If Form_LanQiuTiHuan.CheckBox1.Checked = True Then
                        '按顺序替换
                        Dim j As Int16 = 0
                        ' The total is rebuilt from scratch because every entry's blue part
                        ' changes.
                        zhongzhushuo = 0
                        Dim redball As String
                        For i = 0 To arrList.Count - 1
                            ' The red part is whatever stands before the first '|' or '+'.
                            redball = arrList(i).ToString.Split("|+".ToCharArray)(0)
                            arrList(i) = redball.Trim & "|" & Form_LanQiuTiHuan.blue_nos(j).ToString
                            zhongzhushuo = zhongzhushuo + fun_zhu(arrList(i).ToString)
                            j = j + 1
                            ' j wraps around, so with numbers 03 and 07 and three entries they
                            ' receive 03, 07, 03.
                            If j >= Form_LanQiuTiHuan.blue_nos.Count Then j = 0
                        Next
                    Else
                        '替换成一个
                        Dim blue_nos_string As String = fun_arr_string(Form_LanQiuTiHuan.blue_nos)
                        zhongzhushuo = 0
                        Dim redball As String
                        For i = 0 To arrList.Count - 1
                            redball = arrList(i).ToString.Split("|+".ToCharArray)(0)
                            arrList(i) = redball.Trim & "|" & blue_nos_string
                            zhongzhushuo = zhongzhushuo + fun_zhu(arrList(i).ToString)
                        Next
                    End If

                    ' Only rows present in the grid are rewritten, each looked up through its
                    ' 1-based position in the first cell.
                    For Each dgv As DataGridViewRow In DataGridView_touzhu.Rows
                        Dim xuhao As Int32 = CInt(dgv.Cells(0).Value.ToString) - 1
                        dgv.Cells(1).Value = arrList(xuhao).ToString.Trim
                    Next
                Else '选择单个进行替换
                    ' Row indices already handled, so a row with several selected cells is changed
                    ' once.
                    Dim blue_index As New List(Of Integer)
                    If Form_LanQiuTiHuan.CheckBox1.Checked = True Then
                        '按顺序替换
                        Dim j As Int16 = 0
                        For Each dgv As DataGridViewCell In DataGridView_touzhu.SelectedCells
                            ' Several selected cells can belong to one row, and need not come one
                            ' after another; each row is taken once.
                            If Not blue_index.Contains(dgv.RowIndex) Then
                                blue_index.Add(dgv.RowIndex)
                                Dim dgvRow As DataGridViewRow = dgv.OwningRow
                                Dim xuhao As Int32 = CInt(dgvRow.Cells(0).Value.ToString) - 1
                                '元素单注注数
                                Dim int_single_zhu As Int16 = fun_zhu(dgvRow.Cells(1).Value.ToString)
                                Dim redball As String = arrList(xuhao).ToString.Split("|+".ToCharArray)(0)
                                arrList(xuhao) = redball.Trim & "|" & Form_LanQiuTiHuan.blue_nos(j).ToString
                                dgvRow.Cells(1).Value = arrList(xuhao)
                                '更新总注数
                                zhongzhushuo = zhongzhushuo + (fun_zhu(arrList(xuhao).ToString) - int_single_zhu)
                                j = j + 1
                                ' Same wrap-around as above, in the order the selected cells are
                                ' enumerated.
                                If j >= Form_LanQiuTiHuan.blue_nos.Count Then j = 0
                            End If
                        Next
                    Else '替换成一个
                        Dim blue_nos_string As String = fun_arr_string(Form_LanQiuTiHuan.blue_nos)
                        For Each dgv As DataGridViewCell In DataGridView_touzhu.SelectedCells
                            If Not blue_index.Contains(dgv.RowIndex) Then
                                blue_index.Add(dgv.RowIndex)
                                Dim dgvRow As DataGridViewRow = dgv.OwningRow
                                Dim xuhao As Int32 = CInt(dgvRow.Cells(0).Value.ToString) - 1
                                Dim int_single_zhu As Int16 = fun_zhu(dgvRow.Cells(1).Value.ToString)
                                Dim redball As String = arrList(xuhao).ToString.Split("|+".ToCharArray)(0)
                                arrList(xuhao) = redball.Trim & "|" & blue_nos_string
                                dgvRow.Cells(1).Value = arrList(xuhao)
                                zhongzhushuo = zhongzhushuo + (fun_zhu(arrList(xuhao).ToString) - int_single_zhu)
                            End If
                        Next
                    End If

                End If
                ' Only the total label is refreshed; paging is not rebuilt because the number of
                ' entries does not change.
                Label_allzhushuo.Text = zhongzhushuo & "注"
            End If
        End If
    End Sub

    Private Sub 复制选中注ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复制选中注ToolStripMenuItem.Click
        Dim irowindex As New List(Of Integer)
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder()
        ' One line per selected row, taken from its result column, with the final line break
        ' trimmed before copying.
        For Each dgv As DataGridViewCell In DataGridView_touzhu.SelectedCells
            If Not irowindex.Contains(dgv.RowIndex) Then '说明是一行
                irowindex.Add(dgv.RowIndex)
                sb.AppendLine(dgv.OwningRow.Cells(1).Value.ToString)
            End If
        Next
        Clipboard.SetText(sb.ToString.Trim)
    End Sub

    Private Sub 删除选中注ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除选中注ToolStripMenuItem.Click
        Dim irowindex As New List(Of Integer)
        Dim del_list As List(Of Integer) = New List(Of Integer)()
        ' Each selected row contributes its arrList position once and has its bet count taken off
        ' the total.
        For Each dgv As DataGridViewCell In DataGridView_touzhu.SelectedCells
            If Not irowindex.Contains(dgv.RowIndex) Then '说明是一行
                irowindex.Add(dgv.RowIndex)
                Dim dgvRow As DataGridViewRow = dgv.OwningRow
                Dim xuhao As Int32 = CInt(dgvRow.Cells(0).Value.ToString) - 1
                '元素单注注数
                Dim int_single_zhu As Int32 = fun_zhu(dgvRow.Cells(1).Value.ToString)
                del_list.Add(xuhao)
                zhongzhushuo = zhongzhushuo - int_single_zhu
            End If
        Next
        ' Positions are removed from highest to lowest so each removal leaves the lower positions
        ' still to be removed in place; with positions 2 and 5, removing 2 first would shift the
        ' entry at 5 to 4.
        del_list.Sort()
        For k As Integer = del_list.Count - 1 To 0 Step -1
            arrList.RemoveAt(del_list(k))
        Next
        rebuild_jieguo()
    End Sub


    Private Sub Button_redball_zhineng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_zhineng.Click, Button_blueball_zhineng.Click, ToolStripButton_智能投注.Click
        ' Three buttons share this handler, which only asks the shell to open a web page.
        System.Diagnostics.Process.Start("http://www.lottery-tools.example/dirsoft/dirsoft.aspx")
    End Sub
    ''' <summary>
    ''' Returns True only when reg_succ is 1; otherwise it offers to open the reg form, linked back
    ''' to this form through reg.frm, and returns False whichever answer is given.
    ''' </summary>
    Public Function yanzheng() As Boolean
        If reg_succ <> 1 Then
            If MessageBox.Show("软件没有注册，本功能使用受到限制！！ " + vbCrLf + "现在是否输入注册码？？", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                reg.Show()
                reg.frm = Me
                reg.Visible = True
            End If
            Return False
        Else
            Return True
        End If
    End Function

End Class
