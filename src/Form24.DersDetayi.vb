' Tallies how often each class-lesson key occurs in the Cesitler grid, and looks up a lesson's
' full name from its short code in the lesson grid.
Partial Public Class Form24
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call adds one to the key's count in column 1, and a new key starts at 1, so passing "A"
    ''' twice leaves one row holding 2. It always returns 1.
    ''' </summary>
    Public Function Detay_Icin_Tabloya_Dagit(ByVal Sinif_Ders As String)
        If Cesitler.Rows.Count = 0 Then
            Cesitler.Rows.Add(Sinif_Ders, 1)
        Else
            Dim VAR_MI As Boolean = False
            Dim SAY As Integer
            For i As Integer = 0 To Cesitler.Rows.Count - 1
                If Sinif_Ders = Cesitler.Rows(i).Cells(0).Value Then
                    VAR_MI = True
                    SAY = Cesitler.Rows(i).Cells(1).Value
                    SAY += 1
                    Cesitler.Rows(i).Cells(1).Value = SAY
                End If
            Next
            If Not VAR_MI Then Cesitler.Rows.Add(Sinif_Ders, 1)
        End If
        Return (1)
    End Function
    Public Function Ders_Adi_Bul(ByVal Kisa As String) As String
        Dim Uzun As String = Kisa
        Dim i As Integer
        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            For i = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                ' Only the stored code is trimmed, not Kisa, and the first matching row wins. With
                ' no match, Kisa is returned unchanged.
                If Kisa = Trim(TABLO_DERSDataGridView.Rows(i).Cells(2).Value) Then
                    Uzun = TABLO_DERSDataGridView.Rows(i).Cells(1).Value
                    Exit For
                End If
            Next
        End If
        Return (Uzun)
    End Function
End Class
