' Assigning lessons (issue 8): Form11/Form12 lessons to classes, Form13 lessons to teachers, Form14/Form15
' constraints, Form35 bulk delete.
Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

Public Class AssignTests

    Private Function Sql(dir As String, text As String) As Object
        Using c As New SqliteConnection("Data Source=" & Path.Combine(dir, "data", "peryod.mdb"))
            c.Open()
            Using k As New SqliteCommand(text, c)
                Return k.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Classes 9-A, 9-B (30 hours a week: periods 1-6 on five days), lessons as Form5 stores them
    ' (MATEMATİK 5 hours "221", BEDEN 2 hours "11" splittable), two teachers.
    Private Function Veriler() As String
        Dim dir = FreshDatabase()
        Dim sinif As New Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter
        Dim gc As New Kasif.peryodDataSetTableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter
        Dim ders As New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
        Dim ogr As New Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter
        For i = 1 To 2
            sinif.sinif_ekle(i, If(i = 1, "9-A", "9-B"), 1, 0)
            gc.giris_cikis_ekle(i, i, 0, 1, 6, 1, 6, 1, 6, 1, 6, 1, 6, 0, 0, 0, 0)
        Next
        ders.Insert(1, "MATEMATİK", "MAT", 5, 2, 2, 1, 0, 0, 0, 0, False, False, -1, "")
        ders.Insert(2, "BEDEN EĞİTİMİ", "BED", 2, 1, 1, 0, 0, 0, 0, 0, True, False, -1, "")
        ogr.ogretmen_ekle(1, "ALİ AK", "AA", "MATEMATİK", 4, 2, 6, "", "")
        ogr.ogretmen_ekle(2, "ZEHRA ÇELİK", "ZÇ", "FİZİK", 4, 1, 6, "", "")
        Return dir
    End Function

    Private Sub Handler(f As Form, name As String, e As EventArgs)
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, e})
    End Sub

    Private Function CiftTik(satir As Integer) As DataGridViewCellMouseEventArgs
        Return New DataGridViewCellMouseEventArgs(3, satir, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
    End Function

    Private Function Satir(grid As DataGridView, kolon As Integer, deger As String) As Integer
        For i = 0 To grid.Rows.Count - 1
            If CStr(grid.Rows(i).Cells(kolon).Value) = deger Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub Sinifa_ders_atanir_ve_kaldirilir()
        Dim dir = Veriler()
        AnswerDialogs()
        Dim f = Forms.Form11
        f.Show()
        Assert.Equal("Sınıf Sayısı: 2", f.Label8.Text)
        f.DataGridView3.CurrentCell = f.DataGridView3.Rows(Satir(f.DataGridView3, 1, "9-B")).Cells(1)
        Assert.Equal("30/0", f.Label5.Text)
        Assert.Equal(2, f.DataGridView2.Rows.Count)
        f.NumericUpDown1.Value = 2
        Handler(f, "DataGridView2_CellMouseDoubleClick", CiftTik(Satir(f.DataGridView2, 3, "MATEMATİK")))
        Handler(f, "DataGridView2_CellMouseDoubleClick", CiftTik(0))
        Assert.Equal("30/7", f.Label5.Text)
        Assert.Equal(0, f.DataGridView2.Rows.Count)
        Assert.Equal("1|2|2|1|2,2,1", CStr(Sql(dir, "SELECT s.[INDEX] || '|' || OGRETMEN_SAYISI || '|' || SINIF_ID_1 || '|' || SINIF_SAYISI || '|' || (SELECT group_concat(SURE) FROM TABLO_ATAMA WHERE SOD_ID = s.[INDEX]) FROM TABLO_SOD s WHERE DERS_ID = 1")))
        Assert.Equal("1,1", CStr(Sql(dir, "SELECT group_concat(SURE) FROM TABLO_ATAMA WHERE SOD_ID = 2")))

        Handler(f, "DataGridView1_CellMouseDoubleClick", CiftTik(Satir(f.DataGridView1, 4, "MATEMATİK")))
        Assert.Equal("30/2", f.Label5.Text)
        Assert.Equal("MATEMATİK", f.DataGridView2.Rows(0).Cells(3).Value)
        Assert.Equal("2", CStr(Sql(dir, "SELECT group_concat(DISTINCT SOD_ID) FROM TABLO_ATAMA")))
        Assert.Equal(1L, Sql(dir, "SELECT COUNT(*) FROM TABLO_SOD"))
        Assert.Empty(Texts)
    End Sub
End Class
