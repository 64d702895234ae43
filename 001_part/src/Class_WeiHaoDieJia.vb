''' <summary>
''' Builds five-red combinations from tail-digit groups and the remaining checked numbers, keeping
''' each group's pick count within its min-max range.
''' </summary>
Public Class Class_WeiHaoDieJia
    Public Function build(ByVal panel1 As Panel, ByVal rules As String) As ArrayList
        Dim datas As New ArrayList
        Dim other_nos As New ArrayList

        ' Each ";" segment must be "digits:min-max", for example "37:1-2"; a segment without ":"
        ' or "-" throws on the index that follows.
        Dim rule_texts As String() = rules.Split(";")
        Dim zu_nos(rule_texts.Length - 1) As ArrayList
        Dim mins(rule_texts.Length - 1) As Short
        Dim maxs(rule_texts.Length - 1) As Short
        Dim zu_counts(rule_texts.Length - 1) As Short


        Dim zu_indexes(rule_texts.Length - 1) As Short
        '红球最大值
        Dim max_other As Short = 5
        '红球最小值
        Dim min_other As Short = 5

        For Each c As CheckBox In panel1.Controls
            If c.Enabled And c.Checked Then other_nos.Add(c.Text.Trim())
        Next

        ' Snapshot of all checked numbers taken before fun_get_nos removes group members from
        ' other_nos, so membership tests still see the full pick.
        Dim checked_nos As String() = other_nos.ToArray(Type.GetType("System.String"))

        For a As Short = 0 To zu_nos.Length - 1
            Dim rule_parts As String() = rule_texts(a).Split(":")
            zu_nos(a) = fun_get_nos(rule_parts(0), other_nos, checked_nos)
            Dim range_parts As String() = rule_parts(1).Split("-")
            mins(a) = CInt(range_parts(0))
            maxs(a) = CInt(range_parts(1))

            ' Example: groups 1-2 and 0-1 give max_other = 5-1 = 4 (most "other" numbers) and min_other
            ' = 5-3 = 2 (fewest); min_other can go negative.
            max_other = max_other - mins(a)
            min_other = min_other - maxs(a)

            zu_indexes(a) = -1
        Next

        getdate(datas, other_nos, zu_nos, max_other, min_other, -1, -1, zu_indexes, maxs, mins, 0, zu_counts, "")
        Return datas

    End Function
    ''' <param name="arr_value">结果数组</param>
    ''' <param name="arr_other">其他号码数组</param>
    ''' <param name="arr_zu">组选号码数组</param>
    ''' <param name="max_other">其他数组最大值</param>
    ''' <param name="min_other">其他数组最小值</param>
    ''' <param name="_index_other">其他数组索引</param>
    ''' <param name="_index_zu">组名数组索引</param>
    ''' <param name="_index_zus">组选数组的索引</param>
    ''' <param name="maxs">组的最大值数组</param>
    ''' <param name="mins">组的最小值数组</param>
    ''' <param name="_count">号码数</param>
    ''' <param name="_count_zu">组选数组里各自组选的号码数</param>
    ''' <param name="_nos">号码字符串</param>
    Public Sub getdate(ByRef arr_value As ArrayList, ByRef arr_other As ArrayList, ByRef arr_zu() As ArrayList, ByVal max_other As Short, ByVal min_other As Short, ByVal _index_other As Short, ByVal _index_zu As Short, ByVal _index_zus() As Short, ByVal maxs() As Short, ByVal mins() As Short, ByVal _count As Short, ByVal _count_zu() As Short, ByVal _nos As String)
        ' Arrays are reference types, so index_nos and zhushu are the same arrays at every
        ' recursion level; resets and restores below change the caller's state too.
        '获取组内索引
        Dim nos As String = _nos '号码字符串
        Dim count As Short = _count
        Dim index_nos() As Short = _index_zus '各组内索引
        Dim zhushu() As Short = _count_zu '组内注数
        '主部分
        If _index_other < arr_other.Count Then
            If _index_zu < 0 Then
                ' _index_other = -1 on the first call means no other number has been added yet.
                If _index_other >= 0 Then
                    nos = nos & arr_other(_index_other).ToString & " "
                    count = count + 1
                End If
                If count < max_other Then
                    ' Starting after _index_other keeps others in ascending index order, so no number
                    ' repeats and no combination appears twice.
                    For y As Short = _index_other + 1 To arr_other.Count - 1
                        fun_arr_reset(zhushu, 0)
                        fun_arr_reset(index_nos, -1)
                        getdate(arr_value, arr_other, arr_zu, max_other, min_other, y, _index_zu, index_nos, maxs, mins, count, zhushu, nos)
                    Next
                End If
                ' Once the other count is in range, group selection starts at group 0.
                If count >= min_other And count <= max_other Then
                    fun_arr_reset(zhushu, 0)
                    fun_arr_reset(index_nos, -1)
                    getdate(arr_value, arr_other, arr_zu, max_other, min_other, _index_other, 0, index_nos, maxs, mins, count, zhushu, nos)
                End If

            Else
                ' _index_zu + 1 steps past the last group, which ends this branch.
                If _index_zu >= index_nos.Length Then Return
                If index_nos(_index_zu) >= 0 Then
                    nos = nos & arr_zu(_index_zu)(index_nos(_index_zu)) & " "
                    zhushu(_index_zu) = zhushu(_index_zu) + 1
                    count = count + 1
                End If
                If zhushu(_index_zu) >= mins(_index_zu) And _index_zu < arr_zu.Length Then '在这个组内如果选择的个数大于其最小数
                    ' The deeper call changes the shared counts, so this group's count is restored
                    ' afterwards.
                    Dim saved_count As Short = zhushu(_index_zu)
                    getdate(arr_value, arr_other, arr_zu, max_other, min_other, _index_other, _index_zu + 1, index_nos, maxs, mins, count, zhushu, nos)
                    zhushu(_index_zu) = saved_count
                End If

                If zhushu(_index_zu) < maxs(_index_zu) Then
                    ' Picks within a group also ascend from the current index to avoid repeats.
                    For x As Short = index_nos(_index_zu) + 1 To arr_zu(_index_zu).Count - 1
                        Dim saved_index As Short = index_nos(_index_zu)
                        Dim saved_count As Short = zhushu(_index_zu)
                        index_nos(_index_zu) = x
                        getdate(arr_value, arr_other, arr_zu, max_other, min_other, _index_other, _index_zu, index_nos, maxs, mins, count, zhushu, nos)
                        index_nos(_index_zu) = saved_index
                        zhushu(_index_zu) = saved_count
                    Next
                End If
            End If
        End If
        ' Only a full five-number line whose every group count lies within its min-max range is
        ' kept, once: at the step of the last group.
        If count = 5 And _index_zu = arr_zu.Length - 1 Then
            Dim flag As Boolean = True
            For y As Short = 0 To arr_zu.Length - 1
                If zhushu(y) < mins(y) Or zhushu(y) > maxs(y) Then flag = False : Exit For
            Next
            If flag Then

                arr_value.Add(Module_Public.fun_paixu(nos))
            End If
        End If


    End Sub
    Public Function fun_get_nos(ByVal digits As String, ByRef arr_other As ArrayList, ByVal checked_nos As String()) As ArrayList
        Dim nos As New ArrayList

        Dim digit As String
        Dim i As Int16
        ' Each digit character is a tail digit; other characters are skipped.
        For x As Integer = 0 To digits.Length - 1
            digit = digits(x)
            If IsNumeric(digit) Then
                i = CInt(digit)
                ' Example: digit 5 gives 05, 15, 25, 35; digit 7 stops at 27, since 37 exceeds 35.
                Do While i <= 35
                    If Array.IndexOf(checked_nos, Format(i, "00")) >= 0 Then
                        nos.Add(Format(i, "00"))
                        ' Removing group numbers from the other pool keeps them from being picked
                        ' twice as non-group numbers.
                        arr_other.Remove(Format(i, "00"))
                    End If
                    i = i + 10
                Loop
            End If
        Next
        Return nos
    End Function
    Public Sub fun_arr_reset(ByRef arr() As Short, ByVal default_value As Short)
        For c As Int16 = 0 To arr.Length - 1
            arr(c) = default_value
        Next
    End Sub
End Class
