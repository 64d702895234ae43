Public Class search_controls
    ''' <summary>
    ''' Searches only controls placed directly on each tab page; returns the first name match, or
    ''' Nothing.
    ''' </summary>
    Public Function findcontrol(ByVal control_name As String, ByVal tab_control As TabControl) As Control
        Dim c As Control = Nothing
        For Each item As Control In tab_control.Controls '遍历tabcontrol中所有page
            For Each sub_item As Control In item.Controls '遍历page中所有的控件
                If sub_item.Name = control_name Then
                    c = sub_item
                    Return c
                End If
            Next
        Next
        Return c
    End Function

End Class
