' Stands in for System.Data.OleDb.OleDbDataAdapter with the Jet provider. Fill and Update run Mono.Data.Sqlite's
' SqliteDataAdapter with the SQLite forms of its commands.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter

        Private ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteDataAdapter

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public ReadOnly Property TableMappings As Common.DataTableMappingCollection
            Get
                Return Sqlite.TableMappings
            End Get
        End Property

        Public Function Fill(dataTable As DataTable) As Integer
            Return Calistir(Function() Sqlite.Fill(dataTable))
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Calistir(Function() Sqlite.Update(dataTable))
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Calistir(Function() Sqlite.Update(dataSet, srcTable))
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Return Calistir(Function() Sqlite.Update(dataRows))
        End Function

        ' Opens a closed connection for the call and closes it again afterwards, as the OleDb adapter does.
        Private Function Calistir(islem As Func(Of Integer)) As Integer
            ' Every command runs on the connection of the first command set, in Select, Insert,
            ' Update, Delete order, where the OleDb adapter opens and uses each command's own
            ' connection.
            Dim baglanti = {SelectCommand, InsertCommand, UpdateCommand, DeleteCommand}.First(Function(k) k IsNot Nothing).Connection
            Dim kapaliydi = baglanti.State = ConnectionState.Closed
            If kapaliydi Then baglanti.Open()
            Try
                Sqlite.SelectCommand = If(SelectCommand Is Nothing, Nothing, SelectCommand.SqliteKomutu())
                Sqlite.InsertCommand = If(InsertCommand Is Nothing, Nothing, InsertCommand.SqliteKomutu())
                Sqlite.UpdateCommand = If(UpdateCommand Is Nothing, Nothing, UpdateCommand.SqliteKomutu())
                Sqlite.DeleteCommand = If(DeleteCommand Is Nothing, Nothing, DeleteCommand.SqliteKomutu())
                Return islem()
            Finally
                For Each komut In {Sqlite.SelectCommand, Sqlite.InsertCommand, Sqlite.UpdateCommand, Sqlite.DeleteCommand}
                    If komut IsNot Nothing Then komut.Dispose()
                Next
                If kapaliydi Then baglanti.Close()
            End Try
        End Function

    End Class

End Namespace
