Public Class Class_HaoMaFenBuTongJi
    ''' <summary>
    ''' Each line splits on "-", "+" or "|". The first part counts as front numbers and the second
    ''' as back numbers, with commas read as spaces. A number outside the array bounds throws.
    ''' </summary>
    Public Function tongji(ByRef arrList As ArrayList) As String


        Dim arrs() As String
        Dim ts001 As ArrayList
        Dim num As Short

        Dim ts(35) As Integer
        Dim ts001f(12) As Integer
        Dim count001 As Integer
        Dim bVal As Boolean = False
        Dim bVal001 As Boolean = False
        Dim count As Integer
        For Each str_line As String In arrList
            '前区
            arrs = str_line.Split("-+|".ToCharArray())

            ts001 = get_nos(arrs(0))
            For Each str_num As String In ts001
                If Short.TryParse(str_num, num) Then
                    ts(num - 1) = ts(num - 1) + 1
                    count = count + 1
                    bVal = True
                End If
            Next

            If arrs.Length > 1 Then
                ts001 = get_nos(arrs(1).Replace(",", " "))
                For Each str_num As String In ts001
                    If Short.TryParse(str_num, num) Then
                        ts001f(num - 1) = ts001f(num - 1) + 1
                        count001 = count001 + 1
                        bVal001 = True
                    End If
                Next

            End If
        Next

        Dim sb As New Text.StringBuilder()
        ' The flags print a section only when its count is nonzero, so the rate never divides by
        ' zero. The rate is a share of all numbers in that section: 50 front numbers with one seen
        ' 10 times gives 20.00%.
        If bVal Then
            sb.AppendLine("前区号码：")
            For i As Short = 0 To 34
                If ts(i) > 0 Then
                    sb.AppendLine(String.Format("  {0}   出现{1,10:G}次，出现率{2,2:F}%", Format(i + 1, "00"), ts(i), (ts(i) * 100) / count))
                End If
            Next
        End If
        If bVal001 Then
            sb.AppendLine("后区号码：")
            For i As Short = 0 To 11
                If ts001f(i) > 0 Then
                    sb.AppendLine(String.Format("  {0}   出现{1,10:G}次，出现率{2,2:F}%", Format(i + 1, "00"), ts001f(i), (ts001f(i) * 100) / count001))
                End If
            Next
        End If

        Return sb.ToString()
    End Function
End Class
