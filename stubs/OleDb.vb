' Stand-in for System.Data.OleDb, which Mono does not implement: only the members that Bibli
' calls, handing each command on to SQLite through Mono.Data.Sqlite. The Access file named by
' the connection string's Data Source is a SQLite database here (see 001_Bibli/src/Bibli.sql).
' Compiled into part 001 in this namespace, so that these types take the place of System.Data's.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection
        Friend Reader As OleDbDataReader

        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Sqlite = New SqliteConnection("Data Source=" & CStr(builder("Data Source")))
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        ' As in OLE DB, closing the connection also closes the reader still open on it.
        Public Sub Close()
            If Reader IsNot Nothing Then Reader.Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ' OLE DB binds by position: the name is not used.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly sql As String
        Private ReadOnly connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            sql = cmdText
            Me.connection = connection
        End Sub

        ' The n-th "?" or "@name" of the SQL takes the n-th value added.
        Private Function ToSqlite() As SqliteCommand
            Dim n As Integer = 0
            Dim text As String = Regex.Replace(sql, "\?|@\w+", Function(m)
                                                                 n += 1
                                                                 Return "@p" & (n - 1)
                                                             End Function)
            Dim command As New SqliteCommand(text, connection.Sqlite)
            For i As Integer = 0 To Parameters.Values.Count - 1
                command.Parameters.AddWithValue("@p" & i, Parameters.Values(i))
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            connection.Reader = New OleDbDataReader(ToSqlite().ExecuteReader())
            Return connection.Reader
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public ReadOnly Property HasRows() As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Friend Sub Close()
            reader.Close()
        End Sub
    End Class

End Namespace
