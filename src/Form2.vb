''' <summary>
''' Loads the day table into an editable grid and the SMS login into three text boxes, then writes
''' both back on save. The grid's cell order (index, full name, short name) is shared by load and
''' save, with cell 0 as the update key.
''' </summary>
Public Class Form2

    ' TABLO_GUN: the day names, and in row 0 the SMS login that Form47 and Form49 read ("Kurulum Bilgileri").
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TABLO_GUNTableAdapter.Fill(PeryodDataSet.TABLO_GUN)
        DataGridView1.Rows.Clear()
        For Each gun As DataRow In PeryodDataSet.TABLO_GUN.Rows
            DataGridView1.Rows.Add(gun("INDEX"), gun("GUN_ADI"), gun("GUN_KISA_ADI"))
            If gun("INDEX") = 0 Then
                TextBox1.Text = Trim(gun("SMS_KULLANICI_ADI").ToString)
                TextBox2.Text = Trim(gun("SMS_SIFRESI").ToString)
                TextBox3.Text = Trim(gun("SMS_GONDEREN_ADI").ToString)
            End If
        Next
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Commits a cell still being edited so its typed value is included in the save loop.
        DataGridView1.EndEdit()
        For Each satir As DataGridViewRow In DataGridView1.Rows
            ' Appending "" turns an empty cell value into a string before Trim.
            TABLO_GUNTableAdapter.gun_guncelle(Trim(satir.Cells(1).Value & ""), Trim(satir.Cells(2).Value & ""), satir.Cells(0).Value)
        Next
        ' The SMS fields are saved against key 0, the same row Load reads them from.
        TABLO_GUNTableAdapter.sms_guncelle(Trim(TextBox1.Text), Trim(TextBox2.Text), Trim(TextBox3.Text), 0)
        MsgBox("KURULUM BİLGİLERİNİZ BAŞARIYLA KAYDEDİLDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub
End Class
