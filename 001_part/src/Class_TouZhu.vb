''' <summary>
''' Turns a chosen set of numbers into tickets by using a precomputed covering table read from a .db
''' text file. The file name is derived from the pick counts, each file line lists two-digit
''' positions into the chosen numbers, and fun_weiyi maps those positions to the real numbers. The
''' dan numbers are then prepended and fun_paixu sorts and zero-pads each ticket. arrList,
''' red_ball_col and danstr are fields that touzhu resets or sets before use.
''' </summary>
Public Class Class_TouZhu
    Dim arrList As New ArrayList
    Private redstr As String = ""
    Private danstr As String = ""
    Private strs_lines() As String
    Private star_int, end_int, all_count As Long
    Dim red_ball_col As Collection
    Private back As String = ""
    Public Function touzhu(ByVal int_get_count As Short, ByVal int_zhong As Short, ByVal int_bao As Short, ByVal coll_nos As Collection, ByVal coll_dans As Collection) As ArrayList
        Call arrList.Clear()
        danstr = ""
        red_ball_col = coll_nos

        ' The dans are subtracted from every count: choosing 6 with 2 dans from 10 numbers,
        ' guaranteeing 5 of 6, reads data_gs\S4\C10S3E4.db.
        Dim str_path As String = Application.StartupPath & "\data_gs\S" & int_get_count - coll_dans.Count & "\C" & coll_nos.Count & "S" & int_zhong - coll_dans.Count & "E" & int_bao - coll_dans.Count & ".db"
        Dim str_line As String
        If IO.File.Exists(str_path) Then
            strs_lines = IO.File.ReadAllLines(str_path)
            progress.Label.Text = "必中矩阵公式缩水投注，可以保证100%的中奖率"
            progress.Show()
            progress.Visible = True
            progress.PB.Maximum = strs_lines.Length
            progress.PB.Minimum = 0

            If coll_dans.Count > 0 Then
                For Each str_line In coll_dans
                    If IsNumeric(str_line) Then
                        danstr = danstr & " " & str_line
                    End If
                Next

            End If
            ' star_int is never assigned here, so it stays 0 and reading starts at the first line.
            end_int = strs_lines.Length - 1

            For i As Integer = star_int To end_int
                If strs_lines(i).Trim <> "" Then
                    ' Blank lines are skipped, but the progress bar still advances for them.
                    arrList.Add(fun_paixu((danstr.Trim & " " & fun_weiyi(strs_lines(i).Trim))))

                    If arrList.Count Mod 5000 = 0 Then
                        Application.DoEvents()
                    End If
                End If
                progress.PB.Value = i
            Next
            progress.Dispose()
            progress.Close()

        Else
            MessageBox.Show("对不起，该组合无法进行缩水或缩水库文件丢失", "提示", MessageBoxButtons.OK)
        End If
        Return arrList
    End Function
    Private Sub touzhu_end(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub zhuhao()
        ' The same mapping as the loop in touzhu, except it also counts the tickets it adds in
        ' all_count and calls DoEvents every 10000.
        For i As Long = star_int To end_int - 1
            If strs_lines(i).Trim <> "" Then
                arrList.Add(fun_paixu((danstr.Trim & " " & fun_weiyi(strs_lines(i).Trim))))

                If arrList.Count Mod 10000 = 0 Then
                    Application.DoEvents()
                End If
                all_count += 1
            End If
        Next
    End Sub
    Function fun_weiyi(ByVal str As String) As String
        back = ""
        For N As Short = 0 To str.Length - 1 Step 2
            If IsNumeric(str.Substring(N, 2)) Then
                ' Each two-character pair is a 1-based position in red_ball_col: with chosen
                ' numbers 05, 12, 20, the line "0103" becomes "05 20". Pairs that are not numeric
                ' are skipped.
                back = back & " " & red_ball_col(Val(str.Substring(N, 2)))
            End If
        Next
        Return back.Trim
    End Function
    Function fun_paixu(ByVal str As String) As String
        Dim sb As New Text.StringBuilder
        Dim se(0) As Integer
        Dim j As Short = 0


        ' The tokens are parsed numerically, so "5" and "05" compare equal, and the array grows
        ' one slot per number found.
        For Each S As String In str.Split(" ")
            If IsNumeric(S) Then
                ReDim Preserve se(j)
                se(j) = Val(S)
                j += 1
            End If
        Next

        ' Sorting is numeric before formatting, so "12 5 03" becomes "03 05 12". Input with no
        ' numbers leaves the initial single 0 and returns "00".
        Array.Sort(se)
        For Each N As Byte In se
            sb.Append(Format(N, "00") & " ")
        Next

        Return sb.ToString.Trim
    End Function

End Class
