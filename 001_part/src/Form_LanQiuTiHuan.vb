''' <summary>
''' Builds twelve toggle-style checkboxes labelled 01 to 12 inside Panel_blueball when the form
''' loads, then lets the user change the selection by hand or through one shared SelectNo instance.
''' Each batch button and the text box forward Panel_blueball to a SelectNo method. One handler
''' recolours any box whose checked state changes. Button1 gathers the checked labels into blue_nos,
''' so that list reflects the panel only as of the last Button1 click.
''' </summary>
Public Class Form_LanQiuTiHuan
    Dim class_selectno As New SelectNo()
    ''' <summary>
    ''' Holds the trimmed label strings such as "07" of checked boxes. It is emptied and refilled
    ''' only in Button1_Click.
    ''' </summary>
    Public blue_nos As New ArrayList

    '窗体加载时
    Private Sub Form_LanQiuTiHuan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初始化蓝球
        redball(12, "b", Panel_blueball)
    End Sub

    '建立选择号码函数
    Private Sub redball(ByVal ball_count As Int16, ByVal flag As String, ByVal Panel_redball As System.Windows.Forms.Panel)
        Dim m As Integer = 0
        Dim n, k As Integer
        n = 0
        ' Places boxes left to right in 27-pixel steps and wraps to a new row when the next box
        ' would not fit. For a 300-pixel panel, 27*10+25=295 fits, so eleven boxes share row 0.
        ' The twelfth fails because 322 is not below 300, so it lands at Left 0, Top 30.
        For k = 1 To ball_count
            Dim varCheckbox As New System.Windows.Forms.CheckBox
            ' Names like "b07" come from the flag prefix. ckboxArray_checkchange reads that prefix
            ' to pick the colour.
            varCheckbox.Name = flag & Format(k, "00")
            varCheckbox.TabIndex = k
            If ((27 * n) + 25) < Panel_redball.Width Then
                n = n + 1
            Else
                n = 1
                m = m + 1
            End If
            varCheckbox.Left = 27 * (n - 1)
            varCheckbox.Top = 3 + (27 * m)
            varCheckbox.Font = New System.Drawing.Font("宋体", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
            varCheckbox.TextAlign = ContentAlignment.MiddleCenter
            varCheckbox.Appearance = System.Windows.Forms.Appearance.Button
            varCheckbox.Size = New System.Drawing.Size(25, 24)
            varCheckbox.ForeColor = System.Drawing.Color.Black
            varCheckbox.Cursor = System.Windows.Forms.Cursors.Hand '设置鼠标指针样式
            varCheckbox.Text = Format(k, "00")
            Panel_redball.Controls.Add(varCheckbox)
            '设置检查框对象的事件句柄
            AddHandler varCheckbox.CheckedChanged, AddressOf ckboxArray_checkchange
        Next
    End Sub

    '后区录入按钮事件
    Private Sub Button_blueball_input_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_input.Click
        class_selectno.fun_input_no("后区", Panel_blueball)
    End Sub

    '后区全部按钮
    Private Sub Button_blueball_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_all.Click
        class_selectno.fun_select_all(Panel_blueball)
    End Sub

    '后区清空按钮
    Private Sub Button_blueball_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_clear.Click
        class_selectno.fun_select_clear(Panel_blueball)
    End Sub

    '后区反选按钮
    Private Sub Button_blueball_Instead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_Instead.Click
        class_selectno.fun_select_invert(Panel_blueball)
    End Sub

    '后区自动选择
    Private Sub Button_blueball_Stochastic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_blueball_Stochastic.Click
        class_selectno.fun_select_jixuan(Panel_blueball)
    End Sub

    '录入文本改变时
    Private Sub TextBox_blueball_input_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_blueball_input.TextChanged
        class_selectno.fun_luru(TextBox_blueball_input, Panel_blueball)
    End Sub

    '选择号码按钮的事件
    Private Sub ckboxArray_checkchange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A checked box turns red when its name starts with "r" and blue otherwise, so the "b"
        ' boxes here show blue. Unchecking resets the colour to black.
        If sender.checked Then
            If CType(sender, CheckBox).Name.IndexOf("r") = 0 Then
                sender.ForeColor = Color.Red
            Else
                sender.ForeColor = Color.Blue
            End If
        Else '如果未选中
            sender.ForeColor = Color.Black
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        blue_nos.Clear()
        ' Each control is cast to CheckBox, which relies on the panel holding only the boxes that
        ' redball adds.
        For Each f As CheckBox In Panel_blueball.Controls
            If f.Checked Then
                blue_nos.Add(f.Text.Trim)
            End If
        Next
    End Sub
End Class
