''' <summary>
''' Edits one lesson for Form4: Button1 checks the names and the day-by-day distribution against the
''' weekly hours, then inserts or updates TABLO_DERS through Form4's adapters. On update, a changed
''' distribution or split/merge flag makes atamalari_yenile delete and rewrite the lesson's
''' TABLO_ATAMA blocks. Form4's list is then reloaded and the saved row highlighted.
''' </summary>
Public Class Form5
    ' Form4 sets these before ShowDialog: "yeni kayit" or "guncelleme", the lesson's INDEX, its
    ' DERS_SAAT_TABLOSU pattern and the distribution and flags it had when opened.
    Public islem_turu As String
    Public guncellenecek_id As String
    Public tablo_boyama As String
    Public gelen_dagilim As String
    Public gelen_bolunebilir As Boolean
    Public gelen_birlesebilir As Boolean

    ''' <summary>
    ''' The dialog opens on the swatch's current colour; cancelling leaves it unchanged, and its
    ''' ARGB value is what gets saved.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ColorDialog1.Color = Label6.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then Label6.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ders_adi As String = Trim(TextBox1.Text)
        Dim ders_kisa_adi As String = Trim(TextBox2.Text)
        Dim dagilim As String = Trim(TextBox3.Text)
        Dim hds As Integer = NumericUpDown1.Value
        If ders_adi = "" Or ders_kisa_adi = "" Then
            MsgBox("LÜTFEN DERSİN ADINI VE KISA ADINI GİRİNİZ.", vbOKOnly, "UYARI")
            Exit Sub
        End If

        ' Dagilim her gun icin bir rakam: "221" = 2+2+1 saat (Form11 her rakami bir blok olarak okur)
        Dim dag(6) As Integer
        Dim toplam As Integer = 0
        ' Empty or longer than seven characters is invalid at once; otherwise the loop stops at
        ' the first non 1-9 character, so "2201" fails at the 0.
        Dim gecerli As Boolean = dagilim.Length > 0 And dagilim.Length <= 7
        For i As Integer = 0 To dagilim.Length - 1
            If Not gecerli OrElse Not dagilim(i) Like "[1-9]" Then
                gecerli = False
                Exit For
            End If
            ' Days past the string's end stay 0: "221" gives dag = 2,2,1,0,0,0,0 and toplam = 5.
            dag(i) = Val(dagilim(i))
            toplam = toplam + dag(i)
        Next
        ' A well-formed distribution must still match the hours, so "221" is rejected when
        ' NumericUpDown1 shows 6.
        If Not gecerli Or toplam <> hds Then
            MsgBox("DERS DAĞILIMINIZ HAFTALIK DERS SAATİ İLE UYUMLU DEĞİL. DAĞILIM EN FAZLA 7 GÜN İÇİN 1-9 ARASI RAKAMLARDAN OLUŞMALI VE TOPLAMI HAFTALIK DERS SAATİNE EŞİT OLMALIDIR. ÖRNEK: 5 SAATLİK BİR DERS İÇİN 221", vbOKOnly, "UYARI")
            Exit Sub
        End If

        Dim bolunebilir As Boolean = RadioButton1.Checked
        Dim birlesebilir As Boolean = RadioButton4.Checked
        Dim renk As Integer = Label6.BackColor.ToArgb()
        Dim ders_id As Integer

        ' Any other islem_turu counts as an update, and CInt then throws unless guncellenecek_id
        ' holds a number.
        If islem_turu = "yeni kayit" Then
            ' Yeni id, programin diger tablolarindaki gibi en buyuk id + 1
            If Form4.TABLO_DERSTableAdapter.son_id_bul() Is Nothing Then
                ders_id = 1
            Else
                ders_id = Form4.TABLO_DERSTableAdapter.son_id_bul() + 1
            End If
            ' Yeni derste tum saatler acik (Form6.vb'deki ilk tablo gibi)
            Form4.TABLO_DERSTableAdapter.Insert(ders_id, ders_adi, ders_kisa_adi, hds, dag(0), dag(1), dag(2), dag(3), dag(4), dag(5), dag(6), bolunebilir, birlesebilir, renk, StrDup(136, "1"))
        Else
            ders_id = CInt(guncellenecek_id)
            Form4.TABLO_DERSTableAdapter.ders_guncelle(ders_adi, ders_kisa_adi, hds, dag(0), dag(1), dag(2), dag(3), dag(4), dag(5), dag(6), bolunebilir, birlesebilir, renk, tablo_boyama, ders_id)
            ' Dagilim ya da bolunebilirlik degistiyse dersin siniflara atanmis bloklari yeniden olusturulur
            If dagilim <> gelen_dagilim Or bolunebilir <> gelen_bolunebilir Or birlesebilir <> gelen_birlesebilir Then
                atamalari_yenile(ders_id, dagilim, bolunebilir Or birlesebilir)
            End If
        End If

        Form4.dersleri_listele()
        ' Kaydedilen dersin satiri ana formda renklendirilir
        For satir As Integer = 0 To Form4.DataGridView1.Rows.Count - 1
            If Form4.DataGridView1.Rows(satir).Cells(0).Value = ders_id Then
                Form4.guncellenen_satir = satir
                Form4.DataGridView1.Rows(satir).DefaultCellStyle.BackColor = Color.FromArgb(140, 198, 236)
                Exit For
            End If
        Next
        If islem_turu = "yeni kayit" Then
            MsgBox("DERSİNİZ BAŞARIYLA KAYDEDİLDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
        Else
            MsgBox("DERSİNİZ BAŞARIYLA GÜNCELLENDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
        End If
        Close()   ' FormClosed birakir (Dispose)
    End Sub

    Private Sub Form5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Kaydedilen ya da kaydetmeden kapatilan form bir sonraki acilista eski degerlerle gelmesin
        Dispose()
    End Sub

    ''' <summary>
    ''' Dersin her SOD kaydinin TABLO_ATAMA bloklarini yeni dagilima gore Form11.DersAtama.vb'deki gibi yeniden yazar
    ''' (bolunebilir ya da birlesebilir ders 1 saatlik bloklara ayrilir); eski yerlestirmeler kalkar.
    ''' </summary>
    Function atamalari_yenile(ByVal ders_id As Integer, ByVal dagilim As String, ByVal parcala As Boolean)
        ' Returns 0 without deleting anything when no TABLO_SOD row uses the lesson, and 1 after a
        ' rewrite.
        Dim sodlar As New peryodDataSet.TABLO_SODDataTable
        Form4.TABLO_SODTableAdapter.derse_gore_bul(sodlar, ders_id)
        If sodlar.Rows.Count = 0 Then Return 0
        ' A lesson that may be split or merged gets one '1' per weekly hour instead, so 5 hours
        ' gives "11111".
        If parcala Then dagilim = StrDup(CInt(NumericUpDown1.Value), "1")

        ' Old blocks go first, so the next ATAMA_ID is computed from the largest id still left in
        ' the table.
        For Each sod As DataRow In sodlar.Rows
            Form4.TABLO_ATAMATableAdapter.tablo_sod_gore_sil(sod("INDEX"))
        Next

        Dim ATAMA_ID As Integer
        If Form4.TABLO_ATAMATableAdapter.son_id_bul() Is Nothing Then
            ATAMA_ID = 1
        Else
            ATAMA_ID = Form4.TABLO_ATAMATableAdapter.son_id_bul() + 1
        End If

        ' The Finally closes the database even if an insert throws partway, and rows already
        ' written stay in the table.
        Dim ENG As New DAO.DBEngine
        Dim DB As DAO.Database = ENG.OpenDatabase(My.Computer.FileSystem.CurrentDirectory & "\data\peryod.mdb", False, False, "MS Access;PWD=YOUR_DB_PASSWORD")
        Try
        Dim RS As DAO.Recordset = DB.OpenRecordset("TABLO_ATAMA")
        For Each sod As DataRow In sodlar.Rows
            ' Each digit becomes one block per SOD row with consecutive ids, so "221" for 3 SOD
            ' rows writes 9 rows.
            For Each sure As Char In dagilim
                RS.AddNew()
                RS.Fields("INDEX").Value = ATAMA_ID
                RS.Fields("SOD_ID").Value = sod("INDEX")
                ' Week 0, day and period -1 and both flags False leave each rebuilt block
                ' unplaced.
                RS.Fields("HAFTA_NO").Value = 0
                RS.Fields("SURE").Value = Val(sure)
                RS.Fields("GUN_ID").Value = -1
                RS.Fields("SAAT_ID").Value = -1
                RS.Fields("YERLESTIMI").Value = False
                RS.Fields("CAKILDIMI").Value = False
                RS.Update(1, False)
                ATAMA_ID = ATAMA_ID + 1
            Next
        Next
        Finally
            DB.Close()
        End Try
        Return 1
    End Function
End Class
