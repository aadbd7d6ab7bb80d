Imports System.Drawing.Printing

''' <summary>
''' "ÖĞRETMENE GÖRE ÇARŞAF LİSTE": bütün öğretmenlerin haftalık programı tek çizelgede (OGRETMEN_HAFTALIK_DERS_PROGRAMI),
''' her satırda bir öğretmen, hücrelerde "ders sınıf".
''' </summary>
Public Class Form26

    Dim adlar As New List(Of String), haftalar As New List(Of String(,))

    Private Sub Form26_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI)
        ' A4 yatay, as a paper as wide as A4 is long: Mono asks CUPS to turn a landscape job, which then turns every
        ' page after the first.
        PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("A4 Yatay", 1169, 827)
        adlar.Clear() : haftalar.Clear()
        For Each r As DataRowView In New DataView(PeryodDataSet.TABLO_OGRETMEN, "", "ADI", DataViewRowState.CurrentRows)
            adlar.Add(Trim(r("ADI") & ""))
            haftalar.Add(Hafta(PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI, Trim(r("INDEX") & "")))
        Next
    End Sub

    Protected Overrides Sub Sayfa(e As PrintPageEventArgs)
        CarsafCiz(e, adlar, haftalar)
    End Sub

End Class
