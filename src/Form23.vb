' Prints one page per selected teacher: the Form21 letter, then a table of daily lesson counts per
' class and lesson, with a TOPLAM row. For each page, Form20.Cesitler is cleared, refilled from
' this teacher's timetable rows through Detay_Icin_Tabloya_Dagit, and then read back into rows for
' TabloCiz.
Imports System.Drawing.Printing

''' <summary>
''' "Ders Saatleri Detayli Rapor": her öğretmene bir sayfa, yazının altında Form20.5 gibi sınıf/ders başına günlük ders
''' sayıları (Form20.Cesitler, Detay_Icin_Tabloya_Dagit ile) ve TOPLAM satırı.
''' </summary>
Public Class Form23

    Protected Overrides Sub Sayfa(e As PrintPageEventArgs)
        Dim m = e.MarginBounds
        Dim y = Yazi(e.Graphics, m, m.Top, SiraTut)
        Dim id As String = Trim(Form20.DataGridView1.Rows(SiraTut).Cells(0).Value)
        ' Cesitler is shared, so it is cleared here; otherwise the previous page's teacher's
        ' counts would mix in.
        Form20.Cesitler.Rows.Clear()
        For Each r As DataRow In Form20.PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI.Rows
            If Trim(r(0) & "") = id Then
                ' There are sixteen cell pairs, 2/3 to 32/33, joined with "|" and passed with the
                ' day number r(1).
                For i = 2 To 32 Step 2
                    If Len(Trim(r(i) & "")) > 0 Then Form20.Detay_Icin_Tabloya_Dagit(Trim(r(i) & "") & "|" & Trim(r(i + 1) & ""), r(1))
                Next
            End If
        Next
        Dim satirlar As New List(Of String()) From {New String() {"SINIF", "DERS", "DERS ADI", "PZT", "SALI", "ÇAR", "PRŞ", "CUMA", "HS"}}
        Dim toplam(5) As Integer
        For Each c As DataGridViewRow In Form20.Cesitler.Rows
            ' Split relies on the "|" added above, and ders(1) is shown under SINIF.
            Dim ders = Split(Trim(c.Cells(0).Value), "|")
            Dim satir As New List(Of String) From {ders(1), ders(0), Form20.dersadi(Trim(ders(0)))}
            Dim hs As Integer = 0
            For gun = 1 To 5
                ' Columns 1 to 5 hold the day counts. A zero prints blank but still adds to hs and
                ' the day totals.
                satir.Add(If(Val(c.Cells(gun).Value) = 0, "", c.Cells(gun).Value))
                hs = hs + Val(c.Cells(gun).Value)
                toplam(gun - 1) = toplam(gun - 1) + Val(c.Cells(gun).Value)
            Next
            satir.Add(hs)
            toplam(5) = toplam(5) + hs
            satirlar.Add(satir.ToArray())
        Next
        ' Three label cells plus six totals give nine cells, the same as the header.
        satirlar.Add({"TOPLAM", "", ""}.Concat(toplam.Select(Function(t) CStr(t))).ToArray())
        TabloCiz(e.Graphics, m.Left, y + 30, Sutunlar(m.Width, 9, 10, 15, 5, 5, 5, 5, 5, 5), satirlar, 18, Kucuk)
        SiraTut = SiraTut + 1
        SonrakiSayfa(e, SiraTut < Form20.DataGridView1.Rows.Count)
    End Sub

End Class
