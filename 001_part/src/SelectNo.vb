' Manages a panel of checkboxes that stand for numbers: select all, clear, invert, random pick, a
' typed list through a dialog, and one-by-one entry. Each method walks panel1.Controls as
' CheckBox, so the panel must contain only checkboxes. The random and entry methods also treat the
' control at index n-1 as number n. The dialog-based methods use the default instances Form_ShuRu
' and Form_JiXuan and act only when the dialog returns OK.
Imports System
Imports System.Text


Public Class SelectNo

    ''' <summary>
    '''  输入号码
    ''' </summary>
    ''' <param name="type"></param>
    ''' <param name="panel1"></param>
    ''' <remarks></remarks>
    Public Sub fun_input_no(ByVal type As String, ByRef panel1 As Panel)
        ' Checked texts get a space after each; the Trim below removes the last one.
        Dim str_No As New StringBuilder
        Dim ch_checkbox As CheckBox
        For Each ch_checkbox In panel1.Controls
            If ch_checkbox.Checked Then str_No.Append(ch_checkbox.Text & " ")
        Next
        Form_ShuRu.Text = "输入" & type & "号码"
        Form_ShuRu.TextBox1.Text = Trim(str_No.ToString)
        If Form_ShuRu.ShowDialog() = Windows.Forms.DialogResult.OK Then
            For Each ch_checkbox In panel1.Controls
                ' This is a substring search over the edited text, not a split into tokens: any
                ' box whose text appears anywhere is checked, and all others are cleared.
                If InStr(Form_ShuRu.TextBox1.Text, ch_checkbox.Text) > 0 Then
                    ch_checkbox.Checked = True
                Else
                    ch_checkbox.Checked = False
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' 全选复选框
    ''' </summary>
    Public Sub fun_select_all(ByRef panel1 As Panel)
        Dim ch_checkbox As CheckBox
        For Each ch_checkbox In panel1.Controls
            ' Disabled boxes keep their state.
            If ch_checkbox.Enabled = True Then ch_checkbox.Checked = True
        Next

    End Sub
    ''' <summary>
    ''' 清除复选框
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub fun_select_clear(ByRef panel1 As Panel)
        Dim ch_checkbox As CheckBox
        For Each ch_checkbox In panel1.Controls
            ' Unlike select all and invert, this clears disabled boxes too.
            ch_checkbox.Checked = False
        Next

    End Sub
    Public Sub fun_select_invert(ByRef panel1 As Panel)
        Dim ch_checkbox As CheckBox
        For Each ch_checkbox In panel1.Controls
            If ch_checkbox.Enabled = True Then ch_checkbox.Checked = Not ch_checkbox.Checked
        Next
    End Sub

    ''' <summary>
    '''  随机选择，点击一次选中一个数字，选中的数字不可再选
    ''' </summary>
    Public Sub fun_select_jixuan(ByRef panel1 As Panel)
        Dim max As Integer, ch_checkbox As CheckBox, r As Random, r_num As Integer, Length As Integer
        Dim enabled_count As Integer = 0
        For Each ch_checkbox In panel1.Controls
            If ch_checkbox.Enabled = True Then
                enabled_count = enabled_count + 1
            End If
        Next
        max = panel1.Controls.Count
        Form_JiXuan.max = max
        ' CInt rounds half to even, so 35 boxes default to 18 and 33 default to 16.
        Form_JiXuan.TextBox1.Text = CInt(max / 2) '设置默认选择数字
        If Form_JiXuan.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If IsNumeric(Form_JiXuan.TextBox1.Text) Then
                Length = CInt(Form_JiXuan.TextBox1.Text)
                If Length > max Then Length = max
                ' Every box is cleared next, so enabled_count candidates exist and this clamp lets
                ' the loop below finish.
                If Length > enabled_count Then Length = enabled_count
                Randomize()
                r = New Random
                Dim i As Integer = 0
                For Each ch_checkbox In panel1.Controls
                    ch_checkbox.Checked = False
                Next
                While i < Length
                    ' r.Next is non-negative, so r_num spans 1 to max; disabled or already picked
                    ' boxes are simply drawn again.
                    r_num = (r.Next Mod max) + 1
                    If 1 <= r_num And r_num <= max Then
                        ch_checkbox = panel1.Controls.Item(r_num - 1)
                        If Not ch_checkbox.Checked And ch_checkbox.Enabled Then
                            ch_checkbox.Checked = True
                            i = i + 1
                        End If
                    End If
                End While
            End If
        End If
    End Sub
    ''' <summary>
    ''' 新录入号码的方法
    ''' </summary>
    ''' <param name="txtbox"></param>
    ''' <param name="panel"></param>
    ''' <remarks></remarks>
    Public Sub fun_luru(ByRef txtbox As TextBox, ByRef panel As Panel)

        ' Shorter input stays in the box, so a two-digit number like "07" is read whole.
        If txtbox.Text.Length < 2 Then Exit Sub
        Dim ch As CheckBox
        Dim no As Int16
        If IsNumeric(txtbox.Text) Then
            ' "07" gives index 6, the seventh control; out-of-range or non-numeric input is just
            ' cleared.
            no = CInt(txtbox.Text) - 1
            If no >= 0 And no < panel.Controls.Count Then
                ch = panel.Controls(no)
                ch.Checked = True
            End If
        End If
        txtbox.Text = ""
    End Sub
End Class
