Public Class Form7
    Public islem As String = "yeni kayit"
    Public guncellenecek_id As Integer
    ' Pazartesi giriş, çıkış, Salı giriş, çıkış ... Cuma çıkış: the order of TABLO_SINIF_GIRIS_CIKIS columns 3 to 12.
    Dim saatler() As NumericUpDown

    ''' <summary>
    ''' Rebuilds the list: id, name, alan (ALAN_ID) and seviye (SUBE_ID) labels as Form11 shows them, and the weekly
    ''' hours that Form11 counts from the class's first and last periods.
    ''' </summary>
    Function siniflari_listele()
        DataGridView1.Rows.Clear()
        TABLO_SINIFTableAdapter.Fill(PeryodDataSet.TABLO_SINIF)
        TABLO_SINIF_GIRIS_CIKISTableAdapter.Fill(PeryodDataSet.TABLO_SINIF_GIRIS_CIKIS)
        For Each sinif As DataRow In PeryodDataSet.TABLO_SINIF.Rows
            Dim toplam As Integer = 0
            Dim gc As DataRow = giris_cikis_satiri(sinif("INDEX"))
            If gc IsNot Nothing Then
                For k = 3 To 15 Step 2
                    If gc(k) > 0 And gc(k + 1) > 0 Then toplam = toplam + gc(k + 1) - gc(k) + 1
                Next
            End If
            DataGridView1.Rows.Add(sinif("INDEX"), sinif("SINIF_ADI"), ComboBox1.Items(sinif("ALAN_ID")), ComboBox2.Items(sinif("SUBE_ID")), toplam)
        Next
        Label36.Text = DataGridView1.Rows.Count
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Return 1
    End Function

    ' The class's TABLO_SINIF_GIRIS_CIKIS row with HAFTA_NO 0, the one Form11 reads; Nothing when it has none.
    Function giris_cikis_satiri(ByVal sinifid As Integer) As DataRow
        For Each satir As DataRow In PeryodDataSet.TABLO_SINIF_GIRIS_CIKIS.Rows
            If satir("SINIF_ID") = sinifid And satir("HAFTA_NO") = 0 Then Return satir
        Next
        Return Nothing
    End Function

    Private Sub Form7_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        saatler = {NumericUpDown1, NumericUpDown2, NumericUpDown3, NumericUpDown4, NumericUpDown5, NumericUpDown6, NumericUpDown7, NumericUpDown8, NumericUpDown9, NumericUpDown10}
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        siniflari_listele()
    End Sub

    ' YENİ SINIF EKLE: the editor takes a new class; alan, seviye and periods stay as they are for the next one.
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        islem = "yeni kayit"
        GroupBox1.Text = "YENİ SINIF"
        TextBox1.Text = ""
        TextBox1.Focus()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        guncellenecek_id = DataGridView1.Rows(e.RowIndex).Cells(0).Value
        For Each sinif As DataRow In PeryodDataSet.TABLO_SINIF.Rows
            If sinif("INDEX") = guncellenecek_id Then
                TextBox1.Text = sinif("SINIF_ADI")
                ComboBox1.SelectedIndex = sinif("ALAN_ID")
                ComboBox2.SelectedIndex = sinif("SUBE_ID")
            End If
        Next
        Dim gc As DataRow = giris_cikis_satiri(guncellenecek_id)
        For k = 0 To 9
            saatler(k).Value = If(gc Is Nothing, 0, gc(k + 3))
        Next
        islem = "guncelleme"
        GroupBox1.Text = "SINIF GÜNCELLEME"
    End Sub

    ' KAYDET: the class into TABLO_SINIF and its periods into its HAFTA_NO 0 row (made when it has none; the
    ' weekend stays 0 as Form1 sets it at every start).
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("LÜTFEN SINIFIN ADINI GİRİNİZ", MsgBoxStyle.OkOnly, "EKSİK BİLGİ")
            Exit Sub
        End If
        For k = 0 To 8 Step 2
            If (saatler(k).Value = 0) <> (saatler(k + 1).Value = 0) Or saatler(k).Value > saatler(k + 1).Value Then
                MsgBox("İLK DERS SON DERSTEN SONRA OLAMAZ. DERS OLMAYAN GÜNDE İKİSİ DE 0 OLMALIDIR.", MsgBoxStyle.OkOnly, "HATALI DERS SAATİ")
                Exit Sub
            End If
        Next
        Dim id As Integer
        If islem = "yeni kayit" Then
            If TABLO_SINIFTableAdapter.son_id_bul() Is Nothing Then
                id = 1
            Else
                id = TABLO_SINIFTableAdapter.son_id_bul() + 1
            End If
            TABLO_SINIFTableAdapter.sinif_ekle(id, Trim(TextBox1.Text), ComboBox2.SelectedIndex, ComboBox1.SelectedIndex)
        Else
            id = guncellenecek_id
            TABLO_SINIFTableAdapter.sinif_guncelle(Trim(TextBox1.Text), ComboBox2.SelectedIndex, ComboBox1.SelectedIndex, id)
        End If
        Dim s() As NumericUpDown = saatler
        If TABLO_SINIF_GIRIS_CIKISTableAdapter.giris_cikis_guncelle(s(0).Value, s(1).Value, s(2).Value, s(3).Value, s(4).Value, s(5).Value, s(6).Value, s(7).Value, s(8).Value, s(9).Value, id, 0) = 0 Then
            Dim gc_id As Integer
            If TABLO_SINIF_GIRIS_CIKISTableAdapter.son_id_bul() Is Nothing Then
                gc_id = 1
            Else
                gc_id = TABLO_SINIF_GIRIS_CIKISTableAdapter.son_id_bul() + 1
            End If
            TABLO_SINIF_GIRIS_CIKISTableAdapter.giris_cikis_ekle(gc_id, id, 0, s(0).Value, s(1).Value, s(2).Value, s(3).Value, s(4).Value, s(5).Value, s(6).Value, s(7).Value, s(8).Value, s(9).Value, 0, 0, 0, 0)
        End If
        siniflari_listele()
        Button1_Click(Nothing, Nothing)
        MsgBox("SINIFINIZ BAŞARIYLA KAYDEDİLDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub

    ' SEÇİLİ SINIFI SİL: the class, its periods, and as the lesson and teacher deletes do, every TABLO_SOD row that
    ' holds it in one of its ten class slots with that row's TABLO_ATAMA rows.
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        If MsgBox("SINIFINIZ VE SINIFA ATANMIŞ DERSLER SİSTEMDEN KALICI OLARAK SİLİNECEKTIR, SİLME İŞLEMİNİ ONAYLIYOR MUSUNUZ?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then Exit Sub
        Dim id As Integer = DataGridView1.CurrentRow.Cells(0).Value
        TABLO_SINIFTableAdapter.sinif_sil(id)
        TABLO_SINIF_GIRIS_CIKISTableAdapter.sinifa_gore_sil(id)
        TABLO_SODTableAdapter.sinifa_gore_bul(PeryodDataSet.TABLO_SOD, id, id, id, id, id, id, id, id, id, id)
        If PeryodDataSet.TABLO_SOD.Rows.Count > 0 Then
            For Each sod As DataRow In PeryodDataSet.TABLO_SOD.Rows
                TABLO_ATAMATableAdapter.tablo_sod_gore_sil(sod("INDEX"))
            Next
            TABLO_SODTableAdapter.sinifa_gore_sil(id, id, id, id, id, id, id, id, id, id)
        End If
        If islem = "guncelleme" And guncellenecek_id = id Then Button1_Click(Nothing, Nothing)
        siniflari_listele()
        MsgBox("SINIFINIZ BAŞARIYLA SİLİNDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub
End Class
