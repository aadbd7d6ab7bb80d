''' <summary>
''' Closes itself when Button1 is clicked and does nothing else.
''' </summary>
Public Class Form45

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
