Imports System.IO.File
Imports System.Xml
Imports System.Xml.XPath
Imports System.Data.OleDb
Imports zipUnzip
Imports System.text
Imports System.io
Imports System.Char
Imports System.Text.Encoding
Imports System.Security.Cryptography
Imports System.Collections
Imports Microsoft.VisualBasic

Partial Public Class redblue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the front-area numbers checked on the main form to the picker dialog as a
    ''' space-separated string, together with the current banker text. On OK it rebuilds the banker
    ''' text from the dialog's boxes that are both checked and enabled. If 05, 12 and 30 are picked,
    ''' the text becomes "05 12", a warning is shown, and 30 is dropped because the loop stops at
    ''' the third pick.
    ''' </summary>
    Private Sub Button_add_danma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_add_danma.Click
        Dim xuanhao As CheckBox
        Dim xh As String = ""
        form_xuanhao.Dispose()
        ' Every control in Panel_redball is treated as a CheckBox. Each checked box appends a
        ' space before its number, so xh starts with a space, for example " 03 08".
        For Each xuanhao In Panel_redball.Controls
            If xuanhao.Checked = True Then
                xh = xh & " " & xuanhao.Text.Trim
            Else
            End If
        Next
        form_xuanhao.max = 35
        form_xuanhao.select_number = xh
        form_xuanhao.Text = form_xuanhao.Text & "---选择胆码"
        form_xuanhao.ball_name = "选择胆码"
        form_xuanhao.select_enable = False
        form_xuanhao.select_dan_str = TextBox_add_danma.Text.Trim
        Dim cc As CheckBox
        If form_xuanhao.ShowDialog() = DialogResult.OK Then
            Dim hm As Short = 0
            Dim danma As String = ""
            For Each cc In form_xuanhao.Panel_redball.Controls
                ' Disabled boxes are skipped, so only numbers the dialog leaves enabled can become
                ' bankers.
                If cc.Checked = True And cc.Enabled = True Then
                    If hm >= 2 Then
                        MessageBox.Show("本系统最多支持两个胆码!!请你重新选择!!", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                        Exit For
                    Else
                        danma = danma & " " & cc.Text
                        hm = hm + 1
                    End If
                Else
                End If
            Next
            ' Trim removes the leading space that each append adds. With nothing picked, the text
            ' box becomes empty.
            TextBox_add_danma.Text = danma.Trim
        Else
        End If
    End Sub


    ''' <summary>
    ''' Passes the checked front-area numbers and the current condition text to Form_LengZhuShui. On
    ''' OK it writes back the dialog's chosen numbers followed by ":min-max".
    ''' </summary>
    Private Sub Button_lenghaozhushui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_lenghaozhushui.Click
        Dim cc As CheckBox
        ' select_nos is cleared first so that numbers from an earlier click do not carry over into
        ' this one.
        Form_LengZhuShui.select_nos.Clear()
        For Each cc In Panel_redball.Controls
            If cc.Checked = True Then
                Form_LengZhuShui.select_nos.Add(cc.Text.Trim)
            Else
            End If
        Next

        Form_LengZhuShui.tiaojian = TextBox_linghao_zhushui.Text


        If Form_LengZhuShui.ShowDialog = DialogResult.OK Then
            Dim jieguo As New System.Text.StringBuilder

            Dim s As String
            For Each s In Form_LengZhuShui.zhshui_nos
                jieguo.Append(s & " ")
            Next

            ' Numbers "03" and "07" with min 1 and max 2 give "03 07 :1-2". The space before the
            ' colon comes from the last append in the loop.
            jieguo.Append(":" & Form_LengZhuShui.noselect_min & "-" & Form_LengZhuShui.noselect_max)
            TextBox_linghao_zhushui.Text = jieguo.ToString
            ' The tooltip repeats the whole string, so it can still be read when it is wider than
            ' the box.
            ToolTip.SetToolTip(TextBox_linghao_zhushui, TextBox_linghao_zhushui.Text)


        Else
        End If
    End Sub

    ''' <summary>
    ''' Same hand-off as the cold-number button, but the dialog returns banker numbers, which
    ''' classputongdantuo.get_nos formats for the text box.
    ''' </summary>
    Private Sub Button_putong_dantuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_putong_dantuo.Click
        Dim cc As CheckBox
        Form_PuTongDanTuo.select_nos.Clear()
        For Each cc In Panel_redball.Controls
            If cc.Checked = True Then
                Form_PuTongDanTuo.select_nos.Add(cc.Text.Trim)
            Else
            End If
        Next

        Form_PuTongDanTuo.dan_str = TextBox_putong_dantuo.Text
        If Form_PuTongDanTuo.ShowDialog = DialogResult.OK Then
            ' With five or more bankers the message is shown and TextBox_putong_dantuo keeps its
            ' previous text.
            If Form_PuTongDanTuo.dan_nos.Count > 4 Then
                MessageBox.Show("胆码不能大于4个，请重新选择胆码!!!", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Else
                TextBox_putong_dantuo.Text = classputongdantuo.get_nos(Form_PuTongDanTuo.dan_nos)
                ToolTip.SetToolTip(TextBox_putong_dantuo, TextBox_putong_dantuo.Text)
            End If
        Else
        End If
    End Sub

    Private Sub 选择全部号码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 选择全部号码ToolStripMenuItem.Click
        ' Selects all numbers in both the front and back panels. Random selection below touches
        ' only the front panel.
        class_selectno.fun_select_all(Panel_redball)
        class_selectno.fun_select_all(Panel_blueball)
    End Sub

    Private Sub 清空全部号码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 清空全部号码ToolStripMenuItem.Click
        class_selectno.fun_select_clear(Panel_blueball)
        class_selectno.fun_select_clear(Panel_redball)
    End Sub

    Private Sub 随机选号ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 随机选号ToolStripMenuItem.Click
        class_selectno.fun_select_jixuan(Panel_redball)
    End Sub

    Private Sub Button_Menu_guolv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Menu_guolv.Click
        ' Opens the filter menu just below the button, 23 pixels down from its top-left corner.
        ContextMenuStrip_guolv.Show(Button_Menu_guolv, 0, 23)
    End Sub

    Private Sub Button_Memu_jieguo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Memu_jieguo.Click
        ContextMenuStrip_jieguo.Show(Button_Memu_jieguo, 0, 23)
    End Sub

    ''' <summary>
    ''' Passes the checked front-area numbers and the existing groups to the grouping dialog. The
    ''' text box stores the groups separated by ";".
    ''' </summary>
    Private Sub Button_fengzhu_diejia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_fengzhu_diejia.Click
        Dim cc As CheckBox
        Form_FenZuDieHaoTouZhu.select_reds.Clear()

        For Each cc In Panel_redball.Controls
            If cc.Checked = True Then
                Form_FenZuDieHaoTouZhu.select_reds.Add(cc.Text.Trim)
            Else
            End If
        Next


        Form_FenZuDieHaoTouZhu.ListBox1.Items.Clear()

        Dim jieguo As String = TextBox_fengzhu_diejia.Text
        ' Splitting "a;;b" or a trailing ";" produces empty pieces. Blank pieces are skipped, so
        ' the list receives only real groups.
        Dim strs() As String = (jieguo.Split(";"))
        Dim s As String
        For Each s In strs
            If s.Trim <> "" Then
                Form_FenZuDieHaoTouZhu.ListBox1.Items.Add(s)
            End If
        Next
        If Form_FenZuDieHaoTouZhu.ShowDialog = DialogResult.OK Then
            Dim kq As New StringBuilder
            Dim a As String
            For Each a In Form_FenZuDieHaoTouZhu.ListBox1.Items
                kq.Append(a & ";")
            Next
            ' Each item was followed by ";", so removing the last character drops the trailing
            ' separator: items "a" and "b" give "a;b". An empty list leaves the text empty.
            If kq.Length > 0 Then
                kq.Remove(kq.Length - 1, 1)
            End If
            TextBox_fengzhu_diejia.Text = kq.ToString()
            ToolTip.SetToolTip(TextBox_fengzhu_diejia, TextBox_fengzhu_diejia.Text)
        Else
        End If
    End Sub

    Private Sub Button_weihao_diejia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_weihao_diejia.Click

        ' Calls the dialog's own clear handler first, so the tail-number list starts empty rather
        ' than being refilled from TextBox_weihao_diejia.
        Form_WeiHaoDieJia.Button_AllClear_Click(sender, e)
        If Form_WeiHaoDieJia.ShowDialog = DialogResult.OK Then
            Dim kq As New StringBuilder
            Dim a As String
            For Each a In Form_WeiHaoDieJia.ListBox1.Items
                kq.Append(a & ";")
            Next
            If kq.Length > 0 Then
                kq.Remove(kq.Length - 1, 1)
            End If
            TextBox_weihao_diejia.Text = kq.ToString
            ToolTip.SetToolTip(TextBox_weihao_diejia, TextBox_weihao_diejia.Text)
        Else
        End If
    End Sub

    ''' <summary>
    ''' The toolbar button and the menu item share this handler. Save and load all pass the form
    ''' itself to classFangAn.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click, 保存投注方案ToolStripMenuItem.Click
        classFangAn.saveAll(Me)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click, 调出投注方案ToolStripMenuItem.Click
        classFangAn.loadAll(Me)
    End Sub

    ''' <summary>
    ''' Two menu items load the bet settings through one handler, and the save handlers below are
    ''' paired the same way.
    ''' </summary>
    Private Sub 调出投注设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 调出投注设置ToolStripMenuItem.Click, 调出投注内容ToolStripMenuItem.Click
        classFangAn.loadTouZhu(Me)
    End Sub

    Private Sub 保存投注设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存投注设置ToolStripMenuItem.Click, 保存投注设置ToolStripMenuItem1.Click
        classFangAn.saveTouZhu(Me)
    End Sub

    Private Sub 调出过滤设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 调出过滤设置ToolStripMenuItem.Click, 调出过滤条件ToolStripMenuItem.Click
        classFangAn.loadGuoLv(Me)
    End Sub

    Private Sub 保存过滤设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存过滤设置ToolStripMenuItem.Click, 保存过滤条件ToolStripMenuItem.Click
        classFangAn.saveGuoLv(Me)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click, 中奖查询ToolStripMenuItem.Click
        Form_ZhongJianChaXun.ShowDialog()
    End Sub

    ''' <summary>
    ''' Configuration is written on every close through a new Class_FangAn, which reads its values
    ''' from this form.
    ''' </summary>
    Private Sub redblue_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim c As New Class_FangAn
        c.set_config(Me)
    End Sub

    Private Sub ToolStripButton_tuobiaozhoushi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_tuobiaozhoushi.Click, 图表分析ToolStripMenuItem.Click

        tubiao.Show()
        tubiao.Visible = True

    End Sub

    Private Sub ToolStripButton_fromcolse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_fromcolse.Click, 关闭系统ToolStripMenuItem.Click
        ' The form closes only after Yes. Me.Close raises FormClosing, so the configuration is
        ' also saved on this path.
        If MessageBox.Show("你是否要中止系统运行！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripButton_siteindex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_siteindex.Click
        System.Diagnostics.Process.Start("http://www.lotto-soft.example")
    End Sub

    Private Sub 新建投注方案ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建投注方案ToolStripMenuItem.Click
        class_selectno.fun_select_clear(Panel_blueball)
        class_selectno.fun_select_clear(Panel_redball)
        clear_tiaojian()
    End Sub


    Private Sub 清空过滤条件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 清空过滤条件ToolStripMenuItem.Click
        clear_tiaojian()
    End Sub

    ''' <summary>
    ''' Unchecks the 30 condition boxes CheckBox_select_1 to CheckBox_select_30, found by name
    ''' inside TabControl3. These are the same boxes guolv_gettiaojian reads. The min and max combo
    ''' boxes keep their values.
    ''' </summary>
    Private Sub clear_tiaojian()

        For i2 As Integer = 1 To 30
            DirectCast(s_c.findcontrol("CheckBox_select_" & i2.ToString, TabControl3), CheckBox).Checked = False
        Next
    End Sub

    ''' <summary>
    ''' Loads a saved bet file and keeps only the lines whose part before "|" splits on single
    ''' spaces into exactly five entries. It then resets the total, the page count and the grid.
    ''' </summary>
    Private Sub open_touzhujieguo()
        Dim opf As New OpenFileDialog
        opf.Title = "调出投注单"
        opf.Filter = "*.txt|*.txt"
        If opf.ShowDialog = DialogResult.OK Then
            Dim str() As String = File.ReadAllLines(opf.FileName)
            If str.Length > 0 Then
                zhongzhushuo = 0
                Dim lu As Short = 0
                arrList = New ArrayList
                For Each s As String In str
                    ' Line format: five front-area numbers, then optionally "|" and
                    ' comma-separated pairs. "01 02 03 04 05|01 02,03 04" adds 2 to the total, and
                    ' a line with no "|" adds 1.
                    Dim parts() As String = (s.Split("|"))
                    Dim ball() As String = (parts(0).Split(" "))
                    lu = 1
                    Dim stringArray As String()
                    ' Lines with any other entry count, including those with a double space, are
                    ' skipped and not added to arrList.
                    If ball.Length = 5 Then
                        If parts.Length > 1 Then
                            stringArray = (parts(1).Split(","))
                            zhongzhushuo = zhongzhushuo + lu * stringArray.Length
                        Else
                            zhongzhushuo = zhongzhushuo + lu
                        End If
                        arrList.Add(s)
                    End If
                Next
                ' Loaded lines count as single bets, so change_page omits the blue pairs,
                ' fuzhitodanshi leaves them as they are, and double-click editing is allowed.
                first_tz = False
                ' Integer division plus one page for any remainder: 25 lines at pagesize 10 give 3
                ' pages.
                pageCount = arrList.Count \ pagesize
                If arrList.Count Mod pagesize > 0 Then

                    pageCount = pageCount + 1
                End If
                change_page(1, first_tz, blue_ary)
                Label_allzhushuo.Text = zhongzhushuo & "注"
                Label_allpage.Text = pageCount & "页"
                If arrList.Count > 16 Then
                    DataGridView_touzhu.Columns(1).Width = 150
                Else
                    DataGridView_touzhu.Columns(1).Width = 170
                End If
                Array.Clear(str, 0, str.Length - 1)

            Else
                MessageBox.Show("您所调取的投注单为空！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Rejects an empty list. Otherwise it expands compound bets with fuzhitodanshi, so the file
    ''' holds one line per entry of the expanded arrList, the same line form open_touzhujieguo reads
    ''' back.
    ''' </summary>
    Private Sub save_tuozhujieguo()

        If arrList.Count = 0 Then
            MessageBox.Show("请您投注后再保存！！", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Else
            Dim arrbuild As New StringBuilder

            ' fuzhitodanshi replaces arrList and clears first_tz. Saving therefore also changes
            ' later paging, which no longer appends blue pairs.
            fuzhitodanshi()
            Dim jieguo As String
            For Each jieguo In arrList
                arrbuild.AppendLine(jieguo)
            Next


            Dim svf As New SaveFileDialog
            svf.Title = "保存投注单"
            svf.FileName = "超级大乐透投注单"
            svf.Filter = "*.txt|*.txt"
            If svf.ShowDialog = DialogResult.OK Then
                ' False overwrites an existing file instead of appending. Cancelling the dialog
                ' writes nothing.
                My.Computer.FileSystem.WriteAllText(svf.FileName, arrbuild.ToString, False)
            End If
            arrbuild.Remove(0, arrbuild.Length)
            svf.Dispose()

        End If


    End Sub

    Private Sub ToolStripMenuItem保存投注结果_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem保存投注结果.Click, 保存投注结果ToolStripMenuItem.Click
        save_tuozhujieguo()

    End Sub

    Private Sub ToolStripMenuItem调出投注结果_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem调出投注结果.Click, 调出投注结果ToolStripMenuItem.Click

        open_touzhujieguo()
    End Sub

    Private Sub ToolStripButton_开奖数据下载_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_开奖数据下载.Click, 开奖数据下载ToolStripMenuItem.Click
        down_kjhm()

    End Sub

    ''' <summary>
    ''' Downloads the history archive into the data folder under the program directory, writes it to
    ''' disk with a progress bar, and extracts it into that same folder.
    ''' </summary>
    Private Sub down_kjhm()
        Dim stream As IO.FileStream = Nothing
        Dim response As System.Net.HttpWebResponse = Nothing
        Try

            Dim path As String = Application.StartupPath & "\data\"
            Dim webclient As New System.Net.WebClient()
            Dim request As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("http://www.lotto-soft.example"), System.Net.HttpWebRequest)
            response = CType(request.GetResponse(), System.Net.HttpWebResponse)
            Application.DoEvents()


            '创建本地文件写入流
            stream = New IO.FileStream(path & "daletou.zip", System.IO.FileMode.Create, IO.FileAccess.Write)
            progress = New progress
            progress.Label.Text = "正在下载最新开奖数据！！！"
            progress.Show()
            progress.Visible = True
            Application.DoEvents()
            ' DownloadData blocks until the whole file has arrived. The progress bar only covers
            ' the byte-by-byte write to disk that follows.
            Dim by() = webclient.DownloadData("http://www.lotto-soft.example/dltsoft/daletou.zip")
            Application.DoEvents()
            progress.PB.Maximum = by.Length
            progress.PB.Minimum = 0

            ' PB.Value runs from 0 to Length-1, which stays within Maximum. DoEvents runs at i =
            ' 0, 1000, 2000 and so on, keeping the window responsive without pumping messages on
            ' every byte.
            For i As Integer = 0 To by.Length - 1
                stream.WriteByte(by(i))
                progress.PB.Value = i
                If i Mod 1000 = 0 Then
                    Application.DoEvents()
                End If
            Next
            stream.Close()
            progress.Dispose()
            progress.Close()
            response.Close()
            ' conn stays closed while the archive is extracted into the data folder and is opened
            ' again only after extraction returns.
            conn.Close()
            ' The manager receives the folder and the archive path. DeCompressFile then extracts
            ' into that same folder, replacing the files there.
            Dim fz As New zipUnzip.ZipFileManager(path, path & "daletou.zip")
            fz.DeCompressFile(path)
            conn.Open()
            MsgBox("历史开奖号码下载成功!!!!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "系统提示")
        Catch
            ' A failed unzip leaves conn closed: open it again for the jobs that follow.
            If conn.State = ConnectionState.Closed Then conn.Open()
            MsgBox("在线下载数据过程中出错，可能进网络连接失败或者" & vbCrLf & "防火墙阻止了数据下载,请查正后再次重试!!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "系统提示")
        Finally
            ' Closed on the failure path too, so that a later try can connect and open daletou.zip again.
            If stream IsNot Nothing Then stream.Close()
            If response IsNot Nothing Then response.Close()
            If progress IsNot Nothing Then progress.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Silent version check run from the timer. It empties the update folder, fetches update.xml,
    ''' and offers the updater only if the remote version is higher. A download failure ends without
    ''' a message.
    ''' </summary>
    Private Sub update_auto_click()

        ' Stopping the timer here, as well as in Timer_update_Tick, means a direct call also ends
        ' the timer.
        Timer_update.Stop()
        Dim pa As String = Application.StartupPath & "\update\"
        ' Delete with True removes the folder and its contents, and both branches end with an
        ' empty folder. Only the freshly downloaded file is then read.
        If System.IO.Directory.Exists(pa) Then
            System.IO.Directory.Delete(pa, True)
            System.IO.Directory.CreateDirectory(pa)
        Else
            System.IO.Directory.CreateDirectory(pa)

        End If

        Dim data1() As Byte
        Try
            Dim wb As New System.Net.WebClient

            Application.DoEvents()
            data1 = wb.DownloadData("http://www.lotto-soft.example/dltsoft/update.xml")
            My.Computer.FileSystem.WriteAllBytes(pa & "update.xml", data1, False)
        Catch
            Exit Sub
        End Try
        ' Compares the "版本" value in the downloaded file with the one beside the program, as
        ' Single. For example, 2.1 against 2.0 prompts the user. An equal or lower remote version
        ' does nothing, and a non-numeric value makes CSng throw.
        If CSng(other.ReadConfig(Application.StartupPath & "\update\update.xml", "版本")) > CSng(other.ReadConfig(Application.StartupPath & "\update.xml", "版本")) Then
            If MessageBox.Show("系统检测到超级大乐透优化大师有最新版本，是否升级！！！。", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                ' Starts the updater as a separate process. This form stays open.
                System.Diagnostics.Process.Start(Application.StartupPath & "\update.exe")

            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' On its tick the timer points the news browser at the configured address, then runs the
    ''' silent update check once.
    ''' </summary>
    Private Sub Timer_update_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_update.Tick
        WebBrowser_zhixun.Navigate(My.Settings.资讯网址)
        Timer_update.Stop()
        update_auto_click()
    End Sub

    ''' <summary>
    ''' Same check as update_auto_click, but it reports download failure and the already-latest
    ''' case, and it leaves Timer_update alone.
    ''' </summary>
    Private Sub update_click()
        Dim pa As String = Application.StartupPath & "\update\"
        If System.IO.Directory.Exists(pa) Then
            System.IO.Directory.Delete(pa, True)
            System.IO.Directory.CreateDirectory(pa)
        Else
            System.IO.Directory.CreateDirectory(pa)

        End If

        Dim data1() As Byte
        Try
            Dim wb As New System.Net.WebClient

            Application.DoEvents()
            data1 = wb.DownloadData("http://www.lotto-soft.example/dltsoft/update.xml")
            My.Computer.FileSystem.WriteAllBytes(pa & "update.xml", data1, False)
        Catch
            MessageBox.Show("获取升级信息失败！！", "系统提示", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try
        If CSng(other.ReadConfig(Application.StartupPath & "\update\update.xml", "版本")) > CSng(other.ReadConfig(Application.StartupPath & "\update.xml", "版本")) Then
            If MessageBox.Show("系统检测到超级大乐透优化大师有最新版本，是否升级！！！。", "系统提示", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                System.Diagnostics.Process.Start(Application.StartupPath & "\update.exe")
            End If
        Else
            ' Reached when the remote version is equal to or lower than the local one.
            MessageBox.Show("超级大乐透优化大师软件已经是最新版本！此时不需要升级。", "系统提示", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)


        End If

    End Sub

    Private Sub ToolStripButton_在线升级_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_在线升级.Click, 软件在线升级ToolStripMenuItem.Click
        update_click()
    End Sub

    Private Sub 开奖详细数据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 开奖详细数据ToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.lotto-soft.example/")
    End Sub

    Private Sub 选号技ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 选号技ToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.lotto-soft.example/")
    End Sub

    Private Sub 论坛交流ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 论坛交流ToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.lotto-soft.example/")
    End Sub

    Private Sub ToolStripButton_专家预测_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 专家预测ToolStripMenuItem1.Click, ToolStripButton_专家预测.Click
        System.Diagnostics.Process.Start("http://www.lotto-soft.example/about/tg.aspx")
    End Sub

    Private Sub ToolStripButton_用户注册_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_用户注册.Click, 软件注册ToolStripMenuItem.Click
        ' Shows the registration form with a reference back to this form, opened on tab 0. The
        ' purchase item below opens tab 1.
        reg.Show()
        reg.Visible = True
        reg.frm = Me
        reg.TabControl1.SelectedIndex = 0
    End Sub

    Private Sub 购买方式ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 购买方式ToolStripMenuItem.Click
        reg.Show()
        reg.Visible = True
        reg.frm = Me
        reg.TabControl1.SelectedIndex = 1
    End Sub

    Private Sub Timer_任务栏时间_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_任务栏时间.Tick
        ' Uses the current culture's default date and time format, refreshed on each tick.
        ToolStripStatusLabel_当前时间.Text = System.DateTime.Now.ToString
    End Sub

    ''' <summary>
    ''' Counts the enabled, checked numbers in both panels and shows the number of bets, computed as
    ''' C(reds,5) times C(blues,2).
    ''' </summary>
    Private Sub xuanhaomoshi()
        Dim cc As CheckBox
        Dim sbshuo As Short = 0
        Dim rbshuo As Short = 0
        Dim fzshuo As Integer = 1
        Dim i As Short = 0
        For Each cc In Panel_blueball.Controls
            If cc.Checked = True And cc.Enabled Then
                sbshuo = sbshuo + 1
            Else
            End If
        Next

        For Each cc In Panel_redball.Controls
            If cc.Checked = True And cc.Enabled Then
                rbshuo = rbshuo + 1
            Else
            End If
        Next
        ' The product of the five numbers rbshuo-4 to rbshuo, divided by 120, is C(rbshuo,5).
        ' Seven reds give 3×4×5×6×7 = 2520, and 2520/120 = 21. With four or fewer reds, fzshuo
        ' stays 1 and CInt(1/120) gives 0.
        If rbshuo > 4 Then
            For i = rbshuo - 4 To rbshuo
                fzshuo = fzshuo * i
            Next i
        End If
        fzshuo = CInt(fzshuo / 120)
        ' Multiplies by C(sbshuo,2): three blues give 21×3×2/2 = 63. With zero or one blue, the
        ' count is left unchanged.
        If sbshuo > 1 Then fzshuo = fzshuo * sbshuo * (sbshuo - 1) / 2

        ToolStripStatusLabel_选号模式.Text = "原式：" & rbshuo & "个前区号码，" & sbshuo & "个后区号码，共" & fzshuo & "注"
    End Sub

End Class
