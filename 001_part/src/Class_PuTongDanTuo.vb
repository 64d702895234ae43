''' <summary>
''' Expands a set of selected numbers into 5-number tickets, optionally with fixed "dan" numbers
''' that appear in every ticket. start decides the path: with dans, they fill cur_nos from slot 5
''' downward, and zhmunb fills the remaining low slots and emits each ticket sorted through get_no.
''' Without dans, zhmuna fills all five slots and emits them in list order. Both recursions append
''' to get_array and call DoEvents every 50000 tickets to keep the window responsive.
''' </summary>
Public Class Class_PuTongDanTuo
    Private select_reds As New ArrayList
    Private str_blues As String
    Private str_dans As String
    Private int_reds_count As Integer
    Private get_array As New ArrayList
    Private dan_ary As Array
    Dim cur_nos(5) As String
    Dim sort_nos(5) As String
    Private str As String = ""
    Private sb As New Text.StringBuilder
    Dim i As Integer, j As Integer
    Dim count As Integer
    Public Function start(ByVal select_nos As ArrayList, ByVal dan_nos As String) As ArrayList
        select_reds = select_nos
        get_array = New ArrayList

        progress.Label.Text = "现正在进行普通胆拖投注，请投注完成后，再进行其它操作！！"
        progress.Show()
        progress.Visible = True
        progress.PB.Style = ProgressBarStyle.Marquee
        If dan_nos.Trim <> "" Then

            dan_ary = Split(dan_nos.Trim, " ")
            For i = 0 To dan_ary.Length - 1
                ' Each dan is removed from the passed list object itself, so the caller's list
                ' loses those entries and they cannot be picked twice.
                select_nos.Remove(dan_ary(i))
                cur_nos(5 - i) = dan_ary(i)
            Next
            ' Example: 7 selected numbers with 2 dans leave 5 candidates for 3 slots, giving 10
            ' tickets.
            int_reds_count = 5 - dan_ary.Length

            '组合前区
            zhmunb(select_nos.Count, int_reds_count, select_nos)
        Else
            int_reds_count = 5
            zhmuna(select_nos.Count, int_reds_count, select_nos)
        End If
        progress.Dispose()
        progress.Close()
        Return get_array
    End Function
    Public Function get_nos(ByVal nos As ArrayList) As String
        Dim sb As New Text.StringBuilder
        For Each str As String In nos
            sb.Append(str & " ")
        Next
        Return sb.ToString
    End Function

    Private Sub zhmunb(ByVal m As Integer, ByVal k As Integer, ByRef b As ArrayList)
        For i = k To m
            ' ArrayList is zero-based, so candidate i of 1..m is read at i-1; when the nested loop
            ' finishes, the shared i is back at the caller's value.
            cur_nos(k) = b(i - 1)
            If k > 1 Then
                zhmunb(i - 1, k - 1, b)
            Else
                For j = 1 To 5
                    sort_nos(j) = cur_nos(j)
                Next
                ' sort_nos is a fresh copy because get_no sorts its argument in place, which would
                ' otherwise scramble the dan slots in cur_nos.
                get_array.Add(get_no(sort_nos))
                If get_array.Count Mod 50000 = 0 Then
                    Application.DoEvents()
                End If
            End If
        Next
    End Sub

    Private Sub zhmuna(ByVal m As Integer, ByVal k As Integer, ByRef b As ArrayList)
        For i = k To m
            cur_nos(k) = b(i - 1)
            If k > 1 Then
                zhmuna(i - 1, k - 1, b)
            Else
                For j = 1 To 5
                    sb.Append(cur_nos(j) & " ")
                Next
                ' Tickets keep candidate-list order here, since the combinations walk the list by
                ' ascending index.
                get_array.Add(sb.ToString.Trim)
                If get_array.Count Mod 50000 = 0 Then
                    Application.DoEvents()
                End If
                sb.Remove(0, sb.Length)
            End If
        Next
    End Sub
    Public Function get_no(ByVal nos As Array) As String
        ' Slot 0 is never filled; as Nothing it sorts first and its blank piece is trimmed away.
        ' The numbers are sorted as text, so they order correctly only when they have equal width.
        Array.Sort(nos)
        sb.Remove(0, sb.Length)
        For Each str As String In nos
            sb.Append(str & " ")
        Next
        Return sb.ToString.Trim()
    End Function
End Class
