' The start: Form1's licence check against the stand-in licence server (which always refuses), the main menu in
' unlicensed mode, the demo-limited item and, when the server knows no account, the registration panel's own checks.
Public Class StartTests
    <Fact>
    Public Sub Start_runs_the_licence_check_and_leaves_the_program_unlicensed()
        FreshDatabase()
        AnswerDialogs()
        Dim f = Forms.Form1
        f.Show()
        ' After the licence check, Label68 shows 0, Panel5 is not at 48, and no message box
        ' appears.
        Assert.Equal("0", f.Label68.Text)
        Assert.NotEqual(48, f.Panel5.Left)
        Assert.Empty(Texts)

        ' The demo-limited item moves Panel5 into view with the demo-limit text instead of showing
        ' a message box.
        ClickOn(f.Label9)
        Assert.Equal(48, f.Panel5.Left)
        Assert.Contains("DEMO KULLANIM SINIRINIZ DOLMUŞTUR", f.Label67.Text)
        Assert.Empty(Texts)
    End Sub

    <Fact>
    Public Sub Registration_asks_for_the_school_code_before_anything_is_sent()
        FreshDatabase()
        AnswerDialogs()
        Dim f = Forms.Form1
        Using w As New Net.WebClient
            ' The server is switched to its no-account mode only while Form1 loads, and the
            ' Finally block switches it back for the other tests.
            w.DownloadString("http://127.0.0.1:8765/hesapsiz?Hesapsiz=E")   ' the licence panel knows no account
            Try
                f.Show()
            Finally
                w.DownloadString("http://127.0.0.1:8765/hesapsiz?Hesapsiz=H")
            End Try
        End Using
        Assert.True(f.Panel6.Visible)
        ' A code of only a space counts as empty.
        f.TextBox2.Text = " "
        f.Button4.PerformClick()
        Assert.Equal({"Okul Kodu Bilgisi Boş Bırakılamaz."}, Texts)
        f.TextBox2.Text = "11111"
        f.Button4.PerformClick()
        Assert.Contains("Hatalı Girdiniz", Texts.Last())
    End Sub

    <Fact>
    Public Sub Web_baglantisi_ve_yardim_videosu_varsayilan_uygulamaya_verilir()
        Dim dir = FreshDatabase()
        Dim kayit = IO.Path.Combine(dir, "acilan.txt")
        ' A script named xdg-open that appends its argument to acilan.txt; putting dir first on
        ' PATH makes the program's launches reach this script.
        IO.File.WriteAllText(IO.Path.Combine(dir, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & kayit & "'" & vbLf)
        Shell("chmod +x " & IO.Path.Combine(dir, "xdg-open"), , True)
        Dim yol = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dir & ":" & yol)
        Try
            Raise(Forms.Form1, "LinkLabel1_LinkClicked", Forms.Form1.LinkLabel1, New LinkLabelLinkClickedEventArgs(Nothing))
            ClickOn(Forms.Form9.Label38)
            ' The launches run as separate processes, so the loop waits up to 5 seconds for both
            ' lines to appear.
            For i = 1 To 50
                If IO.File.Exists(kayit) AndAlso IO.File.ReadAllLines(kayit).Length = 2 Then Exit For
                Threading.Thread.Sleep(100)
            Next
        Finally
            Environment.SetEnvironmentVariable("PATH", yol)
        End Try
        ' The lines are sorted because the two launches may finish in either order.
        Assert.Equal({"http://www.yardimvideo.example/videolar/ogretmenler.mp4", "https://www.evrivex.example/"}, IO.File.ReadAllLines(kayit).OrderBy(Function(s) s))
    End Sub
End Class
