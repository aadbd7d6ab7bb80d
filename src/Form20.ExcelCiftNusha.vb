' Builds an Excel workbook of weekly lesson-program letters, one for each teacher ticked in
' DataGridView3, and drives Excel through late-bound COM from Button2_Click. The ticked rows are
' first copied, in a new column order, into DataGridView1, which the export loop then reads. Each
' teacher's lesson cells come from the OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView rows whose
' first cell matches that teacher's key, and the period times come from hi. A timetable skeleton
' is drawn once far to the right of the sheet, pasted into every letter and cleared at the end.
' Each letter is written twice, 28 rows apart, and each teacher fills a 51-row block that ends
' with a manual page break.
Imports System.IO.Compression
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exits silently before Excel is started if either the teacher grid or DataGridView3 has no
    ''' rows. On failure Excel is quit and the error is rethrown. On success the workbook is left
    ''' open and visible.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then Exit Sub
        If DataGridView3.Rows.Count = 0 Then Exit Sub

        ' DataGridView1 is a scratch list rebuilt on every click, so an earlier selection does not
        ' carry over.
        DataGridView1.Rows.Clear()


        Dim i, j, k, L As Integer
        Dim ad, ders, ders_saati, sube, styes, nobet_gunu, nobet_yeri, egitici_kol As String
        Dim kurum_ismi, bolum, kulup_ad As String
        Dim x As Integer
        Dim sayac As Integer = 0
        For i = 0 To DataGridView3.Rows.Count - 1
            ' Only rows with a checked first cell are taken. The new order puts key (source cell
            ' 2), name (cell 1), duty day, duty place, class and club into columns 0 to 5, which
            ' is the order the export loop reads them in.
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(1).Value), Trim(DataGridView3.Rows(i).Cells(3).Value), Trim(DataGridView3.Rows(i).Cells(4).Value), Trim(DataGridView3.Rows(i).Cells(5).Value), Trim(DataGridView3.Rows(i).Cells(6).Value))
                sayac = sayac + 1


            End If
        Next

        ' Stops before Excel is created when nothing is ticked.
        If sayac = 0 Then
            MsgBox("Hiçbir Öğretmen Seçmemişsiniz.", , "UYARI")
            Exit Sub
        End If

        Dim sira As Integer = 1
        Dim sol As Boolean = False
        Dim orta As Boolean = False
        Dim sag As Boolean = False
        ' Row offset of the second copy: every cell written at row r is written again at row r +
        ' 28.
        Dim yatayekle As Integer = 28
        Dim haftalik_ders_saati_sayisi As Integer
        Dim haftalik_ders_programi_satir_pozisyonu As Integer
        Dim yatayekle_baslangici As Integer

        Dim yekun As Integer
        Dim xlsApp As Object
        Dim xlsBook As Object
        Dim xlsSheet As Object
        Label7.Text = "% 0"
        Label7.Refresh()
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        ' Excel is late bound, so none of the member calls below are checked at compile time.
        xlsApp = CreateObject("Excel.Application")
        Try
        xlsBook = xlsApp.Workbooks.Add
        xlsSheet = xlsBook.Worksheets(1)
        ' Orientation 1 is portrait.
        With xlsSheet.PageSetup
            .TopMargin = 5
            .BottomMargin = 5
            .Orientation = 1
        End With
        ' Columns, Cells, Range and Selection on xlsApp act on the active sheet, which here is the
        ' new workbook's first sheet, the same one as xlsSheet. Columns A to Q are the printed
        ' width.
        With xlsApp
            .Columns("A").columnwidth = 9
            .Columns("B").columnwidth = 5
            .Columns("C").columnwidth = 5
            .Columns("D").columnwidth = 5
            .Columns("E").columnwidth = 5
            .Columns("F").columnwidth = 5
            .Columns("G").columnwidth = 5
            .Columns("H").columnwidth = 5
            .Columns("I").columnwidth = 5
            .Columns("J").columnwidth = 5
            .Columns("K").columnwidth = 5
            .Columns("L").columnwidth = 5
            .Columns("M").columnwidth = 5
            .Columns("N").columnwidth = 5
            .Columns("O").columnwidth = 5
            .Columns("P").columnwidth = 5
            .Columns("Q").columnwidth = 5
            ' Rows 1 to 7 from column 51 (AY) hold the skeleton: period numbers, then period
            ' times, then one row per weekday. It lies outside the printed columns.
            .Cells(1, 51).Value = "Ders"
            For j = 1 To max_saat
                .Cells(1, 51 + j).Value = j
            Next

            .Cells(2, 51).Value = "SAAT"
            For j = 2 To max_saat + 1


                ' Period j-1 takes hi's row j-2, so hi needs at least max_saat rows.
                .Cells(2, j + 50).Value = hi.Rows(j - 2).Cells(0).Value & " " & hi.Rows(j - 2).Cells(1).Value & Chr(13)
            Next
            .Cells(3, 51).Value = "Pazartesi"
            .Cells(4, 51).Value = "Salı"
            .Cells(5, 51).Value = "Çarşamba"
            .Cells(6, 51).Value = "Perşembe"
            .Cells(7, 51).Value = "Cuma"


        End With

        kurum_ismi = TextBox2.Text

        bolum = TextBox3.Text
        yekun = DataGridView1.Rows.Count

        kulup_ad = TextBox4.Text
        ' With s as the value of sira at the start of a pass, the heading sits at rows s to s+2
        ' and the reference, subject and addressee at s+3 to s+5. The start-date line is at s+7,
        ' the table at s+8 to s+14, the hour total at s+15, the duty, class and club lines at s+17
        ' and s+18, and the signature block at s+21 and s+22.
        For i = 0 To yekun - 1
            ad = Trim(DataGridView1.Rows(i).Cells(1).Value)
            styes = Trim(DataGridView1.Rows(i).Cells(0).Value)

            ' ProperCase capitalises the first letter of each word.
            nobet_gunu = StrConv(DataGridView1.Rows(i).Cells(2).Value, VbStrConv.ProperCase)

            nobet_yeri = StrConv(DataGridView1.Rows(i).Cells(3).Value, VbStrConv.ProperCase)
            sube = DataGridView1.Rows(i).Cells(4).Value
            egitici_kol = StrConv(DataGridView1.Rows(i).Cells(5).Value, VbStrConv.ProperCase)
            haftalik_ders_saati_sayisi = 0

            ' Each heading line is merged across A to N in both copies.
            xlsApp.Range(xlsApp.Cells(sira, 1), xlsApp.Cells(sira, 14)).Merge()
            xlsApp.Cells(sira, 1).horizontalAlignment = 3
            xlsApp.Cells(sira, 1).Value = "T.C."
            xlsApp.Range(xlsApp.Cells((sira + yatayekle), 1), xlsApp.Cells((sira + yatayekle), 14)).Merge()
            xlsApp.Cells((sira + yatayekle), 1).horizontalAlignment = 3
            xlsApp.Cells((sira + yatayekle), 1).Value = "T.C."


            sira = sira + 1

            xlsApp.Range(xlsApp.Cells(sira, 1), xlsApp.Cells(sira, 14)).Merge()
            xlsApp.Cells(sira, 1).horizontalAlignment = 3
            xlsApp.Cells(sira, 1).Value = UCase(kurum_ismi) & " KAYMAKAMLIĞI"

            xlsApp.Range(xlsApp.Cells((sira + yatayekle), 1), xlsApp.Cells((sira + yatayekle), 14)).Merge()
            xlsApp.Cells((sira + yatayekle), 1).horizontalAlignment = 3
            xlsApp.Cells((sira + yatayekle), 1).Value = UCase(kurum_ismi) & " KAYMAKAMLIĞI"

            xlsApp.Range(xlsApp.Cells((sira + 1), 1), xlsApp.Cells((sira + 1), 14)).Merge()
            xlsApp.Cells((sira + 1), 1).horizontalAlignment = 3
            xlsApp.Cells((sira + 1), 1).Value = UCase(bolum)

            xlsApp.Range(xlsApp.Cells((sira + yatayekle + 1), 1), xlsApp.Cells((sira + yatayekle + 1), 14)).Merge()
            xlsApp.Cells((sira + yatayekle + 1), 1).horizontalAlignment = 3
            xlsApp.Cells((sira + yatayekle + 1), 1).Value = UCase(bolum)
            sira = sira + 2

            xlsApp.Cells(sira, 1).Value = "Sayı : " & Trim(TextBox1.Text)
            xlsApp.Cells((sira + yatayekle), 1).Value = "Sayı : " & Trim(TextBox1.Text)

            xlsApp.Cells((sira + 14), 7).Value = "Sınıf Öğretmenliği : " & sube
            xlsApp.Cells((sira + yatayekle + 14), 7).Value = "Sınıf Öğretmenliği : " & sube

            xlsApp.Cells((sira + 1), 1).Value = "Konu : Haftalık Ders Programı"
            xlsApp.Cells((sira + yatayekle + 1), 1).Value = "Konu : Haftalık Ders Programı"

            xlsApp.Cells((sira + 15), 7).Value = "Eğitici Kol (Kulüp) : " & egitici_kol
            xlsApp.Cells((sira + yatayekle + 15), 7).Value = "Eğitici Kol (Kulüp) : " & egitici_kol
            xlsApp.Cells((sira + 2), 1).Value = "Sayın " & UCase(ad)
            xlsApp.Cells((sira + yatayekle + 2), 1).Value = "Sayın " & UCase(ad)

            xlsApp.Cells((sira + 14), 1).Value = "Nöbet Günü : " & nobet_gunu
            xlsApp.Cells((sira + yatayekle + 14), 1).Value = "Nöbet Günü : " & nobet_gunu
            sira = sira + 1

            xlsApp.Cells((sira + 14), 1).Value = "Nöbet Yeri : " & nobet_yeri
            xlsApp.Cells((sira + yatayekle + 14), 1).Value = "Nöbet Yeri : " & nobet_yeri
            ' CDate parses the picker text, and concatenation turns the date back into text in the
            ' current culture's format.
            xlsApp.Cells((sira + 3), 1).Value = CDate(DateTimePicker1.Text) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            xlsApp.Cells((sira + 3), 12).Value = "Kaşif ders programı"
            xlsApp.Cells((sira + yatayekle + 3), 1).Value = CDate(DateTimePicker1.Text) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            xlsApp.Cells((sira + yatayekle + 3), 12).Value = "Kaşif ders programı"
            sira = sira + 4

            ' Keeps the table's top row (s+8) for the borders, heights and fonts applied after
            ' sira has moved past it.
            haftalik_ders_programi_satir_pozisyonu = sira
            ' AY1:BO7 is the label column plus 16 period columns. Paste targets the current
            ' selection, so each Select must come straight before its Paste.
            xlsApp.Range(xlsApp.Cells(1, 51), xlsApp.Cells(7, 67)).Copy()
            xlsApp.Range(xlsApp.Cells(sira, 1), xlsApp.Cells((sira + 6), 17)).Select()
            xlsSheet.Paste()
            xlsApp.Range(xlsApp.Cells((sira + yatayekle), 1), xlsApp.Cells((sira + yatayekle + 6), 17)).Select()
            xlsSheet.Paste()
            ' sira is now the Monday row (s+10), so day x lands on row sira + x - 1; for example,
            ' x = 3 goes to the Wednesday row s+12.
            sira = sira + 2
            For k = 0 To OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                ' A teacher can match several schedule rows, and every match is written.
                If Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(0).Value) = styes Then

                    x = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(1).Value)
                    ' Cells 2 to 33 form 16 pairs. The pair at L goes to column L/2+1, so L = 2
                    ' fills column B (period 1) and L = 32 fills column Q (period 16). A pair with
                    ' an empty first cell is skipped.
                    For L = 2 To 32 Step 2

                        ders = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(L).Value)
                        If Len(ders) > 0 Then

                            ders_saati = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(L + 1).Value)
                            xlsApp.Cells(sira + (x - 1), L / 2 + 1).Value = ders & " " & ders_saati
                            xlsApp.Cells(sira + (x - 1) + yatayekle, L / 2 + 1).Value = ders & " " & ders_saati

                            ' Counts filled periods over all matching rows to give the weekly
                            ' total printed under the table.
                            haftalik_ders_saati_sayisi = haftalik_ders_saati_sayisi + 1
                            If L = 28 Then sol = True
                            If L = 30 Then orta = True
                            If L = 32 Then sag = True
                        End If
                    Next

                End If
            Next
            ' sira becomes s+15, the row just under the Friday row.
            sira = sira + 5
            ' Shifts the signature block 4 rows further down, to rows s+21 and s+22.
            yatayekle_baslangici = 4

            xlsApp.Cells(sira, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & haftalik_ders_saati_sayisi

            xlsApp.Cells(sira + 2 + yatayekle_baslangici, 1).Value = "Aslını Aldım"

            xlsApp.Cells((sira + yatayekle), 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & haftalik_ders_saati_sayisi

            xlsApp.Cells(sira + yatayekle + 2 + yatayekle_baslangici, 1).Value = "Aslını Aldım"
            xlsApp.Range(xlsApp.Cells((sira + 2 + yatayekle_baslangici), 1), xlsApp.Cells((sira + 2 + yatayekle_baslangici), 4)).Select()
            xlsApp.Selection.Merge()
            With xlsApp.Selection
                .horizontalAlignment = 3
            End With
            xlsApp.Range(xlsApp.Cells((sira + yatayekle + 2 + yatayekle_baslangici), 1), xlsApp.Cells((sira + yatayekle + 2 + yatayekle_baslangici), 4)).Select()
            xlsApp.Selection.Merge()
            With xlsApp.Selection
                .horizontalAlignment = 3
            End With

            xlsApp.Cells((sira + 3 + yatayekle_baslangici), 1).Value = "..... / ..... / ....."
            xlsApp.Cells((sira + yatayekle + 3 + yatayekle_baslangici), 1).Value = "..... / ..... / ....."
            xlsApp.Range(xlsApp.Cells((sira + 3 + yatayekle_baslangici), 1), xlsApp.Cells((sira + 3 + yatayekle_baslangici), 4)).Select()
            xlsApp.Selection.Merge()
            With xlsApp.Selection
                .horizontalAlignment = 3
            End With
            xlsApp.Range(xlsApp.Cells((sira + yatayekle + 3 + yatayekle_baslangici), 1), xlsApp.Cells((sira + yatayekle + 3 + yatayekle_baslangici), 4)).Select()
            xlsApp.Selection.Merge()
            With xlsApp.Selection
                .horizontalAlignment = 3
            End With

            xlsApp.Cells((sira + 2 + yatayekle_baslangici), 11).Value = kulup_ad
            xlsApp.Cells((sira + yatayekle + 2 + yatayekle_baslangici), 11).Value = kulup_ad

            xlsApp.Range(xlsApp.Cells((sira + 2 + yatayekle_baslangici), 11), xlsApp.Cells((sira + 2 + yatayekle_baslangici), 14)).Select()
            xlsApp.Selection.Merge()
            With xlsApp.Selection
                .horizontalAlignment = 3
            End With
            xlsApp.Range(xlsApp.Cells((sira + yatayekle + 2 + yatayekle_baslangici), 11), xlsApp.Cells((sira + yatayekle + 2 + yatayekle_baslangici), 14)).Select()
            xlsApp.Selection.Merge()
            With xlsApp.Selection
                .horizontalAlignment = 3
            End With

            xlsApp.Cells((sira + 3 + yatayekle_baslangici), 11).Value = "Okul Müdürü"
            xlsApp.Cells((sira + yatayekle + 3 + yatayekle_baslangici), 11).Value = "Okul Müdürü"
            xlsApp.Range(xlsApp.Cells((sira + 3 + yatayekle_baslangici), 11), xlsApp.Cells((sira + 3 + yatayekle_baslangici), 14)).Select()
            xlsApp.Selection.Merge()
            With xlsApp.Selection
                .horizontalAlignment = 3
            End With


            xlsApp.Range(xlsApp.Cells((sira + yatayekle + 3 + yatayekle_baslangici), 11), xlsApp.Cells((sira + yatayekle + 3 + yatayekle_baslangici), 14)).Select()
            xlsApp.Selection.Merge()
            With xlsApp.Selection
                .horizontalAlignment = 3
            End With

            ' Borders reach only column max_saat+1, so unused period columns of the pasted
            ' skeleton stay unboxed.
            xlsApp.Range(xlsApp.Cells(haftalik_ders_programi_satir_pozisyonu, 1), xlsApp.Cells((sira - 1), max_saat + 1)).Borders.Color = &H0L


            xlsApp.Range(xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + yatayekle), 1), xlsApp.Cells((sira + yatayekle - 1), max_saat + 1)).Borders.Color = &H0L

            ' The times row (s+9) and the Monday row (s+10) get height 26, and the remaining day
            ' rows get 27.
            xlsApp.Range(xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + 1), 2), xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + 2), max_saat + 1)).rowheight = 26
            xlsApp.Range(xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + 3), 2), xlsApp.Cells((sira - 1), max_saat + 1)).rowheight = 27


            xlsApp.Range(xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + yatayekle + 1), 2), xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + yatayekle + 2), max_saat + 1)).rowheight = 26
            xlsApp.Range(xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + yatayekle + 3), 2), xlsApp.Cells((sira + yatayekle - 1), max_saat + 1)).rowheight = 27


            ' Sets alignment 3, font size 9 and wrapping from column B over the times row and the
            ' day rows, in both copies.
            xlsApp.Range(xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + 1), 2), xlsApp.Cells((sira - 1), max_saat + 1)).Select()

            xlsApp.Selection.horizontalAlignment = 3
            xlsApp.Selection.Font.Size = 9
            xlsApp.Selection.WrapText = True
            xlsApp.Range(xlsApp.Cells((haftalik_ders_programi_satir_pozisyonu + yatayekle + 1), 2), xlsApp.Cells((sira + yatayekle - 1), max_saat + 1)).Select()

            xlsApp.Selection.horizontalAlignment = 3
            xlsApp.Selection.Font.Size = 9
            xlsApp.Selection.WrapText = True

            ' Moves sira to s+51 (s+15 plus 28, 4 and 4), one row past the second copy's signature
            ' line at s+50.
            sira = sira + (yatayekle + 4 + yatayekle_baslangici)

            ' -4135 is Excel's manual page break. It goes above the next teacher's first row so
            ' each teacher's pair of copies prints apart from the next.
            xlsSheet.Rows(sira).PageBreak = -4135


            ' With 3 teachers the label shows 33, 66 and then 100.
            Label7.Text = "% " & Int((i + 1) * 100 / yekun)
            Label7.Refresh()
        Next
        ' Removes the skeleton only after every letter has its pasted copy; AV1:BX10 covers
        ' AY1:BO7.
        xlsApp.Range("AV1:BX10").Clear()

        ' Fits printing to one page wide and leaves the page height to follow the manual breaks.
        xlsSheet.PageSetup.Zoom = False
        xlsSheet.PageSetup.FitToPagesWide = 1
        xlsSheet.PageSetup.FitToPagesTall = False

        xlsApp.Range(xlsApp.Cells(1, 1), xlsApp.Cells(1, 1)).Select()
        BeklePanel.Visible = False
        xlsApp.Visible = True
        Catch
            BeklePanel.Visible = False
            xlsApp.DisplayAlerts = False
            xlsApp.Quit()
            Throw
        End Try
        ' Runs only when nothing escaped the Try block.
        GC.Collect()
    End Sub

End Class
