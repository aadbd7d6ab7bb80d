' Building the timetable: Form37, opened as Form1's Label9 opens it past the demo limit.
Imports System.IO
Imports Mono.Data.Sqlite

Public Class Form37Tests

    ''' <summary>
    ''' atama_no numbers TABLO_ATAMA rows across every Ders call, and xUnit builds a new instance
    ''' for each test, so it starts at 0 in each one.
    ''' </summary>
    Private atama_no As Integer

    ' Writes one row through the program's DAO stand-in, the way Form11.4's dersi_sinifa_ata writes its rows.
    Private Sub Ekle(tablo As String, ParamArray alanlar() As Object)
        ' Each row opens and closes its own database; alanlar holds name and value pairs.
        Dim db = New DAO.DBEngine().OpenDatabase(Environment.CurrentDirectory & "\data\peryod.mdb", False, False, "")
        Dim rs = db.OpenRecordset(tablo)
        rs.AddNew()
        ' The loop steps by 2, so an odd count of arguments makes alanlar(i + 1) throw.
        For i = 0 To alanlar.Length - 1 Step 2
            rs.Fields(alanlar(i)).Value = alanlar(i + 1)
        Next
        rs.Update(1, False)
        db.Close()
    End Sub

    Private Sub Sinif(id As Integer, ad As String, giris As Integer, cikis As Integer)
        Ekle("TABLO_SINIF", "INDEX", id, "SINIF_ADI", ad, "SUBE_ID", 0, "ALAN_ID", 0)
        Dim alanlar As New List(Of Object) From {"INDEX", id, "SINIF_ID", id, "HAFTA_NO", 0}
        Dim gunler = {"PAZARTESI", "SALI", "CARSAMBA", "PERSEMBE", "CUMA", "CUMARTESI", "PAZAR"}
        For g = 0 To 6
            ' Monday to Friday get giris..cikis and the weekend gets 0; with 1 and 2 a class has
            ' (2 − 1 + 1) × 5 = 10 hours.
            alanlar.AddRange({gunler(g) & "_GIRIS", If(g < 5, giris, 0), gunler(g) & "_CIKIS", If(g < 5, cikis, 0)})
        Next
        Ekle("TABLO_SINIF_GIRIS_CIKIS", alanlar.ToArray())
    End Sub

    ' A lesson taught to the given classes by the given teachers, in blocks of the given lengths (TABLO_SOD and
    ' TABLO_ATAMA as Form11.4 writes them, -1 in empty slots, blocks unplaced).
    Private Sub Ders(sod As Integer, ders_id As Integer, siniflar() As Integer, ogretmenler() As Integer, ParamArray sureler() As Integer)
        Dim alanlar As New List(Of Object) From {"INDEX", sod, "OGRETMEN_SAYISI", ogretmenler.Length, "SINIF_ID", 0, "OGRETMEN_ID", 0, "DERS_ID", ders_id, "HAFTA_NO", 0, "SINIF_SAYISI", siniflar.Length}
        For k = 1 To 10
            ' All ten class and teacher slots are written, and the ones past the given arrays get
            ' -1.
            alanlar.AddRange({"SINIF_ID_" & k, If(k <= siniflar.Length, siniflar(k - 1), -1), "OGRETMEN_ID_" & k, If(k <= ogretmenler.Length, ogretmenler(k - 1), -1)})
        Next
        Ekle("TABLO_SOD", alanlar.ToArray())
        ' Each length becomes one block with no day or period (-1) and its flags off.
        For Each sure In sureler
            atama_no += 1
            Ekle("TABLO_ATAMA", "INDEX", atama_no, "SOD_ID", sod, "HAFTA_NO", 0, "SURE", sure, "GUN_ID", -1, "SAAT_ID", -1, "YERLESTIMI", False, "CAKILDIMI", False)
        Next
    End Sub

    ''' <summary>
    ''' Satirlar reads the same data\peryod.mdb directly through SQLite and returns each row as an
    ''' object array.
    ''' </summary>
    Private Function Satirlar(sql As String) As List(Of Object())
        Dim sonuc As New List(Of Object())
        Using c As New SqliteConnection("Data Source=" & Path.Combine(Environment.CurrentDirectory, "data", "peryod.mdb"))
            c.Open()
            Using k As New SqliteCommand(sql, c), r = k.ExecuteReader()
                While r.Read()
                    Dim satir(r.FieldCount - 1) As Object
                    r.GetValues(satir)
                    sonuc.Add(satir)
                End While
            End Using
        End Using
        Return sonuc
    End Function

    ' Placed blocks as (lesson, day, first period, length, classes and teachers), after asserting that no class
    ' or teacher has two lessons in one period.
    Private Function Yerlesim() As List(Of Object())
        Dim dolu As New HashSet(Of String)
        ' Columns: 0 lesson, 1 day, 2 first period, 3 length, 4–5 classes, 6–7 teachers; only
        ' placed blocks are read.
        Dim bloklar = Satirlar("SELECT s.DERS_ID, a.GUN_ID, a.SAAT_ID, a.SURE, s.SINIF_ID_1, s.SINIF_ID_2, s.OGRETMEN_ID_1, s.OGRETMEN_ID_2 FROM TABLO_ATAMA a JOIN TABLO_SOD s ON s.[INDEX] = a.SOD_ID WHERE a.YERLESTIMI")
        For Each b In bloklar
            For p = CInt(b(2)) To CInt(b(2)) + CInt(b(3)) - 1
                For i = 4 To 7
                    ' i \ 6 is 0 for the class columns and 1 for the teacher columns, so class 1
                    ' and teacher 1 get different keys; for example class 1, day 2, period 3 gives
                    ' "0:1:2:3", and a second Add of that key returns False and fails the assert.
                    If CInt(b(i)) <> -1 Then Assert.True(dolu.Add(i \ 6 & ":" & b(i) & ":" & b(1) & ":" & p))
                Next
            Next
        Next
        Return bloklar
    End Function

    ''' <summary>
    ''' Olustur opens Form37 as a dialog, clicks Button1 kac_kez times, then closes it.
    ''' </summary>
    Private Sub Olustur(Optional kac_kez As Integer = 1)
        AnswerDialogs()
        InDialog("Form37") = Sub(f)
                                 For i = 1 To kac_kez
                                     Forms.Form37.Button1.PerformClick()
                                 Next
                                 f.Close()
                             End Sub
        Forms.Form37.ShowDialog()
    End Sub

    <Fact>
    Public Sub Butun_bloklar_cakismasiz_yerlesir_ve_haftalik_programlar_yazilir()
        FreshDatabase()
        Ekle("TABLO_DERS", "INDEX", 1, "DERS_ADI", "MATEMATİK", "DERS_KISA_ADI", "MAT", "DERS_SAAT_TABLOSU", New String("1"c, 136))
        Ekle("TABLO_DERS", "INDEX", 2, "DERS_ADI", "FİZİK", "DERS_KISA_ADI", "FİZ")
        Ekle("TABLO_DERS", "INDEX", 3, "DERS_ADI", "TÜRKÇE", "DERS_KISA_ADI", "TÜR")
        Sinif(1, "9-A", 1, 4)
        Sinif(2, "9-B", 1, 4)
        Ekle("TABLO_OGRETMEN", "INDEX", 1, "ADI", "AYŞE YILMAZ", "KODU", "AY", "MAX_SAAT_ADEDI", 8)
        Ekle("TABLO_OGRETMEN", "INDEX", 2, "ADI", "BURAK KAYA", "KODU", "BK", "MAX_SAAT_ADEDI", 8)
        ' The blocks are 3 + 3 + 2 + 2 + 1 = 11, the 11 in the label.
        Ders(1, 1, {1}, {1}, 2, 2, 1)
        Ders(2, 1, {2}, {1}, 2, 2, 1)
        Ders(3, 2, {1}, {2}, 2, 1)
        Ders(4, 2, {2}, {2}, 2, 1)
        Ders(5, 3, {1, 2}, {1, 2}, 2)

        Olustur()

        Assert.Equal("YERLEŞTİRİLEN BLOK SAYISI : 11 / 11", Forms.Form37.Label2.Text)
        Assert.Equal(0, Forms.Form37.DataGridView1.Rows.Count)
        Dim bloklar = Yerlesim()
        Assert.Equal(11, bloklar.Count)
        Assert.All(bloklar, Sub(b) Assert.InRange(CInt(b(1)), 0, 4))
        ' Periods count from 0 here, so with periods 1 to 4 a block must end at most at 4, for
        ' example a 2-hour block at SAAT_ID 2.
        Assert.All(bloklar, Sub(b) Assert.InRange(CInt(b(2)) + CInt(b(3)), 1, 4))
        ' Teacher AY: 10 hours of MAT and the shared TÜR block; Form20 reads them from its rows of Monday to Friday.
        Assert.Equal(5L, Satirlar("SELECT COUNT(*) FROM OGRETMEN_HAFTALIK_DERS_PROGRAMI WHERE OGRETMEN_ID = 1")(0)(0))
        ' 5 + 5 hours of MATEMATİK plus the 2-hour TÜRKÇE block give 12.
        Assert.Equal(12L, Satirlar("SELECT SUM(TOPLAM_DERS_SAATI) FROM OGRETMEN_HAFTALIK_DERS_PROGRAMI WHERE OGRETMEN_ID = 1")(0)(0))
        Dim tur = Satirlar("SELECT a.GUN_ID, a.SAAT_ID FROM TABLO_ATAMA a WHERE a.SOD_ID = 5")(0)
        ' The weekly tables number days and periods from 1, so both are read as GUN_ID + 1 and
        ' SAAT_ID + 1.
        Dim kolon = "_" & (CInt(tur(1)) + 1)
        Assert.Equal({"TÜR", "9-A, 9-B"}, Satirlar("SELECT DERS" & kolon & ", SINIF" & kolon & " FROM OGRETMEN_HAFTALIK_DERS_PROGRAMI WHERE OGRETMEN_ID = 2 AND GUN_ID = " & (CInt(tur(0)) + 1))(0))
        Assert.Equal({"TÜR", "AY        BK"}, Satirlar("SELECT DERS" & kolon & ", OGRETMEN" & kolon & " FROM SINIF_HAFTALIK_DERS_PROGRAMI WHERE SINIF_ID = 2 AND GUN_ID = " & (CInt(tur(0)) + 1))(0))
        Forms.Form20.Show()
        ' Two teachers with five days each make 10 rows.
        Assert.Equal(10, Forms.Form20.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub Kapali_saat_ayni_gun_ve_arka_arkaya_kurallarina_uyulur_sigmayan_blok_listelenir()
        FreshDatabase()
        ' All three lessons closed on Monday (Form6's pattern: 17-character lead, then "0" and 16 flags a day).
        Dim desen = New String("0"c, 17) & "0" & New String("0"c, 16) & String.Concat(Enumerable.Repeat("0" & New String("1"c, 16), 6))
        Ekle("TABLO_DERS", "INDEX", 1, "DERS_KISA_ADI", "MAT", "DERS_SAAT_TABLOSU", desen)
        Ekle("TABLO_DERS", "INDEX", 2, "DERS_KISA_ADI", "FİZ", "DERS_SAAT_TABLOSU", desen)
        Ekle("TABLO_DERS", "INDEX", 3, "DERS_KISA_ADI", "KİM", "DERS_SAAT_TABLOSU", desen)
        ' Going by the asserts below, type 1 keeps FİZ off MAT's days and type 3 keeps KİM from
        ' sitting next to MAT.
        Ekle("TABLO_DERS_VS_DERS_KISITLAMA", "INDEX", 1, "DERS_ID_1", 1, "DERS_ID_2", 2, "KISITLAMA_TIPI", 1)
        Ekle("TABLO_DERS_VS_DERS_KISITLAMA", "INDEX", 2, "DERS_ID_1", 3, "DERS_ID_2", 1, "KISITLAMA_TIPI", 3)
        Sinif(1, "9-A", 1, 2)
        Ekle("TABLO_OGRETMEN", "INDEX", 1, "KODU", "AY")
        Ders(1, 1, {1}, {1}, 1, 1)
        Ders(2, 2, {1}, {1}, 1)
        Ders(3, 3, {1}, {1}, 1)
        ' With Monday closed there are 4 days of 2 periods each, so this 3-hour block cannot fit
        ' anywhere.
        Ders(4, 3, {1}, {1}, 3)

        Olustur()

        Dim bloklar = Yerlesim()
        Assert.Equal(4, bloklar.Count)
        Assert.DoesNotContain(bloklar, Function(b) CInt(b(1)) = 0)
        Dim gunu = Function(d As Integer) bloklar.Where(Function(b) CInt(b(0)) = d)
        Assert.DoesNotContain(gunu(2), Function(f) gunu(1).Any(Function(m) m(1).Equals(f(1))))
        Assert.DoesNotContain(gunu(3), Function(k) gunu(1).Any(Function(m) m(1).Equals(k(1)) AndAlso Math.Abs(CInt(m(2)) - CInt(k(2))) = 1))
        ' The block that does not fit keeps GUN_ID -1 and is not marked placed.
        Assert.Equal({-1, False}, Satirlar("SELECT GUN_ID, YERLESTIMI FROM TABLO_ATAMA WHERE SURE = 3")(0))
        Assert.Equal("YERLEŞTİRİLEN BLOK SAYISI : 4 / 5", Forms.Form37.Label2.Text)
        ' The row lists short name, class, teacher code and length.
        Assert.Equal({"KİM", "9-A", "AY", "3"}, Forms.Form37.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))
    End Sub

    <Fact>
    Public Sub Yeniden_olusturulan_programda_sigmayan_blok_eski_yerine_konmaz()
        FreshDatabase()
        Ekle("TABLO_DERS", "INDEX", 1, "DERS_KISA_ADI", "MAT")
        Ekle("TABLO_DERS", "INDEX", 2, "DERS_KISA_ADI", "FİZ")
        Sinif(1, "9-A", 1, 2)
        Ekle("TABLO_OGRETMEN", "INDEX", 1, "KODU", "AY")
        Ekle("TABLO_OGRETMEN", "INDEX", 2, "KODU", "BK")
        ' The first run places these 8 one-hour blocks into the class's 10 hours.
        Ders(1, 1, {1}, {1}, 1, 1, 1, 1, 1, 1, 1, 1)
        Olustur()
        Ders(2, 2, {1}, {1, 2}, 1, 1, 1, 1)   ' 12 hours for the class's 10, the new blocks tried first

        Olustur()

        Dim yerlesen = Yerlesim().Count
        ' At most 10 of the 12 blocks can fit, so the label is checked against the count actually
        ' placed.
        Assert.Equal("YERLEŞTİRİLEN BLOK SAYISI : " & yerlesen & " / 12", Forms.Form37.Label2.Text)
    End Sub

    <Fact>
    Public Sub Cakili_blok_yerinde_kalir_ve_program_yeniden_olusturulabilir()
        FreshDatabase()
        Ekle("TABLO_DERS", "INDEX", 1, "DERS_KISA_ADI", "MAT")
        Sinif(1, "9-A", 1, 4)
        Ekle("TABLO_OGRETMEN", "INDEX", 1, "KODU", "AY")
        Ders(1, 1, {1}, {1}, 2, 2)
        ' This fixed block sits at day 2 from period 1 for 2 hours.
        Ekle("TABLO_ATAMA", "INDEX", 3, "SOD_ID", 1, "HAFTA_NO", 0, "SURE", 2, "GUN_ID", 2, "SAAT_ID", 1, "YERLESTIMI", True, "CAKILDIMI", True)

        ' Building twice checks that a second build keeps the fixed block and still places the
        ' rest.
        Olustur(2)

        Assert.Equal(3, Yerlesim().Count)
        Assert.Equal({2, 1, True}, Satirlar("SELECT GUN_ID, SAAT_ID, CAKILDIMI FROM TABLO_ATAMA WHERE [INDEX] = 3")(0))
        ' One class gives one row for each of its five days.
        Assert.Equal(5L, Satirlar("SELECT COUNT(*) FROM SINIF_HAFTALIK_DERS_PROGRAMI")(0)(0))
        ' Day 2 and periods 1–2 from 0 become GUN_ID 3 and DERS_2, DERS_3.
        Assert.Equal({"MAT", "MAT"}, Satirlar("SELECT DERS_2, DERS_3 FROM SINIF_HAFTALIK_DERS_PROGRAMI WHERE GUN_ID = 3")(0))
    End Sub

End Class
