''' <summary>
''' Parses space-separated number strings, keeping only tokens IsNumeric accepts, to sort and
''' zero-pad them, to extract, count or rejoin them, and to count 5-number combinations times back
''' entries, with fun_zhu using get_nos_count for the front count. A separate helper returns a
''' Base64 MD5 digest of UTF-8 text.
''' </summary>
Module Module_Public
    Function fun_paixu(ByVal str As String) As String
        '号码队列排序
        Dim sb As New System.Text.StringBuilder
        Dim i As Int16
        ' The array starts with one slot, so if no token is numeric its 0 survives and the result
        ' is "00 ".
        Dim arr(0) As Integer

        i = 0

        For Each temp As String In str.Split(" ")
            If IsNumeric(temp) Then
                ReDim Preserve arr(i)
                arr(i) = CType(temp, Integer)
                i += 1
            End If
        Next

        Array.Sort(arr)

        For Each temp As Int16 In arr
            ' Each value gets two digits and a trailing space, so "12 3 07" gives "03 07 12 ".
            sb.Append(Format(temp, "00") + " ")
        Next

        Return sb.ToString
    End Function
    Function fun_zhu(ByVal str As String) As Integer
        'str 要计算的 号码 格式"01 02 03 04 + 05"
        Dim arrstr() As String = str.Split("|+".ToCharArray)
        Dim red_count As Short = get_nos_count(arrstr(0))
        Dim blue_count As Short = 1
        Dim zhushu As Integer = 1
        Dim i As Short
        If arrstr.Length > 1 Then
            blue_count = arrstr(1).Split(",").Length
        End If

        ' This yields C(red_count, 5) times the comma-separated back pairs, so 7 numbers and
        ' "01 02,01 03" give 21*2 = 42. Without a "+" or "|" separator the back pairs count as 1.
        For i = 1 To 5
            ' Each pass leaves C(red_count-5+i, i), so the division is exact: 7 numbers give 3, 6,
            ' 10, 15, 21. Fewer than 5 numbers hit a zero factor and give 0.
            zhushu = zhushu * (red_count - 5 + i) / i
        Next
        Return zhushu * blue_count
    End Function
    Function fun_arr_string(ByRef arr As ArrayList) As String
        Dim result As String = ""
        Dim temp As String

        For Each temp In arr
            If IsNumeric(temp) Then
                result = result & temp.Trim & " "
            End If
        Next
        Return result.Trim
    End Function
    Private Function get_nos_count(ByVal str As String) As Short
        Dim count As Short = 0
        For Each temp As String In str.Split(" ")
            If IsNumeric(temp) Then
                count += 1
            End If
        Next
        Return count
    End Function
    Function get_nos(ByVal str As String) As ArrayList
        Dim arr As New ArrayList()
        For Each temp As String In str.Split(" ")
            If IsNumeric(temp) Then
                arr.Add(temp.Trim)
            End If
        Next
        Return arr
    End Function

    Function HashTextMD5(ByVal TextToHash As String) As String
        '  用md5加密
        Dim md5Obj As New Security.Cryptography.MD5CryptoServiceProvider
        Dim bytesToHash() As Byte = System.Text.Encoding.UTF8.GetBytes(TextToHash)

        bytesToHash = md5Obj.ComputeHash(bytesToHash)

        ' 16 digest bytes become a 24-character Base64 string.
        Dim as_mda As String = Convert.ToBase64String(bytesToHash)

        md5Obj.Clear()
        Return as_mda
    End Function
End Module
