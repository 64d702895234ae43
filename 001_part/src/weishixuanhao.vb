''' <summary>
''' Enumerates every set of five distinct numbers 01–35 in ascending order and keeps those where
''' each enabled position j holds a number whose text occurs in txt(j-1), returning them as
''' space-separated strings. weishi_xuanhao stores the filters in fields, shows the progress form
''' and starts the recursive zhmuna, which shares a, i, j, count, sb and arrlist as fields.
''' </summary>
Public Class weishixuanhao
    Private a(0 To 5) As String
    Private str As String = ""
    Private sb As New System.Text.StringBuilder()
    Private i, j, count As Integer

    Private arrlist As New ArrayList
    Private bool() As Boolean
    Private txt() As String

    Private Sub zhmuna(ByVal m As Integer, ByVal k As Integer, ByVal b As Collection)
        '递归调用本身
        For i = k To m
            a(k) = b(i)
            If (k > 1) Then
                ' i is a shared field; the nested loop exits with i = m + 1, which equals the
                ' caller's i, so the caller's loop continues correctly.
                zhmuna(i - 1, k - 1, b)
            Else
                count = 0
                For j = 1 To 5
                    If bool(j - 1) Then
                        If txt(j - 1).IndexOf(a(j)) = -1 Then
                            count += 1
                            Exit For
                        End If
                    End If
                    sb.Append(a(j) & " ")
                Next
                If count = 0 Then
                    arrlist.Add(sb.ToString.Trim)
                    ' Yields to the UI every 10,000 kept results; there are 324,632 combinations
                    ' in all.
                    If arrlist.Count Mod 10000 = 0 Then Application.DoEvents()
                End If

                sb.Remove(0, sb.Length)
            End If
        Next
    End Sub
    ''' <summary>
    ''' 位势选号，调用本函数，得到直选号码
    ''' </summary>
    ''' <param name="bool">每个位置是否要选的数组</param>
    ''' <param name="txt">每个位置选哪些号码的数组</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function weishi_xuanhao(ByVal bool() As Boolean, ByVal txt() As String) As ArrayList

        Me.bool = bool
        Me.txt = txt
        Dim co As New Collection
        For i = 1 To 35
            co.Add(i.ToString("00"))
        Next

        progress.Label.Text = "现正在进行位势选号投注，请投注完成后，再进行其它操作！！"
        progress.Show()
        progress.Visible = True
        progress.PB.Style = ProgressBarStyle.Marquee

        zhmuna(co.Count, 5, co)

        progress.Dispose()
        progress.Close()
        Return arrlist

    End Function

End Class
