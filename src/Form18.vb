' Builds a printable report that gives one page to each teacher, listing the lessons that teacher
' gives, the classes for each lesson and the total hours, and shows it in a preview with zoom,
' anti-aliasing, page setup and print actions. Load fills the teacher, lesson and class tables and
' sorts the teacher grid, and that row order sets the page order. BeginPrint resets the shared
' counters SiraTut and SayfaNo. Each PrintPage call then draws the teacher at SiraTut, refills the
' schedule table for that teacher, and resolves lesson and class names by scanning the lesson and
' class grids. Every lookup reads grid cells by position, so the column order in those grids
' matters.
Imports System.Drawing.Printing

Partial Public Class Form18
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SiraTut is the index of the next teacher grid row to print, and SayfaNo counts the pages of
    ''' the current job; both persist across PrintPage calls.
    ''' </summary>
    Public SiraTut, SayfaNo, Toplam As Integer
    ''' <summary>
    ''' Output of ders_ad_hds_bul: the name and hours of the most recently looked-up lesson, read by
    ''' PrintPage right after each call.
    ''' </summary>
    Dim bulunan_ders_adi, bulunan_ders_hds As String

    Friend WithEvents TABLO_SODTableAdapter As Global.Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter
    Friend WithEvents TABLO_SODDataGridView As System.Windows.Forms.DataGridView

    Private Sub Form18_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
        ' Printing walks the grid rows by index, so sorting on column 1 (drawn as the name) sets
        ' the order of the pages.
        Me.TABLO_OGRETMENDataGridView.Sort(Me.TABLO_OGRETMENDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        BeklePanel.Visible = False
    End Sub

    ' Her baskı (önizleme, yazdırma, sayfa ayarı sonrası) ilk öğretmenden başlar.
    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        SiraTut = 0
        SayfaNo = 1
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        ' Mono's PrintPreviewControl leaves its preview controller on the document: print through a printer's one.
        PrintDocument1.PrintController = New ResimYazici()
        PrintDocument1.Print()
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        ' Prints only when the dialog returns OK, and goes through Label11's handler so the same
        ' print controller is set first.
        If PrintDialog1.ShowDialog() = DialogResult.OK Then Label11_Click(sender, e)
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        ' Invalidating the preview regenerates every page, so the new margins and paper settings
        ' take effect.
        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then PrintPreviewControl1.InvalidatePreview()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The slider value is a percentage; for example, 150 gives a zoom of 1.5.
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
    End Sub

    Private Sub Label_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label7.MouseEnter, Label11.MouseEnter, Label12.MouseEnter, Label13.MouseEnter
        ' The sender is late-bound, so one handler serves every listed label; MouseLeave restores
        ' the background colour.
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Label7.MouseLeave, Label11.MouseLeave, Label12.MouseLeave, Label13.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Protected Sub PrintDocument1_PrintPage(ByVal sender As _
    Object, ByVal e As PrintPageEventArgs) Handles _
    PrintDocument1.PrintPage
        Dim SagUst, SagUstBaslik, Normal, NormalBaslik As System.Drawing.Font
        Dim sayac, sayac_gun, sayac_saat As Integer
        Dim myBrush As New SolidBrush(Color.Black)
        Dim IlaveAciklama, mesaj2 As String
        Dim ortalaX, solY As Single
        Dim SinifKolonu, NumaraKolonu, BombosKolonu, dersKolonu, dersAdKolonu, dersHdsKolonu As Integer
        Dim UnvanKodu, UnvanAdi As String
        Dim Yms, Ymy, XKolon, AltBosluk As Single

        ' Yms is the running vertical cursor. The heading starts 20 units above the top margin,
        ' and the footer sits 75 units below the bottom margin.
        With e.MarginBounds
            YmY = .Bottom
            XKolon = .Left
            Yms = .Top - 20
            AltBosluk = .Bottom + 75
        End With
        With e.PageBounds
            ortalax = CSng(Math.Round(.Width / 2, 0))
        End With

        SagUst = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        SagUstBaslik = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Normal = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        NormalBaslik = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))


        Dim rect3 As New Rectangle(10, 10, 100, 20)
        ' Footer text, drawn at the left margin below the bottom margin on every page.
        e.Graphics.DrawString("www.evrivex.com", Normal, myBrush, e.MarginBounds.Left, AltBosluk)


        ' Of these offsets, only SinifKolonu and NumaraKolonu position text. Classes are drawn at
        ' Left+285 and hours at Left+435.
        SinifKolonu = 285
        NumaraKolonu = 150
        BombosKolonu = 80
        dersKolonu = 80
        dersAdKolonu = 75
        dersHdsKolonu = 80

        With TABLO_OGRETMENDataGridView

            ' Cell 4 holds a title code. Codes "0" to "4" map to a title name, and any other value
            ' leaves the title blank.
            UnvanKodu = Trim(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(4).Value)

            UnvanAdi = ""
            If UnvanKodu = "0" Then
                UnvanAdi = "Sınıf"
            End If
            If UnvanKodu = "1" Then
                UnvanAdi = "Branş"
            End If
            If UnvanKodu = "2" Then
                UnvanAdi = "Müdür Yrd."
            End If
            If UnvanKodu = "3" Then
                UnvanAdi = "Müdür Baş Yrd."
            End If
            If UnvanKodu = "4" Then
                UnvanAdi = "Müdür"
            End If

            ' Centres the heading: half the page width minus half the measured text width.
            solY = Convert.ToSingle(e.PageBounds.Width / 2 - e.Graphics.MeasureString("ÖĞRETMENLERİN VERDİĞİ DERSLER", NormalBaslik).Width / 2)

            e.Graphics.DrawString("ÖĞRETMENLERİN VERDİĞİ DERSLER", NormalBaslik, myBrush, solY, Yms)

            Yms = Yms + 45

            e.Graphics.DrawString("Adı Soyadı", Normal, myBrush, XKolon, Yms)
            e.Graphics.DrawString("Branşı", Normal, myBrush, XKolon + 220, Yms)
            e.Graphics.DrawString("Ünvanı", Normal, myBrush, XKolon + 420, Yms)
            e.Graphics.DrawString("Kodu", Normal, myBrush, XKolon + 500, Yms)


            Yms = Yms + 20
            e.Graphics.DrawString(Trim(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(1).Value), Normal, myBrush, XKolon, Yms)
            e.Graphics.DrawString(Trim(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(3).Value), Normal, myBrush, XKolon + 220, Yms)
            e.Graphics.DrawString(UnvanAdi, Normal, myBrush, XKolon + 420, Yms)
            e.Graphics.DrawString(Trim(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(2).Value), Normal, myBrush, XKolon + 500, Yms)


            Yms = Yms + 25
            e.Graphics.DrawString("Ders", Normal, myBrush, XKolon, Yms)
            e.Graphics.DrawString("Sınıf", Normal, myBrush, XKolon + SinifKolonu, Yms)
            e.Graphics.DrawString("Saat", Normal, myBrush, XKolon + SinifKolonu + NumaraKolonu, Yms)


            ' The teacher key from cell 0 is passed as all ten query parameters. The query refills
            ' TABLO_SOD, and the loop below reads those rows through TABLO_SODDataGridView.
            mesaj2 = Trim(.Rows(SiraTut).Cells(0).Value)
            sayac_saat = 0


            TABLO_SODTableAdapter.ogretmene_gore_bul(PeryodDataSet.TABLO_SOD, CInt(mesaj2), CInt(mesaj2), CInt(mesaj2), CInt(mesaj2), CInt(mesaj2), CInt(mesaj2), CInt(mesaj2), CInt(mesaj2), CInt(mesaj2), CInt(mesaj2))

            If (TABLO_SODDataGridView.Rows.Count > 0) Then

                For sayac = 0 To TABLO_SODDataGridView.Rows.Count - 1

                    ' Called for its side effect of setting bulunan_ders_adi and bulunan_ders_hds;
                    ' its return value is ignored.
                    ders_ad_hds_bul(TABLO_SODDataGridView.Rows(sayac).Cells(9).Value)

                    ' siniflar
                    Dim G_Ortak As Integer = TABLO_SODDataGridView.Rows(sayac).Cells(16).Value

                    ' When cell 16 is 1, only the class in cell 11 is shown. Otherwise the cells
                    ' 11–15 and 22–26 are collected, skipping "-1" and joining with ", ". For
                    ' example, if cells 11 and 23 hold ids and all the others hold "-1", the text
                    ' is the two class names separated by a comma.
                    If G_Ortak = 1 Then
                        IlaveAciklama = sinif_adi_bul(TABLO_SODDataGridView.Rows(sayac).Cells(11).Value)
                    Else
                        IlaveAciklama = ""

                        For sayac_gun = 11 To 15

                            If TABLO_SODDataGridView.Rows(sayac).Cells(sayac_gun).Value <> "-1" Then
                                If IlaveAciklama = "" Then
                                    IlaveAciklama = sinif_adi_bul(TABLO_SODDataGridView.Rows(sayac).Cells(sayac_gun).Value)
                                Else
                                    IlaveAciklama = IlaveAciklama & (", " & sinif_adi_bul(TABLO_SODDataGridView.Rows(sayac).Cells(sayac_gun).Value))
                                End If
                            End If
                        Next

                        For sayac_gun = 22 To 26
                            If TABLO_SODDataGridView.Rows(sayac).Cells(sayac_gun).Value <> "-1" Then
                                If IlaveAciklama = "" Then
                                    IlaveAciklama = sinif_adi_bul(TABLO_SODDataGridView.Rows(sayac).Cells(sayac_gun).Value)
                                Else
                                    IlaveAciklama = IlaveAciklama & (", " & sinif_adi_bul(TABLO_SODDataGridView.Rows(sayac).Cells(sayac_gun).Value))
                                End If
                            End If
                        Next
                    End If

                    Yms = Yms + 20
                    e.Graphics.DrawString(StrConv(bulunan_ders_adi, VbStrConv.ProperCase), Normal, myBrush, XKolon, Yms)
                    e.Graphics.DrawString(IlaveAciklama, Normal, myBrush, XKolon + SinifKolonu, Yms)
                    e.Graphics.DrawString(bulunan_ders_hds, Normal, myBrush, XKolon + SinifKolonu + NumaraKolonu, Yms)
                    ' The hours string is added through implicit conversion; for example, lessons
                    ' of 4 and 2 hours give a total of 6.
                    sayac_saat = sayac_saat + bulunan_ders_hds
                Next
            End If
            Yms = Yms + 25
            e.Graphics.DrawString("Toplam Ders Saati", Normal, myBrush, XKolon, Yms)

            ' A zero total draws an empty string, so a teacher with no lessons shows no number.
            If sayac_saat > 0 Then
                e.Graphics.DrawString(sayac_saat, Normal, myBrush, XKolon + SinifKolonu + NumaraKolonu, Yms)
            Else
                e.Graphics.DrawString("", Normal, myBrush, XKolon + SinifKolonu + NumaraKolonu, Yms)
            End If
            ' Each page holds exactly one teacher; advancing here makes the next PrintPage call
            ' draw the next grid row.
            SiraTut = SiraTut + 1
            Yms = Yms + 20

            ' For example, with 3 teachers, pages are drawn for SiraTut 0, 1 and 2. After the
            ' third page SiraTut becomes 3, which exceeds the last index 2, so the job ends with
            ' SayfaNo at 3. Setting the preview Rows to 3 then stacks all three pages vertically.
            If SiraTut <= .Rows.Count - 1 Then
                e.HasMorePages = True
                ' Set origin to top margin
                With e.MarginBounds
                    Yms = .Top
                End With
                SayfaNo = SayfaNo + 1

            Else
                ' This indicates that no more pages need
                ' to be printed because we are done with the print job.
                PrintPreviewControl1.Rows = SayfaNo
                ' Setting this value To false Is Not necessary In this case. It Is
                ' only necessary to set it to true If you are printing
                ' more than one page.
                e.HasMorePages = False
            End If
        End With

        ' The fonts and the brush are created anew on every page and released here once the page
        ' is drawn.
        SagUst.Dispose()
        SagUstBaslik.Dispose()
        Normal.Dispose()
        NormalBaslik.Dispose()
        myBrush.Dispose()

    End Sub


    ''' <summary>
    ''' A linear scan of the class grid that returns column 1 of the first row whose column 0 equals
    ''' the id. It returns "" when the grid is empty or no row matches.
    ''' </summary>
    Public Function sinif_adi_bul(ByVal sinifid As String)
        Dim geridonecekadi As String = ""
        If TABLO_SINIFDataGridView.Rows.Count > 0 Then
            For IC As Integer = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
                If TABLO_SINIFDataGridView.Rows(IC).Cells(0).Value = sinifid Then
                    geridonecekadi = TABLO_SINIFDataGridView.Rows(IC).Cells(1).Value
                    Exit For
                End If
            Next
        End If

        Return geridonecekadi
    End Function

    ''' <summary>
    ''' Both fields are cleared first, so a lesson id that is not found yields blanks instead of the
    ''' previous lesson's values. The name comes from cell 1 and the hours from cell 3 of the first
    ''' matching row.
    ''' </summary>
    Public Function ders_ad_hds_bul(ByVal dersid As String)
        bulunan_ders_adi = ""
        bulunan_ders_hds = ""
        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            For IC As Integer = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                If TABLO_DERSDataGridView.Rows(IC).Cells(0).Value = dersid Then
                    bulunan_ders_adi = TABLO_DERSDataGridView.Rows(IC).Cells(1).Value
                    bulunan_ders_hds = TABLO_DERSDataGridView.Rows(IC).Cells(3).Value
                    Exit For
                End If
            Next
        End If

        ' The result is always 1; the caller gets its real output from the two fields.
        Return 1
    End Function

End Class
