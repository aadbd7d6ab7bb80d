''' <summary>
''' Each button opens a form modally: Button1 shows Form44, Button2 shows Form29; each call waits
''' until that form closes.
''' </summary>
Public Class Form28

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form44.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form29.ShowDialog()
    End Sub
End Class
