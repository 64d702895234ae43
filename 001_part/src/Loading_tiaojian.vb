Imports System.Data.OleDb


Public Class Loading_tiaojian
    Public Sub load_tiaojiao(ByRef dgv As DataGridView)

        ' At most 12 visible class-0 conditions, highest show_sort first.
        Dim str As String = "select top 12 select_state,tiaojian_name,tiaojian,blueball_state,blueball_enabled,error_state from tiaojian where visible=1 and tiaojian_class=0 order by show_sort desc"
        ' redblue.conn must already be open, since ExecuteReader throws on a closed connection.
        Dim cmd As New OleDb.OleDbCommand(str, redblue.conn)
        Dim dr As OleDbDataReader = cmd.ExecuteReader()
        ' Read returns False after the last row, so no matching rows ends the loop at once.
        While (dr.Read())

        End While
        ' Closing the reader frees the shared connection for other commands.
        dr.Close()
    End Sub
End Class
