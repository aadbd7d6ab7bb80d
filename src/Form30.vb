Public Class Form30

    ''' <summary>
    ''' KAYDET: the distribution typed as "2+2+1" (at most 7 blocks of 1-9 hours, as TABLO_DERS's DAGILIM_1..7 hold
    ''' them, adding up to the weekly hours in Label2) goes into column 4 of the calling import's lesson row.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim parcalar() As String = Split(Replace(TextBox1.Text, " ", ""), "+")
        Dim toplam As Integer = 0
        Dim gecerli As Boolean = parcalar.Length <= 7
        For Each parca As String In parcalar
            If Not parca Like "[1-9]" Then gecerli = False
            toplam = toplam + Val(parca)
        Next
        If Not gecerli Or (Val(Label2.Text) > 0 And toplam <> Val(Label2.Text)) Then
            MsgBox("DERS DAĞILIMINIZ HAFTALIK DERS SAATİ İLE UYUMLU DEĞİL. DAĞILIM EN FAZLA 7 PARÇADAN OLUŞMALI, HER PARÇA 1-9 ARASI OLMALI VE TOPLAMI HAFTALIK DERS SAATİNE EŞİT OLMALIDIR. ÖRNEK: 5 SAATLİK BİR DERS İÇİN 2+2+1", vbOKOnly, "UYARI")
            Exit Sub
        End If
        If nerden.Text = "progmatic" Then
            Form29.DataGridView2.Rows(Val(Label6.Text)).Cells(4).Value = Join(parcalar, "+")
        End If
        Close()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then Button1.PerformClick()
    End Sub

    Private Sub Form30_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saved or not, the next opening is a new form that starts from the values its caller sets.
        Dispose()
    End Sub
End Class
