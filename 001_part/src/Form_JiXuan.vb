Public Class Form_JiXuan
    ''' <summary>
    ''' The largest count the caller allows; set before ShowDialog.
    ''' </summary>
    Public max As Integer

    Private Sub Form_JiXuan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "请输入随机选号的个数（1 到 " & max & "）："
    End Sub
End Class
