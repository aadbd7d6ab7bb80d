' Stand-in for the document types System.Windows.Forms.WebBrowser hands out (HtmlDocument, HtmlElementCollection,
' HtmlElement), with the members Form1, Form16 and Form47 use: Document.GetElementById(id), Document.All(name),
' GetAttribute/SetAttribute("value"), InnerText and InvokeMember("click"). A small HTML reader, no script: it keeps the
' page's elements that have an id or a name and the forms they stand in. A click on a submit button posts its form
' with the current values (the button's own name=value among them, as a browser sends it) and the browser loads
' the answer.
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.System.Windows.Forms

    Public Class HtmlDocument
        Private ReadOnly Ogeler As New List(Of HtmlElement)
        Private ReadOnly _All As HtmlElementCollection
        Friend ReadOnly Tarayici As WebBrowser
        Friend ReadOnly Adres As Uri

        Private Shared ReadOnly Etiket As New Regex("<(/?)([a-zA-Z][a-zA-Z0-9]*)((?:[^>""']|""[^""]*""|'[^']*')*)>")
        Private Shared ReadOnly Nitelik As New Regex("([^\s=/""']+)(?:\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s>]+)))?")

        Friend Sub New(ByVal Tarayici As WebBrowser, ByVal Adres As Uri, ByVal Sayfa As String)
            Me.Tarayici = Tarayici
            Me.Adres = Adres
            _All = New HtmlElementCollection(Ogeler)
            Sayfa = Regex.Replace(Sayfa, "<!--.*?-->", "", RegexOptions.Singleline)
            Sayfa = Regex.Replace(Sayfa, "<(script|style)\b.*?</\1\s*>", "", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            Dim Form As HtmlElement = Nothing
            Dim m As Match = Etiket.Match(Sayfa)
            While m.Success
                Dim Ad As String = m.Groups(2).Value.ToLowerInvariant()
                If m.Groups(1).Value = "/" Then
                    If Ad = "form" Then Form = Nothing
                Else
                    Dim Oge As New HtmlElement(Me, Ad, Form)
                    For Each n As Match In Nitelik.Matches(m.Groups(3).Value)
                        Oge.Nitelikler(n.Groups(1).Value) = Net.WebUtility.HtmlDecode(n.Groups(2).Value + n.Groups(3).Value + n.Groups(4).Value)
                    Next
                    If Ad = "form" Then
                        Form = Oge
                    ElseIf Ad <> "input" AndAlso Not m.Value.EndsWith("/>") Then
                        ' The text up to the element's end tag (tags dropped; a textarea's is its value).
                        Dim Son As Integer = Sayfa.IndexOf("</" + Ad, m.Index + m.Length, StringComparison.OrdinalIgnoreCase)
                        If Son < 0 Then Son = m.Index + m.Length
                        Dim Icerik As String = Sayfa.Substring(m.Index + m.Length, Son - m.Index - m.Length)
                        If Ad <> "textarea" Then Icerik = Regex.Replace(Icerik, "<[^>]*>", "")
                        Oge.Metin = Net.WebUtility.HtmlDecode(Icerik)
                    End If
                    ' Document.All keeps only elements with an id or a name attribute, where the
                    ' browser control's All holds every element of the page.
                    If Oge.Nitelikler.ContainsKey("id") OrElse Oge.Nitelikler.ContainsKey("name") Then Ogeler.Add(Oge)
                    If Form IsNot Nothing AndAlso Oge IsNot Form Then Form.FormOgeleri.Add(Oge)
                End If
                m = m.NextMatch()
            End While
        End Sub

        Public ReadOnly Property All() As HtmlElementCollection
            Get
                Return _All
            End Get
        End Property

        ' As Internet Explorer's getElementById: the first element whose id (or else name) is elementId.
        Public Function GetElementById(ByVal elementId As String) As HtmlElement
            Return _All(elementId)
        End Function
    End Class

    Public Class HtmlElementCollection
        Private ReadOnly Ogeler As List(Of HtmlElement)

        Friend Sub New(ByVal Ogeler As List(Of HtmlElement))
            Me.Ogeler = Ogeler
        End Sub

        Default Public ReadOnly Property Item(ByVal elementId As String) As HtmlElement
            Get
                For Each Oge As HtmlElement In Ogeler
                    If Oge.GetAttribute("id") = elementId Then Return Oge
                Next
                For Each Oge As HtmlElement In Ogeler
                    If Oge.GetAttribute("name") = elementId Then Return Oge
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class HtmlElement
        Friend ReadOnly Nitelikler As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly FormOgeleri As New List(Of HtmlElement)
        Friend Metin As String = ""
        Private ReadOnly Belge As HtmlDocument
        Private ReadOnly Etiket As String
        Private ReadOnly Form As HtmlElement

        Friend Sub New(ByVal Belge As HtmlDocument, ByVal Etiket As String, ByVal Form As HtmlElement)
            Me.Belge = Belge
            Me.Etiket = Etiket
            Me.Form = Form
        End Sub

        ' A form field's value is its text: the value of an input, the content of a textarea.
        Private ReadOnly Property Alan() As Boolean
            Get
                Return Etiket = "input" OrElse Etiket = "textarea"
            End Get
        End Property

        Private Property Deger() As String
            Get
                If Etiket = "textarea" Then Return Metin
                Dim d As String = Nothing
                Nitelikler.TryGetValue("value", d)
                Return If(d, "")
            End Get
            Set(ByVal value As String)
                If Etiket = "textarea" Then Metin = value Else Nitelikler("value") = value
            End Set
        End Property

        Public Function GetAttribute(ByVal attributeName As String) As String
            If String.Equals(attributeName, "value", StringComparison.OrdinalIgnoreCase) Then Return Deger
            Dim d As String = Nothing
            Nitelikler.TryGetValue(attributeName, d)
            Return If(d, "")
        End Function

        Public Sub SetAttribute(ByVal attributeName As String, ByVal value As String)
            If String.Equals(attributeName, "value", StringComparison.OrdinalIgnoreCase) Then Deger = value Else Nitelikler(attributeName) = value
        End Sub

        Public Property InnerText() As String
            Get
                Return If(Alan, Deger, Metin)
            End Get
            Set(ByVal value As String)
                If Alan Then Deger = value Else Metin = value
            End Set
        End Property

        Private ReadOnly Property Gonderir() As Boolean
            Get
                Dim Tur As String = GetAttribute("type").ToLowerInvariant()
                Return (Etiket = "input" AndAlso (Tur = "submit" OrElse Tur = "image")) OrElse (Etiket = "button" AndAlso (Tur = "" OrElse Tur = "submit"))
            End Get
        End Property

        ' Only "click" is called: on a submit button it posts the button's form.
        Public Function InvokeMember(ByVal methodName As String, ByVal ParamArray parameter As Object()) As Object
            ' A member other than click is ignored and Nothing returned, where the browser control
            ' calls that member on the element.
            If String.Equals(methodName, "click", StringComparison.OrdinalIgnoreCase) AndAlso Form IsNot Nothing AndAlso Gonderir Then
                Dim Alanlar As New List(Of String)
                For Each Oge As HtmlElement In Form.FormOgeleri
                    Dim Ad As String = Oge.GetAttribute("name")
                    If Ad = "" OrElse Oge.Nitelikler.ContainsKey("disabled") Then Continue For
                    Dim Tur As String = Oge.GetAttribute("type").ToLowerInvariant()
                    If Oge.Etiket = "input" Then
                        If (Oge.Gonderir OrElse Tur = "reset" OrElse Tur = "button") AndAlso Oge IsNot Me Then Continue For
                        ' A checked box or radio without a value attribute is sent with an empty
                        ' value, where a browser sends "on".
                        If (Tur = "checkbox" OrElse Tur = "radio") AndAlso Not Oge.Nitelikler.ContainsKey("checked") Then Continue For
                    ElseIf Oge.Etiket = "button" Then
                        If Oge IsNot Me Then Continue For
                    ElseIf Oge.Etiket <> "textarea" Then
                        ' Select elements are skipped, so their chosen option is not posted as a
                        ' browser would post it.
                        Continue For
                    End If
                    ' An image button is sent as name=value, not as the name.x and name.y click
                    ' coordinates a browser sends.
                    Alanlar.Add(Uri.EscapeDataString(Ad) + "=" + Uri.EscapeDataString(Oge.Deger))
                Next
                ' The body is always URL-encoded; the form's enctype is not read, so a
                ' multipart/form-data form is not sent as multipart.
                Dim Govde As String = String.Join("&", Alanlar)
                Dim Hedef As New Uri(Belge.Adres, Form.GetAttribute("action"))
                If Form.GetAttribute("method").ToLowerInvariant() = "post" Then
                    Belge.Tarayici.Yukle(Hedef, Govde)
                Else
                    Belge.Tarayici.Yukle(New Uri(Hedef.GetLeftPart(UriPartial.Path) + "?" + Govde), Nothing)
                End If
            End If
            Return Nothing
        End Function
    End Class

End Namespace
