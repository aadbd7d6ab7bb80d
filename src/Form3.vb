Public Class Form3

    ' TABLO_SAAT holds 64 rows as Form20 and Form24 read them: 0-15 weekday starts, 16-31 weekday ends, 32-47 weekend
    ' starts, 48-63 weekend ends. Grid row n shows period n+1, its columns 1 to 4 rows n, n+16, n+32 and n+48.
    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TABLO_SAATTableAdapter.Fill(PeryodDataSet.TABLO_SAAT)
        DataGridView1.Rows.Clear()
        If PeryodDataSet.TABLO_SAAT.Rows.Count = 64 Then
            Dim t As DataRowCollection = PeryodDataSet.TABLO_SAAT.Rows
            For n = 0 To 15
                DataGridView1.Rows.Add((n + 1) & ". DERS", t(n)("SAAT_ADI"), t(n + 16)("SAAT_ADI"), t(n + 32)("SAAT_ADI"), t(n + 48)("SAAT_ADI"))
            Next
        End If
    End Sub

    ' "8:5" becomes "08:05", an empty cell "00:00" (unused); Nothing when the text is no time of day.
    Function saat_duzenle(ByVal deger As Object) As String
        Dim s As String = Trim(deger & "")
        If s = "" Or s = ":" Then Return "00:00"
        Dim p() As String = s.Split(":"c)
        If p.Length <> 2 OrElse Not (p(0) Like "#" Or p(0) Like "##") OrElse Not (p(1) Like "#" Or p(1) Like "##") OrElse Val(p(0)) > 23 OrElse Val(p(1)) > 59 Then Return Nothing
        Return Format(CInt(p(0)), "00") & ":" & Format(CInt(p(1)), "00")
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        DataGridView1.EndEdit()
        If DataGridView1.Rows.Count <> 16 Then Exit Sub
        For n = 0 To 15
            For k = 1 To 4
                If saat_duzenle(DataGridView1.Rows(n).Cells(k).Value) Is Nothing Then
                    MsgBox((n + 1) & ". DERSİN " & DataGridView1.Columns(k).HeaderText & " SAATİ HATALI. SAATLERİ SS:DD BİÇİMİNDE GİRİNİZ (ÖRNEK 08:30).", MsgBoxStyle.OkOnly, "HATALI SAAT")
                    Exit Sub
                End If
            Next
        Next
        For n = 0 To 15
            For k = 1 To 4
                DataGridView1.Rows(n).Cells(k).Value = saat_duzenle(DataGridView1.Rows(n).Cells(k).Value)
                TABLO_SAATTableAdapter.saat_guncelle(DataGridView1.Rows(n).Cells(k).Value, n + 16 * (k - 1))
            Next
        Next
        MsgBox("DERS SAATLERİNİZ BAŞARIYLA KAYDEDİLDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub
End Class
