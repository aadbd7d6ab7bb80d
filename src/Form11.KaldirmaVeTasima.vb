' Removes course-to-class assignments, moves courses between the assigned-course grid
' (DataGridView1) and the course pool (DataGridView2), lists shared courses from other classes,
' copies and pastes a class's course list, and sorts DataGridView3 by its digits and then its
' text. Mouse handlers start a drag that carries a row index, and the drop handlers pass that
' index to dersi_siniftan_kaldir or dersi_sinifa_ata. The drag handlers share three form fields:
' kaynak records which grid the drag began in, surukleme records that a DragOver has occurred, and
' secilisinifkodu holds the selected class, which must be set before any drop is processed.
' dersi_siniftan_kaldir updates the database first, then the grids, then the hour total hds_top
' and the labels.
Partial Public Class Form11
    Inherits System.Windows.Forms.Form


    'dersi_siniftan_kaldir() : VERİTABANINDAN DERS-SINIF ATAMASI SİLER, VERİLEN SATİR NO DAKİ DERS SOLDAN KALDIRILIR
    Public Function dersi_siniftan_kaldir(ByVal satirno As Integer)


        ' DataGridView1 row layout used here: 0 course id, 1 course name, 2 course hours, 3
        ' TABLO_SOD row index, 4 class id, 5 class hours; the name and hours go into form fields
        ' rather than locals.
        Dim bulunan_ders_id As String = DataGridView1.Rows(satirno).Cells(0).Value
        bulunan_ders_adi = DataGridView1.Rows(satirno).Cells(1).Value
        bulunan_ders_hds = DataGridView1.Rows(satirno).Cells(2).Value
        Dim bulunan_sinif_satirno As String = DataGridView1.Rows(satirno).Cells(3).Value
        Dim bulunan_sinif_id As String = DataGridView1.Rows(satirno).Cells(4).Value
        Dim bulunan_sinif_hds As String = DataGridView1.Rows(satirno).Cells(5).Value

        Dim ay_atama_varmi As Integer
        Dim a1, a2, a3, a4, a5, a6, a7, a8, a9, yenisirano As String

        ''BULUNAN DERSİ PERIYOD TABLOSUNDAN BULUYORUM
        TABLO_SODTableAdapter.indexe_gore_bul(PeryodDataSet.TABLO_SOD, CInt(bulunan_sinif_satirno))
        ''BULUNAN DERS VARSA BİR ÖNCEKİ İF GEÇERLİ
        If TABLO_SODDataGridView.Rows.Count > 0 Then
            '' OTOMATİK ATAMA YAPILMIŞ İSE, OTOMATİK YAPILAN ATAMAYI SİLİYORUZ.
            ay_atama_varmi = CInt(TABLO_SODDataGridView.Rows(0).Cells(16).Value)
            ' Column 16 is passed back to sinif_guncelle reduced by one, so when it is 1 no class
            ' would remain and the TABLO_SOD record and its TABLO_ATAMA rows are deleted outright
            ' instead.
            If ay_atama_varmi = 1 Then
                ' SİLME ATAMALARI
                TABLO_ATAMATableAdapter.tablo_sod_gore_sil(bulunan_sinif_satirno)

                TABLO_SODTableAdapter.indexe_gore_sil(bulunan_sinif_satirno)
            Else
                ''UZUN İF'e GİRMEYE GEREK KALMADIĞI İÇİN, YÖNTEM : ÖRNEK BİR SINIF ELİMİZDEKİ: 5,12,24,33,44,55,0,0
                '' 24 SINIFINI KALDIRIR KEN AŞAĞIDA KALAN SINIFLARI YUKARI İTERİZ YANİ: 33 UN YERİNE 44 KONUR, 44 UN YERİNE 55 KONUR, 55 İN YERİNE 0 KONUR.
                'KODUMUZA ÖRNEK VERMEK GEREKİRSE ; SATIRNO=12, SINIFNO=24 SINIF  =5,12,24,33,44,55,0,0
                '' SİLME ATAMA İŞLEMİ YAPILMAMIŞ İSE, DEMEK Kİ NORMAL BİR ATAMA YAPILMIŞ VE SİLİNİRKEN SIRALAMAYI BOZMAMAK İÇİN AŞAĞIDAKİ TEKNİK KULLANILIYOR.
                ''    TABLO_SODTAbleAdapter dan gelen sinifa göre guncellemek icin gerekli parametreler
                ''a1,a2,a3,a4,a5,a6,a7,a8,a9 : BULUNDUĞU AY
                ''yenisirano: DOLU, ANCAK SİLİNCEK OLAN AYDA, ALDIĞI TEKRAR SATIRLARI YUKARI İTİYOR VE SONDAKİ DOLU ATAMA BOŞALIYOR.
                'bulunan_sinif_satirno: TABLOSODDAN BULUNAN SINIFIN ATAMALARIDIR.
                a1 = TABLO_SODDataGridView.Rows(0).Cells(11).Value
                ' Together with a1 from column 11, the slots are a1..a5 from columns 11–15, a6..a9
                ' from columns 22–25 and yenisirano from column 26, ten slots in all, with "-1"
                ' marking an empty one.
                a2 = TABLO_SODDataGridView.Rows(0).Cells(12).Value
                a3 = TABLO_SODDataGridView.Rows(0).Cells(13).Value
                a4 = TABLO_SODDataGridView.Rows(0).Cells(14).Value
                a5 = TABLO_SODDataGridView.Rows(0).Cells(15).Value
                a6 = TABLO_SODDataGridView.Rows(0).Cells(22).Value
                a7 = TABLO_SODDataGridView.Rows(0).Cells(23).Value
                a8 = TABLO_SODDataGridView.Rows(0).Cells(24).Value
                a9 = TABLO_SODDataGridView.Rows(0).Cells(25).Value
                yenisirano = TABLO_SODDataGridView.Rows(0).Cells(26).Value

                'kaldırılacak sınıfı atamalar arasında buluyoruz.
                If secilisinifkodu = a1 Then
                    ' Each match shifts every later slot up one place and empties the tenth.
                    ' Example: slots 7,9,-1,…,-1 with secilisinifkodu 7 become 9,-1,…,-1, and the
                    ' later checks compare against the shifted values.
                    a1 = a2
                    a2 = a3
                    a3 = a4
                    a4 = a5
                    a5 = a6
                    a6 = a7
                    a7 = a8
                    a8 = a9
                    a9 = yenisirano
                    yenisirano = "-1"

                End If
                If secilisinifkodu = a2 Then
                    a2 = a3
                    a3 = a4
                    a4 = a5
                    a5 = a6
                    a6 = a7
                    a7 = a8
                    a8 = a9
                    a9 = yenisirano
                    yenisirano = "-1"

                End If
                If secilisinifkodu = a3 Then
                    a3 = a4
                    a4 = a5
                    a5 = a6
                    a6 = a7
                    a7 = a8
                    a8 = a9
                    a9 = yenisirano
                    yenisirano = "-1"

                End If
                If secilisinifkodu = a4 Then
                    a4 = a5
                    a5 = a6
                    a6 = a7
                    a7 = a8
                    a8 = a9
                    a9 = yenisirano
                    yenisirano = "-1"
                End If
                If secilisinifkodu = a5 Then
                    a5 = a6
                    a6 = a7
                    a7 = a8
                    a8 = a9
                    a9 = yenisirano
                    yenisirano = "-1"
                End If
                If secilisinifkodu = a6 Then
                    a6 = a7
                    a7 = a8
                    a8 = a9
                    a9 = yenisirano
                    yenisirano = "-1"
                End If
                If secilisinifkodu = a7 Then
                    a7 = a8
                    a8 = a9
                    a9 = yenisirano
                    yenisirano = "-1"
                End If
                If secilisinifkodu = a8 Then
                    a8 = a9
                    a9 = yenisirano
                    yenisirano = "-1"
                End If
                If secilisinifkodu = a9 Then
                    a9 = yenisirano
                    yenisirano = "-1"
                End If
                ' A class held only in the tenth slot is cleared without any shift.
                If secilisinifkodu = yenisirano Then
                    yenisirano = "-1"
                End If

                ' All ten slots go back as integers, so each must hold a number or "-1"; column 16
                ' is written back one lower.
                TABLO_SODTableAdapter.sinif_guncelle(CInt(a1), CInt(a2), CInt(a3), CInt(a4), CInt(a5), CInt(a6), CInt(a7), CInt(a8), CInt(a9), CInt(yenisirano), ay_atama_varmi - 1, CInt(bulunan_sinif_satirno))
            End If
        Else
            ' The grids and totals are left unchanged here, and kaynak is reset so a later drop
            ' does not act on this drag.
            MsgBox("VERİTABANINDA SEÇTİĞİNİZ SINIF VE DERS ARASINDA BİR ATAMA BULUNAMADI. VERİTABANINIZ ZARAR GÖRMÜŞ OLABİLİR. TEKRAR DENEYİNZ, EĞER SORUN DEVAM EDERSE PROGRAM YÖNETİCİNİZ İLE GÖRÜŞÜNÜZ.", MsgBoxStyle.OkOnly, "UYARI")
            kaynak = "-"
            Return 1
        End If


        ''HER ŞEYDEN ÖNCE SİLİYORUM. SİLDİĞİM İÇİN ASAGIDA BİR ÜSTTEKİNİN BİLGİLERİNİ TAŞIYARABİLİRİM.        
        DataGridView1.Rows.RemoveAt(satirno)

        ' The row is removed from DataGridView1 before this check, so the course reaches the pool
        ' only after its row has left the assigned grid.
        If atanmismi(bulunan_ders_id) = False Then ''SİLİNEN DERS, SOL DA HİÇ YOK ISE GERİ EKLİYORUM.
            ' The pool row is built in DataGridView2's column order: course id, name, hours, class
            ' id, class hours.
            DataGridView2.Rows.Add(bulunan_ders_id, bulunan_ders_adi, bulunan_ders_hds, bulunan_sinif_id, bulunan_sinif_hds)
            ''SONRA SİLDİĞİMEİN YERİNE KOŞ.
            DataGridView2.Sort(DataGridView2.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
            ' After sorting on column 3, the re-added course is found again by id, scrolled into
            ' view and made current so the user sees where it landed.
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                If DataGridView2.Rows(i).Cells(0).Value = bulunan_ders_id Then
                    DataGridView2.FirstDisplayedScrollingRowIndex = i
                    DataGridView2.Rows(i).Cells(3).Selected = True
                    DataGridView2.CurrentCell = DataGridView2.Rows(i).Cells(3)
                    Exit For
                End If
            Next
        End If


        ''VE HDS İŞLEMİNİ DÜZENLİYORUM.
        hds_top -= CDbl(bulunan_sinif_hds)
        ' Example: sinif_hds_toplam 30, hds_top 32, removing a 2-hour row gives 30, so the label
        ' turns green and reads "30/30"; any mismatch shows red.
        If hds_top <> sinif_hds_toplam Then
            Label5.BackColor = kirmizi
        Else
            Label5.BackColor = yesil
        End If
        Label5.Text = sinif_hds_toplam & "/" & hds_top

        ''ve tabii ki ders sayılarını aktar.
        Label9.Text = "Ders Sayısı: " & DataGridView1.Rows.Count
        Label10.Text = "Ders Sayısı: " & DataGridView2.Rows.Count

        NumericUpDown1.Value = 1

        Return 1
    End Function

    ' The second press of a double-click starts no drag, so the grids' double-click handlers still run.
    Private Sub DataGridView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDown
        Dim rowindex As Integer
        ' Only the first press of a left click starts a drag, and presses on headers or empty
        ' space (row index -1) start nothing.
        If e.Button = MouseButtons.Left And e.Clicks = 1 Then
            rowindex = DataGridView1.HitTest(e.X, e.Y).RowIndex
            ' Cleared so that only a DragOver during this new drag can mark it as a real drag.
            surukleme = False
            If rowindex > -1 Then
                kaynak = "sol"
                DataGridView1.Rows(rowindex).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(rowindex).Cells(4)
                DataGridView1.Refresh()
                ' DoDragDrop does not return until the drag ends; the row index is the payload,
                ' read back as Int32 by the other grid's DragDrop handler.
                DataGridView1.DoDragDrop(rowindex, DragDropEffects.Copy)
            End If
        End If
    End Sub
    Private Sub DataGridView2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDown
        Dim rowindex As Integer
        If e.Button = MouseButtons.Left And e.Clicks = 1 Then
            ' The pool grid marks its drags "sag" so that only DataGridView1's drop handler
            ' assigns the row.
            rowindex = DataGridView2.HitTest(e.X, e.Y).RowIndex
            surukleme = False
            If rowindex > -1 Then
                kaynak = "sag"
                DataGridView2.Rows(rowindex).Selected = True
                DataGridView2.CurrentCell = DataGridView2.Rows(rowindex).Cells(3)
                DataGridView2.Refresh()
                DataGridView2.DoDragDrop(rowindex, DragDropEffects.Copy)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Releasing the mouse resets the drag flag so a later drop cannot reuse a stale true value.
    ''' </summary>
    Private Sub DataGridView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseUp
        surukleme = False
    End Sub
    Private Sub DataGridView2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseUp
        surukleme = False
    End Sub
    Private Sub DataGridView1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragOver
        ' Both grids accept Copy, and surukleme becomes true only once the pointer has moved over
        ' a grid during the drag.
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub
    Private Sub DataGridView2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView2.DragOver
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub
    Private Sub DataGridView1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragDrop
        ' A drop with no class selected is refused and all drag state is cleared.
        If secilisinifkodu = "" Then
            MsgBox("HİÇBİR SINIF SEÇMEMİŞSİNİZ. LÜTFEN ÖNCE DERS ATAMASI YAPACAĞINIZ BİR SINIF SEÇİNİZ.", MsgBoxStyle.OkOnly, "UYARI")
            surukleme = False
            kaynak = "-"
            Exit Sub
        End If

        ' Only a drag that began in the pool is handled; a row dragged within DataGridView1 and
        ' dropped back on it has kaynak "sol" and is ignored.
        If kaynak = "sag" And surukleme = True Then

            ' The payload is the DataGridView2 row index set in DataGridView2_MouseDown.
            Dim siraId As Int32 = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
            dersi_sinifa_ata(siraId)

            siraId = -1
            surukleme = False
        End If
        kaynak = "-"
    End Sub
    Private Sub DataGridView2_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseDoubleClick
        If e.RowIndex > -1 Then 'Boşluğa çift tıklanırsa hata verdiğinden engelliyoruz.
            dersi_sinifa_ata(e.RowIndex)
        End If
    End Sub
    Private Sub DataGridView2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView2.DragDrop
        If secilisinifkodu = "" Then
            MsgBox("HİÇBİR SINIF SEÇMEMİŞSİNİZ. LÜTFEN ÖNCE DERS ATAMASI YAPACAĞINIZ BİR SINIF SEÇİNİZ.", MsgBoxStyle.OkOnly, "UYARI")
            surukleme = False
            kaynak = "-"
            Exit Sub
        End If

        ' Mirror of the assign path: only rows dragged from DataGridView1 are removed, using the
        ' DataGridView1 row index from the payload.
        If kaynak = "sol" And surukleme = True Then
            Dim siraId As Int32 = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
            dersi_siniftan_kaldir(siraId)
            siraId = -1
            surukleme = False
        End If
        kaynak = "-"
    End Sub
    Private Sub DataGridView1_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex > -1 Then 'Boşluğa çift tıklanırsa hata verdiğinden engelliyoruz.
            dersi_siniftan_kaldir(e.RowIndex)
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim url As String = "http://www.vendor.example/wp-content/uploads/2016/07/sınıfders.mp4"
        ' Any failure to launch the link is swallowed, so the click then does nothing.
        Try
            ' kullanıcının varsayılan tarayıcısında internet sitesini açar.
            Process.Start(url)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        Dim url As String = "http://www.vendor.example/wp-content/uploads/2016/07/sınıfders.mp4"
        ' Same as the picture box: opens the same link, and launch errors are ignored.
        Try
            ' kullanıcının varsayılan tarayıcısında internet sitesini açar.
            Process.Start(url)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If secilisinifkodu = "" Then
            MsgBox("LÜTFEN ÖNCE BİR SINIF SEÇİNİZ", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        
        ' The selected class code is passed ten times, once for each slot column, to fetch
        ' TABLO_SOD records that do not hold this class.
        TABLO_SODTableAdapter.sinifa_ait_olmayan_kayitlari_bul(PeryodDataSet.TABLO_SOD, CInt(secilisinifkodu), CInt(secilisinifkodu), CInt(secilisinifkodu), CInt(secilisinifkodu), CInt(secilisinifkodu), CInt(secilisinifkodu), CInt(secilisinifkodu), CInt(secilisinifkodu), CInt(secilisinifkodu), CInt(secilisinifkodu))

        ' The query result is read back through TABLO_SODDataGridView rather than the DataSet
        ' table.
        If TABLO_SODDataGridView.Rows.Count = 0 Then
            MsgBox("SINIFINIZA EKLEYEBİLECEĞİNİZ HERHANGİ BİR ORTAK DERS BULUNMAMAKTADIR. ORTAK DERS OLUŞTURMAK İÇİN ŞU YOLU İZLEYEBİLİRSİNİZ: ÖRNEĞİN 4 SINIF İÇİN ORTAK BİR DERS OLUŞTURMAK İSTEDİNİZ. ÖNCE BU DERSİ ALACAK OLAN 1. SINIFA DERSİ SÜRÜKLE BIRAK YÖNTEMİYLE NORMAL OLARAK ATAYINIZ. ARDINDAN 2. SINIFI SEÇİP ORTAK DERS EKLE DİYEREK GELEN LİSTEDEN BU DERSİ 2. SINIFINIZA DA EKLEYİN. AYNI ŞEKİLDE 3. VE 4. SINIFLARINIZA DA BU DERSİ EKLEDİĞİNİZ ZAMAN ORTAK DERS OLUŞTURMA İŞLEMİNİZ TAMAMLANMIŞ OLACAKTIR.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        Dim ATAMA_VARMI As Integer
        Dim sinif1, sinif2, sinif3, sinif4, sinif5, sinif6, sinif7, sinif8, sinif9, sinif10, donus As String
        BeklePanel.Visible = True : BeklePanel.Refresh()
        ' Form12's list is cleared first so rows from an earlier press are not shown again.
        Form12.DataGridView3.Rows.Clear()

        For i As Integer = 0 To TABLO_SODDataGridView.Rows.Count - 1

            ATAMA_VARMI = TABLO_SODDataGridView.Rows(i).Cells(16).Value
            ' Records whose column 16 value is 10 or more are left out of the list.
            If ATAMA_VARMI < 10 Then
                ' ders_ad_hds_bul is given the course id in column 9, and the row added below
                ' reads bulunan_ders_adi and bulunan_ders_hds, so this call must come first in
                ' each pass.
                ders_ad_hds_bul(TABLO_SODDataGridView.Rows(i).Cells(9).Value)
                donus = ""
                sinif1 = TABLO_SODDataGridView.Rows(i).Cells(11).Value : sinif2 = TABLO_SODDataGridView.Rows(i).Cells(12).Value : sinif3 = TABLO_SODDataGridView.Rows(i).Cells(13).Value : sinif4 = TABLO_SODDataGridView.Rows(i).Cells(14).Value : sinif5 = TABLO_SODDataGridView.Rows(i).Cells(15).Value : sinif6 = TABLO_SODDataGridView.Rows(i).Cells(22).Value : sinif7 = TABLO_SODDataGridView.Rows(i).Cells(23).Value : sinif8 = TABLO_SODDataGridView.Rows(i).Cells(24).Value : sinif9 = TABLO_SODDataGridView.Rows(i).Cells(25).Value : sinif10 = TABLO_SODDataGridView.Rows(i).Cells(26).Value

                ' Class names of the filled slots are joined with "-"; for example, slots 3, 8 and
                ' the rest "-1" give the names of classes 3 and 8 separated by a dash.
                If Not sinif1 = "-1" Then donus = sinif_adi_bul(sinif1)
                If Not sinif2 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif2)
                If Not sinif3 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif3)
                If Not sinif4 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif4)
                If Not sinif5 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif5)
                If Not sinif6 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif6)
                If Not sinif7 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif7)
                If Not sinif8 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif8)
                If Not sinif9 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif9)
                If Not sinif10 = "-1" Then donus = donus & "-" & sinif_adi_bul(sinif10)

                ' Form12 row order: TABLO_SOD id, column 16 value, course name, joined class
                ' names, course hours.
                Form12.DataGridView3.Rows.Add(TABLO_SODDataGridView.Rows(i).Cells(0).Value, ATAMA_VARMI, bulunan_ders_adi, donus, bulunan_ders_hds)


            End If
        Next
        BeklePanel.Visible = False

        If Form12.DataGridView3.Rows.Count > 0 Then
            ' The id and column 16 value stay in each row but are hidden from the user.
            Form12.DataGridView3.Columns(0).Visible = False
            Form12.DataGridView3.Columns(1).Visible = False
            Form12.Label9.Text = "Ders Sayısı: " & Form12.DataGridView3.Rows.Count
            ' Shown modally, so this handler waits until Form12 is closed.
            Form12.ShowDialog()
        Else
            MsgBox("SINIFINIZA EKLEYEBİLECEĞİNİZ HERHANGİ BİR ORTAK DERS BULUNMAMAKTADIR. ORTAK DERS OLUŞTURMAK İÇİN ŞU YOLU İZLEYEBİLİRSİNİZ: ÖRNEĞİN 4 SINIF İÇİN ORTAK BİR DERS OLUŞTURMAK İSTEDİNİZ. ÖNCE BU DERSİ ALACAK OLAN 1. SINIFA DERSİ SÜRÜKLE BIRAK YÖNTEMİYLE NORMAL OLARAK ATAYINIZ. ARDINDAN 2. SINIFI SEÇİP ORTAK DERS EKLE DİYEREK GELEN LİSTEDEN BU DERSİ 2. SINIFINIZA DA EKLEYİN. AYNI ŞEKİLDE 3. VE 4. SINIFLARINIZA DA BU DERSİ EKLEDİĞİNİZ ZAMAN ORTAK DERS OLUŞTURMA İŞLEMİNİZ TAMAMLANMIŞ OLACAKTIR.", MsgBoxStyle.OkOnly, "UYARI")
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Copying an empty class is refused, so kopya_sayisi keeps its earlier value.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Tabloda Kopyalanacak Bir Ders Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Only course ids are stored, in kopyala from index 0, and kopya_sayisi marks how many
            ' of its entries are valid for Button3.
            kopyala(i) = DataGridView1.Rows(i).Cells(0).Value
        Next
        kopya_sayisi = DataGridView1.Rows.Count
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If kopya_sayisi = 0 Then
            MsgBox("Kopyalanmis Herhangi Bir Ders Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        Dim kopyalanacak_id As String
        For i As Integer = 0 To kopya_sayisi - 1
            kopyalanacak_id = kopyala(i)
            ' AndAlso makes havuzda_varmi run only for ids not yet assigned, and its side effect
            ' sets kopyalanacak_satir_no to the pool row just before dersi_sinifa_ata uses it, so
            ' the row is looked up afresh for each id.
            If atananlarda_varmi(kopyalanacak_id) = False AndAlso havuzda_varmi(kopyalanacak_id) = True Then dersi_sinifa_ata(kopyalanacak_satir_no)
        Next
    End Sub

    ''' <summary>
    ''' Searches DataGridView2 by course id and, on a match, also stores the row in
    ''' kopyalanacak_satir_no; an empty pool returns False and leaves that field untouched.
    ''' </summary>
    Function havuzda_varmi(ByVal dersid As String)
        Dim varmi As Boolean = False
        If DataGridView2.Rows.Count > 0 Then
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                If DataGridView2.Rows(i).Cells(0).Value = dersid Then
                    varmi = True
                    kopyalanacak_satir_no = i
                    Exit For
                End If
            Next
        End If
        Return varmi
    End Function
    ''' <summary>
    ''' Searches DataGridView1 by course id; it returns False for an empty grid and has no side
    ''' effects.
    ''' </summary>
    Function atananlarda_varmi(ByVal dersid As String)
        Dim varmi As Boolean = False
        If DataGridView1.Rows.Count > 0 Then
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(0).Value = dersid Then
                    varmi = True
                    Exit For
                End If
            Next
        End If
        Return varmi
    End Function


    Private Sub DataGridView3_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare
        ' Each value is split into its digits, joined as one number, and its other characters,
        ' joined as text; numbers are compared first and the text only breaks ties. Example:
        ' "10-A" against "9-B" compares 10 with 9 and sorts after it.
        Dim DegerA As Char() = Convert.ToString(e.CellValue1).ToCharArray()
        Dim DegerB As Char() = Convert.ToString(e.CellValue2).ToCharArray()
        Dim Iki_Parcali_A_Deger As String = ""
        Dim Iki_Parcali_B_Deger As String = ""
        Dim Sayisal_A As Integer = 0
        Dim Sayisal_B As Integer = 0
        Dim Sayisal_Deger_A As String = ""
        Dim Sayisal_Deger_B As String = ""

        Dim c As Char
        For Each c In DegerA
            If Char.IsDigit(c) Then
                Sayisal_Deger_A &= c
            Else
                Sayisal_Deger_B &= c
            End If
        Next
        Iki_Parcali_A_Deger = Sayisal_Deger_B
        ' A value with no digits counts as 0, so purely textual values sort before numbered ones
        ' and among themselves by text.
        If Not Sayisal_Deger_A = "" Then Sayisal_A = Sayisal_Deger_A

        ' The same two buffers are reused for the second value, so they are cleared here.
        Sayisal_Deger_A = "" : Sayisal_Deger_B = ""

        Dim d As Char
        For Each d In DegerB
            If Char.IsDigit(d) Then
                Sayisal_Deger_A &= d
            Else
                Sayisal_Deger_B &= d
            End If
        Next
        Iki_Parcali_B_Deger = Sayisal_Deger_B
        If Not Sayisal_Deger_A = "" Then Sayisal_B = Sayisal_Deger_A

        ' Exactly one of these three tests holds; for example, "5A" against "5B" gives equal
        ' numbers and String.Compare of "A" and "B" returns a negative result.
        If Sayisal_A = Sayisal_B Then
            e.SortResult = String.Compare(Iki_Parcali_A_Deger, Iki_Parcali_B_Deger)
        End If
        If Sayisal_A > Sayisal_B Then
            e.SortResult = 1
        End If
        If Sayisal_B > Sayisal_A Then
            e.SortResult = -1
        End If
        ' Handled tells the grid to use this SortResult instead of its default comparison.
        e.Handled = True

    End Sub

End Class
