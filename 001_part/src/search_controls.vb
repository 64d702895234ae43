''' <summary>
''' Finds a control by name among the direct children of each tab page and returns the first match
''' in page order, or Nothing; controls nested deeper are not searched.
''' </summary>
Public Class search_controls
    Public Function findcontrol(ByVal control_name As String, ByVal tab_control As TabControl) As Control
        For Each item As Control In tab_control.Controls '遍历tabcontrol中所有page
            For Each sub_item As Control In item.Controls '遍历page中所有的控件
                If sub_item.Name = control_name Then
                    Return sub_item
                End If
            Next
        Next
        Return Nothing
    End Function

End Class
