' Draws 35 numbered toggle buttons in Panel_redball, enabling only the numbers listed in
' select_reds, and lets the user build entries in ListBox1 from the enabled buttons they check
' plus a min-max range. fun_get_selectNo turns the current state into an entry string, and
' ListBox1_SelectedIndexChanged parses a chosen entry back into checked buttons and the two combo
' boxes. Select-all, clear, invert and typed input are handed to a shared SelectNo object. The
' random button uses Form_JiXuan to ask for a count. Saving and loading the list go through
' save_zhushui and load_zhushui under one fixed key.
Imports System.Text
Public Class Form_FenZuDieHaoTouZhu
    Private class_selectno As New SelectNo
    ''' <summary>
    ''' Holds two-digit strings such as "07", matched against Format(i, "00"). Buttons are enabled
    ''' or disabled only when they are created, so this list must be filled before Load runs.
    ''' </summary>
    Public select_reds As New ArrayList
    Private Sub Form_FenZuDieHaoTouZhu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        redball(35, "r", Panel_redball)
    End Sub
    ''' <summary>
    ''' Lays the buttons out in rows at a 27-pixel pitch and wraps when the next one would not fit.
    ''' For a width of 270, j reaches 10 because 27*9+25 = 268 &lt; 270; the next test gives 295
    ''' &gt;= 270, so each row holds 10 buttons. Each name is flag plus two digits, e.g. "r07".
    ''' </summary>
    Private Sub redball(ByVal ball_count As Int16, ByVal flag As String, ByVal Panel_redball As Panel)
        Dim k, i, j As Integer
        k = 0
        j = 0
        ' Clearing first means a second call rebuilds the grid instead of appending another 35
        ' buttons.
        Panel_redball.Controls.Clear()
        For i = 1 To ball_count
            Dim redball As CheckBox = New CheckBox
            redball.Name = flag & Format(i, "00")
            redball.TabIndex = i
            If (27 * j + 25 >= Panel_redball.Width) Then
                j = 1
                k = k + 1
            Else
                j = j + 1
            End If
            redball.Left = 27 * (j - 1)
            redball.Top = 3 + 27 * k
            redball.Font = New Font("宋体", 9, FontStyle.Regular, GraphicsUnit.Point, CType(134, Byte))
            redball.TextAlign = ContentAlignment.MiddleCenter
            redball.Appearance = Appearance.Button
            redball.Size = New System.Drawing.Size(25, 24)
            redball.ForeColor = Color.Black
            redball.Cursor = Cursors.Hand
            redball.Text = Format(i, "00")
            ' Disabled buttons are skipped by every reader in this form, so numbers outside
            ' select_reds can never be part of an entry.
            If select_reds.IndexOf(Format(i, "00")) < 0 Then
                redball.Enabled = False
            End If
            Panel_redball.Controls.Add(redball)
            AddHandler redball.CheckedChanged, AddressOf ckboxArray_checkchange
        Next
    End Sub
    Private Sub ckboxArray_checkchange(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender is used late-bound. Names starting with "r" turn red when checked; every button
        ' made here has such a name.
        If sender.checked Then
            If DirectCast(sender, System.Windows.Forms.CheckBox).Name.IndexOf("r") = 0 Then
                'red
                sender.ForeColor = Color.Red
            Else
                'blue
                sender.ForeColor = Color.Blue
            End If
        Else
            sender.ForeColor = Color.Black
        End If
    End Sub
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
        ' Counts the enabled buttons into Form_JiXuan.max and unchecks everything before the
        ' dialog is shown.
        Form_JiXuan.max = 0
        For Each redball As CheckBox In Panel_redball.Controls
            If redball.Enabled Then
                Form_JiXuan.max += 1
            End If
            redball.Checked = False
        Next
        If Form_JiXuan.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim rand As New Random
            ' The number of picks is random, from 0 up to the entered value inclusive; each
            ' enabled box is picked at most once.
            Dim max As Integer = rand.Next(0, CInt(Form_JiXuan.TextBox1.Text) + 1)
            Dim n As Integer = 0
            Dim i As Integer
            ' Picks random panel indexes until enough new enabled boxes are checked. Capping n at
            ' the enabled count stops the loop from searching for boxes that are not there, and
            ' with no enabled boxes it never starts.
            While n < max And n < Form_JiXuan.max
                i = rand.Next(0, Panel_redball.Controls.Count)
                Dim cb As CheckBox = CType(Panel_redball.Controls(i), CheckBox)
                If cb.Enabled And Not cb.Checked Then
                    cb.Checked = True
                    n += 1
                End If
                If n >= max Then Exit While
            End While
        End If
    End Sub

    Private Sub Button_redball_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_input.Click
        class_selectno.fun_input_no("前区", Panel_redball)
    End Sub

    Private Sub TextBox_redball_input_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_redball_input.TextChanged
        class_selectno.fun_luru(TextBox_redball_input, Panel_redball)
    End Sub

    Private Sub Button_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_add.Click
        If fun_get_selectNo() <> "" Then
            ListBox1.Items.Add(fun_get_selectNo())
            ' Calls the handler directly so the position label shows the new total.
            ListBox1_SelectedIndexChanged(ListBox1, New EventArgs)
        Else
            MessageBox.Show("您选择的号码不能为空！！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' With no selection SelectedIndex is -1, so the label reads "0/N".
        Label1.Text = "当前序号/总数    " & (ListBox1.SelectedIndex + 1) & "/" & ListBox1.Items.Count
        If ListBox1.SelectedIndex >= 0 Then
            ' An entry like "01 05 12:3-5" splits into the number part "01 05 12" and the range
            ' "3-5".
            Dim s() As String = ListBox1.SelectedItem.ToString.Split(":")
            For Each redball As CheckBox In Panel_redball.Controls
                ' This is a substring test, but every number is two digits and separated by
                ' spaces, so a match can only be a whole number.
                If s(0).IndexOf(redball.Text.Trim()) >= 0 And redball.Enabled Then
                    redball.Checked = True
                Else
                    redball.Checked = False
                End If
            Next
            ' The combo boxes are set only when the range has exactly two parts. Otherwise they
            ' keep their previous values.
            If s.Length > 1 Then
                s = s(1).Split("-")
                If s.Length = 2 Then
                    ComboBox_min.Text = s(0).Trim()
                    ComboBox_max.Text = s(1).Trim()
                End If
            End If
        End If
    End Sub

    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        If ListBox1.SelectedIndex >= 0 Then
            If fun_get_selectNo() <> "" Then
                ' Replaces the selected entry in place, so its position in the list stays the
                ' same.
                ListBox1.Items.Item(ListBox1.SelectedIndex) = fun_get_selectNo()
            Else
                MessageBox.Show("您选择的号码不能为空！！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' With 03 and 17 checked, min "2" and max "3", this returns "03 17:2-3". Val gives 0 for text
    ''' that is not numeric. When nothing is checked, it returns an empty string with no range, and
    ''' callers treat that as "nothing to add".
    ''' </summary>
    Public Function fun_get_selectNo() As String
        Dim fao_zhu As StringBuilder = New StringBuilder
        For Each redball As CheckBox In Panel_redball.Controls
            If redball.Enabled And redball.Checked Then
                fao_zhu.Append(" " & redball.Text.Trim())
            End If
        Next
        If fao_zhu.ToString().Trim() <> "" Then
            fao_zhu.Append(":" & Val(ComboBox_min.Text.Trim()) & "-" & Val(ComboBox_max.Text.Trim()))
        End If
        Return fao_zhu.ToString().Trim()
    End Function

    Private Sub Button_remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_remove.Click
        If ListBox1.SelectedIndex >= 0 Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            ListBox1_SelectedIndexChanged(ListBox1, New EventArgs)
        End If
    End Sub

    Private Sub Button_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clear.Click
        ListBox1.Items.Clear()
        ListBox1_SelectedIndexChanged(ListBox1, New EventArgs)
    End Sub

    Private Sub Button_selectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_selectAll.Click
        class_selectno.fun_select_all(Panel_redball)
    End Sub

    Private Sub Button_selectClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_selectClear.Click
        class_selectno.fun_select_clear(Panel_redball)
    End Sub

    Private Sub Button_save_tiaojian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_tiaojian.Click
        ' The load handler uses the same key, so a saved list can be read back.
        save_zhushui(ListBox1, "分组叠加投注")
    End Sub

    Private Sub Button_load_tiaojian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_load_tiaojian.Click
        load_zhushui(ListBox1, "分组叠加投注")
        ListBox1.SelectedIndex = 0
        ' The direct call refreshes the buttons and label even when the index was already 0 and
        ' setting it raised no event.
        ListBox1_SelectedIndexChanged(sender, e)
    End Sub
End Class
