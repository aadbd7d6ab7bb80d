' Lets the user tick teachers in a grid and send each ticked teacher one or two personalised SMS
' texts through a JSON web API, logging every successful batch. Grid clicks and the select-all and
' clear-all buttons toggle the flag in column 0, recolour the row and keep a running count as text
' in Label12. Button5_Click validates that count and the account settings, checks the credentials
' with a credit request, and copies the usable rows into the public arrays. It then calls
' Mesaj_Gonder and/or Mesaj_Gonder2. Each of these reads the arrays and credential fields, posts
' one request, stores the returned id in Mesaj_ID and returns a three-character status code. The
' caller checks that code before it uses Mesaj_ID.
Imports System.Data.OleDb
Public Class Form49
    ''' <summary>
    ''' SecAnaRenk colours cell 0 of a ticked row and SecAltRenk colours cells 1 to 6; unticking
    ''' resets all seven cells to Color.Empty so the grid's default style shows again.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' Numaralar, Mesajlar and Mesajlar2 are parallel: index n holds the digits, first text and
    ''' second text of the nth recipient. Button5_Click fills them compactly from index 0, so slots
    ''' at or above Mesaj_Adeti are left over from earlier sends and are never read. A bound of 9999
    ''' gives 10,000 slots.
    ''' </summary>
    Public Numaralar(9999) As String
    Public Mesajlar(9999) As String
    Public Mesajlar2(9999) As String
    ''' <summary>
    ''' Mesaj_Adeti is the number of filled slots in the three arrays and sets how far the send
    ''' functions' loops run.
    ''' </summary>
    Public Mesaj_Adeti As Integer
    Public Kullanici_Adi As String
    Public Sifresi As String
    Public Gonderen_Adi As String
    ''' <summary>
    ''' Mesaj_ID is overwritten by every call to either send function, so it always holds the id of
    ''' the latest batch. The success messages and history rows read it.
    ''' </summary>
    Public Mesaj_ID As String
    ''' <summary>
    ''' Builds the request body from three strings (A2, A and B), posts it synchronously and returns
    ''' the status code from the reply. It is declared without a return type, so it returns Object,
    ''' and callers compare the result to strings such as "200".
    ''' </summary>
    Public Function Mesaj_Gonder()
        Dim XmlHttp As Object
        Dim Sonuc As String
        Dim Kodu As String
        Dim i As Integer
        Dim x As Integer
        Dim Virgul_Yeri As Integer

        Dim A2 As String
        ' A2 opens the root object and the Credential object, closes only the Credential object,
        ' and ends with a comma so that the "Sms" member in A can follow directly.
        A2 = "{" & Chr(34) & "Credential" & Chr(34) & ":{" & Chr(34) & "Username" & Chr(34) & ":" & Chr(34) & Form47.JsonKacis(Kullanici_Adi) & Chr(34) & "," & Chr(34) & "Password" & Chr(34) & ":" & Chr(34) & Form47.JsonKacis(Sifresi) & Chr(34) & "," & Chr(34) & "ResellerID" & Chr(34) & ":2},"
        Dim A As String
        A = ""
        For x = 0 To Mesaj_Adeti - 1
            ' Numbers go in without quotes, so each entry must be digits only. Message text goes
            ' between quotes with its double quotes and backslashes escaped. Each recipient's own
            ' text travels in CustomField1 under the "[Mesaj1]" tag that SmsContent below uses, so
            ' one request carries a different text per teacher.
            A = A & "{" & Chr(34) & "Msisdn" & Chr(34) & ":" & Numaralar(x) & "," & Chr(34) & "Name" & Chr(34) & ":" & Chr(34) & "" & Chr(34) & "," & Chr(34) & "Surname" & Chr(34) & ":" & Chr(34) & "" & Chr(34) & "," & Chr(34) & "CustomField1" & Chr(34) & ":" & Chr(34) & "[Mesaj1]:" + Form47.JsonKacis(Mesajlar(x)) & Chr(34) & "},"
        Next x
        ' Drops the comma after the last recipient object. This needs Mesaj_Adeti to be at least
        ' 1: with an empty A, Remove gets index -1 and throws.
        A = A.Remove(A.Length - 1)
        ' Wraps the recipient objects in the ToMsisdns array and leaves the Sms object open; B
        ' supplies the remaining members and the braces that close it.
        A = Chr(34) & "Sms" & Chr(34) & ":{" & Chr(34) & "ToMsisdns" & Chr(34) & ":[" & A & "],"
        Dim B As String
        ' B ends with "}}", which closes the Sms object and then the root object. The three pieces
        ' therefore form valid JSON only when sent in the order A2 & A & B. Gonderen_Adi fills
        ' both SmsTitle and SenderName.
        B = Chr(34) & "ToGroups" & Chr(34) & ":[]," & Chr(34) & "IsCreateFromTeplate" & Chr(34) & ":true," & Chr(34) & "SmsTitle" & Chr(34) & ":" & Chr(34) & Form47.JsonKacis(Gonderen_Adi) & Chr(34) & "," & Chr(34) & "SmsContent" & Chr(34) & ":" & Chr(34) & "[Mesaj1]" & Chr(34) & "," & Chr(34) & "RequestGuid" & Chr(34) & ":" & Chr(34) & "" & Chr(34) & "," & Chr(34) & "CanSendSmsToDuplicateMsisdn" & Chr(34) & ":false," & Chr(34) & "SmsSendingType" & Chr(34) & ":" & Chr(34) & "ByNumber" & Chr(34) & "," & Chr(34) & "SmsCoding" & Chr(34) & ":" & Chr(34) & "String" & Chr(34) & "," & Chr(34) & "SenderName" & Chr(34) & ":" & Chr(34) & Form47.JsonKacis(Gonderen_Adi) & Chr(34) & "," & Chr(34) & "Route" & Chr(34) & ":0," & Chr(34) & "ValidityPeriod" & Chr(34) & ":0," & Chr(34) & "DataCoding" & Chr(34) & ":" & Chr(34) & "Default" & Chr(34) & "}}"
        XmlHttp = CreateObject("MSXML2.ServerXMLHTTP")
        ' The third argument False makes the call synchronous, so send blocks the UI thread until
        ' the server replies.
        XmlHttp.Open("POST", "https://api2.ekomesaj.com/json/syncreply/SendInstantSms", False)
        XmlHttp.setRequestHeader("Content-Type", "application/json")
        XmlHttp.send(A2 & A & B)
        Sonuc = XmlHttp.ResponseText
        ' The batch id is taken from a fixed position: the first 13 characters of the reply are
        ' skipped, and everything up to the first comma is kept. This depends on the reply always
        ' starting with the same key, and on a comma appearing after index 13.
        Virgul_Yeri = Sonuc.IndexOf(",")
        Mesaj_ID = Sonuc.Substring(13, Virgul_Yeri - 13)
        ' The offset 6 skips the four letters of Code, its closing quote and the colon. In a reply
        ' containing "Code":200, IndexOf finds the C at k, so reading starts at k + 6 on the 2 and
        ' the next three characters give "200".
        i = Sonuc.IndexOf("Code") + 6
        Kodu = Sonuc.Substring(i, 3)
        Return Kodu
    End Function
    ''' <summary>
    ''' Identical to Mesaj_Gonder except that CustomField1 takes its text from Mesajlar2. Any change
    ''' to the request format or to reply parsing has to be made in both functions.
    ''' </summary>
    Public Function Mesaj_Gonder2()
        Dim XmlHttp As Object
        Dim Sonuc As String
        Dim Kodu As String
        Dim i As Integer
        Dim x As Integer
        Dim Virgul_Yeri As Integer

        Dim A2 As String
        A2 = "{" & Chr(34) & "Credential" & Chr(34) & ":{" & Chr(34) & "Username" & Chr(34) & ":" & Chr(34) & Form47.JsonKacis(Kullanici_Adi) & Chr(34) & "," & Chr(34) & "Password" & Chr(34) & ":" & Chr(34) & Form47.JsonKacis(Sifresi) & Chr(34) & "," & Chr(34) & "ResellerID" & Chr(34) & ":2},"
        Dim A As String
        A = ""
        For x = 0 To Mesaj_Adeti - 1
            A = A & "{" & Chr(34) & "Msisdn" & Chr(34) & ":" & Numaralar(x) & "," & Chr(34) & "Name" & Chr(34) & ":" & Chr(34) & "" & Chr(34) & "," & Chr(34) & "Surname" & Chr(34) & ":" & Chr(34) & "" & Chr(34) & "," & Chr(34) & "CustomField1" & Chr(34) & ":" & Chr(34) & "[Mesaj1]:" + Form47.JsonKacis(Mesajlar2(x)) & Chr(34) & "},"
        Next x
        ' Same trailing-comma removal as in Mesaj_Gonder, with the same need for at least one
        ' recipient.
        A = A.Remove(A.Length - 1)
        A = Chr(34) & "Sms" & Chr(34) & ":{" & Chr(34) & "ToMsisdns" & Chr(34) & ":[" & A & "],"
        Dim B As String
        B = Chr(34) & "ToGroups" & Chr(34) & ":[]," & Chr(34) & "IsCreateFromTeplate" & Chr(34) & ":true," & Chr(34) & "SmsTitle" & Chr(34) & ":" & Chr(34) & Form47.JsonKacis(Gonderen_Adi) & Chr(34) & "," & Chr(34) & "SmsContent" & Chr(34) & ":" & Chr(34) & "[Mesaj1]" & Chr(34) & "," & Chr(34) & "RequestGuid" & Chr(34) & ":" & Chr(34) & "" & Chr(34) & "," & Chr(34) & "CanSendSmsToDuplicateMsisdn" & Chr(34) & ":false," & Chr(34) & "SmsSendingType" & Chr(34) & ":" & Chr(34) & "ByNumber" & Chr(34) & "," & Chr(34) & "SmsCoding" & Chr(34) & ":" & Chr(34) & "String" & Chr(34) & "," & Chr(34) & "SenderName" & Chr(34) & ":" & Chr(34) & Form47.JsonKacis(Gonderen_Adi) & Chr(34) & "," & Chr(34) & "Route" & Chr(34) & ":0," & Chr(34) & "ValidityPeriod" & Chr(34) & ":0," & Chr(34) & "DataCoding" & Chr(34) & ":" & Chr(34) & "Default" & Chr(34) & "}}"
        XmlHttp = CreateObject("MSXML2.ServerXMLHTTP")
        XmlHttp.Open("POST", "https://api2.ekomesaj.com/json/syncreply/SendInstantSms", False)
        XmlHttp.setRequestHeader("Content-Type", "application/json")
        XmlHttp.send(A2 & A & B)
        Sonuc = XmlHttp.ResponseText
        Virgul_Yeri = Sonuc.IndexOf(",")
        ' This overwrites the id left by Mesaj_Gonder, so when both batches are sent, each history
        ' row gets its own id.
        Mesaj_ID = Sonuc.Substring(13, Virgul_Yeri - 13)
        i = Sonuc.IndexOf("Code") + 6
        Kodu = Sonuc.Substring(i, 3)
        Return Kodu
    End Function
    ''' <summary>
    ''' Reads the three characters that follow Code": in a JSON reply, using the same offset as the
    ''' send functions. Button5_Click uses it on the credit-check reply, where "200" means the
    ''' account was accepted and "401" means the credentials were refused.
    ''' </summary>
    Public Function Kod_Bul(ByVal Yazi As String)
        Dim i As Integer
        Dim MyText As String

        i = Yazi.IndexOf("Code") + 6

        MyText = Yazi.Substring(i, 3)

        Return MyText

    End Function
    ''' <summary>
    ''' Column 1 stays in the grid but is hidden, and the wait panel ExcelBekle starts hidden until
    ''' a send begins.
    ''' </summary>
    Private Sub Form49_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.Columns(1).Visible = False
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles the tick in cell 0 of the clicked row, recolours cells 0 to 6 and moves the Label12
    ''' count up or down by one. Label12 is the only record of how many rows are ticked, and
    ''' Button5_Click relies on it.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks arrive with RowIndex -1 and are ignored, as are clicks on an empty grid.
        If DataGridView1.Rows.Count = 0 OrElse e.RowIndex < 0 Then Exit Sub
        Dim Sayi As Integer
        ' Label12.Text is converted to Integer implicitly, so the label must always hold a whole
        ' number.
        Sayi = Label12.Text
        If DataGridView1.CurrentRow.Cells(0).Value = False Then
            DataGridView1.CurrentRow.Cells(0).Value = True
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(5).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(6).Style.BackColor = SecAltRenk
            Sayi = Sayi + 1
            Label12.Text = Sayi
        Else
            DataGridView1.CurrentRow.Cells(0).Value = False
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(5).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(6).Style.BackColor = Color.Empty
            Sayi = Sayi - 1
            Label12.Text = Sayi
        End If

        ' Removing the selection here, and in SelectionChanged below, keeps the grid's own
        ' selection highlight from covering the tick colours.
        DataGridView1.CurrentCell.Selected = False

    End Sub
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Runs on every selection change, so no row or cell stays selected and only the tick
        ' colours mark the chosen rows.
        DataGridView1.ClearSelection()
    End Sub
    ''' <summary>
    ''' Ticks and colours every row, then sets the count to the row count rather than adding to it,
    ''' so the label matches the grid whatever it held before.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(0).Value = True
                DataGridView1.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView1.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(4).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(5).Style.BackColor = SecAltRenk
                DataGridView1.Rows(i).Cells(6).Style.BackColor = SecAltRenk
            Next
            Label12.Text = DataGridView1.Rows.Count
        End If
    End Sub
    ''' <summary>
    ''' Clears every tick and colour and sets the count to "0", the reverse of Button1_Click.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If DataGridView1.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(0).Value = False
                DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.Empty
                DataGridView1.Rows(i).Cells(1).Style.BackColor = Color.Empty
                DataGridView1.Rows(i).Cells(2).Style.BackColor = Color.Empty
                DataGridView1.Rows(i).Cells(3).Style.BackColor = Color.Empty
                DataGridView1.Rows(i).Cells(4).Style.BackColor = Color.Empty
                DataGridView1.Rows(i).Cells(5).Style.BackColor = Color.Empty
                DataGridView1.Rows(i).Cells(6).Style.BackColor = Color.Empty
            Next
            Label12.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Runs a whole send: validation, a confirmation dialog, a credential check, collection of
    ''' recipients, then up to two batches. Every early exit hides the wait panel or leaves it
    ''' hidden.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim i As Integer
        Dim Sayi As Integer
        Sayi = Label12.Text
        ' With a count of 0, nothing is ticked, so the method stops before any network work.
        If Sayi = 0 Then
            MsgBox("          Mesaj Gondermek Amaciyla Hicbir Ogretmen Secmemissiniz. Lutfen Once Listeden Mesaj Gondermek Istediginiz Ogretmenleri Seciniz.", , "UYARI")
            Exit Sub
        End If
        ' At least one of the two batch options has to be chosen; CheckBox1 sends Mesajlar through
        ' Mesaj_Gonder, and CheckBox2 sends Mesajlar2 through Mesaj_Gonder2.
        If CheckBox1.Checked = False And CheckBox2.Checked = False Then
            MsgBox("          Lutfen (Kullanici Adi / Sifre Bilgilendirme Smsi Gonder) veya (Cep Telefonu Uygulamasi Adresleri Bilgisi Smsi Gonder) Seceneklerinden En Az Birinin Secildiginden Emin Olun.", , "UYARI")
            Exit Sub
        End If

        ' Refresh paints the panel at once, because the following work runs on the UI thread and
        ' would otherwise delay painting.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim SmssizOgretmenSayisi As Integer
        SmssizOgretmenSayisi = 0
        Dim SmssizOgretmenler As String
        ' "-" marks an empty list. The first missing teacher replaces it, and later ones are
        ' appended after ", ". For example, A then B gives "A, B".
        SmssizOgretmenler = "-"
        For i = 0 To DataGridView1.Rows.Count - 1
            ' A phone under 5 characters after trimming counts as missing, here and in the
            ' collection loop further down.
            If (DataGridView1.Rows(i).Cells(0).Value = True) AndAlso (Len(Trim(DataGridView1.Rows(i).Cells(4).Value)) < 5) Then
                If SmssizOgretmenler = "-" Then SmssizOgretmenler = DataGridView1.Rows(i).Cells(2).Value Else SmssizOgretmenler = SmssizOgretmenler & ", " & DataGridView1.Rows(i).Cells(2).Value
                SmssizOgretmenSayisi = SmssizOgretmenSayisi + 1
            End If
        Next
        If SmssizOgretmenSayisi > 0 Then
            ' When every ticked row lacks a phone, nothing could be sent, so the method stops
            ' without asking.
            If SmssizOgretmenSayisi = Sayi Then
                ExcelBekle.Visible = False
                MsgBox("          Sectiginiz Ogretmenlerin Hicbirinin Programa Kayitli Cep Telefon Numarasi Bulunmadigi Icin Sms Gonderilemiyor!", , "UYARI")
                Exit Sub
            End If
            ' The panel is hidden before each Yes/No dialog and shown again after confirmation.
            ExcelBekle.Visible = False
            If MsgBox("          Sms Gondermek Amaciyla Secmis Oldugunuz ve Asagida Adi Verilen Ogretmenlerin Programa Kayitli Cep Telefon Numaralari Yoktur. Bu Sebeple Adi Gecen Ogretmenlere SMS Gonderilemeyecektir." + (Chr(13)) + (Chr(13)) + (SmssizOgretmenler) + (Chr(13)) + (Chr(13)) + "          Secmis Oldugunuz Ogretmenlerden, Yukarida Adi Gecen Ogretmenler Disinda Kalanlara SMS Gonderebilirsiniz. Devam Edip Cep Telefon Numarasi Programda Kayitli Olan Ogretmenlere SMS Gondermek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then
                Exit Sub
            End If
        Else
            ExcelBekle.Visible = False
            If MsgBox("          " + CType(Sayi, String) + " Ogretmeninize SMS Gonderilecektir. Gonderme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' An empty value or "-" counts as not configured, for both the user name and the sender
        ' name.
        If Len(Kullanici_Adi) = 0 Or Kullanici_Adi = "-" Then
            MsgBox("          Sms Kullanıcı Bilgilerinizi Programa Tanıtmamışsınız. Lütfen Programın Ana Sayfasındaki (Kurulum Bilgileri) Bölumünden Sms Kullanıcı Bilgilerinizi Programa Tanıtınız.", 0, "Kullanıcı Bilgileri Girilmemiş")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        If Len(Gonderen_Adi) = 0 Or Gonderen_Adi = "-" Then
            MsgBox("          Sms Gönderen Adı Bilginizi Programa Tanıtmamışsınız. Lütfen Programın Ana Sayfasındaki (Kurulum Bilgileri) Bölumünden Sms Kullanıcı Bilgilerinizi Programa Tanıtınız.", 0, "Gönderen Adı Bilgisi Girilmemiş")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesajlariniz Gonderilemiyor.", , "Internet Baglantisi Yok")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        ' A GetCredit request with the same credential object serves as a login check before
        ' anything is sent.
        Dim XmlHttp As Object
        XmlHttp = CreateObject("MSXML2.ServerXMLHTTP")
        XmlHttp.Open("POST", "https://api2.ekomesaj.com/json/syncreply/GetCredit", False)
        XmlHttp.setRequestHeader("Content-Type", "application/json")
        XmlHttp.send("{" + Chr(34) + "Credential" + Chr(34) + ":{" + Chr(34) + "Username" + Chr(34) + ":" + Chr(34) + Form47.JsonKacis(Kullanici_Adi) + Chr(34) + "," + Chr(34) + "Password" + Chr(34) + ":" + Chr(34) + Form47.JsonKacis(Sifresi) + Chr(34) + "," + Chr(34) + "ResellerID" + Chr(34) + ":2}}")
        Dim Durum As String
        Durum = Kod_Bul(XmlHttp.ResponseText)
        ' Only "200" lets the send continue. "401" gets the bad-credentials message, and any other
        ' code gets a general try-later message.
        If Durum <> "200" Then
            If Durum = "401" Then
                MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Programin Ana Sayfasindaki (Kurulum Bilgileri) Bolumunden Sms Uyelik Bilgilerinizi Duzeltiniz.", , "Hatali Uyelik Bilgisi")
                ExcelBekle.Visible = False
                Exit Sub
            Else
                MsgBox("          Gecici Olarak Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyin.", , "Hata Olustu")
                ExcelBekle.Visible = False
                Exit Sub
            End If
        End If
        Dim Aktif_Satirlar As Integer
        Dim Numara As String
        Dim Mesaj1 As String
        Dim Mesaj2 As String
        Aktif_Satirlar = 0
        ' Uses the same five-character rule as the earlier scan, so exactly the rows counted as
        ' usable are copied. Aktif_Satirlar advances only on a copy, which keeps the arrays free
        ' of gaps.
        For i = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(i).Cells(0).Value = True) AndAlso (Len(Trim(DataGridView1.Rows(i).Cells(4).Value)) >= 5) Then
                ' Removes every non-digit, so for example "(555) 010-2030" becomes "5550102030",
                ' which meets the digits-only rule for Msisdn.
                Numara = System.Text.RegularExpressions.Regex.Replace(Trim(DataGridView1.Rows(i).Cells(4).Value), "[^0-9]", "")
                Mesaj1 = Trim(DataGridView1.Rows(i).Cells(5).Value)
                Mesaj2 = Trim(DataGridView1.Rows(i).Cells(6).Value)
                Numaralar(Aktif_Satirlar) = Numara
                Mesajlar(Aktif_Satirlar) = Mesaj1
                Mesajlar2(Aktif_Satirlar) = Mesaj2
                Aktif_Satirlar = Aktif_Satirlar + 1
            End If
        Next i
        ' This must be set before either send function runs, because both loop from 0 to
        ' Mesaj_Adeti - 1.
        Mesaj_Adeti = Aktif_Satirlar
        If CheckBox1.Checked Then
            Dim Gonderilen As String
            Dim Kalan_Kontor As Integer
            Dim Simdiki_Dakika, Simdiki_Saat, Simdiki_Saat_Dakika As String
            ' A non-200 result from the first batch ends the method, so the second batch is not
            ' attempted either.
            Gonderilen = Mesaj_Gonder()
            If Gonderilen = "400" Then
                MsgBox("          Kullanici Adi/ Sifresi Mesajlariniz Gonderilmeye Calisilirken Hata Olustu. 'Gonderen Adi' Bilginizin Dogru Oldugundan Emin Olun.  Lutfen Programin Ana Sayfasindaki (Kurulum Bilgileri) Bolumunden Sms Uyelik Bilgilerinizi Kontrol Ediniz.", , "Mesaj Gonderilemedi")
                ExcelBekle.Visible = False
                Exit Sub
            ElseIf Gonderilen = "402" Then
                MsgBox("          Krediniz Mesajlarinizi Gondermek Icin Yeterli Degildir. Lutfen Kredi Yukleyin veya Daha Az Kisiye Mesaj Gondermeyi Deneyin.", , "Yetersiz Kredi")
                ExcelBekle.Visible = False
                Exit Sub
            ElseIf Gonderilen <> "200" Then
                MsgBox("          Kullanici Adi/ Sifresi Mesajlariniz Gonderilmeye Calisilirken Bir Hata Olustu. Lutfen Mesajlarinizi Kontrol Ediniz. Mesajlarinizin Icinde Yazi Karakterleri Disinda Farkli Karakterler Varsa Siliniz. Daha Sonra Tekrar Deneyiniz.", , "Mesaj Gonderilemedi")
                ExcelBekle.Visible = False
                Exit Sub
            ElseIf Gonderilen = "200" Then
                ' The count logged is the number of ticked teachers minus those without a phone.
                ' For example, 12 ticked with 2 missing gives 10.
                Kalan_Kontor = Sayi - SmssizOgretmenSayisi
                ' Hour and minute are zero-padded to two digits, so 9:05 becomes "09:05" rather
                ' than "9:5".
                Simdiki_Saat = Now.Hour
                If Len(Trim(Simdiki_Saat)) = 1 Then Simdiki_Saat = "0" + (Simdiki_Saat)
                Simdiki_Dakika = Now.Minute
                If Len(Trim(Simdiki_Dakika)) = 1 Then Simdiki_Dakika = "0" + (Simdiki_Dakika)
                Simdiki_Saat_Dakika = (Simdiki_Saat) + ":" + (Simdiki_Dakika)
                ' Adds a history row holding the date and time as text, the flag "S", the
                ' recipient count and the batch id returned by the server.
                Form47.CARSAF_SAATTableAdapter.Insert((Today.Date) & " - " & (Simdiki_Saat_Dakika), "S", (Kalan_Kontor), (Mesaj_ID))
                ' With only CheckBox1 chosen, the method ends after the success message. Otherwise
                ' the message tells the user that the second batch follows once they press OK.
                If CheckBox2.Checked = False Then
                    ExcelBekle.Visible = False
                    MsgBox("KULLANICI ADI / SIFRE MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" + (Chr(13)) + (Chr(13)) + "          SMS SORGULAMA NO : " + (Mesaj_ID) + (Chr(13)) + (Chr(13)) + "(Mesaj gonderim detaylariniz, gonderim gecmisinize kaydedildi.)", 0, "GONDERIM BASARILI")
                    Exit Sub
                Else
                    ExcelBekle.Visible = False
                    MsgBox("KULLANICI ADI / SIFRE MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" + (Chr(13)) + (Chr(13)) + "          SMS SORGULAMA NO : " + (Mesaj_ID) + (Chr(13)) + (Chr(13)) + "TAMAM BUTONUNA BASMANIZIN ARDINDAN CEP TELEFONU UYGULAMA ADRESLERİ MESAJLARINIZ GONDERILECEK.", 0, "GONDERIM BASARILI")
                End If
            End If
        End If
        ' Runs on its own when only CheckBox2 is chosen, or after a successful first batch when
        ' both are chosen.
        If CheckBox2.Checked Then
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            Dim Gonderilen As String
            Dim Kalan_Kontor As Integer
            Dim Simdiki_Dakika, Simdiki_Saat, Simdiki_Saat_Dakika As String
            ' Reuses the same arrays and Mesaj_Adeti already filled for the first batch, switching
            ' only to the second message text.
            Gonderilen = Mesaj_Gonder2()
            If Gonderilen = "400" Then
                MsgBox("          CEP TELEFONU UYGULAMA ADRESLERİ MESAJLARINIZ Gonderilmeye Calisilirken Hata Olustu. 'Gonderen Adi' Bilginizin Dogru Oldugundan Emin Olun.  Lutfen Programin Ana Sayfasindaki (Kurulum Bilgileri) Bolumunden Sms Uyelik Bilgilerinizi Kontrol Ediniz.", , "Mesaj Gonderilemedi")
                ExcelBekle.Visible = False
                Exit Sub
            ElseIf Gonderilen = "402" Then
                MsgBox("          Krediniz Mesajlarinizi Gondermek Icin Yeterli Degildir. Lutfen Kredi Yukleyin veya Daha Az Kisiye Mesaj Gondermeyi Deneyin.", , "Yetersiz Kredi")
                ExcelBekle.Visible = False
                Exit Sub
            ElseIf Gonderilen <> "200" Then
                MsgBox("          CEP TELEFONU UYGULAMA ADRESLERİ MESAJLARINIZ Gonderilmeye Calisilirken Bir Hata Olustu. Lutfen Mesajlarinizi Kontrol Ediniz. Mesajlarinizin Icinde Yazi Karakterleri Disinda Farkli Karakterler Varsa Siliniz. Daha Sonra Tekrar Deneyiniz.", , "Mesaj Gonderilemedi")
                ExcelBekle.Visible = False
                Exit Sub
            ElseIf Gonderilen = "200" Then
                ' The count is recomputed the same way, so both batches log the same number of
                ' recipients but different ids.
                Kalan_Kontor = Sayi - SmssizOgretmenSayisi
                Simdiki_Saat = Now.Hour
                If Len(Trim(Simdiki_Saat)) = 1 Then Simdiki_Saat = "0" + (Simdiki_Saat)
                Simdiki_Dakika = Now.Minute
                If Len(Trim(Simdiki_Dakika)) = 1 Then Simdiki_Dakika = "0" + (Simdiki_Dakika)
                Simdiki_Saat_Dakika = (Simdiki_Saat) + ":" + (Simdiki_Dakika)
                Form47.CARSAF_SAATTableAdapter.Insert((Today.Date) & " - " & (Simdiki_Saat_Dakika), "S", (Kalan_Kontor), (Mesaj_ID))
                MsgBox("CEP TELEFONU UYGULAMA ADRESLERİ MESAJLARINIZ BASARIYLA GONDERILDI!" + (Chr(13)) + (Chr(13)) + "          SMS SORGULAMA NO : " + (Mesaj_ID) + (Chr(13)) + (Chr(13)) + "(Mesaj gonderim detaylariniz, gonderim gecmisinize kaydedildi.)", 0, "GONDERIM BASARILI")
                ExcelBekle.Visible = False
            End If
        End If
    End Sub
End Class
