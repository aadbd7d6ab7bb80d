' Stand-in for the maker's licence panel, kontrol_panel.php, as Form1 (Acilis, Baglan, Button4) and Form16 read it:
' one form whose fields the program fills and whose answer fields it reads by id. It always refuses:
' - opening check (button "tikla"): the account is known but has no licence days (hesap_varmi EH, aktifmi E,
'   kalan_gun 0, hata and mesaj empty), the demo allowance is used up (sayacc counts the openings of this
'   computer code, sayaccs 0), no SMS licence (kasiften_sms H); with Hesapsiz (the server started with "hesapsiz" after
'   the port, or a test's call of /hesapsiz?Hesapsiz=E, H undoing it) no computer code has an account: hesap_varmi H;
' - message delete ("mesajsil"): there are no messages; msc answers TAMAM;
' - registration ("panelden_kayit"): kay_cev HATA.
' Every answer is the same form again, holding the posted values, so the program can go on with it.
Imports System.Net
Imports System.Text

Module LisansPaneli

    Private ReadOnly Alanlar As String() = {
        "kodu", "program", "macadres",
        "hesap_varmi", "aktifmi", "mesaj", "hata", "kalan_gun", "sayacc", "sayaccs", "kasiften_sms", "okul_indexx",
        "msc",
        "okul_kod", "okul_adi", "ili", "telefon", "yetkili_adi", "maili", "mudur", "med", "telefon_kullanici", "kay_cev"}

    ' Opening checks counted per computer code while the server runs.
    Private ReadOnly Acilislar As New Dictionary(Of String, Integer)
    Public Hesapsiz As Boolean

    Public Function HesapsizAyarla(ByVal i As Istek) As String
        Hesapsiz = i.Alan("Hesapsiz") = "E"
        Return "TAMAM"
    End Function

    Public Function Isle(ByVal i As Istek) As String
        Dim Degerler As New Dictionary(Of String, String)
        For Each Ad As String In Alanlar
            Degerler(Ad) = i.Alan(Ad)
        Next
        If i.Alanlar.ContainsKey("tikla") Then
            Dim Kod As String = i.Alan("kodu")
            Acilislar(Kod) = If(Acilislar.ContainsKey(Kod), Acilislar(Kod), 0) + 1
            Degerler("hesap_varmi") = If(Hesapsiz, "H", "EH")
            Degerler("aktifmi") = "E"
            Degerler("mesaj") = ""
            Degerler("hata") = ""
            Degerler("kalan_gun") = "0"
            Degerler("sayacc") = Acilislar(Kod).ToString()
            Degerler("sayaccs") = "0"
            Degerler("kasiften_sms") = "H"
        ElseIf i.Alanlar.ContainsKey("mesajsil") Then
            Degerler("msc") = "TAMAM"
        ElseIf i.Alanlar.ContainsKey("panelden_kayit") Then
            Degerler("kay_cev") = "HATA"
        End If

        Dim Sayfa As New StringBuilder("<html><head><meta charset=""utf-8""><title>Kontrol Paneli</title></head><body>" & vbLf &
                                       "<form method=""post"" action=""kontrol_panel.php"">" & vbLf)
        For Each Ad As String In Alanlar
            Sayfa.AppendFormat("<input type=""text"" id=""{0}"" name=""{0}"" value=""{1}"">", Ad, WebUtility.HtmlEncode(Degerler(Ad))).Append(vbLf)
        Next
        For Each Dugme As String In {"tikla", "mesajsil", "panelden_kayit"}
            Sayfa.AppendFormat("<input type=""submit"" id=""{0}"" name=""{0}"" value=""Gönder"">", Dugme).Append(vbLf)
        Next
        Return Sayfa.Append("</form></body></html>").ToString()
    End Function

End Module
