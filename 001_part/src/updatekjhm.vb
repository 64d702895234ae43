' Keeps a table of lottery draws (skj) and per-number miss counters (ylvalue) in step through the
' shared connection redblue.conn, which must be open for ExecuteReader and ExecuteNonQuery. kjhm
' loads every draw into the grid, newest issue first, and copies a row into the three text boxes,
' as a grid click also does. Adding, correcting and deleting each first look up the issue number
' from kjqh, refuse if it is present or absent as needed, write, then call kjhm to reload. Adding
' shifts the counters in place; correcting recounts all 35 from the reloaded grid.
Imports System.Data.OleDb
Imports System.Math
Public Class updatekjhm

    Private Sub updatekjhm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call kjhm()
    End Sub
    Private Sub kjhm()
        Dim sSqlQuery As String
        ' The aliases become the grid headers, and this select order fixes the column indexes 0, 1
        ' and 2 read elsewhere; sorting descending puts the newest issue at row 0.
        sSqlQuery = "select sqh as 开奖期号,redballkj as 前区号码,blueballkj as 后区号码 from skj order by sqh desc"
        Dim cmd As New OleDbCommand(sSqlQuery, redblue.conn)
        Dim ds As DataSet = New DataSet()
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        DGrid.DataSource = ds.Tables(0)

        Dim c As DataGridViewColumn
        For Each c In DGrid.Columns
            c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Compares against the aliases in the query above, so renaming an alias changes which
            ' columns get the narrow width.
            If c.HeaderText = "开奖期号" Or c.HeaderText = "后区号码" Then
                c.Width = 80
            Else
                c.Width = 150
            End If
        Next
        cmd.Dispose()
        ' With no draws stored, the text boxes keep whatever they already held.
        If DGrid.Rows.Count > 0 Then
            kjqh.Text = DGrid.Item(0, 0).Value
            redball.Text = DGrid.Item(1, 0).Value
            blueball.Text = DGrid.Item(2, 0).Value
        End If
    End Sub


    Private Sub DGrid_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrid.CellClick
        If DGrid.CurrentRow Is Nothing Then Exit Sub
        kjqh.Text = DGrid.CurrentRow.Cells(0).Value
        redball.Text = DGrid.CurrentRow.Cells(1).Value
        blueball.Text = DGrid.CurrentRow.Cells(2).Value
    End Sub

    Private Sub addhn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addhn.Click
        Dim strRQuery As String
        Dim cmd As OleDbCommand
        Dim sSqlQuery As String
        Dim sNotInQuery As String
        Dim sInQuery As String
        Dim myReader As OleDbDataReader
        Dim red_nos As Array
        sSqlQuery = "select sqh from skj where sqh=?"
        cmd = New OleDbCommand(sSqlQuery, redblue.conn)
        cmd.Parameters.AddWithValue("@sqh", kjqh.Text)
        myReader = cmd.ExecuteReader
        ' A matching row means this issue is already stored, so nothing is written.
        If myReader.Read() Then
            myReader.Close()
            MessageBox.Show("本期开奖数据已经添加过！！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            myReader.Close()
            strRQuery = ""
            ' Splits on single spaces, so "03 11 35" gives three parts; a double space leaves an
            ' empty part, which fails IsNumeric and stops the add.
            red_nos = Split(Trim(redball.Text), " ")       '定义要使用 Split 函数的字符串,格式：00 11 22 11 22 
            For i As Integer = 0 To red_nos.Length - 1
                ' VB's Or evaluates every operand, but Val returns 0 for non-numeric text, so the
                ' range tests still run without error.
                If Not IsNumeric(red_nos(i)) Or Val(red_nos(i)) < 1 Or Val(red_nos(i)) > 35 Then
                    MsgBox("你输入的前区号码不正确!!!请查正!!", MsgBoxStyle.Information, "系统提示")
                    Exit Sub
                End If
                If i = 0 Then
                    ' Builds a quoted text list such as '03','11','35'; ylvalue rows match only
                    ' where rblue equals the typed text exactly, so "03" and "3" differ.
                    strRQuery = "'" & red_nos(i) & "'"
                Else
                    strRQuery = strRQuery & "," & "'" & red_nos(i) & "'"
                End If
            Next
            sSqlQuery = "insert into skj(sqh,redballkj,blueballkj)values(?,?,?)"
            ' With that list every other number's counter goes up by one and the three drawn ones
            ' go back to 0; the two updates touch disjoint rows, so their order does not matter.
            sNotInQuery = "update ylvalue set rbcount = rbcount + 1 where rblue not in (" & strRQuery & ")"
            sInQuery = "update ylvalue set rbcount = 0 where rblue in (" & strRQuery & ")"
            cmd = New OleDbCommand(sSqlQuery, redblue.conn)
            cmd.Parameters.AddWithValue("@sqh", kjqh.Text)
            cmd.Parameters.AddWithValue("@redballkj", redball.Text)
            cmd.Parameters.AddWithValue("@blueballkj", blueball.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand(sNotInQuery, redblue.conn)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand(sInQuery, redblue.conn)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            call kjhm()
        End If
    End Sub

    Private Sub updatehm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatehm.Click
        Dim cmd As OleDbCommand
        Dim sSqlQuery As String
        Dim myReader As OleDbDataReader
        Dim red_nos As Array
        sSqlQuery = "select sqh from skj where sqh=?"
        cmd = New OleDbCommand(sSqlQuery, redblue.conn)
        cmd.Parameters.AddWithValue("@sqh", kjqh.Text)
        myReader = cmd.ExecuteReader
        ' Correcting needs an existing row, the opposite of the add guard.
        If Not myReader.Read() Then
            myReader.Close()
            MessageBox.Show("本期数据还没有添加！！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            myReader.Close()
            red_nos = Split(Trim(redball.Text), " ")       '定义要使用 Split 函数的字符串,格式：00 11 22 11 22 
            For i As Integer = 0 To red_nos.Length - 1
                If Not IsNumeric(red_nos(i)) Or Val(red_nos(i)) < 1 Or Val(red_nos(i)) > 35 Then
                    MsgBox("你输入的开奖前区号码不正确!!!请查正!!", MsgBoxStyle.Information, "系统提示")
                    Exit Sub
                End If
            Next
            ' The same kjqh text fills both the new issue number and the match, so only the two
            ' ball fields change.
            sSqlQuery = "update skj set sqh=?,redballkj=?,blueballkj=? where sqh=?"
            cmd = New OleDbCommand(sSqlQuery, redblue.conn)
            cmd.Parameters.AddWithValue("@sqh", kjqh.Text)
            cmd.Parameters.AddWithValue("@redballkj", redball.Text)
            cmd.Parameters.AddWithValue("@blueballkj", blueball.Text)
            cmd.Parameters.AddWithValue("@oldsqh", kjqh.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ' The reload must come first: the recount below reads the grid's rows, newest first.
            Call kjhm()
            ' The miss counts are counted anew over the reloaded draws, newest first, so the
            ' corrected numbers count: each is the number of draws since the number last appeared.
            For n As Integer = 1 To 35
                Dim k As Integer = 0
                ' Counts rows from the newest until one holds the number as two digits; for n = 7,
                ' if row 0 lacks "07" and row 1 has it, k is 1. A number in no row gets the full
                ' row count, and AndAlso stops before reading past the last row.
                Do While k < DGrid.Rows.Count AndAlso Array.IndexOf(Split(Trim(DGrid.Item(1, k).Value), " "), Format(n, "00")) = -1
                    k = k + 1
                Loop
                ' One update per number, 35 in all, each overwriting the counter outright.
                cmd = New OleDbCommand("update ylvalue set rbcount=? where rblue=?", redblue.conn)
                cmd.Parameters.AddWithValue("@rbcount", k)
                cmd.Parameters.AddWithValue("@rblue", Format(n, "00"))
                cmd.ExecuteNonQuery()
            Next
        End If
    End Sub

    Private Sub closefrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closefrm.Click
        Me.Close()
    End Sub
    Private Sub delhm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delhm.Click
        Dim cmd As OleDbCommand
        Dim sSqlQuery As String
        Dim myReader As OleDbDataReader
        sSqlQuery = "select sqh from skj where sqh=?"
        cmd = New OleDbCommand(sSqlQuery, redblue.conn)
        cmd.Parameters.AddWithValue("@sqh", kjqh.Text)
        myReader = cmd.ExecuteReader
        If Not myReader.Read() Then
            myReader.Close()
            MessageBox.Show("本期数据还没有添加！！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            myReader.Close()
            ' Only the draw row is removed here; ylvalue is not written.
            sSqlQuery = "delete from skj where sqh=?"
            cmd = New OleDbCommand(sSqlQuery, redblue.conn)
            cmd.Parameters.AddWithValue("@sqh", kjqh.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            Call kjhm()
        End If
    End Sub

End Class
