' Assigning lessons: Form11/Form12 lessons to classes, Form13 lessons to teachers, Form14/Form15
' constraints, Form35 bulk delete.

Public Class AssignTests


    ' Classes 9-A and 9-B, 30 hours a week (periods 1-6, Monday to Friday), as the class screen stores them; lessons
    ' as Form5 stores them (MATEMATİK 5 hours "221", BEDEN EĞİTİMİ 2 hours "11" and splittable); two teachers.
    Private Function Veriler() As String
        ' Veriler returns the folder that FreshDatabase gives, which the tests later pass to Sql,
        ' and writes its rows through the program's own table adapters.
        Dim dir = FreshDatabase()
        Dim sinif As New Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter
        Dim gc As New Kasif.peryodDataSetTableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter
        Dim ders As New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
        Dim ogr As New Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter
        For i = 1 To 2
            sinif.sinif_ekle(i, If(i = 1, "9-A", "9-B"), 1, 0)
            ' Each class gets periods 1 to 6 on five days and zeros for the weekend, so its week
            ' holds 5 × 6 = 30 hours, the 30 that Label5 shows before the slash.
            gc.giris_cikis_ekle(i, i, 0, 1, 6, 1, 6, 1, 6, 1, 6, 1, 6, 0, 0, 0, 0)
        Next
        ' The 5 and 2 weekly hours of these two lessons add up to the 7 that Label5 shows once
        ' both are assigned to a class.
        ders.Insert(1, "MATEMATİK", "MAT", 5, 2, 2, 1, 0, 0, 0, 0, False, False, -1, "")
        ders.Insert(2, "BEDEN EĞİTİMİ", "BED", 2, 1, 1, 0, 0, 0, 0, 0, True, False, -1, "")
        ogr.ogretmen_ekle(1, "ALİ AK", "AA", "MATEMATİK", 4, 2, 6, "", "")
        ogr.ogretmen_ekle(2, "ZEHRA ÇELİK", "ZÇ", "FİZİK", 4, 1, 6, "", "")
        AnswerDialogs()
        Return dir
    End Function

    ''' <summary>
    ''' CiftTik builds a left-button event with a click count of 2 on column 3, and only the row
    ''' changes from call to call.
    ''' </summary>
    Private Function CiftTik(satir As Integer) As DataGridViewCellMouseEventArgs
        Return New DataGridViewCellMouseEventArgs(3, satir, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
    End Function

    ''' <summary>
    ''' Satir compares each cell as a string and returns the first matching row, or -1 when none
    ''' matches; a -1 makes the caller's Rows(-1) throw, so a missing name fails the test at once.
    ''' </summary>
    Private Function Satir(grid As DataGridView, kolon As Integer, deger As String) As Integer
        For i = 0 To grid.Rows.Count - 1
            If CStr(grid.Rows(i).Cells(kolon).Value) = deger Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' SinifSec selects a class by making its name cell in column 1 the current cell of the class
    ''' grid.
    ''' </summary>
    Private Sub SinifSec(f As Kasif.Form11, ad As String)
        f.DataGridView3.CurrentCell = f.DataGridView3.Rows(Satir(f.DataGridView3, 1, ad)).Cells(1)
    End Sub

    ' A double-click on the lesson in the pool.
    Private Sub Ata(f As Kasif.Form11, ders As String)
        ' Ata finds the lesson by its name in column 3 of the pool grid.
        Raise(f, "DataGridView2_CellMouseDoubleClick", Nothing, CiftTik(Satir(f.DataGridView2, 3, ders)))
    End Sub

    <Fact>
    Public Sub Sinifa_ders_atanir_ve_kaldirilir()
        Dim dir = Veriler()
        Dim f = Forms.Form11
        f.Show()
        SinifSec(f, "9-A")
        f.TextBox1.Text = "b"                                   ' the filter loads the class it leaves current
        ' Only 9-B contains "b", so the filtered grid counts one class and 9-B becomes the
        ' selected class.
        Assert.Equal("Sınıf Sayısı: 1", f.Label8.Text)
        Assert.Equal("SEÇİLEN SINIF : 9-B", f.Label7.Text)
        Assert.Equal("30/0", f.Label5.Text)
        ' The value 2 set here is stored as MATEMATİK's OGRETMEN_SAYISI, while BEDEN EĞİTİMİ is
        ' stored with 1, as the two queries below check.
        f.NumericUpDown1.Value = 2
        Ata(f, "MATEMATİK")
        Ata(f, "BEDEN EĞİTİMİ")
        Assert.Equal("30/7", f.Label5.Text)
        ' The pool empties because both of its lessons now belong to the class.
        Assert.Equal(0, f.DataGridView2.Rows.Count)
        ' One TABLO_SOD row per lesson; a TABLO_ATAMA block per digit of "221", hour by hour for the splittable one.
        Assert.Equal("1|2|2|1|2,2,1", CStr(Sql(dir, "SELECT s.[INDEX] || '|' || OGRETMEN_SAYISI || '|' || SINIF_ID_1 || '|' || SINIF_SAYISI || '|' || (SELECT group_concat(SURE) FROM TABLO_ATAMA WHERE SOD_ID = s.[INDEX]) FROM TABLO_SOD s WHERE DERS_ID = 1")))
        ' Row 2 is BEDEN EĞİTİMİ, and it has two blocks of 1 hour each.
        Assert.Equal("1|1,1", CStr(Sql(dir, "SELECT OGRETMEN_SAYISI || '|' || (SELECT group_concat(SURE) FROM TABLO_ATAMA WHERE SOD_ID = 2) FROM TABLO_SOD WHERE [INDEX] = 2")))

        ' A double-click on the class's own grid, found by the name in column 4, takes the lesson
        ' back to the pool.
        Raise(f, "DataGridView1_CellMouseDoubleClick", Nothing, CiftTik(Satir(f.DataGridView1, 4, "MATEMATİK")))
        ' Only BEDEN EĞİTİMİ's 2 hours remain, and MATEMATİK's TABLO_SOD row and its blocks are
        ' deleted with it.
        Assert.Equal("30/2", f.Label5.Text)
        Assert.Equal("MATEMATİK", f.DataGridView2.Rows(0).Cells(3).Value)
        Assert.Equal("2", CStr(Sql(dir, "SELECT group_concat([INDEX]) FROM TABLO_SOD")))
        Assert.Equal("2", CStr(Sql(dir, "SELECT group_concat(DISTINCT SOD_ID) FROM TABLO_ATAMA")))
        ' No message was recorded during the whole run.
        Assert.Empty(Texts)
    End Sub

    <Fact>
    Public Sub Ortak_ders_eklenir_ve_dolu_ders_sunulmaz()
        Dim dir = Veriler()
        Dim f = Forms.Form11
        f.Show()
        SinifSec(f, "9-A")
        Ata(f, "MATEMATİK")
        SinifSec(f, "9-B")
        ' This handler runs when Button1 opens Form12; it checks that 9-A's lesson is listed and
        ' double-clicks row 0 to pick it.
        InDialog("Form12") = Sub(d)
                                 Dim f12 = DirectCast(d, Kasif.Form12)
                                 Assert.Equal("9-A", f12.DataGridView3.Rows(0).Cells(3).Value)
                                 Raise(f12, "DataGridView3_CellDoubleClick", Nothing, New DataGridViewCellEventArgs(2, 0))
                             End Sub
        f.Button1.PerformClick()
        Assert.Equal("9-A", f.DataGridView1.Rows(0).Cells(7).Value)
        ' The lesson now has 9-A in slot 1 and 9-B in slot 2, with a class count of 2.
        Assert.Equal("1|2|2", CStr(Sql(dir, "SELECT SINIF_ID_1 || '|' || SINIF_ID_2 || '|' || SINIF_SAYISI FROM TABLO_SOD")))

        ' Removed from 9-B, the lesson stays 9-A's with its blocks.
        Raise(f, "DataGridView1_CellMouseDoubleClick", Nothing, CiftTik(0))
        ' Slot 2 goes back to -1, the count drops to 1, and all 3 blocks (2, 2 and 1) survive.
        Assert.Equal("1|-1|1|3", CStr(Sql(dir, "SELECT SINIF_ID_1 || '|' || SINIF_ID_2 || '|' || SINIF_SAYISI || '|' || (SELECT COUNT(*) FROM TABLO_ATAMA) FROM TABLO_SOD")))

        ' A lesson that ten classes already share is not offered: the message, and no empty picker.
        Dim sod As New Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter
        ' The ten class ids given here (1 and 3 to 11) leave out 9-B's id 2, and the count is set
        ' to 10.
        sod.sinif_guncelle(1, 3, 4, 5, 6, 7, 8, 9, 10, 11, 10, 1)
        f.Button1.PerformClick()
        Assert.Single(Texts)
        Assert.StartsWith("SINIFINIZA EKLEYEBİLECEĞİNİZ HERHANGİ BİR ORTAK DERS BULUNMAMAKTADIR.", Texts(0))
    End Sub

    <Fact>
    Public Sub Sinifin_dersleri_kopyalanip_yapistirilir()
        Dim dir = Veriler()
        Dim f = Forms.Form11
        f.Show()
        SinifSec(f, "9-B")
        f.Button2.PerformClick()
        f.Button3.PerformClick()
        ' Copying from an empty class and pasting with nothing copied each record one message, in
        ' this order.
        Assert.Equal({"Tabloda Kopyalanacak Bir Ders Bulunamadi.", "Kopyalanmis Herhangi Bir Ders Bulunamadi."}, Texts)
        SinifSec(f, "9-A")
        Ata(f, "MATEMATİK")
        Ata(f, "BEDEN EĞİTİMİ")
        f.Button2.PerformClick()
        SinifSec(f, "9-B")
        f.Button3.PerformClick()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        ' 9-B now holds the same 5 + 2 = 7 hours as 9-A.
        Assert.Equal("30/7", f.Label5.Text)
        Assert.Equal("1,2", CStr(Sql(dir, "SELECT group_concat(DERS_ID) FROM (SELECT DERS_ID FROM TABLO_SOD WHERE SINIF_ID_1 = 2 ORDER BY DERS_ID)")))
        ' Each class has 3 blocks of MATEMATİK and 2 of BEDEN EĞİTİMİ, so the two classes give 2 ×
        ' 5 = 10 blocks.
        Assert.Equal(10L, Sql(dir, "SELECT COUNT(*) FROM TABLO_ATAMA"))
    End Sub

    <Fact>
    Public Sub Ogretmene_ders_atanir_ve_kaldirilir()
        Dim dir = Veriler()
        Forms.Form11.Show()
        SinifSec(Forms.Form11, "9-A")
        Forms.Form11.NumericUpDown1.Value = 2
        ' MATEMATİK is given to 9-A with room for two teachers before Form13 opens.
        Ata(Forms.Form11, "MATEMATİK")
        Dim f = Forms.Form13
        f.Show()
        Assert.Equal("SEÇİLEN ÖĞRETMEN : ALİ AK", f.Label7.Text)
        Raise(f, "DataGridView2_CellMouseDoubleClick", Nothing, CiftTik(0))
        ' 5 is MATEMATİK's weekly hours, now counted for ALİ AK.
        Assert.Equal("TANIMLANAN HDS = 5", f.Label5.Text)
        f.TextBox2.Text = "zeh"
        Assert.Equal("SEÇİLEN ÖĞRETMEN : ZEHRA ÇELİK", f.Label7.Text)
        Assert.Equal("ALİ AK", f.DataGridView2.Rows(0).Cells(9).Value)   ' the lesson still wants a second teacher
        Raise(f, "DataGridView2_CellMouseDoubleClick", Nothing, CiftTik(0))
        ' The two teachers fill slots 1 and 2 of the lesson's row.
        Assert.Equal("1|2", CStr(Sql(dir, "SELECT OGRETMEN_ID_1 || '|' || OGRETMEN_ID_2 FROM TABLO_SOD")))

        ' Taking the lesson from a teacher also lifts its placed blocks.
        Sql(dir, "UPDATE TABLO_ATAMA SET YERLESTIMI = 1, CAKILDIMI = 1")
        ' ZEHRA ÇELİK is still selected, so only slot 2 is cleared and ALİ AK keeps slot 1.
        Raise(f, "DataGridView1_CellMouseDoubleClick", Nothing, CiftTik(0))
        Assert.Equal("1|-1", CStr(Sql(dir, "SELECT OGRETMEN_ID_1 || '|' || OGRETMEN_ID_2 FROM TABLO_SOD")))
        ' The flags that the Sql line set on every block are all cleared.
        Assert.Equal(0L, Sql(dir, "SELECT COUNT(*) FROM TABLO_ATAMA WHERE YERLESTIMI OR CAKILDIMI"))
        f.TextBox1.Text = "mat"
        Assert.Equal("TOPLAM HDS = 5", f.Label4.Text)
        Assert.Empty(Texts)
    End Sub

    <Fact>
    Public Sub Havuza_ilk_eklenen_ders_ogretmene_verilir()
        Dim dir = Veriler()
        Call New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter().Insert(3, "TÜRKÇE", "TÜR", 4, 2, 2, 0, 0, 0, 0, 0, False, False, -1, "")
        Forms.Form11.Show()
        ' Both classes get all three lessons, which makes two MATEMATİK rows in TABLO_SOD.
        For Each sinif In {"9-A", "9-B"}
            SinifSec(Forms.Form11, sinif)
            Ata(Forms.Form11, "MATEMATİK")
            Ata(Forms.Form11, "BEDEN EĞİTİMİ")
            Ata(Forms.Form11, "TÜRKÇE")
        Next
        Forms.Form13 = Nothing   ' a dialog closed by an earlier test stays hidden, not disposed
        Dim f = Forms.Form13
        f.Show()
        Raise(f, "DataGridView2_CellMouseDoubleClick", Nothing, CiftTik(Satir(f.DataGridView2, 7, "MATEMATİK")))
        Assert.Equal(5, f.DataGridView4.Rows.Count)
        ' Only one of the two MATEMATİK rows gets teacher 1.
        Assert.Equal(1L, Sql(dir, "SELECT COUNT(*) FROM TABLO_SOD WHERE OGRETMEN_ID_1 = 1"))
    End Sub

    <Fact>
    Public Sub Kapatilip_acilan_ekran_bastan_yuklenir()
        Veriler()
        Dim yazi As String = Nothing
        InDialog("Form11") = Sub(d)
                                 SinifSec(DirectCast(d, Kasif.Form11), "9-B")
                                 d.Close()
                             End Sub
        ' The first opening selects 9-B and closes; the second opening must show no class, which
        ' is the first part of the expected text.
        Forms.Form11.ShowDialog()
        InDialog("Form11") = Sub(d)
                                 yazi = DirectCast(d, Kasif.Form11).Label7.Text
                                 d.Close()
                             End Sub
        Forms.Form11.ShowDialog()
        ' Button3 ends this opening, so the next one starts again with ALİ AK selected.
        InDialog("Form13") = Sub(d) DirectCast(d, Kasif.Form13).Button3.PerformClick()
        Forms.Form13.ShowDialog()
        InDialog("Form13") = Sub(d)
                                 yazi &= DirectCast(d, Kasif.Form13).Label7.Text
                                 d.Close()
                             End Sub
        Forms.Form13.ShowDialog()
        Assert.Equal("SEÇİLEN SINIF: SEÇİLEN ÖĞRETMEN : ALİ AK", yazi)
        Assert.Empty(Texts)
    End Sub

    <Fact>
    Public Sub Kisitlamalar_eklenir_ve_silinir()
        Dim dir = Veriler()
        Dim f = Forms.Form14
        f.Show()
        f.NumericUpDown1.Value = 5
        f.Button1.PerformClick()
        ' Button1 writes the NumericUpDown value as the maximum hours of both teachers.
        Assert.Equal("5,5", CStr(Sql(dir, "SELECT group_concat(MAX_SAAT_ADEDI) FROM TABLO_OGRETMEN")))
        ' Opened from Button3, Form15 saves a constraint after ComboBox2 is set to index 1; opened
        ' from Button5, it saves with its defaults.
        InDialog("Form15") = Sub(d)
                                 Dim f15 = DirectCast(d, Kasif.Form15)
                                 f15.ComboBox2.SelectedIndex = 1
                                 f15.Button1.PerformClick()
                             End Sub
        f.Button3.PerformClick()
        InDialog("Form15") = Sub(d) DirectCast(d, Kasif.Form15).Button1.PerformClick()
        f.Button5.PerformClick()
        Assert.Equal("BEDEN EĞİTİMİ", f.DataGridView3.Rows(0).Cells(2).Value)
        Assert.Equal("MATEMATİK", f.DataGridView1.Rows(0).Cells(2).Value)
        ' Row 1 joins lessons 1 and 2 with type 3, shown in DataGridView3; row 2 has lesson 1 on
        ' both sides with type 1, shown in DataGridView1.
        Assert.Equal("1|1|2|3,2|1|1|1", CStr(Sql(dir, "SELECT group_concat([INDEX] || '|' || DERS_ID_1 || '|' || DERS_ID_2 || '|' || KISITLAMA_TIPI) FROM TABLO_DERS_VS_DERS_KISITLAMA")))

        ' The queued Yes answers the delete confirmation that Button2 asks.
        Answers.Enqueue(DialogResult.Yes)
        f.Button2.PerformClick()
        Assert.Equal(0, f.DataGridView3.Rows.Count)
        ' Button2 deletes the row selected in DataGridView3, so only constraint 2 is left.
        Assert.Equal("2", CStr(Sql(dir, "SELECT group_concat([INDEX]) FROM TABLO_DERS_VS_DERS_KISITLAMA")))
        Assert.Equal({"Öğretmenlerinizin Maksimum Ders Saatleri, Toplu Olarak Güncellenmiştir.", "SEÇİLİ OLAN KISITLAMANIZ SİLİNECEKTİR. SİLME İŞLEMİNİ ONAYLIYOR MUSUNUZ?", "KISITLAMANIZ BAŞARIYLA SİLİNMİŞTİR"}, Texts)
    End Sub

    <Fact>
    Public Sub Isaretlenen_kayitlar_silinir()
        Dim dir = Veriler()
        ' One TABLO_SOD row, one block and one constraint are enough to show the delete reaching
        ' these tables.
        Sql(dir, "INSERT INTO TABLO_SOD ([INDEX], DERS_ID, SINIF_ID_1) VALUES (1, 1, 1)")
        Sql(dir, "INSERT INTO TABLO_ATAMA ([INDEX], SOD_ID, SURE) VALUES (1, 1, 2)")
        Sql(dir, "INSERT INTO TABLO_DERS_VS_DERS_KISITLAMA VALUES (1, 1, 2, 3)")
        Dim f = Forms.Form35
        f.Show()
        ' The messages below show that these two boxes select classes and the
        ' lesson-against-lesson constraints.
        f.CheckBox2.Checked = True
        f.CheckBox5.Checked = True
        ' With No, Button2 deletes nothing, as the unchanged constraint count shows.
        AnswerDialogs(DialogResult.No)
        f.Button2.PerformClick()
        Assert.Equal(1L, Sql(dir, "SELECT COUNT(*) FROM TABLO_DERS_VS_DERS_KISITLAMA"))
        AnswerDialogs(DialogResult.Yes)
        f.Button2.PerformClick()
        Assert.Equal({"Seçtiğiniz Kayıtlar Veritabanınızdan Kalıcı Olarak Silinecektir. Devam Edip Silme İşlemini Onaylıyor Musunuz?", "Sınıflarınız Başarıyla Silindi", "Arka Arkaya veya Aynı Güne Gelmesi İstenmeyen Ders Bilgileriniz Başarıyla Silindi"}, Texts)
        ' Deleting the classes also empties their hours, TABLO_SOD and TABLO_ATAMA, while the 2
        ' lessons and 2 teachers stay.
        Assert.Equal("0|0|0|0|0|2|2", CStr(Sql(dir, "SELECT (SELECT COUNT(*) FROM TABLO_SINIF) || '|' || (SELECT COUNT(*) FROM TABLO_SINIF_GIRIS_CIKIS) || '|' || (SELECT COUNT(*) FROM TABLO_SOD) || '|' || (SELECT COUNT(*) FROM TABLO_ATAMA) || '|' || (SELECT COUNT(*) FROM TABLO_DERS_VS_DERS_KISITLAMA) || '|' || (SELECT COUNT(*) FROM TABLO_DERS) || '|' || (SELECT COUNT(*) FROM TABLO_OGRETMEN)")))
    End Sub
End Class
