Public Class Form10
    ' Form9 sets these before ShowDialog: "yeni kayit" or "guncelleme", and the teacher's INDEX.
    Public islem As String
    Public guncellenecek_id As String

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("LÜTFEN ÖĞRETMENİN ADINI VE SOYADINI YAZINIZ", MsgBoxStyle.OkOnly, "EKSİK BİLGİ")
            TextBox1.Select()
            Exit Sub
        End If

        ' The title buttons follow Form9's order: 0 Sınıf, 1 Branş, 4 Müdür, 3 Müdür Baş Yrd., 2 Müdür Yrd.
        Dim unvan_id As Integer = 1
        If RadioButton1.Checked Then unvan_id = 0
        If RadioButton2.Checked Then unvan_id = 1
        If RadioButton3.Checked Then unvan_id = 4
        If RadioButton4.Checked Then unvan_id = 3
        If RadioButton5.Checked Then unvan_id = 2

        ' Duty day 0 (YOK) to 7 (PAZAR), one button each from RadioButton6.
        Dim nobet_gunu_id As Integer = 0
        Dim gunler() As RadioButton = {RadioButton6, RadioButton7, RadioButton8, RadioButton9, RadioButton10, RadioButton11, RadioButton12, RadioButton13}
        For g = 0 To 7
            If gunler(g).Checked Then nobet_gunu_id = g
        Next

        If islem = "guncelleme" Then
            Form9.TABLO_OGRETMENTableAdapter.ogretmen_guncelle(Trim(TextBox1.Text), Trim(TextBox3.Text), Trim(TextBox2.Text), unvan_id, nobet_gunu_id, NumericUpDown1.Value, Trim(TextBox4.Text), Trim(TextBox5.Text), CInt(guncellenecek_id))
        Else
            ' A new INDEX is the largest one plus 1, or 1 for the first teacher.
            Dim yeni_id As Integer
            If Form9.TABLO_OGRETMENTableAdapter.son_id_bul() Is Nothing Then
                yeni_id = 1
            Else
                yeni_id = Form9.TABLO_OGRETMENTableAdapter.son_id_bul() + 1
            End If
            Form9.TABLO_OGRETMENTableAdapter.ogretmen_ekle(yeni_id, Trim(TextBox1.Text), Trim(TextBox3.Text), Trim(TextBox2.Text), unvan_id, nobet_gunu_id, NumericUpDown1.Value, Trim(TextBox4.Text), Trim(TextBox5.Text))
        End If

        Form9.ogretmenleri_listele()
        Close()
    End Sub

    Private Sub Form10_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closed without saving: the next opening starts from an empty form, not from these values.
        Dispose()
    End Sub
End Class
