Public Class Form31
    ' Pazartesi ilk, son dersi ... Cuma ilk, son dersi: the "a-b" cells 2 to 6 of the calling import's class row.
    Dim saatler() As NumericUpDown

    Private Sub Form31_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        saatler = {NumericUpDown1, NumericUpDown2, NumericUpDown3, NumericUpDown4, NumericUpDown5, NumericUpDown6, NumericUpDown7, NumericUpDown8, NumericUpDown9, NumericUpDown10}
        If nerden.Text = "progmatic" Then
            For g = 0 To 4
                Dim gun() As String = Split(Form29.DataGridView3.Rows(Val(satirno.Text)).Cells(g + 2).Value & "-", "-")
                saatler(2 * g).Value = Math.Min(Val(gun(0)), 16)
                saatler(2 * g + 1).Value = Math.Min(Val(gun(1)), 16)
            Next
        End If
    End Sub

    ' KAYDET: as Form7 checks a class's periods, then each day back as "first-last".
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        For k = 0 To 8 Step 2
            If (saatler(k).Value = 0) <> (saatler(k + 1).Value = 0) Or saatler(k).Value > saatler(k + 1).Value Then
                MsgBox("İLK DERS SON DERSTEN SONRA OLAMAZ. DERS OLMAYAN GÜNDE İKİSİ DE 0 OLMALIDIR.", MsgBoxStyle.OkOnly, "HATALI DERS SAATİ")
                Exit Sub
            End If
        Next
        If nerden.Text = "progmatic" Then
            For g = 0 To 4
                Form29.DataGridView3.Rows(Val(satirno.Text)).Cells(g + 2).Value = saatler(2 * g).Value & "-" & saatler(2 * g + 1).Value
            Next
        End If
        Close()
    End Sub

    Private Sub Form31_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saved or not, the next opening is a new form that reads the row its caller names.
        Dispose()
    End Sub
End Class
