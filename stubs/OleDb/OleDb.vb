' Stand-in for the Access (Jet OLE DB) provider, which Mono and these machines lack: not the real
' System.Data.OleDb, only the members the program calls. Compiled into the program off Windows, it
' hands the SQL on to SQLite (Mono.Data.Sqlite); the file that the connection string's Data source
' names is an SQLite database. Jet's "select top N ..." is turned into SQLite's "... limit N", and
' the positional ? parameters are bound in the order they are added.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend Inner As New SqliteConnection
        Private file As String

        Public Property ConnectionString() As String
            Get
                ' Gives the rewritten SQLite string, not the text that was set, unlike the real
                ' OleDbConnection.
                Return Inner.ConnectionString
            End Get
            Set(ByVal value As String)
                file = Regex.Match(value, "Data source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Replace("\", IO.Path.DirectorySeparatorChar)
                Inner.ConnectionString = "Data Source=" & file & ";Pooling=False"
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            ' A missing file throws FileNotFoundException here, where the real provider reports it
            ' as an OleDbException.
            If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("找不到数据库文件", file)
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend Inner As SqliteParameterCollection

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqliteParameter
            Dim p As New SqliteParameter With {.Value = value}
            Inner.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Friend Inner As SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Dim top As Match = Regex.Match(cmdText, "^\s*select\s+top\s+(\d+)\s+(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If top.Success Then cmdText = "select " & top.Groups(2).Value & " limit " & top.Groups(1).Value
            Inner = New SqliteCommand(cmdText, connection.Inner)
        End Sub

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return New OleDbParameterCollection With {.Inner = Inner.Parameters}
            End Get
        End Property

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader With {.Inner = Inner.ExecuteReader()}
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbDataReader
        Friend Inner As DbDataReader

        Public Function Read() As Boolean
            Return Inner.Read()
        End Function

        Public Function GetString(ByVal ordinal As Integer) As String
            Return Inner.GetString(ordinal)
        End Function

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Private Inner As SqliteDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Inner = New SqliteDataAdapter(selectCommand.Inner)
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Inner.Fill(dataSet)
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Inner.Fill(dataSet, srcTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class
End Namespace
