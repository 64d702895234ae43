''' <summary>
''' Tallies how often each number appears across a list of ticket lines, separately for a front zone
''' and a back zone. It returns a text report that lists, per zone, each number seen with its count
''' and its share of all numbers counted in that zone. A zone's heading appears only if at least one
''' number in it parsed.
''' </summary>
Public Class Class_HaoMaFenBuTongJi
    Public Function tongji(ByRef arrList As ArrayList) As String


        Dim arrs() As String
        Dim nos As ArrayList
        Dim num As Short

        Dim front_counts(35) As Integer
        Dim back_counts(12) As Integer
        Dim back_total As Integer
        Dim has_front As Boolean = False
        Dim has_back As Boolean = False
        Dim front_total As Integer
        For Each str_line As String In arrList
            '前区
            arrs = str_line.Split("-+|".ToCharArray())

            nos = get_nos(arrs(0))
            For Each str_num As String In nos
                If Short.TryParse(str_num, num) Then
                    ' Number n is counted in slot n-1, so a value below 1 throws.
                    front_counts(num - 1) = front_counts(num - 1) + 1
                    front_total = front_total + 1
                    has_front = True
                End If
            Next

            If arrs.Length > 1 Then
                nos = get_nos(arrs(1).Replace(",", " "))
                For Each str_num As String In nos
                    If Short.TryParse(str_num, num) Then
                        back_counts(num - 1) = back_counts(num - 1) + 1
                        back_total = back_total + 1
                        has_back = True
                    End If
                Next

            End If
        Next

        Dim sb As New Text.StringBuilder()
        If has_front Then
            sb.AppendLine("前区号码：")
            For i As Short = 0 To 34
                If front_counts(i) > 0 Then
                    ' The rate divides by all front numbers counted, not by lines: 10 lines of 5
                    ' numbers give a total of 50, so 4 hits show 8 percent.
                    sb.AppendLine(String.Format("  {0}   出现{1,10:G}次，出现率{2,2:F}%", Format(i + 1, "00"), front_counts(i), (front_counts(i) * 100) / front_total))
                End If
            Next
        End If
        If has_back Then
            sb.AppendLine("后区号码：")
            For i As Short = 0 To 11
                If back_counts(i) > 0 Then
                    sb.AppendLine(String.Format("  {0}   出现{1,10:G}次，出现率{2,2:F}%", Format(i + 1, "00"), back_counts(i), (back_counts(i) * 100) / back_total))
                End If
            Next
        End If

        Return sb.ToString()
    End Function
End Class
