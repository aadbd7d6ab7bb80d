' Builds, in a late-bound Excel instance, one printable weekly timetable notice for each teacher
' ticked in DataGridView3, each on its own page. The ticked rows are first copied into
' DataGridView1. For each of them the handler writes an address header and pastes a day-by-period
' grid template kept in column AY onward of the same sheet. It fills that grid from the
' OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView rows whose first cell matches the teacher's code,
' then adds a per-class summary read back from Cesitler after the Detay_Icin_Tabloya_Dagit calls.
' The row cursor satir runs through the whole sheet, so each block's offsets depend on the block
' before it; on any error Excel is quit and the exception is rethrown.
Partial Public Class Form20
    Inherits Form


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Both grids must have rows; otherwise the handler returns before starting Excel.
        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then Exit Sub
        If DataGridView3.Rows.Count = 0 Then Exit Sub

        Dim oku6k, oku4k, oku5k, str, kou, kom, ogretmens_tebligati, okulkodu, okul, kurumsinifi, ders, sinif, sub_gunu, sub_yeri, bastar, matris As String
        Dim satir, toplamders, dersveren, toplam, star, xtop, toplamsatsay As Integer
        Dim pazartesi, salı, çarşamba, perşembe, cuma, cumartesi, pazar As Integer
        Dim ders2() As String
        Dim ders14, san, sos As Boolean
        Dim sarttt As Boolean
        ' DataGridView1 is rebuilt on each click and drives the per-teacher loop; its columns are
        ' DataGridView3 cells 2, 1, 3, 4, 5, 6 in that order (code, name, duty day, duty place,
        ' class teaching, club).
        DataGridView1.Rows.Clear()


        Dim sayac As Integer = 0

        For i = 0 To DataGridView3.Rows.Count - 1

            If DataGridView3.Rows(i).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(1).Value), Trim(DataGridView3.Rows(i).Cells(3).Value), Trim(DataGridView3.Rows(i).Cells(4).Value), Trim(DataGridView3.Rows(i).Cells(5).Value), Trim(DataGridView3.Rows(i).Cells(6).Value))
                sayac = sayac + 1
            End If
        Next


        ' With nothing ticked, only the warning is shown and no Excel instance is created.
        If sayac = 0 Then MsgBox("Hiçbir Öğretmen Seçmemişsiniz.", MsgBoxStyle.OkOnly, "UYARI") : Exit Sub


        satir = 1
        sarttt = False
        ders14 = False
        san = False
        sos = False

        ' The label and the wait panel are refreshed by hand because the whole export runs on the
        ' UI thread, which would not repaint before the handler returns.
        Label7.Text = "% 0"
        Label7.Refresh()

        BeklePanel.Visible = True
        BeklePanel.Refresh()


        Dim xgg As Object
        Dim xld As Object
        ' Excel is late-bound through CreateObject, so every member below is resolved at run time
        ' and a misspelt member fails only when it is reached.
        xgg = CreateObject("Excel.Application")
        Try
        xld = xgg.Workbooks.Add
        Dim Ds1 As Object = xld.Worksheets(1)

        Ds1.PageSetup.TopMargin = 5
        Ds1.PageSetup.BottomMargin = 5
        ' Orientation 1 is portrait; the margins are in points.
        Ds1.PageSetup.Orientation = 1

        ' Column A holds the day names and columns B to Q hold the sixteen period columns of the
        ' pasted grid.
        xgg.Columns("A").columnwidth = 9
        xgg.Columns("B").columnwidth = 5
        xgg.Columns("C").columnwidth = 5

        xgg.Columns("D").columnwidth = 5
        xgg.Columns("E").columnwidth = 5
        xgg.Columns("F").columnwidth = 5

        xgg.Columns("G").columnwidth = 5
        xgg.Columns("H").columnwidth = 5
        xgg.Columns("I").columnwidth = 5

        xgg.Columns("J").columnwidth = 5
        xgg.Columns("K").columnwidth = 5
        xgg.Columns("L").columnwidth = 5

        xgg.Columns("M").columnwidth = 5
        xgg.Columns("N").columnwidth = 5
        xgg.Columns("O").columnwidth = 5

        xgg.Columns("P").columnwidth = 5
        xgg.Columns("Q").columnwidth = 5
        ' The grid template is built once at column 51 (AY), rows 1-7: period numbers on row 1,
        ' texts from the hi grid on row 2 and weekday names on rows 3-7.
        xgg.Cells(1, 51).Value = "Ders"

        For i = 1 To max_saat
            xgg.Cells(1, 51 + i).Value = i
        Next
        xgg.Cells(2, 51).Value = "SAAT"
        For i = 2 To max_saat + 1
            ' The two cells of hi row i-2 fill period i-1, so i=2 writes period 1 to column 52; hi
            ' needs at least max_saat rows.
            xgg.Cells(2, (i + 50)).Value = Me.hi.Rows(i - 2).Cells(0).Value & " " & Me.hi.Rows(i - 2).Cells(1).Value & Chr(13)
        Next
        xgg.Cells(3, 51).Value = "Pazartesi"
        xgg.Cells(4, 51).Value = "Salı"
        xgg.Cells(5, 51).Value = "Çarşamba"
        xgg.Cells(6, 51).Value = "Perşembe"
        xgg.Cells(7, 51).Value = "Cuma"

        matris = TextBox2.Text
        kurumsinifi = TextBox3.Text
        okul = TextBox4.Text

        toplamders = DataGridView1.Rows.Count
        '-------------------------------------------------
        For j = 0 To DataGridView1.Rows.Count - 1

            ogretmens_tebligati = Trim(DataGridView1.Rows(j).Cells(1).Value)

            okulkodu = Trim(DataGridView1.Rows(j).Cells(0).Value)

            sub_gunu = StrConv(DataGridView1.Rows(j).Cells(2).Value, VbStrConv.ProperCase)
            sub_yeri = StrConv(DataGridView1.Rows(j).Cells(3).Value, VbStrConv.ProperCase)

            kou = DataGridView1.Rows(j).Cells(4).Value
            kom = StrConv(DataGridView1.Rows(j).Cells(5).Value, VbStrConv.ProperCase)

            toplam = 0
            pazartesi = 0
            salı = 0
            çarşamba = 0
            perşembe = 0
            cuma = 0
            cumartesi = 0
            pazar = 0

            ' Cesitler is emptied for each teacher so that the summary below holds only this
            ' teacher's classes.
            Me.Cesitler.Rows.Clear()

            ' For the first teacher, satir=1 gives row 1 "T.C.", row 2 the district, row 3 the
            ' institution, and satir then becomes 4.
            xgg.Range(xgg.Cells(satir, 1), xgg.Cells(satir, 14)).Merge()
            xgg.Cells(satir, 1).horizontalAlignment = 3
            xgg.Cells(satir, 1).Value = "T.C."
            satir = satir + 1

            xgg.Range(xgg.Cells(satir, 1), xgg.Cells(satir, 14)).Merge()
            xgg.Cells(satir, 1).horizontalAlignment = 3
            xgg.Cells(satir, 1).Value = UCase(matris) & " KAYMAKAMLIĞI"
            xgg.Range(xgg.Cells(satir + 1, 1), xgg.Cells(satir + 1, 14)).Merge()
            xgg.Cells(satir + 1, 1).horizontalAlignment = 3
            xgg.Cells(satir + 1, 1).Value = UCase(kurumsinifi)

            satir = satir + 2

            xgg.Cells(satir, 1).Value = "Sayı : " & Trim(TextBox1.Text)
            ' These cells are placed ahead of time relative to satir: with satir=4 the
            ' class-teacher and duty-day lines land on row 18, just below the lesson-count row 16
            ' written later.
            xgg.Cells(satir + 14, 7).Value = "Sınıf Öğretmenliği : " & kou
            xgg.Cells(satir + 1, 1).Value = "Konu : Haftalık Ders Programı"
            xgg.Cells(satir + 15, 7).Value = "Eğitici Kolu (Kulüp) : " & kom
            xgg.Cells(satir + 2, 1).Value = "Sayın " & UCase(ogretmens_tebligati)
            xgg.Cells(satir + 14, 1).Value = "Nöbet Günü : " & sub_gunu
            ' After this step satir=5, so the duty place goes to row 19 and the start-date
            ' sentence to row 8; satir then becomes 9.
            satir = satir + 1
            xgg.Cells(satir + 14, 1).Value = "Nöbet Yeri : " & sub_yeri
            xgg.Cells(satir + 3, 1).Value = CDate(Me.DateTimePicker1.Text) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            xgg.Cells(satir + 3, 12).Value = "Kaşif ders programı"
            satir = satir + 4

            ' star keeps the grid's top row for the border and height formatting further down.
            star = satir

            ' The fixed 17-column block AY:BO (a label plus 16 periods) is pasted at column A, so
            ' with star=9 Monday to Friday fall on rows 11-15.
            xgg.Range(xgg.Cells(1, 51), xgg.Cells(7, 67)).Copy()
            xgg.Range(xgg.Cells(satir, 1), xgg.Cells(satir + 7, 17)).Select()
            Ds1.Paste()


            ' satir now points at the Monday row, and a lesson for day d goes to row satir+d-1.
            satir = satir + 2

            ' Each matching row is one day: cell 1 is the day number, where 1-5 are counted as
            ' Monday to Friday, and cells 2-33 hold (lesson, class) pairs for periods 1-16.
            For ii = 0 To OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1

                If Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ii).Cells(0).Value) = okulkodu Then

                    dersveren = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ii).Cells(1).Value)

                    For i = 2 To 32 Step 2

                        ders = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ii).Cells(i).Value)

                        If Len(ders) > 0 Then

                            sinif = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ii).Cells(i + 1).Value)

                            ' The period column is i/2+1, so i=2 writes period 1 to column B and
                            ' i=32 writes period 16 to column Q.
                            xgg.Cells(satir + (dersveren - 1), (i / 2) + 1).Value = ders & " " & sinif

                            ' Lesson and class are joined with "|" because the summary loop below
                            ' splits Cesitler's first cell on that character.
                            Detay_Icin_Tabloya_Dagit(ders & "|" & sinif, dersveren)

                            ' toplam counts every filled slot, while the day counters below count
                            ' only days 1-5.
                            toplam = toplam + 1

                            ' i=28, 30 and 32 are periods 14, 15 and 16; once set, these flags
                            ' stay set for later teachers.
                            If i = 28 Then ders14 = True
                            If i = 30 Then san = True
                            If i = 32 Then sos = True
                            If dersveren = 1 Then pazartesi = pazartesi + 1
                            If dersveren = 2 Then salı = salı + 1
                            If dersveren = 3 Then çarşamba = çarşamba + 1
                            If dersveren = 4 Then perşembe = perşembe + 1
                            If dersveren = 5 Then cuma = cuma + 1

                        End If

                    Next
                End If

            Next

            ' satir moves past the five day rows, for example 11+5=16.
            satir = satir + 5


            ' toplamsatsay=4 puts the signature block six and seven rows below the lesson count
            ' (rows 22-23 for the first teacher), clear of the duty lines on rows 18-19.
            toplamsatsay = 4

            xgg.Cells(satir, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & toplam

            xgg.Cells(satir + 2 + toplamsatsay, 1).Value = "Aslını Aldım"

            xgg.Range(xgg.Cells(satir + 2 + toplamsatsay, 1), xgg.Cells(satir + 2 + toplamsatsay, 4)).Select()



            xgg.Selection.Merge()
            xgg.Selection.horizontalAlignment = 3


            xgg.Cells(satir + 3 + toplamsatsay, 1).Value = "..... / ..... / ....."

            xgg.Range(xgg.Cells(satir + 3 + toplamsatsay, 1), xgg.Cells(satir + 3 + toplamsatsay, 4)).Select()
            xgg.Selection.Merge()
            xgg.Selection.horizontalAlignment = 3


            xgg.Cells(satir + 2 + toplamsatsay, 11).Value = okul

            xgg.Range(xgg.Cells(satir + 2 + toplamsatsay, 11), xgg.Cells(satir + 2 + toplamsatsay, 14)).Select()
            xgg.Selection.Merge()
            xgg.Selection.horizontalAlignment = 3




            xgg.Cells(satir + 3 + toplamsatsay, 11).Value = "Okul Müdürü"

            xgg.Range(xgg.Cells(satir + 3 + toplamsatsay, 11), xgg.Cells(satir + 3 + toplamsatsay, 14)).Select()
            xgg.Selection.Merge()
            xgg.Selection.horizontalAlignment = 3

            ' Borders and sizing span rows star to satir-1 (9-15 for the first teacher) and
            ' columns up to max_saat+1; rows star+1 and star+2 get height 26 and the later rows
            ' get 27.
            xgg.Range(xgg.Cells(star, 1), xgg.Cells(satir - 1, max_saat + 1)).Borders.Color = 0L
            xgg.Range(xgg.Cells(star + 3, 2), xgg.Cells(satir - 1, max_saat + 1)).rowheight = 27
            xgg.Range(xgg.Cells(star + 1, 2), xgg.Cells(star + 2, max_saat + 1)).rowheight = 26
            xgg.Range(xgg.Cells(star + 1, 2), xgg.Cells(satir - 1, max_saat + 1)).Select()
            xgg.Selection.horizontalAlignment = 3
            xgg.Selection.Font.Size = 7
            xgg.Selection.WrapText = True
            xgg.Range(xgg.Cells(star + 1, 2), xgg.Cells(star + 2, max_saat + 1)).Font.Size = 9

            ' The summary header goes six rows below the lesson-count base, for example 16+6+4=26.
            satir = satir + 6 + toplamsatsay

            xgg.Cells(satir, 1).Value = "SINIF"
            xgg.Range(xgg.Cells(satir, 2), xgg.Cells(satir, 3)).Merge()



            xgg.Cells(satir, 2).Value = "DERS"
            xgg.Range(xgg.Cells(satir, 4), xgg.Cells(satir, 6)).Merge()
            xgg.Cells(satir, 4).Value = "DERS ADI"

            xgg.Cells(satir, 7).Value = "PZT"
            xgg.Cells(satir, 8).Value = "SALI"
            xgg.Cells(satir, 9).Value = "ÇAR"
            xgg.Cells(satir, 10).Value = "PRŞ"
            xgg.Cells(satir, 11).Value = "CUMA"
            xgg.Cells(satir, 12).Value = "HS"

            If Cesitler.Rows.Count > 0 Then

                satir = satir + 1

                star = satir

                xtop = 0

                ' Cells 1-5 of each Cesitler row are the counts for the PZT to CUMA columns. Val
                ' turns blank or non-numeric text into 0, toplam is reused as the row total, and
                ' xtop sums those totals for HS.
                For i = 0 To Cesitler.Rows.Count - 1

                    str = Cesitler.Rows(i).Cells(1).Value  'pazartesi
                    bastar = Cesitler.Rows(i).Cells(2).Value
                    oku5k = Cesitler.Rows(i).Cells(3).Value  ' çarşamba
                    oku4k = Cesitler.Rows(i).Cells(4).Value    'perşembe
                    oku6k = Cesitler.Rows(i).Cells(5).Value 'cuma
                    toplam = Val(str) + Val(bastar) + Val(oku5k) + Val(oku4k) + Val(oku6k)

                    xtop = xtop + toplam


                    ' Zero counts are shown as empty cells rather than 0.
                    If Val(str) = 0 Then str = ""
                    If Val(bastar) = 0 Then bastar = ""
                    If Val(oku5k) = 0 Then oku5k = ""
                    If Val(oku4k) = 0 Then oku4k = ""
                    If Val(oku6k) = 0 Then oku6k = ""


                    ' Cell 0 must hold "lesson|class"; without a "|", ders2(1) does not exist and
                    ' the exception reaches the Catch, which quits Excel.
                    ders2 = Split(Trim(Cesitler.Rows(i).Cells(0).Value), "|")

                    xgg.Cells(satir, 1).Value = ders2(1)

                    xgg.Range(xgg.Cells(satir, 2), xgg.Cells(satir, 3)).Merge()
                    xgg.Cells(satir, 2).Value = ders2(0)

                    xgg.Range(xgg.Cells(satir, 4), xgg.Cells(satir, 6)).Merge()

                    ' The lesson name is dersadi's result for the trimmed lesson code.
                    xgg.Cells(satir, 4).Value = dersadi(Trim(ders2(0)))

                    xgg.Cells(satir, 7).Value = str
                    xgg.Cells(satir, 8).Value = bastar
                    xgg.Cells(satir, 9).Value = oku5k
                    xgg.Cells(satir, 10).Value = oku4k
                    xgg.Cells(satir, 11).Value = oku6k
                    xgg.Cells(satir, 12).Value = toplam
                    satir = satir + 1
                Next

                ' The TOPLAM row takes its per-day counts from the schedule loop, while HS is the
                ' sum of the row totals above it.
                xgg.Range(xgg.Cells(satir, 1), xgg.Cells(satir, 6)).Merge()


                xgg.Cells(satir, 1).Value = "TOPLAM"
                xgg.Cells(satir, 7).Value = pazartesi
                xgg.Cells(satir, 8).Value = salı
                xgg.Cells(satir, 9).Value = çarşamba
                xgg.Cells(satir, 10).Value = perşembe
                xgg.Cells(satir, 11).Value = cuma
                xgg.Cells(satir, 12).Value = xtop


                ' Formatting starts at the first data row, so the header row is left out.
                xgg.Range(xgg.Cells(star, 1), xgg.Cells(satir, 12)).Select()
                xgg.Selection.Borders.Color = 0L
                xgg.Selection.Font.Size = 9

            End If


            satir = satir + 2

            ' -4135 is a manual page break, so each teacher's notice starts on a new printed page
            ' two rows below the summary.
            Ds1.Rows(satir).PageBreak = -4135


            ' Progress is j+1 over the teacher count; with 3 teachers it shows 33, 66 and then
            ' 100.
            Label7.Text = "% " & Int((j + 1) * 100 / toplamders)
            Label7.Refresh()


        Next

        ' AV1:BX10 covers the template built at AY1:BO7, so the template is removed before the
        ' sheet is shown.
        xgg.Range("AV1:BX10").Clear()

        ' Turning Zoom off lets FitToPagesWide 1 take effect, and FitToPagesTall False lets the
        ' height run over as many pages as needed.
        Ds1.PageSetup.Zoom = False
        Ds1.PageSetup.FitToPagesWide = 1
        Ds1.PageSetup.FitToPagesTall = False

        xgg.Range(xgg.Cells(1, 1), xgg.Cells(1, 1)).Select()
        BeklePanel.Visible = False
        ' Excel becomes visible only after everything is written, leaving the unsaved workbook to
        ' the user.
        xgg.Visible = True
        Catch
            BeklePanel.Visible = False
            ' Alerts are suppressed so that Quit discards the unsaved workbook without a save
            ' prompt; Throw then passes the original exception on.
            xgg.DisplayAlerts = False
            xgg.Quit()
            Throw
        End Try

        ' This forced collection runs only on success, since the Catch rethrows before reaching
        ' it.
        GC.Collect()


    End Sub


End Class
