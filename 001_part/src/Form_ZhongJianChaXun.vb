' Checks ticket lines against a drawn result and also converts ticket text files to and from a
' compact byte format. On load, the draws are read from the skj table through the shared
' connection redblue.conn and cached in dt_kjhms. Picking an issue in the combo box copies that
' draw's red and blue numbers into two text boxes. Button1 loads ticket lines from a text file
' into the grid. Button2 counts red and blue matches for each grid line, sorts the line into one
' of eight prize buckets, and writes the counts and details to the result box.
Imports System.Data.OleDb
Public Class Form_ZhongJianChaXun
    '全局变量
    Private dt_kjhms As DataTable          '开奖号码
    ''' <summary>
    ''' A single dialog is shared by Button1, Button4 and Button5, so the *.txt filter set in
    ''' Button1 stays in force for the later dialogs.
    ''' </summary>
    Private opendialog As New OpenFileDialog



    Private Sub Form_ZhongJianChaXun_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView_touZhu.Rows.Clear()
        TextBox_jieGuo.Text = ""
        ' The database is queried only while the cache is empty.
        If dt_kjhms Is Nothing Then
            Call build_dt_kjhtm()
        End If
    End Sub

    Private Sub build_dt_kjhtm()
        ' The shared connection is opened only when needed and is left open afterwards.
        If redblue.conn.State <> ConnectionState.Open Then redblue.conn.Open()
        ' Sorting by id descending puts the newest draw at index 0, so the default selection below
        ' is the latest draw.
        Dim da As New OleDbDataAdapter("select sqh,redballkj,blueballkj from skj order by id desc", redblue.conn)
        Dim ds As New DataSet
        da.Fill(ds, "skj")
        ComboBox_qihao.Items.Clear()
        dt_kjhms = ds.Tables(0)
        For Each dr As DataRow In dt_kjhms.Rows
            ComboBox_qihao.Items.Add(dr("sqh").ToString.Trim)
        Next
        If ComboBox_qihao.Items.Count > 0 Then ComboBox_qihao.SelectedIndex = 0
        ' Setting SelectedIndex already raises the event when the index changes; this direct call
        ' repeats the fill and returns at once if the list is empty.
        ComboBox_qihao_SelectedIndexChanged(ComboBox_qihao, New EventArgs)
        da.Dispose()

    End Sub

    Private Sub ComboBox_qihao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_qihao.SelectedIndexChanged
        If ComboBox_qihao.SelectedIndex < 0 Or dt_kjhms Is Nothing Then Exit Sub
        ' If several rows share the issue number, the loop overwrites the boxes each time, so the
        ' last match is shown.
        Dim drs As DataRow() = dt_kjhms.Select("sqh='" & ComboBox_qihao.Text.Trim & "'")
        For i As Integer = 0 To drs.Length - 1
            Dim dr As DataRow = drs(i)
            TextBox_reds.Text = dr("redballkj").ToString.Trim
            TextBox_blue.Text = dr("blueballkj").ToString.Trim
        Next

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        opendialog.Filter = "*.txt|*.txt"
        If opendialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            DataGridView_touZhu.Rows.Clear()
            Dim sr As IO.StreamReader = IO.File.OpenText(opendialog.FileName)
            While Not sr.EndOfStream
                Dim s As String = sr.ReadLine
                If s.Trim <> "" Then
                    Dim index As Integer = DataGridView_touZhu.Rows.Add
                    ' Column 0 gets a 1-based row number and column 1 the trimmed line; blank
                    ' lines are skipped, so the numbering counts only non-empty lines.
                    DataGridView_touZhu.Rows(index).Cells(0).Value = index + 1
                    DataGridView_touZhu.Rows(index).Cells(1).Value = s.Trim
                End If
            End While
            sr.Close()
            sr.Dispose()
        End If
    End Sub

    '对奖
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Red numbers are space-separated, e.g. "03 11 17 25 30"; doubled spaces give empty
        ' entries, which the matching loops skip.
        Dim qianqu As Array = TextBox_reds.Text.Trim.Split(" ".ToCharArray)
        Dim houqu As Array = TextBox_blue.Text.Trim.Split(" ".ToCharArray)
        ' Eight buckets, where index 0 is first prize and index 7 is eighth prize.
        Dim arr As ArrayList() = New ArrayList(7) {}
        For i As Int16 = 0 To 7
            arr(i) = New ArrayList
        Next
        For Each dgr As DataGridViewRow In DataGridView_touZhu.Rows
            ' A ticket splits at '-', '+' or '|' into d(0), the red part, and d(1), the blue part.
            Dim d() As String = dgr.Cells(1).Value.ToString.Split("-+|".Trim.ToCharArray)
            Dim num_qianqu As Int16 = 0
            Dim num_houqu As Int16 = 0
            If d.Length > 1 Then

                ' Each comma-separated blue group counts as its own entry with the same red part,
                ' e.g. "01 02 03 04 05|06 07,08 09" is checked as two entries.
                Dim houqu1 As Array = d(1).Trim.Split(",".ToCharArray)

                For Each s As String In qianqu
                    ' Matching is by substring, so "03" counts if it appears anywhere in the red
                    ' text of the ticket.
                    If Not s Is Nothing AndAlso s.Trim <> "" AndAlso d(0).IndexOf(s) >= 0 Then
                        num_qianqu += 1
                    End If
                Next

                For j As Integer = 0 To houqu1.Length - 1
                    ' The blue count is reset for each blue group, while the red count is computed
                    ' once per line.
                    num_houqu = 0
                    For Each s As String In houqu
                        If s.Trim <> "" And houqu1(j).IndexOf(s.Trim) >= 0 Then
                            num_houqu += 1
                        End If
                    Next
                    ' Tiers by red+blue matches are 5+2, 5+1, 5+0, 4+2, 4+1, then 4+0 or 3+2, then
                    ' 3+1 or 2+2, then 3+0, 1+2 or 2+1; any other count is not recorded. For
                    ' example, 4 reds and 1 blue lands in arr(4), fifth prize.
                    If num_qianqu = 5 And num_houqu = 2 Then
                        arr(0).Add(d(0) & "|" & houqu1(j))
                    ElseIf num_qianqu = 5 And num_houqu = 1 Then
                        arr(1).Add(d(0) & "|" & houqu1(j))
                    ElseIf num_qianqu = 5 And num_houqu = 0 Then
                        arr(2).Add(d(0) & "|" & houqu1(j))
                    ElseIf num_qianqu = 4 And num_houqu = 2 Then
                        arr(3).Add(d(0) & "|" & houqu1(j))
                    ElseIf num_qianqu = 4 And num_houqu = 1 Then
                        arr(4).Add(d(0) & "|" & houqu1(j))
                    ElseIf num_qianqu = 4 And num_houqu = 0 Or (num_qianqu = 3 And num_houqu = 2) Then
                        arr(5).Add(d(0) & "|" & houqu1(j))
                    ElseIf num_qianqu = 3 And num_houqu = 1 Or (num_qianqu = 2 And num_houqu = 2) Then
                        arr(6).Add(d(0) & "|" & houqu1(j))
                    ElseIf num_qianqu = 3 And num_houqu = 0 Or (num_qianqu = 1 And num_houqu = 2) Or (num_qianqu = 2 And num_houqu = 1) Then
                        arr(7).Add(d(0) & "|" & houqu1(j))
                    End If
                Next
            Else
                ' With no blue part, num_houqu stays 0, so only 5+0, 4+0 and 3+0 can match,
                ' landing in third, sixth and eighth prize.
                For Each s As String In qianqu
                    If Not s Is Nothing AndAlso s.Trim <> "" AndAlso d(0).IndexOf(s) >= 0 Then
                        num_qianqu += 1
                    End If
                Next
                If num_qianqu = 5 And num_houqu = 2 Then
                    arr(0).Add(d(0))
                ElseIf num_qianqu = 5 And num_houqu = 1 Then
                    arr(1).Add(d(0))
                ElseIf num_qianqu = 5 And num_houqu = 0 Then
                    arr(2).Add(d(0))
                ElseIf num_qianqu = 4 And num_houqu = 2 Then
                    arr(3).Add(d(0))
                ElseIf num_qianqu = 4 And num_houqu = 1 Then
                    arr(4).Add(d(0))
                ElseIf num_qianqu = 4 And num_houqu = 0 Or (num_qianqu = 3 And num_houqu = 2) Then
                    arr(5).Add(d(0))
                ElseIf num_qianqu = 3 And num_houqu = 1 Or (num_qianqu = 2 And num_houqu = 2) Then
                    arr(6).Add(d(0))
                ElseIf num_qianqu = 3 And num_houqu = 0 Or (num_qianqu = 1 And num_houqu = 2) Or (num_qianqu = 2 And num_houqu = 1) Then
                    arr(7).Add(d(0))
                End If
            End If

        Next
        ' The counts are written before append_tier runs, because append_tier empties each list.
        Dim sb_number As New System.Text.StringBuilder
        sb_number.AppendLine("您的投注中奖：")
        sb_number.AppendLine("一等奖：" & arr(0).Count.ToString & "注")
        sb_number.AppendLine("二等奖：" & arr(1).Count.ToString & "注")
        sb_number.AppendLine("三等奖：" & arr(2).Count.ToString & "注")
        sb_number.AppendLine("四等奖：" & arr(3).Count.ToString & "注")
        sb_number.AppendLine("五等奖：" & arr(4).Count.ToString & "注")
        sb_number.AppendLine("六等奖：" & arr(5).Count.ToString & "注")
        sb_number.AppendLine("七等奖：" & arr(6).Count.ToString & "注")
        sb_number.AppendLine("八等奖：" & arr(7).Count.ToString & "注")
        sb_number.AppendLine("中奖详细：")
        Call append_tier(sb_number, arr(0), "一等奖")
        Call append_tier(sb_number, arr(1), "二等奖")
        Call append_tier(sb_number, arr(2), "三等奖")
        Call append_tier(sb_number, arr(3), "四等奖")
        Call append_tier(sb_number, arr(4), "五等奖")
        Call append_tier(sb_number, arr(5), "六等奖")
        Call append_tier(sb_number, arr(6), "七等奖")
        Call append_tier(sb_number, arr(7), "八等奖")

        TextBox_jieGuo.Text = sb_number.ToString.Trim
    End Sub
    ''' <summary>
    ''' Writes the title and then each entry, removing entries as it goes, so each list is empty
    ''' afterwards; nothing is written for an empty tier.
    ''' </summary>
    Private Sub append_tier(ByRef sb1 As System.Text.StringBuilder, ByRef arr1 As ArrayList, ByVal title As String)
        If arr1.Count > 0 Then
            sb1.AppendLine(title)
            While arr1.Count > 0
                sb1.AppendLine(arr1(0).ToString.Trim)
                arr1.RemoveAt(0)
            End While
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DataGridView_touZhu.Rows.Clear()
        TextBox_jieGuo.Text = ""
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If opendialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim sr As IO.StreamReader = IO.File.OpenText(opendialog.FileName)
            ' Writes a file next to the source with ".abc" appended; each numeric token becomes
            ' one byte, and a 0 byte ends each line, e.g. "03 11|02" becomes 3, 11, 2, 0.
            Dim bw As New IO.BinaryWriter(IO.File.Open(opendialog.FileName & ".abc", IO.FileMode.Create))
            While Not sr.EndOfStream
                Dim s As String = sr.ReadLine
                Dim arr = s.Split(" -+|".ToCharArray)
                For i As Integer = 0 To arr.Length - 1
                    Dim c As String = arr(i)
                    ' IsNumeric drops empty tokens left by adjacent separators; values must fit a
                    ' byte for CByte.
                    If IsNumeric(c) Then bw.Write(CByte(c))
                Next
                bw.Write(CByte(0))
            End While
            bw.Close()

            sr.Close()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If opendialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim fs As IO.FileStream
            fs = IO.File.Open(opendialog.FileName, IO.FileMode.Open)

            Dim t As Date = Now
            Dim arrNum As New ArrayList
            Dim str_one As String = ""
            Dim num_one As Short = 0
            Dim fileLength As Integer = fs.Length
            ' Reads byte by byte, where a 0 closes a record; each number is written as two digits,
            ' and "|" follows the sixth. For example, bytes 1 to 7 then 0 give "01 02 03 04 05 06
            ' |07". Bytes after the last 0 are not added.
            For i As Integer = 1 To fileLength
                Dim block As Byte = fs.ReadByte
                If block = 0 Then
                    arrNum.Add(str_one.Trim)
                    str_one = ""
                    num_one = 0
                Else
                    str_one &= Format(block, "00") & " "
                    num_one += 1
                    If num_one = 6 Then
                        str_one &= "|"
                    End If
                End If
            Next
            Dim t1 As Date = Now
            ' Shows the number of records read, then the start and end times of the read loop.
            MessageBox.Show(arrNum.Count)
            MessageBox.Show(t & vbCr & t1)
            fs.Close()
        End If
    End Sub
End Class
