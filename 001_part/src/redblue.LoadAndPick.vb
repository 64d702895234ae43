' Builds the lottery number-picking form: loading it creates 35 front-area and 12 back-area toggle
' buttons, opens the Jet database connection, sets the enabled state of the filter-condition rows,
' checks registration and shows the version. Filter rows 1 to 30 each have a select checkbox,
' min/max combos, a blue checkbox and an error checkbox, all found by names built from the row
' number. Every handler that toggles a row repeats the same enable rules, so a rule change must be
' made in each of them. The selection buttons pass their panel to class_selectno, and the
' single-position buttons round-trip through the form_xuanhao dialog.
Imports System.Data.OleDb
Imports System.Security.Cryptography

Partial Public Class redblue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Status-bar label that shows the registration state set during Load.
    ''' </summary>
    Public WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' Shared across instances; Load sets it to 1 only when the stored registration hash matches,
    ''' otherwise 0.
    ''' </summary>
    Public Shared reg_succ As Short = 0    '0|未注册；1|已注册

    ''' <summary>
    ''' Order matters: the ball buttons and connection come first, and open_tiaojian runs after
    ''' get_config so it reads whatever checkbox states are current at that point.
    ''' </summary>
    Private Sub redblue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    
        ' Buttons are named "r01" to "r35". The leading "r" is what ckboxArray_checkchange uses to
        ' colour them red.
        redball(35, "r", Panel_redball)    '生成红色号
        redball(12, "b", Panel_blueball)    '生成蓝色号

        ' The database file is data\daletou.mdb under the startup folder. Open is not guarded, so
        ' a missing file or provider makes Load throw.
        conn = New System.Data.OleDb.OleDbConnection()
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data source=" & Application.StartupPath & "\data\daletou.mdb"
        conn.Open()

        class_selectno = New SelectNo


        ' Index 3 is removed before index 2. Removing 2 first would shift the old page 3 down to
        ' index 2, and the wrong page would go.
        TabControl3.TabPages.RemoveAt(3)
        TabControl3.TabPages.RemoveAt(2)
        Dim class_fangan As New Class_FangAn
        class_fangan.get_config(Me)
        open_tiaojian()

        ' If other.SerialN throws, aaa stays "0" and the derived code is built from that.
        Dim aaa As String = "0"  '序列号
        ' Declared as String but holding a number, so CLng converts it back when it is added.
        Dim str_count As String = 3572468019 '密钥

        Try
            aaa = other.SerialN
        Catch ex As Exception
        End Try
        ' The shown code is the last 10 digits of Val(aaa) plus str_count. For example, aaa
        ' "12345678901" gives 15918146920, which becomes "5918146920". That string goes through
        ' other.zhuce and HashTextMD5, and the result must equal My.Settings.reg_SerialN.
        If Module_Public.HashTextMD5(other.zhuce(Microsoft.VisualBasic.Right(CStr(CLng(Val(aaa)) + CLng(str_count)), 10))) = My.Settings.reg_SerialN Then
            reg_succ = 1
            ToolStripStatusLabel2.Text = "授权状态：已注册"
            Me.Text = Me.Text & "---http://www.lotto-helper.example"
        Else
            reg_succ = 0
            ' Unregistered installs show in the title the same 10-digit code that the check above
            ' hashes.
            Me.Text = Me.Text & "---软件序列号：" & Microsoft.VisualBasic.Right(CStr(CLng(Val(aaa)) + CLng(str_count)), 10)
            ToolStripStatusLabel2.Text = "授权状态：未注册"
        End If

        ' Double.Parse throws if the value read is not a number, and that aborts the rest of Load.
        ' The value is saved to settings before it is displayed.
        My.Settings.软件版本 = Double.Parse(other.ReadConfig(Application.StartupPath & "\update.xml", "版本"))
        My.Settings.Save()
        ' "#0.00" always shows two decimals, so 2.5 is shown as "2.50".
        ToolStripStatusLabe_version.Text = "系统版本：" & My.Settings.软件版本.ToString("#0.00") & "版"
        Me.Timer_update.Start()
    End Sub

    '打开条件
    Private Sub open_tiaojian()


        For i As Integer = 1 To 30
            If CType(s_c.findcontrol("CheckBox_select_" & i, TabControl3), CheckBox).Checked = True Then
                CType(s_c.findcontrol("ComboBox_min_" & i, TabControl3), ComboBox).Enabled = True
                CType(s_c.findcontrol("ComboBox_max_" & i, TabControl3), ComboBox).Enabled = True
                If Array.IndexOf(tiaojian_blue_not_Enabled, i.ToString("00")) = -1 Then
                    CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Enabled = True
                Else
                    CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Enabled = False
                End If
                If CheckBox_allerror.Checked = True Then
                    CType(s_c.findcontrol("CheckBox_error" & i, TabControl3), CheckBox).Enabled = True
                Else
                    CType(s_c.findcontrol("CheckBox_error" & i, TabControl3), CheckBox).Enabled = False
                End If
            Else
                CType(s_c.findcontrol("ComboBox_min_" & i, TabControl3), ComboBox).Enabled = False
                CType(s_c.findcontrol("ComboBox_max_" & i, TabControl3), ComboBox).Enabled = False
                CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Enabled = False
                CType(s_c.findcontrol("CheckBox_error" & i, TabControl3), CheckBox).Enabled = False
            End If
        Next

        ' Setting Checked raises CheckedChanged only when the value changes. check_allerror is
        ' therefore called directly so the error range combos end up disabled even when no event
        ' fired.
        CheckBox_allerror.Checked = False
        CheckBox_select_1.Checked = True
        check_allerror()

    End Sub

    Private Sub Button_menu_touzhu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_menu_touzhu.Click
        ' Drops the bet menu 23 pixels below the button's top-left corner.
        ContextMenuStrip_touzhu.Show(Button_menu_touzhu, 0, 23)
    End Sub

    '生成红色球
    Private Sub redball(ByVal ball_count As Int16, ByVal flag As String, ByVal ball_panel As Panel)

        Dim mycheckbox As CheckBox

        Dim row As Integer = 0
        Dim line As Integer = 0
        For i As Integer = 1 To ball_count
            mycheckbox = New CheckBox
            ' Names are the flag plus two digits, so "b" and 7 give "b07". Other code relies on
            ' the prefix.
            mycheckbox.Name = flag & Format(i, "00")
            mycheckbox.TabIndex = i
            If 27 * line + 25 < ball_panel.Width Then
                line += 1
            Else
                line = 1
                row += 1
            End If
            mycheckbox.Left = 27 * (line - 1)
            mycheckbox.Top = 3 + 27 * row
            mycheckbox.Font = New System.Drawing.Font("宋体", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            mycheckbox.TextAlign = ContentAlignment.MiddleCenter
            mycheckbox.Appearance = Appearance.Button
            mycheckbox.Size = New Size(25, 24)
            mycheckbox.ForeColor = Color.Black
            mycheckbox.Cursor = Windows.Forms.Cursors.Hand
            mycheckbox.Text = Format(i, "00")

            ball_panel.Controls.Add(mycheckbox)
            ' Every generated button shares one handler, so bulk operations that change many boxes
            ' call it once per box.
            AddHandler mycheckbox.CheckedChanged, AddressOf ckboxArray_checkchange
        Next
    End Sub

    '选择红色球
    Private Sub ckboxArray_checkchange(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Late-bound access on sender; only the CheckBoxes wired in redball reach here.
        If sender.checked Then
            If CType(sender, CheckBox).Name.IndexOf("r") = 0 Then
                sender.ForeColor = Color.Red
            Else
                sender.ForeColor = Color.Blue
            End If

        Else
            sender.ForeColor = Color.Black
        End If
        xuanhaomoshi()
    End Sub

    ''' <summary>
    ''' One handler for the paging and group buttons. Hovering raises the button and draws it in
    ''' standard style so it stands out from the flat layout.
    ''' </summary>
    Private Sub Button_firstpage_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_firstpage.MouseHover, Button_previouspage.MouseHover, Button_nextpage.MouseHover, Button_endpage.MouseHover, Button_gopage.MouseHover, Button_cga_select.MouseHover, Button_cga_blueball.MouseHover, Button_cga_error.MouseHover, Button_cgb_select.MouseHover, Button_cgb_blueball.MouseHover, Button_cgb_error.MouseHover, Button_gja_select.MouseHover, Button_gja_error.MouseHover, Button_gjb_select.MouseHover, Button_gjb_error.MouseHover

        CType(sender, Button).FlatStyle = FlatStyle.Standard
        CType(sender, Button).BringToFront() '设置控件在最前面
    End Sub

    Private Sub Button_firstpage_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_firstpage.MouseLeave, Button_previouspage.MouseLeave, Button_nextpage.MouseLeave, Button_endpage.MouseLeave, _
        Button_gopage.MouseLeave, Button_cga_select.MouseLeave, Button_cga_blueball.MouseLeave, Button_cga_error.MouseLeave, Button_cgb_select.MouseLeave, Button_cgb_blueball.MouseLeave, Button_cgb_error.MouseLeave, Button_gja_select.MouseLeave, Button_gja_error.MouseLeave, _
        Button_gjb_select.MouseLeave, Button_gjb_error.MouseLeave

        CType(sender, Button).FlatStyle = FlatStyle.Flat
        ' Leaving a button restores the flat style and moves focus to the bet grid.
        DataGridView_touzhu.Focus()
    End Sub

    Private Sub 数据图表ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 数据图表ToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The front-area and back-area buttons forward their own panel to class_selectno. "前区" and
    ''' "后区" pass the area label with the panel.
    ''' </summary>
    Private Sub Button_redball_input_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_redball_input.Click
        class_selectno.fun_input_no("前区", Panel_redball)
    End Sub

    Private Sub Button_blueball_input_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_blueball_input.Click
        class_selectno.fun_input_no("后区", Panel_blueball)
    End Sub

    Private Sub Button_redball_all_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_redball_all.Click
        class_selectno.fun_select_all(Panel_redball)
    End Sub

    Private Sub Button_redball_clear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_redball_clear.Click
        class_selectno.fun_select_clear(Panel_redball)
    End Sub

    Private Sub Button_redball_Instead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_redball_Instead.Click
        class_selectno.fun_select_invert(Panel_redball)
    End Sub

    Private Sub Button_redball_Stochastic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_redball_Stochastic.Click
        class_selectno.fun_select_jixuan(Panel_redball)
    End Sub

    Private Sub Button_blueball_all_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_blueball_all.Click
        class_selectno.fun_select_all(Panel_blueball)
    End Sub

    Private Sub Button_blueball_clear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_blueball_clear.Click
        class_selectno.fun_select_clear(Panel_blueball)
    End Sub

    Private Sub Button_blueball_Instead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_blueball_Instead.Click
        class_selectno.fun_select_invert(Panel_blueball)
    End Sub

    Private Sub Button_blueball_Stochastic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_blueball_Stochastic.Click
        class_selectno.fun_select_jixuan(Panel_blueball)
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so the panel is re-synced with partial input as it is typed.
    ''' </summary>
    Private Sub TextBox_redball_input_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_redball_input.TextChanged
        class_selectno.fun_luru(TextBox_redball_input, Panel_redball)
    End Sub

    Private Sub TextBox_blueball_input_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_blueball_input.TextChanged
        class_selectno.fun_luru(TextBox_blueball_input, Panel_blueball)
    End Sub

    ''' <summary>
    ''' Finds the paired text box by swapping "CheckBox" for "TextBox" in the name, so
    ''' CheckBox_redball_3 highlights TextBox_redball_3. Each pair must keep matching names.
    ''' </summary>
    Private Sub CheckBox_redball_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_redball_1.CheckedChanged, CheckBox_redball_2.CheckedChanged, CheckBox_redball_3.CheckedChanged, CheckBox_redball_4.CheckedChanged, CheckBox_redball_5.CheckedChanged, CheckBox_redball_6.CheckedChanged, CheckBox_blueball_1.CheckedChanged
        If (CType(sender, CheckBox).Checked) Then
            CType(s_c.findcontrol(CType(sender, CheckBox).Name.Replace("CheckBox", "TextBox"), TabControl_xuanhao), TextBox).BackColor = SystemColors.ActiveCaptionText
        Else
            CType(s_c.findcontrol(CType(sender, CheckBox).Name.Replace("CheckBox", "TextBox"), TabControl_xuanhao), TextBox).BackColor = SystemColors.Control
        End If


    End Sub

    Private Sub Button_redball_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_1.Click, Button_redball_2.Click, Button_redball_3.Click, Button_redball_4.Click, Button_redball_5.Click, Button_redball_6.Click, Button_blueball_1.Click
        form_xuanhao.Dispose()
        Dim select_no As String = ""
        ' The position is chosen by TabIndex - 1, so these buttons must have TabIndex 1 to 7.
        ' TabIndex 1 is front position one with max 35, and TabIndex 7 is the back position with
        ' max 12.
        Select Case CType(sender, Button).TabIndex - 1
            Case 0
                form_xuanhao.max = 35
                form_xuanhao.ball_name = "选择前区号码一"
                select_no = TextBox_redball_1.Text
            Case 1
                form_xuanhao.max = 35
                form_xuanhao.ball_name = "选择前区号码二"
                select_no = TextBox_redball_2.Text
            Case 2
                form_xuanhao.max = 35
                form_xuanhao.ball_name = "选择前区号码三"
                select_no = TextBox_redball_3.Text
            Case 3
                form_xuanhao.max = 35
                form_xuanhao.ball_name = "选择前区号码四"
                select_no = TextBox_redball_4.Text
            Case 4
                form_xuanhao.max = 35
                form_xuanhao.ball_name = "选择前区号码五"
                select_no = TextBox_redball_5.Text
            Case 5
                form_xuanhao.max = 35
                form_xuanhao.ball_name = "选择前区号码六"
                select_no = TextBox_redball_6.Text
            Case 6
                form_xuanhao.max = 12
                form_xuanhao.ball_name = "选择后区号码"
                select_no = TextBox_blueball_1.Text
        End Select

        ' The current text is handed to the dialog so it can preselect the numbers already chosen
        ' for that position.
        form_xuanhao.select_number = select_no
        form_xuanhao.Text = form_xuanhao.Text & "---" & form_xuanhao.ball_name

        If form_xuanhao.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim str_xuanhao As String = ""
            ' Collects the checked boxes in the dialog panel in control order, joined by spaces,
            ' such as " 03 17 28", which is trimmed below.
            For Each ctrl As CheckBox In form_xuanhao.Panel_redball.Controls
                If ctrl.Checked = True Then
                    str_xuanhao = str_xuanhao & " " & ctrl.Text
                End If
            Next


            ' An empty pick leaves the existing text and checkbox untouched.
            If str_xuanhao.Trim <> "" Then
                Select Case CType(sender, Button).TabIndex - 1
                    Case 0
                        TextBox_redball_1.Text = str_xuanhao.Trim
                        ' Checking the box also fires the CheckBox_redball handler above, which
                        ' highlights the text box.
                        CheckBox_redball_1.Checked = True
                    Case 1
                        TextBox_redball_2.Text = str_xuanhao.Trim
                        CheckBox_redball_2.Checked = True
                    Case 2
                        TextBox_redball_3.Text = str_xuanhao.Trim
                        CheckBox_redball_3.Checked = True
                    Case 3
                        TextBox_redball_4.Text = str_xuanhao.Trim
                        CheckBox_redball_4.Checked = True
                    Case 4
                        TextBox_redball_5.Text = str_xuanhao.Trim
                        CheckBox_redball_5.Checked = True
                    Case 5
                        TextBox_redball_6.Text = str_xuanhao.Trim
                        CheckBox_redball_6.Checked = True
                    Case 6
                        TextBox_blueball_1.Text = str_xuanhao.Trim
                        CheckBox_blueball_1.Checked = True

                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' The row is taken from the sender's TabIndex, so CheckBox_select_n must have TabIndex n. It
    ''' applies the same per-row enable rules as open_tiaojian, but to one row only.
    ''' </summary>
    Private Sub CheckBox_select_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_select_1.CheckedChanged, CheckBox_select_2.CheckedChanged, CheckBox_select_3.CheckedChanged, CheckBox_select_4.CheckedChanged, CheckBox_select_5.CheckedChanged, CheckBox_select_6.CheckedChanged, CheckBox_select_7.CheckedChanged, CheckBox_select_8.CheckedChanged, CheckBox_select_9.CheckedChanged, CheckBox_select_10.CheckedChanged, CheckBox_select_11.CheckedChanged, CheckBox_select_12.CheckedChanged, CheckBox_select_13.CheckedChanged, CheckBox_select_14.CheckedChanged, CheckBox_select_15.CheckedChanged, CheckBox_select_16.CheckedChanged, CheckBox_select_17.CheckedChanged, CheckBox_select_18.CheckedChanged, CheckBox_select_19.CheckedChanged, CheckBox_select_20.CheckedChanged, CheckBox_select_21.CheckedChanged, CheckBox_select_22.CheckedChanged, CheckBox_select_23.CheckedChanged, CheckBox_select_24.CheckedChanged, CheckBox_select_25.CheckedChanged, CheckBox_select_26.CheckedChanged, CheckBox_select_27.CheckedChanged, CheckBox_select_28.CheckedChanged, CheckBox_select_29.CheckedChanged, CheckBox_select_30.CheckedChanged

        If CType(sender, CheckBox).Checked = True Then
            CType(s_c.findcontrol("ComboBox_min_" & CType(sender, CheckBox).TabIndex, TabControl3), ComboBox).Enabled = True
            CType(s_c.findcontrol("ComboBox_max_" & CType(sender, CheckBox).TabIndex, TabControl3), ComboBox).Enabled = True
            If Array.IndexOf(tiaojian_blue_not_Enabled, CType(sender, CheckBox).TabIndex.ToString("00")) = -1 Then
                CType(s_c.findcontrol("CheckBox_blue" & CType(sender, CheckBox).TabIndex, TabControl3), CheckBox).Enabled = True
            Else
                CType(s_c.findcontrol("CheckBox_blue" & CType(sender, CheckBox).TabIndex, TabControl3), CheckBox).Enabled = False
            End If

            If CheckBox_allerror.Checked = True Then
                CType(s_c.findcontrol("CheckBox_error" & CType(sender, CheckBox).TabIndex, TabControl3), CheckBox).Enabled = True
            Else
                CType(s_c.findcontrol("CheckBox_error" & CType(sender, CheckBox).TabIndex, TabControl3), CheckBox).Enabled = False
            End If

        Else
            CType(s_c.findcontrol("ComboBox_min_" & CType(sender, CheckBox).TabIndex, TabControl3), ComboBox).Enabled = False
            CType(s_c.findcontrol("ComboBox_max_" & CType(sender, CheckBox).TabIndex, TabControl3), ComboBox).Enabled = False
            CType(s_c.findcontrol("CheckBox_blue" & CType(sender, CheckBox).TabIndex, TabControl3), CheckBox).Enabled = False
            CType(s_c.findcontrol("CheckBox_error" & CType(sender, CheckBox).TabIndex, TabControl3), CheckBox).Enabled = False
        End If
    End Sub

    Private Sub CheckBox_allerror_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_allerror.CheckedChanged
        check_allerror()
    End Sub

    ''' <summary>
    ''' Only selected rows have their error checkbox updated, because the select handlers already
    ''' keep the error checkboxes of unselected rows disabled. The overall error min/max combos then
    ''' follow CheckBox_allerror.
    ''' </summary>
    Private Sub check_allerror()
        For i As Integer = 1 To 30

            If CType(s_c.findcontrol("CheckBox_select_" & i, TabControl3), CheckBox).Checked = True Then
                If CheckBox_allerror.Checked = True Then
                    CType(s_c.findcontrol("CheckBox_error" & i, TabControl3), CheckBox).Enabled = True
                Else
                    CType(s_c.findcontrol("CheckBox_error" & i, TabControl3), CheckBox).Enabled = False
                End If
            End If

        Next

        If CheckBox_allerror.Checked = True Then
            ComboBox_error_min.Enabled = True
            ComboBox_error_max.Enabled = True
        Else
            ComboBox_error_min.Enabled = False
            ComboBox_error_max.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each group button covers 15 rows starting after its TabIndex: TabIndex 0 gives rows 1 to 15,
    ''' and 15 gives rows 16 to 30. Rows above 30 use a TextBox_i instead of combos.
    ''' </summary>
    Private Sub Button_cga_select_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_cga_select.Click, Button_cgb_select.Click, Button_gja_select.Click, Button_gjb_select.Click
        Dim i As Integer
        Dim count_start As Integer = 1 + CType(sender, Button).TabIndex '起始位置
        Dim count_end As Integer = 15 + CType(sender, Button).TabIndex '结束位置
        ' Stays True only if every row in the range is already selected. The second loop then
        ' unselects them all; otherwise it selects them all.
        Dim is_select As Boolean = True '标记
        Try
            For i = count_start To count_end
                If CType(s_c.findcontrol("CheckBox_select_" & i, TabControl3), CheckBox).Checked = False Then
                    is_select = False
                End If
            Next
        Catch ex As Exception
            MsgBox(i)
            ' If a lookup in the range throws, the range is cut to the rows before the one that
            ' failed, so the second loop skips rows that are not there.
            count_end = i - 1
        End Try
        '设置标记：False 时设置为选中，TRUE时设置为未选择
        For i = count_start To count_end
            If is_select = True Then
                CType(s_c.findcontrol("CheckBox_select_" & i, TabControl3), CheckBox).Checked = False
            Else
                CType(s_c.findcontrol("CheckBox_select_" & i, TabControl3), CheckBox).Checked = True
            End If

            ' The enable rules are re-applied here, because each row's enable state depends on its
            ' new Checked value.
            If CType(s_c.findcontrol("CheckBox_select_" & i, TabControl3), CheckBox).Checked = True Then
                If i > 30 Then
                    '针对任三，任四指定的条件按钮可用
                    CType(s_c.findcontrol("TextBox_" & i, TabControl3), TextBox).Enabled = True
                Else
                    CType(s_c.findcontrol("ComboBox_min_" & i, TabControl3), ComboBox).Enabled = True
                    CType(s_c.findcontrol("ComboBox_max_" & i, TabControl3), ComboBox).Enabled = True
                    If Array.IndexOf(tiaojian_blue_not_Enabled, i.ToString("00")) = -1 Then
                        CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Enabled = True
                    Else
                        CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Enabled = False
                    End If
                End If

                If CheckBox_allerror.Checked = True Then
                    CType(s_c.findcontrol("CheckBox_error" & i, TabControl3), CheckBox).Enabled = True
                Else
                    CType(s_c.findcontrol("CheckBox_error" & i, TabControl3), CheckBox).Enabled = False
                End If
            Else

                If i > 30 Then
                    '针对任三，任四指定的条件按钮不可用
                    CType(s_c.findcontrol("TextBox_" & i, TabControl3), TextBox).Enabled = False
                Else
                    CType(s_c.findcontrol("ComboBox_min_" & i, TabControl3), ComboBox).Enabled = False
                    CType(s_c.findcontrol("ComboBox_max_" & i, TabControl3), ComboBox).Enabled = False
                    CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Enabled = False
                End If

                ' An unselected row's error checkbox is disabled whatever CheckBox_allerror says.
                CType(s_c.findcontrol("CheckBox_error" & i, TabControl3), CheckBox).Enabled = False
            End If

        Next
    End Sub

    ''' <summary>
    ''' Rows listed in tiaojian_blue_not_Enabled are ignored when deciding whether the group counts
    ''' as all selected. They are left unchecked in both directions, so those rows never end up with
    ''' a checked blue box.
    ''' </summary>
    Private Sub Button_cga_blueball_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_cga_blueball.Click, Button_cgb_blueball.Click
        '全选蓝球
        Dim i As Integer
        Dim count_start As Integer = 1 + CType(sender, Button).TabIndex '起始位置
        Dim count_end As Integer = 15 + CType(sender, Button).TabIndex '结束位置
        Dim is_select As Boolean = True '标记

        '查找蓝球，判定当前是选择还是非选择
        For i = count_start To count_end
            If CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Checked = False Then
                If Array.IndexOf(tiaojian_blue_not_Enabled, i.ToString("00")) = -1 Then
                    is_select = False
                End If
            End If
        Next

        '设置蓝球全选
        For i = count_start To count_end
            If is_select = True Then
                CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Checked = False
            Else
                If Array.IndexOf(tiaojian_blue_not_Enabled, i.ToString("00")) = -1 Then
                    CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Checked = True
                Else
                    CType(s_c.findcontrol("CheckBox_blue" & i, TabControl3), CheckBox).Checked = False
                End If
            End If
        Next

    End Sub


End Class
