' Stands in for DAO's Recordset and Field on a table: AddNew, setting Fields("X").Value, then Update writes the
' new record with the fields set since AddNew.
Namespace Global.DAO

    Public Class Recordset

        Private ReadOnly Db As Database
        Private ReadOnly Tablo As String
        Private ReadOnly Alanlar As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

        ' Like DAO, opening the table fails when it does not exist; its columns become the fields.
        Friend Sub New(db As Database, tablo As String)
            Me.Db = db
            Me.Tablo = tablo
            Using komut As New Mono.Data.Sqlite.SqliteCommand("SELECT * FROM [" & tablo & "] WHERE 0", db.Baglanti), okuyucu = komut.ExecuteReader()
                For i = 0 To okuyucu.FieldCount - 1
                    Alanlar.Add(okuyucu.GetName(i), New Field)
                Next
            End Using
        End Sub

        Public ReadOnly Property Fields(Item As String) As Field
            Get
                Return Alanlar(Item)
            End Get
        End Property

        Public Sub AddNew()
            For Each alan In Alanlar.Values
                alan.Atandi = False
            Next
        End Sub

        ''' <summary>
        ''' UpdateType and Force are ignored here, and each call inserts a new record from the
        ''' fields set since AddNew, even when AddNew was never called; in DAO, Update with no
        ''' pending AddNew or Edit raises an error.
        ''' </summary>
        Public Sub Update(Optional UpdateType As Integer = 1, Optional Force As Boolean = False)
            Dim atananlar = Alanlar.Where(Function(a) a.Value.Atandi).ToList()
            Dim sql = "INSERT INTO [" & Tablo & "] ([" & String.Join("], [", atananlar.Select(Function(a) a.Key)) & "]) VALUES (" &
                String.Join(", ", atananlar.Select(Function(a) "?")) & ")"
            Using komut As New Mono.Data.Sqlite.SqliteCommand(sql, Db.Baglanti)
                For Each a In atananlar
                    komut.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = If(a.Value.Value, DBNull.Value)})
                Next
                komut.ExecuteNonQuery()
            End Using
        End Sub

    End Class

    Public Class Field

        Private Deger As Object
        Friend Atandi As Boolean

        Public Property Value As Object
            Get
                Return Deger
            End Get
            Set(value As Object)
                Deger = value
                Atandi = True
            End Set
        End Property

    End Class

End Namespace
