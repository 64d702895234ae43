' Reads draw history through the shared OLE DB connection. yilou computes, for each red number
' 1–35, how many recent draws have passed since it last appeared, scanning from the newest draw
' backwards. kjhm_new returns the newest draw's red numbers split on spaces.
Imports System.Data.OleDb
Public Class Class_kjhm_yilou
    Public Function yilou() As Integer()
        Dim i As Short, j As Short
        Dim miss(34) As Integer
        Dim istrue(34) As Boolean
        Dim str_red As String
        Dim str_blue As String = ""
        i = 0
        j = 0

        For i = 0 To miss.Length - 1
            miss(i) = 0
            istrue(i) = False
        Next

        Dim sql As String
        sql = "select redballkj from skj order by sqh desc"
        Dim comm As New OleDbCommand(sql, redblue.conn)
        Dim read As OleDbDataReader = comm.ExecuteReader

        While read.Read
            str_red = read.GetString(0)

            For i = 0 To miss.Length - 1 Step 1
                If Not istrue(i) Then
                    ' A number that is first found in the third-newest draw ends with a miss of 2.
                    If str_red.IndexOf((i + 1).ToString("00")) <> -1 Then
                        istrue(i) = True
                        j += 1
                    Else
                        miss(i) += 1
                    End If
                End If
                ' The scan stops early once all 35 numbers have been seen; a number never seen
                ' keeps the full count of draws read.
                If j = 35 Then
                    GoTo read_end
                End If
            Next
        End While
read_end:
        read.Close()
        comm.Dispose()

        Return miss
    End Function

    Public Function kjhm_new() As Array
        Dim str_red As String
        Dim arr(0) As String
        Dim sql As String
        sql = "select top 1 redballkj from skj order by sqh desc"
        Dim comm As New OleDbCommand(sql, redblue.conn)
        Dim read As OleDbDataReader = comm.ExecuteReader
        ' When the table is empty, the result is the initial one-element array holding Nothing.
        If read.Read Then
            str_red = read.GetString(0)
            arr = str_red.Split(New Char() {Chr(32)})
        End If
        read.Close()
        comm.Dispose()
        Return arr    '新开
    End Function
End Class
