''' <summary>
''' Builds five-red combinations from tail-digit groups and the remaining checked numbers, keeping
''' each group's pick count within its min-max range.
''' </summary>
Public Class Class_WeiHaoDieJia
    Public Function build(ByVal panel1 As Panel, ByVal str1 As String) As ArrayList
        Dim datas As New ArrayList
        Dim j_dates As New ArrayList

        ' Each ";" segment must be "digits:min-max", for example "37:1-2"; a segment without ":"
        ' or "-" throws on the index that follows.
        Dim arr1 As String() = str1.Split(";")
        Dim arr2(arr1.Length - 1) As ArrayList
        Dim arr3(arr1.Length - 1) As Short
        Dim arr4(arr1.Length - 1) As Short
        Dim arr10(arr1.Length - 1) As Short


        Dim arr5(arr1.Length - 1) As Short
        '红球最大值
        Dim value1 As Short = 5
        '红球最小值
        Dim value2 As Short = 5

        For Each c As CheckBox In panel1.Controls
            If c.Enabled And c.Checked Then j_dates.Add(c.Text.Trim())
        Next

        ' Snapshot of all checked numbers taken before fun_get_nos removes group members from
        ' j_dates, so membership tests still see the full pick.
        Dim arr_other As String() = j_dates.ToArray(Type.GetType("System.String"))

        For a As Short = 0 To arr2.Length - 1
            Dim arr9 As String() = arr1(a).Split(":")
            arr2(a) = fun_get_nos(arr9(0), j_dates, arr_other)
            Dim arr8 As String() = arr9(1).Split("-")
            arr3(a) = CInt(arr8(0))
            arr4(a) = CInt(arr8(1))

            ' Example: groups 1-2 and 0-1 give value1 = 5-1 = 4 (most "other" numbers) and value2
            ' = 5-3 = 2 (fewest); value2 can go negative.
            value1 = value1 - arr3(a)
            value2 = value2 - arr4(a)

            arr5(a) = -1
        Next

        getdate(datas, j_dates, arr2, value1, value2, -1, -1, arr5, arr4, arr3, 0, arr10, "")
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
        Dim j1 As Short = _index_other '当前其他号码索引
        Dim j2 As Short = _index_zu '当前指定号码索引
        Dim j3() As Short = _index_zus '各组当前索引
        '获取组内索引
        Dim str1 As String = _nos '号码字符串
        Dim j5 As Short = _count
        Dim index_nos() As Short = _index_zus '各组内索引
        Dim zhushu() As Short = _count_zu '组内注数
        '主部分
        If j1 < arr_other.Count Then
            If j2 < 0 Then
                ' j1 = -1 on the first call means no other number has been added yet.
                If j1 >= 0 Then
                    str1 = str1 & arr_other(j1).ToString & " "
                    j5 = j5 + 1
                End If
                If j5 < max_other Then
                    ' Starting after j1 keeps others in ascending index order, so no number
                    ' repeats and no combination appears twice.
                    For y As Short = j1 + 1 To arr_other.Count - 1
                        fun_arr_reset(zhushu, 0)
                        fun_arr_reset(index_nos, -1)
                        getdate(arr_value, arr_other, arr_zu, max_other, min_other, y, j2, index_nos, maxs, mins, j5, zhushu, str1)
                    Next
                End If
                ' Once the other count is in range, group selection starts at group 0.
                If j5 >= min_other And j5 <= max_other Then
                    fun_arr_reset(zhushu, 0)
                    fun_arr_reset(index_nos, -1)
                    getdate(arr_value, arr_other, arr_zu, max_other, min_other, j1, 0, index_nos, maxs, mins, j5, zhushu, str1)
                End If

            Else
                ' j2 + 1 steps past the last group, which ends this branch.
                If j2 >= index_nos.Length Then Return
                If index_nos(j2) >= 0 Then
                    str1 = str1 & arr_zu(j2)(index_nos(j2)) & " "
                    zhushu(j2) = zhushu(j2) + 1
                    j5 = j5 + 1
                End If
                If zhushu(j2) >= mins(j2) And j2 < arr_zu.Length Then '在这个组内如果选择的个数大于其最小数
                    ' The deeper call changes the shared counts, so this group's count is restored
                    ' afterwards.
                    Dim getCount As Short = zhushu(j2)
                    getdate(arr_value, arr_other, arr_zu, max_other, min_other, j1, j2 + 1, index_nos, maxs, mins, j5, zhushu, str1)
                    zhushu(j2) = getCount
                End If

                If zhushu(j2) < maxs(j2) Then
                    ' Picks within a group also ascend from the current index to avoid repeats.
                    For x As Short = index_nos(j2) + 1 To arr_zu(j2).Count - 1
                        Dim get_index_mos As Short = index_nos(j2)
                        Dim get_index_moy As Short = zhushu(j2)
                        index_nos(j2) = x
                        getdate(arr_value, arr_other, arr_zu, max_other, min_other, j1, j2, index_nos, maxs, mins, j5, zhushu, str1)
                        index_nos(j2) = get_index_mos
                        zhushu(j2) = get_index_moy
                    Next
                End If
            End If
        End If
        ' Only a full five-number line whose every group count lies within its min-max range is
        ' kept, once: at the step of the last group.
        If j5 = 5 And j2 = arr_zu.Length - 1 Then
            Dim flag As Boolean = True
            For y As Short = 0 To arr_zu.Length - 1
                If zhushu(y) < mins(y) Or zhushu(y) > maxs(y) Then flag = False : Exit For
            Next
            If flag Then

                arr_value.Add(Module_Public.fun_paixu(str1))
            End If
        End If


    End Sub
    Public Function fun_get_nos(ByVal str1 As String, ByRef arr_other As ArrayList, ByVal arr4 As String()) As ArrayList
        Dim arr As New ArrayList

        Dim str2 As String
        Dim i As Int16
        ' Each digit character is a tail digit; other characters are skipped.
        For x As Integer = 0 To str1.Length - 1
            str2 = str1(x)
            If IsNumeric(str2) Then
                i = CInt(str2)
                ' Example: digit 5 gives 05, 15, 25, 35; digit 7 stops at 27, since 37 exceeds 35.
                Do While i <= 35
                    If Array.IndexOf(arr4, Format(i, "00")) >= 0 Then
                        arr.Add(Format(i, "00"))
                        ' Removing group numbers from the other pool keeps them from being picked
                        ' twice as non-group numbers.
                        arr_other.Remove(Format(i, "00"))
                    End If
                    i = i + 10
                Loop
            End If
        Next
        Return arr
    End Function
    Public Sub fun_arr_reset(ByRef arr1() As Short, ByVal default_value As Short)
        For c As Int16 = 0 To arr1.Length - 1
            arr1(c) = default_value
        Next
    End Sub
End Class
