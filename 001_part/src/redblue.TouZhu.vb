' Builds the redblue form's bet list and runs the controls that feed it. Button_touzhu_Click
' checks the red and blue picks for the selected tab and sets blueball_count. It then calls at
' most one generator, and each generator fills or replaces the shared arrList of five-number red
' lines. The handler then pages arrList through change_page and multiplies its length by
' blueball_count to get the total. Other handlers flip groups of CheckBox_error boxes, enable a
' condition's text box, and copy a condition's range into tubiao_K and back; most controls are
' found by s_c.findcontrol from a name built on a TabIndex.
Partial Public Class redblue
    Inherits System.Windows.Forms.Form

#Region "开始投注"
    ''' <summary>
    ''' Toggles fifteen CheckBox_error boxes, starting just after the clicked button's TabIndex. If
    ''' all of them are already checked they are cleared; otherwise all of them are checked. For
    ''' example, a button with TabIndex 15 covers CheckBox_error16 to CheckBox_error30.
    ''' </summary>
    Private Sub Button_cga_error_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_cga_error.Click, Button_cgb_error.Click, Button_gja_error.Click, Button_gjb_error.Click
        Dim index As Integer
        Dim j, i As Integer
        i = (CType(sender, Button).TabIndex) + 1
        j = (CType(sender, Button).TabIndex) + 15
        Dim is_select As Boolean = True
        Try
            For index = i To j
                ' If a lookup throws, the loop stops there, and is_select reflects only the boxes
                ' read before it.
                If CType(s_c.findcontrol("CheckBox_error" & index, Me.TabControl3), CheckBox).Checked = False Then is_select = False
            Next
        Catch ex As Exception
            ' Narrows the range to the last index read without error, so the second loop avoids
            ' the same failure.
            j = index - 1
        End Try

        For index = i To j
            If is_select = True Then
                CType(s_c.findcontrol("CheckBox_error" & index, Me.TabControl3), CheckBox).Checked = False
            Else
                CType(s_c.findcontrol("CheckBox_error" & index, Me.TabControl3), CheckBox).Checked = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' The sender's TabIndex, not the number in its name, picks TextBox_N and CheckBox_errorN, so
    ''' each select box's TabIndex must equal those suffixes.
    ''' </summary>
    Private Sub CheckBox_select_31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_select_31.CheckedChanged, CheckBox_select_32.CheckedChanged, CheckBox_select_33.CheckedChanged, CheckBox_select_34.CheckedChanged, CheckBox_select_35.CheckedChanged, CheckBox_select_36.CheckedChanged, CheckBox_select_37.CheckedChanged, CheckBox_select_38.CheckedChanged, CheckBox_select_39.CheckedChanged, CheckBox_select_40.CheckedChanged, CheckBox_select_41.CheckedChanged, CheckBox_select_42.CheckedChanged, CheckBox_select_43.CheckedChanged, CheckBox_select_44.CheckedChanged, CheckBox_select_45.CheckedChanged, CheckBox_select_46.CheckedChanged, CheckBox_select_47.CheckedChanged, CheckBox_select_48.CheckedChanged, CheckBox_select_49.CheckedChanged, CheckBox_select_50.CheckedChanged, CheckBox_select_51.CheckedChanged, CheckBox_select_52.CheckedChanged, CheckBox_select_53.CheckedChanged, CheckBox_select_54.CheckedChanged, CheckBox_select_55.CheckedChanged
        If CType(sender, CheckBox).Checked = True Then
            CType(s_c.findcontrol("TextBox_" & CType(sender, CheckBox).TabIndex, Me.TabControl3), TextBox).Enabled = True
            ' The error box can be used only while CheckBox_allerror is on. Unticking the select
            ' box disables both paired controls whatever that setting is.
            If Me.CheckBox_allerror.Checked = True Then
                CType(s_c.findcontrol("CheckBox_error" & CType(sender, CheckBox).TabIndex, Me.TabControl3), CheckBox).Enabled = True
            Else
                CType(s_c.findcontrol("CheckBox_error" & CType(sender, CheckBox).TabIndex, Me.TabControl3), CheckBox).Enabled = False
            End If
        Else
            CType(s_c.findcontrol("TextBox_" & CType(sender, CheckBox).TabIndex, Me.TabControl3), TextBox).Enabled = False
            CType(s_c.findcontrol("CheckBox_error" & CType(sender, CheckBox).TabIndex, Me.TabControl3), CheckBox).Enabled = False
        End If
    End Sub
    Private Sub ToolStripButton_updatekjhm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_updatekjhm.Click
        updatekjhm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens tubiao_K for the clicked condition label. The label's TabIndex picks the matching
    ''' ComboBox_min_, ComboBox_max_ and CheckBox_blue controls.
    ''' </summary>
    Private Sub tiaojianname_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tiaojianname_1.Click, tiaojianname_10.Click, tiaojianname_11.Click, tiaojianname_12.Click, tiaojianname_13.Click, tiaojianname_14.Click, tiaojianname_15.Click, tiaojianname_16.Click, tiaojianname_17.Click, tiaojianname_18.Click, tiaojianname_19.Click, tiaojianname_2.Click, tiaojianname_20.Click, tiaojianname_21.Click, tiaojianname_22.Click, tiaojianname_23.Click, tiaojianname_24.Click, tiaojianname_25.Click, tiaojianname_26.Click, tiaojianname_27.Click, tiaojianname_28.Click, tiaojianname_29.Click, tiaojianname_3.Click, tiaojianname_30.Click, tiaojianname_4.Click, tiaojianname_5.Click, tiaojianname_6.Click, tiaojianname_7.Click, tiaojianname_8.Click, tiaojianname_9.Click
        tubiao_K.Dispose()
        tubiao_K.tiaojianname = CType(s_c.findcontrol("tiaojianname_" & CType(sender, Label).TabIndex, Me.TabControl3), Label).Text
        tubiao_K.tiaojian_index = CType(sender, Label).TabIndex


        tubiao_K.ComboBox_min_n.Text = CType(s_c.findcontrol("ComboBox_min_" & CType(sender, Label).TabIndex, Me.TabControl3), ComboBox).Text
        ' The min box's items are appended to both dialog combo boxes, so min and max offer the
        ' same choices.
        For Each na As Object In CType(s_c.findcontrol("ComboBox_min_" & CType(sender, Label).TabIndex, Me.TabControl3), ComboBox).Items
            tubiao_K.ComboBox_min_n.Items.Add(na)
            tubiao_K.ComboBox_max_n.Items.Add(na)
        Next
        tubiao_K.ComboBox_max_n.Text = CType(s_c.findcontrol("ComboBox_max_" & CType(sender, Label).TabIndex, Me.TabControl3), ComboBox).Text
        tubiao_K.blue = CType(s_c.findcontrol("CheckBox_blue" & CType(sender, Label).TabIndex, Me.TabControl3), CheckBox).Checked
        ' Only an OK result writes back; any other result leaves the condition unchanged. Ticking
        ' CheckBox_select_N also runs CheckBox_select_31_CheckedChanged when N is one of the boxes
        ' it handles, and that enables the condition's text box.
        If tubiao_K.ShowDialog = DialogResult.OK Then

            CType(s_c.findcontrol("CheckBox_select_" & CType(sender, Label).TabIndex, Me.TabControl3), CheckBox).Checked = True
            CType(s_c.findcontrol("ComboBox_min_" & CType(sender, Label).TabIndex, Me.TabControl3), ComboBox).Text = tubiao_K.ComboBox_min_n.Text
            CType(s_c.findcontrol("ComboBox_max_" & CType(sender, Label).TabIndex, Me.TabControl3), ComboBox).Text = tubiao_K.ComboBox_max_n.Text
        End If

    End Sub
    ''' <summary>
    ''' Shrink (缩水) bets work as follows. Checked red numbers go into gzc_, valid dan numbers go
    ''' into gzc_hou_, and both go with the line size to classTouzhu.touzhu, whose result replaces
    ''' arrList. This must run after Button_touzhu_Click sets blueball_count, because the complex
    ''' option multiplies it.
    ''' </summary>
    Private Sub shuoShui()  '缩水
        Dim zhhou, zhuqu As Int16
        Dim gzc_hou_ As Collection = New Collection
        Dim gzc_ As Collection = New Collection
        gzc_.Clear()
        gzc_hou_.Clear()
        Dim tzfs_1 As Int16 = 5
        For Each cb As CheckBox In Panel_redball.Controls
            If cb.Checked = True Then
                ' Each number is both the item and its key, which lets Contains below test
                ' membership by the number's text.
                gzc_.Add(cb.Text.Trim, cb.Text.Trim)
            End If

        Next
        If CheckBox_add_danma.Checked = True Then
            ' Splitting on single spaces gives empty tokens for repeated spaces; they fail
            ' IsNumeric and are dropped.
            For Each Str As String In TextBox_add_danma.Text.Split(" ")
                ' A dan number equal to a selected red number stops the whole run and leaves
                ' arrList as it was. This check runs before the numeric and range checks.
                If gzc_.Contains(Str) = True Then
                    MessageBox.Show("胆码和所选前区号码不能重复！！请重新选号！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                If IsNumeric(Str) Then
                    Dim danma As Int16 = CInt(Str)
                    ' Non-numeric tokens and numbers outside 1 to 35 are skipped without a
                    ' message.
                    If danma >= 1 And danma <= 35 Then
                        gzc_hou_.Add(Str.Trim)
                    End If

                End If
            Next
        End If
        If RadioButton_base_suoshui.Checked = True Then
            Label_投注方式.Text = "标准缩水"
            get_zhong_bao(zhuqu, zhhou, ComboBox_base_suoshui.Text.Trim)
        ElseIf RadioButton_fushi_suoshui.Checked Then
            Label_投注方式.Text = "复式缩水"
            fushi_tz = True
            get_zhong_bao(zhuqu, zhhou, ComboBox_fushi_suoshui.Text.Trim)
            ' Turns the complex size text into a digit by removing 复 and 式 and mapping the Chinese
            ' numerals; for example, 复式七 becomes 7.
            tzfs_1 = CInt(ComboBox_fushi.Text.Trim.Replace("复", "").Replace("式", "").Replace("七", "7").Replace("八", "8").Replace("九", "9").Replace("六", "6"))
            ' Each multiplier is the number of five-number lines inside one complex line of that
            ' size: 6, 21, 56 and 126 for sizes 6 to 9. For example, size 7 with blueball_count 3
            ' (three blue numbers) gives 63.
            Select Case tzfs_1
                Case 6
                    blueball_count = blueball_count * 6
                Case 7 '复式投注
                    blueball_count = blueball_count * 21
                Case 8 '复式投注
                    blueball_count = blueball_count * 56
                Case 9 '复式投注
                    blueball_count = blueball_count * 126
            End Select
        Else
            ' With neither shrink option chosen, nothing is generated and arrList keeps its
            ' previous contents.
            Exit Sub
        End If
        int_get_zhu = 0
        arrList = classTouzhu.touzhu(tzfs_1, zhuqu, zhhou, gzc_, gzc_hou_)

    End Sub
    ''' <summary>
    ''' Standard fill (标准注水) passes the checked and unchecked red numbers, with the min and max
    ''' counts, to classzhushui.biaozhun_zhushui. If either count is not numeric, arrList is neither
    ''' cleared nor replaced.
    ''' </summary>
    Private Sub bianzhunzhushui() '标准注水
        If IsNumeric(ComboBox_biaozhun_min.Text) And IsNumeric(ComboBox_biaozhun_max.Text) Then
            arrList.Clear()
            Dim lengh_ziji As New ArrayList
            Dim zc_1 As New ArrayList
            Dim zhhou_1 As New ArrayList
            For Each cb As CheckBox In Panel_redball.Controls
                If cb.Checked = True Then
                    lengh_ziji.Add(cb.Text.Trim)
                Else
                    zc_1.Add(cb.Text.Trim)
                End If
            Next
            arrList = classzhushui.biaozhun_zhushui(lengh_ziji, zc_1, CInt(ComboBox_biaozhun_min.Text), CInt(ComboBox_biaozhun_max.Text))
        End If
    End Sub
    ''' <summary>
    ''' Cold-number fill (冷号注水) reads TextBox_linghao_zhushui as numbers, then a colon, then two
    ''' counts joined by a dash. For example, "03 07 12:2-3" gives zc_1 = 03, 07, 12, mz = 2 and
    ''' lenghao = 3.
    ''' </summary>
    Private Sub lenghaozhushui() '冷号注水
        arrList.Clear()
        Dim mz As Int16
        Dim lenghao As Int16
        Dim note As New ArrayList
        Dim zc_1 As New ArrayList
        For Each cb As CheckBox In Panel_redball.Controls
            If cb.Checked = True Then
                note.Add(cb.Text.Trim)
            End If
        Next
        mz = 0
        lenghao = 0
        If TextBox_linghao_zhushui.Text.Trim <> "" Then
            ' Only the part before the first colon is scanned for numbers.
            For Each st As String In Split(Split(TextBox_linghao_zhushui.Text, ":")(0).Trim, " ")
                If IsNumeric(st) Then
                    zc_1.Add(st.Trim)


                End If
            Next
            ' Without a ':' or a '-' part, mz and lenghao stay 0.
            If InStr(TextBox_linghao_zhushui.Text, ":") > 0 AndAlso Split(Split(TextBox_linghao_zhushui.Text, ":")(1).Trim, "-").Length > 1 Then
                ' Of the dash pair, the second number goes to lenghao and the first to mz.
                lenghao = CInt(Split(Split(TextBox_linghao_zhushui.Text, ":")(1).Trim, "-")(1))
                mz = CInt(Split(Split(TextBox_linghao_zhushui.Text, ":")(1).Trim, "-")(0))
            End If
        End If
        arrList = classzhushui.lenghao_zhushui(note, zc_1, mz, lenghao)
    End Sub
    Private Sub putongdantuo()

        arrList.Clear()
        Dim red_ary_1 As New ArrayList
        For Each cb As CheckBox In Panel_redball.Controls
            ' Only red boxes that are both enabled and checked are passed, together with the raw
            ' dan text.
            If cb.Enabled = True And cb.Checked = True Then
                red_ary_1.Add(cb.Text.Trim)
            End If
        Next
        arrList = classputongdantuo.start(red_ary_1, TextBox_putong_dantuo.Text)
    End Sub
    Private Sub fenzudiejia()

        arrList.Clear()
        Dim fendiejia As New Class_FenZuDieJia
        ' The whole red panel is passed, so the builder reads the selection itself instead of
        ' receiving a list.
        arrList = fendiejia.build(Panel_redball, TextBox_fengzhu_diejia.Text.Trim)
    End Sub
    Private Sub weihaodiejia()
        arrList.Clear()
        Dim weihao_1 As New Class_WeiHaoDieJia
        arrList = weihao_1.build(Panel_redball, TextBox_weihao_diejia.Text.Trim)
    End Sub

    ''' <summary>
    ''' Works in two passes over the same tab choice. The first pass validates, and any failure
    ''' exits before arrList changes. The second pass generates the lines and shows them.
    ''' </summary>
    Private Sub Button_touzhu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_touzhu.Click
        Dim blue_ary_1 As New ArrayList
        red_ary = New ArrayList
        blueball_count = 0
        Select Case TabControl_xuanhao.SelectedIndex
            Case 0
                Select Case TabControl2.SelectedTab.Text.Trim
                    Case "注水"
                        ' Standard fill has no text check here, because bianzhunzhushui checks its
                        ' own inputs.
                        If RadioButton_biaozhun_zhushui.Checked = True Then
                        Else
                            If TextBox_linghao_zhushui.Text.Trim = "" Then
                                MessageBox.Show("冷号注水不能为空！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                Exit Sub
                            End If
                        End If
                    Case "胆拖"
                        If RadioButton_putong_dantuo.Checked = True Then
                            If TextBox_putong_dantuo.Text.Trim = "" Then
                                MessageBox.Show("普通胆码不能为空！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                Exit Sub
                            End If
                        ElseIf RadioButton_fenzhu_diejia.Checked = True Then
                            If TextBox_fengzhu_diejia.Text.Trim = "" Then
                                MessageBox.Show("分组叠加不能为空！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                Exit Sub
                            End If

                        ElseIf RadioButton_weihao_diejia.Checked = True Then
                            If TextBox_weihao_diejia.Text.Trim = "" Then
                                MessageBox.Show("尾号叠加不能为空！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                Exit Sub
                            End If
                        End If
                End Select
                For Each red_cb As CheckBox In Panel_redball.Controls
                    If red_cb.Checked = True And red_cb.Enabled = True Then
                        red_ary.Add(red_cb.Text)
                    End If
                Next
                For Each blue_cb As CheckBox In Panel_blueball.Controls
                    If blue_cb.Checked = True And blue_cb.Enabled = True Then
                        blue_ary_1.Add(blue_cb.Text)
                    End If
                Next
                If red_ary.Count < 5 Then
                    MessageBox.Show("前区号码个数不能少于5个！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                ' Zero blue numbers, or two or more, are accepted; exactly one is refused.
                If Not (blue_ary_1.Count >= 2 Or blue_ary_1.Count = 0) Then
                    MessageBox.Show("后区号码个数不能为1个！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            Case 1
                ' On this tab, blue numbers come from space-separated text, and only when
                ' CheckBox_blueball_1 is ticked.
                If CheckBox_blueball_1.Checked And (TextBox_blueball_1.Text.Trim <> "") Then
                    For Each cs_1 As String In TextBox_blueball_1.Text.Trim.Split(" ")
                        If cs_1.Trim <> "" Then
                            blue_ary_1.Add(cs_1.Trim)
                        End If
                    Next
                End If
                If Not (blue_ary_1.Count >= 2 Or blue_ary_1.Count = 0) Then
                    MessageBox.Show("后区号码个数不能为1个！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                    Exit Sub
                End If
        End Select
        blue_ary = blue_ary_1
        fushi_tz = False
        If blue_ary.Count >= 2 Then
            ' This is the number of blue pairs, n(n-1)/2; four blue numbers give 6. The product is
            ' always even, so the division is exact. With no blue numbers the count is 1, so the
            ' total equals the number of red lines.
            blueball_count = (blue_ary.Count * (blue_ary.Count - 1)) / 2
        Else
            blueball_count = 1
        End If

        ' At most one generator runs here, and whichever runs leaves its lines in arrList.
        Select Case TabControl_xuanhao.SelectedIndex
            Case 0
                Select Case TabControl2.SelectedTab.Text.Trim
                    Case "缩水"
                        shuoShui()

                    Case "注水"
                        If RadioButton_biaozhun_zhushui.Checked = True Then
                            bianzhunzhushui()
                            Label_投注方式.Text = "标准注水"
                        Else
                            lenghaozhushui()
                            Label_投注方式.Text = "冷号注水"
                        End If
                    Case "胆拖"
                        If RadioButton_putong_dantuo.Checked = True Then
                            putongdantuo()
                            Label_投注方式.Text = "普通胆拖"
                        ElseIf RadioButton_fenzhu_diejia.Checked = True Then
                            fenzudiejia()
                            Label_投注方式.Text = "分组叠加"
                        ElseIf RadioButton_weihao_diejia.Checked = True Then
                            weihaodiejia()
                            Label_投注方式.Text = "尾号叠加"
                        End If
                    Case "全排"
                        quanpai()
                        Label_投注方式.Text = "全排投注"
                End Select
            Case 1
                weishixuanhao()
                Label_投注方式.Text = "位势选号"

        End Select
        first_tz = True
        ' The page count rounds up. For example, 1050 lines at a page size of 100 give 10 full
        ' pages plus one for the remaining 50, which is 11.
        pageCount = arrList.Count \ pagesize
        If arrList.Count Mod pagesize > 0 Then
            pageCount = pageCount + 1

        End If
        change_page(1, first_tz, blue_ary)
        ' Total bets are red lines times blueball_count; 120 lines with blueball_count 6 give 720.
        zhongzhushuo = arrList.Count * blueball_count
        Label_allzhushuo.Text = (arrList.Count * blueball_count) & "注"
        Label_allpage.Text = pageCount & "页"
        If arrList.Count > 16 Then
            DataGridView_touzhu.Columns(1).Width = 150
        Else
            DataGridView_touzhu.Columns(1).Width = 170
        End If
        ' The summary appears only when some lines were produced.
        If arrList.Count > 0 Then
            MessageBox.Show("处理后共：" & Label_allzhushuo.Text & vbCrLf & "您可以使用过滤条件对投注结果进一步优化", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If

    End Sub

    ''' <summary>
    ''' Recursively adds every five-number combination of b(1) to b(m) to arrList. Depth k sets a(k)
    ''' from positions k to m, then recurses on the positions before it, so a(1) to a(5) are in
    ''' increasing position order. For example, m = 6 gives six lines, and the first is b(1) to
    ''' b(5). The fields a and sb are shared, and sb is emptied after each line.
    ''' </summary>
    Private Sub zhmunb(ByVal m As Integer, ByVal k As Integer, ByRef b As Collection)
        For i = k To m
            a(k) = CStr(b(i))
            If k > 1 Then
                zhmunb(i - 1, k - 1, b)
            Else
                ' A line is complete only at k = 1; the five picks are joined with spaces and the
                ' trailing space is trimmed.
                For j = 1 To 5
                    sb.Append(a(j) + " ")
                Next
                arrList.Add(sb.ToString.Trim)
                sb.Remove(0, sb.Length)
                ' Every 50000 lines the message queue is pumped, so the progress form keeps
                ' drawing.
                If arrList.Count Mod 50000 = 0 Then
                    System.Windows.Forms.Application.DoEvents()
                End If
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Full permutation (全排) passes every checked red number, enabled or not, to zhmunb, which
    ''' fills a new arrList while a marquee progress form is shown.
    ''' </summary>
    Private Sub quanpai()
        Dim letou_ge1 As New Collection
        Dim zhcode As New Collection
        For Each cb As CheckBox In Panel_redball.Controls
            If cb.Checked = True Then
                letou_ge1.Add(cb.Text.Trim)
            End If
        Next

        arrList = New ArrayList
        progress = New progress
        progress.Label.Text = "现正在进行全排列投注，请投注完成后，再进行其它操作！！"
        progress.Show()
        progress.Visible = True
        progress.PB.Style = ProgressBarStyle.Marquee
        ' 投注 is off during the run: zhmunb pumps messages, and a second run would replace arrList.
        Button_touzhu.Enabled = False
        ' Produces C(n,5) lines; for example, ten numbers give 252.
        Call zhmunb(letou_ge1.Count, 5, letou_ge1)
        Button_touzhu.Enabled = True
        progress.Dispose()
        progress.Close()
    End Sub

    ''' <summary>
    ''' A position counts only when its CheckBox_redball_i is ticked and TextBox_redball_i is not
    ''' blank. The arrays wcheck and t_b are zero-based, so position i is stored at i - 1.
    ''' </summary>
    Private Sub weishixuanhao()
        Dim wcheck(4) As Boolean
        Dim t As Int16 = 0
        Dim t_b(4) As String
        For i = 1 To 5
            If CType(s_c.findcontrol("CheckBox_redball_" & i, TabControl_xuanhao), CheckBox).Checked = True And CType(s_c.findcontrol("TextBox_redball_" & i, TabControl_xuanhao), TextBox).Text.Trim <> "" Then
                wcheck(i - 1) = True
                t = t + 1
                t_b(i - 1) = CType(s_c.findcontrol("TextBox_redball_" & i, TabControl_xuanhao), TextBox).Text.Trim
            Else
                wcheck(i - 1) = False
            End If
        Next
        ' arrList is cleared before the empty check, so with no positions set the caller shows
        ' zero bets and no summary.
        arrList.Clear()
        zhongzhushuo = 0
        If t = 0 Then
            MessageBox.Show("您没有对你要选择的位进行设置号码,请选号后再组合号码！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim weis As New weishixuanhao
        arrList = weis.weishi_xuanhao(wcheck, t_b)
    End Sub


#End Region

End Class
