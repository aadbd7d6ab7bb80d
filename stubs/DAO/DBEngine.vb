' Stands in for DAO's DBEngine and Database (Microsoft Data Access Objects, early-bound COM), which the program
' uses to write the Access database directly. The file is the same SQLite file that the Jet stand-in opens.
Namespace Global.DAO

    Public Class DBEngine

        ' Options, read-only and the connect string (with the Access file's password) do not apply to SQLite.
        Public Function OpenDatabase(Name As String, Optional Options As Object = Nothing, Optional [ReadOnly] As Object = Nothing, Optional Connect As Object = Nothing) As Database
            Return New Database(Global.System.Data.OleDb.OleDbConnection.VeritabaniAc(Name))
        End Function

    End Class

    Public Class Database

        Friend ReadOnly Baglanti As Mono.Data.Sqlite.SqliteConnection

        Friend Sub New(baglanti As Mono.Data.Sqlite.SqliteConnection)
            Me.Baglanti = baglanti
        End Sub

        Public Function OpenRecordset(Name As String) As Recordset
            Return New Recordset(Me, Name)
        End Function

        Public Function CreateQueryDef(Name As String, SQLText As String) As QueryDef
            Return New QueryDef(Me, SQLText)
        End Function

        Public Sub Close()
            Baglanti.Close()
        End Sub

    End Class

End Namespace
