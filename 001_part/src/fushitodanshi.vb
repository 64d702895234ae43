''' <summary>
''' Expands multi-number red lines into five-number single lines and appends a blue part. Each
''' fuzhitodanshi overload resets danshi_zhankai and builds blue_str. For every input line it either
''' passes a line of five or fewer reds straight through or has zhmunb write out its five-number
''' combinations, advancing the progress bar per line. zhmunb shares the a, sb and blue_str fields
''' with the caller and adds to danshi_zhankai, so the overloads must not run at once.
''' </summary>
Public Class fushitodanshi
    Implements IDisposable


    Public Sub Dispose() Implements IDisposable.Dispose
        System.GC.SuppressFinalize(Me)
    End Sub
    Private danshi_zhankai As arraylist '存放单试展开的票面数据

    Private blue_ary As ArrayList
    Private blue As Array
    Public Function fuzhitodanshi(ByVal arrlist As ArrayList, ByVal fushi_tz As Boolean, ByVal blue_ary As ArrayList) As ArrayList '复式转单式

        danshi_zhankai = New ArrayList()
        Me.blue_ary = blue_ary
        progress.Label.Text = "正在进行复试分解，复试分解完成后将进行其它处理！！！"
        progress.Show()
        progress.Visible = True
        progress.PB.Maximum = arrlist.Count
        progress.PB.Minimum = 0
        blue_str = ""


        ' The blue part is every pair of blue_ary joined by commas, e.g. blues 01, 02, 03 give "01
        ' 02,01 03,02 03"; with fewer than two blues it stays empty.
        If blue_ary.Count >= 2 Then
            For ss As Integer = 0 To blue_ary.Count - 2
                For ss2 As Int16 = ss + 1 To blue_ary.Count - 1
                    If blue_str = "" Then
                        blue_str = blue_ary(ss).ToString & " " & (blue_ary(ss2)).ToString
                    Else
                        blue_str += "," + blue_ary(ss).ToString & " " & (blue_ary(ss2)).ToString
                    End If
                Next
            Next
        End If
        blue_str = blue_str.Trim
        Dim reds As Array
        Dim line As String
        For i As Integer = 0 To arrlist.Count - 1
            line = arrlist(i).ToString
            reds = arrlist(i).ToString.Trim.Split(" ")
            ' Only lines with more than five reds are split; shorter ones are kept as given, with
            ' blue_str attached when any blue exists.
            If reds.Length > 5 Then
                zhmunb(reds.Length, 5, reds)
            Else
                If blue_ary.Count > 0 Then
                    danshi_zhankai.Add(line & "|" & blue_str)
                Else
                    danshi_zhankai.Add(line)
                End If
            End If
            If i Mod 50000 = 0 Then Application.DoEvents()
            progress.PB.Value = i
        Next
        progress.Dispose()
        progress.Close()
        Return danshi_zhankai
    End Function

    ''' <summary>
    ''' Slot a(k) takes b(i - 1) and the remaining slots fill from earlier entries, giving
    ''' five-number lines in input order. A finished line is added only if the list lacks it, a
    ''' linear search that slows as the list grows.
    ''' </summary>
    Private Sub zhmunb(ByVal m As Integer, ByVal k As Integer, ByRef b As Array)

        For i = k To m
            a(k) = b(i - 1)

            If k > 1 Then
                zhmunb(i - 1, k - 1, b) '递归调用
            Else
                For j = 1 To 5

                    sb.Append(a(j) & " ")
                Next
                If blue_ary.Count > 0 Then
                    If Not danshi_zhankai.Contains(sb.ToString.Trim & "|" & blue_str) Then danshi_zhankai.Add(sb.ToString.Trim & "|" & blue_str)

                Else
                    If Not danshi_zhankai.Contains(sb.ToString.Trim) Then danshi_zhankai.Add(sb.ToString.Trim)

                End If

                sb.Remove(0, sb.Length)
            End If

        Next
    End Sub
    Dim a(5) As String
    Dim blue_str As String = ""
    Dim sb As New Text.StringBuilder
    Dim save As New Text.StringBuilder
    Dim i, j As Integer
    '5+2 复式转化为单式
    Public Function fuzhitodanshi(ByVal arrlist As ArrayList, ByVal fushi_tz As Boolean, ByVal blue_ary As ArrayList, ByVal first_tz As Boolean, ByVal zhongzhushu As Integer) As ArrayList

        danshi_zhankai = New ArrayList()
        Me.blue_ary = blue_ary
        progress.Label.Text = "正在进行复试分解，复试分解完成后将进行其它处理！！！"
        progress.Show()
        progress.Visible = True
        progress.PB.Maximum = arrlist.Count
        progress.PB.Minimum = 0
        ' Here the blues are joined by spaces into one part rather than paired.
        For Each s As String In blue_ary
            blue_str += s + " "
        Next
        blue_str = blue_str.Trim
        Dim reds As Array

        Dim line As String
        Dim parts As Array

        For i As Integer = 0 To arrlist.Count - 1

            line = arrlist(i).ToString()
            ' Only the part before "|" is treated as reds; line keeps the whole text.
            parts = arrlist(i).ToString.Split("|")
            reds = parts(0).ToString.Trim.Split(" ")
            If reds.Length > 5 Then
                zhmunb(reds.Length, 5, reds)
            Else
                ' A short line is kept whole, including any "|" part it already had, before "|"
                ' and blue_str are added.
                If blue_ary.Count > 0 Then
                    danshi_zhankai.Add(line & "|" & blue_str)

                Else
                    danshi_zhankai.Add(line)

                End If
            End If
            If i Mod 50000 = 0 Then Application.DoEvents()
            progress.PB.Value = i
        Next
        progress.Dispose()
        progress.Close()
        Return danshi_zhankai
    End Function


End Class
