''' <summary>
''' A number-picking dialog: the caller fills select_nos and tiaojian before showing it, Load parses
''' tiaojian and builds 35 toggle buttons numbered 01 to 35 in Panel_redball, and Button3 writes the
''' choice back to the public fields zhshui_nos, noselect_min and noselect_max for the caller to
''' read. tiaojian is shared between Load and redball through ary: its text before the colon
''' pre-checks balls, and its "min-max" text after the colon fills the two combo boxes. Balls listed
''' in select_nos are disabled, and Button3 leaves them out of zhshui_nos.
''' </summary>
Public Class Form_LengZhuShui

    ''' <summary>
    ''' Holds two-digit strings such as "07", because redball looks up Format(i, "00"), so "7" would
    ''' match nothing; a listed ball is shown disabled.
    ''' </summary>
    Public select_nos As New ArrayList
    ''' <summary>
    ''' Holds the trimmed text of each enabled, checked ball, rebuilt by Button3.
    ''' </summary>
    Public zhshui_nos As New ArrayList
    '分析条件冷号个数
    Public noselect_min As Integer
    '分析条件冷号个数
    Public noselect_max As Integer
    Dim class_selectno As New SelectNo
    '分析条件
    Public tiaojian As String
    ''' <summary>
    ''' Holds tiaojian split at ":". It is assigned in Load only when tiaojian is not blank, and
    ''' redball reads it only under the same test.
    ''' </summary>
    Dim ary As Array

    Private Sub Form_LengZhuShui_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The results are reset on each Load, so after the dialog they hold only what Button3 set
        ' during this showing.
        noselect_max = 0 : noselect_min = 0
        zhshui_nos.Clear()


        Panel_redball.Controls.Clear()
        If tiaojian.Trim <> "" Then
            ' For "0512:2-4", ary(0) is "0512" and ary(1) is "2-4", so the combos get "2" and "4".
            ' The part after the colon is expected to contain a hyphen.
            ary = Split(tiaojian.Trim, ":")
            If ary.Length > 1 Then
                ComboBox_lengCountMin.Text = Split(ary(1), "-")(0).Trim
                ComboBox_lengCountMax.Text = Split(ary(1), "-")(1).Trim
            End If
        End If

        ' The panel was cleared above, so a second Load rebuilds the balls instead of adding
        ' another set.
        Call redball(35, "r", Panel_redball)
    End Sub

    Private Sub redball(ByVal ball_count As Short, ByVal flag As String, ByVal Panel_redball As Panel)
        Dim vRow As Integer = 0
        Dim vCol As Integer = 0
        For i As Integer = 1 To ball_count
            Dim ckbox As New CheckBox
            ckbox.Name = flag & Format(i, "00")
            ckbox.TabIndex = i
            ' This wraps after 9 buttons per row. At vCol = 9, 27*9+25 = 268 >= 248, so 35
            ' balls fill rows of 9, 9, 9 and 8, with tops at 3, 30, 57 and 84.
            If 27 * vCol + 25 >= Panel_redball.Width Then
                vCol = 1
                vRow += 1
            Else
                vCol += 1
            End If

            ckbox.Left = 27 * (vCol - 1)
            ckbox.Top = 3 + 27 * vRow
            ckbox.Font = New System.Drawing.Font("宋体", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            ckbox.TextAlign = ContentAlignment.MiddleCenter
            ckbox.Appearance = Appearance.Button
            ckbox.Size = New Size(25, 24)
            ckbox.ForeColor = Color.Black
            ckbox.Cursor = Cursors.Hand
            ckbox.Text = Format(i, "00")
            '判断精选
            If select_nos.IndexOf(Format(i, "00")) >= 0 Then
                ckbox.Enabled = False
            End If
            Panel_redball.Controls.Add(ckbox)
            ' The handler is attached before the condition check below, so a ball pre-checked from
            ' tiaojian fires it and turns red at once.
            AddHandler ckbox.CheckedChanged, AddressOf ckboxArray_checkchange
            '分析条件
            If tiaojian.Trim <> "" Then
                If ary.Length > 0 Then
                    ' Numbers are matched as the two-digit pairs of the part before the colon, spaces
                    ' dropped, so that part is expected to hold zero-padded numbers such as "05".
                    If System.Text.RegularExpressions.Regex.IsMatch(ary(0).ToString.Replace(" ", ""), "^(\d\d)*" & i.ToString("00")) Then
                        ckbox.Checked = True
                    End If
                End If
            End If

        Next

    End Sub

    Private Sub ckboxArray_checkchange(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender is late-bound. Every ball built here is named with flag "r", so a checked ball
        ' turns red and an unchecked one black.
        If sender.checked Then
            If CType(sender, System.Windows.Forms.CheckBox).Name.IndexOf("r") = 0 Then
                sender.ForeColor = Color.Red
            Else
                sender.ForeColor = Color.Blue
            End If

        Else
            sender.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Disabled balls, those in select_nos, are skipped.
        For Each x As CheckBox In Panel_redball.Controls
            If x.Enabled Then
                x.Checked = True
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Unlike Button1, this also unchecks disabled balls, including any pre-checked from
        ' tiaojian.
        For Each x As CheckBox In Panel_redball.Controls
            x.Checked = False
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        zhshui_nos.Clear()
        For Each x As CheckBox In Panel_redball.Controls
            If x.Enabled Then
                If x.Checked Then
                    zhshui_nos.Add(x.Text.Trim)
                End If
            End If
        Next
        ' If either combo text is not numeric, the limits keep their earlier values, which are 0
        ' after Load. The assignments convert the text to Integer implicitly.
        If IsNumeric(ComboBox_lengCountMax.Text) And IsNumeric(ComboBox_lengCountMin.Text) Then
            noselect_min = ComboBox_lengCountMin.Text
            noselect_max = ComboBox_lengCountMax.Text
        End If
    End Sub


    Private Sub Button_redball_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_all.Click
        ' Passes the panel to the shared SelectNo instance, as do the handlers below.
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

    Private Sub TextBox_redball_input_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_redball_input.TextChanged
        ' This runs on every change to the input box text.
        class_selectno.fun_luru(TextBox_redball_input, Panel_redball)
    End Sub

    Private Sub Button_redball_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_input.Click
        class_selectno.fun_input_no("选择前区号码", Panel_redball)
    End Sub
End Class
