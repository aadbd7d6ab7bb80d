' Stand-in for the outside servers the program talks to (the maker's licence panel now; see Sayfalar below).
' An HttpListener on 127.0.0.1, port from the first argument or 8765 (the "StandInServer" setting of src/app.config);
' "hesapsiz" as the second argument: the licence panel knows no account (see LisansPaneli).
' The program's WebBrowser stand-in sends http(s)://host/path here as /host/path; a page is found by its path
' with or without the host in front, one handler per path. Nothing leaves the machine.
Imports System.IO
Imports System.Net
Imports System.Text

Public Class Istek
    Public Yontem As String
    Public Yol As String
    Public Govde As String = ""
    ' The query string's and a posted form's fields (name -> value).
    Public Alanlar As New Dictionary(Of String, String)
    Public CevapTuru As String = "text/html; charset=utf-8"

    Public Function Alan(ByVal Ad As String) As String
        Dim d As String = Nothing
        Alanlar.TryGetValue(Ad, d)
        Return If(d, "")
    End Function
End Class

Module Sunucu

    ' Path -> handler. Each handler reads the request and returns the answer's body.
    Private ReadOnly Sayfalar As New Dictionary(Of String, Func(Of Istek, String))(StringComparer.OrdinalIgnoreCase) From {
        {"/kontrol_panel.php", AddressOf LisansPaneli.Isle},
        {"/sorgu_ogretmen_senk_kasif.php", AddressOf OgretmenHesaplari.Isle},
        {"/json/syncreply/GetCredit", AddressOf SmsGecidi.KrediSorgula},
        {"/json/syncreply/SendInstantSms", AddressOf SmsGecidi.Gonder},
        {"/sms_kredi_yukle", AddressOf SmsGecidi.KrediYukle},
        {"/hesapsiz", AddressOf LisansPaneli.HesapsizAyarla}
    }

    Sub Main(ByVal args As String())
        Dim Port As Integer = If(args.Length > 0, CInt(args(0)), 8765)
        LisansPaneli.Hesapsiz = args.Length > 1 AndAlso args(1) = "hesapsiz"
        Dim Dinleyici As New HttpListener
        Dinleyici.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Dinleyici.Start()
        Console.WriteLine("Stand-in server: http://127.0.0.1:" & Port & "/")
        Do
            Dim Baglam As HttpListenerContext = Dinleyici.GetContext()
            Try
                Yanitla(Baglam)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
            End Try
        Loop
    End Sub

    Private Sub Yanitla(ByVal Baglam As HttpListenerContext)
        Dim i As New Istek With {.Yontem = Baglam.Request.HttpMethod, .Yol = Baglam.Request.Url.AbsolutePath}
        Using Okuyucu As New StreamReader(Baglam.Request.InputStream, Encoding.UTF8)
            i.Govde = Okuyucu.ReadToEnd()
        End Using
        FormuOku(Baglam.Request.Url.Query.TrimStart("?"c), i.Alanlar)
        If If(Baglam.Request.ContentType, "").StartsWith("application/x-www-form-urlencoded") Then FormuOku(i.Govde, i.Alanlar)

        Dim Isleyici As Func(Of Istek, String) = Nothing
        Dim HostsuzYol As String = i.Yol.Substring(Math.Max(i.Yol.IndexOf("/"c, 1), 0))
        Dim Cevap As Byte()
        If Sayfalar.TryGetValue(i.Yol, Isleyici) OrElse Sayfalar.TryGetValue(HostsuzYol, Isleyici) Then
            Cevap = Encoding.UTF8.GetBytes(Isleyici(i))
            Baglam.Response.ContentType = i.CevapTuru
        Else
            Baglam.Response.StatusCode = 404
            Cevap = Encoding.UTF8.GetBytes("Not found: " & i.Yol)
        End If
        Console.WriteLine(i.Yontem & " " & i.Yol & " -> " & Baglam.Response.StatusCode)
        Baglam.Response.ContentLength64 = Cevap.Length
        Baglam.Response.OutputStream.Write(Cevap, 0, Cevap.Length)
        Baglam.Response.Close()
    End Sub

    ' application/x-www-form-urlencoded: a=1&b=x+y
    Private Sub FormuOku(ByVal Metin As String, ByVal Alanlar As Dictionary(Of String, String))
        For Each Parca As String In Metin.Split("&"c)
            If Parca = "" Then Continue For
            Dim Esit As Integer = Parca.IndexOf("="c)
            Dim Ad As String = If(Esit < 0, Parca, Parca.Substring(0, Esit))
            Dim Deger As String = If(Esit < 0, "", Parca.Substring(Esit + 1))
            Alanlar(WebUtility.UrlDecode(Ad)) = WebUtility.UrlDecode(Deger)
        Next
    End Sub

End Module
