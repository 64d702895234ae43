' Jobs 2–4: picking numbers on 标准选号 with the grid helpers and the 投注操作 menu, and a position pick on 位势选号.
Public Class PickTest
    Implements IDisposable
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own freshly
    ''' opened main window, and Dispose closes it when that test ends.
    ''' </summary>
    Private ReadOnly w As redblue = OpenMain()

    Public Sub Dispose() Implements IDisposable.Dispose
        w.Close()
    End Sub

    ''' <summary>
    ''' The query casts every control in the panel to CheckBox, so the panel must hold only check
    ''' boxes. It returns the texts of the checked ones in the panel's control order.
    ''' </summary>
    Private Shared Function Picked(ByVal panel As Panel) As String()
        Return (From cb As CheckBox In panel.Controls Where cb.Checked Select cb.Text).ToArray()
    End Function

    <Fact>
    Public Sub GridHelpersPickTheFrontNumbers()
        w.Button_redball_all.PerformClick()
        Assert.Equal(35, Picked(w.Panel_redball).Length)
        w.Button_redball_clear.PerformClick()
        Assert.Empty(Picked(w.Panel_redball))
        w.TextBox_redball_input.Text = "0"          ' one digit waits for the second
        w.TextBox_redball_input.Text = "07"
        Assert.Equal({"07"}, Picked(w.Panel_redball))
        Assert.Equal("", w.TextBox_redball_input.Text)
        ' Instead turns every pick over, so the single pick 07 becomes the other 34 front numbers.
        w.Button_redball_Instead.PerformClick()
        Assert.Equal(34, Picked(w.Panel_redball).Length)
        Assert.DoesNotContain("07", Picked(w.Panel_redball))
        ' The status bar names the picks.
        Assert.StartsWith("原式：34个前区号码，0个后区号码", w.ToolStripStatusLabel_选号模式.Text)

        ' The answer is queued before the press that opens Form_ShuRu. The digit run 010203 is
        ' read two digits at a time, giving 01, 02 and 03, and 35 follows the comma.
        Answer(InDialog(Of Form_ShuRu)(Sub(f)
                                          f.TextBox1.Text = "010203,35"
                                          f.Button1.PerformClick()
                                      End Sub))
        w.Button_redball_input.PerformClick()
        Assert.Equal({"01", "02", "03", "35"}, Picked(w.Panel_redball))

        ' The count typed into Form_JiXuan decides how many front numbers are picked at random,
        ' here 6 of the 35.
        Answer(InDialog(Of Form_JiXuan)(Sub(f) f.TextBox1.Text = "6"))
        w.Button_redball_Stochastic.PerformClick()
        Assert.Equal(6, Picked(w.Panel_redball).Length)
    End Sub

    <Fact>
    Public Sub InputWindowTakesBackspaceRepeatedSeparatorsAndOddRuns()
        Answer(InDialog(Of Form_ShuRu)(Sub(f)
                                          ' OnKeyPress is protected, so reflection calls it on the
                                          ' text box to deliver Backspace as if typed.
                                          Dim back As New KeyPressEventArgs(ChrW(Keys.Back))
                                          GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TextBox1, {back})
                                          Assert.False(back.Handled)                ' Backspace deletes
                                          f.TextBox1.Text = "01, 02,123"
                                          f.Button1.PerformClick()
                                          Assert.Equal("01 02 12 3", f.TextBox1.Text)   ' the odd run keeps its last digit
                                      End Sub))
        ' The single trailing digit 3 stays in the text but picks no number. Only the three
        ' two-digit numbers end up checked.
        w.Button_redball_input.PerformClick()
        Assert.Equal({"01", "02", "12"}, Picked(w.Panel_redball))
    End Sub

    <Fact>
    Public Sub TouZhuMenuPicksAllNoneOrAtRandom()
        w.选择全部号码ToolStripMenuItem.PerformClick()
        Assert.Equal(35, Picked(w.Panel_redball).Length)
        Assert.Equal(12, Picked(w.Panel_blueball).Length)
        w.清空全部号码ToolStripMenuItem.PerformClick()
        Assert.Empty(Picked(w.Panel_redball).Concat(Picked(w.Panel_blueball)))
        Answer(InDialog(Of Form_JiXuan)(Sub(f) Assert.Equal("18", f.TextBox1.Text)))   ' the default is half of 35
        w.随机选号ToolStripMenuItem.PerformClick()
        ' The random pick touches the front panel only, so the back panel stays empty after the
        ' clear above.
        Assert.Equal(18, Picked(w.Panel_redball).Length)
        Assert.Empty(Picked(w.Panel_blueball))
    End Sub

    <Fact>
    Public Sub PositionPickFillsItsTextBox()
        w.TabControl_xuanhao.SelectedIndex = 1
        Answer(InDialog(Of form_xuanhao)(Sub(f)
                                            ' The position window offers 12 boxes, as many as the
                                            ' main window's back panel holds.
                                            Assert.Equal(12, f.Panel_redball.Controls.Count)
                                            Check(f.Panel_redball, "03", "11")
                                        End Sub))
        w.Button_blueball_1.PerformClick()
        Assert.Equal("03 11", w.TextBox_blueball_1.Text)
        Assert.True(w.CheckBox_blueball_1.Checked)
        ' Opened again, the window shows the position's numbers; an empty pick leaves them.
        Answer(InDialog(Of form_xuanhao)(Sub(f)
                                            Assert.Equal({"03", "11"}, Picked(f.Panel_redball))
                                            f.Button_redball_clear.PerformClick()
                                        End Sub))
        w.Button_blueball_1.PerformClick()
        Assert.Equal("03 11", w.TextBox_blueball_1.Text)
    End Sub
End Class
