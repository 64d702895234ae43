''' <summary>
''' Lets the user choose "dan" numbers from a fixed pool of 35 numbered toggle buttons. Before the
''' form loads, callers fill select_nos with two-digit strings such as "07" and set dan_str to
''' space-separated two-digit numbers; a Nothing dan_str makes Trim throw during Load. Load builds
''' the buttons, where only pooled numbers are enabled and the prior dan numbers start checked.
''' Button1 then rebuilds dan_nos from the enabled, checked buttons, while the other buttons pass
''' the panel to a shared SelectNo instance.
''' </summary>
Public Class Form_PuTongDanTuo
    Public select_nos As New ArrayList '已选定的号码
    Public dan_nos As New ArrayList '已选定的胆码
    Dim class_selectno As New SelectNo
    Public dan_str As String

    Private Sub Form_PuTongDanTuo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first means the panel holds only the buttons built next, so the CheckBox cast
        ' in Button1's loop holds.
        Panel_redball.Controls.Clear()
        redball(35, "r", Panel_redball)
    End Sub

    Private Sub ckboxArray_checkchange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Checked buttons whose name starts with "r" turn red and any other checked button turns
        ' blue. Unchecked buttons return to black.
        If CBool(sender.checked) = True Then
            If CType(sender, System.Windows.Forms.CheckBox).Name.IndexOf("r") = 0 Then
                sender.ForeColor = Color.Red
            Else
                sender.ForeColor = Color.Blue
            End If
        Else
            sender.ForeColor = Color.Black
        End If
    End Sub

    Private Sub redball(ByVal ball_count As Int16, ByVal flag As String, ByVal Panel_redball As Panel)
        Dim vRow As Integer = 0    '设置CheckBox控件位置
        Dim vCol As Integer = 0
        ' This local array of prior dan numbers hides the dan_nos field within this method.
        Dim dan_nos As Array = Split(dan_str.Trim, " ")
        For i As Integer = 1 To ball_count
            Dim MyCheckBox As New System.Windows.Forms.CheckBox
            MyCheckBox.Name = flag & Format(i, "00")
            MyCheckBox.TabIndex = i
            ' Buttons sit on a 27-pixel pitch and are 25 wide, so a row wraps once the next button
            ' would reach the panel's width. With a width of 200, the check at vCol 7 gives 214,
            ' so each row holds 7 buttons.
            If 27 * vCol + 25 >= Panel_redball.Width Then
                vCol = 1
                vRow = vRow + 1
            Else
                vCol = vCol + 1
            End If
            MyCheckBox.Left = 27 * (vCol - 1)
            MyCheckBox.Top = 3 + 27 * vRow
            MyCheckBox.Font = New Font("宋体", 9, FontStyle.Regular, GraphicsUnit.Point, CType(134, Byte))
            MyCheckBox.TextAlign = ContentAlignment.MiddleCenter
            MyCheckBox.Appearance = Appearance.Button
            MyCheckBox.Size = New Size(25, 24)
            MyCheckBox.ForeColor = Color.Black
            MyCheckBox.Cursor = Cursors.Hand
            MyCheckBox.Text = Format(i, "00")
            Panel_redball.Controls.Add(MyCheckBox)
            AddHandler MyCheckBox.CheckedChanged, AddressOf ckboxArray_checkchange
            ' Numbers outside the pool stay disabled, and only pooled numbers can be pre-checked.
            If select_nos.IndexOf(Format(i, "00")) < 0 Then
                MyCheckBox.Enabled = False
            Else
                If Array.IndexOf(dan_nos, i.ToString("00")) <> -1 Then
                    MyCheckBox.Checked = True
                End If
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rebuilt from scratch each time, in panel order, which is ascending by number.
        dan_nos.Clear()
        For Each ckbox As CheckBox In Panel_redball.Controls
            If ckbox.Enabled And ckbox.Checked Then
                dan_nos.Add(ckbox.Text.Trim)
            End If
        Next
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

    Private Sub Button_redball_Stochastic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_Stochastic.Click '选定号码
        class_selectno.fun_select_jixuan(Panel_redball)
    End Sub

    Private Sub TextBox_redball_input_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_redball_input.TextChanged
        class_selectno.fun_luru(TextBox_redball_input, Panel_redball)
    End Sub

    Private Sub Button_redball_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_redball_input.Click
        class_selectno.fun_input_no("前区", Panel_redball)
    End Sub
End Class
