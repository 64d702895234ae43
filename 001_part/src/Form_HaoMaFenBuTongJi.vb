Public Class Form_HaoMaFenBuTongJi

    ''' <summary>
    ''' Shows the distribution that Class_HaoMaFenBuTongJi computes from the ticket lines.
    ''' </summary>
    Public Sub set_arr(ByRef arr As ArrayList)
        TextBox1.Text = New Class_HaoMaFenBuTongJi().tongji(arr)
    End Sub
End Class
