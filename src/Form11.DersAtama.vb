' Assigns courses to a selected class. sinif_sec loads the class's assigned courses into
' DataGridView1 and its unassigned courses into DataGridView2. dersi_sinifa_ata moves one
' unassigned course across by writing a TABLO_SOD row, plus one TABLO_ATAMA row per lesson block,
' into the Access database. ders_bilgisi_bul and ders_ad_hds_bul hand back their results through
' the shared bulunan_ders_* fields, so callers must read them right after each call. hds_top and
' sinif_hds_toplam are set in sinif_sec and updated by dersi_sinifa_ata, which drive the Label5
' counter, so sinif_sec must run before any assignment.
Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds both course grids for the class chosen in DataGridView3 and resets the hours tally,
    ''' then returns 1. DataGridView3 must have a current row, because CurrentRow is read without a
    ''' check.
    ''' </summary>
    Function sinif_sec()
        secilisinifkodu = DataGridView3.CurrentRow.Cells(0).Value
        Label7.Text = "SEÇİLEN SINIF : " & DataGridView3.CurrentRow.Cells(1).Value

        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        ' hds_top is rebuilt from zero here and afterwards only incremented by dersi_sinifa_ata,
        ' so it matches the grid only if every reload goes through this method.
        hds_top = 0

        ' This is the capacity target compared with hds_top at the end. It is 0 when the class has
        ' no matching row in TABLO_SINIF_GIRIS_CIKIS.
        sinif_hds_toplam = toplam_ders_sayisi_bul(secilisinifkodu)

        ' The query takes ten parameters, and each receives the selected class id. The filled
        ' table is what TABLO_SODDataGridView shows in the loop below.
        TABLO_SODTableAdapter.sinifa_gore_bul(Me.PeryodDataSet.TABLO_SOD, secilisinifkodu, secilisinifkodu, secilisinifkodu, secilisinifkodu, secilisinifkodu, secilisinifkodu, secilisinifkodu, secilisinifkodu, secilisinifkodu, secilisinifkodu)


        If TABLO_SODDataGridView.Rows.Count > 0 Then
            Dim satir As Integer
            Dim sinifid As String
            Dim degerler As String
            Dim hafta_no As Integer
            Dim ortak_sinif As Integer
            Dim ortak_sinif_tablo As String
            For satir = 0 To TABLO_SODDataGridView.Rows.Count - 1
                ' Column 9 holds the course id and column 16 the class count, the positions
                ' dersi_sinifa_ata fills with DERS_ID and SINIF_SAYISI.
                degerler = TABLO_SODDataGridView.Rows(satir).Cells(9).Value
                ortak_sinif = TABLO_SODDataGridView.Rows(satir).Cells(16).Value

                sinifid = TABLO_SODDataGridView.Rows(satir).Cells(0).Value
                hafta_no = TABLO_SODDataGridView.Rows(satir).Cells(1).Value
                ' Fills the shared bulunan_ders_* fields read by the Rows.Add below, so no other
                ' lookup may run between the two.
                ders_bilgisi_bul(degerler)
                ' A count of 1 shows the course as "-". Otherwise the names of the other classes
                ' sharing it are joined with ", ".
                If ortak_sinif = 1 Then
                    ortak_sinif_tablo = "-"
                Else
                    ortak_sinif_tablo = ""

                    Dim kolon As Integer

                    Dim ortak_sinif_degeri As String
                    'Anasınıfı ID leri 11 -15
                    For kolon = 11 To 15
                        ortak_sinif_degeri = TABLO_SODDataGridView.Rows(satir).Cells(kolon).Value

                        ' Skips the -1 placeholder and the selected class itself. Example: slots
                        ' holding the selected id, 7, -1, -1, -1 give only the name looked up for
                        ' id 7.
                        If ortak_sinif_degeri <> "-1" And ortak_sinif_degeri <> secilisinifkodu Then
                            If ortak_sinif_tablo = "" Then
                                ortak_sinif_tablo = sinif_adi_bul(ortak_sinif_degeri)
                            Else
                                ortak_sinif_tablo = ortak_sinif_tablo & ", " & sinif_adi_bul(ortak_sinif_degeri)
                            End If

                        End If
                    Next

                    'Anasınıfı ID leri 22 -26
                    For kolon = 22 To 26
                        ' Columns 22 to 26 are the positions dersi_sinifa_ata writes as SINIF_ID_6
                        ' to SINIF_ID_10, and they are checked with the same rule.
                        ortak_sinif_degeri = TABLO_SODDataGridView.Rows(satir).Cells(kolon).Value

                        If ortak_sinif_degeri <> "-1" And ortak_sinif_degeri <> secilisinifkodu Then
                            If ortak_sinif_tablo = "" Then
                                ortak_sinif_tablo = sinif_adi_bul(ortak_sinif_degeri)
                            Else
                                ortak_sinif_tablo = ortak_sinif_tablo & ", " & sinif_adi_bul(ortak_sinif_degeri)
                            End If

                        End If
                    Next
                End If


                ' This column order (id, distribution, splittable, SOD id, name, hours, week,
                ' shared classes) is relied on by atanmismi, the sort and dersi_sinifa_ata.
                DataGridView1.Rows.Add(degerler, bulunan_ders_dagilimi, bulunan_ders_parcalanabilirlik, sinifid, bulunan_ders_adi, bulunan_ders_hds, hafta_no, ortak_sinif_tablo)
                ' A course id missing from TABLO_DERS leaves bulunan_ders_hds empty, which counts as 0.
                hds_top = hds_top + Val(bulunan_ders_hds)

            Next
        End If

        ' Column 4 is the course name, and sorting runs once all rows are in.
        DataGridView1.Sort(DataGridView1.Columns(4), System.ComponentModel.ListSortDirection.Ascending)


        ' This must run after DataGridView1 is filled, because atanmismi checks that grid. In the
        ' other order every course would be listed as unassigned.
        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            Dim satir As Integer
            Dim degerler As String
            For satir = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                degerler = TABLO_DERSDataGridView.Rows(satir).Cells(0).Value
                If atanmismi(degerler) = False Then
                    ders_bilgisi_bul(degerler)


                    ' DataGridView2 has no SOD or week columns, so the name sits at index 3 and
                    ' the hours at index 4, and dersi_sinifa_ata reads them by those positions.
                    DataGridView2.Rows.Add(degerler, bulunan_ders_dagilimi, bulunan_ders_parcalanabilirlik, bulunan_ders_adi, bulunan_ders_hds)
                End If
            Next
        End If

        DataGridView2.Sort(DataGridView2.Columns(3), System.ComponentModel.ListSortDirection.Ascending)


        ' Example: a capacity of 30 with 28 hours assigned shows "30/28" on kirmizi. Only an exact
        ' match gives yesil.
        If hds_top <> sinif_hds_toplam Then

            Label5.BackColor = kirmizi
        Else
            Label5.BackColor = yesil
        End If

        Label5.Text = sinif_hds_toplam & "/" & hds_top

        Label9.Text = "Ders Sayısı: " & DataGridView1.Rows.Count

        Label10.Text = "Ders Sayısı: " & DataGridView2.Rows.Count
        Return 1
    End Function

    ''' <summary>
    ''' Returns the class capacity by summing up to seven inclusive start/end ranges. The ranges
    ''' come from the first row whose column 1 equals the class id and whose column 2 is 0. Returns
    ''' 0 when no row matches.
    ''' </summary>
    Function toplam_ders_sayisi_bul(ByVal sinifid As String) As Object

        Dim bulundu As Boolean = False

        Dim ana1baslangic As Integer
        Dim ana1bitis As Integer
        Dim ana2baslangic As Integer
        Dim ana2bitis As Integer
        Dim ana3baslangic As Integer
        Dim ana3bitis As Integer
        Dim ana4baslangic As Integer
        Dim ana4bitis As Integer
        Dim ana5baslangic As Integer
        Dim ana5bitis As Integer
        Dim ortak1baslangic As Integer
        Dim ortak1bitis As Integer
        Dim ortak2baslangic As Integer
        Dim ortak2bitis As Integer

        If TABLO_SINIF_GIRIS_CIKISDataGridView.Rows.Count > 0 Then
            Dim satir As Integer
            For satir = 0 To TABLO_SINIF_GIRIS_CIKISDataGridView.Rows.Count - 1
                ' Exit For keeps the first matching row, so later duplicates are ignored.
                If TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(1).Value = sinifid And TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(2).Value = 0 Then
                    ana1baslangic = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(3).Value
                    ana1bitis = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(4).Value
                    ana2baslangic = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(5).Value
                    ana2bitis = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(6).Value
                    ana3baslangic = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(7).Value
                    ana3bitis = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(8).Value
                    ana4baslangic = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(9).Value
                    ana4bitis = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(10).Value
                    ana5baslangic = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(11).Value
                    ana5bitis = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(12).Value
                    ortak1baslangic = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(13).Value
                    ortak1bitis = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(14).Value
                    ortak2baslangic = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(15).Value
                    ortak2bitis = TABLO_SINIF_GIRIS_CIKISDataGridView.Rows(satir).Cells(16).Value
                    bulundu = True
                    Exit For


                End If
            Next
        End If

        If bulundu Then
            Dim gunsayisi As Integer
            gunsayisi = 0

            ' A range counts only when both ends are positive, and it is inclusive. Start 3 and
            ' end 7 add 7 - 3 + 1 = 5, while a zero at either end drops the range.
            If ana1baslangic > 0 And ana1bitis > 0 Then
                gunsayisi = gunsayisi + (ana1bitis - ana1baslangic + 1)

            End If

            If ana2baslangic > 0 And ana2bitis > 0 Then
                gunsayisi = gunsayisi + (ana2bitis - ana2baslangic + 1)

            End If


            If ana3baslangic > 0 And ana3bitis > 0 Then
                gunsayisi = gunsayisi + (ana3bitis - ana3baslangic + 1)

            End If

            If ana4baslangic > 0 And ana4bitis > 0 Then
                gunsayisi = gunsayisi + (ana4bitis - ana4baslangic + 1)

            End If

            If ana5baslangic > 0 And ana5bitis > 0 Then
                gunsayisi = gunsayisi + (ana5bitis - ana5baslangic + 1)

            End If


            If ortak1baslangic > 0 And ortak1bitis > 0 Then
                gunsayisi = gunsayisi + (ortak1bitis - ortak1baslangic + 1)

            End If

            If ortak2baslangic > 0 And ortak2bitis > 0 Then
                gunsayisi = gunsayisi + (ortak2bitis - ortak2baslangic + 1)

            End If


            Return gunsayisi

        Else
            Return 0

        End If

    End Function

    ''' <summary>
    ''' Looks up a class name by id in DataGridView4. When the id is absent it returns an empty
    ''' string, which then appears as an empty entry in the shared-class list.
    ''' </summary>
    Function sinif_adi_bul(ByVal sinifid As String) As Object
        Dim sinif_adi As String
        sinif_adi = ""


        If DataGridView4.Rows.Count > 0 Then
            Dim satir As Integer
            For satir = 0 To DataGridView4.Rows.Count - 1
                If DataGridView4.Rows(satir).Cells(0).Value = sinifid Then
                    sinif_adi = DataGridView4.Rows(satir).Cells(1).Value
                    Exit For
                End If
            Next
        End If

        Return sinif_adi

    End Function


    ''' <summary>
    ''' Writes the course's name, hours, distribution and splittable flag into the shared
    ''' bulunan_ders_* fields rather than returning them, and always returns 1.
    ''' </summary>
    Function ders_bilgisi_bul(ByVal dersid As String) As Object
        ' The fields are reset first, so an id that is not found leaves empty values and "H"
        ' instead of the previous call's results.
        bulunan_ders_adi = ""
        bulunan_ders_hds = ""
        bulunan_ders_dagilimi = ""
        bulunan_ders_parcalanabilirlik = "H"

        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            Dim satir As Integer
            Dim dag1, dag2, dag3, dag4, dag5, dag6, dag7 As Integer
            Dim benzer, par As Boolean
            For satir = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                If TABLO_DERSDataGridView.Rows(satir).Cells(0).Value = dersid Then
                    bulunan_ders_adi = TABLO_DERSDataGridView.Rows(satir).Cells(1).Value
                    bulunan_ders_hds = TABLO_DERSDataGridView.Rows(satir).Cells(3).Value

                    dag1 = TABLO_DERSDataGridView.Rows(satir).Cells(4).Value
                    dag2 = TABLO_DERSDataGridView.Rows(satir).Cells(5).Value
                    dag3 = TABLO_DERSDataGridView.Rows(satir).Cells(6).Value
                    dag4 = TABLO_DERSDataGridView.Rows(satir).Cells(7).Value
                    dag5 = TABLO_DERSDataGridView.Rows(satir).Cells(8).Value
                    dag6 = TABLO_DERSDataGridView.Rows(satir).Cells(9).Value
                    dag7 = TABLO_DERSDataGridView.Rows(satir).Cells(10).Value

                    benzer = TABLO_DERSDataGridView.Rows(satir).Cells(11).Value
                    par = TABLO_DERSDataGridView.Rows(satir).Cells(12).Value

                    ' The flag is "E" when either column 11 or column 12 is true, and "H" only
                    ' when both are false.
                    If benzer = False And par = False Then
                        bulunan_ders_parcalanabilirlik = "H"
                    Else
                        bulunan_ders_parcalanabilirlik = "E"
                    End If


                    ' Positive block lengths are appended in order as text, and zeros are skipped.
                    ' Example: 2, 2, 1, 0, 0, 0, 0 gives "221".
                    If dag1 > 0 Then
                        bulunan_ders_dagilimi = bulunan_ders_dagilimi & dag1
                    End If

                    If dag2 > 0 Then
                        bulunan_ders_dagilimi = bulunan_ders_dagilimi & dag2
                    End If

                    If dag3 > 0 Then
                        bulunan_ders_dagilimi = bulunan_ders_dagilimi & dag3
                    End If

                    If dag4 > 0 Then
                        bulunan_ders_dagilimi = bulunan_ders_dagilimi & dag4
                    End If

                    If dag5 > 0 Then
                        bulunan_ders_dagilimi = bulunan_ders_dagilimi & dag5
                    End If

                    If dag6 > 0 Then
                        bulunan_ders_dagilimi = bulunan_ders_dagilimi & dag6
                    End If


                    If dag7 > 0 Then
                        bulunan_ders_dagilimi = bulunan_ders_dagilimi & dag7
                    End If


                    Exit For


                End If
            Next
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Does the same lookup as ders_bilgisi_bul but only for name and hours. bulunan_ders_dagilimi
    ''' and bulunan_ders_parcalanabilirlik keep whatever the last call set.
    ''' </summary>
    Function ders_ad_hds_bul(ByVal dersid As String) As Object
        bulunan_ders_adi = ""
        bulunan_ders_hds = ""

        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            Dim satir As Integer
            For satir = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                If TABLO_DERSDataGridView.Rows(satir).Cells(0).Value = dersid Then
                    bulunan_ders_adi = TABLO_DERSDataGridView.Rows(satir).Cells(1).Value
                    bulunan_ders_hds = TABLO_DERSDataGridView.Rows(satir).Cells(3).Value
                    Exit For
                End If
            Next
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Returns True when the course id already appears in column 0 of DataGridView1, that is, among
    ''' the courses loaded for the selected class.
    ''' </summary>
    Function atanmismi(ByVal dersid As String) As Object
        Dim bulundu As Boolean = False
        If DataGridView1.Rows.Count > 0 Then
            Dim satir As Integer
            For satir = 0 To DataGridView1.Rows.Count - 1
                If dersid = DataGridView1.Rows(satir).Cells(0).Value Then
                    bulundu = True
                    Exit For
                End If
            Next
        End If
        Return bulundu
    End Function

    ''' <summary>
    ''' Turns a distribution string into block lengths and sets the shared dmiktar to how many are
    ''' valid. Callers must loop to dmiktar, not to the array length.
    ''' </summary>
    Function Tablo_Atama_Sure_Dagilimi_Bul(ByVal dagilim As String, ByVal parcala As Boolean) As Object

        Dim dag(999) As Char

        If parcala = True Then

            Dim toplam, i As Integer

            ' Splitting breaks the course into one-hour blocks. For example, "221" sums to 5, so
            ' five "1" characters are returned and dmiktar is 5.
            For Each Character As Object In dagilim.ToCharArray()
                toplam = toplam + Val(Character)
            Next

            For i = 0 To toplam - 1
                dag(i) = "1"

            Next

            dmiktar = toplam
        Else
            ' Without splitting, each digit is one block: "221" returns '2', '2', '1' and dmiktar
            ' is 3.
            dag = dagilim.ToCharArray()
            dmiktar = Len(dagilim)
        End If


        Return dag

    End Function


    ''' <summary>
    ''' Assigns the DataGridView2 row at satirno to the selected class, writes to the database, then
    ''' moves the row into DataGridView1 and updates the counter. satirno must be a valid index.
    ''' </summary>
    Function dersi_sinifa_ata(ByVal satirno As Integer) As Object

        Dim dersid As String
        Dim dagilim As String
        Dim parcalanabilirlik As String
        Dim ders_adi As String
        Dim hds As String
        Dim parcala As Boolean
        Dim i As Integer

        'satırdaki verileri al

        dersid = DataGridView2.Rows(satirno).Cells(0).Value
        dagilim = DataGridView2.Rows(satirno).Cells(1).Value
        parcalanabilirlik = DataGridView2.Rows(satirno).Cells(2).Value
        ders_adi = DataGridView2.Rows(satirno).Cells(3).Value
        hds = DataGridView2.Rows(satirno).Cells(4).Value


        ' Only "E", the value produced by ders_bilgisi_bul, turns splitting on.
        If parcalanabilirlik = "E" Then
            parcala = True
        Else
            parcala = False
        End If

        Dim SOD_ID As Integer
        Dim ATAMA_ID As Integer

        ' The next id is the table's last id plus one, or 1 when the table is empty. Both ids are
        ' fixed before any insert, so the TABLO_ATAMA rows can reference SOD_ID.
        If TABLO_ATAMATableAdapter.son_id_bul() Is Nothing Then
            ATAMA_ID = 1
        Else

            ATAMA_ID = TABLO_ATAMATableAdapter.son_id_bul() + 1

        End If

        If TABLO_SODTableAdapter.son_id_bul() Is Nothing Then
            SOD_ID = 1
        Else

            SOD_ID = TABLO_SODTableAdapter.son_id_bul() + 1

        End If



        Dim DB As DAO.Database

        Dim ENG As DAO.DBEngine

        ENG = New DAO.DBEngine
        ' The path is built from the working directory, which must therefore contain
        ' data\peryod.mdb.
        DB = ENG.OpenDatabase(My.Computer.FileSystem.CurrentDirectory & "\data\peryod.mdb", False, False, "MS Access;PWD=YOUR_DB_PASSWORD")
        ' Finally closes the database even if an insert throws. The exception then propagates, and
        ' the grid and counter updates below are skipped.
        Try

        Dim RS As DAO.Recordset

        Dim FLDS(28) As DAO.Field

        RS = DB.OpenRecordset("TABLO_SOD")

        FLDS(0) = RS.Fields("INDEX")
        FLDS(1) = RS.Fields("OGRETMEN_SAYISI")
        FLDS(2) = RS.Fields("SINIF_ID")
        FLDS(3) = RS.Fields("OGRETMEN_ID")
        FLDS(4) = RS.Fields("OGRETMEN_ID_1")
        FLDS(5) = RS.Fields("OGRETMEN_ID_2")
        FLDS(6) = RS.Fields("OGRETMEN_ID_3")
        FLDS(7) = RS.Fields("OGRETMEN_ID_4")
        FLDS(8) = RS.Fields("OGRETMEN_ID_5")
        FLDS(9) = RS.Fields("DERS_ID")
        FLDS(10) = RS.Fields("HAFTA_NO")
        FLDS(11) = RS.Fields("SINIF_ID_1")
        FLDS(12) = RS.Fields("SINIF_ID_2")
        FLDS(13) = RS.Fields("SINIF_ID_3")
        FLDS(14) = RS.Fields("SINIF_ID_4")
        FLDS(15) = RS.Fields("SINIF_ID_5")
        FLDS(16) = RS.Fields("SINIF_SAYISI")
        FLDS(17) = RS.Fields("OGRETMEN_ID_6")
        FLDS(18) = RS.Fields("OGRETMEN_ID_7")
        FLDS(19) = RS.Fields("OGRETMEN_ID_8")
        FLDS(20) = RS.Fields("OGRETMEN_ID_9")
        FLDS(21) = RS.Fields("OGRETMEN_ID_10")
        FLDS(22) = RS.Fields("SINIF_ID_6")
        FLDS(23) = RS.Fields("SINIF_ID_7")
        FLDS(24) = RS.Fields("SINIF_ID_8")
        FLDS(25) = RS.Fields("SINIF_ID_9")
        FLDS(26) = RS.Fields("SINIF_ID_10")

        RS.AddNew()

        ' SINIF_ID_1 is set to the selected class and SINIF_SAYISI to 1. Every other class and
        ' teacher slot gets -1, which sinif_sec skips, and OGRETMEN_SAYISI comes from
        ' NumericUpDown1.
        FLDS(0).Value = SOD_ID
        FLDS(1).Value = NumericUpDown1.Value
        FLDS(2).Value = 0
        FLDS(3).Value = 0
        FLDS(4).Value = -1
        FLDS(5).Value = -1
        FLDS(6).Value = -1
        FLDS(7).Value = -1
        FLDS(8).Value = -1
        FLDS(9).Value = dersid
        FLDS(10).Value = 0
        FLDS(11).Value = secilisinifkodu
        FLDS(12).Value = -1
        FLDS(13).Value = -1
        FLDS(14).Value = -1
        FLDS(15).Value = -1
        FLDS(16).Value = 1
        FLDS(17).Value = -1
        FLDS(18).Value = -1
        FLDS(19).Value = -1
        FLDS(20).Value = -1
        FLDS(21).Value = -1
        FLDS(22).Value = -1
        FLDS(23).Value = -1
        FLDS(24).Value = -1
        FLDS(25).Value = -1
        FLDS(26).Value = -1

        RS.Update(1, False)

        ' This call must come before the TABLO_ATAMA loop, because it sets dmiktar, the loop
        ' bound.
        Dim dag() As Char = Tablo_Atama_Sure_Dagilimi_Bul(dagilim, parcala)


        RS = DB.OpenRecordset("TABLO_ATAMA")

        ' The FLDS array is reused, with only its first eight entries rebound to TABLO_ATAMA
        ' fields.
        FLDS(0) = RS.Fields("INDEX")
        FLDS(1) = RS.Fields("SOD_ID")
        FLDS(2) = RS.Fields("HAFTA_NO")
        FLDS(3) = RS.Fields("SURE")
        FLDS(4) = RS.Fields("GUN_ID")
        FLDS(5) = RS.Fields("SAAT_ID")
        FLDS(6) = RS.Fields("YERLESTIMI")
        FLDS(7) = RS.Fields("CAKILDIMI")


        ' Writes one row per block with consecutive INDEX values. SURE is the block length, GUN_ID
        ' and SAAT_ID are -1, and both flags are False. An unsplit "221" yields SURE 2, 2, 1.
        For i = 0 To dmiktar - 1

            RS.AddNew()
            FLDS(0).Value = ATAMA_ID
            FLDS(1).Value = SOD_ID
            FLDS(2).Value = 0
            FLDS(3).Value = Val(dag(i))
            FLDS(4).Value = -1
            FLDS(5).Value = -1
            FLDS(6).Value = False
            FLDS(7).Value = False
            RS.Update(1, False)

            ATAMA_ID = ATAMA_ID + 1
        Next

        Finally
            DB.Close()
        End Try



        ' The row is removed only after the database writes have succeeded.
        DataGridView2.Rows.RemoveAt(satirno)

        ' Mirrors the new TABLO_SOD row so that sinif_sec need not rerun. The "-" matches
        ' SINIF_SAYISI being 1.
        DataGridView1.Rows.Add(dersid, dagilim, parcalanabilirlik, SOD_ID, ders_adi, hds, NumericUpDown1.Value, "-")
        DataGridView1.Sort(DataGridView1.Columns(4), System.ComponentModel.ListSortDirection.Ascending)

        'newly added row scroll down

        Dim satir As Integer

        ' Sorting moved the new row, so it is found again by course id in order to scroll to it
        ' and select its name cell.
        For satir = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(satir).Cells(0).Value = dersid Then
                DataGridView1.FirstDisplayedScrollingRowIndex = satir
                DataGridView1.Rows(satir).Cells(4).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(satir).Cells(4)
                Exit For
            End If
        Next

        ' Adds the course's hours to the running total without recounting the grid.
        hds_top = hds_top + hds


        If hds_top <> sinif_hds_toplam Then

            Label5.BackColor = kirmizi
        Else
            Label5.BackColor = yesil
        End If


        Label5.Text = sinif_hds_toplam & "/" & hds_top

        Label9.Text = "Ders Sayısı: " & DataGridView1.Rows.Count

        Label10.Text = "Ders Sayısı: " & DataGridView2.Rows.Count

        ' Resets the value that the next assignment writes to OGRETMEN_SAYISI.
        NumericUpDown1.Value = 1

        Return 1
    End Function


End Class
