Imports System.IO
Public Class TimetableTests
    <Fact>
    Public Sub Scratch()
        Call New Form37Tests().Butun_bloklar_cakismasiz_yerlesir_ve_haftalik_programlar_yazilir()
        Dim dir = Environment.CurrentDirectory
        Dim f20 = Forms.Form20
        f20.TextBox1.Text = "123" : f20.TextBox2.Text = "Çankaya" : f20.TextBox3.Text = "Atatürk Lisesi" : f20.TextBox4.Text = "Ali Veli"
        AnswerDialogs()
        f20.Button1.PerformClick()
        f20.Button2.PerformClick()
        f20.Button3.PerformClick()
        Forms.Form24.Show()
        Forms.Form24.TextBox2.Text = "Çankaya"
        Forms.Form24.Button3.PerformClick()
        For Each f In Directory.GetFiles(dir, "Kitap*.txt")
            File.Copy(f, "/tmp/tt/" & Path.GetFileName(f), True)
        Next
    End Sub
End Class
