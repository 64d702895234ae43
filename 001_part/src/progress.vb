''' <summary>
''' Form that makes itself visible as it loads; weishixuanhao shows and disposes it.
''' </summary>
Public Class progress

    Private Sub progress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = True
    End Sub
    Public Sub auto()

    End Sub
End Class
