' Acts as a menu dialog that loads teacher, class, lesson and weekly-schedule tables into
' PeryodDataSet on load and opens other dialogs from its buttons. Most buttons that open a dialog
' run the same gate in order: the network must be available, Baglan() must return True, and the
' grids that the target dialog needs must hold rows. The first check that fails shows a message
' and returns. Button1 lets the user pick a logo, shows it at once and copies it to logo.jpg in
' the current directory, where Form16_Load finds it next time. Button3 reads values from the page
' held in WebBrowser1 and passes a derived key to Form46 before showing it.
Partial Public Class Form16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Result of the last logo file dialog; only Button1_Click sets and reads it.
    ''' </summary>
    Dim LogoSonuc As DialogResult

    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills five tables of the shared PeryodDataSet. The click handlers below decide whether a
        ' dialog may open from the row counts of the grids named after these tables, so these
        ' fills must run before any button is used.
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI)
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        ' Copies the text of Label68 from Form1's default instance, so this form shows what Form1
        ' displays at load time.
        Label68.Text = Form1.Label68.Text
        ' Shows a saved logo only when logo.jpg exists in the current directory; Button1_Click is
        ' the code here that writes that file.
        If IO.File.Exists(IO.Path.Combine(Environment.CurrentDirectory, "logo.jpg")) Then PictureBox1.ImageLocation = IO.Path.Combine(Environment.CurrentDirectory, "logo.jpg")
        Call Lisans_Ekrani_Kapat()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Any value other than "E", including Nothing, reaches End, which terminates the whole
        ' application at once.
        If lisans_ekrani_kapama = "E" Then
            Call Lisans_Ekrani_Kapat()
        Else
            End
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' The checks run in a fixed order: the local network check comes before Baglan(), and the
        ' data checks come only after both succeed, so a user who is offline never sees the data
        ' warnings.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Exit Sub
        End If

        ' When Baglan() returns False the handler ends here and this method shows no message of
        ' its own.
        If Baglan() = False Then : Exit Sub : End If

        ' Form9 needs only teachers, so this is the only data check.
        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Öğretmeniniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ' ShowDialog is modal, so this handler resumes only after Form9 closes.
        Form9.ShowDialog()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Exit Sub
        End If

        If Baglan() = False Then : Exit Sub : End If

        ' Teachers are checked before lessons, so when both tables are empty only the teacher
        ' warning appears.
        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Öğretmeniniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If TABLO_DERSDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Dersiniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        Form18.ShowDialog()

    End Sub

    ''' <summary>
    ''' openFD serves Button1_Click, and WebBrowser1 is used by Button2_Click and Button3_Click.
    ''' </summary>
    Friend WithEvents SINIF_HAFTALIK_DERS_PROGRAMIDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_DERSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents openFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Exit Sub
        End If

        If Baglan() = False Then : Exit Sub : End If

        ' Form19 needs classes, lessons and teachers; each is checked in turn and the first empty
        ' one stops the handler.
        If TABLO_SINIFDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Sınıfınız Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If TABLO_DERSDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Dersiniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Öğretmeniniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If


        Form19.ShowDialog()

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Exit Sub
        End If

        If Baglan() = False Then : Exit Sub : End If

        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Öğretmeniniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ' Besides the master tables, Form20 requires at least one row in the teacher weekly
        ' schedule, so an empty schedule produces the create-the-schedule-first warning.
        If OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count = 0 Then
            MsgBox("          Öğretmenlerinizin Vereceği Herhangi Bir Ders Bulunamadı. Lütfen Öncelikle Ders Programınızı Oluşturup Ardından Çıktılarınızı Alınız.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If TABLO_DERSDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Dersiniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If


        Form20.ShowDialog()

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Exit Sub
        End If

        If Baglan() = False Then : Exit Sub : End If

        If TABLO_SINIFDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Sınıfınız Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If TABLO_DERSDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Dersiniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ' Form24 is the only target here that needs classes, lessons, the class weekly schedule
        ' and teachers all at once.
        If SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count = 0 Then
            MsgBox("          Sınıflarınıza Ait Programda Kayıtlı Herhangi Bir Ders Programı Bulunamadı. Lütfen Öncelikle Ders Programınızı Oluşturup Ardından Çıktılarınızı Alınız.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Öğretmeniniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        Form24.ShowDialog()

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Exit Sub
        End If

        If Baglan() = False Then : Exit Sub : End If

        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Öğretmeniniz Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ' Form26 needs teachers and their weekly schedule but, unlike Button12, not lessons.
        If OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count = 0 Then
            MsgBox("          Öğretmenlerinizin Vereceği Herhangi Bir Ders Bulunamadı. Lütfen Öncelikle Ders Programınızı Oluşturup Ardından Çıktılarınızı Alınız.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        Form26.ShowDialog()

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Exit Sub
        End If

        If Baglan() = False Then : Exit Sub : End If

        If TABLO_SINIFDataGridView.Rows.Count = 0 Then
            MsgBox("          Henüz Programa Kayıtlı Hiçbir Sınıfınız Yoktur.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ' Form27 mirrors Button14 for classes: the class table and the class weekly schedule must
        ' both be non-empty.
        If SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count = 0 Then
            MsgBox("          Sınıflarınıza Ait Programda Kayıtlı Herhangi Bir Ders Programı Bulunamadı. Lütfen Öncelikle Ders Programınızı Oluşturup Ardından Çıktılarınızı Alınız.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        Form27.ShowDialog()

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim hedefyol As String
        Dim kaynakyol As String
        ' The source path is built from the current directory, so the copy depends on where the
        ' process was started; the target folder is fixed.
        kaynakyol = My.Computer.FileSystem.CurrentDirectory + "\kasif_aktarim.xml"
        hedefyol = "C:\TimeTables\template\xmlexport\kasif_aktarim.xml"
        ' A missing source file or target folder throws here and the exception is discarded, so
        ' Form28 opens whether or not the copy happened; the True argument overwrites an existing
        ' target.
        Try
            My.Computer.FileSystem.CopyFile(kaynakyol, hedefyol, True)

        Catch ex As Exception

        End Try
        Form28.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each click sets up the shared openFD component again before showing it, so the title,
        ' filter and start folder are the same on every use.
        openFD.InitialDirectory = Environment.CurrentDirectory
        openFD.Title = "Logonuzu Seçiniz"
        openFD.Filter = "Resim Formati (*.jpg;*.jpeg;*.bmp;*.gif;*.png;*.BMP;*.JPG;*.GIF;*.PNG)|*.jpg;*.jpeg;*.bmp;*.gif;*.png;*.BMP;*.JPG;*.GIF;*.PNG"
        LogoSonuc = openFD.ShowDialog()
        ' LogoYolu stays Nothing when the dialog is cancelled, and the IsNullOrEmpty test below
        ' treats that as no selection.
        Dim LogoYolu As String
        If LogoSonuc = Windows.Forms.DialogResult.OK Then
            If openFD.CheckFileExists = True And openFD.CheckPathExists = True Then
                LogoYolu = openFD.FileName
                ' The picture is shown from the chosen path at once, whether or not the copy below
                ' succeeds.
                PictureBox1.ImageLocation = LogoYolu
            End If
        End If

        ' Copying is skipped when nothing was chosen or when the chosen file already is the saved
        ' logo, since copying a file onto itself would fail. The target name stays logo.jpg
        ' whatever the source format: picking C:\img\a.png writes its bytes to <current
        ' directory>\logo.jpg, which Form16_Load shows the next time the form opens.
        If String.IsNullOrEmpty(LogoYolu) OrElse LogoYolu = My.Computer.FileSystem.CurrentDirectory + "\logo.jpg" Then
        Else
            Try
                My.Computer.FileSystem.CopyFile(LogoYolu, My.Computer.FileSystem.CurrentDirectory + "\logo.jpg", True)
            Catch exp As Exception
                ' On failure the message appends the exception text, and PictureBox1 still shows
                ' the chosen file.
                MsgBox("   Logo yüklenirken beklenmeyen bir hata oluştu." & exp.Message, MsgBoxStyle.OkCancel, "Hata.!")
            End Try
        End If

    End Sub

    Private Sub Label61_Click(sender As Object, e As EventArgs) Handles Label61.Click

        ' Clicking this label only shows an explanatory message about the school code; nothing is
        ' read or stored.
        MsgBox("Okul Kodu, okulunuza verilmiş olan ve sizin okulunuzu temsil eden koddur. Her okulun kendine ait bir okul kodu bulunmaktadir. Bu kodu, bağlı oldugunuz Milli Egitim Müdürlüklerinden öğrenebilirsiniz.", MsgBoxStyle.OkOnly, "BILGILENDIRME")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Navigate returns before the page has loaded. BEKLE runs between it and Me.Close, which
        ' closes this form for good (FormClosed disposes it).
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()
        Me.Close()

    End Sub

    Private Sub Form16_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing the dialog from its own button would leave the main menu disabled under Mono.
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarınızda İnternet Bağlantısı Yok. Programın Calıştırılıp Lisans Kontrolunuzun Yapılabilmesi İçin Bilgisayarınızda İnternet Bağlantısı Bulunmalıdır. Lütfen İnternet Bağlantınızı Sağlayıp Programı Tekrar Calıştırınız.", MsgBoxStyle.OkOnly, "İnternet Bağlantısı Yok")
            Exit Sub
        End If

        If Baglan() = False Then : Exit Sub : End If

        ' Reads the value attribute of the element with id kasiften_sms from the page held by
        ' WebBrowser1, so that page must already contain this element; a value of "H" blocks
        ' access to Form46.
        Dim sms_lisansi As String = WebBrowser1.Document.GetElementById("kasiften_sms").GetAttribute("value")
        If sms_lisansi = "H" Then
            MsgBox("KAŞİF PROGRAMINDAN SMS GÖNDERME LİSANSINIZ YOKTUR." + Chr(13) + Chr(13) + "          Programın, Öğretmen Hesabına Ders Programı Yükleme ve Öğretmen Cep Telefonuna Ders Programı Bilgilerini SMS İle Gönderebilme Bölümünü Kullanabilmek İçin SMS Lisansınızın Olması Gerekmektedir. Lütfen 0 850 555 00 00" + Chr(13) + "Numaralı Müşteri Hizmetlerimizi Arayınız.")
            Exit Sub
        End If

        ' The school index from the same page gets a ksf- prefix, so 4711 becomes ksf-4711. It is
        ' stored on Form46's default instance before ShowDialog, so the dialog finds it already
        ' set when it opens.
        Dim okul_indexx As String = WebBrowser1.Document.GetElementById("okul_indexx").GetAttribute("value")
        Form46.okul_index_ksf = "ksf-" + okul_indexx
        Form46.ShowDialog()
    End Sub


End Class
