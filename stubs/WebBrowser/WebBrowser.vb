' Stand-in for System.Windows.Forms.WebBrowser (Internet Explorer's control; Mono's cannot load pages), with the
' members Form1, Form16 and Form47 use: Navigate, Document, Tag (Control's) and DocumentCompleted. Navigate returns
' at once; the page is fetched over HTTP from the message loop (Application.DoEvents) of the thread that called it,
' read by HtmlDocument (HtmlDocument.vb), and DocumentCompleted is raised there, after each load, as the real one does.
' A form posted by a click (HtmlElement.InvokeMember("click")) is loaded the same way.
' Every request goes to the stand-in server named by appSettings "StandInServer" in the program's config
' (http://127.0.0.1:8765/ when absent), the page's host and path kept: http(s)://host/path -> <StandInServer>host/path.
Imports System.IO
Imports System.Net
Imports System.Text

Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Control

        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler

        Private _Document As HtmlDocument
        Private WithEvents Yukleyici As New Timer With {.Interval = 1}
        Private Bekleyen_Adres As Uri
        Private Bekleyen_Govde As String

        Public ReadOnly Property Document() As HtmlDocument
            Get
                Return _Document
            End Get
        End Property

        Public Sub Navigate(ByVal urlString As String)
            Yukle(New Uri(urlString), Nothing)
        End Sub

        ' Govde Nothing: GET; otherwise POST with this form-urlencoded body.
        Friend Sub Yukle(ByVal Adres As Uri, ByVal Govde As String)
            Bekleyen_Adres = Adres
            Bekleyen_Govde = Govde
            Yukleyici.Start()
        End Sub

        Private Sub Yukleyici_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Yukleyici.Tick
            Yukleyici.Stop()
            Dim Adres As Uri = Bekleyen_Adres
            Dim Sayfa As String = ""
            Try
                Sayfa = Getir(Adres, Bekleyen_Govde)
            Catch ex As WebException
                ' As Internet Explorer: the load ends with an error page that holds none of the site's elements.
            End Try
            _Document = New HtmlDocument(Me, Adres, Sayfa)
            RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(Adres))
        End Sub

        ' The stand-in server's address for a URL of the code (ServerXMLHTTP's too, stubs/MSXML2).
        Friend Shared Function SunucuAdresi(ByVal Adres As Uri) As String
            Dim Sunucu As String = Global.System.Configuration.ConfigurationSettings.AppSettings("StandInServer")
            If String.IsNullOrEmpty(Sunucu) Then Sunucu = "http://127.0.0.1:8765/"
            Return Sunucu.TrimEnd("/"c) + "/" + Adres.Host + Adres.PathAndQuery
        End Function

        Private Shared Function Getir(ByVal Adres As Uri, ByVal Govde As String) As String
            Dim Istek As HttpWebRequest = WebRequest.Create(SunucuAdresi(Adres))
            Istek.Proxy = Nothing
            If Govde IsNot Nothing Then
                Dim Veri As Byte() = Encoding.UTF8.GetBytes(Govde)
                Istek.Method = "POST"
                Istek.ContentType = "application/x-www-form-urlencoded; charset=utf-8"
                Istek.ContentLength = Veri.Length
                Using Akis As Stream = Istek.GetRequestStream()
                    Akis.Write(Veri, 0, Veri.Length)
                End Using
            End If
            Using Cevap As WebResponse = Istek.GetResponse(), Okuyucu As New StreamReader(Cevap.GetResponseStream(), Encoding.UTF8)
                Return Okuyucu.ReadToEnd()
            End Using
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Yukleyici.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
