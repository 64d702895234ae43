Public Class reg
    ''' <summary>
    ''' The main window that opened this one; its title holds the serial number.
    ''' </summary>
    Public frm As redblue

    Private Sub Button_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If TextBox_code.Text.Trim = "" Then
            MessageBox.Show("请输入注册码！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        My.Settings.reg_SerialN = TextBox_code.Text.Trim
        My.Settings.Save()
        MessageBox.Show("注册码已保存，将在软件下次启动时验证！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub
End Class
