''' <summary>
''' Lets the user manage a school's teachers in two grids: DataGridView1 holds the local teachers
''' read from the desktop database, and DataGridView3 holds the teachers already registered on the
''' online system. All exchanges with the online system go through a page loaded into WebBrowser1.
''' The code writes inputs into named elements, clicks a hidden button element, then polls a result
''' element until it becomes non-empty. "HATA" in that element means failure. The page is loaded
''' only by Ogretmen_Getir, which Shown calls, so every online button depends on that load having
''' finished. After each change it calls Ogretmen_Getir again to rebuild DataGridView3. SMS messages
''' are sent separately, by posting JSON to an HTTP API with the account read in Load.
''' </summary>
Public Class Form47
    ''' <summary>
    ''' Row highlight colours. SecAnaRenk paints the checkbox cell of a selected row and SecAltRenk
    ''' paints its other seven cells. Drawing.Color.Empty restores the grid's default look when a
    ''' row is deselected.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    Dim kurumid As String
    ''' <summary>
    ''' Parallel recipient and text arrays for Mesaj_Gonder, which reads positions 0 to Mesaj_Adeti
    ''' - 1. Button3_Click shrinks both to one element before filling position 0.
    ''' </summary>
    Public Numaralar(9999) As String
    Public Mesajlar(9999) As String
    Public Mesaj_Adeti As Integer
    ''' <summary>
    ''' SMS account name, password and sender name. Form47_Load reads them from cells 3, 4 and 5 of
    ''' the first TABLO_GUN row, and Button6_Click passes them on to Form49.
    ''' </summary>
    Public Kullanici_Adi As String
    Public Sifresi As String
    Public Gonderen_Adi As String
    ''' <summary>
    ''' Filled by Mesaj_Gonder from the API response. Button3_Click stores it in the CARSAF_SAAT
    ''' history row and shows it to the user.
    ''' </summary>
    Public Mesaj_ID As String
    ''' <summary>
    ''' Page that Ogretmen_Getir navigates to. Every element ID used later (durum, tikla, tikla2 and
    ''' so on) must exist on this page.
    ''' </summary>
    Public kullanici_sayfasi As String = "https://online-yoklama.example/sorgu_ogretmen_senk_kasif.php"

    ''' <summary>
    ''' Builds the request body in three strings and posts them in the order Ard, Son, Bas, which
    ''' together form one JSON object. SmsContent is only the placeholder [Mesaj1] with
    ''' IsCreateFromTeplate set, while each recipient's CustomField1 carries that placeholder
    ''' followed by its own text. This is how every number in Numaralar gets its matching entry from
    ''' Mesajlar. It returns the three-character Code taken from the response and leaves the message
    ''' ID in Mesaj_ID.
    ''' </summary>
    Function Mesaj_Gonder()
        'Bu Fonksiyon, Numaralar Dizisindeki Numaralara Olan Mesajlari Gonderiyor
        'Fonksiyon Geriye Hata Kodunu Donduruyor, ID No Mesaj_ID'ye Yaziliyor

        Dim Bas As String
        ' Opens the outer JSON object and ends with a comma so that the "Sms" member in Son can
        ' follow directly. The account values pass through JsonKacis so that quotes or backslashes
        ' in them keep the string well formed.
        Dim Ard As String = "{""Credential"":{""Username"":""" & JsonKacis(Kullanici_Adi) & """,""Password"":""" & JsonKacis(Sifresi) & """,""ResellerID"":2},"
        Dim Son As String
        Dim Sonuc As String
        Dim Kod As String
        Dim BIndex As Integer

        Son = ""
        ' Each number is written without quotes, as a JSON number, so Numaralar entries must
        ' contain digits only. Button3_Click strips every non-digit before storing the number. For
        ' example, number 12345 with text Hi produces
        ' {"Msisdn":12345,"Name":"","Surname":"","CustomField1":"[Mesaj1]:Hi"}, followed by a
        ' comma.
        For i = 0 To Mesaj_Adeti - 1
            Son = Son & "{""Msisdn"":" & Numaralar(i) & ",""Name"":"""",""Surname"":"""",""CustomField1"":""[Mesaj1]:" & JsonKacis(Mesajlar(i)) & """},"
        Next
        ' Drops the comma left after the last recipient. This needs Mesaj_Adeti to be at least 1,
        ' because Remove on an empty Son would be given index -1 and throw.
        Son = Son.Remove(Son.Length - 1)
        ' Leaves the "Sms" object open. Bas supplies its remaining members and ends with "}}",
        ' which closes both the "Sms" object and the outer object opened in Ard.
        Son = """Sms"":{""ToMsisdns"":[" & Son & "],"
        Bas = """ToGroups"":[],""IsCreateFromTeplate"":true,""SmsTitle"":""" & JsonKacis(Gonderen_Adi) & """,""SmsContent"":""[Mesaj1]"",""RequestGuid"":"""",""CanSendSmsToDuplicateMsisdn"":false,""SmsSendingType"":""ByNumber"",""SmsCoding"":""String"",""SenderName"":""" & JsonKacis(Gonderen_Adi) & """,""Route"":0,""ValidityPeriod"":0,""DataCoding"":""Default""}}"

        Dim oHTTP
        ' Late-bound MSXML2.ServerXMLHTTP COM object. Passing False to Open makes send
        ' synchronous, so the UI thread blocks until the whole response has arrived.
        oHTTP = CreateObject("MSXML2.ServerXMLHTTP")
        oHTTP.Open("POST", "https://api2.ekomesaj.com/json/syncreply/SendInstantSms", False)
        oHTTP.setRequestHeader("Content-Type", "application/json")
        oHTTP.send(Ard & Son & Bas)

        Sonuc = oHTTP.ResponseText
        BIndex = Sonuc.IndexOf(",")
        ' The message ID is taken as the text from index 13 up to the first comma in the response.
        ' For example, if the first comma is at index 20, Substring(13, 7) returns characters 13
        ' to 19. This relies on the response starting with a fixed 13-character lead-in.
        Mesaj_ID = Sonuc.Substring(13, BIndex - 13)
        ' Same parsing as Kod_Bul: skip the four letters of Code plus the quote and colon after
        ' it, then read three characters.
        Dim BaslangicIndeksi As Integer = Sonuc.IndexOf("Code") + 6
        Kod = Sonuc.Substring(BaslangicIndeksi, 3)
        Return Kod

    End Function

    ''' <summary>
    ''' Makes a value usable inside a JSON string literal. Nothing becomes an empty string.
    ''' Backslashes are doubled before quotes are escaped, so the backslashes added for quotes are
    ''' not doubled again. For example, a"b\ becomes a\"b\\.
    ''' </summary>
    Public Shared Function JsonKacis(ByVal Deger As String) As String
        If Deger Is Nothing Then Return ""
        Return Deger.Replace("\", "\\").Replace("""", "\""")
    End Function

    ''' <summary>
    ''' Reads the three-character status code from an API response. If "Code" sits at index k, then
    ''' k+6 passes C, o, d, e, the closing quote and the colon, and lands on the first digit, so
    ''' "Code":401 yields 401. If "Code" is absent, IndexOf returns -1 and the read starts at index
    ''' 5.
    ''' </summary>
    Function Kod_Bul(Yazi As String)

        Dim BaslangicIndeksi As Integer = Yazi.IndexOf("Code") + 6
        Dim KarakterSayisi As Integer = 3
        Dim Sonuc As String = Yazi.Substring(BaslangicIndeksi, KarakterSayisi)
        Return Sonuc

    End Function

    ''' <summary>
    ''' Blocks the caller until the page has loaded while keeping the message loop running. The Tag
    ''' value is the only signal shared with WebBrowser1_DocumentCompleted. There is no timeout, so
    ''' it returns only after that handler has set the Tag to "Loaded".
    ''' </summary>
    Function BEKLE()
        ''returns 1 once the page layout completed event has fired

        WebBrowser1.Tag = "Loading"     ''reset tag
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded"
        WebBrowser1.Tag = ""

        Return 1
        ''function placed here to avoid cramping of webpage instructions

    End Function

    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ''event handler-indicates when page has completed layout
        ''if page has frames--will not give reasonable reults

        WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
        ''be sure loop will be exited

    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView3 from the online system. It loads the page, puts the school value into
    ''' kurum_id, clicks tikla and waits for durum to be filled by the page. The page writes five
    ''' pipe-separated lists (IDs, names, branches, identity numbers, passwords) into separate
    ''' elements, and position i in each list describes the same teacher. The return value is always
    ''' 1. On "HATA" it also closes the form.
    ''' </summary>
    Function Ogretmen_Getir()

        Dim Ogrt_ID As String    '° Kasif SQL'deki ID
        Dim Ogrt_Ad As String    '° Kasif SQL'deki Ogretmen_Adi_Soyadi
        Dim Ogrt_Brans As String    '° Kasif SQL'deki Brans
        Dim Ogrt_TC As String    '° Kasif SQL'deki TC_No
        Dim Ogrt_Sifre As String    '° Kasif SQL'deki Sifre
        Dim Dizi_Adi() As String
        Dim Dizi_ID() As String
        Dim Dizi_Brans() As String
        Dim Dizi_TC() As String
        Dim Dizi_Sifre() As String

        ' These sizes are temporary, because the Split calls below replace each array with one
        ' sized to its list.
        ReDim Dizi_Adi(20000)
        ReDim Dizi_ID(20000)
        ReDim Dizi_Brans(20000)
        ReDim Dizi_TC(20000)
        ReDim Dizi_Sifre(20000)

        DataGridView3.Rows.Clear()
        WebBrowser1.Navigate(kullanici_sayfasi)
        BEKLE()

        ' Clearing the result elements before the click makes the later poll wait for a fresh
        ' answer instead of reading leftover text.
        WebBrowser1.Document.GetElementById("durum").InnerText = ""
        WebBrowser1.Document.GetElementById("kullanici_id").InnerText = ""
        WebBrowser1.Document.GetElementById("adi_soyadi").InnerText = ""
        WebBrowser1.Document.GetElementById("bransi").InnerText = ""
        WebBrowser1.Document.GetElementById("tc_kimlik").InnerText = ""
        WebBrowser1.Document.GetElementById("ksifre").InnerText = ""

        ' The same school value prefixes every local teacher code in Form47_Load. That is why
        ' DataGridView3 column 0 can be compared with DataGridView1 column 2 in Ogretmen_Varmi and
        ' telefon_bul.
        WebBrowser1.Document.GetElementById("kurum_id").InnerText = Form46.okul_index_ksf
        WebBrowser1.Document.All.Item("tikla").InvokeMember("click")

        Dim bos As String = ""
        ' Polls until the page script writes any text into durum. Application.DoEvents lets the
        ' browser run that script, and without it the loop would never see a change. There is no
        ' timeout.
        Do
            bos = WebBrowser1.Document.GetElementById("durum").InnerText
            Application.DoEvents()
        Loop Until Len(bos) > 0

        If bos = "HATA" Then
            MsgBox("          Öğretmen Bilgileriniz Alınmaya Çalışırken Bir Hata Oluştu. Lutfen Daha Sonra Tekrar Deneyiniz. Sorun Devam Ederse Müşteri Hizmetlerimizi Arayınız.", MsgBoxStyle.OkOnly, "ÖĞRETMENLER ALINAMADI")
            ExcelBekle.Visible = False
            Me.Close()
            Return 1
        End If

        Ogrt_ID = WebBrowser1.Document.GetElementById("kullanici_id").InnerText
        Ogrt_Ad = WebBrowser1.Document.GetElementById("adi_soyadi").InnerText
        Ogrt_Brans = WebBrowser1.Document.GetElementById("bransi").InnerText
        Ogrt_TC = WebBrowser1.Document.GetElementById("tc_kimlik").InnerText
        Ogrt_Sifre = WebBrowser1.Document.GetElementById("ksifre").InnerText

        ' A single "-" in kullanici_id is the page's way of saying the school has no online
        ' teachers, so the grid stays empty.
        If Ogrt_ID <> "-" Then
            Dizi_Adi = Ogrt_Ad.Split("|")
            Dizi_ID = Ogrt_ID.Split("|")
            Dizi_Brans = Ogrt_Brans.Split("|")
            Dizi_TC = Ogrt_TC.Split("|")
            Dizi_Sifre = Ogrt_Sifre.Split("|")

            ' Split always returns at least one element, so this test always passes. The loop
            ' relies on the other four lists having at least as many entries as Dizi_ID, otherwise
            ' indexing them throws.
            If Dizi_ID.Length > 0 Then
                For i = 0 To Dizi_ID.Length - 1
                    DataGridView3.Rows.Add(Dizi_ID(i), Dizi_Adi(i), Dizi_Brans(i), Dizi_TC(i), Dizi_Sifre(i))
                Next
            End If

        End If

        ExcelBekle.Visible = False
        Return 1
    End Function

    ''' <summary>
    ''' Shows the wait panel, fills the three tables and reads the SMS account from the first
    ''' TABLO_GUN row, which therefore must exist. Each local teacher becomes a DataGridView1 row
    ''' with this layout: 0 selection flag, 1 record index used by Button8_Click's UPDATE, 2 online
    ''' code, 3 name, 4 table cell 3, 5 username, 6 password, 7 phone number. Other handlers read
    ''' these columns by position.
    ''' </summary>
    Private Sub Form47_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        CARSAF_SAATTableAdapter.Fill(PeryodDataSet.CARSAF_SAAT)
        TABLO_GUNTableAdapter.Fill(PeryodDataSet.TABLO_GUN)
        TABLO_OGRETMENTableAdapter.Fill(PeryodDataSet.TABLO_OGRETMEN)
        Kullanici_Adi = Trim(TABLO_GUNDataGridView.Rows(0).Cells(3).Value)
        Sifresi = Trim(TABLO_GUNDataGridView.Rows(0).Cells(4).Value)
        Gonderen_Adi = Trim(TABLO_GUNDataGridView.Rows(0).Cells(5).Value)

        DataGridView1.Rows.Clear()
        If TABLO_OGRETMENDataGridView.Rows.Count > 0 Then
            Dim Ogrt_Adi As String
            For i = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                ' Online code equals the school value, a dash and table cell 2. For example,
                ' school value 17 and cell value ABC give 17-ABC.
                Ogrt_Adi = Form46.okul_index_ksf + "-" & TABLO_OGRETMENDataGridView.Rows(i).Cells(2).Value
                DataGridView1.Rows.Add(False, TABLO_OGRETMENDataGridView.Rows(i).Cells(0).Value, Ogrt_Adi, TABLO_OGRETMENDataGridView.Rows(i).Cells(1).Value, TABLO_OGRETMENDataGridView.Rows(i).Cells(3).Value, TABLO_OGRETMENDataGridView.Rows(i).Cells(16).Value, TABLO_OGRETMENDataGridView.Rows(i).Cells(17).Value, TABLO_OGRETMENDataGridView.Rows(i).Cells(18).Value)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Hides the record index and online code columns locally and the online ID column in
    ''' DataGridView3. Loading the online list here, rather than in Load, means it runs once the
    ''' form is on screen. Without a network it closes the form, so no online button can run against
    ''' an unloaded page.
    ''' </summary>
    Private Sub Form47_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        DataGridView1.Columns(1).Visible = False
        DataGridView1.Columns(2).Visible = False
        DataGridView3.Columns(0).Visible = False

        If My.Computer.Network.IsAvailable = True Then
            Ogretmen_Getir()
        Else
            MsgBox("          Internet Baglantiniz Olmadigindan Ogretmen Bilgileri Alinamiyor.", MsgBoxStyle.OkOnly, "UYARI")
            ExcelBekle.Visible = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Toggles the selection flag of the clicked row and paints or clears its eight cells to match.
    ''' The flag in column 0 is what Button1_Click and Button8_Click read to decide which teachers
    ''' to process. A header click (RowIndex -1) is ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count = 0 Or e.RowIndex < 0 Then Exit Sub

        If DataGridView1.CurrentRow.Cells(0).Value = False Then
            DataGridView1.CurrentRow.Cells(0).Value = True
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(5).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(6).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(7).Style.BackColor = SecAltRenk
        Else
            DataGridView1.CurrentRow.Cells(0).Value = False
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = Drawing.Color.Empty
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = Drawing.Color.Empty
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = Drawing.Color.Empty
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = Drawing.Color.Empty
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = Drawing.Color.Empty
            DataGridView1.CurrentRow.Cells(5).Style.BackColor = Drawing.Color.Empty
            DataGridView1.CurrentRow.Cells(6).Style.BackColor = Drawing.Color.Empty
            DataGridView1.CurrentRow.Cells(7).Style.BackColor = Drawing.Color.Empty
        End If
        ' Removing the grid's own selection keeps its highlight from covering the custom back
        ' colours, which are the only visible sign of the selection state.
        DataGridView1.CurrentCell.Selected = False
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Clears every selection change as well, including keyboard navigation, for the same
        ' reason.
        DataGridView1.ClearSelection()
    End Sub

    ''' <summary>
    ''' Uses the same flag-and-colour scheme as the click handler so that the flag and the colours
    ''' never disagree.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Tum Ogretmenleri Sec Butonuna Basildiginda
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(0).Value = True
                DataGridView1.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView1.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(4).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(5).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(6).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(7).Style.BackColor = SecAltRenk
            Next
        End If
    End Sub

    ''' <summary>
    ''' Exact reverse of Button5_Click.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        'Tum Ogretmenlerin Secimi Kaldir Butonuna Basildiginda
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(0).Value = False
                DataGridView1.Rows(i).Cells(0).Style.BackColor = Drawing.Color.Empty
                DataGridView1.Rows(i).Cells(1).Style.BackColor = Drawing.Color.Empty
                DataGridView1.Rows(i).Cells(2).Style.BackColor = Drawing.Color.Empty
                DataGridView1.Rows(i).Cells(3).Style.BackColor = Drawing.Color.Empty
                DataGridView1.Rows(i).Cells(4).Style.BackColor = Drawing.Color.Empty
                DataGridView1.Rows(i).Cells(5).Style.BackColor = Drawing.Color.Empty
                DataGridView1.Rows(i).Cells(6).Style.BackColor = Drawing.Color.Empty
                DataGridView1.Rows(i).Cells(7).Style.BackColor = Drawing.Color.Empty
            Next
        End If
    End Sub

    ''' <summary>
    ''' Opens Form48 modally with the clicked row's record index in Label3, its row number in
    ''' Label4, and its username and password in the two text boxes. A header double-click (row -1)
    ''' is ignored.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Dim MevcutSatir As Integer
        MevcutSatir = e.RowIndex


        If DataGridView1.Rows.Count > 0 And MevcutSatir > -1 Then

            Form48.Label3.Text = DataGridView1.Rows(MevcutSatir).Cells(1).Value
            Form48.Label4.Text = MevcutSatir

            Form48.TextBox1.Text = DataGridView1.Rows(MevcutSatir).Cells(5).Value
            Form48.TextBox2.Text = DataGridView1.Rows(MevcutSatir).Cells(6).Value

            Form48.ShowDialog()

        End If

    End Sub
    ''' <summary>
    ''' Counts occurrences of one character. Button8_Click uses it only to tell whether a name
    ''' contains at least one space.
    ''' </summary>
    Public Function CountCharacter(value As String, ch As Char) As Integer

        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt += 1
        Next
        Return cnt

    End Function

    ''' <summary>
    ''' Replaces Turkish letters with their plain Latin forms so generated usernames hold only
    ''' unaccented letters. For example, Çağ becomes Cag and Şükrü becomes Sukru.
    ''' </summary>
    Public Function TRKarakterTemizle(ByVal GelenStr As String) As String

        Dim Sonuc As String

        Sonuc = Replace(GelenStr, "İ", "I")
        Sonuc = Replace(Sonuc, "İ", "I")
        Sonuc = Replace(Sonuc, "ı", "i")
        Sonuc = Replace(Sonuc, "Ğ", "G")
        Sonuc = Replace(Sonuc, "ğ", "g")
        Sonuc = Replace(Sonuc, "Ş", "S")
        Sonuc = Replace(Sonuc, "ş", "s")
        Sonuc = Replace(Sonuc, "Ç", "C")
        Sonuc = Replace(Sonuc, "ç", "c")
        Sonuc = Replace(Sonuc, "Ü", "U")
        Sonuc = Replace(Sonuc, "ü", "u")
        Sonuc = Replace(Sonuc, "ö", "o")
        Sonuc = Replace(Sonuc, "Ö", "O")

        Return Sonuc

    End Function

    ''' <summary>
    ''' For every selected teacher, builds a username from the name, appends a random number from 1
    ''' to 999 and strips Turkish letters. The result is stored as both username and password in
    ''' grid columns 5 and 6 and in TABLO_OGRETMEN. For example, Ayşe Yılmaz gives Ayş + maz, then
    ''' Ayşmaz42, then Aysmaz42. A one-word name of 6 or more letters, such as Mehmetcan, gives Meh
    ''' + can, while a shorter one is used whole. With several words, only the first two are used.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        'Otomatik Kullanici Adi ve Sifre Tanimlaniyor
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        ' MsgBox returns 7 when the user chooses No.
        Dim MsgRes As Integer = MsgBox("Bu İşlem, Seçtiğiniz Öğretmenlerin Halihazırda Varolan Kullanıcı Adı ve Şifrelerini Silerek Size Otomatik Olarak Kullanıcı Adı ve Şifreler Oluşturur. Devam Edip Bu İşlemi Tamamlamak İstiyor Musunuz?", vbYesNo, "Onay Alma")
        If MsgRes = 7 Then Exit Sub

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim Ad_Soyad As String
        Dim Ad_Soyad_Uzunlugu As Integer
        ' The database is expected in a data folder under the current working directory, not
        ' necessarily the program's own folder.
        Dim Dosya_Yolu As String = My.Computer.FileSystem.CurrentDirectory & "\data\peryod.mdb"
        Dim dbs As DAO.Database
        Dim Engine As New DAO.DBEngine
        Dim Dizi_Ogrt_AdSoyad(10) As String
        Dim i, RndSayi As Integer
        Dim OgrtAdi, OgrtSoyad, HazirlanacakKullaniciAdi As String
        ' Four bytes, exactly what BitConverter.ToUInt32 reads from offset 0.
        Dim RndBayt(3) As Byte
        Dim Sorgu As DAO.QueryDef

        dbs = Engine.OpenDatabase(Dosya_Yolu, False, False, "MS Access;PWD=<DB_PASSWORD>")
        ' The Finally block closes the database even if a row throws partway through the loop.
        ' Rows already updated by then keep their new values.
        Try

        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Ad_Soyad = DataGridView1.Rows(i).Cells(3).Value
                Ad_Soyad_Uzunlugu = CountCharacter(Ad_Soyad, " ")


                If Ad_Soyad_Uzunlugu = 0 Then
                    If Len(Ad_Soyad) >= 6 Then
                        OgrtAdi = Ad_Soyad.Substring(0, 3)
                        OgrtSoyad = Ad_Soyad.Substring(Ad_Soyad.Length - 3)
                        HazirlanacakKullaniciAdi = OgrtAdi + OgrtSoyad
                    Else
                        HazirlanacakKullaniciAdi = Ad_Soyad
                    End If
                Else
                    ' Split replaces the 11-element array with one element per space-separated
                    ' part. A trailing space gives an empty second part, which then adds no
                    ' letters.
                    Dizi_Ogrt_AdSoyad = Split(Ad_Soyad, " ")
                    OgrtAdi = Dizi_Ogrt_AdSoyad(0)
                    OgrtSoyad = Dizi_Ogrt_AdSoyad(1)
                    If Len(OgrtAdi) >= 3 Then
                        OgrtAdi = OgrtAdi.Substring(0, 3)
                    End If
                    If Len(OgrtSoyad) >= 3 Then
                        OgrtSoyad = OgrtSoyad.Substring(OgrtSoyad.Length - 3)
                    End If

                    HazirlanacakKullaniciAdi = OgrtAdi + OgrtSoyad
                End If

                Using Rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
                    Rng.GetBytes(RndBayt)
                End Using
                ' Mod 999 gives 0 to 998 and the +1 shifts that to 1 to 999. For example, a random
                ' value of 1000 gives 1000 Mod 999 = 1, so the number appended is 2.
                RndSayi = CInt(BitConverter.ToUInt32(RndBayt, 0) Mod 999UI) + 1
                HazirlanacakKullaniciAdi = HazirlanacakKullaniciAdi & RndSayi
                HazirlanacakKullaniciAdi = TRKarakterTemizle(HazirlanacakKullaniciAdi)

                DataGridView1.Rows(i).Cells(5).Value = HazirlanacakKullaniciAdi
                DataGridView1.Rows(i).Cells(6).Value = HazirlanacakKullaniciAdi

                ' The unnamed QueryDef is temporary and not saved in the database. The username
                ' and record index go in as typed parameters instead of being pasted into the SQL
                ' text, so an apostrophe in a name cannot break the statement.
                Sorgu = dbs.CreateQueryDef("", "PARAMETERS pKullanici Text, pIndex Long; UPDATE TABLO_OGRETMEN SET KULLANICI_ADI = pKullanici, SIFRESI = pKullanici WHERE INDEX = pIndex")
                Sorgu.Parameters("pKullanici").Value = HazirlanacakKullaniciAdi
                Sorgu.Parameters("pIndex").Value = DataGridView1.Rows(i).Cells(1).Value
                Sorgu.Execute()
                Sorgu.Close()
            End If
        Next

        Finally
            dbs.Close()
        End Try
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Linear search of DataGridView3 column 0 for an online code. Returns True when the teacher is
    ''' already registered online. Button1_Click uses it to count new teachers separately from
    ''' updated ones.
    ''' </summary>
    Function Ogretmen_Varmi(kodu As String)
        Dim i As Integer
        Dim Durum As Boolean = False

        If DataGridView3.Rows.Count > 0 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                If DataGridView3.Rows(i).Cells(0).Value = kodu Then
                    Durum = True
                    Exit For
                End If
            Next
        End If
        Return Durum
    End Function

    ''' <summary>
    ''' Sends every selected teacher to the online system in one request. Checks run in this order:
    ''' at least one teacher selected, every selected teacher has a username (column 5 neither blank
    ''' nor "-"), then user confirmation. The five values of each teacher are joined into
    ''' pipe-separated lists, written into page elements and submitted by clicking tikla2. The
    ''' answer is read from kayit_cevap and kaydedilemeyenler.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'Online Sisteme Kayit Butonu
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim Ogrt_Brans As String
        Dim Ogrt_TC As String
        Dim Adlar As String
        Dim Branslar As String
        Dim Sifreler As String
        Dim Eklendi As Integer
        Dim Eklenmedi As Integer
        Dim Dizi_Hatali(10000) As String
        Dim Hatali_Ogretmenler As String
        Dim NormalMesaj As String
        Dim Ogretmen_Sayisi As Integer = 0
        ' True means every selected teacher has a username. A single missing username sets it to
        ' False and blocks the whole transfer.
        Dim Bosluk_Var As Boolean = True

        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Ogretmen_Sayisi = Ogretmen_Sayisi + 1
                If Len(Trim(DataGridView1.Rows(i).Cells(5).Value)) = 0 Or Trim(DataGridView1.Rows(i).Cells(5).Value) = "-" Then
                    Bosluk_Var = False
                End If
            End If
        Next

        If Ogretmen_Sayisi = 0 Then
            MsgBox("          Online Sisteme Aktarmak Amacıyla Hiçbir Öğretmen Seçmemişsiniz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If Bosluk_Var = False Then
            MsgBox("          Online Sisteme Aktarmak İstediğiniz Öğretmenler Arasında Kullanıcı Adı Olmayan Öğretmenler Var. Öğretmenin Sistemine Girebilmesi İçin Mutlaka Kendine Özgu Bir Kullanıcı Adının Sisteme Kaydedilmesi Gerekmektedir. Lütfen Kullanıcı Adı Bilgisi Eksik Olan Ogretmenleri Seçip Otomatik Olarak Kullanıcı Adı ve Şifre Tanımlayın veya Öğretmene Çift Tıklayıp Kendiniz Yeni Bir Kullanıcı Adı ve Şifre Tanımlayın.", MsgBoxStyle.OkOnly, "EKSİK BİLGİ")
            Exit Sub
        End If

        Dim MsgRes As Integer = MsgBox("          Seçmiş Olduğunuz " & Ogretmen_Sayisi & " Öğretmen Gerekli Kontrollerin Ardından Online Sisteme Aktarılacaktır. Devam Edip Bu Aktarma İşlemini Tamamlamak İstediğinizden Emin Misiniz?", vbYesNo, "KAYIT ONAYI")
        If MsgRes = 7 Then Exit Sub


        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Ogrt_TC = ""
        Adlar = ""
        Branslar = ""
        Ogrt_Brans = ""
        NormalMesaj = ""
        Sifreler = ""
        Eklendi = 0
        Eklenmedi = 0

        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Ogrt_TC = DataGridView1.Rows(i).Cells(5).Value
                ' Counted against DataGridView3 before the request is sent. Eklendi counts
                ' teachers that are new online and Eklenmedi counts those that will be updated.
                If Ogretmen_Varmi(DataGridView1.Rows(i).Cells(2).Value) = False Then
                    Eklendi = Eklendi + 1
                Else
                    Eklenmedi = Eklenmedi + 1
                End If

                ' The first selected teacher starts each list, and later ones are added after a
                ' pipe, so three teachers A, B and C give A|B|C with no stray separator.
                If Adlar = "" Then
                    Adlar = DataGridView1.Rows(i).Cells(2).Value
                    Branslar = DataGridView1.Rows(i).Cells(3).Value
                    Ogrt_Brans = DataGridView1.Rows(i).Cells(4).Value
                    NormalMesaj = Ogrt_TC
                    Sifreler = DataGridView1.Rows(i).Cells(6).Value
                Else
                    Adlar = Adlar & "|" & DataGridView1.Rows(i).Cells(2).Value
                    Branslar = Branslar & "|" & DataGridView1.Rows(i).Cells(3).Value
                    Ogrt_Brans = Ogrt_Brans & "|" & DataGridView1.Rows(i).Cells(4).Value
                    NormalMesaj = NormalMesaj & "|" & Ogrt_TC
                    Sifreler = Sifreler & "|" & DataGridView1.Rows(i).Cells(6).Value
                End If
            End If
        Next

        If Adlar <> "" Then
            ' The page elements receive these grid columns: 2 (online code) goes to gidecek_idler,
            ' 3 to gidecek_adlar, 4 to gidecek_branslar, 5 (username) to gidecek_tcler and 6 to
            ' gidecek_sifreler. The variable names do not match these element names.
            WebBrowser1.Document.GetElementById("gidecek_idler").InnerText = Adlar
            WebBrowser1.Document.GetElementById("gidecek_adlar").InnerText = Branslar
            WebBrowser1.Document.GetElementById("gidecek_branslar").InnerText = Ogrt_Brans
            WebBrowser1.Document.GetElementById("gidecek_tcler").InnerText = NormalMesaj
            WebBrowser1.Document.GetElementById("gidecek_sifreler").InnerText = Sifreler
            WebBrowser1.Document.GetElementById("kayit_cevap").InnerText = ""
            ' Presetting "-" gives a marker for "nothing rejected". If the page leaves the element
            ' unchanged, every teacher was accepted.
            WebBrowser1.Document.GetElementById("kaydedilemeyenler").InnerText = "-"
            WebBrowser1.Document.All.Item("tikla2").InvokeMember("click")

            Dim bos As String = ""
            Do
                bos = WebBrowser1.Document.GetElementById("kayit_cevap").InnerText
                Application.DoEvents()
            Loop Until Len(bos) > 0

            Hatali_Ogretmenler = WebBrowser1.Document.GetElementById("kaydedilemeyenler").InnerText
            If bos = "HATA" Then
                ExcelBekle.Visible = False
                MsgBox("          Online Sisteme Kayit Esnasinda Sistemden Kaynakli Bir Sorun Olustu. Bu Sorun Gecici Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz. Eger Sorun Devam Edecek Olursa Lutfen Musteri Hizmetlerimizi Arayiniz.", MsgBoxStyle.OkOnly, "HATA")
                Exit Sub
            End If

            If Hatali_Ogretmenler = "-" Then
                Ogretmen_Getir()
                ExcelBekle.Visible = False
                If Eklenmedi = 0 Then
                    MsgBox("          Sectiginiz " & Eklendi & " Ogretmen Online Sisteme Basariyla Kaydedildi.!", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
                Else
                    MsgBox("          Sectiginiz " & Ogretmen_Sayisi & " Ogretmen Icinden, " & Eklenmedi & " Ogretmenin Online Sistemdeki Bilgileri Guncellendi, Geriye Kalan " & Eklendi & " Ogretmen Online Sisteme Basariyla Kaydedildi.!", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
                End If
            Else
                ' The page reports rejected teachers as a pipe-separated list, and this loop turns
                ' it into a comma-separated one for the message. For example, a|b becomes a, b.
                Dizi_Hatali = Split(Hatali_Ogretmenler, "|")
                Hatali_Ogretmenler = ""
                For i = 0 To Dizi_Hatali.Length - 1
                    If Hatali_Ogretmenler = "" Then
                        Hatali_Ogretmenler = Dizi_Hatali(i)
                    Else
                        Hatali_Ogretmenler = Hatali_Ogretmenler & ", " & Dizi_Hatali(i)
                    End If
                Next
                Ogretmen_Getir()
                ExcelBekle.Visible = False
                MsgBox("          Asagida Adi Gecen Ogretmenlerin Kullanici Adlari Ile Ayni Kullanici Adina Sahip Baska Ogretmenler Online Sisteme Kayitli Oldugu Icin Bu Ogretmenler Online Sisteme Kaydedilemedi. Diger Ogretmenleriniz Basariyla Kaydedildi. Adi Gecen Ogretmenlerinizin Kullanici Adlarini Degistirdikten Sonra Online Sisteme Aktarmayi Tekrar Deneyin." & vbCr & vbCr & Hatali_Ogretmenler, MsgBoxStyle.OkOnly, "ISLEM BASARILI")
            End If
        Else
            ExcelBekle.Visible = False
            MsgBox("          Sectiginiz " & Ogretmen_Sayisi & " Ogretmen Icinden, " & Eklenmedi & " Ogretmen Daha Once Online Sisteme Kaydedilmis Olduklarindan, Geriye Kalan " & Eklendi & " Ogretmen Online Sisteme Basariyla Kaydedildi.!", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the teacher in the current DataGridView3 row from the online system. The online ID
    ''' goes into silinecek_id, tikla3 is clicked and the code polls sil_cevap. Anything other than
    ''' "HATA" counts as success, after which the online list is reloaded.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        'Online Sistemden Ogretmen Silme Butonu
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        Dim Ogrt_ID As String
        Dim Ogrt_Adi As String


        Ogrt_ID = CStr(DataGridView3.CurrentRow.Cells(0).Value)
        Ogrt_Adi = CStr(DataGridView3.CurrentRow.Cells(1).Value)


        Dim MsgRes As Integer = MsgBox("          " + Ogrt_Adi + " Adlı Öğretmen ve Varsa Bu Öğretmene Ait Ders Programı Bilgisi Online Sistemden Silinecektir. (Öğretmen ve Ders Programı Kaşif Programınızda Kalmaya Devam Edecektir.) Silme İşlemine Devam Etmek İstediğinizden Emin Misiniz?", vbYesNo, "ONAY ALMA")

        If MsgRes = 7 Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        WebBrowser1.Document.GetElementById("silinecek_id").InnerText = Ogrt_ID
        WebBrowser1.Document.GetElementById("sil_cevap").InnerText = ""
        WebBrowser1.Document.All.Item("tikla3").InvokeMember("click")

        Dim bos As String = ""
        Do
            bos = WebBrowser1.Document.GetElementById("sil_cevap").InnerText
            Application.DoEvents()
        Loop Until Len(bos) > 0

        If bos = "HATA" Then
            ExcelBekle.Visible = False
            MsgBox("          Online Sistemeden Ogretmen Silme Esnasinda, Sistemden Kaynakli Bir Sorun Olustu. Bu Sorun Gecici Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz. Eger Sorun Devam Edecek Olursa Lutfen Musteri Hizmetlerimizi Arayiniz.", MsgBoxStyle.OkOnly, "HATA")
            Exit Sub
        End If

        Ogretmen_Getir()
        ExcelBekle.Visible = False
        MsgBox("          Öğretmeniniz Online Sistemden Başarıyla Silindi.", MsgBoxStyle.OkOnly, "BAŞARILI")
    End Sub

    ''' <summary>
    ''' Deletes every online teacher of the school through one request. It writes the fixed value
    ''' into tumunu_sil_kod, clicks tikla4 and polls tumunu_sil_cevap. The local database is not
    ''' touched.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If DataGridView3.Rows.Count = 0 Then Exit Sub

        Dim MsgRes As Integer = MsgBox("           Online Sisteminize Kayıtlı " & DataGridView3.Rows.Count & " Öğretmen ve Varsa Bu Öğretmenlere Ait Ders Programları Online Sistemden Kalıcı Olarak Silinecektir. (Öğretmenleriniz ve Ders Programları Kaşif Programınızda Kalmaya Devam Edecektir.) Devam Edip Silme İşlemini Onaylıyor Musunuz?", vbYesNo, "ONAY ALMA")

        If MsgRes = 7 Then
            Exit Sub
        End If


        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        WebBrowser1.Document.GetElementById("tumunu_sil_kod").InnerText = "<DELETE_ALL_CODE>"
        WebBrowser1.Document.GetElementById("tumunu_sil_cevap").InnerText = ""
        WebBrowser1.Document.All.Item("tikla4").InvokeMember("click")

        Dim bos As String = ""
        Do
            bos = WebBrowser1.Document.GetElementById("tumunu_sil_cevap").InnerText
            Application.DoEvents()
        Loop Until Len(bos) > 0

        If bos = "HATA" Then
            ExcelBekle.Visible = False
            MsgBox("          Online Sistemeden Tum Ogretmenlerinizi Silme Esnasinda, Sistemden Kaynakli Bir Sorun Olustu. Bu Sorun Gecici Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz. Eger Sorun Devam Edecek Olursa Lutfen Musteri Hizmetlerimizi Arayiniz.", MsgBoxStyle.OkOnly, "HATA")
            Exit Sub
        End If

        Ogretmen_Getir()
        ExcelBekle.Visible = False
        MsgBox("          Tüm Öğretmenleriniz Online Sistemden Başarıyla Silindi.", MsgBoxStyle.OkOnly, "BAŞARILI")
    End Sub

    ''' <summary>
    ''' Resets the current online teacher's password so that it equals the teacher's username
    ''' (column 3). The reset is done through the page (kid, ka, tikla5, durum). The new password is
    ''' then copied into column 4, and the user may send the new credentials by SMS. Before sending,
    ''' the code checks the phone number, the SMS account settings, the network and the account's
    ''' validity, in that order.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        'Sifre Resetleme Butonu
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        Dim kisa_ad As String = Trim(DataGridView3.CurrentRow.Cells(1).Value)
        Dim bas As String
        Dim kul_no, kul_adi, kul_sifre As String
        Dim sonuc As String

        kul_no = CStr(DataGridView3.CurrentRow.Cells(0).Value)
        kul_adi = CStr(DataGridView3.CurrentRow.Cells(3).Value)
        ' Both values come from column 3, so the new password is the username itself. The
        ' confirmation box and the SMS text show kul_sifre in both places.
        kul_sifre = CStr(DataGridView3.CurrentRow.Cells(3).Value)

        Dim MsgRes As Integer = MsgBox("          Öğretmeninizin Online Sisteme Giriş Şifresi Sıfırlanacaktır. Bu Islem Tamamlandıktan Sonra Öğretmeninizin;" & vbNewLine & vbNewLine & "KULLANICI ADI : " & kul_sifre & vbNewLine & "ŞİFRESİ : " & kul_sifre & vbNewLine & vbNewLine & "          Olacak ve Sisteme İlk Girişinde, Kendisinden Yeni Bir Şifre Belirlemesi İstenecektir." & vbNewLine & "          Devam Edip Sıfırlama İşlemini Tamamlamak İstediğinizden Emin Misiniz?", vbYesNo, "Onay Alma")

        If MsgRes = 7 Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        WebBrowser1.Document.GetElementById("kid").InnerText = kul_no
        WebBrowser1.Document.GetElementById("ka").InnerText = kul_sifre
        WebBrowser1.Document.GetElementById("durum").InnerText = ""
        WebBrowser1.Document.All.Item("tikla5").InvokeMember("click")

        Dim bos As String = ""
        Do
            bos = WebBrowser1.Document.GetElementById("durum").InnerText
            Application.DoEvents()
        Loop Until Len(bos) > 0

        sonuc = WebBrowser1.Document.GetElementById("durum").InnerText
        If sonuc = "HATA" Then
            ExcelBekle.Visible = False
            MsgBox("          Ogretmeninizin Sifre Sifirlamasi Esnasinda, Sistemden Kaynakli Bir Sorun Olustu. Bu Sorun Gecici Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz. Eger Sorun Devam Edecek Olursa Lutfen Musteri Hizmetlerimizi Arayiniz.", MsgBoxStyle.OkOnly, "HATA")
            Exit Sub
        Else
            ' Updating column 4 locally keeps DataGridView3 in step without a reload.
            ' Button6_Click reads this column as the password it puts in messages.
            DataGridView3.CurrentRow.Cells(4).Value = kul_sifre
        End If

        ExcelBekle.Visible = False
        Dim MsgRes2 = MsgBox("          Öğretmeninizin Şifresi Başarıyla Sıfırlandı. Öğretmeninize Bilgilendirme Amaçlı SMS Göndermek İster Misiniz?", vbYesNo, "BAŞARILI")
        If MsgRes2 = 7 Then
            Exit Sub
        End If


        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim Kayitli As Boolean = False
        Dim Tel_No As String
        Dim i As Integer

        ' Looks up the phone number in DataGridView1 by matching the local online code with the
        ' online ID. The first match wins, and Kayitli stays False when no row matches.
        For i = 0 To DataGridView1.Rows.Count - 1
            If Trim(DataGridView1.Rows(i).Cells(2).Value) = kul_no Then
                If Len(Trim(DataGridView1.Rows(i).Cells(7).Value)) > 5 Then
                    ' Keeps only the digits, because Mesaj_Gonder writes the number into JSON
                    ' without quotes. For example, (555) 01-02 becomes 5550102.
                    Tel_No = System.Text.RegularExpressions.Regex.Replace(Trim(DataGridView1.Rows(i).Cells(7).Value), "[^0-9]", "")
                    Kayitli = True
                Else
                    Kayitli = False
                End If
                Exit For
            End If
        Next

        If Kayitli = False Then
            ExcelBekle.Visible = False
            MsgBox("          Öğretmeninizin Programa Kayıtlı Bir Cep Telefon Numarası Bulunmamaktadır veya Hatalı Bir Telefon Numarası Girilmiştir. Bu Sebeple Sms Gönderilemiyor.", MsgBoxStyle.OkOnly, "TELEFON NO YOK VEYA HATALI")
            Exit Sub
        Else
            Dim br As String = "Sayin " & kisa_ad & ". Kasif Online Sifreniz Sifirlanmistir. Kullanici Adiniz:" & kul_sifre & " Yeni Sifreniz:" & kul_sifre & " Olarak Guncellenmistir."
            bas = br
        End If

        If Len(Kullanici_Adi) = 0 Or Kullanici_Adi = "-" Then
            MsgBox("          Sms Kullanıcı Bilgilerinizi Programa Tanıtmamışsınız. Lütfen Programın Ana Sayfasındaki (Kurulum Bilgileri) Bölumünden Sms Kullanıcı Bilgilerinizi Programa Tanıtınız.", MsgBoxStyle.OkOnly, "Kullanıcı Bilgileri Girilmemiş")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        If Len(Gonderen_Adi) = 0 Or Gonderen_Adi = "-" Then
            MsgBox("          Sms Gönderen Adı Bilginizi Programa Tanıtmamışsınız. Lütfen Programın Ana Sayfasındaki (Kurulum Bilgileri) Bölumünden Sms Kullanıcı Bilgilerinizi Programa Tanıtınız.", MsgBoxStyle.OkOnly, "Gönderen Adı Bilgisi Girilmemiş")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesajlariniz Gonderilemiyor.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Dim kod As String
        Dim oHTTP
        oHTTP = CreateObject("MSXML2.ServerXMLHTTP")
        ' The credit query serves only to check the account before sending. Code 200 lets the send
        ' go ahead, 401 means the SMS credentials are wrong, and any other code is treated as a
        ' temporary problem.
        oHTTP.Open("POST", "https://api2.ekomesaj.com/json/syncreply/GetCredit", False)
        oHTTP.setRequestHeader("Content-Type", "application/json")
        oHTTP.send("{""Credential"":{""Username"":""" & JsonKacis(Kullanici_Adi) & """,""Password"":""" & JsonKacis(Sifresi) & """,""ResellerID"":2}}")
        kod = Kod_Bul(oHTTP.ResponseText)

        ' ReDim without Preserve drops any earlier content, so Mesaj_Gonder sees exactly one
        ' recipient once Mesaj_Adeti is set to 1.
        ReDim Numaralar(0)
        ReDim Mesajlar(0)

        If kod <> "200" Then
            If kod = "401" Then
                MsgBox("          Programa Tanıtmış Olduğunuz Sms Üyelik Bilgileriniz Hatalıdır. Lutfen Programin Ana Sayfasındaki (Kurulum Bilgileri) Bölumünden Sms Kullanıcı Bilgilerinizi Düzeltiniz.", MsgBoxStyle.OkOnly, "Hatalı Sms Üyelik Bilgisi")
                ExcelBekle.Visible = False
                Exit Sub
            Else
                MsgBox("          Geçici Olarak Bir Sorun Oluştu. Lütfen Daha Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hata Olustu")
                ExcelBekle.Visible = False
                Exit Sub
            End If
        Else
            Numaralar(0) = Tel_No
            Mesajlar(0) = bas
            Mesaj_Adeti = 1

            Dim Hata_Kodu As String
            Dim SmsSaat As String
            Dim SmsDakika As String
            Dim SmsSaniye As String

            Hata_Kodu = Mesaj_Gonder()
            ' Codes returned by the send request: 400 is reported as a sender-name or account
            ' problem, 402 as insufficient credit, and anything else other than 200 as a general
            ' failure.
            If Hata_Kodu = "400" Then
                MsgBox("          SMS Mesajiniz Gonderilmeye Calisilirken Hata Olustu. 'Gonderen Adi' Bilginizin Dogru Oldugundan Emin Olun.  Lutfen Programin Ana Sayfasindaki (Kurulum Bilgileri) Bolumunden Sms Uyelik Bilgilerinizi Kontrol Ediniz.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
                ExcelBekle.Visible = False
                Exit Sub
            ElseIf Hata_Kodu = "402" Then
                MsgBox("          SMS Krediniz Mesajinizi Göndermek İçin Yeterli Değildir. Lütfen Kredi Yükleyin.", MsgBoxStyle.OkOnly, "Yetersiz Kredi")
                ExcelBekle.Visible = False
                Exit Sub
            ElseIf Hata_Kodu <> "200" Then
                MsgBox("          SMS Mesajınız Gönderilmeye Çalışılırken Bir Hata Oluştu. Lütfen Mesajlarınızı Kontrol Ediniz. Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "Mesaj Gönderilemedi")
                ExcelBekle.Visible = False
                Exit Sub
            Else
                If Hata_Kodu = "200" Then
                    Dim SMSSayisi As Integer = 1
                    ' Hour and minute are padded to two digits, so 9:05 is stored as 09:05. The
                    ' history row stores the culture-formatted date and time, the type S, a count
                    ' of 1 and the message ID.
                    SmsSaat = Now.Hour
                    If Len(Trim(SmsSaat)) = 1 Then SmsSaat = "0" & SmsSaat
                    SmsDakika = Now.Minute
                    If Len(Trim(SmsDakika)) = 1 Then SmsDakika = "0" & SmsDakika
                    SmsSaniye = SmsSaat & ":" & SmsDakika
                    CARSAF_SAATTableAdapter.Insert(Today.Date & " - " & SmsSaniye, "S", SMSSayisi, Mesaj_ID)
                    MsgBox("BAŞARILI : SMS MESAJINIZ BAŞARIYLA GÖNDERİLDİ!" + vbNewLine + vbNewLine + "          SMS SORGULAMA NO : " & Mesaj_ID & vbNewLine + vbNewLine + "(Mesaj gonderim detaylarınız, gönderim geçmişinize kaydedildi.", MsgBoxStyle.OkOnly, "GÖNDERİM BAŞARILI")
                    ExcelBekle.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prepares a credentials SMS for every online teacher and hands the sending to Form49. Each
    ''' Form49 row holds, in order: the selection flag (False), the online ID, the name,
    ''' DataGridView3 column 2, and the phone found by telefon_bul. It also holds a message body
    ''' built from columns 3 and 4 (username and password) and a closing text made of the name and
    ''' the fixed text in son. The SMS account values are copied into Form49 before it opens
    ''' modally.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        'Tum Ogretmenlere Kullanici Adi ve Sifre Mesaji Gonder Butonuna Basildiginda 

        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Online Sisteme Kayıtlı Hiçbir Öğretmeniniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Form49.DataGridView1.Rows.Clear()
        Dim bas As String = "Kasif sistemine online-yoklama.example/giris.php baglantisindan veya cep telefonu uygulamasindan girerek ders programinizi gorebilirsiniz. "
        Dim son As String = "Android Uygulamasi: https://play.google.com/store/apps/details?id=<ANDROID_APP_ID> IOS Uygulamasi: https://apps.apple.com/app/<IOS_APP_ID>"
        Dim krn As String
        Dim nr As String
        Dim orta As String = ""
        Dim i As Integer

        For i = 0 To DataGridView3.Rows.Count - 1
            krn = DataGridView3.Rows(i).Cells(3).Value
            nr = DataGridView3.Rows(i).Cells(4).Value
            orta = bas & "(Kullanici Adiniz:" & krn & " Sifreniz:" & nr & ") "

            ' telefon_bul returns "-" for teachers with no local match, so Form49 can receive rows
            ' without a usable number.
            Form49.DataGridView1.Rows.Add(False, DataGridView3.Rows(i).Cells(0).Value, DataGridView3.Rows(i).Cells(1).Value, DataGridView3.Rows(i).Cells(2).Value, telefon_bul(DataGridView3.Rows(i).Cells(0).Value), orta, DataGridView3.Rows(i).Cells(1).Value & "," & son)
        Next


        Form49.Label12.Text = "0"
        Form49.SMSTuru.SelectedIndex = 0
        Form49.CheckBox1.Checked = True
        Form49.CheckBox2.Checked = True
        Form49.Kullanici_Adi = Kullanici_Adi
        Form49.Sifresi = Sifresi
        Form49.Gonderen_Adi = Gonderen_Adi
        ExcelBekle.Visible = False
        Form49.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns the phone number (column 7) of the first local teacher whose online code equals the
    ''' given online ID. Returns "-" when the grid is empty or nothing matches.
    ''' </summary>
    Function telefon_bul(ogrt_online_id As String)
        Dim i As Integer
        Dim var As String = "-"
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(2).Value = ogrt_online_id Then
                    var = DataGridView1.Rows(i).Cells(7).Value
                    Exit For
                End If
            Next
        End If
        Return var
    End Function

End Class
