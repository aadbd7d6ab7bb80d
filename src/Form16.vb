Partial Public Class Form16
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim Sayfa_Adresi As String = "http://panel.example/kontrol_panel.php"
    Dim Program_Adi As String = "Kasif Ders Programi OkulY"
    Public programadi As String = "Kaşif Okul 2023"
    Private HardDiskNo As String
    Private lisans_ekrani_kapama As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only on an explicit Dispose call; from the finalizer, other managed objects may
            ' already be finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if releasing the components throws, so the base form still disposes.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' Form16 has its own copy of Form1's licence panel (Panel5, Panel6, Label66-68, WebBrowser1);
    ' the functions below are Form1's, driving this form's controls. The disk and MAC codes come from Form1.

    Public Function Lisans_Ekrani_Getir()
        Panel5.Left = 48
        Panel5.Top = 102
        Return (1)
    End Function

    Public Function Lisans_Ekrani_Kapat()
        Panel5.Left = 48 + 1302
        Panel5.Top = 150 - 102
        Return (1)
    End Function

    Public Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded"
        WebBrowser1.Tag = ""
        Return (1)
    End Function

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub

    Public Function Baglan() As Boolean
        Dim hesap_aktifmi_mi, Hata_mesaji, hesap_varmi, mesaj As String
        Dim mesaji_silinsinmi As MsgBoxResult
        Dim EK_GUN As Integer
        TextBox1.Text = ""
        TextBox1.Visible = False
        Panel6.Visible = False 'KAYIT DEVRE DISI
        Panel3.Visible = False 'KAYIT BILGI DEVRE DISI
        Label66.Visible = False 'BİLGİSAYAR KODU LABELI
        Label67.Text = "YÜKLENİYOR" + vbCr + "LÜTFEN BEKLEYİNİZ..."
        Call Lisans_Ekrani_Getir()


        HardDiskNo = Form1.HDNBUL() 'BILGISAYAR KODUNU BUL VE DEĞİŞKENE AKTAR


        WebBrowser1.Navigate(Sayfa_Adresi) 'KONTROL SAYFASINI AÇ


        Call BEKLE() 'VERI GELENE KADAR BEKLE

        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo) 'BILGISAYAR KODUNU FORMA AKTAR
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi) 'PROGRAM ADINI FORMA AKTAR
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", Form1.getMacAddress()) 'MAC ADDRESSİ FORMA AKTAR
        WebBrowser1.Document.All("tikla").InvokeMember("click") 'FORM İÇİNDEKİ GÖNDER BUTONUNA TIKLA FORMU GÖNDER


        Do ' HESAP KONTROLU YAPILDI MI DIYE BEKLE, YAPILDIYSA DEVAM ET
            hesap_varmi = WebBrowser1.Document.GetElementById("hesap_varmi").GetAttribute("value")
            Application.DoEvents()
        Loop Until Len(hesap_varmi) > 0 'KULLANICI KAYITLI DEGILSE BURADAN SONRA ÇOK FAZLA BEKLEMEMELISIN.


        hesap_aktifmi_mi = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value") ' AKTIF MI E-H
        mesaj = WebBrowser1.Document.GetElementById("mesaj").GetAttribute("value") 'SANA GELEN MESAJLAR
        Hata_mesaji = WebBrowser1.Document.GetElementById("hata").GetAttribute("value") ' OLUŞAN HATA VARSA HATA
        EK_GUN = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value") 'KALAN GÜN SAYISI

        If Len(Hata_mesaji) > 0 Then
            MsgBox("          BAĞLANTI KURULMAYA ÇALIŞILIRKEN HATA OLUŞTU. HATA DETAYLARI:" + vbCr + vbCr + Hata_mesaji + vbCr + vbCr + "          PROGRAMINIZ ŞİMDİ KAPANACAK, TEKRAR ÇALIŞTIRMAYI DENEYINIZ. HATA DEVAM EDERSE 0 500 000 00 01 - 0 850 000 00 02 NUMARALI MÜŞTERİ HİZMETLERİMİZİ ARAYINIZ." + vbCr + vbCr + "BİLGİSAYAR KODUNUZ : " + HardDiskNo, MsgBoxStyle.OkOnly, "Hata Oluştu")
            End
        End If


        If Len(mesaj) > 0 Then 'SANA MESAJ VARSA BURASI ÇALIŞACAK
            mesaji_silinsinmi = MsgBox(mesaj + vbCr + vbCr + "          Mesaji Okuduysanız, Tekrar Görüntülenmemesi İçin Silebilirsiniz. Mesajiniz Silinsin mi?", MsgBoxStyle.YesNo, "1 YENI MESAJINIZ VAR.!")
            If mesaji_silinsinmi = MsgBoxResult.Yes Then 'MESAJIMI SILSIN DERSE
                WebBrowser1.Document.GetElementById("msc").SetAttribute("value", "bekle")
                WebBrowser1.Document.GetElementById("mesajsil").InvokeMember("click") ' MESAJI SIL BUTONUNA TIKLA SILINSIN
                Dim mesajsildimi As String
                Do
                    mesajsildimi = WebBrowser1.Document.GetElementById("msc").GetAttribute("value")
                    Application.DoEvents()
                Loop Until Trim(mesajsildimi) <> "bekle"
            End If
        End If


        If hesap_aktifmi_mi = "H" Then 'HESAP AKTIF DEGILSE
            Label67.Text = "-- HESABINIZ GEÇİCİ OLARAK DURDURULMUŞTUR --" + vbCr + "0 500 000 00 01 - 0 850 000 00 02" + vbCr + "Numaralı Müşteri Hizmetlerimizi Arayınız."
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label66.Visible = True
            Label68.Text = "0"
            lisans_ekrani_kapama = "E"
            Return (False)
        End If

        If Trim(hesap_varmi) = "H" Then 'MUSTERI BULUNAMAZSA KAYIT EKRANI ACILIYOR
            Panel6.Visible = True
            lisans_ekrani_kapama = "H"
            Return (False)
        End If

        If Trim(hesap_varmi) = "EE" Then ' MUSTERI KAYITLI HESAP AKTIF 
            If EK_GUN <= 0 Then 'GUNU YOKSA PROGRAM CALISMAZ LISANS_ALMALI
                Label67.Text = "-- LİSANSINIZ YOK veya SÜRESİ DOLMUŞ --" + vbCr + "Programın Liste ve Raporlama Bölümünü Kullanabilmeniz İçin Lisansınızın Olması Gerekmektedir. Lütfen 0 500 000 00 01 - 0 850 000 00 02" + vbCr + "Numaralı Müşteri Hizmetlerimizi Arayınız."
                TextBox1.Text = HardDiskNo
                TextBox1.Visible = True
                Label66.Visible = True
                Label68.Text = "0"
                lisans_ekrani_kapama = "E"
                Return (False)
            Else 'GUNU VARSA PROGRAM CALISIR
                Label68.Visible = True
                Label68.Text = EK_GUN
                Call Lisans_Ekrani_Kapat()
                Return (True)
            End If
        End If
        If Trim(hesap_varmi) = "EH" Then ' MUSTERI KAYITLI HESAP AKTIF GUNU YOKSA PROGRAM CALISMAZ LISANS_ALMALI
            Label67.Text = "Raporlama Bölümünü Kullanabilmek İçin Lisansınızın Olması Gerekmektedir, Lütfen 0 500 000 00 01 - 0 850 000 00 02 Numaralı Müşteri Hizmetlerimizi Arayarak Lisans Talebinde Bulununuz."
            Label68.Visible = True
            Label68.Text = "0"
            lisans_ekrani_kapama = "E"
            Return (False)
        End If
        Return (True)
    End Function

End Class
