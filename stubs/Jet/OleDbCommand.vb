' Stands in for System.Data.OleDb.OleDbCommand and OleDbTransaction with the Jet provider. The command runs on
' the SQLite file of its OleDbConnection; its ? parameters are bound by position.
Namespace Global.System.Data.OleDb

    Public Class OleDbCommand

        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Using komut = SqliteKomutu()
                Return komut.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using komut = SqliteKomutu()
                Return komut.ExecuteScalar()
            End Using
        End Function

        ' The same command on the SQLite connection, its parameters unnamed so that they go by position.
        Friend Function SqliteKomutu() As Mono.Data.Sqlite.SqliteCommand
            Dim komut As New Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Baglanti)
            For Each p In Parameters
                komut.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = If(p.Value, DBNull.Value),
                    .SourceColumn = p.SourceColumn, .SourceVersion = p.SourceVersion, .SourceColumnNullMapping = p.SourceColumnNullMapping})
            Next
            Return komut
        End Function

    End Class

    ' The table adapters only hold a transaction and hand it to their commands; nothing in the program begins one.
    Public Class OleDbTransaction
    End Class

End Namespace
