' Prints a weekly timetable letter for each teacher listed in Form20.DataGridView1, two letters
' per printed page. Sayfa runs once per page and draws the letter at SiraTut in the top half. It
' draws the next row's letter in the bottom half if one exists, then passes to SonrakiSayfa
' whether rows remain. SiraTut is the running row index shared across page events. Yazi places
' every line at a fixed offset from its starting y, draws the grid through HaftaCiz, and returns
' where the letter ends.
Imports System.Drawing.Printing

''' <summary>
''' "Her Ogretmene TEK Nüsha": Form20'de seçilen her öğretmene (Form20.DataGridView1) haftalık ders programı yazısı,
''' Excel ikizi Form20.2 gibi sayfada iki yazı. Form22 (çift nüsha) ve Form23 (detaylı) aynı yazıyı kullanır.
''' </summary>
Public Class Form21

    Protected Overrides Sub Sayfa(e As PrintPageEventArgs)
        Yazi(e.Graphics, e.MarginBounds, e.MarginBounds.Top, SiraTut)
        SiraTut = SiraTut + 1
        If SiraTut < Form20.DataGridView1.Rows.Count Then
            ' The second letter starts halfway down the margin area. For example, Top 100 and
            ' Height 900 give y = 550.
            Yazi(e.Graphics, e.MarginBounds, e.MarginBounds.Top + e.MarginBounds.Height / 2, SiraTut)
            SiraTut = SiraTut + 1
        End If
        ' SiraTut has already moved past both letters drawn, so this tests whether any teacher is
        ' still unprinted.
        SonrakiSayfa(e, SiraTut < Form20.DataGridView1.Rows.Count)
    End Sub

    ''' <summary>
    ''' Form20.DataGridView1'in verilen satırındaki öğretmenin yazısını y'den başlayarak çizer (Form20.2'nin satırları):
    ''' başlık, haftalık tablo, haftalık ders saati, nöbet/sınıf öğretmenliği/kulüp, imzalar. Bittiği y'yi döner.
    ''' </summary>
    Protected Function Yazi(g As Graphics, m As Rectangle, y As Single, satir As Integer) As Single
        Dim s = Form20.DataGridView1.Rows(satir)
        ' Cell 0 of the selected row is the key looked up in the teacher timetable table.
        Dim h = Hafta(Form20.PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI, Trim(s.Cells(0).Value))
        ' Every non-empty entry in h counts as one weekly hour. The Cast requires h's items to be
        ' strings.
        Dim say As Integer = h.Cast(Of String).Count(Function(d) Len(d) > 0)
        ' The right signature block starts at 10/14 of the width and is 4/14 wide, so it ends
        ' exactly at the right margin.
        Dim orta As Single = m.Left + m.Width / 2, sag As Single = m.Left + m.Width * 10 / 14
        Ortala(g, "T.C.", Kalin, m.Left, m.Width, y)
        Ortala(g, UCase(Form20.TextBox2.Text) & " KAYMAKAMLIĞI", Kalin, m.Left, m.Width, y + 16)
        Ortala(g, UCase(Form20.TextBox3.Text), Kalin, m.Left, m.Width, y + 32)
        g.DrawString("Sayı : " & Trim(Form20.TextBox1.Text), Normal, Brushes.Black, m.Left, y + 52)
        g.DrawString("Konu : Haftalık Ders Programı", Normal, Brushes.Black, m.Left, y + 68)
        g.DrawString("Sayın " & UCase(s.Cells(1).Value), Kalin, Brushes.Black, m.Left, y + 84)
        g.DrawString(CStr(Form20.DateTimePicker1.Value.Date) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir.", Normal, Brushes.Black, m.Left, y + 108)
        g.DrawString("Kaşif ders programı", Kucuk, Brushes.Black, m.Right - g.MeasureString("Kaşif ders programı", Kucuk).Width, y + 110)
        ' HaftaCiz returns the y below the drawn grid, and every later line is offset from that
        ' value.
        y = HaftaCiz(g, m.Left, y + 128, m.Width, Form20.hi, Form20.max_saat, h)
        g.DrawString("Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & say, Normal, Brushes.Black, m.Left, y + 6)
        g.DrawString("Nöbet Günü : " & StrConv(s.Cells(2).Value, VbStrConv.ProperCase), Normal, Brushes.Black, m.Left, y + 30)
        g.DrawString("Sınıf Öğretmenliği : " & s.Cells(4).Value, Normal, Brushes.Black, orta, y + 30)
        g.DrawString("Nöbet Yeri : " & StrConv(s.Cells(3).Value, VbStrConv.ProperCase), Normal, Brushes.Black, m.Left, y + 46)
        g.DrawString("Eğitici Kol (Kulüp) : " & StrConv(s.Cells(5).Value, VbStrConv.ProperCase), Normal, Brushes.Black, orta, y + 46)
        Ortala(g, "Aslını Aldım", Normal, m.Left, m.Width * 4 / 14, y + 76)
        Ortala(g, "..... / ..... / .....", Normal, m.Left, m.Width * 4 / 14, y + 92)
        Ortala(g, Form20.TextBox4.Text, Normal, sag, m.Width * 4 / 14, y + 76)
        Ortala(g, "Okul Müdürü", Normal, sag, m.Width * 4 / 14, y + 92)
        ' The returned y is 18 points below the last signature line at y + 92.
        Return y + 110
    End Function

End Class
