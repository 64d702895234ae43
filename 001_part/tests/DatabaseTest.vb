''' <summary>
''' Drives the draw-maintenance dialog from the main window's toolbar, then checks the dialog's grid
''' and the stored miss counters. The test empties skj and zeroes every rbcount first, so all counts
''' start from a known state. The script for the updatekjhm dialog is registered before the button
''' that opens it is clicked, because the dialog runs inside that click. Enter fills the period,
''' front and back fields that each dialog button reads. After the dialog closes, Class_kjhm_yilou
''' and direct SQL confirm the result, and they check it again after the main window is reopened.
''' </summary>
Public Class DatabaseTest
    Private Shared Sub Enter(ByVal f As updatekjhm, ByVal sqh As String, ByVal red As String, ByVal blue As String)
        f.kjqh.Text = sqh : f.redball.Text = red : f.blueball.Text = blue
    End Sub

    <Fact>
    Public Sub MaintenanceAddsChangesAndDeletesDrawsAndMovesTheMissCounters()
        Dim main = OpenMain()
        Sql("delete from skj; update ylvalue set rbcount = 0")
        Answer(InDialog(Of updatekjhm)(
            Sub(f)
                Enter(f, "2009001", "01 02 03 04 05", "01 02") : f.addhn.PerformClick()
                Enter(f, "2009002", "03 10 20 30 35", "04 05") : f.addhn.PerformClick()
                ' These replies are queued before the two rejected adds, and each one dismisses
                ' the single message that a rejected add shows; Messages then holds those two
                ' texts in order.
                Answer(Reply(DialogResult.OK), Reply(DialogResult.OK))
                Enter(f, "2009002", "01 02 03 04 05", "01 02") : f.addhn.PerformClick()   ' existing period
                Enter(f, "2009003", "01 02 03 04 36", "01 02") : f.addhn.PerformClick()   ' front number above 35
                Enter(f, "2009002", "03 10 20 30 34", "06 07") : f.updatehm.PerformClick()
                Enter(f, "2009001", "", "") : f.delhm.PerformClick()
                ' Only 2009002 should remain, because 2009001 was deleted and both rejected adds
                ' stored nothing; the placeholder row for new entries is not counted.
                Assert.Equal(1, f.DGrid.Rows.Count - If(f.DGrid.AllowUserToAddRows, 1, 0))
            End Sub))
        main.ToolStripButton_updatekjhm.PerformClick()
        Assert.Equal(2, Messages.Count)
        Assert.Contains("已经添加过", Messages(0))
        Assert.Contains("前区号码不正确", Messages(1))

        Dim yilou As New Class_kjhm_yilou
        Assert.Equal({"03", "10", "20", "30", "34"}, yilou.kjhm_new())
        ' miss is indexed by front number minus one, so miss(2) is 03 and miss(0) is 01.
        Dim miss = yilou.yilou()
        Assert.Equal(0, miss(2))    ' 03 is in the newest draw
        Assert.Equal(1, miss(0))    ' 01, 2009001 is deleted: never drawn in the one left
        main.Close()

        ' The draw is still there after a restart.
        main = OpenMain()
        Assert.Equal({"03", "10", "20", "30", "34"}, New Class_kjhm_yilou().kjhm_new())
        Assert.Equal(1L, CLng(Sql("select rbcount from ylvalue where rblue = '01'")))   ' drawn in 2009001, not in 2009002
        Assert.Equal(0L, CLng(Sql("select rbcount from ylvalue where rblue = '10'")))
        ' 2009002 was corrected from 35 to 34: 34 is drawn in it, 35 in neither draw.
        Assert.Equal({0L, 2L}, {CLng(Sql("select rbcount from ylvalue where rblue = '34'")), CLng(Sql("select rbcount from ylvalue where rblue = '35'"))})
        main.Close()
    End Sub
End Class
