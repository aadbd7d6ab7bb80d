' Partial Public Class Form44 holds the handler for Button1, which copies a database file chosen
' in TextBox8 into the b_data folder, fills typed table adapters and rebuilds DataGridView2,
' DataGridView3, DataGridView1 and DataGridView4 from the Dersler, Siniflar, Ogretmenler and
' Ogr_Bloklar rows. Each source grid is walked row by row: packed hour fields and 175-character
' availability strings, made of seven 25-character segments, are reformatted by the helper
' functions below before the rows are added. The Ogr_Bloklar rows pass through two staging grids,
' ADIM1 and then ADIM2, in that order, before reaching DataGridView4. Several helpers return
' results through form fields rather than return values, so each call must come before the fields
' it fills are read.
Partial Public Class Form44
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents HDP02DataSet As Kasif.HDP02DataSet
    Friend WithEvents DerslerTableAdapter As Kasif.HDP02DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SiniflarTableAdapter As Kasif.HDP02DataSetTableAdapters.SiniflarTableAdapter
    Friend WithEvents SiniflarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SinifOgleTatiliTableAdapter As Kasif.HDP02DataSetTableAdapters.SinifOgleTatiliTableAdapter
    Friend WithEvents SinifOgleTatiliDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BloklarTableAdapter As Kasif.HDP02DataSetTableAdapters.BloklarTableAdapter
    Friend WithEvents OgretmenlerTableAdapter As Kasif.HDP02DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BranslarTableAdapter As Kasif.HDP02DataSetTableAdapters.BranslarTableAdapter
    Friend WithEvents Ogr_BloklarTableAdapter As Kasif.HDP02DataSetTableAdapters.Ogr_BloklarTableAdapter
    Friend WithEvents Ogr_BloklarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ADIM1 As System.Windows.Forms.DataGridView
    Friend WithEvents ADIM2 As System.Windows.Forms.DataGridView

    Dim kasif_ders_idleri As String

    Dim dersadi As String
    Dim kasifdersid As String

    ''' <summary>
    ''' sinifadi, kasifsinifid, dersadi, kasifdersid, ogretmenadi and kasifogretmenid are read right
    ''' after kasif_sinifkodubul, kasif_derskodubul and kasif_ogretmenkodubul in the ADIM2 loop, so
    ''' they carry those calls' results into each DataGridView4 row.
    ''' </summary>
    Dim sinifadi As String
    Dim kasifsinifid As String

    Dim ogretmenadi As String

    Dim kasifogretmenid As String

    ''' <summary>
    ''' pt through pz receive the "start-end" text that sinif_giris_cikis_bul builds, one field per
    ''' 25-character segment. The class loop reads them when it adds each DataGridView3 row.
    ''' </summary>
    Dim pt As String
    Dim sl As String
    Dim cr As String
    Dim pr As String
    Dim cm As String
    Dim ct As String
    Dim pz As String


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ''tahmini mevcut veritabanını  b_data klasörüne hedefli veri tabanı olarak kopyala
        If Len(Trim(TextBox8.Text)) = 0 Then
            MsgBox("          Lutfen Once Gozat Butonuna Basarak Bilsa Programınıza Ait Veritabanını Seçiniz. Detaylı Bilgi İçin Yandaki YARDIM Yazısına Tıklayınız.", , "UYARI")
            Exit Sub
        End If
        ' The overwrite flag True replaces a file already present at the target. Nothing in this
        ' handler catches a CopyFile failure, so a bad source path ends the click there and leaves
        ' every grid untouched.
        My.Computer.FileSystem.CopyFile(Trim(TextBox8.Text), My.Computer.FileSystem.CurrentDirectory & "\b_data\HDP02.mdb", True)

        ''kasifin anlayacağı hdp02 dosyasından ders verilerini al

        DataGridView2.Rows.Clear()
        ' Dersler is filled before DerslerDataGridView is walked below. Only DataGridView2 is
        ' cleared, so each click rebuilds it from scratch.
        Me.DerslerTableAdapter.Fill(Me.HDP02DataSet.Dersler)

        Dim digerblok_5_22pzt As String
        Dim digerblok_6_22pzt As String

        Dim digerblok_teyit_4_22pzt As Char

        Dim ders_toplam_blok_21 As String

        Dim ogretmenin_celisen_dersleri_23pzt As Boolean

        Dim ayni_blok_ogretmen_2_ders_veriyormu_0e_1h_22pzt As Boolean

        Dim bloksay, dersadlari, dersadlari_geca, dersadlari_gecb, geca, grup_int, i_int, dersyeri_22pzt, dagilim As String

        Dim a, s, j, k, l, m, n, o, c As Integer

        Dim bir As Integer

        Dim toplam_ders_saati_int As Integer

        Dim grup_int_12pzt, toplamdersluk As Integer

        Dim yerler, y, uc, alti, dort, dort_sifir As String

        Dim dizi() As String


        If DerslerDataGridView.Rows.Count > 0 Then
            For a = 0 To DerslerDataGridView.Rows.Count - 1

                'dersler penceresindeki dagilim cedvelinin yapilabilmesi icin bir veriyor
                bloksay = Trim(DerslerDataGridView.Rows(a).Cells(0).Value)
                ' dagilim is the 1-based position of the row, so row 0 gives "1".
                dagilim = a + 1
                dersadlari_gecb = Trim(DerslerDataGridView.Rows(a).Cells(1).Value)

                'toplam blok sayisi blok kac adet ve ayni blok icin en fazla ders bilgisi
                ' tahta bilgisini burada topluyoruz
                'bu bilgi yoksa ders bilgisine gore birlestiriyoruz
                If Len(Trim(DerslerDataGridView.Rows(a).Cells(6).Value)) = 0 Then
                    dersadlari_geca = Trim(DerslerDataGridView.Rows(a).Cells(0).Value) & CStr(a)
                Else
                    dersadlari_geca = Trim(DerslerDataGridView.Rows(a).Cells(6).Value) & CStr(a)
                End If


                'gruplara ayirmak grubun bir dersligi ayri ders olacak birden fazla iki demektir.
                grup_int_12pzt = DerslerDataGridView.Rows(a).Cells(4).Value

                'toplam_ders_saati
                dersyeri_22pzt = Trim(DerslerDataGridView.Rows(a).Cells(5).Value)

                ' Cells(5) is read as seven 2-digit fields, which needs at least 14 characters, or
                ' Substring throws. The first field is the total; Val turns "02" into 2.
                toplam_ders_saati_int = Val(dersyeri_22pzt.Substring(0, 2))
                s = Val(dersyeri_22pzt.Substring(2, 2))
                j = Val(dersyeri_22pzt.Substring(4, 2))
                k = Val(dersyeri_22pzt.Substring(6, 2))
                l = Val(dersyeri_22pzt.Substring(8, 2))
                m = Val(dersyeri_22pzt.Substring(10, 2))
                n = Val(dersyeri_22pzt.Substring(12, 2))
                ' Only the first field is always kept. Each later non-zero field is appended after
                ' a "+": "02010100000000" becomes "2+1+1".
                dersyeri_22pzt = toplam_ders_saati_int

                If s > 0 Then
                    dersyeri_22pzt = dersyeri_22pzt & "+" & s
                End If
                If j > 0 Then
                    dersyeri_22pzt = dersyeri_22pzt & "+" & j
                End If
                If k > 0 Then
                    dersyeri_22pzt = dersyeri_22pzt & "+" & k
                End If
                If l > 0 Then
                    dersyeri_22pzt = dersyeri_22pzt & "+" & l
                End If
                If m > 0 Then
                    dersyeri_22pzt = dersyeri_22pzt & "+" & m
                End If
                If n > 0 Then
                    dersyeri_22pzt = dersyeri_22pzt & "+" & n
                End If

                ' Cells(20) and Cells(21) are converted to Boolean. They choose how
                ' ders_toplam_blok_21 is built and set the "E"/"H" columns.
                ogretmenin_celisen_dersleri_23pzt = DerslerDataGridView.Rows(a).Cells(20).Value
                ayni_blok_ogretmen_2_ders_veriyormu_0e_1h_22pzt = DerslerDataGridView.Rows(a).Cells(21).Value

                ' If either flag is set, the group count is written as that many ones joined by
                ' "+": 3 gives "1+1+1", and 0 gives an empty string. Otherwise the "+" list built
                ' above is reused.
                If ogretmenin_celisen_dersleri_23pzt = True Or ayni_blok_ogretmen_2_ders_veriyormu_0e_1h_22pzt = True Then
                    ders_toplam_blok_21 = ""
                    For c = 1 To grup_int_12pzt
                        If ders_toplam_blok_21 = "" Then
                            ders_toplam_blok_21 = "1"
                        Else
                            ders_toplam_blok_21 = ders_toplam_blok_21 & "+1"
                        End If
                    Next
                Else
                    ders_toplam_blok_21 = dersyeri_22pzt
                End If


                ' Cells(20) maps to digerblok_6_22pzt and Cells(21) to digerblok_5_22pzt, with "E"
                ' for True and "H" for False.
                If ogretmenin_celisen_dersleri_23pzt = True Then
                    digerblok_6_22pzt = "E"
                Else
                    digerblok_6_22pzt = "H"
                End If


                If ayni_blok_ogretmen_2_ders_veriyormu_0e_1h_22pzt = True Then
                    digerblok_5_22pzt = "E"
                Else
                    digerblok_5_22pzt = "H"
                End If


                'dersin acik kapali kodlarini bulmak icin foksiyona yollamak icin
                dersadlari = dersler_acik_kapali_bul(Trim(DerslerDataGridView.Rows(a).Cells(8).Value))


                ' The ten columns are added in a fixed order; the last three are the Cells(20)
                ' flag, the Cells(21) flag and the block list.
                DataGridView2.Rows.Add(bloksay, dersadlari_gecb, dersadlari_geca, grup_int_12pzt, dersyeri_22pzt, dagilim, dersadlari, digerblok_6_22pzt, digerblok_5_22pzt, ders_toplam_blok_21)

            Next
        End If

        ' DataGridView3 is cleared before the Siniflar, SinifOgleTatili and Bloklar tables are
        ' filled for the class loop.
        DataGridView3.Rows.Clear()
        Me.SiniflarTableAdapter.Fill(Me.HDP02DataSet.Siniflar)
        Me.SinifOgleTatiliTableAdapter.Fill(Me.HDP02DataSet.SinifOgleTatili)

        'bloklari ekliyoruz cunku ders tayininda kullanilacak
        Me.BloklarTableAdapter.Fill(Me.HDP02DataSet.Bloklar)

        ' Each Siniflar row yields one DataGridView3 row. geca, the trimmed Cells(0), is the key
        ' matched against SinifOgleTatili.
        If SiniflarDataGridView.Rows.Count > 0 Then
            For a = 0 To SiniflarDataGridView.Rows.Count - 1

                'tahta uzerinde dersin yerlerini gormek icin bir veriyor
                geca = Trim(SiniflarDataGridView.Rows(a).Cells(0).Value)
                i_int = a + 1
                dersadlari_gecb = geca


                ' The return value is discarded. The call is made only because it overwrites
                ' pt..pz, which the Add below reads, so it must stay before that Add.
                sinif_giris_cikis_bul(Trim(SiniflarDataGridView.Rows(a).Cells(1).Value))

                ' Cells(1) is the same 175-character string given to sinif_giris_cikis_bul;
                ' acik_kapali_bul turns it into a 112-character string.
                dersadlari = acik_kapali_bul(Trim(SiniflarDataGridView.Rows(a).Cells(1).Value))

                'ogle tatili
                digerblok_teyit_4_22pzt = "H"
                ' These defaults, "H" and 1, remain when no SinifOgleTatili row matches the class.
                o = 1

                '*******sinifin ogle arasi yoksa sirf ogretmenler icin ayir
                If SinifOgleTatiliDataGridView.Rows.Count > 0 Then
                    For c = 0 To SinifOgleTatiliDataGridView.Rows.Count - 1
                        ' The first row whose Cells(0) equals geca wins, and o becomes its
                        ' Cells(3) plus one: a 4 there gives 5. The flag becomes "E".
                        If Trim(SinifOgleTatiliDataGridView.Rows(c).Cells(0).Value) = geca Then
                            o = SinifOgleTatiliDataGridView.Rows(c).Cells(3).Value
                            o = o + 1
                            digerblok_teyit_4_22pzt = "E"
                            Exit For
                        End If
                    Next
                End If

                ' yerler takes whatever sinifin_derslerini_bul returns for this class key.
                yerler = sinifin_derslerini_bul(geca)

                ' The seven day fields go into columns 2 to 8, so they must already hold this
                ' row's values from sinif_giris_cikis_bul.
                DataGridView3.Rows.Add(geca, dersadlari_gecb, pt, sl, cr, pr, cm, ct, pz, yerler, kasif_ders_idleri, i_int, digerblok_teyit_4_22pzt, o, dersadlari)
            Next
        End If

        ''ogretmenler hdp02 dosyasindan okunarak aktarilir

        DataGridView1.Rows.Clear()
        ' Ogretmenler is filled here, and Branslar is filled just after it, before the teacher
        ' rows are walked; DataGridView1 was cleared just before.
        Me.OgretmenlerTableAdapter.Fill(Me.HDP02DataSet.Ogretmenler)

        Me.BranslarTableAdapter.Fill(Me.HDP02DataSet.Branslar)


        If OgretmenlerDataGridView.Rows.Count > 0 Then
            For a = 0 To OgretmenlerDataGridView.Rows.Count - 1

                geca = Trim(OgretmenlerDataGridView.Rows(a).Cells(0).Value)
                i_int = a + 1
                dersadlari_gecb = Trim(OgretmenlerDataGridView.Rows(a).Cells(1).Value) & " " & Trim(OgretmenlerDataGridView.Rows(a).Cells(2).Value)
                ' Cells(29) plus the row index keeps this column distinct per row, as in the
                ' Dersler loop.
                dersadlari_geca = Trim(OgretmenlerDataGridView.Rows(a).Cells(29).Value) & CStr(a)

                ' grup_int takes the result of brans_bul for the trimmed Cells(8).
                grup_int = brans_bul(Trim(OgretmenlerDataGridView.Rows(a).Cells(8).Value))
                toplamdersluk = OgretmenlerDataGridView.Rows(a).Cells(14).Value
                ' A zero in Cells(14) is replaced by 16, so the column never holds 0.
                If toplamdersluk = 0 Then
                    toplamdersluk = 16
                End If
                ' Cells(6) is converted the same way as a class string, giving 112 inverted
                ' characters.
                dersadlari = acik_kapali_bul(Trim(OgretmenlerDataGridView.Rows(a).Cells(6).Value))
                DataGridView1.Rows.Add(geca, dersadlari_gecb, dersadlari_geca, grup_int, toplamdersluk, dersadlari, i_int)

            Next
        End If

        ' Ogr_Bloklar is filled, and DataGridView4 and both staging grids are cleared, so the
        ' three passes below start from empty grids.
        Me.Ogr_BloklarTableAdapter.Fill(Me.HDP02DataSet.Ogr_Bloklar)
        DataGridView4.Rows.Clear()
        ADIM1.Rows.Clear()
        ADIM2.Rows.Clear()


        'hem sorgulaniyor. hem Dgv4e veri atiliyor.
        dizi = New String(11) {}
        ' With no Ogr_Bloklar rows, none of the three passes runs and DataGridView4 stays empty.
        If Ogr_BloklarDataGridView.Rows.Count > 0 Then
            For a = 0 To Ogr_BloklarDataGridView.Rows.Count - 1

                y = Trim(Ogr_BloklarDataGridView.Rows(a).Cells(0).Value)
                yerler = Trim(Ogr_BloklarDataGridView.Rows(a).Cells(1).Value)
                uc = Trim(Ogr_BloklarDataGridView.Rows(a).Cells(2).Value)

                ' Each Ogr_Bloklar row passes its first three trimmed cells to adim1_doldur.
                adim1_doldur(y, yerler, uc)

            Next
            'adim1 de birsonraki asamaya aktarilacak rastgele sinif bulunacak
            For a = 0 To ADIM1.Rows.Count - 1
                'setrde ikinci yerde dersin adi var
                yerler = Trim(ADIM1.Rows(a).Cells(2).Value)
                'birinci yerde ogretmen adi var
                y = Trim(ADIM1.Rows(a).Cells(1).Value)
                'ucuncude hangi sinif var
                uc = Trim(ADIM1.Rows(a).Cells(0).Value)
                'dorduncude anahtar rastgele sinif var
                alti = Trim(ADIM1.Rows(a).Cells(3).Value)


                ' This pass starts only after every Ogr_Bloklar row has been handed to
                ' adim1_doldur. It sends cells 2, 1, 0 and 3 of each ADIM1 row to adim2_doldur, in
                ' that order.
                adim2_doldur(yerler, y, uc, alti)

            Next

            'adim2 deki olfan ile kodlar aktarilacak

            For a = 0 To ADIM2.Rows.Count - 1
                ' The code lookups run before the Add at the end of this loop, which reads
                ' sinifadi, dersadi, kasifsinifid and kasifdersid.
                kasif_sinifkodubul(ADIM2.Rows(a).Cells(0).Value)
                ' bir is set to 1 for every row, so the first DataGridView4 column is always 1.
                bir = 1
                kasif_derskodubul(ADIM2.Rows(a).Cells(1).Value)



                ' Both teacher strings are reset for each row, so names from the previous ADIM2
                ' row cannot carry over into this one.
                dort_sifir = ""
                dort = ""
                ' Cells(4) holds the teacher count. A 1 means one lookup on the whole cell; any
                ' other value splits the cell on "~".
                toplamdersluk = ADIM2.Rows(a).Cells(4).Value

                If toplamdersluk = 1 Then

                    kasif_ogretmenkodubul(ADIM2.Rows(a).Cells(2).Value)

                    dort_sifir = ogretmenadi

                    dort = kasifogretmenid

                Else
                    ' The loop reads dizi(0) through dizi(toplamdersluk - 1), so the cell must
                    ' hold at least that many "~" pieces. A count of 0 skips the loop and leaves
                    ' both strings empty.
                    dizi = Split(ADIM2.Rows(a).Cells(2).Value, "~")
                    For c = 0 To toplamdersluk - 1

                        kasif_ogretmenkodubul(dizi(c))

                        ' The first teacher starts both strings; each later one is appended after
                        ' "~". Pieces "A~B" give "nameA~nameB" and "idA~idB", in matching order.
                        If dort = "" Then
                            dort_sifir = ogretmenadi
                            dort = kasifogretmenid
                        Else
                            dort_sifir = dort_sifir & "~" & ogretmenadi
                            dort = dort & "~" & kasifogretmenid

                        End If

                    Next
                End If


                ' Each ADIM2 row becomes one DataGridView4 row, with names in columns 2, 3 and 5
                ' and codes in columns 6 to 8.
                DataGridView4.Rows.Add(bir, sinifadi, dersadi, toplamdersluk, dort_sifir, kasifsinifid, kasifdersid, dort)

            Next

        End If
    End Sub
    ''' <summary>
    ''' Takes the first 16 characters of each of seven 25-character segments and inverts them: "1"
    ''' becomes "0", any other character becomes "1". Each result is prefixed with "0" to make a
    ''' 17-character block, and one more 17-character block leads the string, giving 136 characters.
    ''' Characters 16 to 24 of each segment are ignored, and input shorter than 175 characters makes
    ''' Substring throw.
    ''' </summary>
    Public Function dersler_acik_kapali_bul(ByVal acik_kapali_bilsa As String)


        'pzt derslerinin acik kapali durumunu bulur
        '24 saatlik dersler acik kapali bilsa formatindadir

        Dim acik_kapali_bilsa_pzt0format As String
        Dim acik_kapali16_8pzt As String
        Dim sut As Integer
        Dim acik_kapali16_8pztsonU As Boolean

        ''acik kapali bir pzt0 formatindan pzt1 formatina cevrilir.
        Dim p_t_6, sali_7, carsamba_8, persembe_9, cuma_10, cumartesi_11, pazar_12 As String

        Dim s As Char()
        ' The segments start at offsets 0, 25, 50, 75, 100, 125 and 150.
        p_t_6 = acik_kapali_bilsa.Substring(0, 25)
        sali_7 = acik_kapali_bilsa.Substring(25, 25)
        carsamba_8 = acik_kapali_bilsa.Substring(50, 25)
        persembe_9 = acik_kapali_bilsa.Substring(75, 25)
        cuma_10 = acik_kapali_bilsa.Substring(100, 25)
        cumartesi_11 = acik_kapali_bilsa.Substring(125, 25)
        pazar_12 = acik_kapali_bilsa.Substring(150, 25)
        ' The flag is reset once, not per segment, so it records a "1" found in any of the seven
        ' segments.
        acik_kapali16_8pztsonU = False
        acik_kapali_bilsa_pzt0format = ""
        s = p_t_6.ToCharArray

        acik_kapali16_8pzt = ""
        For sut = 0 To 15
            ' For example "1100000000000000" becomes "0011111111111111", and the flag is set.
            If s(sut) = "1" Then
                acik_kapali16_8pzt = acik_kapali16_8pzt & "0"
                acik_kapali16_8pztsonU = True
            Else
                acik_kapali16_8pzt = acik_kapali16_8pzt & "1"
            End If

        Next
        ' The leading "0" plus the 16 inverted characters form one 17-character block.
        acik_kapali_bilsa_pzt0format = acik_kapali_bilsa_pzt0format & "0" & acik_kapali16_8pzt
        s = sali_7.ToCharArray

        acik_kapali16_8pzt = ""
        For sut = 0 To 15
            If s(sut) = "1" Then
                acik_kapali16_8pzt = acik_kapali16_8pzt & "0"
                acik_kapali16_8pztsonU = True
            Else

                acik_kapali16_8pzt = acik_kapali16_8pzt & "1"
            End If

        Next
        acik_kapali_bilsa_pzt0format = acik_kapali_bilsa_pzt0format & "0" & acik_kapali16_8pzt

        s = carsamba_8.ToCharArray
        acik_kapali16_8pzt = ""
        For sut = 0 To 15
            If s(sut) = "1" Then
                acik_kapali16_8pzt = acik_kapali16_8pzt & "0"
                acik_kapali16_8pztsonU = True
            Else
                acik_kapali16_8pzt = acik_kapali16_8pzt & "1"
            End If

        Next
        acik_kapali_bilsa_pzt0format = acik_kapali_bilsa_pzt0format & "0" & acik_kapali16_8pzt

        s = persembe_9.ToCharArray
        acik_kapali16_8pzt = ""
        For sut = 0 To 15
            If s(sut) = "1" Then
                acik_kapali16_8pzt = acik_kapali16_8pzt & "0"
                acik_kapali16_8pztsonU = True
            Else

                acik_kapali16_8pzt = acik_kapali16_8pzt & "1"
            End If

        Next
        acik_kapali_bilsa_pzt0format = acik_kapali_bilsa_pzt0format & "0" & acik_kapali16_8pzt

        s = cuma_10.ToCharArray
        acik_kapali16_8pzt = ""
        For sut = 0 To 15
            If s(sut) = "1" Then
                acik_kapali16_8pzt = acik_kapali16_8pzt & "0"
                acik_kapali16_8pztsonU = True
            Else
                acik_kapali16_8pzt = acik_kapali16_8pzt & "1"
            End If

        Next
        acik_kapali_bilsa_pzt0format = acik_kapali_bilsa_pzt0format & "0" & acik_kapali16_8pzt

        s = cumartesi_11.ToCharArray
        acik_kapali16_8pzt = ""
        For sut = 0 To 15
            If s(sut) = "1" Then
                acik_kapali16_8pzt = acik_kapali16_8pzt & "0"
                acik_kapali16_8pztsonU = True
            Else
                acik_kapali16_8pzt = acik_kapali16_8pzt & "1"
            End If

        Next
        acik_kapali_bilsa_pzt0format = acik_kapali_bilsa_pzt0format & "0" & acik_kapali16_8pzt

        s = pazar_12.ToCharArray
        acik_kapali16_8pzt = ""
        For sut = 0 To 15
            If s(sut) = "1" Then
                acik_kapali16_8pzt = acik_kapali16_8pzt & "0"
                acik_kapali16_8pztsonU = True
            Else
                acik_kapali16_8pzt = acik_kapali16_8pzt & "1"
            End If

        Next
        acik_kapali_bilsa_pzt0format = acik_kapali_bilsa_pzt0format & "0" & acik_kapali16_8pzt


        ' The leading block is seventeen zeros if any segment had a "1" in its first 16
        ' characters, and seventeen ones otherwise.
        If acik_kapali16_8pztsonU = True Then
            acik_kapali_bilsa_pzt0format = "00000000000000000" & acik_kapali_bilsa_pzt0format
        Else
            acik_kapali_bilsa_pzt0format = "11111111111111111" & acik_kapali_bilsa_pzt0format
        End If


        ' Result length is 17 + 7 × 17 = 136.
        Return acik_kapali_bilsa_pzt0format


    End Function
    ''' <summary>
    ''' For each of seven 25-character segments, finds the first and last "0" among the first 16
    ''' characters as 1-based positions. The results are written as "start-end" text to pt through
    ''' pz, and the function always returns 1. Input shorter than 175 characters makes Substring
    ''' throw.
    ''' </summary>
    Public Function sinif_giris_cikis_bul(ByVal acik_kapali_bilsa As String)


        Dim s As Char()
        'Bunun sınıfın derslerinin başlangıcı en geç kaçta olacagının hangi gün ise  bulunuyor.
        ' ve bitişi en erken kaçta olacagı hangi gün ise bulunuyor.
        Dim gun_pazartesi_7saat_8, gun_sali_7saat_8, gun_carsamba_7saat_8, gun_persembe_7saat_8 As String
        Dim gun_cuma_7saat_8, gun_cumartesi_7saat_8, gun_pazar_7saat_8 As String

        Dim baslangic, bitis As Integer

        gun_pazartesi_7saat_8 = acik_kapali_bilsa.Substring(0, 25)
        gun_sali_7saat_8 = acik_kapali_bilsa.Substring(25, 25)
        gun_carsamba_7saat_8 = acik_kapali_bilsa.Substring(50, 25)
        gun_persembe_7saat_8 = acik_kapali_bilsa.Substring(75, 25)
        gun_cuma_7saat_8 = acik_kapali_bilsa.Substring(100, 25)
        gun_cumartesi_7saat_8 = acik_kapali_bilsa.Substring(125, 25)
        gun_pazar_7saat_8 = acik_kapali_bilsa.Substring(150, 25)

        ' A segment with no "0" keeps its defaults: 1 and 16 for the first five segments, giving
        ' "1-16", and 0 and 0 for the last two, giving "0-0".
        baslangic = 1
        bitis = 16
        Dim sal1_baslangic As Integer
        Dim sal1_bitis As Integer
        sal1_baslangic = 1
        sal1_bitis = 16
        Dim c1_baslangic, c1_bitis As Integer
        c1_baslangic = 1
        c1_bitis = 16

        Dim pz1_baslangic, pz1_bitis As Integer
        pz1_baslangic = 1
        pz1_bitis = 16

        Dim ca1_baslangic, ca1_bitis As Integer
        ca1_baslangic = 1
        ca1_bitis = 16


        Dim c2_baslangic, c2_bitis As Integer
        c2_baslangic = 0
        c2_bitis = 0
        Dim sal2_baslangic, sal2_bitis As Integer

        sal2_baslangic = 0
        sal2_bitis = 0

        pt = "1-16"
        sl = "1-16"
        cr = "1-16"
        pr = "1-16"
        cm = "1-16"

        ct = "0-0"
        pz = "0-0"

        'dediginiz gibi başlangiccan bitise kadar ogle tatili hersey zaten dahil
        'ders yerini gösterirken sinif ogle tatili dahil olacak sadece ogretmenler icin haric tutulacak


        s = gun_pazartesi_7saat_8.ToCharArray
        Dim j As Integer
        ' The forward scan stops at the first "0": "1100000000000111" gives a start of 3.
        For j = 0 To 15
            If s(j) = "0" Then
                baslangic = j + 1
                Exit For
            End If
        Next
        ''bitis            
        For j = 15 To 0 Step -1
            ' The backward scan stops at the last "0". For the same example that is position 13,
            ' so the text becomes "3-13".
            If s(j) = "0" Then
                bitis = j + 1
                Exit For
            End If
        Next j

        'sali
        s = gun_sali_7saat_8.ToCharArray

        'baslangic  
        For j = 0 To 15
            If s(j) = "0" Then
                sal1_baslangic = j + 1
                Exit For
            End If
        Next
        ''bitisi
        For j = 15 To 0 Step -1
            If s(j) = "0" Then
                sal1_bitis = j + 1
                Exit For
            End If
        Next j

        s = gun_carsamba_7saat_8.ToCharArray
        'baslangic  
        For j = 0 To 15
            If s(j) = "0" Then
                c1_baslangic = j + 1
                Exit For
            End If
        Next
        ''bitisi
        For j = 15 To 0 Step -1
            If s(j) = "0" Then
                c1_bitis = j + 1

                Exit For
            End If
        Next j

        s = gun_persembe_7saat_8.ToCharArray
        'baslangic  
        For j = 0 To 15
            If s(j) = "0" Then
                pz1_baslangic = j + 1
                Exit For
            End If
        Next
        ''bitisi
        For j = 15 To 0 Step -1
            If s(j) = "0" Then
                pz1_bitis = j + 1
                Exit For
            End If
        Next j


        s = gun_cuma_7saat_8.ToCharArray
        'baslangic  
        For j = 0 To 15
            If s(j) = "0" Then
                ca1_baslangic = j + 1
                Exit For
            End If
        Next
        ''bitisi
        For j = 15 To 0 Step -1
            If s(j) = "0" Then
                ca1_bitis = j + 1
                Exit For
            End If
        Next j


        s = gun_cumartesi_7saat_8.ToCharArray
        'baslangic  
        For j = 0 To 15
            ' For this segment and the next, the defaults are 0, so a segment with no "0" yields
            ' "0-0" rather than "1-16".
            If s(j) = "0" Then
                c2_baslangic = j + 1
                Exit For
            End If
        Next
        ''bitis            
        For j = 15 To 0 Step -1
            If s(j) = "0" Then
                c2_bitis = j + 1
                Exit For
            End If
        Next j

        s = gun_pazar_7saat_8.ToCharArray

        'baslangic  
        For j = 0 To 15
            If s(j) = "0" Then
                sal2_baslangic = j + 1
                Exit For

            End If

        Next
        ''bitisi
        For j = 15 To 0 Step -1
            If s(j) = "0" Then
                sal2_bitis = j + 1
                Exit For
            End If
        Next j

        ' All seven fields are assigned here for every call, whatever the segments held.
        pt = baslangic & "-" & bitis
        sl = sal1_baslangic & "-" & sal1_bitis
        cr = c1_baslangic & "-" & c1_bitis

        pr = pz1_baslangic & "-" & pz1_bitis

        cm = ca1_baslangic & "-" & ca1_bitis
        ct = c2_baslangic & "-" & c2_bitis
        pz = sal2_baslangic & "-" & sal2_bitis


        ' The constant 1 carries no result; the useful output is in pt through pz.
        Return 1


    End Function

    ''' <summary>
    ''' Inverts the first 16 characters of each of seven 25-character segments: "1" becomes "0" and
    ''' any other character becomes "1". The seven 16-character results are concatenated into 112
    ''' characters, with no extra block and no separators, unlike dersler_acik_kapali_bul. Input
    ''' shorter than 175 characters makes Substring throw.
    ''' </summary>
    Public Function acik_kapali_bul(ByVal acik_kapali_bilsa As String)


        'pzt derslerinin acik kapali durumunu bulur
        '24 saatlik dersler acik kapali bilsa formatindadir

        ' geriye dondurdugu bir gunluk dersin 16 yerde acik kapali durumu olmali

        Dim dersin_durumu As String
        Dim temp16 As String
        Dim p As Integer

        Dim s_pzt, s_sali, s_carsamba, s_persembe, s_cuma, s_cumartesi, s_pazar As String

        Dim s As Char()
        s_pzt = acik_kapali_bilsa.Substring(0, 25)
        s_sali = acik_kapali_bilsa.Substring(25, 25)
        s_carsamba = acik_kapali_bilsa.Substring(50, 25)
        s_persembe = acik_kapali_bilsa.Substring(75, 25)
        s_cuma = acik_kapali_bilsa.Substring(100, 25)
        s_cumartesi = acik_kapali_bilsa.Substring(125, 25)
        s_pazar = acik_kapali_bilsa.Substring(150, 25)
        dersin_durumu = ""

        s = s_pzt.ToCharArray
        temp16 = ""
        For p = 0 To 15
            ' For example "0011111111111111" becomes "1100000000000000".
            If s(p) = "1" Then
                temp16 = temp16 & "0"
            Else
                temp16 = temp16 & "1"
            End If
        Next
        ' Each segment adds exactly 16 characters, so the Nth segment's slots start at offset 16 ×
        ' (N − 1).
        dersin_durumu = dersin_durumu & temp16


        s = s_sali.ToCharArray
        temp16 = ""
        For p = 0 To 15
            If s(p) = "1" Then
                temp16 = temp16 & "0"
            Else
                temp16 = temp16 & "1"
            End If
        Next
        dersin_durumu = dersin_durumu & temp16

        s = s_carsamba.ToCharArray
        temp16 = ""
        For p = 0 To 15
            If s(p) = "1" Then
                temp16 = temp16 & "0"
            Else
                temp16 = temp16 & "1"
            End If
        Next
        dersin_durumu = dersin_durumu & temp16

        s = s_persembe.ToCharArray
        temp16 = ""
        For p = 0 To 15
            If s(p) = "1" Then
                temp16 = temp16 & "0"
            Else
                temp16 = temp16 & "1"
            End If
        Next
        dersin_durumu = dersin_durumu & temp16

        s = s_cuma.ToCharArray
        temp16 = ""
        For p = 0 To 15
            If s(p) = "1" Then
                temp16 = temp16 & "0"
            Else
                temp16 = temp16 & "1"
            End If
        Next
        dersin_durumu = dersin_durumu & temp16

        s = s_cumartesi.ToCharArray
        temp16 = ""
        For p = 0 To 15
            If s(p) = "1" Then
                temp16 = temp16 & "0"
            Else
                temp16 = temp16 & "1"
            End If
        Next
        dersin_durumu = dersin_durumu & temp16

        s = s_pazar.ToCharArray
        temp16 = ""
        For p = 0 To 15
            If s(p) = "1" Then
                temp16 = temp16 & "0"
            Else
                temp16 = temp16 & "1"
            End If
        Next
        ' After the seventh segment the string holds 7 × 16 = 112 characters.
        dersin_durumu = dersin_durumu & temp16

        'sinifi tespit verisi geliyor sadece sinifi var/yokta kullanabiliriz
        Return dersin_durumu


    End Function


End Class
