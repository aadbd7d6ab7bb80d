' Reports: Form16 the reports menu, Form18 lessons each teacher gives, Form19 lessons each class takes.
Imports System.IO

Public Class ReportsTests

    ' Teachers, lessons and classes as their screens store them; each lesson goes to a class as Form11 writes it
    ' (DAO, one TABLO_SOD row, -1 in the empty slots) and gets its teacher as Form13 does (ogretmen_atama_guncelle).
    Private Sub Okul(dir As String, ParamArray atamalar As Integer()())
        ' ALİ AK, teacher 2, is the one Form18 lists first and prints with the title Müdür. AYŞE
        ' YILMAZ, teacher 1, gets both COĞRAFYA lessons in the report tests.
        Dim ogr As New Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter
        ogr.ogretmen_ekle(1, "AYŞE YILMAZ", "AY", "MATEMATİK", 1, 2, 6, "", "")
        ogr.ogretmen_ekle(2, "ALİ AK", "AA", "TÜRKÇE", 4, 2, 6, "", "")
        Dim ders As New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
        ' The fourth argument is the weekly hours that the reports print: 5 for COĞRAFYA and 4 for
        ' TÜRKÇE.
        ders.Insert(1, "COĞRAFYA", "COĞ", 5, 2, 2, 1, 0, 0, 0, 0, False, False, 0, "")
        ders.Insert(2, "TÜRKÇE", "TRK", 4, 2, 2, 0, 0, 0, 0, 0, False, False, 0, "")
        Dim sinif As New Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter
        sinif.sinif_ekle(1, "10-A", 1, 1)
        sinif.sinif_ekle(2, "9-A", 1, 1)
        ' TABLO_SOD rows are written through a DAO recordset on the .mdb file itself, while the
        ' teacher slot is filled afterwards through the table adapter.
        Dim db = New DAO.DBEngine().OpenDatabase(dir & "\data\peryod.mdb", False, False, "MS Access;PWD=YOUR_DB_PASSWORD")
        Dim sod As New Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter
        For i = 0 To atamalar.Length - 1   ' {ders, sınıf, öğretmen}
            Dim rs = db.OpenRecordset("TABLO_SOD")
            rs.AddNew()
            For Each alan In {"OGRETMEN_SAYISI", "SINIF_ID", "OGRETMEN_ID", "HAFTA_NO", "SINIF_SAYISI"}
                ' Fields ending in SAYISI get 1 (one teacher, one class), and SINIF_ID,
                ' OGRETMEN_ID and HAFTA_NO get 0.
                rs.Fields(alan).Value = If(alan.EndsWith("SAYISI"), 1, 0)
            Next
            For n = 1 To 10
                ' Every one of the ten teacher and class slots starts at -1, so after the next
                ' steps only slot 1 holds a class and a teacher.
                rs.Fields("OGRETMEN_ID_" & n).Value = -1
                rs.Fields("SINIF_ID_" & n).Value = -1
            Next
            ' INDEX is i + 1 so that the last argument of ogretmen_atama_guncelle below finds this
            ' same row.
            rs.Fields("INDEX").Value = i + 1
            rs.Fields("DERS_ID").Value = atamalar(i)(0)
            rs.Fields("SINIF_ID_1").Value = atamalar(i)(1)
            rs.Update(1, False)
            ' The teacher goes into the first slot and the other nine stay -1.
            sod.ogretmen_atama_guncelle(atamalar(i)(2), -1, -1, -1, -1, -1, -1, -1, -1, -1, i + 1)
        Next
        db.Close()
    End Sub

    ' Lets the preview render its pages (it does so when it is painted) and gives its page count.
    Private Function Onizleme(p As PrintPreviewControl) As Integer
        ' Pumps messages for about 400 ms so the preview gets painted and lays out its pages
        ' before Rows is read.
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
        Return p.Rows
    End Function

    Private Sub Tikla(f As Form, ad As String)
        ' Calls the handler named ad & "_Click" with the form itself as sender, as a click on that
        ' label would.
        Raise(f, ad & "_Click", f, EventArgs.Empty)
    End Sub

    Private Function Kitap(dir As String) As String
        ' Kitap1.txt in the database folder is the text that the Label1 export writes, and the
        ' tests read it back from there.
        Return File.ReadAllText(Path.Combine(dir, "Kitap1.txt"))
    End Function

    <Fact>
    Public Sub Raporlar_menusu_acilir_ve_lisans_sorulmadan_rapor_acilmaz()
        FreshDatabase()
        AnswerDialogs()
        Dim gorulen As String = Nothing
        InDialog("Form16") = Sub(f)
                                 Dim f16 = DirectCast(f, Kasif.Form16)
                                 ' Records Panel5.Left three times: off to the side at 1350, moved
                                 ' to 48 by Button10 with the licence text in Label67, and back to
                                 ' 1350 after Button18.
                                 gorulen = f16.TABLO_OGRETMENDataGridView.Rows.Count & "|" & f16.Panel5.Left
                                 f16.Button10.PerformClick()   ' the licence stand-in refuses: its panel tells why
                                 gorulen &= "|" & f16.Panel5.Left & "|" & f16.Label67.Text.StartsWith("Raporlama Bölümünü Kullanabilmek")
                                 f16.Button18.PerformClick()
                                 gorulen &= "|" & f16.Panel5.Left
                                 f.Close()
                             End Sub
        ' Label10 on Form1 opens the reports menu, Form16, where the InDialog handler above runs.
        Tikla(Forms.Form1, "Label10")
        Assert.Equal("0|1350|48|True|1350", gorulen)
        Assert.Empty(Texts)   ' Form18 did not open
    End Sub

    <Fact>
    Public Sub Kaydedilen_logo_raporlar_menusu_acilinca_gorunur()
        Dim dir = FreshDatabase()
        ' An 8 by 6 image saved as logo.jpg, so a width of 8 in the menu shows that this file was
        ' loaded.
        Using b As New Drawing.Bitmap(8, 6)
            b.Save(Path.Combine(dir, "logo.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        AnswerDialogs()
        Dim boyut As String = Nothing
        InDialog("Form16") = Sub(f)
                                 Dim resim = DirectCast(f, Kasif.Form16).PictureBox1
                                 Dim son = Now.AddSeconds(10)
                                 ' A PictureBox shows its InitialImage while an asynchronous load
                                 ' runs, so the loop waits up to 10 seconds for the real image.
                                 While (resim.Image Is Nothing OrElse resim.Image Is resim.InitialImage) AndAlso Now < son
                                     Application.DoEvents()
                                 End While
                                 ' With no image, boyut stays Nothing and the assertion fails
                                 ' instead of the handler throwing.
                                 boyut = resim.Image?.Width.ToString()
                                 f.Close()
                             End Sub
        Tikla(Forms.Form1, "Label10")
        Assert.Equal("8", boyut)
    End Sub

    <Fact>
    Public Sub Ogretmenlerin_verdigi_dersler_onizlenir_yazdirilir_ve_excele_aktarilir()
        Dim dir = FreshDatabase()
        ' Each triple is {lesson, class, teacher}: AYŞE teaches COĞRAFYA to 10-A and to 9-A, and
        ' ALİ teaches TÜRKÇE to 10-A.
        Okul(dir, {1, 1, 1}, {2, 1, 2}, {1, 2, 1})
        AnswerDialogs()
        Dim f18 = Forms.Form18
        f18.Show()
        ' Two teachers with lessons give two pages.
        Assert.Equal(2, Onizleme(f18.PrintPreviewControl1))
        Assert.Equal("ALİ AK", f18.TABLO_OGRETMENDataGridView.Rows(0).Cells(1).Value)
        Tikla(f18, "Label11")                                  ' print to the default printer
        ' SiraTut ends at 2 after both teacher pages have been printed.
        Assert.Equal(2, f18.SiraTut)
        Tikla(f18, "Label1")
        ' The first ten exported lines, with trailing tabs trimmed, are ALİ AK's block (one 4-hour
        ' lesson, total 4), and the tenth is the heading of the next teacher.
        Assert.Equal({"ÖĞRETMENLERİN VERDİĞİ DERSLER", "", "ADI SOYADI" & vbTab & vbTab & "BRANŞI" & vbTab & vbTab & "ÜNVANI" & vbTab & vbTab & "KODU",
                      "ALİ AK" & vbTab & vbTab & "TÜRKÇE" & vbTab & vbTab & "Müdür" & vbTab & vbTab & "AA", "", "DERS" & vbTab & "SINIF" & vbTab & "SAAT", "",
                      "Türkçe" & vbTab & "10-A" & vbTab & "4", "Toplam Ders Saati : 4", "ÖĞRETMENLERİN VERDİĞİ DERSLER"},
                     Kitap(dir).Split({vbCrLf, vbLf}, StringSplitOptions.None).Take(10).Select(Function(s) s.TrimEnd(vbTab(0))))
        ' AYŞE's block ends with the 9-A lesson, and its total is 5 + 5 = 10.
        Assert.Contains("Coğrafya" & vbTab & "9-A" & vbTab & "5" & vbLf & "Toplam Ders Saati : 10", Kitap(dir).Replace(vbCr, ""))
    End Sub

    <Fact>
    Public Sub Siniflarin_aldigi_dersler_onizlenir_yazdirilir_ve_excele_aktarilir()
        Dim dir = FreshDatabase()
        Okul(dir, {1, 1, 1}, {2, 1, 2}, {1, 2, 1})
        AnswerDialogs()
        Dim f19 = Forms.Form19
        f19.Show()
        Assert.Equal(2, Onizleme(f19.PrintPreviewControl1))
        Assert.Equal("9-A", f19.DataGridView2.Rows(0).Cells(1).Value)   ' 9-A before 10-A
        Tikla(f19, "Label11")
        Assert.Equal(2, f19.SiraTut)
        Tikla(f19, "Label1")
        ' Line endings are unified and trailing tabs dropped before the lines are compared.
        Dim satirlar = Kitap(dir).Replace(vbCr, "").Split(vbLf(0)).Select(Function(s) s.TrimEnd(vbTab(0))).ToArray()
        Assert.Equal({"SINIFLARIN ALDIĞI DERSLER", "", "SINIF ADI : 9-A", "", "DERSLER" & vbTab & "SAAT" & vbTab & "ÖĞRETMEN", "",
                      "Coğrafya" & vbTab & "5" & vbTab & "AYŞE YILMAZ", "Toplam Ders Saati : 5", "SINIFLARIN ALDIĞI DERSLER"}, satirlar.Take(9))
        ' 10-A's block totals COĞRAFYA 5 + TÜRKÇE 4 = 9.
        Assert.Contains("Türkçe" & vbTab & "4" & vbTab & "ALİ AK" & vbLf & "Toplam Ders Saati : 9", String.Join(vbLf, satirlar))
    End Sub

    <Fact>
    Public Sub Tek_sayfalik_rapor_onizlenir_ve_yazdirilir()
        Dim dir = FreshDatabase()
        ' Only 9-A (class 2) gets a lesson, and deleting class 1 (10-A) then leaves a single
        ' class.
        Okul(dir, {1, 2, 1})
        Call New Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter().sinif_sil(1)
        AnswerDialogs()
        Dim f19 = Forms.Form19
        f19.Show()
        Assert.Equal(1, Onizleme(f19.PrintPreviewControl1))    ' one class: one page
        Tikla(f19, "Label11")                                  ' a second pass starts again from the first class
        Assert.Equal(1, f19.SiraTut)
    End Sub
End Class
