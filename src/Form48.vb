''' <summary>
''' Saves a hand-entered username and password for one teacher. It checks that both boxes are
''' non-blank, then updates the TABLO_OGRETMEN row whose INDEX is in Label3. It then writes the same
''' trimmed values into columns 5 and 6 of the Form47 grid row numbered by Label4.
''' </summary>
Public Class Form48

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'Ogretmenin Kullanici Adi ve Sifresi Elle Guncelleniyor (Form47'de Cift Tiklanan Satir)
        If Len(Trim(TextBox1.Text)) = 0 Or Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("          Lütfen Öğretmenin Kullanıcı Adı ve Şifre Bilgilerini Eksiksiz Giriniz.", MsgBoxStyle.OkOnly, "EKSİK BİLGİ")
            Exit Sub
        End If

        Dim Dosya_Yolu As String = My.Computer.FileSystem.CurrentDirectory & "\data\peryod.mdb"
        Dim dbs As DAO.Database
        Dim Engine As New DAO.DBEngine
        Dim Sorgu As DAO.QueryDef

        dbs = Engine.OpenDatabase(Dosya_Yolu, False, False, "MS Access;PWD=<DB_PASSWORD>")
        ' Typed parameters carry the user's text, so quotes in a name or password do not change
        ' the SQL statement.
        Sorgu = dbs.CreateQueryDef("", "PARAMETERS pKullanici Text, pSifre Text, pIndex Long; UPDATE TABLO_OGRETMEN SET KULLANICI_ADI = pKullanici, SIFRESI = pSifre WHERE [INDEX] = pIndex")
        Sorgu.Parameters("pKullanici").Value = Trim(TextBox1.Text)
        Sorgu.Parameters("pSifre").Value = Trim(TextBox2.Text)
        Sorgu.Parameters("pIndex").Value = CLng(Label3.Text)
        Sorgu.Execute()
        Sorgu.Close()
        dbs.Close()

        ' The grid changes only after Execute returns, so a failed write leaves Form47 as it was.
        Form47.DataGridView1.Rows(Label4.Text).Cells(5).Value = Trim(TextBox1.Text)
        Form47.DataGridView1.Rows(Label4.Text).Cells(6).Value = Trim(TextBox2.Text)
        Me.Close()
    End Sub
End Class
