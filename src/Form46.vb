Public Class Form46
    ' Form16 sets this before ShowDialog ("ksf-" and the school index); Form47 reads it.
    Public okul_index_ksf As String

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form47.ShowDialog()
    End Sub
End Class
