''' <summary>
''' Lets the user edit one pick of front-area (red, 01–35) and back-area (blue, 01–12) numbers,
''' passed in and returned through select_no as "front|back". Load builds a grid of toggle-button
''' check boxes in each panel, checking those found in select_no and counting them. Each check
''' change updates the two counts and recomputes the ticket total through get_zhu. Button1 requires
''' exactly five front numbers, then rebuilds select_no from the checked boxes, writing the back
''' numbers as every pair of checked blues.
''' </summary>
Public Class Form_Edit_JieGuo
    Private class_selectno As New SelectNo()
    Public select_no As String
    ''' <summary>
    ''' back_zhu is the total at load; new_zhu is the latest total from get_zhu.
    ''' </summary>
    Public new_zhu, back_zhu As Integer

    Private red_nos_count As Short
    Private blue_nos_count As Short
    Private Sub Form_Edit_JieGuo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        red_nos_count = 0
        blue_nos_count = 0
        Panel_redball.Controls.Clear()
        Panel_blueball.Controls.Clear()
        ' Whatever follows the first "|" is the back list; with no "|", the back panel starts with
        ' nothing checked.
        redball(35, "r", Panel_redball, select_no.Split("|")(0))
        If select_no.Split("|").Length > 1 Then
            redball(12, "b", Panel_blueball, select_no.Split("|")(1))
        Else
            redball(12, "b", Panel_blueball, "")
        End If
        ' The counts are already set, because redball checks the boxes before attaching the
        ' handler, so ckboxArray_checkchange does not fire during loading.
        back_zhu = get_zhu()
        Label1.Text = red_nos_count & "个前区号码," & blue_nos_count & "个后区号码,共" & back_zhu & "注"
    End Sub
    '红蓝区生成方法 参数为：个数，色彩，父控件名，显示号码
    Private Sub redball(ByVal ball_count As Short, ByVal flag As String, ByVal Panel_redball As Panel, ByVal search_nos As String)
        ' vCol is the 1-based column of the box being placed; boxes step 27 pixels apart. With a
        ' 200-pixel panel, vCol 6 gives 187 < 200, so the seventh box sits at Left 162, and the
        ' next gives 214 >= 200 and wraps: seven per row.
        Dim vRow As Integer = 0
        Dim vCol As Integer = 0
        For i As Integer = 1 To ball_count
            Dim ckbox As New CheckBox()
            ckbox.Name = flag & Format(i, "00")
            ckbox.TabIndex = i
            '控制每行分布数量
            If 27 * vCol + 25 >= Panel_redball.Width Then
                vCol = 1
                vRow += 1
            Else
                vCol += 1
            End If
            '控制每一行的前2个按钮之间的左右间距
            ckbox.Left = 27 * (vCol - 1)
            '控制行距的相对高度,20,向上移,大于20向下
            ckbox.Top = 3 + 27 * vRow
            '控制按钮属性
            ckbox.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            ckbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ckbox.Appearance = System.Windows.Forms.Appearance.Button
            ckbox.Size = New System.Drawing.Size(25, 24)
            ' The match is a substring search of search_nos, so the separator between numbers does
            ' not matter.
            If search_nos.IndexOf(Format(i, "00")) >= 0 Then
                If flag = "r" Then
                    ckbox.ForeColor = Color.Red
                    red_nos_count += 1
                ElseIf flag = "b" Then
                    ckbox.ForeColor = Color.Blue
                    blue_nos_count += 1
                End If
                ckbox.Checked = True
            Else
                ckbox.ForeColor = Color.Black
            End If
            ckbox.Cursor = System.Windows.Forms.Cursors.Hand
            ckbox.Text = Format(i, "00")
            Panel_redball.Controls.Add(ckbox)
            ' The handler is attached only after Checked is set, so the initial checks are counted
            ' by the lines above, not twice.
            AddHandler ckbox.CheckedChanged, AddressOf ckboxArray_checkchange
        Next
    End Sub
    'CheckBox复选框事件，应用于推荐号码
    Private Sub ckboxArray_checkchange(ByVal sender As Object, ByVal e As System.EventArgs)
        '用户使用复选框选择
        If sender.checked Then
            '如果选择红色
            If CType(sender, CheckBox).Name.IndexOf("r") <> -1 Then
                ' Names start with "r" or "b", so "r" in the name marks a front box. Unchecking a
                ' sixth front box re-enters this handler through the not-checked branch, which
                ' takes the count back down to 5 before Exit Sub.
                red_nos_count += 1
                If red_nos_count > 5 Then
                    MessageBox.Show("前区号码个数必须等于5个！！", "系统提示", MessageBoxButtons.OK)
                    sender.checked = False
                    Exit Sub
                Else
                    sender.ForeColor = Color.Red
                End If
            Else
                ' The back area has no upper limit here.
                sender.ForeColor = Color.Blue
                blue_nos_count += 1
            End If
            '取消选择
        Else
            If CType(sender, CheckBox).Name.IndexOf("r") <> -1 Then
                red_nos_count -= 1
            Else
                blue_nos_count -= 1
            End If
            sender.ForeColor = Color.Black
        End If
        get_zhu()
    End Sub
    '前区修正按钮
    Private Sub Button_redball_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_input.Click
        ' Each button and text box handler below hands the matching panel to the shared
        ' class_selectno. Any change to a box's Checked state raises CheckedChanged, so the counts
        ' and total stay current through ckboxArray_checkchange.
        class_selectno.fun_input_no("前区", Panel_redball)
    End Sub
    '后区修正按钮
    Private Sub Button_blueball_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_input.Click
        class_selectno.fun_input_no("后区", Panel_blueball)
    End Sub
    '全选
    Private Sub Button_redball_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_all.Click
        class_selectno.fun_select_all(Panel_redball)
    End Sub

    Private Sub Button_redball_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_clear.Click
        class_selectno.fun_select_clear(Panel_redball)
    End Sub

    Private Sub Button_redball_Instead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_Instead.Click
        class_selectno.fun_select_invert(Panel_redball)
    End Sub

    Private Sub Button_redball_Stochastic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_Stochastic.Click
        class_selectno.fun_select_jixuan(Panel_redball)
    End Sub

    Private Sub Button_blueball_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_all.Click
        class_selectno.fun_select_all(Panel_blueball)
    End Sub

    Private Sub Button_blueball_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_clear.Click
        class_selectno.fun_select_clear(Panel_blueball)
    End Sub

    Private Sub Button_blueball_Instead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_Instead.Click
        class_selectno.fun_select_invert(Panel_blueball)
    End Sub

    Private Sub Button_blueball_Stochastic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_Stochastic.Click
        class_selectno.fun_select_jixuan(Panel_blueball)
    End Sub
    Private Sub TextBox_redball_input_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_redball_input.TextChanged
        class_selectno.fun_luru(TextBox_redball_input, Panel_redball)
    End Sub

    Private Sub TextBox_blueball_input_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_blueball_input.TextChanged
        class_selectno.fun_luru(TextBox_blueball_input, Panel_blueball)
    End Sub
    Private Function get_zhu() As Integer
        ' The front factor is 0 below five numbers and 1 otherwise. The back factor is 1 for zero
        ' or one blues and n(n-1)/2 pairs for n >= 2. Example: 5 reds and 4 blues give 1 × 6 = 6.
        Dim check_red_nos_count As Double = 1
        If red_nos_count < 5 Then
            check_red_nos_count = 0
        End If
        Dim check_blue_nos_count As Short = blue_nos_count
        If check_blue_nos_count = 0 Then
            check_blue_nos_count = 1
        End If
        If blue_nos_count >= 2 Then
            check_blue_nos_count = blue_nos_count * (blue_nos_count - 1) / 2
        End If
        new_zhu = check_red_nos_count * check_blue_nos_count
        Label1.Text = red_nos_count & "个前区号码," & blue_nos_count & "个后区号码,共" & new_zhu & "注"
        Return new_zhu
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' A zero total falls back to the total from load.
        If new_zhu = 0 Then
            new_zhu = back_zhu
        End If

        If red_nos_count <> 5 Then
            MessageBox.Show("前区号码个数必须等于5个！！", "系统提示", MessageBoxButtons.OK)
            ' Resetting DialogResult keeps the form open so the user can correct the front
            ' numbers.
            Me.DialogResult = DialogResult.None
            Exit Sub
        End If

        ' Front numbers are joined with spaces in panel order. If fewer than two blues are
        ' checked, select_no keeps its trailing space and has no "|" part.
        select_no = ""
        Dim checkboxItem As CheckBox
        ' Each control is treated as a CheckBox; the panels hold only the boxes created by
        ' redball, because Load cleared them first.
        For Each checkboxItem In Panel_redball.Controls
            If (checkboxItem.Checked) Then
                select_no = select_no & checkboxItem.Text.Trim & " "
            End If
        Next

        If blue_nos_count >= 2 Then
            select_no = select_no.Trim & "|"
            Dim blue_nos As ArrayList = New ArrayList()
            For Each checkboxItem In Panel_blueball.Controls
                If (checkboxItem.Checked) Then
                    blue_nos.Add(checkboxItem.Text.Trim)
                End If
            Next
            Dim i, j As Short
            Dim i_count As Short = 0
            ' Every pair (i, j) with i < j is written as "a b", and pairs are separated by commas.
            ' Blues 01, 03 and 07 give "01 03,01 07,03 07". i_count is 0 when the loop starts, and
            ' afterwards it only decides whether a comma is needed.
            For i = i_count To blue_nos.Count - 2
                For j = i + 1 To blue_nos.Count - 1
                    If i_count = 0 Then
                        select_no = select_no & blue_nos(i) & " " & blue_nos(j)
                    Else
                        select_no = select_no & "," & blue_nos(i) & " " & blue_nos(j)
                    End If
                    i_count += 1
                Next j
            Next i
        End If
    End Sub
End Class
