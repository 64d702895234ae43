Public Class HaoMaFenBuTongJiTest
    <Fact>
    Public Sub ShowsTheDistributionOfTheTicketLines()
        Dim lines As New ArrayList From {"01 02 03 04 05|01 02", "01 07 08 09 10|01 03"}
        Dim form = 大乐透中奖王.My.MyProject.Forms.Form_HaoMaFenBuTongJi
        form.set_arr(lines)
        Assert.Equal(New Class_HaoMaFenBuTongJi().tongji(lines), form.TextBox1.Text)
        Assert.Contains("01", form.TextBox1.Text)
    End Sub
End Class
