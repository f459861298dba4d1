' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono lacks: its own
' OleDbConnection throws in the constructor. Only the members Class_Data calls are here, and they
' hand the SQL to SQLite through Mono.Data.Sqlite, so Data.mdb is a SQLite database on this machine.

Namespace System.Data.OleDb

    Public Class OleDbConnection

        Friend ReadOnly Link As SqliteConnection

        ''' <summary>
        ''' Takes the Data Source of a Jet connection string. Its path is read as Windows reads it:
        ''' backslashes separate folders and trailing dots are dropped from each name, so
        ''' "/app/bin.\Data.mdb" is /app/bin/Data.mdb.
        ''' </summary>
        Public Sub New(ConnectionString As String)
            Dim Settings As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim Names = CStr(Settings("Data Source")).Replace("\"c, "/"c).Split("/"c)
            For Index = 0 To Names.Length - 1
                If Names(Index) <> "." AndAlso Names(Index) <> ".." Then Names(Index) = Names(Index).TrimEnd("."c)
            Next
            Link = New SqliteConnection("Data Source=" & String.Join("/", Names) & ";FailIfMissing=True")
        End Sub

        ''' <summary>
        ''' Fails, as Jet does, when the file is missing or is not a database.
        ''' </summary>
        Public Sub Open()
            Link.Open()
            Using Check As New SqliteCommand("Select Count(*) From sqlite_master", Link)
                Check.ExecuteScalar()
            End Using
        End Sub

        Public Sub Close()
            Link.Close()
        End Sub

    End Class

    Public Class OleDbCommand

        Private ReadOnly Command As SqliteCommand

        Public Sub New(Sql As String, Connection As OleDbConnection)
            Command = New SqliteCommand(Sql, Connection.Link)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Command.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Command.ExecuteReader())
        End Function

    End Class

    Public Class OleDbDataReader

        Private ReadOnly Reader As SqliteDataReader

        Friend Sub New(Reader As SqliteDataReader)
            Me.Reader = Reader
        End Sub

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Default Public ReadOnly Property Item(Index As Integer) As Object
            Get
                Return Reader(Index)
            End Get
        End Property

        Public Sub Close()
            Reader.Close()
        End Sub

    End Class

End Namespace
