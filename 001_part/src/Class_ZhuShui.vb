' Builds lists of red-number lines filtered by how many numbers come from the user's pick.
' biaozhun_zhushui draws five-number lines from 01 to 35 and keeps those whose count of picked
' numbers lies in the given range. lenghao_zhushui draws only from the picked and unpicked lists
' together and bounds the count of unpicked numbers instead. Both reset get_array, run a recursive
' builder that shares the a, sb and count fields, and return get_array, so runs must not overlap.
Imports System.Threading
Public Class Class_ZhuShui
    Private selectreds As ArrayList '用户选择的红球
    Private noselectreds As ArrayList '用户未选择的红球
    Private fanweimin As Short
    Private fanweimax As Short
    Private nofanweimin As Short
    Private nofanweimax As Short
    Public Function biaozhun_zhushui(ByVal select_reds As ArrayList, ByVal no_select_reds As ArrayList, ByVal int_fanwei_min As Short, ByVal int_fanwei_max As Short) As ArrayList
        get_array = New ArrayList
        selectreds = select_reds
        noselectreds = no_select_reds
        fanweimax = int_fanwei_max
        fanweimin = int_fanwei_min
        ' The unpicked range mirrors the picked one: with min 2 and max 3 picked, a five-number
        ' line holds 5-3=2 to 5-2=3 unpicked numbers.
        nofanweimax = 5 - fanweimin
        nofanweimin = 5 - fanweimax
        ' Collection is 1-based, so items 1 to 35 hold "01" to "35" and zhmunb reads them by those
        ' indexes.
        Dim all_reds As New Collection
        For i = 1 To 35
            all_reds.Add(i.ToString("00"))
        Next
        progress.Label.Text = "现正在进行标准注水投注，请投注完成后，再进行其它操作！！"
        progress.Show()
        progress.Visible = True
        progress.PB.Style = ProgressBarStyle.Marquee
        zhmunb(all_reds.Count, 5, all_reds)
        progress.Dispose()
        progress.Close()
        Return get_array
    End Function
    Public Function lenghao_zhushui(ByVal select_reds As ArrayList, ByVal no_select_reds As ArrayList, ByVal int_fanwei_min As Short, ByVal int_fanwei_max As Short) As ArrayList
        get_array = New ArrayList
        selectreds = select_reds
        noselectreds = no_select_reds
        fanweimax = int_fanwei_max
        fanweimin = int_fanwei_min
        nofanweimax = 5 - fanweimin
        nofanweimin = 5 - fanweimax

        Dim all_nos As String = ""

        For Each s As String In select_reds
            all_nos = all_nos + " " + s
        Next
        For Each s As String In no_select_reds
            all_nos = all_nos + " " + s
        Next
        Dim arr As Array = Split(all_nos.Trim, " ")
        Array.Sort(arr)

        progress.Label.Text = "现正在进行冷号注水投注，请投注完成后，再进行其它操作！！"
        progress.Show()
        progress.Visible = True
        progress.PB.Style = ProgressBarStyle.Marquee
        lenghaozhmunb(arr.Length, 5, arr)
        progress.Dispose()
        progress.Close()
        Return get_array
    End Function
    Private count As Integer

    ''' <summary>
    ''' Walks picked numbers in ascending index order from index -1. Once count reaches the picked
    ''' minimum, it completes the line with each stored unpicked combination of 6 - count numbers
    ''' and adds blues_count to int_zhu per line. get_noSelect must already be filled by
    ''' fun_get_NoSelect.
    ''' </summary>
    Public Sub fun_get_Select(ByVal nos As String, ByVal index As Int32, ByVal count As Short, ByRef int_zhu As Integer)
        If count < fanweimax And index < selectreds.Count Then
            If index >= 0 Then
                nos = nos + (selectreds(index) & " ")
                count = count + 1
                If count >= fanweimin And 6 - count <= noselectreds.Count Then
                    If count < 6 Then
                        For Each ff As String In get_noSelect(6 - count - nofanweimin)
                            get_array.Add(fun_paixu(nos & ff) & add_blues)
                            int_zhu = int_zhu + blues_count
                        Next
                    Else
                        get_array.Add(nos)
                    End If
                End If
            Else
                If selectreds.Count = 0 Then
                    For Each ff As String In get_noSelect(6 - count - nofanweimin)
                        get_array.Add(fun_paixu(nos & ff) & add_blues)
                        int_zhu = int_zhu + blues_count
                    Next
                    Return
                End If

            End If
            For y As Int16 = index + 1 To selectreds.Count - 1
                fun_get_Select(nos, y, count, int_zhu)
            Next

        End If
    End Sub
    Private get_array As New ArrayList
    Private asf As Thread
    ''' <summary>
    ''' Fills get_noSelect by size: a combination of count unpicked numbers goes to bucket count -
    ''' nofanweimin, e.g. with nofanweimin 2 three-number strings land in bucket 1.
    ''' </summary>
    Public Sub fun_get_NoSelect(ByVal nos As String, ByVal index As Int32, ByVal count As Short)
        If count < nofanweimax And index < noselectreds.Count Then
            If index >= 0 Then
                nos = nos + (noselectreds(index) & " ")
                count = count + 1
                If count >= nofanweimin Then get_noSelect(count - nofanweimin).Add(nos)
            End If
            For y As Int16 = index + 1 To noselectreds.Count - 1
                fun_get_NoSelect(nos, y, count)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Keeps only numeric tokens, sorts them as integers and writes each as two digits plus a
    ''' space, e.g. "12 3 07" gives "03 07 12 ".
    ''' </summary>
    Public Function fun_paixu(ByVal str As String) As String
        Dim ss As New Text.StringBuilder

        Dim arr As Int32() = New Int32(0) {}
        Dim n As Int16 = 0
        For Each s As String In str.Split(" ")
            If IsNumeric(s) Then
                ReDim Preserve arr(n)
                arr(n) = CInt(s)
                n = n + 1
            End If
        Next
        Array.Sort(arr)
        For Each xx As Int16 In arr
            ss.Append(Format(xx, "00") & " ")
        Next
        Return ss.ToString
    End Function
    Dim add_blues As String
    Dim blues_count As Int32
    Private get_noSelect() As ArrayList '没选择的组
    ''' <summary>
    ''' Each level puts b(i) into slot a(k) for i from k to m and recurses on the entries before i,
    ''' so a(1) to a(5) take ascending positions of b. At k = 1 the line is kept when its count of
    ''' picked numbers lies in [fanweimin, fanweimax].
    ''' </summary>
    Private Sub zhmunb(ByVal m As Integer, ByVal k As Integer, ByRef b As Collection)
        For i = k To m
            a(k) = b(i)

            If k > 1 Then
                zhmunb(i - 1, k - 1, b) '递归调用
            Else
                count = 0
                For j = 1 To 5

                    If selectreds.Contains(a(j)) Then count = count + 1
                    sb.Append(a(j) & " ")
                Next
                If count >= fanweimin And count <= fanweimax Then

                    get_array.Add(sb.ToString.Trim)
                    ' DoEvents every 50,000 kept lines lets the window repaint during long runs.
                    If get_array.Count Mod 50000 = 0 Then Application.DoEvents()

                End If
                sb.Remove(0, sb.Length)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Same walk as zhmunb over a 0-based array, hence b(i - 1), but the count checked against
    ''' fanweimin and fanweimax is of unpicked numbers.
    ''' </summary>
    Private Sub lenghaozhmunb(ByVal m As Integer, ByVal k As Integer, ByRef b As Array)
        For i = k To m
            a(k) = b(i - 1)
            If k > 1 Then
                lenghaozhmunb(i - 1, k - 1, b) '递归调用
            Else
                count = 0
                For j = 1 To 5

                    If noselectreds.Contains(a(j)) Then count = count + 1
                    sb.Append(a(j) & " ")
                Next
                If count >= fanweimin And count <= fanweimax Then

                    get_array.Add(sb.ToString.Trim)
                    If get_array.Count Mod 50000 = 0 Then Application.DoEvents()

                End If
                sb.Remove(0, sb.Length)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Slot 0 is unused; the builders fill and read slots 1 to 5.
    ''' </summary>
    Dim a(5) As String
    Dim red_str As String = ""
    Dim str As String = ""
    Dim sb As New Text.StringBuilder
    Dim test_sb As New Text.StringBuilder
    Dim i, j As Integer
End Class
