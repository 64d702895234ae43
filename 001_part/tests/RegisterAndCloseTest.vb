''' <summary>用户注册 (the reg window and the check at the next start) and 关闭系统.</summary>
Public Class RegisterAndCloseTest
    <Fact>
    Public Sub RegistrationStoresTheCodeAndAWrongOneLeavesTheNextStartUnregistered()
        ' The serial number is kept in the user settings, which outlast the run. The old value is
        ' saved here and written back in Finally, even when an assertion fails.
        Dim settings = Global.大乐透中奖王.My.MySettings.Default
        Dim saved = settings.reg_SerialN
        Dim main = OpenMain()
        Try
            main.ToolStripButton_用户注册.PerformClick()
            Dim form = Application.OpenForms.OfType(Of reg)().Single()
            Answer(Reply(DialogResult.OK))
            ' A code of blanks only is refused with a message, and the stored serial is left
            ' unchanged.
            form.TextBox_code.Text = "  "
            form.Button_save.PerformClick()
            Assert.Contains("请输入注册码", Messages(0))
            Assert.Equal(saved, settings.reg_SerialN)

            Answer(Reply(DialogResult.OK))
            ' The blanks around the code are trimmed before it is stored.
            form.TextBox_code.Text = " 1234567890 "
            form.Button_save.PerformClick()
            Assert.Contains("注册码已保存", Messages(1))
            Assert.Equal("1234567890", settings.reg_SerialN)
            Assert.True(form.IsDisposed)

            main.Close()
            ' Reopened keeping the configuration, the window reads the stored code at start. This
            ' code does not register it, so reg_succ stays 0.
            main = OpenMain(keepConfig:=True)
            Assert.Contains("软件序列号", main.Text)
            Assert.Equal("授权状态：未注册", main.ToolStripStatusLabel2.Text)
            Assert.Equal(0S, redblue.reg_succ)
        Finally
            main.Close()
            settings.reg_SerialN = saved
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub CloseAsksAndOnYesClosesAndWritesTheConfiguration()
        Dim config = IO.Path.Combine(Application.StartupPath, "cofig.cfg")
        Dim main = OpenMain()
        Answer(Reply(DialogResult.No))
        main.ToolStripButton_fromcolse.PerformClick()
        Assert.Contains("中止系统运行", Messages(0))
        Assert.True(main.Visible)
        ' Answering No keeps the window open and writes no configuration file.
        Assert.False(IO.File.Exists(config))

        Answer(Reply(DialogResult.Yes))
        main.ToolStripButton_fromcolse.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.True(IO.File.Exists(config))
    End Sub
End Class
