' Prints one class per page, taking the class from row SiraTut of DataGridView2. Each page has a
' centred title, the class name, and a table with one line per course showing the course name, its
' hours and its teacher names, followed by the total hours. Course rows come from refilling
' PeryodDataSet.TABLO_SOD and reading TABLO_SODDataGridView. SiraTut and SayfaNo persist between
' PrintPage calls, so the page sequence depends on them being at their starting values before
' printing begins.
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call draws one page, then advances SiraTut and sets HasMorePages to request another
    ''' call for the next class.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        'Writing the document

        Dim replyFont As New Font("Arial", 16, FontStyle.Bold, Drawing.GraphicsUnit.Point, 0)
        Dim categoryFont As New Font("Arial", 12, FontStyle.Underline, Drawing.GraphicsUnit.Point, 0)
        Dim answerFont As New Font("Arial", 10, FontStyle.Regular, Drawing.GraphicsUnit.Point, 0)
        Dim answerFont1 As New Font("Arial", 10, FontStyle.Bold, Drawing.GraphicsUnit.Point, 0)

        Dim AnswerBrush As New SolidBrush(Color.Black)

        Dim rectF1 As New Rectangle(10, 10, 100, 20)
        Dim saat_toplam As Integer
        Dim ogretmen As String
        Dim begind1 As Single
        Dim yuzde As Single
        Dim bas_spc As Single
        Dim ust_spc As Single, alt_spc As Single, altbilgi_spc As Single
        Dim sira1 As Integer, sira2 As Integer
        Dim mySize As SizeF
        Dim sinifadi As String
        ' yazı satırı başı ve sonu için ayarladığım değer
        alt_spc = e.MarginBounds.Bottom
        begind1 = e.MarginBounds.Left
        ust_spc = e.MarginBounds.Top - 20
        altbilgi_spc = e.MarginBounds.Bottom + 75
        yuzde = Math.Round(e.PageBounds.Width / 2, 0)
        e.Graphics.DrawString("www.ornekyazilim.example", answerFont, AnswerBrush, e.MarginBounds.Left, altbilgi_spc)
        'Draw page header
        sira1 = 320
        sira2 = 100
        sinifadi = Trim(DataGridView2.Rows(SiraTut).Cells(0).Value)
        Dim sayfaOrtasi As Double = e.PageBounds.Width / 2
        ' The title is centred by measuring its width. For a page 850 wide and text 200 wide, x =
        ' 425 - 100 = 325.
        mySize = e.Graphics.MeasureString("SINIFLARIN ALDIĞI DERSLER", answerFont1)

        ' Center the string on the page
        bas_spc = Convert.ToSingle(sayfaOrtasi - (mySize.Width / 2))
        e.Graphics.DrawString("SINIFLARIN ALDIĞI DERSLER", answerFont1, AnswerBrush, bas_spc, ust_spc)
        ust_spc = ust_spc + 45

        e.Graphics.DrawString("SINIF ADI : " + Trim(DataGridView2.Rows(SiraTut).Cells(1).Value), answerFont1, AnswerBrush, begind1, ust_spc)
        ust_spc = ust_spc + 20
        e.Graphics.DrawString("Dersler", answerFont, AnswerBrush, begind1, ust_spc)
        e.Graphics.DrawString("Saat", answerFont, AnswerBrush, begind1 + sira1, ust_spc)
        e.Graphics.DrawString("Öğretmen", answerFont, AnswerBrush, begind1 + sira1 + sira2, ust_spc)
        ust_spc = ust_spc + 20
        saat_toplam = 0
        Dim cl As Integer
        Dim gun As Integer
        sinifadi = Trim(DataGridView2.Rows(SiraTut).Cells(0).Value)
        ' The same class code is passed for all ten query parameters. The loop below reads
        ' TABLO_SODDataGridView, so it relies on that grid showing the refilled table.
        Me.TABLO_SODTableAdapter.sinifa_gore_bul(PeryodDataSet.TABLO_SOD, sinifadi, sinifadi, sinifadi, sinifadi, sinifadi, sinifadi, sinifadi, sinifadi, sinifadi, sinifadi)


        If TABLO_SODDataGridView.Rows.Count > 0 Then
            For i = 0 To TABLO_SODDataGridView.Rows.Count - 1
                ' The loop then reads bulunan_ders_adi and bulunan_ders_hds for this row's course.
                ders_ad_hds_bul(TABLO_SODDataGridView.Rows(i).Cells(9).Value)
                cl = TABLO_SODDataGridView.Rows(i).Cells(1).Value
                ' When cell 1 equals 1, the only teacher comes from cell 4. Otherwise cells 4–8
                ' and 17–21 are scanned, "-1" entries are skipped, and names are joined with ", ".
                ' For example, if only cells 5 and 18 are set, the result is "name5, name18".
                If cl = 1 Then
                    ogretmen = ogretmenadi(TABLO_SODDataGridView.Rows(i).Cells(4).Value)
                Else
                    ogretmen = ""
                    For gun = 4 To 8
                        If TABLO_SODDataGridView.Rows(i).Cells(gun).Value <> "-1" Then
                            If ogretmen = "" Then
                                ogretmen = ogretmenadi(TABLO_SODDataGridView.Rows(i).Cells(gun).Value)
                            Else
                                ogretmen = ogretmen & (", " & ogretmenadi(TABLO_SODDataGridView.Rows(i).Cells(gun).Value))
                            End If
                        End If

                    Next gun

                    For gun = 17 To 21
                        If TABLO_SODDataGridView.Rows(i).Cells(gun).Value <> "-1" Then
                            If ogretmen = "" Then
                                ogretmen = ogretmenadi(TABLO_SODDataGridView.Rows(i).Cells(gun).Value)
                            Else
                                ogretmen = ogretmen & (", " & ogretmenadi(TABLO_SODDataGridView.Rows(i).Cells(gun).Value))
                            End If
                        End If

                    Next gun

                End If

                ' The y position advances before each line is drawn, so the first course line sits
                ' 40 units below the column headings.
                ust_spc = ust_spc + 20
                e.Graphics.DrawString(StrConv(bulunan_ders_adi, vbProperCase), answerFont, AnswerBrush, begind1, ust_spc)
                e.Graphics.DrawString(bulunan_ders_hds, answerFont, AnswerBrush, begind1 + sira1, ust_spc)
                e.Graphics.DrawString(ogretmen, answerFont, AnswerBrush, begind1 + sira1 + sira2, ust_spc)
                ' The hour total is the sum of each row's hours value.
                saat_toplam = saat_toplam + bulunan_ders_hds
            Next
        End If

        ust_spc = ust_spc + 25
        e.Graphics.DrawString("Toplam Ders Saati : " & saat_toplam, answerFont1, AnswerBrush, begind1, ust_spc)
        ' Moving to the next row makes the next PrintPage call print the following class.
        SiraTut = SiraTut + 1

        ust_spc = ust_spc + 20

        ' Pages continue while rows remain. On the last page, the preview's row count is set to
        ' the page count so every page is shown.
        If SiraTut <= DataGridView2.Rows.Count - 1 Then
            e.HasMorePages = True
            ust_spc = e.MarginBounds.Top
            SayfaNo = SayfaNo + 1
        Else
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If

        ' The fonts and brush are created anew on every page, so they are released at the end of
        ' each call.
        replyFont.Dispose()
        categoryFont.Dispose()
        answerFont.Dispose()
        answerFont1.Dispose()
        AnswerBrush.Dispose()

    End Sub

End Class
