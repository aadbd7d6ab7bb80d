' Backs up and restores one database file, data\peryod.mdb under the current directory. For a
' backup, Button1 puts the chosen target folder in TextBox2, the user types a folder name in
' TextBox1, and Button2 creates that folder and copies the database into it as derspro.gb. For a
' restore, Button4 creates the yerel\Tampon and yerel\Yedek work folders and puts the chosen
' backup folder in TextBox3. Button3 then stages derspro.gb into Tampon through TamponBolgeyeAl,
' asks for confirmation, saves the live database into Yedek and overwrites it, calling Kurtarma if
' that overwrite fails.
Imports System.IO
Public Class Form42
    Private Sub Form42_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Starting empty means Button2 and Button3 refuse to run until the user has filled the
        ' boxes they need.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            With FolderBrowserDialog1
                ' If the user cancels, the result is not OK, so TextBox2 keeps its earlier value.
                Dim people As System.Windows.Forms.DialogResult

                ' Button1 and Button4 share FolderBrowserDialog1 and set different Description and
                ' ShowNewFolderButton values, so Reset drops whatever the other handler left on
                ' it.
                .Reset()

                'Kullanıcıya görünecek başlığı ayarlıyoruz.
                .Description = "Yedeklemeyi İçine Yapacağınız Klasörü veya Masaüstünü Seçiniz"

                'Kullanıcı klasör seçim ekranındaki açılış dizinini "Bilgisayarım" olarak belirliyoruz.
                .SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.MyComputer)

                ' The new-folder button is on here because the backup target may not exist yet;
                ' Button4 turns it off because a backup must already exist.
                .ShowNewFolderButton = True

                'FolderBrowserDialog önyüzü ekrana geliyor.
                people = .ShowDialog

                'Eğer kullanıcı Tamam butonuna basıyorsa gerekli kontroller aşağıdaki gibi yapılabilir.
                If people = Windows.Forms.DialogResult.OK Then

                    ''Seçilen klasörü textbox olarak görüyoruz.
                    TextBox2.Text = .SelectedPath

                End If

                'FolderBrowserDialog sınıfı bellekten düşürülüyor.
                .Dispose()

            End With
        Catch exp As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Backs up the database after checking that both a target folder and a backup name were given.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim yedekyol As String, gercekyol As String
        '--------------------------------------------------------------------------------KONTROLLER
        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("          Yedeklemenin Yapilacagi Yeri Secmemissiniz. Lutfen Once 'Yedeklemenin Yapilacagi Yeri Sec' Butonuna Basarak Yedeklemeyi Nereye Yapacaginizi Seciniz.", vbOKOnly, "Yedekleme Yeri Secilmemis")
            Exit Sub
        End If
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Yedeginize Bir Isim Vermemissiniz. Lutfen Yedeginizin Icerisinde Saklanacagi Klasore Verilecek Ismi Adim 2 deki Kutuya Yazin.", vbOKOnly, "Yedek Adi Belirtilmemis")
            TextBox1.Select()
            Exit Sub
        End If
        ' These are the characters Windows forbids in file names, with the double quote given as
        ' Chr(34); because "\" and "/" are rejected, the name can only ever create a single folder
        ' level.
        If InStr(1, TextBox1.Text, "\") <> 0 Or _
            InStr(1, TextBox1.Text, "/") <> 0 Or _
            InStr(1, TextBox1.Text, ":") <> 0 Or _
            InStr(1, TextBox1.Text, "*") <> 0 Or _
            InStr(1, TextBox1.Text, "?") <> 0 Or _
            InStr(1, TextBox1.Text, "<") <> 0 Or _
            InStr(1, TextBox1.Text, ">") <> 0 Or _
            InStr(1, TextBox1.Text, "|") <> 0 Or _
            InStr(1, TextBox1.Text, Chr(34)) <> 0 Then
            MsgBox("          Windows Ortaminda Olusturulacak Dosyalarin Icinde Asagidaki Karakterler Bulunamaz:" & Chr(13) & "\ / : * ? " & Chr(34) & " < > |" & Chr(13) & "          Lutfen Yedeginiz Icin Verdiginiz Adin Icinde Bu Karakterleri Kullanmayiniz.", vbOKOnly, "Dosya Adinda Yanlis Karakter")
            TextBox1.Select()
            Exit Sub
        End If
        '--------------------------------------------------------------------------------KLASÖR OLUŞUT
        yedekyol = Trim(TextBox2.Text) & "\" & Trim(TextBox1.Text)
        ' The database is located from the process's current directory, not from the executable's
        ' folder.
        gercekyol = My.Computer.FileSystem.CurrentDirectory & "\data\"

        Try
            ' Creating a folder that already exists does not throw, so reusing a backup name
            ' writes into the old folder.
            My.Computer.FileSystem.CreateDirectory(yedekyol)
        Catch exp As Exception
            MsgBox("          Sectiginiz Yere Yedek Alinamiyor. Yedek Almak Istediginiz Yerin Yazmaya Karsi Korumali Olmadigindan Emin Olun. Ya da Farkli Bir Yer Secin", vbOKOnly, "Klasor Olusturulamiyor")
            Exit Sub
        End Try
        Try
            ' The copy is stored under the fixed name derspro.gb, which is the exact name
            ' TamponBolgeyeAl looks for on restore; passing True overwrites an earlier backup with
            ' the same name.
            My.Computer.FileSystem.CopyFile(gercekyol & "peryod.mdb", yedekyol & "\derspro.gb", True)
        Catch exp As Exception
            MsgBox("          Dosyalarinizin Yedegi Alinirken Bir Hata Olustu. Veritabanlariniz Kullanimda Oldugu Icin Kopyalanamamis Olabilir. Program Baska Bilgisayarlar Tarafindan Ag Baglantisi Araciligi Ile Kullaniliyorsa, Bu Bilgisayarlardaki Acik olan Programi ve Kendi Programinizi Kapatin. Ardindan Sadece Bu Bilgisayarda Programi Yeniden Baslatip Hicbir Islem Yapmadan Yedekleme Islemini Tekrar Deneyin.", vbOKOnly, "Hata Olustu")
            Exit Sub
        End Try
        MsgBox("          Programinizin Yedegi Sectiginiz Yere Basariyla Alindi.!", vbOKOnly, "Yedekleme Basarili")

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        'Yerel yedekleme tampon dizini
        Dim tamponDizin As String, yedekDizin As String
        ' Tampon receives the copy staged from the backup, and Yedek holds the safety copy of the
        ' live database during a restore.
        tamponDizin = My.Computer.FileSystem.CurrentDirectory & "\yerel\Tampon"
        yedekDizin = My.Computer.FileSystem.CurrentDirectory & "\yerel\Yedek"
        ' Failures here are swallowed, so Button3 goes ahead with its steps either way.
        Try
            'yerel dizinleri olust. yoksa...
            If Not Directory.Exists(tamponDizin) Then
                Directory.CreateDirectory(tamponDizin)
            End If
        Catch ex As Exception
            '----hata olur ise ...
        End Try
        Try
            If Not Directory.Exists(yedekDizin) Then
                Directory.CreateDirectory(yedekDizin)
            End If
        Catch ex As Exception
            '----hata olur ise ...
        End Try

        Try

            With FolderBrowserDialog1

                Dim people As System.Windows.Forms.DialogResult
                .Reset()

                'Kullanıcıya görünecek başlığı ayarlıyoruz.
                .Description = "Yedeklemenin Yer Aldigi Klasoru Seciniz"

                ' Kullanıcı klasör seçim ekranındaki açılış dizinini "Bilgisayarım" olarak belirliyoruz.
                .SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.MyComputer)

                '"Yeni Klasör" butonu pasif oluyor.
                .ShowNewFolderButton = False

                'FolderBrowserDialog önyüzü ekrana geliyor.
                people = .ShowDialog

                'Eğer kullanıcı Tamam butonuna basıyorsa gerekli kontroller aşağıdaki gibi yapılabilir.
                If people = Windows.Forms.DialogResult.OK Then

                    'Seçilen klasörü textbox olarak görüyoruz.
                    TextBox3.Text = .SelectedPath

                End If

                .Dispose()

            End With

        Catch exp As Exception


        End Try


    End Sub

    ''' <summary>
    ''' Returns True only when derspro.gb from the folder in TextBox3 has been copied into
    ''' yerel\Tampon as peryod.mdb.
    ''' </summary>
    Public Function TamponBolgeyeAl() As Boolean
        Dim gercekyol As String
        Dim yedekyol As String

        ' For example, TextBox3 "D:\Yedek 1" makes the source "D:\Yedek 1\derspro.gb".
        yedekyol = Trim(TextBox3.Text) & "\"
        gercekyol = My.Computer.FileSystem.CurrentDirectory & "\"

        'Dizinin içerisindeki tüm dosya ve klasörleri siliyor...
        Dim excep As Exception
        Try
            ' Removes the whole Tampon folder, so no file staged by an earlier attempt remains; an
            ' error, such as the folder not existing, is ignored.
            My.Computer.FileSystem.DeleteDirectory(gercekyol & "yerel\Tampon", FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch excep
        End Try

        'Önce yedekteki dosyayı tampon bir dizine atıyoruz
        Try

            ' The staged file is renamed back to peryod.mdb so it can later be copied straight
            ' over data\peryod.mdb.
            My.Computer.FileSystem.CopyFile(yedekyol & "derspro.gb", gercekyol & "yerel\Tampon\peryod.mdb", True)
            Return True
        Catch excep
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rollback for a failed restore. It copies yerel\Yedek\peryod.mdb back over data\peryod.mdb,
    ''' then removes that safety copy. If the copy back fails, the safety copy is kept and 0 is
    ''' returned. An error in the removal is swallowed.
    ''' </summary>
    Public Function Kurtarma()
        Dim temel As String
        temel = My.Computer.FileSystem.CurrentDirectory & "\"


        Try
            My.Computer.FileSystem.CopyFile(temel & "yerel\Yedek\peryod.mdb", temel & "data\peryod.mdb", True)
        Catch excep As Exception
            Return 0
        End Try

        Try
            My.Computer.FileSystem.DeleteFile(temel & "yerel\Yedek\peryod.mdb")
        Catch excep As Exception
        End Try

        Return 1
    End Function

    ''' <summary>
    ''' Restores a chosen backup in four steps: stage, confirm, save the live database, overwrite
    ''' it.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim yedekyol As String, gercekyol As String

        If Len(Trim(TextBox3.Text)) = 0 Then
            MsgBox("          Yedek Dosyalarinizin Yer Aldigi Klasoru Secmemissiniz. Lutfen 'Yedegi Bulun' Butonuna Basarak, Daha Once Almis Oldugunuz ve Simdi Geri Yuklemek Istediginiz Yedegin Bulundugu Klasoru Seciniz.", vbOKOnly, "Yedegin Bulundugu Klasor Secilmemis")
            Exit Sub
        End If

        yedekyol = Trim(TextBox3.Text) & "\"
        gercekyol = My.Computer.FileSystem.CurrentDirectory & "\"

        ' Staging comes before the confirmation prompt, so an unreadable or wrong backup folder is
        ' reported before the user is asked anything.
        If TamponBolgeyeAl() = False Then
            'bir hata olur ise exit command
            MsgBox("          Yedekleme Belirttiginiz Konumdan Yuklenemiyor. Bunun Birkac Sebebi Olabilir. Lutfen Asagidakilerden Emin Olunuz:" & Chr(13) & Chr(13) & "- Sectiginiz Klasorun, Sizin Daha Once Yedek Almis Oldugunuz Klasor Oldugundan Emin Olun. Ornegin '20 Kasim Yedek' Adiyla Bir Yedek Olusturduysaniz, Yine '20 Kasim Yedek' Adli Klasoru Secin, Bir Ust veya Alt Klasorleri Secmeyin." & Chr(13) & "- Almis Oldugunuz Yedek Iceriginde Silinmis Dosya Olmadigindan Emin Olun." & Chr(13) & "- Yedeginizin Bulundugu Diskin Yazmaya veya Okumaya Karsi Korumali Olmadigindan Emin Olun." & Chr(13) & "- Program, Ag Baglantisi Araciligi Ile Baska Kisiler Tarafindan da Kullaniliyorsa, Bu Kisilerin Bilgisayarlarindaki Programlari Kapatin." & Chr(13) & "- Tum Bunlardan Emin iseniz, Programi Kapatip Tekrar Acin ve Hicbir Baska Islem Yapmadan Tekrar Yedeginizi Geri Yuklemeyi Deneyin.", vbOKOnly, "Yedek Sectiginiz Kaynaktan Yuklenemiyor!")

            Dim exp As Exception
            Try
                ' Tampon is cleared after a failed staging so that nothing partial stays there.
                My.Computer.FileSystem.DeleteDirectory(gercekyol & "yerel\Tampon", FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch exp
            End Try
            Exit Sub
        Else
            ' With vbYesNo, only an explicit No cancels; Tampon is then cleared the same way as
            ' after a staging failure.
            If MsgBox("          Belirtmis Oldugunuz Konumdaki Yedeginiz, Geri Yuklemeye Hazirdir. Onay Vermeniz Durumunda Geri Yukleme Baslayacaktir." & Chr(13) & Chr(13) & "DIKKAT! Onay Verdiginizde, Belirttiginiz Konumdaki Yedek, Programiniza Geri Yuklenecektir ve Su An Halihazirda Programinizda Kayitli Olan Veriler KALICI OLARAK Silinecek ve Almis Oldugunuz Yedekte Bulunan Veriler Programa Islenecektir. Bu Islemin GERI DONUSU YOKTUR. Bu Sebeple Dogru Yedegi Geri Yuklediginizden ve Her Ihtimale Karsi Elinizdeki Verilerin Bir Yedegini Aldiginizdan Emin Olunuz." & Chr(13) & Chr(13) & "          Yedegin Geri Yuklenmesini Onayliyor musunuz?", vbYesNo, "Geri Yukleme Onayi Alma") = vbNo Then
                Dim exp As Exception
                Try
                    My.Computer.FileSystem.DeleteDirectory(gercekyol & "yerel\Tampon", FileIO.DeleteDirectoryOption.DeleteAllContents)
                Catch exp
                End Try
                Exit Sub
            End If
        End If

        'önceki yedeği geçici tampona kopyalarız.

        Try
            ' The live database is copied to yerel\Yedek first so that Kurtarma can put it back if
            ' the overwrite fails.
            My.Computer.FileSystem.CopyFile(gercekyol & "data\peryod.mdb", gercekyol & "yerel\Yedek\peryod.mdb", True)
        Catch excep As Exception
            MsgBox("          Su Anda Kullanmakta Oldugunuz Veriler Kaldirilip, Yerine Sectiginiz Konumdaki Yedek Dosyalar Yuklenemiyor. Bu Bilgisayara Ag Araciligi Ile Bagli Olan Tum Bilgisayarlarda, Eger Program Acik Ise Bu Programlari Kapatin. Bu Bilgisayardaki Programiniz Simdi Kapatilacak. Programi Tekrar Acin ve Hic Baska Bir Islem Yapmadan Yedeginizi Geri Yuklemeyi Tekrar Deneyin. (Diskinizin Okumaya veya Yazmaya Karsi Korumali Olmadigindan Emin Olun)", vbOKOnly, "Yedek Geri Yuklenemiyor")
            Try
                ' Removes any partial safety copy, then End stops the whole program at once
                ' without running further code in this handler.
                My.Computer.FileSystem.DeleteFile(gercekyol & "yerel\Yedek\peryod.mdb")
            Catch excep2 As Exception
            End Try
            End
        End Try

        'yedeği geriyükleriz
        Try
            ' Replaces the live database with the staged backup.
            My.Computer.FileSystem.CopyFile(gercekyol & "yerel\Tampon\peryod.mdb", gercekyol & "data\peryod.mdb", True)
        Catch excep As Exception
            ' The return value of Kurtarma is not checked; the program ends here whether the
            ' rollback worked or not.
            Kurtarma()
            MsgBox("          Su Anda Kullanmakta Oldugunuz Veriler Kaldirilip, Yerine Sectiginiz Konumdaki Yedek Dosyalar Yuklenemiyor. Bu Bilgisayara Ag Araciligi Ile Bagli Olan Tum Bilgisayarlarda, Eger Program Acik Ise Bu Programlari Kapatin. Bu Bilgisayardaki Programiniz Simdi Kapatilacak. Programi Tekrar Acin ve Hic Baska Bir Islem Yapmadan Yedeginizi Geri Yuklemeyi Tekrar Deneyin. (Diskinizin Okumaya veya Yazmaya Karsi Korumali Olmadigindan Emin Olun)", vbOKOnly, "Yedek Geri Yuklenemiyor")
            End
        End Try


        MsgBox("          Secmis Oldugunuz Yedekleme Programiniza Basariyla Geri Yuklendi.!", vbOKOnly, "Geri Yukleme Basarili")

        'önceki verinin geçici kopyasını siliyoruz
        Try
            ' The safety copy is deleted only after success is reported; the staged file in Tampon
            ' is left until the next TamponBolgeyeAl call clears it.
            My.Computer.FileSystem.DeleteFile(gercekyol & "yerel\Yedek\peryod.mdb")
        Catch excep As Exception
        End Try
    End Sub
End Class
