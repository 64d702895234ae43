Public Class form_xuanhao
    ''' <summary>
    ''' Created in the Load handler only after the buttons are drawn; every button handler below
    ''' relies on it being set by then.
    ''' </summary>
    Private class_selectno As SelectNo
    ''' <summary>
    ''' Number of ball buttons to draw, numbered 01 to max; it is narrowed to Int16 when passed to
    ''' redball.
    ''' </summary>
    Public max As Integer
    Public ball_name As String
    ''' <summary>
    ''' Space-separated two-digit numbers such as "03 17"; each matching button is either
    ''' pre-checked or disabled, depending on select_enable.
    ''' </summary>
    Public select_number As String = ""
    Public select_enable As Boolean = True
    ''' <summary>
    ''' Matched by plain substring search, so any occurrence of a button's two-digit text anywhere
    ''' in this string pre-checks that button.
    ''' </summary>
    Public select_dan_str As String = ""
    Private Sub form_xuanhao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "x" prefix gives names x01, x02 and so on; since they do not start with "r", checked
        ' buttons turn blue.
        redball(max, "x", Panel_redball)
        class_selectno = New SelectNo
        Label_ballname.Text = ball_name
    End Sub
    ''' <summary>
    ''' 头区画球
    ''' </summary>
    ''' <param name="ball_count"></param>
    ''' <param name="flag"></param>
    ''' <param name="Panel_redball"></param>
    ''' <remarks></remarks>
    Private Sub redball(ByVal ball_count As Int16, ByVal flag As String, ByVal Panel_redball As Panel)
        ' vCol counts the buttons already placed in the current row; vRow is the zero-based row.
        Dim vRow As Integer = 0
        Dim vCol As Integer = 0
        '循环创建件数
        For i = 1 To ball_count
            '创建
            Dim ckbox As New CheckBox()
            '控件名称
            ckbox.Name = flag & Format(i, "00")
            ' A row wraps once the next 27-pixel slot plus a 25-pixel button would not fit. With a
            ' width of 135, vCol=4 gives 133, so a fifth button goes at Left 108; vCol=5 gives
            ' 160, so the sixth starts a new row at Left 0.
            ckbox.TabIndex = i
            '计算横向位置
            If 27 * vCol + 25 >= Panel_redball.Width Then
                vCol = 1
                vRow = vRow + 1
            Else
                vCol = vCol + 1
            End If
            ckbox.Left = 27 * (vCol - 1)
            '计算纵向位置
            ckbox.Top = 3 + 27 * vRow
            '设置按钮字体
            ckbox.Font = New System.Drawing.Font("宋体", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(134))
            '设置按钮居中
            ckbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '设置按钮外观
            ckbox.Appearance = Appearance.Button
            '设置按钮大小
            ckbox.Size = New System.Drawing.Size(25, 24)
            '设置按钮字体颜色
            ckbox.ForeColor = Color.Black
            ckbox.Cursor = Cursors.Hand
            '设置按钮值
            ckbox.Text = Format(i, "00")
            '画出按钮
            Panel_redball.Controls.Add(ckbox)
            ' The handler is attached before Checked is set below, so pre-selected buttons get
            ' their colour straight away.
            AddHandler ckbox.CheckedChanged, AddressOf ckboxArray_checkchange
            ' An empty select_number splits to a single empty entry, which matches no button.
            If Array.IndexOf(select_number.Split(" "), ckbox.Text) <> -1 Then
                If select_enable Then
                    ckbox.Checked = True
                Else
                    ' When selection is disabled, listed numbers stay unchecked and cannot be
                    ' clicked.
                    ckbox.Enabled = False
                End If
            End If
            ' This check runs even for a button disabled just above, so it can end up both checked
            ' and disabled.
            If select_dan_str.IndexOf(ckbox.Text) <> -1 Then
                ckbox.Checked = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' 改变按钮颜色
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ckboxArray_checkchange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' sender is accessed late-bound here, which needs Option Strict Off; names starting with
        ' "r" turn red and all others turn blue.
        If sender.checked Then
            If CType(sender, CheckBox).Name.IndexOf("r") = 0 Then
                sender.ForeColor = Color.Red
            Else
                sender.ForeColor = Color.Blue
            End If
        Else
            sender.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' 全选
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_redball_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_all.Click
        ' Each button handler passes the same panel to SelectNo, which acts on the ball buttons
        ' inside it.
        class_selectno.fun_select_all(Panel_redball)
    End Sub
    ''' <summary>
    ''' 清除全部
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_redball_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_clear.Click
        class_selectno.fun_select_clear(Panel_redball)
    End Sub
    ''' <summary>
    ''' 反选
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_redball_Instead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_Instead.Click
        class_selectno.fun_select_invert(Panel_redball)
    End Sub
    ''' <summary>
    ''' 机选
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_redball_Stochastic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_Stochastic.Click
        class_selectno.fun_select_jixuan(Panel_redball)
    End Sub
    ''' <summary>
    ''' 录入
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TextBox_redball_input_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_redball_input.TextChanged
        ' This runs on every keystroke, so the panel is re-synced after each edit to the text box.
        class_selectno.fun_luru(TextBox_redball_input, Panel_redball)
    End Sub
    ''' <summary>
    ''' 录入用时
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_redball_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_input.Click
        ' "前区" is passed to SelectNo together with the panel.
        class_selectno.fun_input_no("前区", Panel_redball)
    End Sub
End Class
