''' <summary>
''' Shows one chosen statistic for each draw period in a selected range, both as an extra grid
''' column and as a line chart drawn on a bitmap, with a text summary below. On load, both combo
''' boxes are filled with the period numbers and data_create runs; the refresh button runs it again.
''' data_create queries the periods oldest first and adds a column named after tiaojianname. It
''' fills that column row by row through backtiaojian, which picks the statistic from tiaojian_index
''' and the blue flag. It then calls qxline, which reads that column to draw the chart and appends
''' max, min and mean to the shared tiaojian builder before the text box shows it.
''' </summary>
Public Class tubiao_K
    ''' <summary>
    ''' Must be set before the form loads, because Load calls Replace on it; the raw text is shown
    ''' in tiaojianname_n and the stripped text names the computed column and the title.
    ''' </summary>
    Public tiaojianname As String
    ''' <summary>
    ''' Selects the Select Case branch in backtiaojian; any value outside 1 to 30 matches no case,
    ''' so every row gets 0.
    ''' </summary>
    Public tiaojian_index As Integer
    Public blue As Boolean = False ''按篮筐来统计

    ''' <summary>
    ''' These counters keep running from one row to the next; data_create resets them. Index i stands for number i+1, giving
    ''' 35 slots for the front area and 12 for the back. Cases 17 and 20 depend on rows arriving
    ''' oldest first.
    ''' </summary>
    Dim redball(34) As Integer
    Dim blueball(11) As Integer
    Dim tiaojian_say As String = ""
    ''' <summary>
    ''' Summary text: data_create writes the range, name and row count, qxline then appends max, min
    ''' and mean, and only after both is it copied to TextBox_tiaojian_say.
    ''' </summary>
    Dim tiaojian As New System.Text.StringBuilder

    Private Sub Button_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills both range pickers, then builds the first table and chart.
    ''' </summary>
    Private Sub tubiao_K_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tiaojianname_n.Text = tiaojianname
        ' Strips the "≤" character and trims, so the same text can serve as a DataTable column
        ' name and a cell key in data_create.
        tiaojianname = tiaojianname.Replace("≤", "").Replace("≤", "").Trim
        Me.Text = Me.Text & "--" & tiaojianname
        Dim adpter As OleDb.OleDbDataAdapter
        Dim cmd_ds As OleDb.OleDbCommand
        Dim ds, ds1 As DataSet
        ' Newest period first, so index 0 of each list is the latest period.
        Dim sqlstr_skj As String = "select sqh  from skj order by sqh desc"
        cmd_ds = New OleDb.OleDbCommand(sqlstr_skj, redblue.conn)
        ds = New DataSet
        ds1 = New DataSet
        adpter = New OleDb.OleDbDataAdapter(cmd_ds)
        ' Two separate DataSets give each combo box its own binding list, so picking an item in
        ' one does not move the selection in the other.
        adpter.Fill(ds)
        adpter.Fill(ds1)
        Me.ComboBox_from.DataSource = ds.Tables(0)
        Me.ComboBox_to.DataSource = ds1.Tables(0)
        ' Starts the range at the 21st newest period; the end box stays on its first item, the
        ' newest, so the first view covers 21 periods when that many exist.
        Me.ComboBox_from.SelectedIndex = 20
        data_create()
    End Sub
    ''' <summary>
    ''' Rebuilds everything from the current combo box texts: resets summary and counters, queries
    ''' the range, computes the new column, formats the grid, draws the chart and shows the summary.
    ''' </summary>
    Private Sub data_create()
        ' OleDb binds ? placeholders by position, so @from must be added before @to; the ascending
        ' order is what cases 17, 20, 21, 22 and 23 of backtiaojian rely on.
        Dim sqlstr As String = "select sqh as 开奖期号,redballkj as 前区号码,blueballkj as 后区号码 from skj where sqh>=? and sqh<=? order by sqh asc"
        tiaojian_say = ""
        ' Cleared so a refresh starts a new summary, and new counters, instead of appending to the last one.
        tiaojian.Remove(0, tiaojian.Length)
        Array.Clear(redball, 0, redball.Length)
        Array.Clear(blueball, 0, blueball.Length)

        Dim cmd As OleDb.OleDbCommand
        Dim adpter As OleDb.OleDbDataAdapter
        Dim ds As DataSet
        cmd = New OleDb.OleDbCommand(sqlstr, redblue.conn)
        cmd.Parameters.AddWithValue("@from", ComboBox_from.Text)
        cmd.Parameters.AddWithValue("@to", ComboBox_to.Text)
        ds = New DataSet
        adpter = New OleDb.OleDbDataAdapter(cmd)
        adpter.Fill(ds)

        ' The added column has no type given, so it holds strings; backtiaojian's result is stored
        ' as text, and qxline converts it back to numbers.
        ds.Tables(0).Columns.Add(tiaojianname)
        DataGridView.DataSource = ds.Tables(0)

        ' Grid rows follow query order, oldest first, which keeps the running counters and the
        ' previous-row lookups in step.
        For Each rw As DataGridViewRow In DataGridView.Rows
            rw.Cells(tiaojianname).Value = backtiaojian(rw, blue)
        Next
        For Each column As DataGridViewColumn In DataGridView.Columns
            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            If column.HeaderText = "前区号码" Then
                column.Width = 150
            Else
                column.Width = 80
            End If
        Next
        tiaojian.AppendLine("统计期号区间为：从" & ComboBox_from.Text.Trim & "到" & ComboBox_to.Text & "期")
        tiaojian.AppendLine("条件名称为：" & tiaojianname)
        tiaojian.AppendLine("统计期数为：" & DataGridView.Rows.Count)

        ' Column 3 is the computed column, after the three query columns; qxline also appends to
        ' tiaojian, so it has to run before the summary is copied to the text box.
        qxline(PictureBox, DataGridView, 3)

        ' Selects the computed cell of the last, newest row.
        DataGridView.Rows.Item(DataGridView.Rows.Count - 1).Cells(3).Selected = True
        TextBox_tiaojian_say.Text = tiaojian.ToString


    End Sub

    ''' <summary>
    ''' Computes one statistic for one row from the space-separated front numbers in cell 1 and back
    ''' numbers in cell 2. Cases that test blue also take in the back numbers. The Single vali is
    ''' returned as text.
    ''' </summary>
    Private Function backtiaojian(ByVal row As DataGridViewRow, ByVal blue As Boolean) As String
        Dim vali As Single = 0
        Dim ball As Array = Trim(row.Cells(1).Value).Split(" ")
        Dim bluball As Array = Trim(row.Cells(2).Value).Split(" ")
        ' A string sort; with zero-padded two-digit numbers such as "03" and "15" it gives numeric
        ' order, which the gap-based cases depend on.
        Array.Sort(ball)
        Dim zhongjianshu As String = ""
        Dim i, j As Integer
        Select Case tiaojian_index
            Case 1  ''条件为奇数个数。
                ' Example: 03 08 15 22 31 has odd numbers 03, 15 and 31, giving 3.
                For Each zm As String In ball
                    If Val(zm) Mod 2 <> 0 Then
                        vali += 1
                    End If
                Next
                If blue Then
                    For Each zm As String In bluball
                        If Val(zm) Mod 2 <> 0 Then
                            vali += 1
                        End If
                    Next
                End If
            Case 2   ''大数个数
                ' Counts front numbers of 18 or more; back numbers are never counted here,
                ' whatever blue is.
                For Each zm As String In ball

                    If Val(zm) > 17 Then
                        vali += 1
                    End If
                Next
            Case 3 ''和值
                For Each zm As String In ball
                    vali += Val(zm)
                Next
                If blue Then
                    For Each zm As String In bluball
                        vali += Val(zm)
                    Next
                End If
            Case 4 ''尾数和
                ' Example: 03 08 15 22 31 gives 3+8+5+2+1 = 19.
                For Each zm As String In ball
                    vali += Val(zm) Mod 10
                Next
                If blue Then
                    For Each zm As String In bluball
                        vali += Val(zm) Mod 10
                    Next
                End If
            Case 5 ''最大码号
                For Each zm As String In ball
                    If vali < Val(zm) Then
                        vali = Val(zm)
                    End If
                Next
                If blue Then
                    For Each zm As String In bluball
                        If vali < Val(zm) Then
                            vali = Val(zm)
                        End If
                    Next
                End If
            Case 6 ''最小码号
                ' Starts above any number so the first comparison always replaces it.
                vali = 100
                For Each zm As String In ball
                    If vali > Val(zm) Then
                        vali = Val(zm)
                    End If
                Next
                If blue Then
                    For Each zm As String In bluball
                        If vali > Val(zm) Then
                            vali = Val(zm)
                        End If
                    Next
                End If
            Case 7
                ' Counts odd numbers that directly follow another odd one in sorted order, so a
                ' run of k odds adds k-1. lianma is not reset before the back numbers, so a run
                ' can continue into them. Example: 03 07 08 15 21 gives 1 + 1 = 2.
                Dim lianma As Integer = 0
                For Each zm As String In ball
                    If Val(zm) Mod 2 <> 0 Then
                        lianma += 1
                        If lianma > 1 Then
                            vali += 1
                        End If
                    Else
                        lianma = 0
                    End If
                Next
                If blue Then
                    For Each zm As String In bluball
                        If Val(zm) Mod 2 <> 0 Then
                            lianma += 1
                            If lianma > 1 Then
                                vali += 1
                            End If
                        Else
                            lianma = 0
                        End If
                    Next
                End If

            Case 8
                ' Same scheme as case 7, applied to even numbers.
                Dim lianma As Integer = 0
                For Each zm As String In ball
                    If Val(zm) Mod 2 = 0 Then
                        lianma += 1
                        If lianma > 1 Then
                            vali += 1
                        End If
                    Else
                        lianma = 0
                    End If

                Next
                If blue Then
                    For Each zm As String In bluball
                        If Val(zm) Mod 2 = 0 Then
                            lianma += 1
                            If lianma > 1 Then
                                vali += 1
                            End If
                        Else
                            lianma = 0
                        End If

                    Next
                End If


            Case 9 ' 跨度
                ' With blue, front and back numbers are merged before sorting; the result is
                ' largest minus smallest, e.g. 03 … 31 gives 28.
                If blue Then
                    ball = Trim((row.Cells(1).Value.ToString.Trim + " " + row.Cells(2).Value.ToString.Trim)).Split(" ")
                End If
                Array.Sort(ball)
                vali = Val(ball(ball.Length - 1)) - Val(ball(0))
            Case 10
                ' Largest gap between neighbours in sorted order: 03 08 15 22 31 has gaps 5, 7, 7,
                ' 9, giving 9.
                For i = 0 To ball.Length - 2
                    If Math.Abs(Val(ball(i + 1)) - Val(ball(i))) > vali Then
                        vali = Math.Abs(Val(ball(i + 1)) - Val(ball(i)))
                    End If
                Next
            Case 11
                ' Smallest neighbour gap, starting from 100 so the first gap always replaces it;
                ' the same example gives 5.
                vali = 100
                For i = 0 To ball.Length - 2
                    If Math.Abs(Val(ball(i + 1)) - Val(ball(i))) < vali Then
                        vali = Math.Abs(Val(ball(i + 1)) - Val(ball(i)))
                    End If
                Next
            Case 12
                ' Counts distinct pairwise differences. Each difference is formatted "00" so that
                ' a string sort groups equal values, and each adjacent duplicate removes one from
                ' the total. Example: 01 02 03 gives differences 01 02 01, sorted 01 01 02, so 3 -
                ' 1 = 2.
                If blue Then
                    ball = Trim(row.Cells(1).Value & " " & row.Cells(2).Value).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 2
                    For j = i + 1 To ball.Length - 1
                        zhongjianshu += " " & Math.Abs(Val(ball(j)) - Val(ball(i))).ToString("00")
                    Next
                Next
                ball = Trim(zhongjianshu).Split(" ")
                Array.Sort(ball)
                vali = ball.Length
                For i = 0 To ball.Length - 2
                    If ball(i + 1) = ball(i) Then
                        vali -= 1
                    End If
                Next
            Case 13
                ' Counts neighbour pairs exactly 1 apart: 03 04 05 10 gives 2.
                For i = 0 To ball.Length - 2
                    If Math.Abs(Val(ball(i + 1)) - Val(ball(i))) = 1 Then
                        vali += 1
                    End If
                Next
            Case 14   ''对偶数 
                ' Counts groups of consecutive numbers. duiOu tracks the steps of 1 in the current
                ' run, and a run is counted when a larger gap ends it or, after the loop, when it
                ' reaches the end. Example: 03 04 05 10 11 20 gives 2.
                Dim duiOu As Integer = 0
                For i = 0 To ball.Length - 2
                    If Math.Abs(Val(ball(i + 1)) - Val(ball(i))) <> 1 Then
                        If duiOu > 0 Then
                            vali += 1
                        End If
                        duiOu = 0
                    Else
                        duiOu += 1
                    End If
                Next
                If duiOu > 0 Then
                    vali += 1
                End If
            Case 15
                ' Each last digit is added to jia only once, so its length is the number of
                ' distinct last digits: 03 13 15 22 31 gives digits 3, 5, 2, 1, so 4.
                Dim jia As String = ""
                If blue Then
                    ball = Trim((row.Cells(1).Value.ToString.Trim + " " + row.Cells(2).Value.ToString.Trim)).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 1
                    If jia.IndexOf(Val(ball(i)) Mod 10) = -1 Then
                        jia &= Val(ball(i)) Mod 10
                    End If
                Next

                vali = jia.Length
            Case 16 ''邻数和
                ' Sum of neighbour gaps after sorting: 03 08 15 gives 5 + 7 = 12.
                If blue Then
                    ball = Trim(row.Cells(1).Value & " " & row.Cells(2).Value).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 2
                    vali += Math.Abs(Val(ball(i + 1)) - Val(ball(i)))
                Next
            Case 17
                ' Each of the 35 front counters grows by 1 per row. When its number is drawn, the
                ' counter, which is the rows since its last draw with the current row included, is
                ' added and then reset. Example: 07 drawn, absent for two rows, drawn again: the
                ' counter goes 1, 2, 3 and adds 3. Matching is exact against "00"-formatted text.
                For i = 0 To redball.Length - 1
                    redball(i) += 1
                    If Array.IndexOf(ball, (i + 1).ToString("00")) <> -1 Then
                        vali += redball(i)
                        redball(i) = 0
                    End If
                Next
                If blue Then
                    For i = 0 To blueball.Length - 1
                        blueball(i) += 1
                        ' Back numbers are looked up in the raw cell 2 text, split on spaces, with
                        ' the same exact two-digit match.
                        If Array.IndexOf(CStr(row.Cells(2).Value).Split(" "c), (i + 1).ToString("00")) <> -1 Then
                            vali += blueball(i)
                            blueball(i) = 0
                        End If
                    Next
                End If
            Case 18 ''平均间距
                ' Sum of the numbers divided by the sum of neighbour gaps, to 2 places: 03 08 15
                ' gives 26 / 12 = 2.17.
                If blue Then
                    ball = Trim(row.Cells(1).Value & " " & row.Cells(2).Value).Split(" ")
                End If
                Array.Sort(ball)
                For Each zm As String In ball
                    vali += Val(zm)
                Next
                Dim jian As Integer = 0
                For i = 0 To ball.Length - 2
                    jian += Math.Abs(Val(ball(i + 1)) - Val(ball(i)))
                Next

                vali = Math.Round(vali / jian, 2)
            Case 19 ''间距比
                ' Sum of all pairwise differences divided by the span: 03 08 15 gives (5 + 12 + 7)
                ' / 12 = 2.
                If blue Then
                    ball = Trim(row.Cells(1).Value & " " & row.Cells(2).Value).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 2
                    For j = i + 1 To ball.Length - 1
                        vali += Math.Abs(Val(ball(j)) - Val(ball(i)))
                    Next
                Next
                vali = Math.Round(vali / (Val(ball(ball.Length - 1)) - Val(ball(0))), 2)
            Case 20 ''均值
                ' Uses the same front counters as case 17, but divides their sum by the largest
                ' counter drawn: counters 3, 1 and 5 give 9 / 5 = 1.8. Only one case runs per
                ' refresh, and data_create clears the counters first.
                Dim jian As Integer = 0
                For i = 0 To redball.Length - 1
                    redball(i) += 1
                    If Array.IndexOf(ball, (i + 1).ToString("00")) <> -1 Then
                        If jian < redball(i) Then
                            jian = redball(i)
                        End If
                        vali += redball(i)
                        redball(i) = 0
                    End If
                Next
                vali = Math.Round(vali / jian, 2)
            Case 21
                ' Counts front numbers that are missing from the previous row's front text but
                ' have a neighbour, one up or one down, present in it. Example: the previous row
                ' holds 03 but not 04, so 04 now counts. The search is a substring search over the
                ' whole previous cell, and the first row gives 0.
                If row.Index > 0 Then
                    For i = 0 To ball.Length - 1
                        If DataGridView.Rows(row.Index - 1).Cells(1).Value.IndexOf(ball(i)) = -1 And (DataGridView.Rows(row.Index - 1).Cells(1).Value.IndexOf((Val(ball(i)) + 1).ToString("00")) <> -1 Or DataGridView.Rows(row.Index - 1).Cells(1).Value.IndexOf((Val(ball(i)) - 1).ToString("00")) <> -1) Then
                            vali += 1
                        End If
                    Next
                End If
            Case 22 ''上行数
                ' Counts front numbers not found in the previous row's front text.
                If row.Index > 0 Then
                    For i = 0 To ball.Length - 1
                        If DataGridView.Rows(row.Index - 1).Cells(1).Value.IndexOf(ball(i)) = -1 Then
                            vali += 1
                        End If
                    Next
                End If
            Case 23 ''下行数
                ' Counts front numbers also found in the previous row; it uses the same test as
                ' case 22, so for any row the two add up to the front count.
                If row.Index > 0 Then
                    For i = 0 To ball.Length - 1
                        If DataGridView.Rows(row.Index - 1).Cells(1).Value.IndexOf(ball(i)) <> -1 Then
                            vali += 1
                        End If
                    Next
                End If
            Case 24
                ' Counts numbers whose text is found in s by substring search.
                Dim s As String = "01,02,03,05,07,11,13,17,19,23,29,31,34"
                If blue Then
                    ball = Trim((row.Cells(1).Value.ToString.Trim + " " + row.Cells(2).Value.ToString.Trim)).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 1
                    If s.IndexOf(ball(i)) <> -1 Then
                        vali += 1
                    End If
                Next
            Case 25 ''奇偶能量
                ' Even numbers add their last digit and odd numbers subtract theirs, then the
                ' absolute value is taken: 03 08 15 gives |8 - 3 - 5| = 0, and 02 07 gives 5.
                If blue Then
                    ball = Trim((row.Cells(1).Value.ToString.Trim + " " + row.Cells(2).Value.ToString.Trim)).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 1
                    If Val(ball(i)) Mod 2 = 0 Then
                        vali += Val(ball(i)) Mod 10
                    Else
                        vali -= Val(ball(i)) Mod 10
                    End If
                Next
                vali = Math.Abs(vali)
            Case 26
                ' Same as case 25 using whole values: 03 08 15 gives |8 - 3 - 15| = 10.
                If blue Then
                    ball = Trim((row.Cells(1).Value.ToString.Trim + " " + row.Cells(2).Value.ToString.Trim)).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 1
                    If Val(ball(i)) Mod 2 = 0 Then
                        vali += Val(ball(i))
                    Else
                        vali -= Val(ball(i))
                    End If
                Next
                vali = Math.Abs(vali)
            Case 27 ''奇数和
                If blue Then
                    ball = Trim((row.Cells(1).Value.ToString.Trim + " " + row.Cells(2).Value.ToString.Trim)).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 1
                    If Val(ball(i)) Mod 2 = 1 Then
                        vali += Val(ball(i))
                    End If
                Next
            Case 28 ''偶数和
                If blue Then
                    ball = Trim((row.Cells(1).Value.ToString.Trim + " " + row.Cells(2).Value.ToString.Trim)).Split(" ")
                End If
                Array.Sort(ball)
                For i = 0 To ball.Length - 1
                    If Val(ball(i)) Mod 2 = 0 Then
                        vali += Val(ball(i))
                    End If
                Next
            Case 29
                ' Sum of front numbers above 17, the same split as case 2; case 30 sums the rest.
                For i = 0 To ball.Length - 1
                    If Val(ball(i)) > 17 Then
                        vali += Val(ball(i))
                    End If
                Next
            Case 30
                For i = 0 To ball.Length - 1
                    If Val(ball(i)) < 18 Then
                        vali += Val(ball(i))
                    End If
                Next
        End Select
        ' The Single is converted to String on return, e.g. 2.17 becomes "2.17".
        Return vali
        

    End Function

    ''' <summary>
    ''' Draws the column values as a trend chart on a new bitmap the size of pb: frame, value grid,
    ''' period labels, then segments between points. The vertical scale comes from the min and max
    ''' of cell 3, and the max, min and mean are also appended to tiaojian.
    ''' </summary>
    Public Sub qxline(ByVal pb As PictureBox, ByVal dg As DataGridView, ByVal y As Integer)
        Dim penBlack As New Pen(Color.Black, 2)
        Dim pengray As New Pen(Color.Gray, 1)
        Dim penLine As New Pen(Color.Gray, 1)
        Dim fontSmall As New Font("宋体", 8)
        Dim brLabel As New SolidBrush(Color.Green)
        Dim fontbig As New Font("宋体", 12)
        Dim maxcolum As Integer
        Dim huoshu As Integer
        Dim qushi As String
        Dim zhixian As Double = 0
        Dim bmp As Bitmap
        Dim myg As Graphics
        Dim i As Integer
        ' One entry per row, converted to Integer; after the sort, index 0 holds the minimum and
        ' the last index the maximum. zhixian uses Val, so the mean keeps fractions.
        Dim line(0 To dg.Rows.Count - 1) As Integer
        qushi = "超级大乐透" & "-" & tiaojianname & "-趋势K线图"
        ' Frees the previous chart before replacing it, so repeated refreshes do not pile up
        ' bitmaps.
        If pb.Image IsNot Nothing Then pb.Image.Dispose()
        bmp = New Bitmap(pb.Width, pb.Height)
        pb.Image = bmp
        myg = Graphics.FromImage(bmp)
        For i = 0 To dg.Rows.Count - 1
            line(i) = dg.Rows(i).Cells(3).Value
            zhixian += (Val(dg.Rows(i).Cells(3).Value))
        Next
        zhixian = Math.Round(zhixian / dg.Rows.Count, 2)
        Array.Sort(line)
        tiaojian.AppendLine("最大值为：" & (line(line.Length - 1)))
        tiaojian.AppendLine("最小值为：" & line(0))
        tiaojian.AppendLine("平均值为：" & zhixian)
        ' Grid step chosen from the value range: a range of 25 gives a step of 2, a range of 100
        ' gives 6.
        Dim huopeilv As Integer = line(line.Length - 1) - line(0)
        If huopeilv <= 18 Then
            huoshu = 1
        ElseIf huopeilv <= 30 Then
            huoshu = 2
        ElseIf huopeilv <= 45 Then
            huoshu = 3
        ElseIf huopeilv <= 60 Then
            huoshu = 4
        ElseIf huopeilv <= 90 Then
            huoshu = 5
        ElseIf huopeilv <= 130 Then
            huoshu = 6
        Else
            huoshu = 8
        End If
        myg.DrawString(qushi, fontbig, brLabel, pb.Width \ 2 - 100, 10)
        ' Plot frame runs from x 50 to about Width-50 and from y 40 to Height-40, so the plot
        ' height is Height-80.
        myg.DrawLine(penBlack, 50, pb.Height - 40, pb.Width - 45, pb.Height - 40)
        myg.DrawLine(penBlack, 50, pb.Height - 40, 50, 40)
        myg.DrawLine(penBlack, pb.Width - 50, pb.Height - 40, pb.Width - 50, 35)
        myg.DrawLine(penBlack, 50, 40, pb.Width - 45, 40)
        ' Widens the range by one at each end, never below 0, so extreme points do not sit on the
        ' frame; from here on, the first and last entries are axis limits.
        If line(0) > 0 Then
            line(0) -= 1
        End If

        line(line.Length - 1) += 1
        ' Tick k (maxcolum) sits at Height-40 - (Height-80) / ((max-min) / huoshu) * k. Example:
        ' Height 400, limits 9 to 38 and step 2 give spacing 320 / 14.5 ≈ 22.07 px, so tick 1
        ' (value 11) lies near y 338.
        For i = line(0) To line(line.Length - 1) Step huoshu
            myg.DrawLine(penBlack, 50, CInt(pb.Height - 40 - ((pb.Height - 80) / ((line(line.Length - 1) - line(0)) / huoshu) * maxcolum)), 45, CInt(pb.Height - 40 - ((pb.Height - 80) / ((line(line.Length - 1) - line(0)) / huoshu) * maxcolum)))
            For j As Integer = 50 To pb.Width - 55 Step 6
                myg.DrawLine(pengray, j, CInt(pb.Height - 40 - ((pb.Height - 80) / ((line(line.Length - 1) - line(0)) / huoshu) * maxcolum)), j + 3, CInt(pb.Height - 40 - ((pb.Height - 80) / ((line(line.Length - 1) - line(0)) / huoshu) * maxcolum)))
            Next
            myg.DrawString(i, fontSmall, brLabel, 30, CInt(pb.Height - 45 - ((pb.Height - 80) / ((line(line.Length - 1) - line(0)) / huoshu) * maxcolum)))
            maxcolum += 1
        Next
        For i = 0 To dg.Rows.Count - 1
            ' Labels every k-th period, where k = rows / ((Width-100) / 60) and at least 1, which
            ' keeps labels about 60 px apart: Width 700 with 100 rows labels every 10th row. Other
            ' rows get only a short tick.
            If i Mod Math.Max(1, CInt(dg.Rows.Count / ((pb.Width - 100) / 60))) = 0 Then
                ' Takes up to 7 characters starting at the third, dropping the first two
                ' characters of the period number.
                Dim s1 As String = Mid(dg.Rows(i).Cells(0).Value, 3, 7)
                myg.DrawString(s1, fontSmall, brLabel, CInt((pb.Width - 100) / (dg.Rows.Count) * i + 35), pb.Height - 30)
                myg.DrawLine(penBlack, CInt((pb.Width - 100) / (dg.Rows.Count) * i + 50), pb.Height - 40, CInt((pb.Width - 100) / (dg.Rows.Count) * i + 50), pb.Height - 32)
                For m As Integer = 40 To pb.Height - 45 Step 6
                    myg.DrawLine(pengray, CInt((pb.Width - 100) / (dg.Rows.Count) * i + 50), m, CInt((pb.Width - 100) / (dg.Rows.Count) * i + 50), m + 3)
                Next
            Else
                myg.DrawLine(pengray, CInt((pb.Width - 100) / (dg.Rows.Count) * i) + 50, pb.Height - 40, CInt((pb.Width - 100) / (dg.Rows.Count) * i) + 50, pb.Height - 35)
            End If
            ' Colours cycle every three points; brLabel is reused for the value labels and dots.
            penLine.Dispose() : brLabel.Dispose()
            Select Case (i Mod 3)
                Case 0
                    penLine = New Pen(Color.Red, 1)
                    brLabel = New SolidBrush(Color.Red)
                Case 1
                    penLine = New Pen(Color.Blue, 1)
                    brLabel = New SolidBrush(Color.Blue)
                Case 2
                    penLine = New Pen(Color.Green, 1)
                    brLabel = New SolidBrush(Color.Green)
            End Select
            ' Each step draws the blue segment from point i to i+1, plus a dot and value label at
            ' point i+1 in the cycling colour, so the first point gets neither. y = Height-40 -
            ' (Height-80) / (max-min) * (value-min), using the same limits as the grid.
            If i < dg.Rows.Count - 1 Then
                myg.DrawString(CStr(dg.Item(y, i + 1).Value), fontSmall, brLabel, CInt((pb.Width - 100) / (dg.Rows.Count) * (i + 1) + 50) - 6, CInt(pb.Height - 40 - ((pb.Height - 80) / (line(line.Length - 1) - line(0))) * (dg.Item(y, i + 1).Value - line(0))) - 14)
                myg.FillRectangle(brLabel, CInt((pb.Width - 100) / (dg.Rows.Count) * (i + 1) + 50) - 2, CInt(pb.Height - 40 - ((pb.Height - 80) / (line(line.Length - 1) - line(0))) * (dg.Item(y, i + 1).Value - line(0))) - 2, 4, 4)
                myg.DrawLine(Pens.Blue, CInt((pb.Width - 100) / (dg.Rows.Count) * i + 50), CInt(pb.Height - 40 - ((pb.Height - 80) / (line(line.Length - 1) - line(0))) * (dg.Item(y, i).Value - line(0))), CInt((pb.Width - 100) / (dg.Rows.Count) * (i + 1) + 50), CInt(pb.Height - 40 - ((pb.Height - 80) / (line(line.Length - 1) - line(0))) * (dg.Item(y, i + 1).Value - line(0))))
            End If
        Next
        ' penLine and brLabel here are the last ones made in the loop, or the starting ones if
        ' there were no rows.
        myg.Dispose() : penBlack.Dispose() : pengray.Dispose() : penLine.Dispose() : brLabel.Dispose() : fontSmall.Dispose() : fontbig.Dispose()

    End Sub


    ''' <summary>
    ''' Recomputes with the currently chosen range.
    ''' </summary>
    Private Sub Button_fresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_fresh.Click
        data_create()
    End Sub

    Private Sub Button_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_set.Click
    End Sub

    ''' <summary>
    ''' Saves the current chart bitmap in the format the user picks.
    ''' </summary>
    Private Sub Button_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        ' Set properties of the control.
        ' select a variety of file types for the user.
        saveFileDialog1.Filter = "(*.gif)|*.gif|(*.bmp)|*.bmp"
        ' Set the filter to bmp files.
        saveFileDialog1.FilterIndex = 2
        'Make sure that the dialog box retains the current directory before it is closed.
        saveFileDialog1.RestoreDirectory = True
        saveFileDialog1.Title = "保存文件"
        ' The following code shows how to use properties of the control to gain information from the user. 
        Dim userClickedOK As Boolean = (saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK)
        ' Process input if the user clicked OK.
        If userClickedOK Then
            ' FilterIndex counts from 1: 1 is the gif entry, and any other value saves as bmp.
            PictureBox.Image.Save(saveFileDialog1.FileName, If(saveFileDialog1.FilterIndex = 1, Imaging.ImageFormat.Gif, Imaging.ImageFormat.Bmp))
        End If
    End Sub
End Class
