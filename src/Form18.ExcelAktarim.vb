' Exports each teacher listed in TABLO_OGRETMENDataGridView to a single Excel sheet as a separate
' printable block, using late-bound Excel automation started with CreateObject. Each block has a
' title, the teacher's name, branch, title and code, one line per lesson with its classes and
' weekly hours, and a total. For each teacher, lessons are loaded through TABLO_SODTableAdapter
' and then read back from TABLO_SODDataGridView. A single running row counter, sayfa_numarasi,
' carries across all teachers so the blocks follow one another, with a page break after each.
Imports System.Data.OleDb

Partial Public Class Form18
    Inherits System.Windows.Forms.Form


    'Bu kısımda öğretmenden okul müdürüne kadar olan statülerin verdiği dersler, sınıfları ve ders saatleri
    'her öğretmen için ayrı bir sayfa olarak Excel'e aktarılır.
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' An empty teacher grid returns before Excel is started.
        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim satir2 As Integer
        Dim arananogr As String
        Dim unvaniogr As String
        Dim sayfa_numarasi As Integer = 1
        Dim satir As Integer
        Dim toplam_saat As Integer
        ' Refresh makes the wait panel paint before the long, blocking export begins.
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        Dim obje_uygulama As Object = CreateObject("Excel.Application")
        Try
        Dim obje_kitap As Object = obje_uygulama.Workbooks.Add()
        Dim obje_kayit As Object = obje_kitap.Worksheets(1)
        ' Column widths are set once, so they apply to every teacher's block.
        obje_uygulama.Columns("A").columnwidth = 29
        obje_uygulama.Columns("B").columnwidth = 19
        obje_uygulama.Columns("C").columnwidth = 6
        obje_uygulama.Columns("D").columnwidth = 6
        obje_uygulama.Columns("E").columnwidth = 6
        obje_uygulama.Columns("F").columnwidth = 6
        obje_uygulama.Columns("G").columnwidth = 6
        obje_uygulama.Columns("H").columnwidth = 6
        obje_uygulama.Columns("I").columnwidth = 9
        For satir2 = 0 To TABLO_OGRETMENDataGridView.Rows.Count() - 1
            arananogr = Trim(TABLO_OGRETMENDataGridView.Rows(satir2).Cells(0).Value)
            unvaniogr = Trim(TABLO_OGRETMENDataGridView.Rows(satir2).Cells(4).Value)
            Dim unvanadi As String = ""
            toplam_saat = 0
            DataGridView1.Rows.Clear()
            ' Codes "0" to "4" map to a title label, and any other code leaves the title cell
            ' blank.
            If unvaniogr = "0" Then unvanadi = "Sınıf"
            If unvaniogr = "1" Then unvanadi = "Branş"
            If unvaniogr = "2" Then unvanadi = "Müdür Yrd."
            If unvaniogr = "3" Then unvanadi = "Müdür Baş Yrd."
            If unvaniogr = "4" Then unvanadi = "Müdür"
            ' Merges columns A to G of the block's first row so the heading spans the block.
            obje_uygulama.Range(obje_uygulama.Cells(sayfa_numarasi, 1), obje_uygulama.Cells(sayfa_numarasi, 7)).Select()
            obje_uygulama.Selection.Merge()
            obje_uygulama.Selection.horizontalAlignment = 3
            obje_uygulama.Cells(sayfa_numarasi, 1).Value = "ÖĞRETMENLERİN VERDİĞİ DERSLER"

            ' Worked layout for the first teacher: title on row 1, field headings on row 3,
            ' teacher data on row 4, lesson headings on row 6, then row 7 stays blank because each
            ' lesson row is advanced before it is written.
            sayfa_numarasi = sayfa_numarasi + 2
            obje_uygulama.Cells(sayfa_numarasi, 1).Value = "ADI SOYADI"
            obje_uygulama.Cells(sayfa_numarasi, 3).Value = "BRANŞI"
            obje_uygulama.Cells(sayfa_numarasi, 5).Value = "ÜNVANI"
            obje_uygulama.Cells(sayfa_numarasi, 7).Value = "KODU"

            sayfa_numarasi = sayfa_numarasi + 1
            obje_uygulama.Cells(sayfa_numarasi, 1).Value = Trim(TABLO_OGRETMENDataGridView.Rows(satir2).Cells(1).Value)
            obje_uygulama.Cells(sayfa_numarasi, 3).Value = Trim(TABLO_OGRETMENDataGridView.Rows(satir2).Cells(3).Value)
            obje_uygulama.Cells(sayfa_numarasi, 5).Value = unvanadi
            obje_uygulama.Cells(sayfa_numarasi, 7).Value = Trim(TABLO_OGRETMENDataGridView.Rows(satir2).Cells(2).Value)

            sayfa_numarasi = sayfa_numarasi + 2

            obje_uygulama.Cells(sayfa_numarasi, 1).Value = "DERS"
            obje_uygulama.Cells(sayfa_numarasi, 2).Value = "SINIF"
            obje_uygulama.Cells(sayfa_numarasi, 3).Value = "SAAT"

            sayfa_numarasi = sayfa_numarasi + 1


            arananogr = Trim(TABLO_OGRETMENDataGridView.Rows(satir2).Cells(0).Value)
            ' The same teacher code is passed for all ten query parameters.
            Me.TABLO_SODTableAdapter.ogretmene_gore_bul(Me.PeryodDataSet.TABLO_SOD, arananogr, arananogr, arananogr, arananogr, arananogr, arananogr, arananogr, arananogr, arananogr, arananogr)

            If TABLO_SODDataGridView.Rows.Count > 0 Then
                For satir = 0 To TABLO_SODDataGridView.Rows.Count() - 1
                    Dim sinifadi As String
                    Dim sutun_sayisi_2 As Integer
                    ' The lesson name and hours used below are read from bulunan_ders_adi and
                    ' bulunan_ders_hds right after this call on column 9.
                    ders_ad_hds_bul(TABLO_SODDataGridView.Rows(satir).Cells(9).Value)
                    Dim sinif_turu As Integer = TABLO_SODDataGridView.Rows(satir).Cells(16).Value
                    ' Type 1 uses only the class in column 11. Otherwise, columns 11–15 and 22–26
                    ' are scanned, "-1" entries are skipped, and the names are joined with ", ".
                    ' For example, values "5" and "7" with all others "-1" give two names
                    ' separated by a comma.
                    If sinif_turu = 1 Then
                        sinifadi = sinif_adi_bul(TABLO_SODDataGridView.Rows(satir).Cells(11).Value)
                    Else
                        sinifadi = ""
                        For sutun_sayisi_2 = 11 To 15
                            If TABLO_SODDataGridView.Rows(satir).Cells(sutun_sayisi_2).Value <> "-1" Then If sinifadi = "" Then sinifadi = sinif_adi_bul(TABLO_SODDataGridView.Rows(satir).Cells(sutun_sayisi_2).Value) Else sinifadi = sinifadi & ", " & sinif_adi_bul(TABLO_SODDataGridView.Rows(satir).Cells(sutun_sayisi_2).Value)
                        Next
                        For sutun_sayisi_2 = 22 To 26
                            If TABLO_SODDataGridView.Rows(satir).Cells(sutun_sayisi_2).Value <> "-1" Then If sinifadi = "" Then sinifadi = sinif_adi_bul(TABLO_SODDataGridView.Rows(satir).Cells(sutun_sayisi_2).Value) Else sinifadi = sinifadi & ", " & sinif_adi_bul(TABLO_SODDataGridView.Rows(satir).Cells(sutun_sayisi_2).Value)
                        Next
                    End If
                    sayfa_numarasi = sayfa_numarasi + 1
                    obje_uygulama.Cells(sayfa_numarasi, 1).Value = StrConv(bulunan_ders_adi, vbProperCase)
                    obje_uygulama.Cells(sayfa_numarasi, 2).Value = sinifadi
                    obje_uygulama.Cells(sayfa_numarasi, 3).Value = bulunan_ders_hds
                    toplam_saat = toplam_saat + bulunan_ders_hds
                Next
            End If

            sayfa_numarasi = sayfa_numarasi + 1

            ' A zero total leaves the label with no number.
            If toplam_saat > 0 Then
                obje_uygulama.Cells(sayfa_numarasi, 1).Value = "Toplam Ders Saati : " & toplam_saat
            Else
                obje_uygulama.Cells(sayfa_numarasi, 1).Value = "Toplam Ders Saati : "
            End If

            sayfa_numarasi = sayfa_numarasi + 1
            ' Continuing the example, two lessons sit on rows 8 and 9 and the total on row 10. The
            ' break is set at row 11, which is also where the next teacher's title is written.
            obje_kayit.Rows(sayfa_numarasi).PageBreak = -4135

        Next
        BeklePanel.Visible = False
        ' Excel is shown only after every teacher has been written.
        obje_uygulama.Visible = True
        obje_uygulama.Range("A1:A1").Select()
        Catch
            BeklePanel.Visible = False
            ' Alerts are turned off so Quit does not stop on a save prompt for the unsaved
            ' workbook, and the error is then rethrown.
            obje_uygulama.DisplayAlerts = False
            obje_uygulama.Quit()
            Throw
        End Try
        ' Reached only on success, because the Catch rethrows.
        GC.Collect()
    End Sub

End Class
