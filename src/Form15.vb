Public Class Form15

    ''' <summary>
    ''' Form14 fills ComboBox1 and ComboBox2 with the lesson names and ComboBox3 with their ids at the same index, and
    ''' sets Label4 to "AA" (not back to back, type 3) or "AG" (not on the same day, type 1).
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex < 0 Or ComboBox2.SelectedIndex < 0 Then
            MsgBox("LÜTFEN KISITLAMA YAPACAĞINIZ İKİ DERSİ SEÇİNİZ", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        Dim tur As Integer = 1
        If Label4.Text = "AA" Then tur = 3
        Form14.kisit_ekle(ComboBox3.Items(ComboBox1.SelectedIndex), ComboBox3.Items(ComboBox2.SelectedIndex), tur)
        Close()
    End Sub

End Class
