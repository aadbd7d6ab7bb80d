' Stands in for System.Data.OleDb.OleDbConnection with the Microsoft Jet (Access) provider. The program's
' database file is a SQLite file here, opened through Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Friend Baglanti As Mono.Data.Sqlite.SqliteConnection

        ' Jet's connection string; only its Data Source is read.
        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                If Baglanti Is Nothing Then Return ConnectionState.Closed
                Return Baglanti.State
            End Get
        End Property

        Public Sub Open()
            Dim ayarlar As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim klasor = If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppDomain.CurrentDomain.BaseDirectory)
            Baglanti = VeritabaniAc(CStr(ayarlar("Data Source")).Replace("|DataDirectory|", klasor))
        End Sub

        Public Sub Close()
            If Baglanti IsNot Nothing Then Baglanti.Close()
        End Sub

        ' Opens a database file as SQLite; the DAO stand-in opens its files here too. A missing file is made from
        ' the .sql file of the same name beside it, as the program shipped an empty database. With neither file
        ' the open fails, as Jet's does.
        Friend Shared Function VeritabaniAc(dosya As String) As Mono.Data.Sqlite.SqliteConnection
            dosya = dosya.Replace("\", "/")
            Dim sema = IO.Path.ChangeExtension(dosya, ".sql")
            Dim yeni = Not IO.File.Exists(dosya) AndAlso IO.File.Exists(sema)
            Dim baglanti As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & dosya & If(yeni, "", ";FailIfMissing=True"))
            baglanti.Open()
            If yeni Then
                Using komut As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(sema), baglanti)
                    komut.ExecuteNonQuery()
                End Using
            End If
            Return baglanti
        End Function

    End Class

End Namespace
