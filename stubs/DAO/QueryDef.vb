' Stands in for DAO's QueryDef and its Parameters: runs the Jet SQL given to CreateQueryDef on SQLite. The
' PARAMETERS clause is taken off and each name it declares is bound as a named parameter; a bare INDEX column
' name is quoted, because SQLite reads INDEX as a keyword.
Namespace Global.DAO

    Public Class QueryDef

        Private ReadOnly Db As Database
        Private ReadOnly Sorgu As String
        Private ReadOnly Parametreler As New Dictionary(Of String, Parameter)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(db As Database, sql As String)
            Me.Db = db
            Dim bildirim = Text.RegularExpressions.Regex.Match(sql, "^\s*PARAMETERS\s([^;]*);", Text.RegularExpressions.RegexOptions.IgnoreCase)
            sql = sql.Substring(bildirim.Length)
            If bildirim.Success Then
                For Each tanim In bildirim.Groups(1).Value.Split(","c)
                    Dim ad = tanim.Trim().Split(" "c)(0)
                    Parametreler.Add(ad, New Parameter)
                    sql = Text.RegularExpressions.Regex.Replace(sql, "\b" & ad & "\b", "@" & ad)
                Next
            End If
            Sorgu = Text.RegularExpressions.Regex.Replace(sql, "(?<![\[`""\w])INDEX(?![\]`""\w])", "[INDEX]")
        End Sub

        Public ReadOnly Property Parameters(Item As String) As Parameter
            Get
                Return Parametreler(Item)
            End Get
        End Property

        Public Sub Execute(Optional Options As Object = Nothing)
            Using komut As New Mono.Data.Sqlite.SqliteCommand(Sorgu, Db.Baglanti)
                For Each p In Parametreler
                    komut.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("@" & p.Key, If(p.Value.Value, DBNull.Value)))
                Next
                komut.ExecuteNonQuery()
            End Using
        End Sub

        ' A query made with no name is not kept in the database, so there is nothing to close.
        Public Sub Close()
        End Sub

    End Class

    Public Class Parameter
        Public Property Value As Object
    End Class

End Namespace
