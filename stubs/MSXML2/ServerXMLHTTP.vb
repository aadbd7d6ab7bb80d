' Stand-in for MSXML2.ServerXMLHTTP (Microsoft XML's server-side HTTP object, COM), which Form47 and Form49 make
' with CreateObject("MSXML2.ServerXMLHTTP") to talk to the SMS gateway: open, setRequestHeader, send and
' responseText, synchronous, over HttpWebRequest. As the WebBrowser stand-in does, each request goes to the stand-in
' server of appSettings "StandInServer", the URL's host and path kept (WebBrowser.SunucuAdresi).
Imports System.IO
Imports System.Net
Imports System.Text

Namespace Global.MSXML2

    <System.Runtime.InteropServices.ProgId("MSXML2.ServerXMLHTTP")>
    Public Class ServerXMLHTTP

        Private Istek As HttpWebRequest
        Private Cevap As String = ""

        Public Sub open(bstrMethod As String, bstrUrl As String, Optional varAsync As Object = False)
            Istek = WebRequest.Create(Global.System.Windows.Forms.WebBrowser.SunucuAdresi(New Uri(bstrUrl)))
            Istek.Proxy = Nothing
            Istek.Method = bstrMethod
        End Sub

        Public Sub setRequestHeader(bstrHeader As String, bstrValue As String)
            If String.Equals(bstrHeader, "Content-Type", StringComparison.OrdinalIgnoreCase) Then
                Istek.ContentType = bstrValue
            Else
                Istek.Headers(bstrHeader) = bstrValue
            End If
        End Sub

        ' Sends the body and waits for the answer; the body of an error status is the answer too, as MSXML gives it.
        Public Sub send(Optional varBody As Object = Nothing)
            If varBody IsNot Nothing Then
                Dim Veri As Byte() = Encoding.UTF8.GetBytes(CStr(varBody))
                Istek.ContentLength = Veri.Length
                Using Akis As Stream = Istek.GetRequestStream()
                    Akis.Write(Veri, 0, Veri.Length)
                End Using
            End If
            Dim Yanit As WebResponse
            Try
                Yanit = Istek.GetResponse()
            Catch ex As WebException When ex.Response IsNot Nothing
                Yanit = ex.Response
            End Try
            Using Okuyucu As New StreamReader(Yanit.GetResponseStream(), Encoding.UTF8)
                Cevap = Okuyucu.ReadToEnd()
            End Using
            Yanit.Close()
        End Sub

        Public ReadOnly Property responseText As String
            Get
                Return Cevap
            End Get
        End Property

    End Class

End Namespace
