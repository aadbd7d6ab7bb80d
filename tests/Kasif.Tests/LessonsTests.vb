' Lessons: Form4 lists and deletes, Form5 adds and edits, Form6 sets the open hours, Form38 colours.

Public Class LessonsTests


    ' Button1 of Form4 opens Form5 for a new lesson; fills and saves it.
    Private Sub YeniDers(ad As String, kisa As String, hds As Integer, dagilim As String)
        ' Registered before Button1 opens Form5 modally, since the click returns only after the
        ' dialog closes.
        InDialog("Form5") = Sub(f)
                                Dim f5 = DirectCast(f, Kasif.Form5)
                                f5.TextBox1.Text = ad
                                f5.TextBox2.Text = kisa
                                f5.NumericUpDown1.Value = hds
                                f5.TextBox3.Text = dagilim
                                f5.Button1.PerformClick()
                                If Not f5.IsDisposed Then f5.Close()   ' not saved: the user gives up
                            End Sub
        Forms.Form4.Button1.PerformClick()
    End Sub

    ' Double-click on a row of Form4's list opens Form5 filled from it; edit is done there.
    Private Sub DersiDuzenle(satir As Integer, edit As Action(Of Kasif.Form5))
        InDialog("Form5") = Sub(f)
                                edit(DirectCast(f, Kasif.Form5))
                                DirectCast(f, Kasif.Form5).Button1.PerformClick()
                            End Sub
        ' Column 3 of row satir is the name cell that a user would double-click.
        Raise(Forms.Form4, "DataGridView1_CellDoubleClick", Forms.Form4.DataGridView1, New DataGridViewCellEventArgs(3, satir))
    End Sub

    <Fact>
    Public Sub Ders_eklenir_listelenir_ve_guncellenir()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Forms.Form4.Show()
        ' "221" is read digit by digit as blocks 2, 2 and 1, the DAGILIM values checked below.
        YeniDers("MATEMATİK", "MAT", 5, "221")
        YeniDers("BEDEN EĞİTİMİ", "BED", 2, "2")
        Dim grid = Forms.Form4.DataGridView1
        Assert.Equal("2", Forms.Form4.Label2.Text)
        ' Row 0 is BEDEN EĞİTİMİ although it was added second. Only column 0 and columns 3 to 7
        ' are compared.
        Assert.Equal("2|BEDEN EĞİTİMİ|BED|2|2|Hayır", String.Join("|", grid.Rows(0).Cells.Cast(Of DataGridViewCell).Where(Function(c) c.ColumnIndex = 0 OrElse c.ColumnIndex > 2 AndAlso c.ColumnIndex < 8).Select(Function(c) c.Value)))
        ' A new lesson starts neither splittable nor joinable, with 136 characters other than "0"
        ' in its hour table.
        Assert.Equal("5|2|2|1|0|0|0|0|136", CStr(Sql(dir, "SELECT HDS || '|' || DAGILIM_1 || '|' || DAGILIM_2 || '|' || DAGILIM_3 || '|' || DAGILIM_4 || '|' || DAGILIM_7 || '|' || BOLUNEBILIR || '|' || BIRLESEBILIR || '|' || length(replace(DERS_SAAT_TABLOSU, '0', '')) FROM TABLO_DERS WHERE [INDEX] = 1")))

        Dim dolu As String = Nothing
        DersiDuzenle(1, Sub(f5)
                            ' Read before the edits, to show that Form5 was filled from
                            ' MATEMATİK's row.
                            dolu = f5.TextBox1.Text & "|" & f5.TextBox3.Text & "|" & f5.NumericUpDown1.Value & "|" & f5.RadioButton2.Checked
                            f5.TextBox1.Text = "MATEMATİK 9"
                            f5.NumericUpDown1.Value = 4
                            f5.TextBox3.Text = "22"
                            f5.RadioButton4.Checked = True
                        End Sub)
        Assert.Equal("MATEMATİK|221|5|True", dolu)
        ' The count stays 2, so editing updates the row rather than adding one.
        Assert.Equal("2", Forms.Form4.Label2.Text)
        Assert.Equal("MATEMATİK 9|22|Evet", grid.Rows(1).Cells(3).Value & "|" & grid.Rows(1).Cells(6).Value & "|" & grid.Rows(1).Cells(8).Value)
        Assert.Equal({"DERSİNİZ BAŞARIYLA KAYDEDİLDİ", "DERSİNİZ BAŞARIYLA KAYDEDİLDİ", "DERSİNİZ BAŞARIYLA GÜNCELLENDİ"}, Texts)
    End Sub

    <Fact>
    Public Sub Adsiz_ya_da_saate_uymayan_dagilimli_ders_kaydedilmez()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Forms.Form4.Show()
        YeniDers("", "MAT", 5, "221")
        ' With 5 hours, both "22" and "2+21" get the same distribution warning. Form5 then stays
        ' open, and YeniDers closes it.
        YeniDers("MATEMATİK", "MAT", 5, "22")
        YeniDers("MATEMATİK", "MAT", 5, "2+21")
        Assert.Equal(3, Texts.Count)
        Assert.Equal("LÜTFEN DERSİN ADINI VE KISA ADINI GİRİNİZ.", Texts(0))
        Assert.StartsWith("DERS DAĞILIMINIZ HAFTALIK DERS SAATİ İLE UYUMLU DEĞİL", Texts(1))
        Assert.Equal(Texts(1), Texts(2))
        Assert.Equal(0L, Sql(dir, "SELECT COUNT(*) FROM TABLO_DERS"))
    End Sub

    <Fact>
    Public Sub Dagilimi_degisen_dersin_bloklari_yeniden_olusur()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Forms.Form4.Show()
        YeniDers("MATEMATİK", "MAT", 5, "221")
        ' The lesson is given to a class (SOD 4) with its blocks 2,2,1, one of them placed.
        Sql(dir, "INSERT INTO TABLO_SOD ([INDEX], DERS_ID) VALUES (4, 1)")
        ' Three blocks: the first placed on day 1 at hour 3, the other two with -1 and unplaced.
        Sql(dir, "INSERT INTO TABLO_ATAMA ([INDEX], SOD_ID, SURE, GUN_ID, SAAT_ID, YERLESTIMI, CAKILDIMI) VALUES (1, 4, 2, 1, 3, 1, 0), (2, 4, 2, -1, -1, 0, 0), (3, 4, 1, -1, -1, 0, 0)")
        ' Changing 221 to 32 replaces all three blocks, the placed one included, with unplaced
        ' blocks of 3 and 2.
        DersiDuzenle(0, Sub(f5) f5.TextBox3.Text = "32")
        Assert.Equal("3,-1,0|2,-1,0", CStr(Sql(dir, "SELECT group_concat(SURE || ',' || GUN_ID || ',' || YERLESTIMI, '|') FROM TABLO_ATAMA WHERE SOD_ID = 4")))
        DersiDuzenle(0, Sub(f5) f5.RadioButton1.Checked = True)   ' splittable: 1-hour blocks
        ' Splittable turns the 5 hours into five blocks of 1.
        Assert.Equal("1,1,1,1,1", CStr(Sql(dir, "SELECT group_concat(SURE) FROM TABLO_ATAMA WHERE SOD_ID = 4")))
        Sql(dir, "UPDATE TABLO_ATAMA SET GUN_ID = 2 WHERE [INDEX] = 1")
        DersiDuzenle(0, Sub(f5) f5.TextBox1.Text = "MATEMATİK 10")   ' same distribution: blocks and placement stay
        Assert.Equal("2,-1,-1,-1,-1", CStr(Sql(dir, "SELECT group_concat(GUN_ID) FROM TABLO_ATAMA WHERE SOD_ID = 4")))
    End Sub

    <Fact>
    Public Sub Silinen_ders_kisitlamalari_atamalari_ve_yerlesimleriyle_gider()
        Dim dir = FreshDatabase()
        AnswerDialogs(DialogResult.Yes)
        Forms.Form4.Show()
        YeniDers("MATEMATİK", "MAT", 5, "221")
        YeniDers("FİZİK", "FİZ", 2, "2")
        Sql(dir, "INSERT INTO TABLO_SOD ([INDEX], DERS_ID) VALUES (4, 1), (5, 2)")
        Sql(dir, "INSERT INTO TABLO_ATAMA ([INDEX], SOD_ID) VALUES (1, 4), (2, 5)")
        Sql(dir, "INSERT INTO TABLO_DERS_VS_DERS_KISITLAMA ([INDEX], DERS_ID_1, DERS_ID_2, KISITLAMA_TIPI) VALUES (1, 2, 1, 3)")
        Sql(dir, "INSERT INTO TABLO_DERS_SAATI_KISITLAMA ([INDEX], DERS_ID) VALUES (1, 1)")
        Dim grid = Forms.Form4.DataGridView1
        grid.CurrentCell = grid.Rows(1).Cells(3)           ' MATEMATİK, INDEX 1
        ' Yes confirms the deletion.
        Forms.Form4.Button2.PerformClick()
        Assert.Equal("DERSİNİZ BAŞARIYLA SİLİNDİ", Texts.Last())
        Assert.Equal("1", Forms.Form4.Label2.Text)
        ' Deleting lesson 1 removes SOD 4 and its assignment. It also removes the lesson-vs-lesson
        ' rule that names lesson 1 as DERS_ID_2, and its hour rule. FİZİK's SOD 5 and assignment
        ' are left.
        Assert.Equal("2|5|5|0|0", CStr(Sql(dir, "SELECT (SELECT group_concat([INDEX]) FROM TABLO_DERS) || '|' || (SELECT group_concat([INDEX]) FROM TABLO_SOD) || '|' || (SELECT group_concat(SOD_ID) FROM TABLO_ATAMA) || '|' || (SELECT COUNT(*) FROM TABLO_DERS_VS_DERS_KISITLAMA) || '|' || (SELECT COUNT(*) FROM TABLO_DERS_SAATI_KISITLAMA)")))
    End Sub

    <Fact>
    Public Sub Saat_tablosu_secilen_derse_islenir()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Forms.Form4.Show()
        YeniDers("MATEMATİK", "MAT", 5, "221")
        YeniDers("FİZİK", "FİZ", 2, "2")
        ' Called again so Texts holds only Form6's messages and the confirmation gets Yes.
        AnswerDialogs(DialogResult.Yes)
        Dim satirlar As New List(Of Integer)
        ' The first opening only counts Form6's TABLO rows. The second ticks MATEMATİK, clicks K1
        ' and applies.
        For Each kez In {1, 2}
            InDialog("Form6") = Sub(f)
                                    Dim f6 = DirectCast(f, Kasif.Form6)
                                    satirlar.Add(f6.TABLO.Rows.Count)
                                    If kez = 2 Then
                                        f6.DataGridView1.CurrentCell = f6.DataGridView1.Rows(1).Cells(0)   ' MATEMATİK
                                        f6.DataGridView1.Rows(1).Cells(0).Value = True
                                        ClickOn(f6.K1)
                                        f6.Button1.PerformClick()
                                    End If
                                    f.Close()
                                End Sub
            Forms.Form4.Button3.PerformClick()
        Next
        Assert.Equal({7, 7}, satirlar)
        Assert.Equal("AÇIK KAPALI SAATLERİNİZ SEÇİLEN DERSLERE BAŞARIYLA İŞLENDİ", Texts.Last())
        Assert.Equal(StrDup(18, "0") & StrDup(16, "0") & "0" & StrDup(16, "1"), Left(CStr(Sql(dir, "SELECT DERS_SAAT_TABLOSU FROM TABLO_DERS WHERE [INDEX] = 1")), 51))
        ' FİZİK was not ticked, so it keeps the 136 "1"s a new lesson gets.
        Assert.Equal(StrDup(136, "1"), CStr(Sql(dir, "SELECT DERS_SAAT_TABLOSU FROM TABLO_DERS WHERE [INDEX] = 2")))
    End Sub

    <Fact>
    Public Sub Otomatik_renklendirme_derslere_farkli_renk_verir()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Forms.Form4.Show()
        YeniDers("MATEMATİK", "MAT", 5, "221")
        YeniDers("FİZİK", "FİZ", 2, "2")
        YeniDers("KİMYA", "KİM", 2, "2")
        AnswerDialogs(DialogResult.Yes)
        Dim renkler As New List(Of Integer)
        InDialog("Form38") = Sub(f)
                                 Dim f38 = DirectCast(f, Kasif.Form38)
                                 ' After Button1's automatic colouring, each row's column 2
                                 ' background holds that lesson's colour.
                                 f38.Button1.PerformClick()
                                 For Each r As DataGridViewRow In f38.DataGridView1.Rows
                                     renkler.Add(r.Cells(2).Style.BackColor.ToArgb())
                                 Next
                                 f.Close()
                             End Sub
        Forms.Form4.Button4.PerformClick()
        Assert.Equal("DERSLERİNİZ BAŞARIYLA RENKLENDİRİLDİ", Texts.Last())
        Assert.Equal(3, renkler.Distinct().Count())
        ' Form4's first row holds the same colour in column 1 as an ARGB integer.
        Assert.Equal(renkler(0), CInt(Forms.Form4.DataGridView1.Rows(0).Cells(1).Value))
        Assert.Equal(3L, Sql(dir, "SELECT COUNT(DISTINCT RENK) FROM TABLO_DERS WHERE RENK <> -1"))
    End Sub
End Class
