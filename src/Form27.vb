Imports System.Drawing.Printing

''' <summary>
''' "SINIFA GÖRE ÇARŞAF LİSTE": bütün sınıfların haftalık programı tek çizelgede (SINIF_HAFTALIK_DERS_PROGRAMI), her
''' satırda bir sınıf (9-A 10-A'dan önce), hücrelerde "ders öğretmen kodu".
''' </summary>
Public Class Form27

    Dim adlar As New List(Of String), haftalar As New List(Of String(,))

    Private Sub Form27_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI)
        ' A4 yatay, as a paper as wide as A4 is long: Mono asks CUPS to turn a landscape job, which then turns every
        ' page after the first.
        PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("A4 Yatay", 1169, 827)
        adlar.Clear() : haftalar.Clear()
        For Each r In PeryodDataSet.TABLO_SINIF.Rows.Cast(Of DataRow).OrderBy(Function(s) Val(s("SINIF_ADI") & "")).ThenBy(Function(s) s("SINIF_ADI") & "")
            adlar.Add(Trim(r("SINIF_ADI") & ""))
            haftalar.Add(Hafta(PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI, Trim(r("INDEX") & "")))
        Next
    End Sub

    Protected Overrides Sub Sayfa(e As PrintPageEventArgs)
        CarsafCiz(e, adlar, haftalar)
    End Sub

End Class
