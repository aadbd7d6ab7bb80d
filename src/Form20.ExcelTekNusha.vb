' Builds one Excel worksheet of weekly timetable letters, one per teacher ticked in DataGridView3.
' The handler first copies the ticked rows into DataGridView1 and then drives Excel through
' late-bound COM. It builds a header template away to the right of the letters and, for each
' teacher, writes a letter heading, pastes the template, fills lesson cells from
' OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView by matching the teacher key, and adds footer and
' signature lines. Blocks are placed by one running row counter, with a manual page break after
' every second teacher. On any error, Excel is quit and the exception is rethrown.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both TABLO_OGRETMENDataGridView and DataGridView3 must have rows. Every early exit happens
    ''' before the wait panel is shown, so nothing needs undoing. The hour header is built from
    ''' max_saat and hi, and the letter text from TextBox1 to TextBox4 and DateTimePicker1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then Exit Sub
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        ' DataGridView1 is rebuilt on each click and becomes the list the Excel loop walks, so
        ' stale rows here would turn into extra letters.
        DataGridView1.Rows.Clear()
        Dim sinifogretmenligi_bolum, ay, subemudur, okulmudur As String
        Dim sinifogretmenlikgrupno As String
        Dim rr, ad, soyad, sinifi As String
        Dim ders1, ders2 As String
        Dim hangi_saat As Integer
        With DataGridView3
            Dim sinifogretmeniyazildimi As Integer = 0
            For s = 0 To .Rows.Count - 1
                If .Rows(s).Cells(0).Value = True Then
                    ' The columns are reordered: source cell 2 becomes column 0, the key matched
                    ' against the timetable grid; cell 1 becomes column 1; and cells 3 to 6 become
                    ' columns 2 to 5.
                    DataGridView1.Rows.Add(Trim(.Rows(s).Cells(2).Value), Trim(.Rows(s).Cells(1).Value), Trim(.Rows(s).Cells(3).Value), Trim(.Rows(s).Cells(4).Value), Trim(.Rows(s).Cells(5).Value), Trim(.Rows(s).Cells(6).Value))
                    sinifogretmeniyazildimi = sinifogretmeniyazildimi + 1
                End If
            Next s
            ' If no row is ticked, a warning is shown and Excel is never started.
            If sinifogretmeniyazildimi = 0 Then MsgBox("Hiçbir Öğretmen Seçmemişsiniz.", , "UYARI") : Exit Sub
        End With
        ' hangi_satir is the only row cursor for the whole sheet, and each block's rows are
        ' offsets from it.
        Dim hangi_satir As Integer = 1
        Dim sinifogretmeni_bastimi As Boolean = False
        Dim Secme1 As Boolean = False
        Dim Secme2 As Boolean = False
        Dim Secme3 As Boolean = False
        Dim rakam, rakam_kaydet As Integer
        Dim say As Integer
        Label7.Text = "% 0"
        Label7.Refresh()
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        Dim ExcelUygulamasi As Object
        Dim Kitap As Object
        Dim sayfa As Object
        Try
        With DataGridView1
            ' Because Excel is late-bound, member names are resolved at run time, and any failure
            ' on these calls lands in the Catch below.
            ExcelUygulamasi = CreateObject("Excel.Application")
            Kitap = ExcelUygulamasi.Workbooks.Add
            sayfa = Kitap.Worksheets(1)
            sayfa.PageSetup.TopMargin = 5
            sayfa.PageSetup.BottomMargin = 5
            sayfa.PageSetup.Orientation = 1
            ' Column A holds the weekday names and columns B to Q hold up to 16 lesson hours.
            ExcelUygulamasi.Columns("A").columnwidth = 9
            ExcelUygulamasi.Columns("B").columnwidth = 5
            ExcelUygulamasi.Columns("C").columnwidth = 5
            ExcelUygulamasi.Columns("D").columnwidth = 5
            ExcelUygulamasi.Columns("E").columnwidth = 5
            ExcelUygulamasi.Columns("F").columnwidth = 5
            ExcelUygulamasi.Columns("G").columnwidth = 5
            ExcelUygulamasi.Columns("H").columnwidth = 5
            ExcelUygulamasi.Columns("I").columnwidth = 5
            ExcelUygulamasi.Columns("J").columnwidth = 5
            ExcelUygulamasi.Columns("K").columnwidth = 5
            ExcelUygulamasi.Columns("L").columnwidth = 5
            ExcelUygulamasi.Columns("M").columnwidth = 5
            ExcelUygulamasi.Columns("N").columnwidth = 5
            ExcelUygulamasi.Columns("O").columnwidth = 5
            ExcelUygulamasi.Columns("P").columnwidth = 5
            ExcelUygulamasi.Columns("Q").columnwidth = 5
            ' The template is built once in rows 1 to 7 starting at column 51 (AY), outside the
            ' A:Q letter area. It is copied into every teacher block and wiped at the end.
            ExcelUygulamasi.Cells(1, 51).Value = "Ders"
            For i = 1 To max_saat
                ExcelUygulamasi.Cells(1, 51 + i).Value = i
            Next i
            ExcelUygulamasi.Cells(2, 51).Value = "SAAT"
            ' Hour i's time text comes from hi row i-2, cells 0 and 1, and goes to column i+50.
            ' For example, hour 1 lands in column 52, under its number.
            For i = 2 To max_saat + 1
                ExcelUygulamasi.Cells(2, i + 50).Value = hi.Rows(i - 2).Cells(0).Value & " " & hi.Rows(i - 2).Cells(1).Value & vbCr
            Next i
            ' Monday to Friday sit on template rows 3 to 7, so day number d maps to template row
            ' d+2.
            ExcelUygulamasi.Cells(3, 51).Value = "Pazartesi"
            ExcelUygulamasi.Cells(4, 51).Value = "Salı"
            ExcelUygulamasi.Cells(5, 51).Value = "Çarşamba"
            ExcelUygulamasi.Cells(6, 51).Value = "Perşembe"
            ExcelUygulamasi.Cells(7, 51).Value = "Cuma"
            ad = TextBox2.Text
            soyad = TextBox3.Text
            sinifi = TextBox4.Text
            Dim toplam As Integer = DataGridView1.Rows.Count
            ' Each pass writes one 27-row block starting at row H: the heading covers H to H+7,
            ' the timetable H+8 to H+14, and the footer H+15 to H+22.
            For s = 0 To .Rows.Count - 1
                sinifogretmenligi_bolum = Trim(.Rows(s).Cells(1).Value)
                rr = Trim(.Rows(s).Cells(0).Value)
                ay = StrConv(.Rows(s).Cells(2).Value, vbProperCase)
                subemudur = StrConv(.Rows(s).Cells(3).Value, vbProperCase)
                sinifogretmenlikgrupno = .Rows(s).Cells(4).Value
                okulmudur = StrConv(.Rows(s).Cells(5).Value, vbProperCase)
                say = 0
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hangi_satir, 1), ExcelUygulamasi.Cells(hangi_satir, 14)).Merge()
                ExcelUygulamasi.Cells(hangi_satir, 1).horizontalAlignment = 3
                ExcelUygulamasi.Cells(hangi_satir, 1).Value = "T.C."
                hangi_satir = hangi_satir + 1
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hangi_satir, 1), ExcelUygulamasi.Cells(hangi_satir, 14)).Merge()
                ExcelUygulamasi.Cells(hangi_satir, 1).horizontalAlignment = 3
                ExcelUygulamasi.Cells(hangi_satir, 1).Value = UCase(ad) & " KAYMAKAMLIĞI"
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hangi_satir + 1, 1), ExcelUygulamasi.Cells(hangi_satir + 1, 14)).Merge()
                ExcelUygulamasi.Cells(hangi_satir + 1, 1).horizontalAlignment = 3
                ExcelUygulamasi.Cells(hangi_satir + 1, 1).Value = UCase(soyad)
                ' From here the cursor is H+3, yet the next lines write at +14 and +15. That puts
                ' the Nöbet and Sınıf Öğretmenliği lines on H+17 and H+18, below the timetable.
                hangi_satir = hangi_satir + 2
                ExcelUygulamasi.Cells(hangi_satir, 1).Value = "Sayı : " & Trim(TextBox1.Text)
                ExcelUygulamasi.Cells(hangi_satir + 14, 7).Value = "Sınıf Öğretmenliği : " & sinifogretmenlikgrupno
                ExcelUygulamasi.Cells(hangi_satir + 1, 1).Value = "Konu : Haftalık Ders Programı"
                ExcelUygulamasi.Cells(hangi_satir + 15, 7).Value = "Eğitici Kol (Kulüp) : " & okulmudur
                ExcelUygulamasi.Cells(hangi_satir + 2, 1).Value = "Sayın " & UCase(sinifogretmenligi_bolum)
                ExcelUygulamasi.Cells(hangi_satir + 14, 1).Value = "Nöbet Günü : " & ay
                ' Moving the cursor by one makes the same +14 offset land on H+18 for Nöbet Yeri,
                ' beside Eğitici Kol.
                hangi_satir = hangi_satir + 1
                ExcelUygulamasi.Cells(hangi_satir + 14, 1).Value = "Nöbet Yeri : " & subemudur
                ' CDate followed by CStr re-formats the picker's text into the current culture's
                ' date form.
                ExcelUygulamasi.Cells(hangi_satir + 3, 1).Value = CStr(CDate(DateTimePicker1.Text)) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
                ExcelUygulamasi.Cells(hangi_satir + 3, 12).Value = "Kaşif ders programı"
                hangi_satir = hangi_satir + 4
                ' hucre1 (H+8) marks the top of the timetable and anchors the border and
                ' row-height ranges applied after the footer.
                Dim hucre1 As Integer = hangi_satir
                'EXCEl İÇİN TABLO BAŞLIKLARI------------------------------------------
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(1, 51), ExcelUygulamasi.Cells(7, 67)).Copy()
                ' The 7x17 paste puts hour numbers on H+8, times on H+9, and Monday to Friday on
                ' H+10 to H+14.
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hangi_satir, 1), ExcelUygulamasi.Cells(hangi_satir + 6, 17)).Select()
                sayfa.Paste()
                ' The cursor now sits on the Monday row, so day number rakam lands at hangi_satir
                ' + rakam - 1.
                hangi_satir = hangi_satir + 2
                ' Every timetable row whose key matches rr is placed by its day number in cell 1,
                ' so a teacher may span several rows.
                For z = 0 To OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                    If Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(z).Cells(0).Value) = rr Then
                        rakam = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(z).Cells(1).Value)
                        ' Cells are read in pairs from 2 to 33, giving 16 hours. The pair starting
                        ' at cell c goes to column c/2+1: cells 2 and 3 fill column B (hour 1),
                        ' and cells 32 and 33 fill column Q (hour 16).
                        hangi_saat = 2
                        Do
                            ders1 = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(z).Cells(hangi_saat).Value)
                            ' An empty first cell means no lesson in that hour, so say counts only
                            ' filled hours.
                            If Len(ders1) > 0 Then
                                ders2 = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(z).Cells(hangi_saat + 1).Value)
                                ExcelUygulamasi.Cells(hangi_satir + (rakam - 1), hangi_saat / 2 + 1).Value = ders1 & " " & ders2
                                say = say + 1
                                If hangi_saat = 28 Then Secme1 = True
                                If hangi_saat = 30 Then Secme2 = True
                                If hangi_saat = 32 Then Secme3 = True
                            End If
                            hangi_saat = hangi_saat + 2
                        Loop While hangi_saat <= 32
                    End If
                Next z
                ' H+10 plus 5 is H+15, the first row below Friday.
                hangi_satir = hangi_satir + 5
                ' A fixed gap of 4 puts the signature lines at H+21 and H+22, below the Nöbet
                ' lines.
                rakam_kaydet = 4
                ExcelUygulamasi.Cells(hangi_satir, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & say
                ExcelUygulamasi.Cells(hangi_satir + 2 + rakam_kaydet, 1).Value = "Aslını Aldım"
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hangi_satir + 2 + rakam_kaydet, 1), ExcelUygulamasi.Cells(hangi_satir + 2 + rakam_kaydet, 4)).Select()
                ExcelUygulamasi.Selection.Merge()
                ExcelUygulamasi.Selection.horizontalAlignment = 3
                ExcelUygulamasi.Cells(hangi_satir + 3 + rakam_kaydet, 1).Value = "..... / ..... / ....."
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hangi_satir + 3 + rakam_kaydet, 1), ExcelUygulamasi.Cells(hangi_satir + 3 + rakam_kaydet, 4)).Select()
                ExcelUygulamasi.Selection.Merge()
                ExcelUygulamasi.Selection.horizontalAlignment = 3
                ExcelUygulamasi.Cells(hangi_satir + 2 + rakam_kaydet, 11).Value = sinifi
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hangi_satir + 2 + rakam_kaydet, 11), ExcelUygulamasi.Cells(hangi_satir + 2 + rakam_kaydet, 14)).Select()
                ExcelUygulamasi.Selection.Merge()
                ExcelUygulamasi.Selection.horizontalAlignment = 3
                ExcelUygulamasi.Cells(hangi_satir + 3 + rakam_kaydet, 11).Value = "Okul Müdürü"
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hangi_satir + 3 + rakam_kaydet, 11), ExcelUygulamasi.Cells(hangi_satir + 3 + rakam_kaydet, 14)).Select()
                ExcelUygulamasi.Selection.Merge()
                ExcelUygulamasi.Selection.horizontalAlignment = 3
                ' Borders cover rows H+8 to H+14 and only max_saat hour columns plus the day
                ' column.
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hucre1, 1), ExcelUygulamasi.Cells(hangi_satir - 1, max_saat + 1)).Borders.Color = 0L 'SİYAH RENK
                ' RowHeight applies to whole rows: H+11 to H+14 get 27, then H+9 and H+10 (the
                ' times row and Monday) get 26.
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hucre1 + 3, 2), ExcelUygulamasi.Cells(hangi_satir - 1, max_saat + 1)).rowheight = 27
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hucre1 + 1, 2), ExcelUygulamasi.Cells(hucre1 + 2, max_saat + 1)).rowheight = 26
                ' From the times row down, cells are centered, set to 9 point and wrapped so the
                ' two-part lesson text fits the width-5 columns.
                ExcelUygulamasi.Range(ExcelUygulamasi.Cells(hucre1 + 1, 2), ExcelUygulamasi.Cells(hangi_satir - 1, max_saat + 1)).Select()
                ExcelUygulamasi.Selection.horizontalAlignment = 3
                ExcelUygulamasi.Selection.Font.Size = 9
                ExcelUygulamasi.Selection.WrapText = True
                hangi_satir = hangi_satir + 11
                ' Either branch puts the next block at H+27. On every second block, a manual break
                ' (-4135) is also set at that row, so two letters share each page.
                If sinifogretmeni_bastimi = False Then
                    hangi_satir = hangi_satir + 1 : sinifogretmeni_bastimi = True
                Else
                    hangi_satir = hangi_satir + 1 : sayfa.Rows(hangi_satir).PageBreak = -4135 : sinifogretmeni_bastimi = False
                End If
                ' The percentage is truncated; for example, 3 teachers show 33, 66 and then 100.
                Label7.Text = "% " & Int((s + 1) * 100 / toplam) : Label7.Refresh()
            Next s
        End With
        ' Template columns 51 to 67 of rows 1 to 7 lie inside AV1:BX10, so this removes the
        ' template.
        ExcelUygulamasi.Range("AV1:BX10").Clear()
        ' Zoom False lets fit-to-page apply: one page wide and unlimited pages tall, so the manual
        ' breaks decide where pages split.
        sayfa.PageSetup.Zoom = False
        sayfa.PageSetup.FitToPagesWide = 1
        sayfa.PageSetup.FitToPagesTall = False
        ExcelUygulamasi.Range(ExcelUygulamasi.Cells(1, 1), ExcelUygulamasi.Cells(1, 1)).Select() 'EN BAŞA DÖNSÜN!!!
        BeklePanel.Visible = False
        ExcelUygulamasi.Visible = True
        Catch
            ' Any Excel instance already started is closed without save prompts, and the original
            ' exception then goes back to the caller.
            BeklePanel.Visible = False
            If ExcelUygulamasi IsNot Nothing Then
                ExcelUygulamasi.DisplayAlerts = False
                ExcelUygulamasi.Quit()
            End If
            Throw
        End Try
        ' This line is reached only on success, because the Catch rethrows.
        GC.Collect()
    End Sub
End Class
