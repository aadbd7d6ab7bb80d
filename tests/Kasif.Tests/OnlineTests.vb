' Online teacher accounts and SMS: Form46, Form47, Form48, Form49, from behind the licence checks (Form16's
' Button3 refuses with the licence stand-in, so each test sets Form46.okul_index_ksf and opens the forms as it would).
' They need the stand-in server at the "StandInServer" address (127.0.0.1:8765 here), which tests/run starts.
' The server keeps its accounts while it runs, so each test takes a school and user names of its own.

Public Class OnlineTests

    Private Const Sunucu As String = "http://127.0.0.1:8765/"
    Private dir As String
    Private ReadOnly Kod As String = Guid.NewGuid().ToString("N").Substring(0, 8)


    ' Two teachers (the first with a phone), the SMS login of Form2, the school of Form16's session; Form47 opened.
    Private Function Ac(Optional kullanicilar As Boolean = False, Optional goster As Boolean = True) As Kasif.Form47
        dir = FreshDatabase()
        Forms.Form47 = Nothing   ' a dialog closed by an earlier test stays hidden, not disposed
        Call New Kasif.peryodDataSetTableAdapters.TABLO_GUNTableAdapter().Fill(New Kasif.peryodDataSet().TABLO_GUN)   ' makes the database
        Sql(dir, "UPDATE TABLO_GUN SET SMS_KULLANICI_ADI = 'sms" & Kod & "', SMS_SIFRESI = 'gizli', SMS_GONDEREN_ADI = 'KASIF OKUL' WHERE [INDEX] = 0")
        Sql(dir, "INSERT INTO TABLO_OGRETMEN ([INDEX], ADI, KODU, BRANSI, KULLANICI_ADI, SIFRESI, TELEFONU) VALUES " &
            "(1, 'ALİ VELİ', 'AV', 'MATEMATİK', " & If(kullanicilar, "'ali" & Kod & "', 'a1'", "NULL, NULL") & ", '5551112233'), " &
            "(2, 'AYŞE KARA', 'AK', 'FEN', " & If(kullanicilar, "'ayse" & Kod & "', 'a2'", "NULL, NULL") & ", '')")
        Forms.Form46.okul_index_ksf = "ksf-" & Kod
        AnswerDialogs()
        If goster Then
            Forms.Form47.Show()
            Application.DoEvents()   ' Shown: the online list
        End If
        Return Forms.Form47
    End Function

    Private Function Online(f As Kasif.Form47, satir As Integer) As String
        Return String.Join("|", f.DataGridView3.Rows(satir).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
    End Function

    <Fact>
    Public Sub Form46_okulun_oturumuyla_Form47yi_acar()
        Ac(goster:=False)
        Dim kodlar As String = ""
        InDialog("Form47") = Sub(f)
                                 kodlar = CStr(DirectCast(f, Kasif.Form47).DataGridView1.Rows(0).Cells(2).Value)
                                 f.Close()
                             End Sub
        Forms.Form46.Show()
        Forms.Form46.Button1.PerformClick()
        Assert.Equal("ksf-" & Kod & "-AV", kodlar)
        Assert.Empty(Texts)
    End Sub

    <Fact>
    Public Sub Ogretmenler_otomatik_kullanici_adiyla_kaydedilir_ve_silinir()
        Dim f = Ac()
        Assert.Equal(0, f.DataGridView3.Rows.Count)
        Answers = New Queue(Of DialogResult)({DialogResult.Yes, DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK, DialogResult.Yes})
        f.Button5.PerformClick()
        f.Button8.PerformClick()
        Dim ad As String = CStr(Sql(dir, "SELECT KULLANICI_ADI FROM TABLO_OGRETMEN WHERE [INDEX] = 1"))
        Assert.Matches("^ALIELI[0-9]+$", ad)
        f.Button1.PerformClick()
        Assert.Equal("          Sectiginiz 2 Ogretmen Online Sisteme Basariyla Kaydedildi.!", Texts(2))
        Assert.Equal("ksf-" & Kod & "-AV|ALİ VELİ|MATEMATİK|" & ad & "|" & ad, Online(f, 0))
        Assert.Equal(2, f.DataGridView3.Rows.Count)

        f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(1)
        f.Button7.PerformClick()
        Assert.Equal("ksf-" & Kod & "-AK", f.DataGridView3.Rows(0).Cells(0).Value)
        Assert.Equal(1, f.DataGridView3.Rows.Count)
        f.Button2.PerformClick()
        Assert.Equal(0, f.DataGridView3.Rows.Count)
        Assert.Equal("          Tüm Öğretmenleriniz Online Sistemden Başarıyla Silindi.", Texts.Last())
    End Sub

    <Fact>
    Public Sub Form48_ile_degisen_giris_kaydedilir_ayni_kullanici_adi_reddedilir_ve_sifre_sifirlanir()
        Dim f = Ac(kullanicilar:=True)
        InDialog("Form48") = Sub(d)
                                 Dim f48 = DirectCast(d, Kasif.Form48)
                                 Assert.Equal("ali" & Kod & "|a1", f48.TextBox1.Text & "|" & f48.TextBox2.Text)
                                 f48.TextBox1.Text = "veli" & Kod
                                 f48.TextBox2.Text = "yeni1"
                                 f48.Button1.PerformClick()
                             End Sub
        Raise(f, "DataGridView1_CellDoubleClick", f.DataGridView1, New DataGridViewCellEventArgs(3, 0))
        Assert.Equal("veli" & Kod & "|yeni1", Sql(dir, "SELECT KULLANICI_ADI || '|' || SIFRESI FROM TABLO_OGRETMEN WHERE [INDEX] = 1"))
        Assert.Equal("veli" & Kod, f.DataGridView1.Rows(0).Cells(5).Value)

        ' The second teacher takes the first one's user name: the online system keeps the first and refuses her.
        f.DataGridView1.Rows(1).Cells(5).Value = "veli" & Kod
        Answers = New Queue(Of DialogResult)({DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.Yes})
        f.Button5.PerformClick()
        f.Button1.PerformClick()
        Assert.EndsWith(vbCr & vbCr & "AYŞE KARA", Texts(1))
        Assert.Equal("ksf-" & Kod & "-AV|ALİ VELİ|MATEMATİK|veli" & Kod & "|yeni1", Online(f, 0))
        Assert.Equal(1, f.DataGridView3.Rows.Count)

        ' Reset, then the SMS telling the teacher: the gateway account has no credit.
        f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(1)
        f.Button3.PerformClick()
        Assert.Equal("          SMS Krediniz Mesajinizi Göndermek İçin Yeterli Değildir. Lütfen Kredi Yükleyin.", Texts.Last())
        f.Ogretmen_Getir()
        Assert.Equal("ksf-" & Kod & "-AV|ALİ VELİ|MATEMATİK|veli" & Kod & "|veli" & Kod, Online(f, 0))
    End Sub

    <Fact>
    Public Sub Kullanici_adi_olmayan_yeni_ogretmen_once_eksik_bilgi_alir_sonra_Form48_ile_kaydedilir()
        dir = FreshDatabase()
        Forms.Form47 = Nothing
        AnswerDialogs()
        InDialog("Form10") = Sub(d)
                                 Dim f10 = DirectCast(d, Kasif.Form10)
                                 f10.TextBox1.Text = "ZEHRA CELIK"
                                 f10.TextBox2.Text = "FEN"
                                 f10.TextBox3.Text = "ZC"
                                 f10.RadioButton3.Checked = True
                                 f10.RadioButton8.Checked = True
                                 f10.Button1.PerformClick()
                             End Sub
        Forms.Form9.Show()
        Forms.Form9.Button1.PerformClick()
        Forms.Form46.okul_index_ksf = "ksf-" & Kod
        Dim f = Forms.Form47
        f.Show()
        Application.DoEvents()
        f.DataGridView1.Rows(0).Cells(0).Value = True
        f.Button1.PerformClick()
        Assert.StartsWith("          Online Sisteme Aktarmak İstediğiniz Öğretmenler Arasında Kullanıcı Adı Olmayan", Texts.Last())

        InDialog("Form48") = Sub(d)
                                 Dim f48 = DirectCast(d, Kasif.Form48)
                                 f48.TextBox1.Text = "zehra" & Kod
                                 f48.TextBox2.Text = "z1"
                                 f48.Button1.PerformClick()
                             End Sub
        Raise(f, "DataGridView1_CellDoubleClick", f.DataGridView1, New DataGridViewCellEventArgs(3, 0))
        Answers = New Queue(Of DialogResult)({DialogResult.Yes})
        f.DataGridView1.Rows(0).Cells(0).Value = True
        f.Button1.PerformClick()
        Assert.Equal("ksf-" & Kod & "-ZC|ZEHRA CELIK|FEN|zehra" & Kod & "|z1", Online(f, 0))
    End Sub

    <Fact>
    Public Sub Form49_kredi_yokken_gondermez_kredi_yuklenince_gonderir_ve_kaydeder()
        Dim f = Ac(kullanicilar:=True)
        Answers = New Queue(Of DialogResult)({DialogResult.Yes})
        f.Button5.PerformClick()
        f.Button1.PerformClick()
        f.Button6.PerformClick()
        Assert.Contains("Form49", Texts)
        Dim f49 = Forms.Form49
        f49.Show()
        Assert.Equal("ALİ VELİ|5551112233", f49.DataGridView1.Rows(0).Cells(2).Value & "|" & f49.DataGridView1.Rows(0).Cells(4).Value)

        AnswerDialogs(DialogResult.Yes)
        f49.Button1.PerformClick()
        f49.Button5.PerformClick()
        Assert.StartsWith("          Krediniz Mesajlarinizi Gondermek Icin Yeterli Degildir.", Texts.Last())
        Assert.Equal(0L, Sql(dir, "SELECT COUNT(*) FROM CARSAF_SAAT"))

        ' The school pays for two messages: the login text and the app text go to the teacher with a phone.
        Using w As New Net.WebClient
            w.DownloadString(Sunucu & "sms_kredi_yukle?Username=sms" & Kod & "&Kredi=2")
        End Using
        f49.DataGridView1.Rows(0).Cells(4).Value = "555 111 22 33"   ' a phone written with spaces goes as its digits
        Raise(f49, "DataGridView1_CellClick", f49.DataGridView1, New DataGridViewCellEventArgs(0, -1))   ' a header click ticks no one off
        AnswerDialogs(DialogResult.Yes)
        f49.Button5.PerformClick()
        Assert.StartsWith("CEP TELEFONU UYGULAMA ADRESLERİ MESAJLARINIZ BASARIYLA GONDERILDI!", Texts.Last())
        Assert.Equal(2L, Sql(dir, "SELECT COUNT(*) FROM CARSAF_SAAT WHERE SMS_ID = 'S' AND KISI_SAYISI = 1"))
    End Sub
End Class
