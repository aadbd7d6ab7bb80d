' Exports the weekly timetable of every ticked class in DataGridView3 to a new Excel workbook,
' driven through late-bound COM, with one block per class. A header grid of hour numbers, hour
' texts and weekday names is built once from column 51 of the sheet. It is pasted under each
' class's title rows and filled from the matching SINIF_HAFTALIK_DERS_PROGRAMIDataGridView rows,
' and cleared only after the last class. Filled slots are counted and passed to
' Detay_Icin_Tabloya_Dagit. When CheckBox1 is ticked and Cesitler has rows, a lesson and teacher
' list follows each grid. Any failure quits Excel and rethrows.
Partial Public Class Form24
    Inherits Form

    ''' <summary>
    ''' Needs rows in both DataGridView2 and DataGridView3. DataGridView1 is rebuilt as the list of
    ''' ticked classes, with the class key from cell 2 in column 0 and the name from cell 1 in
    ''' column 1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DataGridView2.Rows.Count = 0 Then Exit Sub
        If DataGridView3.Rows.Count = 0 Then Exit Sub

        DataGridView1.Rows.Clear()
        Dim strStr As String
        Dim intnumm As Integer
        Dim strOgretmen, strDers As String
        Dim i_buldu As Boolean
        Dim j, i As Integer
        Dim liste_baslangic, baslangic_toplam_satiri As Integer
        Dim i_sinifSatiri, sinif_adi, DersAdi, ii As String
        Dim wbBook, wsSheet, Sheetapp As Object
        Dim strVeri As String
        Dim istr() As String
        Dim sira_ As Integer
        Dim k, i_ As Integer
        Dim ogr_list As String


        Dim kactane As Integer = 0
        Dim kactane_ve_olsun As Integer = 0

        ' kactane_ve_olsun is 0, so every row is scanned. A row is copied only when cell 0
        ' compares equal to True.
        For j = kactane_ve_olsun To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(j).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(j).Cells(2).Value), Trim(DataGridView3.Rows(j).Cells(1).Value))
                kactane = kactane + 1
            End If
        Next

        If kactane = 0 Then
            MsgBox("Hiçbir Sınıf Seçmemişsiniz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ' Refresh is needed because the loop below runs on the UI thread and the form would not
        ' repaint until the handler returns.
        Label7.Text = "% 0"
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Dim sinif_harf As String
        Dim satir_kacinci As Integer = 1

        Dim dizi_ogretmenler(500) As String
        Dim yeni_sayfa As Boolean = False
        Dim _cuma As Boolean = False
        Dim _carsamba As Boolean = False
        Dim _persembe As Boolean = False

        dizi_ogretmenler(0) = "-"
        sinif_harf = Trim(TextBox3.Text)
        DersAdi = Trim(TextBox2.Text)
        ii = Trim(TextBox4.Text)

        ' Excel is created before the Try, so a failure in CreateObject itself does not reach the
        ' Catch that calls Quit.
        Sheetapp = CreateObject("Excel.Application")
        Try
        wbBook = Sheetapp.Workbooks.Add
        wsSheet = wbBook.Worksheets(1)
        wsSheet.PageSetup.TopMargin = 5
        wsSheet.PageSetup.BottomMargin = 5
        wsSheet.PageSetup.Orientation = 1

        ' Column A takes the weekday names and B to Q the sixteen hour slots, matching the 17
        ' template columns pasted per class.
        Sheetapp.Columns("A").columnwidth = 9
        Sheetapp.Columns("B").columnwidth = 5
        Sheetapp.Columns("C").columnwidth = 5
        Sheetapp.Columns("D").columnwidth = 5
        Sheetapp.Columns("E").columnwidth = 5
        Sheetapp.Columns("F").columnwidth = 5
        Sheetapp.Columns("G").columnwidth = 5
        Sheetapp.Columns("H").columnwidth = 5
        Sheetapp.Columns("I").columnwidth = 5
        Sheetapp.Columns("J").columnwidth = 5
        Sheetapp.Columns("K").columnwidth = 5
        Sheetapp.Columns("L").columnwidth = 5
        Sheetapp.Columns("M").columnwidth = 5
        Sheetapp.Columns("N").columnwidth = 5
        Sheetapp.Columns("O").columnwidth = 5
        Sheetapp.Columns("P").columnwidth = 5
        Sheetapp.Columns("Q").columnwidth = 5

        ' The template fills rows 1 to 10 from column 51: hour numbers 1 to max_saat in row 1,
        ' hi's cells 0 and 1 for hour n-1 in row 2, and Monday to Friday in rows 3 to 7. Column 51
        ' lands in column A, so hour n lands in column n+1.
        Sheetapp.Cells(1, 51).Value = "Ders"
        For saat As Integer = 1 To max_saat
            Sheetapp.Cells(1, 51 + saat).Value = saat

        Next

        Sheetapp.Cells(2, 51).Value = "Saat"
        For saat_satiri As Integer = 2 To max_saat + 1
            Sheetapp.Cells(2, saat_satiri + 50).Value = hi.Rows(saat_satiri - 2).Cells(0).Value & " " & hi.Rows(saat_satiri - 2).Cells(1).Value & ControlChars.Cr
        Next

        Sheetapp.Cells(3, 51).Value = "Pazartesi"
        Sheetapp.Cells(4, 51).Value = "Salı"
        Sheetapp.Cells(5, 51).Value = "Çarşamba"
        Sheetapp.Cells(6, 51).Value = "Perşembe"
        Sheetapp.Cells(7, 51).Value = "Cuma"

        Dim toplamsatir As Integer

        toplamsatir = DataGridView1.Rows.Count

        Dim sinifsay As Integer
        Dim ilk_satir As Integer = 1

        ' satir_kacinci only grows, so each class block is written below the previous one on the
        ' same sheet.
        For j = 0 To toplamsatir - 1
            ' Cleared so rows from the previous class cannot appear in this class's list.
            Cesitler.Rows.Clear()

            sinifsay = satir_kacinci

            sinif_adi = Trim(DataGridView1.Rows(j).Cells(1).Value)
            i_sinifSatiri = Trim(DataGridView1.Rows(j).Cells(0).Value)

            ' ders_saati serves as this class's lesson-hour counter. It is reset here, incremented
            ' once per filled slot below, and written out as the total, so it must not be touched
            ' anywhere else inside the loop.
            Dim ders_saati As Integer = 0

            Sheetapp.Cells(satir_kacinci, 1).Value = "T.C."
            Sheetapp.Cells(satir_kacinci + 1, 1).Value = UCase(DersAdi) & " KAYMAKAMLIĞI"

            Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 1), Sheetapp.Cells(satir_kacinci, 14)).Merge()
            Sheetapp.Cells(satir_kacinci, 1).horizontalAlignment = 3

            Sheetapp.Range(Sheetapp.Cells(satir_kacinci + 1, 1), Sheetapp.Cells(satir_kacinci + 1, 14)).Merge()
            Sheetapp.Cells(satir_kacinci + 1, 1).horizontalAlignment = 3

            Sheetapp.Cells(satir_kacinci + 2, 1).Value = UCase(sinif_harf)
            Sheetapp.Range(Sheetapp.Cells(satir_kacinci + 2, 1), Sheetapp.Cells(satir_kacinci + 2, 14)).Merge()
            Sheetapp.Cells(satir_kacinci + 2, 1).horizontalAlignment = 3

            satir_kacinci = satir_kacinci + 3

            Sheetapp.Cells(satir_kacinci, 1).Value = "Sınıf : " & sinif_adi
            satir_kacinci = satir_kacinci + 1

            ' This is the template's first row for the class; the "Sınıf" line just above later
            ' gets the hour total in column D.
            baslangic_toplam_satiri = satir_kacinci

            ' The paste must precede writing the block, because the 10 pasted rows include blank
            ' template rows that would overwrite the footer line and the TextBox4 line written
            ' later.
            Sheetapp.Range(Sheetapp.Cells(1, 51), Sheetapp.Cells(10, 67)).Copy()
            Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 1), Sheetapp.Cells(satir_kacinci + 9, 17)).Select()
            wsSheet.Paste()


            ' Skipping the hour and time rows leaves satir_kacinci on Monday, so day number d goes
            ' to row satir_kacinci + d - 1.
            satir_kacinci = satir_kacinci + 2

            For k = 0 To SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                If Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(0).Value) = i_sinifSatiri Then
                    ' Cell 1 is converted to Integer implicitly, so a non-numeric day throws and
                    ' ends the export through the Catch.
                    intnumm = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(1).Value)

                    ' Cells come in pairs, and slot i goes to column i/2+1. For example, day 3
                    ' with i = 6 writes "cell7 cell6" to row satir_kacinci+2, column 4, under hour
                    ' 3. Empty even cells are skipped and not counted.
                    For i = 2 To 32 Step 2

                        strStr = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(i).Value)
                        If Len(strStr) > 0 Then
                            strDers = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(i + 1).Value)

                            Sheetapp.Cells(satir_kacinci + (intnumm - 1), i / 2 + 1).Value = strDers & " " & strStr

                            ' Passes the same two texts joined by "|", with cell i+1 first. The
                            ' list below splits Cesitler cell 0 on "|".
                            Detay_Icin_Tabloya_Dagit(strDers & "|" & strStr)

                            ders_saati = ders_saati + 1

                            If i = 28 Then
                                _cuma = True
                            End If

                            If i = 30 Then
                                _carsamba = True
                            End If

                            If i = 32 Then
                                _persembe = True
                            End If
                        End If
                    Next i

                End If
            Next

            Sheetapp.Cells(baslangic_toplam_satiri - 1, 4).Value = "Toplam Ders Saati : " & ders_saati
            ' Moves from Monday past Friday to the first row after the grid. The footer text goes
            ' here, TextBox4's text two rows down and "Okul Müdürü" three rows down, both merged
            ' across K to N.
            satir_kacinci = satir_kacinci + 5

            Sheetapp.Cells(satir_kacinci, 1).Value = "Kaşif ders programı"

            Sheetapp.Cells(satir_kacinci + 2, 11).Value = ii
            Sheetapp.Range(Sheetapp.Cells(satir_kacinci + 2, 11), Sheetapp.Cells(satir_kacinci + 2, 14)).Select()
            Sheetapp.Selection.Merge()
            Sheetapp.Selection.horizontalAlignment = 3

            Sheetapp.Cells(satir_kacinci + 3, 11).Value = "Okul Müdürü"
            Sheetapp.Range(Sheetapp.Cells(satir_kacinci + 3, 11), Sheetapp.Cells(satir_kacinci + 3, 14)).Select()
            Sheetapp.Selection.Merge()
            Sheetapp.Selection.horizontalAlignment = 3

            ' Borders frame the hour row down to Friday, but only as far as column max_saat+1. The
            ' time and Monday rows get height 26 and Tuesday to Friday 27.
            Sheetapp.Range(Sheetapp.Cells(baslangic_toplam_satiri, 1), Sheetapp.Cells(satir_kacinci - 1, max_saat + 1)).Borders.Color = 0L
            Sheetapp.Range(Sheetapp.Cells(baslangic_toplam_satiri + 3, 2), Sheetapp.Cells(satir_kacinci - 1, max_saat + 1)).rowheight = 27
            Sheetapp.Range(Sheetapp.Cells(baslangic_toplam_satiri + 1, 2), Sheetapp.Cells(baslangic_toplam_satiri + 2, max_saat + 1)).rowheight = 26

            Sheetapp.Range(Sheetapp.Cells(baslangic_toplam_satiri + 1, 2), Sheetapp.Cells(satir_kacinci - 1, max_saat + 1)).Select()
            Sheetapp.Selection.horizontalAlignment = 3
            Sheetapp.Selection.Font.Size = 7
            Sheetapp.Selection.WrapText = True
            Sheetapp.Range(Sheetapp.Cells(baslangic_toplam_satiri + 1, 2), Sheetapp.Cells(baslangic_toplam_satiri + 1, max_saat + 1)).Font.Size = 9

            ' Leaves room below the two signature lines before the list.
            satir_kacinci = satir_kacinci + 6

            If Cesitler.Rows.Count > 0 And CheckBox1.Checked = True Then

                Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 1), Sheetapp.Cells(satir_kacinci, 2)).Merge()
                Sheetapp.Cells(satir_kacinci, 1).Value = "DERS"

                Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 3), Sheetapp.Cells(satir_kacinci, 7)).Merge()
                Sheetapp.Cells(satir_kacinci, 3).Value = "DERSİN ADI"
                Sheetapp.Cells(satir_kacinci, 8).Value = "HS"

                Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 9), Sheetapp.Cells(satir_kacinci, 14)).Merge()
                Sheetapp.Cells(satir_kacinci, 9).Value = "DERSİN ÖĞRETMENİ"

                satir_kacinci = satir_kacinci + 1

                liste_baslangic = satir_kacinci

                ' Each Cesitler cell 0 needs a "|", or istr(1) throws and the export aborts. Part
                ' 1 fills DERS and is looked up with Ders_Adi_Bul, cell 1 fills HS, and part 0
                ' holds the teachers.
                For i = 0 To Cesitler.Rows.Count - 1
                    sira_ = Cesitler.Rows(i).Cells(1).Value
                    istr = Split(Cesitler.Rows(i).Cells(0).Value, "|")

                    Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 1), Sheetapp.Cells(satir_kacinci, 2)).Merge()
                    Sheetapp.Cells(satir_kacinci, 1).Value = istr(1)

                    Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 3), Sheetapp.Cells(satir_kacinci, 7)).Merge()
                    Sheetapp.Cells(satir_kacinci, 3).Value = Ders_Adi_Bul(Trim(istr(1)))
                    Sheetapp.Cells(satir_kacinci, 8).Value = sira_

                    strVeri = Trim(istr(0))
                    Array.Clear(dizi_ogretmenler, 0, dizi_ogretmenler.Length)
                    ' Names are separated by exactly eight spaces; VB's Split treats the whole
                    ' string as one delimiter.
                    dizi_ogretmenler = Split(Trim(strVeri), "        ")

                    ogr_list = ""

                    For k = 0 To dizi_ogretmenler.Length - 1

                        strOgretmen = Trim(dizi_ogretmenler(k))

                        i_buldu = False

                        ' Each name is replaced by cell 1 of the first TABLO_OGRETMENDataGridView
                        ' row whose cell 2 matches it. Unmatched names are kept as written.
                        For i_ = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                            If strOgretmen = TABLO_OGRETMENDataGridView.Rows(i_).Cells(2).Value Then
                                ogr_list = ogr_list & TABLO_OGRETMENDataGridView.Rows(i_).Cells(1).Value & " - "
                                i_buldu = True
                                Exit For
                            End If
                        Next

                        If i_buldu = False Then
                            ogr_list = ogr_list & strOgretmen & " - "
                        End If

                    Next

                    ' Drops the trailing " - ", so "X - Y - " becomes "X - Y". Because the test
                    ' uses the trimmed length, "A - " (trimmed "A -", length 3) stays unchanged.
                    If Len(Trim(ogr_list)) > 3 Then ogr_list = ogr_list.Substring(0, ogr_list.Length - 3)

                    Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 9), Sheetapp.Cells(satir_kacinci, 14)).Merge()
                    Sheetapp.Cells(satir_kacinci, 9).Value = ogr_list
                    satir_kacinci = satir_kacinci + 1

                Next

                Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 1), Sheetapp.Cells(satir_kacinci, 7)).Merge()

                Sheetapp.Cells(satir_kacinci, 1).Value = "TOPLAM"
                ' Shows ders_saati, the count of filled slots, not a sum of the HS column.
                Sheetapp.Cells(satir_kacinci, 8).Value = ders_saati

                Sheetapp.Range(Sheetapp.Cells(satir_kacinci, 9), Sheetapp.Cells(satir_kacinci, 14)).Merge()

                Sheetapp.Range(Sheetapp.Cells(liste_baslangic, 1), Sheetapp.Cells(satir_kacinci, 14)).Select()
                Sheetapp.Selection.Borders.Color = 0L
                Sheetapp.Selection.Font.Size = 9


            End If

            satir_kacinci = satir_kacinci + 2


            wsSheet.Rows(satir_kacinci).PageBreak = -4135
            ' Int drops fractions, so three classes show 33, 66 and 100.
            Label7.Text = "% " & Int((((j + 1) * 100) / toplamsatir))
            Label7.Refresh()
        Next

        ' AV1:BX10 covers the template's columns 51 to 67. It is cleared only after every class
        ' has copied it.
        Sheetapp.Range("AV1:BX10").Clear()

        Sheetapp.Range(Sheetapp.Cells(1, 1), Sheetapp.Cells(1, 1)).Select()

        BeklePanel.Visible = False
        Sheetapp.Visible = True
        Catch
            ' DisplayAlerts is off so Quit closes the unsaved workbook without prompting. Throw
            ' then rethrows the original exception.
            BeklePanel.Visible = False
            Sheetapp.DisplayAlerts = False
            Sheetapp.Quit()
            Throw
        End Try
        ' Reached only on success, because the Catch rethrows.
        GC.Collect()
    End Sub
End Class
