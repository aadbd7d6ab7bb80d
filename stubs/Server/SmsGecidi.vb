' Stand-in for the SMS gateway's JSON service (json/syncreply/GetCredit and SendInstantSms) as Form47 and Form49 call
' it through MSXML2.ServerXMLHTTP. Their reply parsing asks for {"<9-char key>":<id>,... "Code":<3 digits>...}:
' the message id from index 13 to the first comma, the status three characters past "Code". Codes: 200 done,
' 401 empty credentials, 400 no sender name, 402 not enough credit. Every account has no credit (it is unpaid)
' until a call of /sms_kredi_yukle?Username=..&Kredi=N, which only tests make, loads some; each message sent uses one.
' The messages sent are written to the server's console.
Imports System.Text.RegularExpressions

Module SmsGecidi

    ' Credit per user name, while the server runs.
    Private ReadOnly Krediler As New Dictionary(Of String, Integer)
    Private SonMesajNo As Integer = 1000

    Private Function Deger(ByVal Govde As String, ByVal Ad As String) As String
        Return Regex.Match(Govde, """" & Ad & """\s*:\s*""([^""]*)""").Groups(1).Value
    End Function

    Private Function Kredi(ByVal Kullanici As String) As Integer
        Return If(Krediler.ContainsKey(Kullanici), Krediler(Kullanici), 0)
    End Function

    Public Function KrediSorgula(ByVal i As Istek) As String
        i.CevapTuru = "application/json; charset=utf-8"
        Dim Kullanici As String = Deger(i.Govde, "Username")
        If Kullanici = "" OrElse Deger(i.Govde, "Password") = "" Then Return "{""Credit"":0,""Status"":{""Code"":401,""Description"":""Unauthorized""}}"
        Return "{""Credit"":" & Kredi(Kullanici) & ",""Status"":{""Code"":200,""Description"":""OK""}}"
    End Function

    Public Function Gonder(ByVal i As Istek) As String
        i.CevapTuru = "application/json; charset=utf-8"
        Dim Kullanici As String = Deger(i.Govde, "Username")
        Dim Alicilar As MatchCollection = Regex.Matches(i.Govde, """Msisdn""\s*:\s*(\d+)\s*,.*?""CustomField1""\s*:\s*""([^""]*)""")
        Dim Kod As Integer = 200
        If Kullanici = "" OrElse Deger(i.Govde, "Password") = "" Then
            Kod = 401
        ElseIf Deger(i.Govde, "SenderName") = "" OrElse Alicilar.Count = 0 Then
            Kod = 400
        ElseIf Kredi(Kullanici) < Alicilar.Count Then
            Kod = 402
        End If
        If Kod <> 200 Then Return "{""MessageId"":0,""Status"":{""Code"":" & Kod & "}}"

        Krediler(Kullanici) = Kredi(Kullanici) - Alicilar.Count
        SonMesajNo += 1
        ' Each recipient's text: SmsContent with the tag in front of CustomField1's ":" put in for the rest of it.
        For Each m As Match In Alicilar
            Dim Alan As String = m.Groups(2).Value, Iki As Integer = m.Groups(2).Value.IndexOf(":"c)
            Dim Metin As String = If(Iki > 0, Deger(i.Govde, "SmsContent").Replace(Alan.Substring(0, Iki), Alan.Substring(Iki + 1)), Alan)
            Console.WriteLine("SMS " & SonMesajNo & " " & Deger(i.Govde, "SenderName") & " -> " & m.Groups(1).Value & ": " & Metin)
        Next
        Return "{""MessageId"":" & SonMesajNo & ",""Status"":{""Code"":200,""Description"":""OK""}}"
    End Function

    ' Not the gateway's: a test loads credit on a user name (the payment a school would make).
    Public Function KrediYukle(ByVal i As Istek) As String
        i.CevapTuru = "text/plain; charset=utf-8"
        Krediler(i.Alan("Username")) = Kredi(i.Alan("Username")) + CInt(i.Alan("Kredi"))
        Return Kredi(i.Alan("Username")).ToString()
    End Function

End Module
