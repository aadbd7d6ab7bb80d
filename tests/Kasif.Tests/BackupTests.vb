' Backup: Form41 opens Form42, which backs data\peryod.mdb up to a folder and restores it.
Imports System.IO

Public Class BackupTests

    Private ReadOnly Ogretmen As New Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter

    ' Form41's button opens Form42 as a dialog; it is closed there and driven as a window of its own, so that its
    ' message boxes are answered.
    Private Function Form42() As Kasif.Form42
        Dim acildi = False
        InDialog("Form42") = Sub(f)
                                 acildi = True
                                 f.Close()
                             End Sub
        Forms.Form41.Show()
        Forms.Form41.Button1.PerformClick()
        Assert.True(acildi)
        Forms.Form42.Show()
        Return Forms.Form42
    End Function

    <Fact>
    Public Sub Yedek_alinir_ve_geri_yuklenir()
        Dim dir = FreshDatabase()
        Dim yer = Path.Combine(dir, "usb")
        Directory.CreateDirectory(yer)
        Ogretmen.ogretmen_ekle(1, "ZEHRA ÇELİK", "ZÇ", "FİZİK", 1, 0, 8, "", "")
        AnswerDialogs(DialogResult.OK, DialogResult.Yes, DialogResult.OK)
        Dim f = Form42()
        f.TextBox2.Text = yer
        f.TextBox1.Text = "20 Kasim Yedek"
        f.Button2.PerformClick()
        ' A change after the backup, which the restore takes away.
        Ogretmen.ogretmen_ekle(2, "ALİ AK", "AA", "FİZİK", 1, 0, 8, "", "")
        f.Button4.PerformClick()                  ' makes yerel\Tampon and yerel\Yedek; its folder dialog is cancelled
        f.TextBox3.Text = Path.Combine(yer, "20 Kasim Yedek")
        f.Button3.PerformClick()
        Assert.Equal(4, Texts.Count)             ' the second is the folder dialog, cancelled
        Assert.StartsWith("          Programinizin Yedegi Sectiginiz Yere Basariyla Alindi", Texts(0))
        Assert.StartsWith("          Secmis Oldugunuz Yedekleme Programiniza Basariyla Geri Yuklendi", Texts(3))
        Assert.True(File.Exists(Path.Combine(yer, "20 Kasim Yedek", "derspro.gb")))
        Assert.Equal(1, Ogretmen.son_id_bul())
        Assert.False(File.Exists(Path.Combine(dir, "yerel", "Yedek", "peryod.mdb")))   ' safety copy removed
        ' The next start reads the restored database.
        Forms.Form9.Show()
        Assert.Equal("1", Forms.Form9.Label36.Text)
    End Sub

    <Fact>
    Public Sub Yanlis_klasor_ve_vazgecilen_geri_yukleme_veriyi_degistirmez()
        Dim dir = FreshDatabase()
        Dim yer = Path.Combine(dir, "usb")
        Ogretmen.ogretmen_ekle(1, "ZEHRA ÇELİK", "ZÇ", "FİZİK", 1, 0, 8, "", "")
        AnswerDialogs(DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.No)
        Dim f = Form42()
        f.TextBox2.Text = yer
        f.TextBox1.Text = "a/b"
        f.Button2.PerformClick()                  ' bad character: no backup
        f.TextBox1.Text = "Yedek"
        f.Button2.PerformClick()
        Ogretmen.ogretmen_ekle(2, "ALİ AK", "AA", "FİZİK", 1, 0, 8, "", "")
        f.TextBox3.Text = yer                     ' the folder above the backup
        f.Button3.PerformClick()
        f.TextBox3.Text = Path.Combine(yer, "Yedek")
        f.Button3.PerformClick()                  ' declined
        Assert.Equal(4, Texts.Count)
        Assert.StartsWith("          Windows Ortaminda", Texts(0))
        Assert.StartsWith("          Yedekleme Belirttiginiz Konumdan Yuklenemiyor", Texts(2))
        Assert.StartsWith("          Belirtmis Oldugunuz Konumdaki Yedeginiz, Geri Yuklemeye Hazirdir", Texts(3))
        Assert.False(Directory.Exists(Path.Combine(yer, "a")))
        Assert.Equal(2, Ogretmen.son_id_bul())
        Assert.False(Directory.Exists(Path.Combine(dir, "yerel", "Tampon")))
    End Sub
End Class
