' Weekly timetables: Form20's letters to the teachers (print previews Form21/22/23 and their Excel twins),
' Form24's class timetables (Form25/36 and Excel), the master sheets Form26/27; all opened as Form16's buttons open
' them behind the licence gate.
Imports System.IO

Public Class TimetableTests

    ' A built timetable: Form37Tests' first test makes 2 classes (9-A, 9-B), 2 teachers (AYŞE YILMAZ 12 hours,
    ' BURAK KAYA 8) and 3 lessons, builds it with Form37 and opens Form20.
    Private Function Program() As String
        Call New Form37Tests().Butun_bloklar_cakismasiz_yerlesir_ve_haftalik_programlar_yazilir()
        AnswerDialogs()
        Return Environment.CurrentDirectory
    End Function

    ' Opens the output, lets its preview render all pages, prints it to the default printer (Yazdir) and gives
    ' "pages in the preview|rows printed".
    Private Function Cikti(ac As Action, form As String) As String
        Dim sonuc As String = Nothing
        InDialog(form) = Sub(f)
                             Dim o = DirectCast(f, Kasif.HaftalikOnizleme)
                             For i = 1 To 20
                                 Application.DoEvents()
                                 Threading.Thread.Sleep(20)
                             Next
                             sonuc = o.PrintPreviewControl1.Rows & "|"
                             ClickOn(o.Label11)
                             sonuc &= o.SiraTut
                             f.Close()
                         End Sub
        ac()
        Return sonuc
    End Function

    ' Form20.Cesitler / Form24.Cesitler, which the detailed outputs fill per page: "key:hours", sorted.
    Private Function Detay(c As DataGridView) As String()
        Return c.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value & ":" & Enumerable.Range(1, c.ColumnCount - 1).Sum(Function(g) Val(r.Cells(g).Value)))).OrderBy(Function(s) s).ToArray()
    End Function

    Private Function Kitap(dir As String, n As Integer) As String
        Return File.ReadAllText(Path.Combine(dir, "Kitap" & n & ".txt"))
    End Function

    <Fact>
    Public Sub Ogretmenlere_program_yazisi_onizlenir_yazdirilir_ve_excele_aktarilir()
        Dim dir = Program()
        Dim f20 = Forms.Form20
        Assert.Equal(Drawing.Color.FromArgb(28, 113, 170), f20.DataGridView3.Rows(0).Cells(0).Style.BackColor)   ' ticked rows are coloured
        Assert.Equal("1|2", Cikti(AddressOf f20.Button5.PerformClick, "Form21"))   ' two letters on a page
        Assert.Equal("2|2", Cikti(AddressOf f20.Button6.PerformClick, "Form22"))   ' two copies, a page each
        Assert.Equal("2|2", Cikti(AddressOf f20.Button4.PerformClick, "Form23"))
        ' The detail table of the last page (BURAK KAYA): the shared TÜR block and FİZ in each class.
        Assert.Equal({"FİZ|9-A:3", "FİZ|9-B:3", "TÜR|9-A, 9-B:2"}, Detay(f20.Cesitler))
        f20.Button1.PerformClick()
        f20.Button2.PerformClick()
        f20.Button3.PerformClick()
        Assert.Contains("Sayın AYŞE YILMAZ", Kitap(dir, 1))
        Assert.Contains("Ogretmenin Verdiği Haftalık Ders Saati Sayısı : 8", Kitap(dir, 1))
        Assert.Equal(4, Kitap(dir, 2).Split({"Sayın "}, StringSplitOptions.None).Length - 1)
        Assert.Equal({"12", "8"}, Kitap(dir, 3).Split(vbLf(0)).Where(Function(s) s.StartsWith("TOPLAM")).Select(Function(s) s.Split(vbTab(0)).Last().Trim()))
    End Sub

    <Fact>
    Public Sub Ogretmen_secilmezse_yazi_acilmaz()
        Program()
        ClickOn(Forms.Form20.Label12)   ' Tum Secimi KALDIR
        Forms.Form20.Button5.PerformClick()
        Assert.Equal({"Hiçbir Öğretmen Seçmemişsiniz."}, Texts)   ' and Form21 did not open
    End Sub

    <Fact>
    Public Sub Sinif_programi_tablolu_ve_tablosuz_onizlenir_yazdirilir_ve_excele_aktarilir()
        Dim dir = Program()
        Dim f24 = Forms.Form24
        f24.Show()
        Assert.Equal("2|2", Cikti(AddressOf f24.Button1.PerformClick, "Form25"))
        ' The lesson table of 9-B: teacher codes | lesson : hours.
        Assert.Equal({"AY        BK|TÜR:2", "AY|MAT:5", "BK|FİZ:3"}, Detay(f24.Cesitler))
        f24.CheckBox1.Checked = False
        Assert.Equal("2|2", Cikti(AddressOf f24.Button1.PerformClick, "Form36"))
        f24.Button3.PerformClick()
        f24.CheckBox1.Checked = True
        f24.Button3.PerformClick()
        Assert.Contains("Sınıf : 9-B" & vbTab & vbTab & vbTab & "Toplam Ders Saati : 10", Kitap(dir, 1))
        Assert.DoesNotContain("DERSİN ÖĞRETMENİ", Kitap(dir, 1))
        Assert.Contains("AYŞE YILMAZ - BURAK KAYA", Kitap(dir, 2))
    End Sub

    <Fact>
    Public Sub Carsaf_listeler_her_ogretmeni_ve_sinifi_bir_satirda_sayfalara_bolerek_gosterir()
        Program()
        Dim ogr As New Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter
        For i = 3 To 32   ' teachers with no lesson still get their row
            ogr.ogretmen_ekle(i, "ÖĞRETMEN " & i, "Ö" & i, "", 1, 2, 6, "", "")
        Next
        Assert.Equal("2|32", Cikti(Sub() Forms.Form26.ShowDialog(), "Form26"))
        Assert.Equal("1|2", Cikti(Sub() Forms.Form27.ShowDialog(), "Form27"))
    End Sub

End Class
