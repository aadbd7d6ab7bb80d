''' <summary>
''' Offers a help video and a bulk-clear action. Clicking either PictureBox1 or Label38 hands the
''' same video address to the shell. Button2 asks for a Yes/No confirmation, then checks each of
''' five checkboxes in order, calling tumunusil on a fixed set of table adapters for every ticked
''' box and showing a message after each group. Several boxes can be ticked at once, so adapters
''' shared between groups, such as TABLO_ATAMA or TABLO_SOD, get tumunusil called more than once in
''' one click.
''' </summary>
Public Class Form35
    Private Sub Form35_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Process.Start receives a bare address, so the shell picks the handler that opens it. Any
    ''' exception is caught and discarded, so a failed launch shows the user nothing.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim myUrl As String = "http://www.help-videos.example/wp-content/uploads/2016/07/kayıtsilme.mp4"
        Try
            Process.Start(myUrl)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Uses the same address and the same silent error handling as PictureBox1_Click, so the label
    ''' and the picture act as one control.
    ''' </summary>
    Private Sub Label38_Click(sender As Object, e As EventArgs) Handles Label38.Click
        Dim myUrl As String = "http://www.help-videos.example/wp-content/uploads/2016/07/kayıtsilme.mp4"
        Try
            Process.Start(myUrl)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' With MsgBoxStyle.YesNo the only results are Yes and No, so the Else branch runs only
        ' after an explicit Yes.
        If MsgBox("Seçtiğiniz Kayıtlar Veritabanınızdan Kalıcı Olarak Silinecektir. Devam Edip Silme İşlemini Onaylıyor Musunuz?", MsgBoxStyle.YesNo, "ONAY") = MsgBoxResult.No Then
            Exit Sub
        Else
            ' The five checks are independent Ifs, not ElseIf. If no box is ticked, the handler
            ' ends without calling any adapter or showing any message.
            If CheckBox1.Checked Then
                TABLO_ATAMATableAdapter.tumunusil()
                TABLO_DERSTableAdapter.tumunusil()
                TABLO_SODTableAdapter.tumunusil()
                RSODTableAdapter.tumunusil()
                OGRETMEN_CARSAFTableAdapter.tumunusil()
                OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()
                SINIF_CARSAFTableAdapter.tumunusil()
                SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()
                TABLO_DERS_SAATI_KISITLAMATableAdapter.tumunusil()
                TABLO_DERS_VS_DERS_KISITLAMATableAdapter.tumunusil()
                TABLO_SINIF_KADROTableAdapter.tumunusil()
                MsgBox("Dersleriniz Başarıyla Silindi")
            End If
            If CheckBox2.Checked Then
                TABLO_ATAMATableAdapter.tumunusil()
                TABLO_SINIFTableAdapter.tumunusil()
                TABLO_SODTableAdapter.tumunusil()
                TABLO_SINIF_GIRIS_CIKISTableAdapter.tumunusil()
                TABLO_SINIF_KADROTableAdapter.tumunusil()
                RSODTableAdapter.tumunusil()
                GUN_SINIFTableAdapter.tumunusil()
                OGRETMEN_CARSAFTableAdapter.tumunusil()
                OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()
                SINIF_CARSAFTableAdapter.tumunusil()
                SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()
                MsgBox("Sınıflarınız Başarıyla Silindi")
            End If
            If CheckBox3.Checked Then
                TABLO_ATAMATableAdapter.tumunusil()
                TABLO_OGRETMENTableAdapter.tumunusil()
                TABLO_SODTableAdapter.tumunusil()
                RSODTableAdapter.tumunusil()
                GUN_OGRETMENTableAdapter.tumunusil()
                OGRETMEN_CARSAFTableAdapter.tumunusil()
                OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()
                SINIF_CARSAFTableAdapter.tumunusil()
                SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()
                TABLO_SINIF_KADROTableAdapter.tumunusil()
                MsgBox("Öğretmenleriniz Başarıyla Silindi")
            End If
            If CheckBox4.Checked Then
                ' This adapter is also in the CheckBox1 group, so ticking boxes 1 and 4 calls it
                ' twice and shows two messages.
                TABLO_DERS_SAATI_KISITLAMATableAdapter.tumunusil()
                MsgBox("Dersleriniz İçin Saat Sınırlamaları Başarıyla Silindi")
            End If
            If CheckBox5.Checked Then
                TABLO_DERS_VS_DERS_KISITLAMATableAdapter.tumunusil()
                MsgBox("Arka Arkaya veya Aynı Güne Gelmesi İstenmeyen Ders Bilgileriniz Başarıyla Silindi")
            End If

        End If

    End Sub

End Class
