''' <summary>
''' Opens the database named by Software.Connect through OLE DB and runs the SQL that the forms
''' build. Connect, Execute and ExecuteRead report failure as False instead of throwing; Read gives a
''' column of the current row as text; Exit closes the reader and the connection.
''' </summary>
Public Class Class_Data

    Private Connection As OleDbConnection
    Private Reader As OleDbDataReader

    Public Function Connect() As Boolean
        Try
            Connection = New OleDbConnection(Software.Connect)
            Connection.Open()
            Return True
        Catch
            Return False
        End Try
    End Function

    Public Function Execute(Sql As String) As Boolean
        Try
            Call New OleDbCommand(Sql, Connection).ExecuteNonQuery()
            Return True
        Catch
            Return False
        End Try
    End Function

    Public Function ExecuteRead(Sql As String) As Boolean
        Try
            Reader = New OleDbCommand(Sql, Connection).ExecuteReader()
            Return True
        Catch
            Return False
        End Try
    End Function

    Public Function ReadNext() As Boolean
        Return Reader IsNot Nothing AndAlso Reader.Read()
    End Function

    ''' <summary>
    ''' A null column gives an empty string.
    ''' </summary>
    Public Function Read(Index As Integer) As String
        Return Reader(Index).ToString()
    End Function

    Public Sub [Exit]()
        If Reader IsNot Nothing Then Reader.Close()
        If Connection IsNot Nothing Then Connection.Close()
    End Sub

End Class
