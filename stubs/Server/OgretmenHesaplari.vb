' Stand-in for the online timetable system's teacher account page, sorgu_ogretmen_senk_kasif.php, as Form47 reads it:
' one form whose fields the program fills (InnerText) and whose answer fields it reads by id, one submit button a job.
' The accounts are kept per kurum_id (the school, "ksf-" and its index) while the server runs:
' - tikla (list): durum TAMAM and the accounts as "|" lists in kullanici_id, adi_soyadi, bransi, tc_kimlik
'   (the user name) and ksifre, each "-" when there is none;
' - tikla2 (register): the "|" lists gidecek_idler, _adlar, _branslar, _tcler (user names), _sifreler; a known id is
'   updated, a new one added; a user name that another account already has is refused, its teacher's name listed in
'   kaydedilemeyenler ("-" when none); kayit_cevap TAMAM;
' - tikla3 (delete one): silinecek_id; sil_cevap TAMAM;
' - tikla4 (delete all): tumunu_sil_kod; tumunu_sil_cevap TAMAM;
' - tikla5 (password reset): account kid's password becomes ka; durum TAMAM.
' A school not known has no accounts; a change without the school, or on an account it does not have, answers
' HATA. Every answer is the same form again, holding the posted values.
Imports System.Net
Imports System.Text

Module OgretmenHesaplari

    Private Class Hesap
        Public Id, Adi, Bransi, KullaniciAdi, Sifre As String
    End Class

    Private ReadOnly Alanlar As String() = {
        "kurum_id", "durum", "kullanici_id", "adi_soyadi", "bransi", "tc_kimlik", "ksifre",
        "gidecek_idler", "gidecek_adlar", "gidecek_branslar", "gidecek_tcler", "gidecek_sifreler", "kayit_cevap", "kaydedilemeyenler",
        "silinecek_id", "sil_cevap", "tumunu_sil_kod", "tumunu_sil_cevap", "kid", "ka"}

    Private ReadOnly Kurumlar As New Dictionary(Of String, List(Of Hesap))

    Public Function Isle(ByVal i As Istek) As String
        Dim d As New Dictionary(Of String, String)
        For Each Ad As String In Alanlar
            d(Ad) = i.Alan(Ad)
        Next
        Dim Kurum As String = d("kurum_id")
        If Kurum <> "" AndAlso Not Kurumlar.ContainsKey(Kurum) Then Kurumlar(Kurum) = New List(Of Hesap)
        Dim Hesaplar As List(Of Hesap) = If(Kurum = "", Nothing, Kurumlar(Kurum))

        If i.Alanlar.ContainsKey("tikla") Then
            Dim Liste As List(Of Hesap) = If(Hesaplar, New List(Of Hesap))
            d("durum") = "TAMAM"
            d("kullanici_id") = Birlestir(Liste, Function(h) h.Id)
            d("adi_soyadi") = Birlestir(Liste, Function(h) h.Adi)
            d("bransi") = Birlestir(Liste, Function(h) h.Bransi)
            d("tc_kimlik") = Birlestir(Liste, Function(h) h.KullaniciAdi)
            d("ksifre") = Birlestir(Liste, Function(h) h.Sifre)
        ElseIf i.Alanlar.ContainsKey("tikla2") Then
            d("kayit_cevap") = "HATA"
            Dim Idler As String() = d("gidecek_idler").Split("|"c), Adlar As String() = d("gidecek_adlar").Split("|"c)
            Dim Branslar As String() = d("gidecek_branslar").Split("|"c), Tcler As String() = d("gidecek_tcler").Split("|"c)
            Dim Sifreler As String() = d("gidecek_sifreler").Split("|"c)
            If Hesaplar IsNot Nothing AndAlso d("gidecek_idler") <> "" AndAlso
               {Adlar.Length, Branslar.Length, Tcler.Length, Sifreler.Length}.All(Function(n) n = Idler.Length) Then
                Dim Kaydedilemeyenler As New List(Of String)
                For k = 0 To Idler.Length - 1
                    Dim Id As String = Idler(k), Kullanici As String = Tcler(k)
                    If Kurumlar.Values.Any(Function(l) l.Any(Function(x) x.Id <> Id AndAlso String.Equals(x.KullaniciAdi, Kullanici, StringComparison.OrdinalIgnoreCase))) Then
                        Kaydedilemeyenler.Add(Adlar(k))
                        Continue For
                    End If
                    Dim h As Hesap = Hesaplar.Find(Function(x) x.Id = Id)
                    If h Is Nothing Then
                        h = New Hesap With {.Id = Id}
                        Hesaplar.Add(h)
                    End If
                    h.Adi = Adlar(k) : h.Bransi = Branslar(k) : h.KullaniciAdi = Kullanici : h.Sifre = Sifreler(k)
                Next
                d("kaydedilemeyenler") = If(Kaydedilemeyenler.Count = 0, "-", String.Join("|", Kaydedilemeyenler))
                d("kayit_cevap") = "TAMAM"
            End If
        ElseIf i.Alanlar.ContainsKey("tikla3") Then
            d("sil_cevap") = If(Hesaplar IsNot Nothing AndAlso Hesaplar.RemoveAll(Function(h) h.Id = d("silinecek_id")) > 0, "TAMAM", "HATA")
        ElseIf i.Alanlar.ContainsKey("tikla4") Then
            d("tumunu_sil_cevap") = If(Hesaplar Is Nothing OrElse d("tumunu_sil_kod") = "", "HATA", "TAMAM")
            If d("tumunu_sil_cevap") = "TAMAM" Then Hesaplar.Clear()
        ElseIf i.Alanlar.ContainsKey("tikla5") Then
            Dim h As Hesap = If(Hesaplar Is Nothing OrElse d("ka") = "", Nothing, Hesaplar.Find(Function(x) x.Id = d("kid")))
            If h IsNot Nothing Then h.Sifre = d("ka")
            d("durum") = If(h Is Nothing, "HATA", "TAMAM")
        End If

        Dim Sayfa As New StringBuilder("<html><head><meta charset=""utf-8""><title>Öğretmen Senkronizasyon</title></head><body>" & vbLf &
                                       "<form method=""post"" action=""sorgu_ogretmen_senk_kasif.php"">" & vbLf)
        For Each Ad As String In Alanlar
            Sayfa.AppendFormat("<input type=""text"" id=""{0}"" name=""{0}"" value=""{1}"">", Ad, WebUtility.HtmlEncode(d(Ad))).Append(vbLf)
        Next
        For Each Dugme As String In {"tikla", "tikla2", "tikla3", "tikla4", "tikla5"}
            Sayfa.AppendFormat("<input type=""submit"" id=""{0}"" name=""{0}"" value=""Gönder"">", Dugme).Append(vbLf)
        Next
        Return Sayfa.Append("</form></body></html>").ToString()
    End Function

    Private Function Birlestir(ByVal Hesaplar As List(Of Hesap), ByVal Alan As Func(Of Hesap, String)) As String
        Return If(Hesaplar.Count = 0, "-", String.Join("|", Hesaplar.Select(Alan)))
    End Function

End Module
