''' <summary>
''' Builds the timetable. Every TABLO_ATAMA block (SURE periods in a row on one day) of every TABLO_SOD row is
''' given a day and a first period, with no class or teacher in two places at once, within the lesson's open
''' hours (DERS_SAAT_TABLOSU), the classes' and teachers' closed hours, each class's first and last period of
''' the day (TABLO_SINIF_GIRIS_CIKIS, HAFTA_NO 0), each teacher's daily maximum (MAX_SAAT_ADEDI) and the lesson
''' pairs of TABLO_DERS_VS_DERS_KISITLAMA (1 not on the same day, 3 not back to back, for a class). A pinned
''' block (CAKILDIMI) keeps its place. The result goes to TABLO_ATAMA (GUN_ID the TABLO_GUN row, 0 = Pazartesi; SAAT_ID
''' the period, 0 = first; -1 when not placed) and to the two weekly tables the reports read.
''' </summary>
Public Class Form37

    ''' <summary>
    ''' One TABLO_ATAMA row with the lesson, classes and teachers of its TABLO_SOD row; Gun and Saat as in TABLO_ATAMA.
    ''' </summary>
    Private Class Blok
        Public Index, SodId, DersId, Sure As Integer
        Public Siniflar As New List(Of Integer)
        Public Ogretmenler As New List(Of Integer)
        Public Cakili As Boolean
        Public Gun As Integer = -1
        Public Saat As Integer = -1
    End Class

    ' The outputs print Pazartesi to Cuma (Form20, Form24), and Form1 closes the weekend for every class at
    ' start-up, so lessons go on these five days, in at most 16 periods.
    Const GUN_SAYISI As Integer = 5
    Const SAAT_SAYISI As Integer = 16
    ' Beyond this many placements the search stops and keeps the best placement it found.
    Const DENEME_SINIRI As Integer = 50000

    Dim sira As New List(Of Blok)
    Dim sinif_dolu As New Dictionary(Of Integer, Blok(,))
    Dim ogretmen_dolu As New Dictionary(Of Integer, Blok(,))
    Dim ders_saatleri, ders_kisa_adlari, sinif_kapali, sinif_adlari, ogretmen_kodlari As New Dictionary(Of Integer, String)
    Dim ogretmen_kapali As New Dictionary(Of Integer, List(Of String))
    Dim ogretmen_max As New Dictionary(Of Integer, Integer)
    Dim giris_cikis As New Dictionary(Of Integer, Integer())
    Dim ayni_gun, arka_arkaya As New HashSet(Of String)
    Dim deneme, en_iyi_eksik As Integer
    Dim en_iyi As New Dictionary(Of Blok, Integer())

    Private Sub Form37_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()
        Label2.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor
        Dim bloklar As List(Of Blok) = veriler_oku()
        If bloklar.Count = 0 Then
            Me.Cursor = Cursors.Default
            MsgBox("PROGRAMA YERLEŞTİRİLECEK HİÇBİR DERS BULUNAMADI. LÜTFEN ÖNCELİKLE SINIFLARA DERS, DERSLERE ÖĞRETMEN ATAYINIZ.", vbOKOnly, "UYARI")
            Return
        End If
        ' Pinned blocks take their places first; the others are tried longest first, then those with the most
        ' classes and teachers.
        sira.Clear()
        For Each b As Blok In bloklar
            If b.Cakili AndAlso b.Gun >= 0 AndAlso b.Gun < GUN_SAYISI AndAlso b.Saat >= 0 AndAlso b.Saat + b.Sure <= SAAT_SAYISI Then
                yerlestir(b, b.Gun, b.Saat)
            Else
                b.Gun = -1 : b.Saat = -1   ' searched from unplaced, so that a block left out stays -1
                sira.Add(b)
            End If
        Next
        sira = sira.OrderByDescending(Function(b) b.Sure).ThenByDescending(Function(b) b.Siniflar.Count + b.Ogretmenler.Count).ThenBy(Function(b) b.Index).ToList()
        deneme = 0
        en_iyi_eksik = sira.Count + 1
        en_iyi.Clear()
        ara(0, 0)
        For Each b As Blok In sira
            If en_iyi(b)(0) >= 0 Then yerlestir(b, en_iyi(b)(0), en_iyi(b)(1))
        Next
        sonuclari_yaz(bloklar)
        DataGridView1.Rows.Clear()
        For Each b As Blok In sira
            If b.Gun < 0 Then
                DataGridView1.Rows.Add(ders_kisa_adi(b.DersId), siniflar_metni(b), String.Join(", ", b.Ogretmenler.Select(Function(t) ogretmen_kodu(t))), b.Sure)
            End If
        Next
        Label2.Text = "YERLEŞTİRİLEN BLOK SAYISI : " & (bloklar.Count - DataGridView1.Rows.Count) & " / " & bloklar.Count
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reads lessons, classes, teachers, rules and the blocks, and returns the blocks with empty timetables for
    ''' every class and teacher they use.
    ''' </summary>
    Private Function veriler_oku() As List(Of Blok)
        TABLO_DERSTableAdapter.Fill(PeryodDataSet.TABLO_DERS)
        TABLO_SINIFTableAdapter.Fill(PeryodDataSet.TABLO_SINIF)
        TABLO_SINIF_GIRIS_CIKISTableAdapter.Fill(PeryodDataSet.TABLO_SINIF_GIRIS_CIKIS)
        TABLO_OGRETMENTableAdapter.Fill(PeryodDataSet.TABLO_OGRETMEN)
        TABLO_DERS_VS_DERS_KISITLAMATableAdapter.Fill(PeryodDataSet.TABLO_DERS_VS_DERS_KISITLAMA)
        TABLO_SODTableAdapter.Fill(PeryodDataSet.TABLO_SOD)
        TABLO_ATAMATableAdapter.Fill(PeryodDataSet.TABLO_ATAMA)
        For Each s As Dictionary(Of Integer, String) In {ders_saatleri, ders_kisa_adlari, sinif_kapali, sinif_adlari, ogretmen_kodlari}
            s.Clear()
        Next
        ogretmen_kapali.Clear() : ogretmen_max.Clear() : giris_cikis.Clear() : ayni_gun.Clear() : arka_arkaya.Clear()
        sinif_dolu.Clear() : ogretmen_dolu.Clear()

        For Each r As DataRow In PeryodDataSet.TABLO_DERS.Rows
            ders_saatleri(sayi(r("INDEX"))) = metin(r("DERS_SAAT_TABLOSU"))
            ders_kisa_adlari(sayi(r("INDEX"))) = Trim(metin(r("DERS_KISA_ADI")))
        Next
        For Each r As DataRow In PeryodDataSet.TABLO_SINIF.Rows
            sinif_adlari(sayi(r("INDEX"))) = Trim(metin(r("SINIF_ADI")))
            sinif_kapali(sayi(r("INDEX"))) = metin(r("KAPALI_SAAT_TABLOSU"))
        Next
        Dim gunler() As String = {"PAZARTESI", "SALI", "CARSAMBA", "PERSEMBE", "CUMA"}
        For Each r As DataRow In PeryodDataSet.TABLO_SINIF_GIRIS_CIKIS.Rows
            If sayi(r("HAFTA_NO")) = 0 AndAlso Not giris_cikis.ContainsKey(sayi(r("SINIF_ID"))) Then
                Dim gc(2 * GUN_SAYISI - 1) As Integer
                For g As Integer = 0 To GUN_SAYISI - 1
                    gc(2 * g) = sayi(r(gunler(g) & "_GIRIS"))
                    gc(2 * g + 1) = sayi(r(gunler(g) & "_CIKIS"))
                Next
                giris_cikis(sayi(r("SINIF_ID"))) = gc
            End If
        Next
        For Each r As DataRow In PeryodDataSet.TABLO_OGRETMEN.Rows
            Dim id As Integer = sayi(r("INDEX"))
            ogretmen_kodlari(id) = Trim(metin(r("KODU")))
            ogretmen_max(id) = sayi(r("MAX_SAAT_ADEDI"))
            ogretmen_kapali(id) = New List(Of String)
            For k As Integer = 1 To 6
                ogretmen_kapali(id).Add(metin(r("KAPALI_SAAT_TABLOSU_" & k)))
            Next
        Next
        For Each r As DataRow In PeryodDataSet.TABLO_DERS_VS_DERS_KISITLAMA.Rows
            Dim kural As HashSet(Of String) = Nothing
            If sayi(r("KISITLAMA_TIPI")) = 1 Then kural = ayni_gun
            If sayi(r("KISITLAMA_TIPI")) = 3 Then kural = arka_arkaya
            If kural IsNot Nothing Then
                kural.Add(sayi(r("DERS_ID_1")) & "-" & sayi(r("DERS_ID_2")))
                kural.Add(sayi(r("DERS_ID_2")) & "-" & sayi(r("DERS_ID_1")))
            End If
        Next

        Dim sodlar As New Dictionary(Of Integer, DataRow)
        For Each r As DataRow In PeryodDataSet.TABLO_SOD.Rows
            sodlar(sayi(r("INDEX"))) = r
        Next
        Dim bloklar As New List(Of Blok)
        For Each r As DataRow In PeryodDataSet.TABLO_ATAMA.Rows
            If Not sodlar.ContainsKey(sayi(r("SOD_ID"))) OrElse sayi(r("SURE")) <= 0 Then Continue For
            Dim sod As DataRow = sodlar(sayi(r("SOD_ID")))
            Dim b As New Blok With {.Index = sayi(r("INDEX")), .SodId = sayi(r("SOD_ID")), .DersId = sayi(sod("DERS_ID")), .Sure = sayi(r("SURE"))}
            b.Cakili = Not IsDBNull(r("CAKILDIMI")) AndAlso r("CAKILDIMI") = True
            b.Gun = sayi(r("GUN_ID"))
            b.Saat = sayi(r("SAAT_ID"))
            ' -1 marks an empty slot.
            For k As Integer = 1 To 10
                Dim c As Integer = sayi(sod("SINIF_ID_" & k))
                If c <> -1 AndAlso Not b.Siniflar.Contains(c) Then b.Siniflar.Add(c)
                Dim t As Integer = sayi(sod("OGRETMEN_ID_" & k))
                If t <> -1 AndAlso Not b.Ogretmenler.Contains(t) Then b.Ogretmenler.Add(t)
            Next
            For Each c As Integer In b.Siniflar
                If Not sinif_dolu.ContainsKey(c) Then sinif_dolu(c) = New Blok(GUN_SAYISI - 1, SAAT_SAYISI - 1) {}
            Next
            For Each t As Integer In b.Ogretmenler
                If Not ogretmen_dolu.ContainsKey(t) Then ogretmen_dolu(t) = New Blok(GUN_SAYISI - 1, SAAT_SAYISI - 1) {}
            Next
            bloklar.Add(b)
        Next
        Return bloklar
    End Function

    ''' <summary>
    ''' Depth-first search over the blocks in sira: block k goes to each place it may take in turn, or stays out
    ''' when that leaves fewer blocks out in the end. The best placement found is kept in en_iyi.
    ''' </summary>
    Private Sub ara(ByVal k As Integer, ByVal eksik As Integer)
        If eksik >= en_iyi_eksik OrElse deneme > DENEME_SINIRI + sira.Count Then Return
        If k = sira.Count Then
            en_iyi_eksik = eksik
            For Each b As Blok In sira
                en_iyi(b) = {b.Gun, b.Saat}
            Next
            Return
        End If
        Dim blok As Blok = sira(k)
        ' Days that do not yet hold another block of the same lesson come first.
        For Each ikinci_kez As Boolean In {False, True}
            For gun As Integer = 0 To GUN_SAYISI - 1
                If ayni_ders_var(blok, gun) <> ikinci_kez Then Continue For
                For saat As Integer = 0 To SAAT_SAYISI - 1
                    If uygun_mu(blok, gun, saat) Then
                        deneme = deneme + 1
                        yerlestir(blok, gun, saat)
                        ara(k + 1, eksik)
                        kaldir(blok)
                        If en_iyi_eksik = 0 OrElse deneme > DENEME_SINIRI + sira.Count Then Return
                    End If
                Next
            Next
        Next
        ara(k + 1, eksik + 1)
    End Sub

    ''' <summary>
    ''' True when the block may start at this period of this day.
    ''' </summary>
    Private Function uygun_mu(ByVal b As Blok, ByVal gun As Integer, ByVal saat As Integer) As Boolean
        If saat + b.Sure > SAAT_SAYISI Then Return False
        For s As Integer = saat To saat + b.Sure - 1
            If Not acik_mi(ders_saatleri, b.DersId, gun, s) Then Return False
            For Each c As Integer In b.Siniflar
                If sinif_dolu(c)(gun, s) IsNot Nothing OrElse Not acik_mi(sinif_kapali, c, gun, s) Then Return False
                ' The class's day runs from its first to its last period (1-based, 0 = no lessons that day).
                If giris_cikis.ContainsKey(c) Then
                    Dim giris As Integer = giris_cikis(c)(2 * gun)
                    Dim cikis As Integer = giris_cikis(c)(2 * gun + 1)
                    If giris <= 0 OrElse cikis <= 0 OrElse s + 1 < giris OrElse s + 1 > cikis Then Return False
                End If
            Next
            For Each t As Integer In b.Ogretmenler
                If ogretmen_dolu(t)(gun, s) IsNot Nothing Then Return False
                If ogretmen_kapali.ContainsKey(t) AndAlso ogretmen_kapali(t).Any(Function(d) Not acik_mi(d, gun, s)) Then Return False
            Next
        Next
        For Each t As Integer In b.Ogretmenler
            If ogretmen_max.ContainsKey(t) AndAlso ogretmen_max(t) > 0 Then
                Dim o As Integer = b.Sure
                For s As Integer = 0 To SAAT_SAYISI - 1
                    If ogretmen_dolu(t)(gun, s) IsNot Nothing Then o = o + 1
                Next
                If o > ogretmen_max(t) Then Return False
            End If
        Next
        For Each c As Integer In b.Siniflar
            Dim tablo As Blok(,) = sinif_dolu(c)
            For s As Integer = 0 To SAAT_SAYISI - 1
                If tablo(gun, s) IsNot Nothing AndAlso ayni_gun.Contains(b.DersId & "-" & tablo(gun, s).DersId) Then Return False
            Next
            If saat > 0 AndAlso tablo(gun, saat - 1) IsNot Nothing AndAlso arka_arkaya.Contains(b.DersId & "-" & tablo(gun, saat - 1).DersId) Then Return False
            Dim sonraki As Integer = saat + b.Sure
            If sonraki < SAAT_SAYISI AndAlso tablo(gun, sonraki) IsNot Nothing AndAlso arka_arkaya.Contains(b.DersId & "-" & tablo(gun, sonraki).DersId) Then Return False
        Next
        Return True
    End Function

    Private Function ayni_ders_var(ByVal b As Blok, ByVal gun As Integer) As Boolean
        For Each tablo As Blok(,) In b.Siniflar.Select(Function(c) sinif_dolu(c)).Concat(b.Ogretmenler.Select(Function(t) ogretmen_dolu(t)))
            For s As Integer = 0 To SAAT_SAYISI - 1
                If tablo(gun, s) IsNot Nothing AndAlso tablo(gun, s).SodId = b.SodId Then Return True
            Next
        Next
        Return False
    End Function

    Private Function yerlestir(ByVal b As Blok, ByVal gun As Integer, ByVal saat As Integer)
        b.Gun = gun
        b.Saat = saat
        For s As Integer = saat To saat + b.Sure - 1
            For Each c As Integer In b.Siniflar
                sinif_dolu(c)(gun, s) = b
            Next
            For Each t As Integer In b.Ogretmenler
                ogretmen_dolu(t)(gun, s) = b
            Next
        Next
        Return 1
    End Function

    Private Function kaldir(ByVal b As Blok)
        For s As Integer = b.Saat To b.Saat + b.Sure - 1
            For Each c As Integer In b.Siniflar
                sinif_dolu(c)(b.Gun, s) = Nothing
            Next
            For Each t As Integer In b.Ogretmenler
                ogretmen_dolu(t)(b.Gun, s) = Nothing
            Next
        Next
        b.Gun = -1
        b.Saat = -1
        Return 1
    End Function

    ''' <summary>
    ''' Open or closed in a 136-character pattern as Form6 writes it: a 17-character lead, then for each day a
    ''' "0" separator and 16 period flags, "1" being open. The 112 characters of Form44's acik_kapali_bul (seven
    ''' days of 16 flags) read the same way. A missing or other pattern leaves every hour open.
    ''' </summary>
    Function acik_mi(ByVal dize As String, ByVal gun As Integer, ByVal saat As Integer) As Boolean
        If Len(dize) >= 136 Then Return dize.Chars(18 + 17 * gun + saat) = "1"c
        If Len(dize) = 112 Then Return dize.Chars(16 * gun + saat) = "1"c
        Return True
    End Function

    Function acik_mi(ByVal desenler As Dictionary(Of Integer, String), ByVal id As Integer, ByVal gun As Integer, ByVal saat As Integer) As Boolean
        Return Not desenler.ContainsKey(id) OrElse acik_mi(desenler(id), gun, saat)
    End Function

    ''' <summary>
    ''' Writes each block's place to TABLO_ATAMA, then refills OGRETMEN_HAFTALIK_DERS_PROGRAMI and
    ''' SINIF_HAFTALIK_DERS_PROGRAMI: one row a day (GUN_ID 1 = Pazartesi) for each teacher and class that has a
    ''' lesson, period n in DERS_n with the lesson's short name and SINIF_n / OGRETMEN_n with the class names or
    ''' the teacher codes (joined by eight spaces, as Form24 splits them).
    ''' </summary>
    Private Function sonuclari_yaz(ByVal bloklar As List(Of Blok))
        For Each b As Blok In sira
            If b.Gun >= 0 Then
                TABLO_ATAMATableAdapter.yerlesim_guncelle(b.Gun, b.Saat, True, b.Index)
            Else
                TABLO_ATAMATableAdapter.yerlesim_guncelle(-1, -1, False, b.Index)
            End If
        Next
        OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()
        SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()

        Dim ENG As New DAO.DBEngine
        Dim DB As DAO.Database = ENG.OpenDatabase(My.Computer.FileSystem.CurrentDirectory & "\data\peryod.mdb", False, False, "MS Access;PWD=YOUR_DB_PASSWORD")
        Try
        Dim RS As DAO.Recordset = DB.OpenRecordset("OGRETMEN_HAFTALIK_DERS_PROGRAMI")
        Dim satir_no As Integer = 1
        For Each t As Integer In ogretmen_dolu.Keys.OrderBy(Function(x) x)
            If Not bloklar.Any(Function(b) b.Gun >= 0 AndAlso b.Ogretmenler.Contains(t)) Then Continue For
            For gun As Integer = 0 To GUN_SAYISI - 1
                RS.AddNew()
                RS.Fields("OGRETMEN_ID").Value = t
                RS.Fields("GUN_ID").Value = gun + 1
                Dim toplam As Integer = 0
                For s As Integer = 0 To SAAT_SAYISI - 1
                    Dim b As Blok = ogretmen_dolu(t)(gun, s)
                    RS.Fields("DERS_" & (s + 1)).Value = If(b Is Nothing, "", ders_kisa_adi(b.DersId))
                    RS.Fields("SINIF_" & (s + 1)).Value = If(b Is Nothing, "", siniflar_metni(b))
                    If b IsNot Nothing Then toplam = toplam + 1
                Next
                RS.Fields("TOPLAM_DERS_SAATI").Value = toplam
                RS.Fields("OGRETMEN_GUN_ID").Value = satir_no
                satir_no = satir_no + 1
                RS.Update(1, False)
            Next
        Next
        RS = DB.OpenRecordset("SINIF_HAFTALIK_DERS_PROGRAMI")
        For Each c As Integer In sinif_dolu.Keys.OrderBy(Function(x) x)
            If Not bloklar.Any(Function(b) b.Gun >= 0 AndAlso b.Siniflar.Contains(c)) Then Continue For
            For gun As Integer = 0 To GUN_SAYISI - 1
                RS.AddNew()
                RS.Fields("SINIF_ID").Value = c
                RS.Fields("GUN_ID").Value = gun + 1
                Dim toplam As Integer = 0
                For s As Integer = 0 To SAAT_SAYISI - 1
                    Dim b As Blok = sinif_dolu(c)(gun, s)
                    RS.Fields("DERS_" & (s + 1)).Value = If(b Is Nothing, "", ders_kisa_adi(b.DersId))
                    RS.Fields("OGRETMEN_" & (s + 1)).Value = If(b Is Nothing, "", String.Join("        ", b.Ogretmenler.Select(Function(x) ogretmen_kodu(x))))
                    If b IsNot Nothing Then toplam = toplam + 1
                Next
                RS.Fields("TOPLAM_DERS_SAATI").Value = toplam
                RS.Update(1, False)
            Next
        Next
        Finally
            DB.Close()
        End Try
        Return 1
    End Function

    Function ders_kisa_adi(ByVal id As Integer) As String
        Return If(ders_kisa_adlari.ContainsKey(id), ders_kisa_adlari(id), "")
    End Function

    Function ogretmen_kodu(ByVal id As Integer) As String
        Return If(ogretmen_kodlari.ContainsKey(id), ogretmen_kodlari(id), "")
    End Function

    Private Function siniflar_metni(ByVal b As Blok) As String
        Return String.Join(", ", b.Siniflar.Select(Function(c) If(sinif_adlari.ContainsKey(c), sinif_adlari(c), "")))
    End Function

    Function sayi(ByVal deger As Object) As Integer
        If IsDBNull(deger) Then Return -1
        Return CInt(deger)
    End Function

    Function metin(ByVal deger As Object) As String
        If IsDBNull(deger) Then Return ""
        Return CStr(deger)
    End Function

End Class
