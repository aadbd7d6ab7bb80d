' Classes and setup: Form7 classes, Form2 setup information (TABLO_GUN), Form3 period times (TABLO_SAAT).

Public Class SetupTests


    Private Function Satir(grid As DataGridView, i As Integer) As String
        ' Joins a row's cell values with "|" so a whole row can be compared as one string.
        Return String.Join("|", grid.Rows(i).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
    End Function

    Private Sub CiftTikla(f As Form, satir As Integer)
        ' Always raises on Form7's grid, at column 1 of the given row, whatever form f is.
        Raise(f, "DataGridView1_CellDoubleClick", Forms.Form7.DataGridView1, New DataGridViewCellEventArgs(1, satir))
    End Sub

    <Fact>
    Public Sub Sinif_eklenir_guncellenir_ve_Form11_ders_saatini_okur()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Dim f = Forms.Form7
        f.Show()
        f.TextBox1.Text = "9-A"
        f.ComboBox1.SelectedIndex = 2
        f.ComboBox2.SelectedIndex = 6
        ' With the other days at 1-8, the total is 4 × 8 + 6 = 38, as the row asserted below
        ' shows.
        f.NumericUpDown10.Value = 6                       ' Cuma 1-6, the other days 1-8
        f.Button3.PerformClick()
        f.TextBox1.Text = "10-A"
        f.Button3.PerformClick()
        Assert.Equal("2", f.Label36.Text)
        ' Row 0 is 10-A with index 2, and the combo indexes 2 and 6 show as SAY and SBS4.
        Assert.Equal("2|10-A|SAY|SBS4|38", Satir(f.DataGridView1, 0))

        ' Double-clicking row 1 (9-A) loads it back into the editor, so the next Button3 updates
        ' it instead of adding a class.
        CiftTikla(f, 1)
        Assert.Equal("9-A|2|6|1|6", f.TextBox1.Text & "|" & f.ComboBox1.SelectedIndex & "|" & f.ComboBox2.SelectedIndex & "|" & f.NumericUpDown9.Value & "|" & f.NumericUpDown10.Value)
        f.TextBox1.Text = "9-B"
        f.ComboBox1.SelectedIndex = 1
        f.NumericUpDown1.Value = 2
        ' One day now runs from 2 to 7, which is 6 periods instead of 8, so the total drops from
        ' 38 to 36.
        f.NumericUpDown2.Value = 7
        f.Button3.PerformClick()
        Assert.Equal("1|9-B|EA|SBS4|36", Satir(f.DataGridView1, 1))
        ' Two entry/exit rows whose HAFTA_NO and weekend columns sum to 0, and TABLO_SINIF still
        ' holds exactly two rows: the edit added none.
        Assert.Equal("2|0|0|0", CStr(Sql(dir, "SELECT count(*) || '|' || sum(HAFTA_NO) || '|' || sum(CUMARTESI_GIRIS + PAZAR_CIKIS) || '|' || (SELECT count(*) - 2 FROM TABLO_SINIF) FROM TABLO_SINIF_GIRIS_CIKIS")))
        ' Two adds and one update each report success.
        Assert.Equal({"SINIFINIZ BAŞARIYLA KAYDEDİLDİ", "SINIFINIZ BAŞARIYLA KAYDEDİLDİ", "SINIFINIZ BAŞARIYLA KAYDEDİLDİ"}, Texts)

        Forms.Form11.Show()
        Dim g3 = Forms.Form11.DataGridView3
        ' Finds 9-B by name rather than assuming its position in Form11's grid.
        g3.CurrentCell = g3.Rows(g3.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value = "9-B").Index).Cells(1)
        Assert.Equal("1|9-B|EA|SBS4", Satir(g3, g3.CurrentRow.Index))
        ' The 36 before the slash is the weekly total that Form7 computed for 9-B.
        Assert.Equal("36/0", Forms.Form11.Label5.Text)
    End Sub

    <Fact>
    Public Sub Eksik_ve_hatali_sinif_kaydedilmez()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Dim f = Forms.Form7
        f.Show()
        ' Each of the three clicks leaves one message, and none of them saves a class.
        f.Button3.PerformClick()
        f.TextBox1.Text = "9-A"
        f.NumericUpDown3.Value = 5
        f.NumericUpDown4.Value = 4
        f.Button3.PerformClick()
        f.NumericUpDown3.Value = 0
        f.Button3.PerformClick()
        Assert.Equal(3, Texts.Count)
        Assert.Equal("LÜTFEN SINIFIN ADINI GİRİNİZ", Texts(0))
        Assert.StartsWith("İLK DERS SON DERSTEN SONRA OLAMAZ", Texts(2))
        Assert.Equal(0L, Sql(dir, "SELECT count(*) FROM TABLO_SINIF"))
    End Sub

    <Fact>
    Public Sub Sinif_silinince_dersleri_ve_atamalari_silinir()
        Dim dir = FreshDatabase()
        Dim sinif As New Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter
        sinif.sinif_ekle(1, "9-A", 0, 0)
        sinif.sinif_ekle(2, "9-B", 0, 0)
        Sql(dir, "INSERT INTO TABLO_SINIF_GIRIS_CIKIS VALUES (1, 1, 0, 1, 8, 1, 8, 1, 8, 1, 8, 1, 8, 0, 0, 0, 0), (2, 2, 0, 1, 8, 1, 8, 1, 8, 1, 8, 1, 8, 0, 0, 0, 0)")
        ' SOD 1: 9-A alone; SOD 2: 9-B with 9-A in its second slot (a joint lesson); SOD 3: 9-B alone.
        Sql(dir, "INSERT INTO TABLO_SOD ([INDEX], SINIF_ID_1, SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, SINIF_ID_5, SINIF_ID_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9, SINIF_ID_10) VALUES " &
                 "(1, 1, -1, -1, -1, -1, -1, -1, -1, -1, -1), (2, 2, 1, -1, -1, -1, -1, -1, -1, -1, -1), (3, 2, -1, -1, -1, -1, -1, -1, -1, -1, -1)")
        Sql(dir, "INSERT INTO TABLO_ATAMA ([INDEX], SOD_ID) VALUES (1, 1), (2, 1), (3, 2), (4, 3)")
        ' The first delete confirmation is answered No and the second Yes.
        AnswerDialogs(DialogResult.No, DialogResult.Yes)
        Dim f = Forms.Form7
        f.Show()
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(1)
        f.Button2.PerformClick()
        ' After No, nothing is removed.
        Assert.Equal("2|3|4", CStr(Sql(dir, "SELECT (SELECT count(*) FROM TABLO_SINIF) || '|' || (SELECT count(*) FROM TABLO_SOD) || '|' || (SELECT count(*) FROM TABLO_ATAMA)")))
        ' Deleting 9-A removes its entry/exit row, SOD 1, the joint SOD 2 where 9-A sits in the
        ' second slot, and assignments 1-3 that hang on them, while 9-B's SOD 3 and assignment 4
        ' stay.
        f.Button2.PerformClick()
        Assert.Equal("1", f.Label36.Text)
        Assert.Equal("2|2|3|4", CStr(Sql(dir, "SELECT (SELECT group_concat([INDEX]) FROM TABLO_SINIF) || '|' || (SELECT group_concat(SINIF_ID) FROM TABLO_SINIF_GIRIS_CIKIS) || '|' || (SELECT group_concat([INDEX]) FROM TABLO_SOD) || '|' || (SELECT group_concat([INDEX]) FROM TABLO_ATAMA)")))
        Assert.Equal("SINIFINIZ BAŞARIYLA SİLİNDİ", Texts(2))
    End Sub

    <Fact>
    Public Sub Ders_saatleri_kaydedilir_ve_Form20_okur()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Dim f = Forms.Form3
        f.Show()
        Assert.Equal("1. DERS|00:00|00:00|00:00|00:00", Satir(f.DataGridView1, 0))
        ' A time written as "8:5" is saved as 08:05.
        f.DataGridView1.Rows(0).Cells(1).Value = "8:5"
        f.DataGridView1.Rows(0).Cells(2).Value = "08:45"
        f.DataGridView1.Rows(2).Cells(1).Value = "10:00"
        ' An hour of 25 is rejected, and the whole save is refused, so no time is stored.
        f.DataGridView1.Rows(2).Cells(4).Value = "25:00"
        f.Button1.PerformClick()
        Assert.Equal("3. DERSİN HAFTA SONU ÇIKIŞ SAATİ HATALI. SAATLERİ SS:DD BİÇİMİNDE GİRİNİZ (ÖRNEK 08:30).", Texts(0))
        Assert.Equal(0L, Sql(dir, "SELECT count(*) FROM TABLO_SAAT WHERE SAAT_ADI <> '00:00'"))
        f.DataGridView1.Rows(2).Cells(4).Value = ""
        f.Button1.PerformClick()
        ' INDEX = (column − 1) × 16 + row: row 0 column 1 is 0, row 2 column 1 is 2, row 0 column
        ' 2 is 16, and the emptied row 2 column 4 is 50, stored as 00:00.
        Assert.Equal("08:05|10:00|08:45|00:00", CStr(Sql(dir, "SELECT group_concat(SAAT_ADI, '|') FROM (SELECT SAAT_ADI FROM TABLO_SAAT WHERE [INDEX] IN (0, 16, 2, 50) ORDER BY [INDEX])")))

        Forms.Form20.Show()
        Assert.Equal("08:05|08:45", Satir(Forms.Form20.hi, 0))
        ' Row 3 is the last row with a time, so max_saat is 3.
        Assert.Equal(3, Forms.Form20.max_saat)
    End Sub

    <Fact>
    Public Sub Kurulum_bilgileri_kaydedilir_ve_Form47_okur()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Dim f = Forms.Form2
        f.Show()
        Assert.Equal("0|PAZARTESİ|PZT", Satir(f.DataGridView1, 0))
        f.DataGridView1.Rows(5).Cells(1).Value = "CUMARTESİ (ETÜT)"
        f.TextBox1.Text = "okul34"
        f.TextBox2.Text = "gizli"
        ' The trailing space is trimmed before saving, as Form47 reads back "KASIF OKUL".
        f.TextBox3.Text = "KASIF OKUL "
        f.Button1.PerformClick()
        Assert.Equal("KURULUM BİLGİLERİNİZ BAŞARIYLA KAYDEDİLDİ", Texts(0))
        Assert.Equal("CUMARTESİ (ETÜT)", Sql(dir, "SELECT GUN_ADI FROM TABLO_GUN WHERE [INDEX] = 5"))

        ' Form47 reads the login in its Load; its Shown handler goes on to the online accounts of Form46's session.
        Forms.Form47.Show()
        Assert.Equal("okul34|gizli|KASIF OKUL", Forms.Form47.Kullanici_Adi & "|" & Forms.Form47.Sifresi & "|" & Forms.Form47.Gonderen_Adi)
    End Sub
End Class
