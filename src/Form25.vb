' Prints one page per class in Form24.DataGridView1, using SiraTut as the row cursor. Each call
' reads that class's id, builds its week through Hafta and refills Form24.Cesitler from its
' timetable rows. It then draws the heading from Form24's text boxes, the weekly grid and the
' signature block. The lesson table follows only when DetayEkle returns True, which a subclass can
' override.
Imports System.Drawing.Printing

''' <summary>
''' Form24'te seçilen her sınıfın (Form24.DataGridView1) haftalık ders programı, sınıf başına bir sayfa, Excel ikizi
''' Form24.3 gibi: başlık, toplam ders saati, haftalık tablo ("öğretmen ders"), imza ve ders/HS/öğretmen tablosu.
''' Form36 aynı sayfayı tablosuz çizer.
''' </summary>
Public Class Form25

    ''' <summary>Ders/HS/öğretmen tablosu eklensin mi ("Tablo Detayını Ekle").</summary>
    Protected Overridable Function DetayEkle() As Boolean
        Return True
    End Function

    Protected Overrides Sub Sayfa(e As PrintPageEventArgs)
        Dim g = e.Graphics, m = e.MarginBounds
        Dim id As String = Trim(Form24.DataGridView1.Rows(SiraTut).Cells(0).Value)
        Dim h = Hafta(Form24.PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI, id, True)
        Form24.Cesitler.Rows.Clear()
        For Each r As DataRow In Form24.PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI.Rows
            If Trim(r(0) & "") = id Then
                ' Columns 2 to 33 are read as 16 pairs. A pair is passed only when its even column
                ' is non-empty, as the odd column, a bar, then the even column.
                For i = 2 To 32 Step 2
                    If Len(Trim(r(i) & "")) > 0 Then Form24.Detay_Icin_Tabloya_Dagit(Trim(r(i + 1) & "") & "|" & Trim(r(i) & ""))
                Next
            End If
        Next
        ' The total is the count of non-empty week slots, so 30 filled slots print 30. The TOPLAM
        ' row reuses it.
        Dim toplam As Integer = h.Cast(Of String).Count(Function(d) Len(d) > 0)
        ' The signature block starts at 10/14 of the width and is 4/14 wide. With a width of 700
        ' it starts at Left+500 and is 200 wide.
        Dim sag As Single = m.Left + m.Width * 10 / 14
        Ortala(g, "T.C.", Kalin, m.Left, m.Width, m.Top)
        Ortala(g, UCase(Trim(Form24.TextBox2.Text)) & " KAYMAKAMLIĞI", Kalin, m.Left, m.Width, m.Top + 16)
        Ortala(g, UCase(Trim(Form24.TextBox3.Text)), Kalin, m.Left, m.Width, m.Top + 32)
        g.DrawString("Sınıf : " & Trim(Form24.DataGridView1.Rows(SiraTut).Cells(1).Value), Kalin, Brushes.Black, m.Left, m.Top + 56)
        g.DrawString("Toplam Ders Saati : " & toplam, Normal, Brushes.Black, m.Left + Sutunlar(m.Width, 24)(0), m.Top + 56)
        Dim y = HaftaCiz(g, m.Left, m.Top + 76, m.Width, Form24.hi, Form24.max_saat, h)
        g.DrawString("Kaşif ders programı", Kucuk, Brushes.Black, m.Left, y + 6)
        Ortala(g, Trim(Form24.TextBox4.Text), Normal, sag, m.Width * 4 / 14, y + 30)
        Ortala(g, "Okul Müdürü", Normal, sag, m.Width * 4 / 14, y + 46)
        If DetayEkle() AndAlso Form24.Cesitler.Rows.Count > 0 Then
            Dim satirlar As New List(Of String()) From {New String() {"DERS", "DERSİN ADI", "HS", "DERSİN ÖĞRETMENİ"}}
            For Each c As DataGridViewRow In Form24.Cesitler.Rows
                Dim istr = Split(c.Cells(0).Value, "|")
                Dim adlar As New List(Of String)
                ' Teacher codes are separated by eight spaces. A code with no match in the teacher
                ' grid prints as the code itself.
                For Each kod In Split(Trim(istr(0)), "        ")
                    Dim ad As String = Trim(kod)
                    For Each o As DataGridViewRow In Form24.TABLO_OGRETMENDataGridView.Rows
                        If Trim(kod) = o.Cells(2).Value Then ad = o.Cells(1).Value : Exit For
                    Next
                    adlar.Add(ad)
                Next
                satirlar.Add({istr(1), Form24.Ders_Adi_Bul(Trim(istr(1))), c.Cells(1).Value, String.Join(" - ", adlar)})
            Next
            satirlar.Add({"TOPLAM", "", toplam, ""})
            TabloCiz(g, m.Left, y + 80, Sutunlar(m.Width, 14, 25, 5, 30), satirlar, 18, Kucuk)
        End If
        ' The cursor advances after drawing, so more pages follow only while rows remain.
        SiraTut = SiraTut + 1
        SonrakiSayfa(e, SiraTut < Form24.DataGridView1.Rows.Count)
    End Sub

End Class
