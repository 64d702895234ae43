''' <summary>
''' Builds every 5-number combination of the ticked, enabled numbers and keeps each one that passes
''' at least one hit-count rule. build parses the rules into the parallel lists rule_nos, min and
''' max, which share one index. zhmunb then recurses over the combinations and appends each match to
''' get_array, which build returns. The loop counters and the StringBuilder are fields shared by
''' every recursion level.
''' </summary>
Public Class Class_FenZuDieJia
    Dim rule_nos As New ArrayList
    Dim max As New ArrayList
    Dim min As New ArrayList
    Dim get_array As New ArrayList
    Dim cur_nos(5) As String
    Private red_str As String = ""

    Private str As String = ""
    Private sb As New Text.StringBuilder
    Dim i As Integer, j As Integer
    Dim count As Integer
    Dim rule_idx As Integer
    ''' <summary>
    ''' Each rule in rules reads "numbers:min-max" and rules are joined by ";"; a rule without ":" or
    ''' "-" throws. Only ticked, enabled boxes supply the candidate numbers.
    ''' </summary>
    Public Function build(ByVal panel1 As Panel, ByVal rules As String) As ArrayList
        '获取生成规则
        Dim strs As Array = rules.Split(";")
        Dim col As New Collection
        Dim chk As CheckBox
        Dim i2 As Short = 0
        For i2 = 0 To strs.Length - 1
            rule_nos.Add(Split(strs(i2), ":")(0).Trim)
            max.Add(Val(Split(Split(strs(i2), ":")(1), "-")(1).Trim))
            min.Add(Val(Split(Split(strs(i2), ":")(1), "-")(0).Trim))
        Next
        For Each chk In panel1.Controls
            If chk.Enabled = True And chk.Checked = True Then

                col.Add(chk.Text)

            End If
        Next
        progress.Label.Text = "现正在进行分组叠加投注，请投注完成后，再进行其它操作！！"
        progress.Show()
        progress.Visible = True
        progress.PB.Style = ProgressBarStyle.Marquee

        ' With fewer than five ticked boxes, the outer loop in zhmunb never runs and the result is
        ' empty.
        zhmunb(col.Count, 5, col)
        progress.Dispose()
        progress.Close()
        Return get_array
    End Function


    Private Sub zhmunb(ByVal m As Integer, ByVal k As Integer, ByRef b As Collection)
        ' Picks k of the first m items, with cur_nos(k) taking the highest index: m=3, k=2 yields
        ' (1,2), (1,3), (2,3). Sharing the field i is workable because the nested loop always runs
        ' at least once and ends with i back at the caller's value.
        For i = k To m
            cur_nos(k) = b(i)
            If k > 1 Then
                zhmunb(i - 1, k - 1, b)
            Else
                For rule_idx = 0 To rule_nos.Count - 1
                    sb.Remove(0, sb.Length)
                    count = 0
                    For j = 1 To 5
                        sb.Append(cur_nos(j) & " ")
                        ' Membership is a substring test on the rule's number text, not an exact
                        ' token match.
                        If rule_nos(rule_idx).IndexOf(cur_nos(j)) <> -1 Then
                            count = count + 1
                        End If
                    Next
                    ' The bounds are inclusive, and Exit For stops a combination from being added
                    ' twice when several rules accept it.
                    If count >= CInt(min(rule_idx)) And count <= CInt(max(rule_idx)) Then
                        If get_array.Count Mod 50000 = 0 Then
                            Application.DoEvents()
                        End If

                        get_array.Add(sb.ToString.Trim)
                        Exit For
                    End If

                Next

            End If
        Next
    End Sub
End Class
