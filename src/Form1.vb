' Runs a licence check for the main form by identifying the machine, posting that identity to a
' web form in an embedded browser, and reading the server's verdict back from hidden fields on the
' returned page. HDNBUL builds a disk serial from WMI and a native library, and getMacAddress adds
' an adapter address. BEKLE and the DocumentCompleted handler turn the asynchronous page load into
' a blocking wait by pumping messages. Acilis runs on load and Baglan on demand; each fills the
' form, clicks submit, polls until the server answers, then shows or hides the licence panel and
' sets lisans_ekrani_kapama, which Button18 reads when the panel is closed. Most label clicks open
' a child dialog modally, and Label9 first checks the open counter against its limit.
Imports System.Management
Imports System.Net.NetworkInformation
Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Navigate in this form goes to this page, and the element ids read and written below
    ''' must exist on it.
    ''' </summary>
    Dim Sayfa_Adresi As String = "http://kasifdata.evrivex.example/kontrol_panel.php"
    Dim Program_Adi As String = "Kasif Ders Programi OkulY"
    ''' <summary>
    ''' Set by HDNBUL at the start of Acilis and Baglan, then sent to the server, shown in TextBox1
    ''' and included in every error message.
    ''' </summary>
    Private HardDiskNo As String
    ''' <summary>
    ''' Holds "E" or "H". Button18 only hides the licence panel when it is "E"; any other value,
    ''' including Nothing before the first check sets it, ends the program.
    ''' </summary>
    Private lisans_ekrani_kapama As String
    ''' <summary>
    ''' Native entry points; HDNBUL passes a registration code to SetLicenseKey before it reads
    ''' drive index 0 with GetSerialNumber.
    ''' </summary>
    Declare Sub SetLicenseKey Lib "GetDiskSerial.dll" (ByVal RegCode As String)
    Declare Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveIndex As Byte) As String

    ''' <summary>
    ''' Picks one serial in up to three passes over the WMI serials, which are stored at indices 1
    ''' to Counter (index 0 is unused). Pass one strips underscores and dots from each and takes the
    ''' first that contains the native serial. For example, "WD-WCC_123.45" becomes "WD-WCC12345",
    ''' which contains a native "WCC12345", so the unstripped "WD-WCC_123.45" is kept. Pass two
    ''' takes the first entry longer than the native serial. Otherwise the native serial itself is
    ''' used.
    ''' </summary>
    Public Function HDNBUL()
        Dim HDIp(50) As String
        Dim HDNO As String
        Dim diskS As ManagementObjectSearcher
        Dim FlagFound As Boolean
        Dim disk As ManagementObject
        Dim SampleStr As String
        Dim SampleStr1 As String
        Dim Counter As Integer
        Dim FlagCount As Integer
        diskS = New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
        ' Every path below replaces this value, because the last fallback always assigns the
        ' native serial.
        HDNO = "YOK"
        Dim regcode As String = "YOUR-REG-CODE" ' Replace this with your reg code
        SetLicenseKey(regcode) ' Set the license key
        ' The drive 0 serial from the native library is the reference that each WMI serial is
        ' compared against.
        SampleStr1 = GetSerialNumber(0) ' Get the untampered Read serial number
        Counter = 0
        For Each disk In diskS.Get
            Counter = Counter + 1
            SampleStr = disk("SerialNumber")
            ' Len of Nothing is 0, so a disk that reports no serial is stored as an empty string
            ' and the Replace calls below still have a string to work on.
            If Len(SampleStr) > 0 Then
                HDIp(Counter) = disk("SerialNumber")
            Else
                HDIp(Counter) = ""
            End If
        Next
        FlagFound = False
        For FlagCount = 1 To Counter
            SampleStr = HDIp(FlagCount).Replace("_", "")
            SampleStr = SampleStr.Replace(".", "")
            If SampleStr.IndexOf(SampleStr1) > -1 Then
                FlagFound = True
                HDNO = HDIp(FlagCount)
                Exit For
            End If
        Next
        If FlagFound = False Then
            For FlagCount = 1 To Counter
                If Len(HDIp(FlagCount)) > Len(SampleStr1) Then
                    FlagFound = True
                    HDNO = HDIp(FlagCount)
                    Exit For
                End If
            Next
            If FlagFound = False Then
                HDNO = SampleStr1
            End If
        End If
        ' Final guard: a choice such as " AB " trims to two characters, so the native serial is
        ' read again. The result is trimmed before it is returned.
        If Len(Trim(HDNO)) < 4 Then
            HDNO = GetSerialNumber(0) ' Get the untampered Read serial number
        End If
        Return (Trim(HDNO))
    End Function

    ''' <summary>
    ''' Moves Panel5 to (48, 102), where it covers the form's working area. The return value of 1 is
    ''' ignored, since every caller uses Call.
    ''' </summary>
    Public Function Lisans_Ekrani_Getir()
        Panel5.Left = 48
        Panel5.Top = 102
        Return (1)
    End Function

    ''' <summary>
    ''' Moves Panel5 1302 pixels to the right of the spot Lisans_Ekrani_Getir uses, and sets its top
    ''' to 48. That hides it without changing Visible, so Getir can bring it back.
    ''' </summary>
    Public Function Lisans_Ekrani_Kapat()
        Panel5.Left = 48 + 1302
        Panel5.Top = 150 - 102
        Return (1)
    End Function

    ''' <summary>
    ''' Blocks until the next DocumentCompleted. The page-load events are only raised while messages
    ''' are pumped, so marking the Tag after Navigate cannot miss the event. The Tag is cleared
    ''' afterwards so the next call starts fresh. Callers must Navigate first, or the loop waits for
    ''' a load that never comes.
    ''' </summary>
    Public Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded"
        WebBrowser1.Tag = ""
        Return (1)
    End Function

    ''' <summary>
    ''' Uses the first adapter in the list that GetAllNetworkInterfaces returns.
    ''' PhysicalAddress.ToString gives hex digits with no separators, such as "001122AABBCC".
    ''' </summary>
    Public Function getMacAddress() As Object
        Dim nics() As NetworkInterface = _
             NetworkInterface.GetAllNetworkInterfaces()

        Return (nics(0).GetPhysicalAddress.ToString)
    End Function

    ''' <summary>
    ''' The only place that sets "Loaded", which ends the wait loop in BEKLE.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The startup check, called from Form1_Load. The suspended flag is tested before the account
    ''' code. It returns True only for "EE" with a positive day count, or when the account code
    ''' matches none of "H", "EE" or "EH". Unlike Baglan, it also loads the open counter and its
    ''' limit, and on "EE" with no days or on "EH" it hides the panel and lets the program continue
    ''' with Label68 at 0.
    ''' </summary>
    Public Function Acilis() As Boolean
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


        ' The machine code must be ready before the page loads, because it is written into the
        ' form straight after BEKLE returns.
        HardDiskNo = HDNBUL() 'BILGISAYAR KODUNU BUL VE DEĞİŞKENE AKTAR

        ' Navigate and then BEKLE must both finish before Document is used; without the wait the
        ' element lookups below would run against a page that has not loaded.
        WebBrowser1.Navigate(Sayfa_Adresi) 'KONTROL SAYFASINI AÇ
        Call BEKLE() 'VERI GELENE KADAR BEKLE

        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo) 'BILGISAYAR KODUNU FORMA AKTAR
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi) 'PROGRAM ADINI FORMA AKTAR
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", getMacAddress()) 'MAC ADDRESSİ FORMA AKTAR
        ' Submitting makes the page reload with the server's answer in hidden fields. Those fields
        ' are read by polling rather than through BEKLE.
        WebBrowser1.Document.All("tikla").InvokeMember("click") 'FORM İÇİNDEKİ GÖNDER BUTONUNA TIKLA FORMU GÖNDER


        ' Pumps messages and rereads the field until the server has written a non-empty account
        ' code; the loop ends only then.
        Do ' HESAP KONTROLU YAPILDI MI DIYE BEKLE, YAPILDIYSA DEVAM ET
            hesap_varmi = WebBrowser1.Document.GetElementById("hesap_varmi").GetAttribute("value")
            Application.DoEvents()
        Loop Until Len(hesap_varmi) > 0 'KULLANICI KAYITLI DEGILSE BURADAN SONRA ÇOK FAZLA BEKLEMEMELISIN.

        hesap_aktifmi_mi = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value") ' AKTIF MI E-H
        mesaj = WebBrowser1.Document.GetElementById("mesaj").GetAttribute("value") 'SANA GELEN MESAJLAR
        Hata_mesaji = WebBrowser1.Document.GetElementById("hata").GetAttribute("value") ' OLUŞAN HATA VARSA HATA
        ' The string is converted to Integer implicitly, so the field must hold a whole number
        ' such as "30".
        EK_GUN = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value") 'KALAN GÜN SAYISI
        ' The counter and its limit are kept in these controls for Label9_Click, which blocks
        ' Form37 once the counter reaches the limit and no days remain.
        sayaci.Text = WebBrowser1.Document.GetElementById("sayacc").GetAttribute("value") 'AÇILIŞ SAYACI
        sayac_siniri.Text = WebBrowser1.Document.GetElementById("sayaccs").GetAttribute("value") 'AÇILIŞ SAYACI SINIRI

        ' A server-side error ends the program right away, and the machine code is shown so the
        ' user can quote it.
        If Len(Hata_mesaji) > 0 Then
            MsgBox("          BAĞLANTI KURULMAYA ÇALIŞILIRKEN HATA OLUŞTU. HATA DETAYLARI:" + vbCr + vbCr + Hata_mesaji + vbCr + vbCr + "          PROGRAMINIZ ŞİMDİ KAPANACAK, TEKRAR ÇALIŞTIRMAYI DENEYINIZ. HATA DEVAM EDERSE 0 500 000 00 01 - 0 850 000 00 02 NUMARALI MÜŞTERİ HİZMETLERİMİZİ ARAYINIZ." + vbCr + vbCr + "BİLGİSAYAR KODUNUZ : " + HardDiskNo, MsgBoxStyle.OkOnly, "Hata Oluştu")
            End
        End If


        If Len(mesaj) > 0 Then 'SANA MESAJ VARSA BURASI ÇALIŞACAK
            mesaji_silinsinmi = MsgBox(mesaj + vbCr + vbCr + "          Mesaji Okuduysanız, Tekrar Görüntülenmemesi İçin Silebilirsiniz. Mesajiniz Silinsin mi?", MsgBoxStyle.YesNo, "1 YENI MESAJINIZ VAR.!")
            If mesaji_silinsinmi = MsgBoxResult.Yes Then 'MESAJIMI SILSIN DERSE
                ' Setting msc to "bekle" before the click gives the poll below a known starting
                ' value. Without it, a leftover value would end the wait before the page has
                ' answered.
                WebBrowser1.Document.GetElementById("msc").SetAttribute("value", "bekle")
                WebBrowser1.Document.GetElementById("mesajsil").InvokeMember("click") ' MESAJI SIL BUTONUNA TIKLA SILINSIN
                Dim mesajsildimi As String
                Do
                    mesajsildimi = WebBrowser1.Document.GetElementById("msc").GetAttribute("value")
                    Application.DoEvents()
                Loop Until Trim(mesajsildimi) <> "bekle"
            End If
        End If


        ' Suspension overrides every account code below. The panel stays up, and "H" makes
        ' Button18 end the program.
        If hesap_aktifmi_mi = "H" Then 'HESAP AKTIF DEGILSE
            Label67.Text = "-- HESABINIZ GEÇİCİ OLARAK DURDURULMUŞTUR --" + vbCr + "0 500 000 00 01 - 0 850 000 00 02" + vbCr + "Numaralı Müşteri Hizmetlerimizi Arayınız."
            lisans_ekrani_kapama = "H"
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label66.Visible = True
            Label68.Visible = True
            Label68.Text = "0"
            Return (False)
        End If

        ' An unregistered machine keeps the panel and shows the registration fields, which Button4
        ' handles.
        If Trim(hesap_varmi) = "H" Then 'MUSTERI BULUNAMAZSA KAYIT EKRANI ACILIYOR
            lisans_ekrani_kapama = "H"
            Label68.Text = "0"
            Panel6.Visible = True
            Return (False)
        End If

        ' A registered, active account with days. For example, kalan_gun "15" sets Label68 to 15,
        ' hides the panel and returns True. With "0" the panel is still hidden, but Label68 is 0
        ' and the result is False.
        If Trim(hesap_varmi) = "EE" Then ' MUSTERI KAYITLI HESAP AKTIF GUNU VARSA PROGRAM CALISIR
            If EK_GUN <= 0 Then
                Label68.Visible = True
                Label68.Text = "0"
                Call Lisans_Ekrani_Kapat()
                Return (False)
            Else
                Label68.Visible = True
                Label68.Text = EK_GUN
                Call Lisans_Ekrani_Kapat()
                Return (True)
            End If
        End If
        If Trim(hesap_varmi) = "EH" Then ' MUSTERI KAYITLI HESAP AKTIF GUNU YOKSA PROGRAM CALISMAZ LISANS_ALMALI
            Call Lisans_Ekrani_Kapat()
            Label68.Visible = True
            Label68.Text = "0"
            Return (False)
        End If
        ' Any other account code returns True and leaves the panel where Lisans_Ekrani_Getir put
        ' it.
        Return (True)
    End Function

    ''' <summary>
    ''' The manual recheck run from the Label15 and Label68 clicks. It has the same submit-and-poll
    ''' sequence as Acilis but does not refresh the counters. In the no-days, "EH" and suspended
    ''' cases it keeps the panel up with an explanation and sets lisans_ekrani_kapama to "E", so
    ''' Button18 only hides the panel rather than ending the program.
    ''' </summary>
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


        HardDiskNo = HDNBUL() 'BILGISAYAR KODUNU BUL VE DEĞİŞKENE AKTAR


        WebBrowser1.Navigate(Sayfa_Adresi) 'KONTROL SAYFASINI AÇ


        Call BEKLE() 'VERI GELENE KADAR BEKLE

        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo) 'BILGISAYAR KODUNU FORMA AKTAR
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi) 'PROGRAM ADINI FORMA AKTAR
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", getMacAddress()) 'MAC ADDRESSİ FORMA AKTAR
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


        ' Unlike Acilis, a suspended account here sets "E", so the user can dismiss the panel and
        ' keep working.
        If hesap_aktifmi_mi = "H" Then 'HESAP AKTIF DEGILSE
            Label67.Text = "-- HESABINIZ GEÇİCİ OLARAK DURDURULMUŞTUR --" + vbCr + "0 500 000 00 01 - 0 850 000 00 02" + vbCr + "Numaralı Müşteri Hizmetlerimizi Arayınız."
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label66.Visible = True
            Label68.Text = "0"
            lisans_ekrani_kapama = "E"
            Return (False)
        End If

        ' Only the unregistered case sets "H", which makes closing the panel end the program.
        If Trim(hesap_varmi) = "H" Then 'MUSTERI BULUNAMAZSA KAYIT EKRANI ACILIYOR
            Panel6.Visible = True
            lisans_ekrani_kapama = "H"
            Return (False)
        End If

        If Trim(hesap_varmi) = "EE" Then ' MUSTERI KAYITLI HESAP AKTIF 
            ' Zero or negative days keeps the panel up with the no-licence text and the machine
            ' code, and returns False.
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
        ' "EH" changes only the text and the day label and does not call Lisans_Ekrani_Kapat, so
        ' the panel stays where it is.
        If Trim(hesap_varmi) = "EH" Then ' MUSTERI KAYITLI HESAP AKTIF GUNU YOKSA PROGRAM CALISMAZ LISANS_ALMALI
            Label67.Text = "Raporlama Bölümünü Kullanabilmek İçin Lisansınızın Olması Gerekmektedir, Lütfen 0 500 000 00 01 - 0 850 000 00 02 Numaralı Müşteri Hizmetlerimizi Arayarak Lisans Talebinde Bulununuz."
            Label68.Visible = True
            Label68.Text = "0"
            lisans_ekrani_kapama = "E"
            Return (False)
        End If
        Return (True)
    End Function

    ''' <summary>
    ''' Button18 closes the licence panel. lisans_ekrani_kapama decides whether it just hides the
    ''' panel or ends the program.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If lisans_ekrani_kapama = "E" Then
            Call Lisans_Ekrani_Kapat()
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Registers the machine. This relies on the control page already being loaded by Acilis or
    ''' Baglan, because the registration fields are only shown after one of them reads "H". Checks
    ''' run in order and the first failure shows a message and exits. The school code must be at
    ''' least five characters after trimming and must not be one of the three repeated-digit codes.
    ''' The school name must be at least five characters. Every other field must be non-empty.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("Okul Kodu Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        If Len(Trim(TextBox2.Text)) < 5 Then
            MsgBox("Okul Kodu Bilgisini Eksik Girdiniz. Lütfen Okul Kodunuzu Kontrol Ediniz.", MsgBoxStyle.OkOnly, "Hatalı Bilgi")
            Exit Sub
        End If


        If Trim(TextBox2.Text) = "11111" Or Trim(TextBox2.Text) = "111111" Or Trim(TextBox2.Text) = "00000" Then
            MsgBox("Okul Kodu Bilgisini Hatalı Girdiniz. Lütfen Okul Kodunuzu Kontrol Ediniz.", MsgBoxStyle.OkOnly, "Hatalı Bilgi")
            Exit Sub
        End If

        If Len(Trim(TextBox3.Text)) = 0 Then
            MsgBox("Okul Adı Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox3.Text)) < 5 Then
            MsgBox("Okul Adı Bilgisini Hatalı veya Eksik Girdiniz. Lütfen Okul Adınızı Kontrol Ediniz.", MsgBoxStyle.OkOnly, "Hatalı Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox4.Text)) = 0 Then
            MsgBox("Okulun Bulunduğu İl Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox5.Text)) = 0 Then
            MsgBox("İrtibat Telefonu Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox6.Text)) = 0 Then
            MsgBox("Kullanıcı Adi Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox7.Text)) = 0 Then
            MsgBox("Mail Adresi Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox8.Text)) = 0 Then
            MsgBox("Okul Müdürü Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If Len(Trim(TextBox9.Text)) = 0 Then
            MsgBox("Kullanıcı Telefonu Bilgisi Boş Bırakılamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If

        ' Panel3 is shown while the registration request is pending.
        Panel3.Visible = True

        WebBrowser1.Document.GetElementById("okul_kod").SetAttribute("value", Trim(TextBox2.Text))
        WebBrowser1.Document.GetElementById("okul_adi").SetAttribute("value", Trim(TextBox3.Text))
        WebBrowser1.Document.GetElementById("ili").SetAttribute("value", Trim(TextBox4.Text))
        WebBrowser1.Document.GetElementById("telefon").SetAttribute("value", Trim(TextBox5.Text))
        WebBrowser1.Document.GetElementById("yetkili_adi").SetAttribute("value", Trim(TextBox6.Text))
        WebBrowser1.Document.GetElementById("maili").SetAttribute("value", Trim(TextBox7.Text))
        WebBrowser1.Document.GetElementById("mudur").SetAttribute("value", Trim(TextBox8.Text))
        WebBrowser1.Document.GetElementById("macadres").SetAttribute("value", getMacAddress()) 'MAC ADDRESSİ FORMA AKTAR
        ' The same fixed value goes in the med field with every registration.
        WebBrowser1.Document.GetElementById("med").SetAttribute("value", "YOUR-MED-KEY")
        WebBrowser1.Document.GetElementById("telefon_kullanici").SetAttribute("value", Trim(TextBox9.Text))
        WebBrowser1.Document.All("panelden_kayit").InvokeMember("click") 'FORM İÇİNDEKİ GÖNDER BUTONUNA TIKLA FORMU GÖNDER
        Dim kayit_cevap As String
        ' Waits, pumping messages, until the page writes the registration answer into kay_cev.
        Do
            kayit_cevap = WebBrowser1.Document.GetElementById("kay_cev").GetAttribute("value")
            Application.DoEvents()
        Loop Until Len(kayit_cevap) > 0
        ' Only one exact reply counts as success. "HATA", a blank reply or any other text ends the
        ' program after showing the machine code.
        If Trim(kayit_cevap) = "HATA" Then
            MsgBox("Kullanıcı Kaydınız Gerçekleştirilirken Bir Hata Oluştu. Lütfen Daha Sonra Tekrar Deneyiniz. Sorun Devam Ederse 0 500 000 00 01 - 0 850 000 00 02 Nolu Müşteri Hizmetlerimizi Arayınız." + vbCr + vbCr + "Bilgisayar Kodunuz : " + HardDiskNo, MsgBoxStyle.OkOnly, "HATA")
            End
        End If
        ' The poll only guarantees an untrimmed length above zero, so a reply of spaces alone is
        ' caught here.
        If Len(Trim(kayit_cevap)) = 0 Then
            MsgBox("Kullanıcı Kaydınız Gerçekleştirilirken Bir Hata Oluştu. Lütfen Daha Sonra Tekrar Deneyiniz. Sorun Devam Ederse 0 500 000 00 01 - 0 850 000 00 02 Nolu Müşteri Hizmetlerimizi Arayınız." + vbCr + vbCr + "Bilgisayar Kodunuz : " + HardDiskNo, MsgBoxStyle.OkOnly, "HATA")
            End
        End If
        ' Any reply other than the success token is shown to the user as the error description.
        If Trim(kayit_cevap) <> "Mcf8Lhv4" Then
            MsgBox("Kullanıcı Kaydınız Gerçekleştirilirken Bir Hata Oluştu. Lütfen Daha Sonra Tekrar Deneyiniz. Sorun Devam Ederse 0 500 000 00 01 - 0 850 000 00 02 Nolu Müşteri Hizmetlerimizi Arayınız. Hata Açıklaması : " + kayit_cevap + vbCr + vbCr + "Bilgisayar Kodunuz : " + HardDiskNo, MsgBoxStyle.OkOnly, "HATA")
            End
        End If
        ' On success the registration fields are hidden and the machine code is shown. Label68
        ' starts at 0 days, and the panel is moved away.
        If Trim(kayit_cevap) = "Mcf8Lhv4" Then
            Panel6.Visible = False
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label67.Text = ""
            Label66.Visible = True
            Label68.Text = "0"
            MsgBox("          Kullanıcı Kaydınız Oluşturuldu. Datanızı Aktararak ya da Bilgilerinizi Girerek Kısıtlamasız Bir Şekilde Ders Programınızı Yapabilirsiniz.")
            Call Lisans_Ekrani_Kapat()
        End If
    End Sub

    ''' <summary>
    ''' Clicking Label13 ends the program at once.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        End
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Form2.ShowDialog()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Form3.ShowDialog()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Form4.ShowDialog()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Form7.ShowDialog()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Form9.ShowDialog()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Form11.ShowDialog()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Form13.ShowDialog()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Form14.ShowDialog()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Form16.ShowDialog()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Form41.ShowDialog()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Form35.ShowDialog()
    End Sub

    ''' <summary>
    ''' Gates Form37 on the open counter and the remaining days, using Val. For example, counter
    ''' "10", limit "10" and Label68 "0" give 10 &gt;= 10 and 0 &lt;= 0, so the demo-limit screen
    ''' appears. If Label68 is "5", Form37 opens instead.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If Val(sayaci.Text) >= Val(sayac_siniri.Text) And Val(Label68.Text) <= 0 Then
            Call Lisans_Ekrani_Getir()
            Panel6.Visible = False
            Label67.Text = "-- DEMO KULLANIM SINIRINIZ DOLMUŞTUR --" + vbCr + "Programı Kullanmaya Devam Edebilmek İçin Lisan Satın Almanız Gerekmektedir.Lütfen 0 500 000 00 01 - 0 850 000 00 02" + vbCr + "Numaralı Müşteri Hizmetlerimizi Arayınız."
            TextBox1.Text = HardDiskNo
            TextBox1.Visible = True
            Label66.Visible = True
            Label68.Text = "0"
            ' "E" lets Button18 hide this screen without ending the program.
            lisans_ekrani_kapama = "E"
        Else
            Form37.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Checks for a network first. Without one the form is disposed after the message. Otherwise
    ''' Acilis runs, and its result is ignored, because the panel position and Label68 already
    ''' reflect the outcome.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TABLO_SINIF_GIRIS_CIKISTableAdapter.haftasonu_guncelle(0, 0, 0, 0, 0)
        Panel3.Visible = False
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "Kaşif Okul - İnternet Bağlantısı Yok")
            Label68.Text = "0"
            Me.Dispose()
        Else
            Acilis()
        End If
    End Sub

    Private Sub Label61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label61.Click
        MsgBox("Okul Kodu, okulunuza verilmiş olan ve sizin okulunuzu temsil eden koddur. Her okulun kendine ait bir okul kodu bulunmaktadır. Bu kodu, bağlı olduğunuz Milli Egitim Müdürlüklerinden öğrenebilirsiniz.", MsgBoxStyle.OkOnly, "BİLGİLENDİRME")
    End Sub

    ''' <summary>
    ''' Rechecks on demand through Baglan and reports the remaining days only when it returns True.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Label68.Text = "0"
        Else
            If Baglan() Then
                MsgBox("KALAN LİSANS SÜRENİZ : " + Label68.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same recheck as Label15_Click, started by clicking the day count itself.
    ''' </summary>
    Private Sub Label68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label68.Click
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Çalıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Çalıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Label68.Text = "0"
        Else
            If Baglan() Then
                MsgBox("KALAN LİSANS SÜRENİZ : " + Label68.Text)
            End If
        End If
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Form28.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the site with the system's default handler through Process.Start.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim target As String = "https://www.evrivex.example/"
        System.Diagnostics.Process.Start(target)
    End Sub

End Class
