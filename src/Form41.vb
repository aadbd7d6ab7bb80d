''' <summary>
''' Opens Form42 as a modal dialog when Button1 is clicked.
''' </summary>
Public Class Form41

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form42.ShowDialog()
    End Sub
End Class
