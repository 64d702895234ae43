' Drives paging and the multi-threaded optimization filter for the bet grid on this form.
' change_page draws one page of arrList through classfenye.fun_build and keeps pageIndex, the page
' box and the navigation buttons in step with pageCount; every navigation handler goes through it.
' The filter click gathers the checked conditions into parallel lists, converts arrList once
' through fuzhitodanshi, then starts a thread that splits arrList among the th worker threads. A
' one-second UI timer polls guolv_end and del_row until the rows are accounted for, swaps
' guolv_end into arrList and redraws page 1. first_tz decides both how pages are built and whether
' grid rows can be edited.
Imports System.Threading
Partial Public Class redblue
    Inherits System.Windows.Forms.Form

#Region "全局变量定义"
    ' 每页数据量


#End Region

    Private Sub change_page(ByVal page_Index As Int32, ByVal first_tz As Boolean, ByVal blue_ary As ArrayList)
        ' While first_tz is set, every unordered pair of blue_ary items is joined into one string
        ' and passed as an extra argument; for blue_ary {3, 7, 9} this gives "|3 7,3 9,7 9".
        If first_tz = True Then
            Dim str_blue As String = ""
            ' Fewer than two items yields no pairs, so str_blue stays empty and no "|" prefix is
            ' added.
            If blue_ary.Count >= 2 Then
                For int1 As Int16 = 0 To blue_ary.Count - 2
                    For int2 As Int16 = int1 + 1 To blue_ary.Count - 1
                        If str_blue = "" Then
                            str_blue = blue_ary(int1).ToString + " " + blue_ary(int2).ToString
                        Else
                            str_blue = str_blue + "," + blue_ary(int1).ToString + " " + blue_ary(int2).ToString
                        End If
                    Next
                Next
            End If
            If str_blue.Trim <> "" Then
                str_blue = "|" + str_blue.Trim
            End If
            ' The page index is 1-based on this form but zero-based for fun_build.
            classfenye.fun_build(DataGridView_touzhu, pagesize, page_Index - 1, arrList, str_blue)
        Else
            classfenye.fun_build(DataGridView_touzhu, pagesize, page_Index - 1, arrList)
        End If
        pageIndex = page_Index

        TextBox_gopage.Text = page_Index

        ' These enable rules are what keep the next and previous handlers, which pass pageIndex
        ' plus or minus 1 unchecked, inside 1..pageCount.
        If (page_Index > 1) Then
            Button_firstpage.Enabled = True
            Button_previouspage.Enabled = True
        Else
            Button_firstpage.Enabled = False
            Button_previouspage.Enabled = False
        End If
        If (page_Index < pageCount) Then
            Button_nextpage.Enabled = True
            Button_endpage.Enabled = True
        Else
            Button_nextpage.Enabled = False
            Button_endpage.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Splits on both 中 and 保 and reads pieces 1 and 2, so "中5保3" gives int_zhong 5 and int_bao 3;
    ''' input with fewer than three pieces raises an index error.
    ''' </summary>
    Private Sub get_zhong_bao(ByRef int_zhong As Int16, ByRef int_bao As Int16, ByVal strs As String)
        Dim str_zhongbao() As String = strs.Split("中保".ToCharArray)
        int_zhong = CInt(str_zhongbao(1))
        int_bao = CInt(str_zhongbao(2))
    End Sub

    Private Sub Button_firstpage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_firstpage.Click
        change_page(1, first_tz, blue_ary)
    End Sub
    Private Sub Button_nextpage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_nextpage.Click
        change_page(pageIndex + 1, first_tz, blue_ary)
    End Sub
    Private Sub Button_previouspage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_previouspage.Click
        change_page(pageIndex - 1, first_tz, blue_ary)
    End Sub
    Private Sub Button_endpage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_endpage.Click
        change_page(pageCount, first_tz, blue_ary)
    End Sub

    Private Sub Button_gopage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_gopage.Click

        ' Non-numeric text falls back to page 1, then the value is clamped into 1..pageCount
        ' before paging.
        If Not IsNumeric(TextBox_gopage.Text) Then TextBox_gopage.Text = 1
        Dim gotoPage As Int32 = CInt(TextBox_gopage.Text)
        If gotoPage > pageCount Then
            gotoPage = pageCount
        ElseIf gotoPage < 1 Then
            gotoPage = 1
        End If
        TextBox_gopage.Text = gotoPage
        change_page(gotoPage, first_tz, blue_ary)
    End Sub

    Private Sub DataGridView_touzhu_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_touzhu.CellDoubleClick

    End Sub

    ''' <summary>
    ''' Editing is only offered once first_tz is False, i.e. after fuzhitodanshi has converted the
    ''' list; header clicks (RowIndex -1) are ignored.
    ''' </summary>
    Private Sub DataGridView_touzhu_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_touzhu.CellMouseDoubleClick

        If first_tz = True Then

        Else
            If (e.RowIndex < 0) Then
                Exit Sub
            End If
            Dim dgr As DataGridViewRow = DataGridView_touzhu.Rows(e.RowIndex)
            Form_Edit_JieGuo.select_no = dgr.Cells(1).Value.ToString
            If Form_Edit_JieGuo.ShowDialog() = Windows.Forms.DialogResult.OK Then
                dgr.Cells(1).Value = Form_Edit_JieGuo.select_no.Trim
                ' Column 0 holds the 1-based row number, so subtracting 1 gives the matching
                ' arrList index; the grid and arrList must both be updated or the next page redraw
                ' loses the edit.
                arrList(Val(dgr.Cells(0).Value) - 1) = dgr.Cells(1).Value
                ' The running total is adjusted by the dialog's new count minus its previous count
                ' instead of being recounted.
                zhongzhushuo = zhongzhushuo + (Form_Edit_JieGuo.new_zhu - Form_Edit_JieGuo.back_zhu)
                Label_allzhushuo.Text = zhongzhushuo & "注"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each option toggle below enables its action button only while it is checked.
    ''' </summary>
    Private Sub CheckBox_add_danma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_add_danma.CheckedChanged
        If sender.checked = True Then
            Button_add_danma.Enabled = True
        Else
            Button_add_danma.Enabled = False
        End If
    End Sub

    Private Sub RadioButton_lenghao_zhushui_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_lenghao_zhushui.CheckedChanged
        If sender.checked = True Then
            Button_lenghaozhushui.Enabled = True
        Else
            Button_lenghaozhushui.Enabled = False
        End If
    End Sub

    Private Sub RadioButton_putong_dantuo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_putong_dantuo.CheckedChanged
        If sender.checked = True Then
            Button_putong_dantuo.Enabled = True
        Else
            Button_putong_dantuo.Enabled = False
        End If
    End Sub

    Private Sub RadioButton_fenzhu_diejia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_fenzhu_diejia.CheckedChanged
        If sender.checked = True Then
            Button_fengzhu_diejia.Enabled = True
        Else
            Button_fengzhu_diejia.Enabled = False
        End If
    End Sub

    Private Sub RadioButton_weihao_diejia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_weihao_diejia.CheckedChanged
        If sender.checked = True Then
            Button_weihao_diejia.Enabled = True
        Else
            Button_weihao_diejia.Enabled = False
        End If

    End Sub

    Private Sub TabControl_xuanhao_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_xuanhao.SelectedIndexChanged
        ' Only tabs 0 and 1 change TabControl2; any other index leaves it as it was.
        Select Case (CType(sender, TabControl).SelectedIndex)
            Case 0
                TabControl2.Enabled = True
            Case 1
                TabControl2.Enabled = False

        End Select
    End Sub

#Region "集合优化过滤"


    ''' <summary>
    ''' Rebuilds five parallel lists, one entry per checked condition out of 30, so index n in each
    ''' list describes the same condition.
    ''' </summary>
    Private Sub guolv_gettiaojian()
        '第一步：取选定条件
        guolv_select.Clear()
        guolv_min.Clear()
        guolv_max.Clear()
        guolv_blue.Clear()
        guolv_error.Clear()
        For i As Int32 = 1 To 30
            If CType(s_c.findcontrol("CheckBox_select_" & CStr(i), TabControl3), CheckBox).Checked = True Then
                guolv_select.Add(i)
                ' Val turns non-numeric min or max text into 0; the blue and error flags are
                ' stored as the strings "True" or "False".
                guolv_min.Add(Val(CType(s_c.findcontrol("ComboBox_min_" & CStr(i), TabControl3), ComboBox).Text))
                guolv_max.Add(Val(CType(s_c.findcontrol("ComboBox_max_" & CStr(i), TabControl3), ComboBox).Text))
                guolv_blue.Add(CType(s_c.findcontrol("CheckBox_blue" & CStr(i), TabControl3), CheckBox).Checked.ToString)
                guolv_error.Add(CType(s_c.findcontrol("CheckBox_error" & CStr(i), TabControl3), CheckBox).Checked.ToString)
                If CType(s_c.findcontrol("CheckBox_blue" & CStr(i), TabControl3), CheckBox).Checked = True Then

                End If
            Else

            End If
        Next

        ' Byte.Parse throws unless the text is an integer in 0..255.
        error_min = Byte.Parse(ComboBox_error_min.Text)
        error_max = Byte.Parse(ComboBox_error_max.Text)
        guolv_error_yesno = CheckBox_allerror.Checked
    End Sub
    Private Sub Button_guolv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_guolv.Click

        If yanzheng() = False Then Exit Sub

        ' fuzhitodanshi runs only after this check, so an empty list never reaches the converter
        ' or the workers.
        If arrList.Count = 0 Then
            MessageBox.Show("投注的号码为空，请投注后再优化！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        guolv_gettiaojian()

        ' Output list and counters are reset here because the timer judges completion from
        ' guolv_end.Count and del_row.
        guolv_end = New ArrayList
        star_int = 0
        end_int = 0
        del_row = 0

        fuzhitodanshi()


        Dim class_kjhm As Class_kjhm_yilou = New Class_kjhm_yilou
        red_yilou = class_kjhm.yilou()
        red_kjhm = class_kjhm.kjhm_new()

        Me.progress = New progress
        Me.progress.Label.Text = "正在进行优化过滤，请优化完成后再做其它处理"
        Me.progress.Show()
        Me.progress.Visible = True
        ' Set after fuzhitodanshi, so the bar's range is the converted row count.
        Me.progress.PB.Maximum = arrList.Count
        Me.progress.PB.Minimum = 0

        Me.timer = New System.Windows.Forms.Timer()
        timer.Interval = 1000
        AddHandler timer.Tick, AddressOf guolv_overend
        timer.Start()
        ' Reset before any worker thread is started.
        zhongzhushuo = 0
        th_gl = New Threading.Thread(AddressOf guolv)
        th_gl.Start()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread from the Forms timer. Finishes once kept plus deleted rows are within
    ''' th.Length of arrList.Count: with 1000 rows and 10 threads, any total from 991 to 1009 ends
    ''' the run. Otherwise it only advances the progress bar.
    ''' </summary>
    Public Sub guolv_overend(ByVal sender As Object, ByVal e As System.EventArgs)
        '等待结束，杀掉所有线程，并把新的矩阵赋值到老矩阵，并刷新

        If Math.Abs(guolv_end.Count + del_row - arrList.Count) < th.Length Then
            timer.Stop()
            progress.Dispose()
            progress.Close()
            ' arrList is replaced only here, after the progress window is gone, and pageCount is
            ' then derived from the new list.
            arrList = guolv_end
            th_gl.Abort()
            For i = 0 To th.Length - 1
                th(i).Abort()

            Next
            ' Ceiling division: 1000 rows at pagesize 20 gives 50 pages, 1001 rows gives 51.
            pageCount = arrList.Count \ pagesize
            If arrList.Count Mod pagesize > 0 Then
                pageCount = pageCount + 1
            End If
            change_page(1, first_tz, blue_ary)
            Label_allzhushuo.Text = zhongzhushuo & "注"
            Label_allpage.Text = pageCount & "页"

            ' Column 1 is narrower when the result has more than 16 rows.
            If arrList.Count > 16 Then
                DataGridView_touzhu.Columns(1).Width = 150
            Else
                DataGridView_touzhu.Columns(1).Width = 170
            End If
        Else
            progress.PB.Value = guolv_end.Count + del_row
        End If


    End Sub

    ''' <summary>
    ''' Splits arrList into th.Length contiguous ranges of Count \ th.Length rows, starting one
    ''' guolv_dxc thread for each.
    ''' </summary>
    Private Sub guolv()

        Dim k As Int16 = 0


        For WhichThread As Long = 0 To th.Length - 1
            ' star_int and end_int are shared fields rewritten on every pass, and guolv_dxc takes
            ' no argument, so each range lives only in these fields until the next pass; the 5 ms
            ' sleep spaces the passes.
            star_int = CInt(WhichThread * (arrList.Count \ th.Length))
            end_int = CInt((WhichThread + 1) * (arrList.Count \ th.Length))

            ' The range for WhichThread 9 absorbs the remainder: with 10 threads and 1005 rows it
            ' becomes 900..1005.
            If WhichThread = 9 Then
                end_int = end_int + arrList.Count Mod th.Length
            End If

            th(WhichThread) = New Threading.Thread(AddressOf guolv_dxc)
            th(WhichThread).Start()
            Thread.Sleep(5)

        Next
    End Sub

    ''' <summary>
    ''' Converts arrList only on the first filter run; clearing fushi_tz and first_tz makes later
    ''' paging use the plain fun_build call and unlocks row editing.
    ''' </summary>
    Private Sub fuzhitodanshi()
        If first_tz = True Then
            Dim class_fushitodanshi As fushitodanshi = New fushitodanshi()
            ' 把复市单式化
            arrList = class_fushitodanshi.fuzhitodanshi(arrList, fushi_tz, blue_ary)
            fushi_tz = False
            class_fushitodanshi.Dispose()
            first_tz = False
        End If
    End Sub
#End Region

End Class
