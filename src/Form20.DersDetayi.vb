' Counts, per key string, how often it occurs on each column index of the Cesitler grid, and turns
' short codes into names through TABLO_DERSDataGridView.
Imports System.Data.OleDb
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one to cell Gunu of every Cesitler row whose trimmed first cell equals Sinif_Ders. An
    ''' unseen key first gets a row of seven zero counters, so a first call with Gunu 3 leaves that
    ''' cell at 1. Always returns 1.
    ''' </summary>
    Function Detay_Icin_Tabloya_Dagit(ByVal Sinif_Ders As String, ByVal Gunu As Integer)
        Dim i, j As Integer
        Dim senin As Boolean
        If Cesitler.Rows.Count = 0 Then
            Cesitler.Rows.Add(Sinif_Ders, 0, 0, 0, 0, 0, 0, 0)
            j = Cesitler.Rows(Cesitler.Rows.Count - 1).Cells(Gunu).Value
            j = j + 1
            Cesitler.Rows(Cesitler.Rows.Count - 1).Cells(Gunu).Value = j
        Else
            senin = False
            For i = 0 To Cesitler.Rows.Count - 1 Step 1
                If Sinif_Ders = Trim(Cesitler.Rows(i).Cells(0).Value) Then
                    senin = True
                    j = Cesitler.Rows(i).Cells(Gunu).Value
                    j = j + 1
                    Cesitler.Rows(i).Cells(Gunu).Value = j
                End If
            Next
            If senin = False Then
                Cesitler.Rows.Add(Sinif_Ders, 0, 0, 0, 0, 0, 0, 0)
                j = Cesitler.Rows(Cesitler.Rows.Count - 1).Cells(Gunu).Value
                j = j + 1
                Cesitler.Rows(Cesitler.Rows.Count - 1).Cells(Gunu).Value = j
            End If
        End If

        Return 1
    End Function
    ''' <summary>
    ''' Returns the trimmed first cell of the first row whose trimmed second cell equals kisa, or
    ''' kisa unchanged when no row matches.
    ''' </summary>
    Function dersadi(ByVal kisa As String)
        Dim i As Integer
        Dim kisalt As String
        kisalt = kisa
        For i = 0 To TABLO_DERSDataGridView.Rows.Count - 1 Step 1
            If Trim(TABLO_DERSDataGridView.Rows(i).Cells(1).Value) = kisa Then
                kisalt = Trim(TABLO_DERSDataGridView.Rows(i).Cells(0).Value)
                Exit For
            End If
        Next
        Return kisalt
    End Function
End Class
