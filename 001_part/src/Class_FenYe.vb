''' <summary>
''' Pages data for display: get_dt slices a DataTable by its dc_id column, and two fun_build
''' overloads fill a DataGridView's first two columns from one page of an ArrayList.
''' </summary>
Public Class Class_FenYe
    Public Function get_dt(ByVal dt As DataTable, ByVal pagesize As Integer, ByVal pageIndex As Integer) As DataTable
        ' Pages are one-based here: pagesize 20, pageIndex 2 keeps dc_id 21 to 40; the filter
        ' stays set on dt's DefaultView, and ToTable returns a copy of the filtered rows.
        dt.DefaultView.RowFilter = "dc_id>" + ((pageIndex - 1) * pagesize).ToString() + " and dc_id <=" + (pageIndex * pagesize).ToString
        Return dt.DefaultView.ToTable
    End Function
    Public Sub fun_build(ByRef dgv As DataGridView, ByVal pagesize As Integer, ByVal pageIndex As Integer, ByRef arrList As ArrayList)
        '根据传入的DataGridView控件、每页的元素个数、第几页、元素数组---------把页中每一个的元素填入DataGridView
        dgv.Rows.Clear()
        ' Pages are zero-based here: pagesize 10, pageIndex 2 shows items 20 to 29 numbered 21 to
        ' 30, fewer on the last page.
        Dim 起始位置 As Integer = pagesize * pageIndex
        For h As Integer = 0 To pagesize - 1 Step 1
            If (h + 起始位置) >= arrList.Count Then
                Exit Sub
            Else
                Dim yIndex As Int16 = dgv.Rows.Add
                dgv.Rows.Item(yIndex).Cells(0).Value = (h + 起始位置 + 1)
                dgv.Rows.Item(yIndex).Cells(1).Value = arrList(h + 起始位置).ToString()
            End If
        Next
    End Sub
    Public Sub fun_build(ByRef dgv As DataGridView, ByVal pagesize As Integer, ByVal pageIndex As Integer, ByRef arrList As ArrayList, ByVal blue_str As String)
        '根据传入的DataGridView控件、每页的元素个数、第几页、元素数组---------把页中每一个的元素填入DataGridView
        dgv.Rows.Clear()
        Dim 起始位置 As Integer = pagesize * pageIndex
        For h As Integer = 0 To pagesize - 1 Step 1
            If (h + 起始位置) >= arrList.Count Then
                Exit Sub
            Else
                Dim yIndex As Int16 = dgv.Rows.Add
                dgv.Rows.Item(yIndex).Cells(0).Value = (h + 起始位置 + 1)
                ' Each trimmed entry is followed by blue_str.
                dgv.Rows.Item(yIndex).Cells(1).Value = (arrList(h + 起始位置).ToString().Trim() + blue_str)
            End If
        Next
    End Sub
End Class
