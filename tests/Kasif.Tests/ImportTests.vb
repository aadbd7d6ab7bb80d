' Import from other programs: the main menu's Label19 opens Form28, which opens Form44 (BILSA's HDP02.mdb)
' and Form29 (Progmatic's .prg files); both read into their lists and transfer them into Kaşif's tables.
Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Writes other programs' data files into the test's folder, drives the import dialogs through the
''' harness's dialog answerer, and checks both the lists the dialogs read and what lands in Kaşif's
''' tables and forms. Bilsa writes HDP02.mdb as an SQLite file through Ekle, and Progmatic writes
''' fixed-size binary records built with Kayit. Each test nests InDialog actions, registering a
''' dialog's action before the click that opens it: an entry is removed once used, and a modal
''' dialog opens inside that click. Satirlar flattens grids into strings so one assertion compares a
''' whole list, and Kasifte opens the lesson, teacher, class and Form11 views after a transfer.
''' </summary>
Public Class ImportTests


    ' A BILSA week: 7 days of 25 hours, "0" open and "1" closed.
    Private Function Hafta(ParamArray gunler As String()) As String
        ' Concatenating seven empty strings and taking seven fills any day not given with an open
        ' day. Each day is padded with "0" to 25 characters, so seven or fewer days always give
        ' 175 characters. For example, Hafta("", "11") is an open Monday, then "11" and 23 zeros
        ' for Tuesday, then five open days.
        Return String.Concat(gunler.Concat({"", "", "", "", "", "", ""}).Take(7).Select(Function(g) g.PadRight(25, "0"c)))
    End Function

    ' A row of an HDP02 table, given as column, value pairs; the table is made with HDP02DataSet's columns.
    Private Sub Ekle(c As SqliteConnection, tablo As String, ParamArray degerler As Object())
        ' Only the column names and types come from the typed DataSet's table of that name.
        Dim t = New Kasif.HDP02DataSet().Tables(tablo)
        ' Booleans become BIT, strings TEXT and every other type INT. IF NOT EXISTS lets a table's
        ' first row create it, while later rows of the same table reuse it.
        Using k As New SqliteCommand("CREATE TABLE IF NOT EXISTS [" & tablo & "] (" & String.Join(", ", t.Columns.Cast(Of DataColumn).Select(Function(d) d.ColumnName & If(d.DataType Is GetType(Boolean), " BIT", If(d.DataType Is GetType(String), " TEXT", " INT")))) & ")", c)
            k.ExecuteNonQuery()
        End Using
        ' Names sit at the even positions of degerler and values at the odd ones: ("Brans_Kod",
        ' "MAT", "Brans_Adi", "MATEMATİK") gives names Brans_Kod and Brans_Adi. Columns not named
        ' stay NULL.
        Dim adlar = Enumerable.Range(0, degerler.Length \ 2).Select(Function(i) CStr(degerler(2 * i)))
        ' There is one unnamed "?" per name, and the loop below adds the values in the same order,
        ' so they bind by position.
        Using k As New SqliteCommand("INSERT INTO [" & tablo & "] (" & String.Join(", ", adlar) & ") VALUES (" & String.Join(", ", adlar.Select(Function(a) "?")) & ")", c)
            For i = 1 To degerler.Length - 1 Step 2
                k.Parameters.Add(New SqliteParameter With {.Value = degerler(i)})
            Next
            k.ExecuteNonQuery()
        End Using
    End Sub

    ' BILSA's HDP02.mdb as SQLite, with the seven tables Form44 reads: lessons MATEMATİK (4 hours, 2+2, Monday's
    ' first hour closed) and BİYOLOJİ (2 hours, split into single hours), classes 9-A (periods 1-7, lunch) and 9-B,
    ' teachers ALİ AK (Tuesday's first two hours closed, at most 6 a day) and ZEHRA ÇELİK, and who teaches what where.
    Private Function Bilsa(dir As String) As String
        Dim dosya = Path.Combine(dir, "bilsa", "HDP02.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(dosya))
        ' Each number is how many periods of a weekday are open: that many "0"s padded with "1" to
        ' 25, then 50 "1"s closing the last two days. So {6, 6, 6, 6, 5} gives 9-B 4 × 6 + 5 = 29
        ' open hours, the 29 Kasifte shows for it.
        Dim sinif = Function(son As Integer()) String.Concat(son.Select(Function(s) New String("0"c, s).PadRight(25, "1"c))) & New String("1"c, 50)
        Using c As New SqliteConnection("Data Source=" & dosya)
            c.Open()
            ' isBlokBolme False here and True for BİYOLOJİ is what the TABLO_ATAMA check below
            ' sees as blocks 2,2 kept and 1,1 split.
            Ekle(c, "Dersler", "Ders_Kod", "MAT", "Ders_Adi", "MATEMATİK", "Ders_Toplam_Saati", 4, "Ders_Bloklari", "02020000000000", "Brans_Kod", "MAT", "Ders_Zaman_Tablosu", Hafta("1"), "isBlokBolme", False, "isBlokBirlestirme", False)
            Ekle(c, "Dersler", "Ders_Kod", "BIY", "Ders_Adi", "BİYOLOJİ", "Ders_Toplam_Saati", 2, "Ders_Bloklari", "02000000000000", "Brans_Kod", "BIY", "Ders_Zaman_Tablosu", Hafta(), "isBlokBolme", True, "isBlokBirlestirme", False)
            Ekle(c, "Siniflar", "Sinif_Kod", "9-A", "Sinif_Zaman_Tablosu", sinif({7, 7, 7, 7, 7}))
            Ekle(c, "Siniflar", "Sinif_Kod", "9-B", "Sinif_Zaman_Tablosu", sinif({6, 6, 6, 6, 5}))
            Ekle(c, "SinifOgleTatili", "Sinif_Kod", "9-A", "Gun", 0, "Sira", 0, "Baslama", 4)
            Ekle(c, "Bloklar", "Blok_Kardes_Sira_No", 1, "Ders_Kod", "MAT", "Sinif_Kod", "9-A")
            Ekle(c, "Bloklar", "Blok_Kardes_Sira_No", 1, "Ders_Kod", "BIY", "Sinif_Kod", "9-A")
            Ekle(c, "Bloklar", "Blok_Kardes_Sira_No", 1, "Ders_Kod", "MAT", "Sinif_Kod", "9-B")
            ' Ogr_EnFazlaSaat 6 appears as the 6 ending ALİ AK's row in the teacher lists; ZEHRA
            ' ÇELİK's 0 appears there as 16.
            Ekle(c, "Ogretmenler", "Ogr_Kod", "T1", "Ogr_Adi", "ALİ", "Ogr_Soyadi", "AK", "Ogr_Zaman_Tablosu", Hafta("", "11"), "Brans_Kod", "MAT", "Ogr_EnFazlaSaat", 6, "Ogr_KisaKodu", "AA")
            Ekle(c, "Ogretmenler", "Ogr_Kod", "T2", "Ogr_Adi", "ZEHRA", "Ogr_Soyadi", "ÇELİK", "Ogr_Zaman_Tablosu", Hafta(), "Brans_Kod", "BIY", "Ogr_EnFazlaSaat", 0, "Ogr_KisaKodu", "ZÇ")
            Ekle(c, "Branslar", "Brans_Kod", "MAT", "Brans_Adi", "MATEMATİK")
            Ekle(c, "Branslar", "Brans_Kod", "BIY", "Brans_Adi", "BİYOLOJİ")
            ' Each string is teacher, lesson, class, split on spaces. T1 and T2 both on MAT 9-B
            ' become teachers 1 and 2 of the same TABLO_SOD row, as the test checks.
            For Each ob In {"T1 MAT 9-A", "T1 MAT 9-B", "T2 MAT 9-B", "T2 BIY 9-A"}
                Dim p = ob.Split(" "c)
                Ekle(c, "Ogr_Bloklar", "Ogr_Kod", p(0), "Ders_Kod", p(1), "Sinif_Kod", p(2), "Blok_Kardes_Sira_No", 1)
            Next
        End Using
        ' The test types this path into Form44's TextBox8.
        Return dosya
    End Function

    ' A Progmatic record of n bytes: Int puts a 4-byte integer, Yazi a length byte and the text (Form29.KasifeAktarim.vb's
    ' structures).
    Private Class Kayit
        Public B() As Byte
        ''' <summary>
        ''' B is zero-filled at creation, and both writers return Me so that field writes chain.
        ''' </summary>
        Sub New(n As Integer)
            ReDim B(n - 1)
        End Sub
        Function Int(ofs As Integer, v As Integer) As Kayit
            ' Writes the four bytes in the machine's byte order at ofs to ofs + 3.
            BitConverter.GetBytes(v).CopyTo(B, ofs)
            Return Me
        End Function
        Function Yazi(ofs As Integer, s As String) As Kayit
            ' The length byte takes s.Length, so a text of 256 characters or more overflows it.
            ' The characters follow at ofs + 1, and ASCII turns any Turkish letter into "?".
            B(ofs) = s.Length
            Text.Encoding.ASCII.GetBytes(s).CopyTo(B, ofs + 1)
            Return Me
        End Function
    End Class

    ' Progmatic's folder C:\alfabe\Progmatic\01\ where MONO_IOMAP=all finds it: a C: folder in the working folder.
    ' Returns that C: folder. Lessons MATEMATIK (4 hours, 2+2) and FIZIK (2, 1+1); classes 9-A (periods 1-6) and
    ' 9-B (1-7); ALI AK (Monday's first two periods closed) and ZEHRA CELIK; common.prg: the lesson, its hours, its
    ' classes and teachers, and for a one-class record that class's first and last periods.
    Private Function Progmatic(dir As String) As String
        ' Under dir, which FreshDatabase makes the working folder, "C:" is an ordinary folder
        ' name, so the tree can be written and later deleted with the test's files.
        Dim klasor = Path.Combine(dir, "C:", "alfabe", "Progmatic", "01")
        Directory.CreateDirectory(klasor)
        ' A file is its records written back to back, so lesson.prg is 2 × 292 = 584 bytes and
        ' teacher.prg 2 × 7060.
        Dim yaz = Sub(ad As String, kayitlar As Kayit()) File.WriteAllBytes(Path.Combine(klasor, ad), kayitlar.SelectMany(Function(k) k.B).ToArray())
        yaz("lesson.prg", {New Kayit(292).Int(0, 11).Yazi(29, "MATEMATIK").Yazi(60, "MAT").Int(76, 4).Int(116, 2).Int(120, 2),
                           New Kayit(292).Int(0, 12).Yazi(29, "FIZIK").Yazi(60, "FIZ").Int(76, 2).Int(116, 1).Int(120, 1)})
        yaz("clss.prg", {New Kayit(1364).Int(0, 21).Yazi(29, "9-A"), New Kayit(1364).Int(0, 22).Yazi(29, "9-B")})
        Dim ogretmen = Function(id As Integer, ad As String, kisa As String, brans As String)
                           Dim k = New Kayit(7060).Int(0, id).Yazi(29, ad).Yazi(60, kisa).Yazi(73, brans)
                           For g = 0 To 4
                               For s = 0 To 15
                                   ' Sixteen bytes are written per day at a stride of 18, for five
                                   ' days from offset 336. They are 0 only for teacher 31 in the
                                   ' first day's first two slots and 1 elsewhere, which Form29's
                                   ' list shows as ALI AK's "0011111111111111".
                                   k.B(336 + 18 * g + s) = If(id = 31 And g = 0 And s < 2, 0, 1)
                               Next
                           Next
                           Return k
                       End Function
        yaz("teacher.prg", {ogretmen(31, "ALI AK", "AA", "MATEMATIK"), ogretmen(32, "ZEHRA CELIK", "ZC", "FIZIK")})
        Dim ortak = Function(ders As Integer, saat As Integer, siniflar As Integer(), ogretmenler As Integer(), son As Integer)
                        ' The class and teacher counts precede their id lists, which start at
                        ' offsets 56 and 260 with four bytes per id.
                        Dim k = New Kayit(2764).Int(8, ders).Int(12, saat).Int(52, siniflar.Length).Int(256, ogretmenler.Length)
                        For i = 0 To siniflar.Length - 1
                            k.Int(56 + 4 * i, siniflar(i))
                        Next
                        For i = 0 To ogretmenler.Length - 1
                            k.Int(260 + 4 * i, ogretmenler(i))
                        Next
                        For g = 0 To 4
                            ' The same pair is written for all five days. son is 6 and 7 on the
                            ' one-class records, matching 9-A's 1-6 and 9-B's 1-7 in the lists;
                            ' the two-class record gets 0.
                            k.Int(872 + 4 * g, 1).Int(900 + 4 * g, son)
                        Next
                        Return k
                    End Function
        ' Ids tie the files together: lessons 11 and 12, classes 21 and 22, teachers 31 and 32.
        ' This gives MATEMATIK in 9-A with ALI AK, FIZIK for 9-A and 9-B with ZEHRA CELIK, and
        ' MATEMATIK in 9-B with both teachers.
        yaz("common.prg", {ortak(11, 4, {21}, {31}, 6), ortak(12, 2, {21, 22}, {32}, 0), ortak(11, 4, {22}, {31, 32}, 7)})
        ' Returned so the test can remove the whole C: tree in its Finally block.
        Return Path.Combine(dir, "C:")
    End Function

    Private Function Satirlar(grid As DataGridView, ParamArray kolonlar As Integer()) As String
        ' Cells go through CStr, so an empty cell gives an empty string. Rows come in the grid's
        ' current order.
        Return String.Join(" / ", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", kolonlar.Select(Function(k) CStr(r.Cells(k).Value)))))
    End Function

    ' After a transfer: the lesson, teacher and class lists and Form11's view of the class in the given row.
    Private Function Kasifte(sinif As String) As String
        ' Showing the forms makes them load their lists from the database the transfer just wrote.
        Forms.Form4.Show()
        Forms.Form9.Show()
        Forms.Form7.Show()
        Dim f11 = Forms.Form11
        f11.Show()
        ' First throws if no row's second cell equals sinif, so a missing class fails the test
        ' here.
        f11.DataGridView3.CurrentCell = f11.DataGridView3.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = sinif).Cells(1)
        Return Satirlar(Forms.Form4.DataGridView1, 3, 4, 5, 6, 7) & vbLf & Satirlar(Forms.Form9.DataGridView1, 5, 7, 6, 4) & vbLf &
            Satirlar(Forms.Form7.DataGridView1, 1, 4) & vbLf & f11.Label5.Text & " " & Satirlar(f11.DataGridView1, 4, 1, 7)
    End Function

    <Fact>
    Public Sub Bilsa_verileri_okunur_ve_kasife_aktarilir()
        Dim dir = FreshDatabase()
        Dim dosya = Bilsa(dir)
        ' This lesson exists before the transfer, and it is missing from the lesson list Kasifte
        ' returns afterwards.
        Dim eski As New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
        eski.Insert(1, "ESKİ DERS", "ESK", 1, 1, 0, 0, 0, 0, 0, 0, False, False, 0, "")
        ' Yes answers the transfer's first message box and OK any later one; Skip(1) below expects
        ' exactly one later box.
        AnswerDialogs(DialogResult.Yes)
        Dim listeler As String = Nothing
        InDialog("Form28") = Sub(f28)
                                 ' Registered inside Form28's action rather than up front, because
                                 ' each InDialog entry is removed once used and Form44 opens
                                 ' modally inside Button1's click.
                                 InDialog("Form44") = Sub(f)
                                                          Dim f44 = DirectCast(f, Kasif.Form44)
                                                          f44.TextBox8.Text = dosya
                                                          f44.Button1.PerformClick()
                                                          ' The four lists are captured after reading and
                                                          ' before Button2 transfers them.
                                                          listeler = Satirlar(f44.DataGridView1, 1, 2, 3, 4) & vbLf & Satirlar(f44.DataGridView2, 1, 3, 4, 7) & vbLf &
                                                              Satirlar(f44.DataGridView3, 1, 2, 6, 9, 12, 13) & vbLf & Satirlar(f44.DataGridView4, 1, 2, 4)
                                                          f44.Button2.PerformClick()
                                                          f.Close()
                                                      End Sub
                                 DirectCast(f28, Kasif.Form28).Button1.PerformClick()
                                 f28.Close()
                             End Sub
        ' Label19 opens Form28 modally, and all the nested actions above run before this call
        ' returns.
        ClickOn(Forms.Form1.Label19)
        ' 9-B's six periods Monday to Thursday and five on Friday appear in the class list as 1-6
        ' and 1-5.
        Assert.Equal("ALİ AK|AA0|MATEMATİK|6 / ZEHRA ÇELİK|ZÇ1|BİYOLOJİ|16" & vbLf &
                     "MATEMATİK|4|2+2|H / BİYOLOJİ|2|2|E" & vbLf &
                     "9-A|1-7|1-7|MATEMATİK~BİYOLOJİ|E|5 / 9-B|1-6|1-5|MATEMATİK|H|1" & vbLf &
                     "9-A|MATEMATİK|ALİ AK / 9-B|MATEMATİK|ALİ AK~ZEHRA ÇELİK / 9-A|BİYOLOJİ|ZEHRA ÇELİK", listeler)
        ' Skip(1) drops the box answered Yes.
        Assert.Equal({"          BİLGİLERİNİZ KAŞİF PROGRAMINIZA BAŞARIYLA AKTARILDI."}, Texts.Skip(1))
        ' BİYOLOJİ may be split: its blocks are single hours. ALİ AK's Tuesday's first two hours are closed.
        Assert.Equal("1|1|2,2 1|2|2,2 2|1|1,1", CStr(Sql(dir, "SELECT group_concat(x, ' ') FROM (SELECT DERS_ID || '|' || SINIF_ID_1 || '|' || (SELECT group_concat(SURE) FROM TABLO_ATAMA WHERE SOD_ID = s.[INDEX]) AS x FROM TABLO_SOD s)")))
        ' Row 2, MATEMATİK in 9-B, holds both teachers, with -1 in the unused third slot.
        Assert.Equal("1|2|-1", CStr(Sql(dir, "SELECT OGRETMEN_ID_1 || '|' || OGRETMEN_ID_2 || '|' || OGRETMEN_ID_3 FROM TABLO_SOD WHERE [INDEX] = 2")))
        Assert.Equal("0011111111111111", CStr(Sql(dir, "SELECT substr(KAPALI_SAAT_TABLOSU_1, 17, 16) FROM TABLO_OGRETMEN WHERE [INDEX] = 1")))
        ' 9-A's 35 is 5 × 7 open periods and 9-B's 29 is 4 × 6 + 5. ESKİ DERS is absent from the
        ' lesson list, so after the confirmed transfer only the imported lessons remain.
        Assert.Equal("BİYOLOJİ|BIY1|2|2|Evet / MATEMATİK|MAT0|4|22|Hayır" & vbLf & "ALİ AK|AA0|MATEMATİK|6 / ZEHRA ÇELİK|ZÇ1|BİYOLOJİ|16" & vbLf &
                     "9-A|35 / 9-B|29" & vbLf & "35/6 BİYOLOJİ|2|- / MATEMATİK|22|-", Kasifte("9-A"))
    End Sub

    <Fact>
    Public Sub Progmatic_verileri_okunur_duzeltilir_ve_kasife_aktarilir()
        Dim dir = FreshDatabase()
        Dim c = Progmatic(dir)
        Try
            ' OK answers the first message box and Yes the second; any later box gets OK.
            AnswerDialogs(DialogResult.OK, DialogResult.Yes)
            Dim listeler As String = Nothing
            InDialog("Form28") = Sub(f28)
                                     InDialog("Form29") = Sub(f)
                                                              Dim f29 = DirectCast(f, Kasif.Form29)
                                                              ' No path is typed: Button1 finds the folder that
                                                              ' Progmatic wrote under the working folder.
                                                              f29.Button1.PerformClick()
                                                              listeler = Satirlar(f29.DataGridView1, 1, 2, 7, 8) & vbLf & Satirlar(f29.DataGridView2, 1, 3, 4) & vbLf &
                                                                  Satirlar(f29.DataGridView3, 1, 2, 6, 7) & vbLf & Satirlar(f29.DataGridView4, 1, 2, 4)
                                                              ' A lesson's blocks and a class's Friday are corrected in Form30 and Form31.
                                                              InDialog("Form30") = Sub(f30)
                                                                                       ' 3+1 still sums to the lesson's 4 hours, so Form30
                                                                                       ' accepts it, unlike the 3+2 of the last test.
                                                                                       DirectCast(f30, Kasif.Form30).TextBox1.Text = "3+1"
                                                                                       DirectCast(f30, Kasif.Form30).Button1.PerformClick()
                                                                                   End Sub
                                                              ' Each InDialog entry is set before its Raise,
                                                              ' because the double-click opens the dialog modally
                                                              ' and returns only after it closes. Cell (1, 0) is
                                                              ' column 1 of the first row, MATEMATIK.
                                                              Raise(f29, "DataGridView2_CellDoubleClick", f29.DataGridView2, New DataGridViewCellEventArgs(1, 0))
                                                              InDialog("Form31") = Sub(f31)
                                                                                       ' Setting this to 4 makes 9-A's Friday periods 1-4,
                                                                                       ' as the line appended below shows.
                                                                                       DirectCast(f31, Kasif.Form31).NumericUpDown10.Value = 4
                                                                                       DirectCast(f31, Kasif.Form31).Button1.PerformClick()
                                                                                   End Sub
                                                              Raise(f29, "DataGridView3_CellDoubleClick", f29.DataGridView3, New DataGridViewCellEventArgs(1, 0))
                                                              ' Only 9-A's sixth column changes, from 1-6 to 1-4,
                                                              ' while MATEMATIK's blocks read 3+1.
                                                              listeler &= vbLf & Satirlar(f29.DataGridView2, 4) & " " & Satirlar(f29.DataGridView3, 2, 6)
                                                              f29.Button2.PerformClick()
                                                              f.Close()
                                                          End Sub
                                     ' Button2 of Form28 opens Form29, where Bilsa's test used
                                     ' Button1 for Form44.
                                     DirectCast(f28, Kasif.Form28).Button2.PerformClick()
                                     f28.Close()
                                 End Sub
            ClickOn(Forms.Form1.Label19)
            Assert.Equal("ALI AK|AA|8|0011111111111111 / ZEHRA CELIK|ZC|6|1111111111111111" & vbLf &
                         "MATEMATIK|4|2+2 / FIZIK|2|1+1" & vbLf &
                         "9-A|1-6|1-6|MATEMATIK~FIZIK / 9-B|1-7|1-7|FIZIK~MATEMATIK" & vbLf &
                         "9-A|MATEMATIK|ALI AK / 9-A~9-B|FIZIK|ZEHRA CELIK / 9-B|MATEMATIK|ALI AK~ZEHRA CELIK" & vbLf &
                         "3+1 / 1+1 1-6|1-4 / 1-7|1-7", listeler)
            ' Last is used because the answered boxes and any cancelled dialogs come earlier in
            ' Texts.
            Assert.Equal("          BİLGİLERİNİZ KAŞİF PROGRAMINIZA BAŞARIYLA AKTARILDI.", Texts.Last())
            ' FIZIK is a single TABLO_SOD row holding both 9-A and 9-B as SINIF_ID_1 and
            ' SINIF_ID_2. Both MATEMATIK rows carry the 3,1 blocks set in Form30.
            Assert.Equal("1|1|-1|3,1 2|1|2|1,1 1|2|-1|3,1", CStr(Sql(dir, "SELECT group_concat(x, ' ') FROM (SELECT DERS_ID || '|' || SINIF_ID_1 || '|' || SINIF_ID_2 || '|' || (SELECT group_concat(SURE) FROM TABLO_ATAMA WHERE SOD_ID = s.[INDEX]) AS x FROM TABLO_SOD s)")))
            ' 9-A's 28 is 4 × 6 + 4 after the Friday change. The 6 in Form11's 28/6 matches the 4
            ' + 2 hours of MATEMATIK and FIZIK given to 9-A.
            Assert.Equal("FIZIK|FIZ|2|11|Hayır / MATEMATIK|MAT|4|31|Hayır" & vbLf & "ALI AK|AA|MATEMATIK|16 / ZEHRA CELIK|ZC|FIZIK|16" & vbLf &
                         "9-A|28 / 9-B|35" & vbLf & "28/6 FIZIK|11|9-B / MATEMATIK|31|-", Kasifte("9-A"))
        Finally
            ' Runs whether or not an assertion fails, removing the C: tree from the test's folder.
            Directory.Delete(c, True)
        End Try
    End Sub

    <Fact>
    Public Sub Eksik_bilgide_uyarir_ve_onaylanmayan_aktarim_bir_sey_silmez()
        Dim dir = FreshDatabase()
        ' This lesson must survive the refused transfer, checked by the count of 1 at the end.
        Dim eski As New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
        eski.Insert(1, "ESKİ DERS", "ESK", 1, 1, 0, 0, 0, 0, 0, 0, False, False, 0, "")
        ' Only message boxes take answers: the four OKs go to the four warnings and No to the
        ' transfer's confirmation. Form45, opened by the help label, is not a message box, so the
        ' answerer records its name and cancels it without using an answer.
        AnswerDialogs(DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.No)
        Forms.Form44 = Nothing            ' closed dialogs of an earlier test keep their lists
        Forms.Form29 = Nothing
        Dim f44 = Forms.Form44
        f44.Show()
        f44.Button1.PerformClick()        ' no file chosen
        f44.Button2.PerformClick()        ' nothing read
        ClickOn(f44.Label6)               ' help
        Dim f29 = Forms.Form29
        f29.Show()
        f29.Button1.PerformClick()        ' no Progmatic folder
        ' A row added directly gives the double-click below a lesson to edit without reading any
        ' files.
        f29.DataGridView2.Rows.Add("11", "MATEMATIK", "MAT", "4", "2+2")
        InDialog("Form30") = Sub(f)
                                 ' 3+2 sums to 5 against the row's 4 hours, so Form30 warns and
                                 ' stays open, and the action closes it itself.
                                 DirectCast(f, Kasif.Form30).TextBox1.Text = "3+2"
                                 DirectCast(f, Kasif.Form30).Button1.PerformClick()
                                 f.Close()
                             End Sub
        Raise(f29, "DataGridView2_CellDoubleClick", f29.DataGridView2, New DataGridViewCellEventArgs(1, 0))
        f29.Button2.PerformClick()        ' not confirmed
        Assert.Equal("2+2", f29.DataGridView2.Rows(0).Cells(4).Value)
        ' Only the first two words of each trimmed text are compared, in the order the boxes and
        ' the cancelled Form45 opened.
        Assert.Equal({"Lutfen Once", "Aktarılacak Bilgi", "Form45", "Progmatic Programı", "DERS DAĞILIMINIZ", "Kaşif Programınızdaki"},
                     Texts.Select(Function(t) String.Join(" ", Trim(t).Split(" "c).Take(2))))
        Assert.Equal(1L, Sql(dir, "SELECT COUNT(*) FROM TABLO_DERS"))
    End Sub
End Class
