''' <summary>
''' Shows the course records of TABLO_DERS in DataGridView1 and opens other forms modally to add,
''' edit, bulk-edit or delete them. dersleri_listele copies each row of the bound
''' TABLO_DERSDataGridView into the unbound DataGridView1, reformatting it along the way. Every
''' handler relies on the same column layout: 0 is the id, 1 the colour, 2 the open/closed flag, 3
''' the name, 4 the short name, 5 the hours, 6 the distribution, and 7 and 8 hold Evet/Hayır. A
''' double-click copies one row into Form5 and sets islem_turu to "guncelleme", while Button1 sets
''' it to "yeni kayit". Deletion removes the course from several tables, cascades through the
''' matching TABLO_SOD rows into TABLO_ATAMA, and then rebuilds the list.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Holds a row index into DataGridView1, which dersleri_listele clears and re-sorts, so it only
    ''' matches the list as it stood when the row was double-clicked.
    ''' </summary>
    Public guncellenen_satir As Integer   'forum guncelleme butonuyla tablodaki secili kaydin uzerine cift tiklandiginda form5da kullanilacak

    ''' <summary>
    ''' Refills TABLO_DERS and rebuilds DataGridView1 from the bound grid. It always returns 1, and
    ''' no caller here reads the result.
    ''' </summary>
    Function dersleri_listele()
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        ' DataGridView1 is filled with Rows.Add, so without this clear every refresh would append
        ' a second copy of each row.
        DataGridView1.Rows.Clear()   'Dataview temizleniyor
        ' Columns 0 to 2 stay hidden but still carry the id, colour and open/closed flag that the
        ' double-click and delete handlers read.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(1).Visible = False
        DataGridView1.Columns(2).Visible = False

        Label2.Text = "0"
        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                ' The cells are read by position, so the bound grid's column order must stay 0 to
                ' 14 as used here.
                Dim dersin_id As String = TABLO_DERSDataGridView.Rows(i).Cells(0).Value ' ders id
                Dim dersin_adi As String = TABLO_DERSDataGridView.Rows(i).Cells(1).Value 'deger
                Dim dersin_kisa_adi As String = TABLO_DERSDataGridView.Rows(i).Cells(2).Value 'deger
                Dim dersin_hds As String = TABLO_DERSDataGridView.Rows(i).Cells(3).Value '   DERS SAATI - HDS
                Dim dersin_dagilimi_1 As String = TABLO_DERSDataGridView.Rows(i).Cells(4).Value '   DERS DAGILIMI
                Dim dersin_dagilimi_2 As String = TABLO_DERSDataGridView.Rows(i).Cells(5).Value '   DERS DAGILIMI
                Dim dersin_dagilimi_3 As String = TABLO_DERSDataGridView.Rows(i).Cells(6).Value '   DERS DAGILIMI
                Dim dersin_dagilimi_4 As String = TABLO_DERSDataGridView.Rows(i).Cells(7).Value '   DERS DAGILIMI
                Dim dersin_dagilimi_5 As String = TABLO_DERSDataGridView.Rows(i).Cells(8).Value '   DERS DAGILIMI
                Dim dersin_dagilimi_6 As String = TABLO_DERSDataGridView.Rows(i).Cells(9).Value '   DERS DAGILIMI
                Dim dersin_dagilimi_7 As String = TABLO_DERSDataGridView.Rows(i).Cells(10).Value '   DERS DAGILIMI
                Dim acikkapali As String = TABLO_DERSDataGridView.Rows(i).Cells(14).Value 'tablo boyamasi: acik - kapali
                ' This integer is later passed back to Color.FromArgb in the double-click handler
                ' to colour Form5.Label6.
                Dim renk As Integer = TABLO_DERSDataGridView.Rows(i).Cells(13).Value 'deger   4031991 formatinda
                ' The day values are joined with no separator and any "0" is skipped. For example,
                ' days 2,2,1,0,0,0,0 give "221".
                Dim dersin_dagilimi As String = ""   '    7,2,7,3,4,1,           ==> dersi öğretmese bir öğretmen, her gün ders saati toplamı, kaç gun dağılmalı
                If dersin_dagilimi_1 <> "0" Then dersin_dagilimi = dersin_dagilimi & dersin_dagilimi_1
                If dersin_dagilimi_2 <> "0" Then dersin_dagilimi = dersin_dagilimi & dersin_dagilimi_2
                If dersin_dagilimi_3 <> "0" Then dersin_dagilimi = dersin_dagilimi & dersin_dagilimi_3
                If dersin_dagilimi_4 <> "0" Then dersin_dagilimi = dersin_dagilimi & dersin_dagilimi_4
                If dersin_dagilimi_5 <> "0" Then dersin_dagilimi = dersin_dagilimi & dersin_dagilimi_5
                If dersin_dagilimi_6 <> "0" Then dersin_dagilimi = dersin_dagilimi & dersin_dagilimi_6
                If dersin_dagilimi_7 <> "0" Then dersin_dagilimi = dersin_dagilimi & dersin_dagilimi_7
                ' If all seven days are "0", the distribution column shows "0" rather than an
                ' empty string.
                If dersin_dagilimi = "" Then dersin_dagilimi = "0"
                Dim dersin_bolunebilir As String
                ' The Boolean is turned into Evet/Hayır text, and the double-click handler
                ' converts it back by comparing against "Evet".
                If TABLO_DERSDataGridView.Rows(i).Cells(11).Value = True Then dersin_bolunebilir = "Evet" Else dersin_bolunebilir = "Hayır"  'bolunebilir yada bolunemez
                Dim dersin_birlesebilir As String
                If TABLO_DERSDataGridView.Rows(i).Cells(12).Value = True Then dersin_birlesebilir = "Evet" Else dersin_birlesebilir = "Hayır"  'birlesebilir yada birlesemez
                DataGridView1.Rows.Add(dersin_id, renk, acikkapali, dersin_adi, dersin_kisa_adi, dersin_hds, dersin_dagilimi, dersin_bolunebilir, dersin_birlesebilir)
            Next
            ' Sorting by the name column happens only after all rows are added, so row indexes no
            ' longer follow the table order.
            DataGridView1.Sort(DataGridView1.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        End If
        Label2.Text = DataGridView1.Rows.Count
        Return 1
    End Function

    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Fills TABLO_ATAMA and TABLO_SOD before listing, because the delete handler works on
        ' these adapters and their grid.
        Me.TABLO_ATAMATableAdapter.Fill(Me.PeryodDataSet.TABLO_ATAMA)
        Me.TABLO_SODTableAdapter.Fill(Me.PeryodDataSet.TABLO_SOD)
        BeklePanel.Visible = False
        dersleri_listele()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The mode string is set before the modal call so Form5 can tell a new record from an
        ' update.
        Form5.islem_turu = "yeni kayit"
        Form5.ShowDialog()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Dim secili_satir As Integer   'Datagridde cift tıklanan satır
        secili_satir = e.RowIndex
        ' A RowIndex of -1 comes from a header double-click, and this check skips it.
        If DataGridView1.Rows.Count > 0 AndAlso secili_satir >= 0 Then  '  secili satırın degerleri okunuyor
            'islem gustermek icin guncellenen satir number degiskenine atanıyor ki ana formumuzda rengi degisecek ( islem amacıyla )
            guncellenen_satir = secili_satir
            'degeri olusturuluyor
            Form5.guncellenecek_id = DataGridView1.Rows(secili_satir).Cells(0).Value
            Form5.Label6.BackColor = Color.FromArgb(DataGridView1.Rows(secili_satir).Cells(1).Value)
            Form5.tablo_boyama = DataGridView1.Rows(secili_satir).Cells(2).Value ' acik - kapali
            Form5.TextBox1.Text = DataGridView1.Rows(secili_satir).Cells(3).Value 'dersin adı
            Form5.TextBox2.Text = DataGridView1.Rows(secili_satir).Cells(4).Value 'dersin kısa adı
            Form5.TextBox3.Text = DataGridView1.Rows(secili_satir).Cells(6).Value 'dagilimi
            Form5.NumericUpDown1.Value = DataGridView1.Rows(secili_satir).Cells(5).Value 'hds
            If DataGridView1.Rows(secili_satir).Cells(7).Value = "Evet" Then
                Form5.RadioButton1.Checked = True 'bolunebilir: evet
                ' The gelen_ flags record the original radio choices alongside the buttons that
                ' the user may change.
                Form5.gelen_bolunebilir = True
            Else
                Form5.RadioButton2.Checked = True 'bolunebilir: hayır
                Form5.gelen_bolunebilir = False
            End If
            If DataGridView1.Rows(secili_satir).Cells(8).Value = "Evet" Then
                Form5.RadioButton4.Checked = True 'birlesebilir: evet
                Form5.gelen_birlesebilir = True
            Else
                Form5.RadioButton3.Checked = True 'birlesebilir: hayır
                Form5.gelen_birlesebilir = False
            End If
            Form5.gelen_dagilim = DataGridView1.Rows(secili_satir).Cells(6).Value ''dagilimi
            ' islem_turu is set last, just before the dialog opens, after all fields are loaded.
            Form5.islem_turu = "guncelleme"
            Form5.ShowDialog()  '  form5 şimdi ekrana geliyor ve guncelleme islemini icereisinden yapıyoruz
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        If MsgBox("DERSİNİZ SİSTEMDEN KALICI OLARAK SİLİNECEKTIR, SİLME İŞLEMİNİ ONAYLIYOR MUSUNUZ?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then Exit Sub
        ' The id comes from CurrentRow, the grid's current row, not from guncellenen_satir.
        Dim silinecek_id As String = DataGridView1.CurrentRow.Cells(0).Value
        BeklePanel.Visible = True
        ' Refresh paints the wait panel right away, since the deletes that follow run on the UI
        ' thread.
        BeklePanel.Refresh()
        TABLO_DERSTableAdapter.ders_sil(silinecek_id)
        TABLO_DERS_SAATI_KISITLAMATableAdapter.derse_gore_sil(silinecek_id)
        ' The same id is passed for both parameters.
        TABLO_DERS_VS_DERS_KISITLAMATableAdapter.derse_gore_sil(silinecek_id, silinecek_id)
        ' Loads only this course's TABLO_SOD rows into the dataset, which TABLO_SODDataGridView
        ' then shows for the loop below.
        TABLO_SODTableAdapter.derse_gore_bul(Me.PeryodDataSet.TABLO_SOD, silinecek_id)   'SOD siliyoruz

        If TABLO_SODDataGridView.Rows.Count > 0 Then   'bu dersi ilk yerlestiren ve yerlestirilmeyen ders programi varsa secili ders silinecegi icin yoluna sod siliniyor
            'ATAMALARI, SOD LERİ, SINIF VE OGRETMEN DERS PROGRAMLARINI SİLİYORUM
            For i As Integer = 0 To TABLO_SODDataGridView.Rows.Count - 1
                ' Each SOD id is trimmed before its TABLO_ATAMA rows are deleted, and DoEvents
                ' lets the form repaint between deletions.
                TABLO_ATAMATableAdapter.tablo_sod_gore_sil(Trim(TABLO_SODDataGridView.Rows(i).Cells(0).Value))
                Application.DoEvents()
            Next

            ' The course's SOD rows are deleted only after the assignments tied to each of them
            ' have been removed.
            TABLO_SODTableAdapter.derse_gore_sil(silinecek_id)
        End If
        ' Rebuilding the list drops the deleted course and updates the count in Label2.
        dersleri_listele()  '   dagridview yenileniyor

        BeklePanel.Visible = False
        MsgBox("DERSİNİZ BAŞARIYLA SİLİNDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")    ' Baska Bir İşlem
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''' Saat Tablosunu Kullanicinin Ders Gunu Bazinda Ayarlayacagi Kısımı  '''''''''''''''''''''''''''''''''''''
    ''''''''''''''' Bunun Icin Once Formdaki Tablolar Temizlendikten Sonra Dersliklerdeki Liste Aktariliyor ''''''''''''''''''
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Form6's grid is cleared first so repeated openings don't stack rows. Each copied row is
        ' an unchecked flag followed by the id, name, short name and hours.
        Form6.DataGridView1.Rows.Clear() ' Formdaki Datagrid Temizleniyor
        If DataGridView1.Rows.Count > 0 Then
            ' Veriler Dersliklerdeki Listeden Aktariliyor
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Form6.DataGridView1.Rows.Add(False, DataGridView1.Rows(i).Cells(0).Value, DataGridView1.Rows(i).Cells(3).Value, DataGridView1.Rows(i).Cells(4).Value, DataGridView1.Rows(i).Cells(5).Value)
            Next
        End If
        Form6.ShowDialog()


    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As System.EventArgs) Handles PictureBox1.Click
        Dim video As String = "http://www.yardimvideo.example/wp-content/uploads/2016/07/dersler.mp4"
        Try
            ' The link opens through the system's default handler, and any failure is swallowed
            ' with no message.
            System.Diagnostics.Process.Start(video)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label35_Click(sender As System.Object, e As System.EventArgs) Handles Label35.Click
        Dim video As String = "http://www.yardimvideo.example/wp-content/uploads/2016/07/dersler.mp4"
        Try
            ' This repeats the PictureBox1 handler, opening the same link for a click on the
            ' label.
            System.Diagnostics.Process.Start(video)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Opens Form38 modally with no data passed from this form.
        Form38.ShowDialog()
    End Sub
End Class
