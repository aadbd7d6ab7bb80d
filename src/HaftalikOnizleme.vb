Imports System.Drawing.Printing

''' <summary>
''' Haftalık ders programı çıktılarının ortak baskı önizleme ekranı (Form18/Form19'unki gibi): Form21/22/23 (öğretmen),
''' Form25/36 (sınıf) ve Form26/27 (çarşaf liste) bundan türer ve yalnız Sayfa'yı yazar. Haftalık tablo da burada çizilir.
''' </summary>
Public Class HaftalikOnizleme

    ''' <summary>SiraTut sıradaki öğretmen/sınıf satırı, SayfaNo sayfa sayısı; her baskıda baştan başlar.</summary>
    Public SiraTut, SayfaNo As Integer
    Protected Shared ReadOnly Gunler() As String = {"Pazartesi", "Salı", "Çarşamba", "Perşembe", "Cuma"}
    Protected Normal As New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(162, Byte))
    Protected Kalin As New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(162, Byte))
    Protected Kucuk As New Font("Arial", 7, FontStyle.Regular, GraphicsUnit.Point, CType(162, Byte))

    Private Sub HaftalikOnizleme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PrintDocument1.DefaultPageSettings.Margins = New Margins(50, 50, 50, 50)
    End Sub

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        SiraTut = 0
        SayfaNo = 1
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Sayfa(e)
    End Sub

    ''' <summary>Bir sayfayı çizer, SiraTut'u ilerletir ve sonunda SonrakiSayfa'yı çağırır.</summary>
    Protected Overridable Sub Sayfa(e As PrintPageEventArgs)
    End Sub

    ''' <summary>Sırada satır kaldıysa yeni sayfa ister; yoksa önizleme bütün sayfaları alt alta gösterir.</summary>
    Protected Sub SonrakiSayfa(e As PrintPageEventArgs, kalan_var As Boolean)
        If kalan_var Then
            e.HasMorePages = True
            SayfaNo = SayfaNo + 1
        Else
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        ' Mono's PrintPreviewControl leaves its preview controller on the document: print through the standard one.
        PrintDocument1.PrintController = New ResimYazici()
        PrintDocument1.Print()
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        If PrintDialog1.ShowDialog() = DialogResult.OK Then Label11_Click(sender, e)
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then PrintPreviewControl1.InvalidatePreview()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
    End Sub

    Private Sub Label_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter, Label11.MouseEnter, Label12.MouseEnter, Label13.MouseEnter
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label_MouseLeave(sender As Object, e As EventArgs) Handles Label7.MouseLeave, Label11.MouseLeave, Label12.MouseLeave, Label13.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Bir öğretmenin/sınıfın haftası, haftalık tablodan (0: kimlik, 1: gün 1-5, 2..33: saat başına iki değer):
    ''' h(gün, saat) = "birinci ikinci", ters ise "ikinci birinci".
    ''' </summary>
    Protected Function Hafta(tablo As DataTable, id As String, Optional ters As Boolean = False) As String(,)
        Dim h(4, 15) As String
        For Each r As DataRow In tablo.Rows
            Dim gun As Integer = Val(r(1) & "")
            If Trim(r(0) & "") = id AndAlso gun >= 1 AndAlso gun <= 5 Then
                For i = 2 To 32 Step 2
                    Dim a As String = Trim(r(i) & ""), b As String = Trim(r(i + 1) & "")
                    If Len(a) > 0 Then h(gun - 1, i \ 2 - 1) = If(ters, b & " " & a, a & " " & b)
                Next
            End If
        Next
        Return h
    End Function

    ''' <summary>Gösterilecek saat sayısı: max_saat, daha ileride dolu bir saat varsa oraya kadar (en az 1).</summary>
    Protected Function SaatSayisi(max_saat As Integer, haftalar As IEnumerable(Of String(,))) As Integer
        Dim n As Integer = Math.Max(max_saat, 1)
        For Each h In haftalar
            For gun = 0 To 4
                For saat = n To 15
                    If Len(h(gun, saat)) > 0 Then n = saat + 1
                Next
            Next
        Next
        Return n
    End Function

    ''' <summary>Excel'deki sütun genişliklerini (A = 9, B..Q = 5 karakter; toplam 89) verilen genişliğe ölçekler.</summary>
    Protected Function Sutunlar(genislik As Single, ParamArray karakter() As Single) As Single()
        Return karakter.Select(Function(k) k * genislik / 89).ToArray()
    End Function

    ''' <summary>Çerçeveli bir tablo çizer: her satır verilen yükseklikte, her hücre ortalanmış ve sığmazsa alt satıra kayar.</summary>
    Protected Function TabloCiz(g As Graphics, x As Single, y As Single, genislikler() As Single, satirlar As IEnumerable(Of String()), yukseklik As Single, yazi As Font) As Single
        Dim bicim As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
        For Each satir In satirlar
            Dim xx = x
            For i = 0 To genislikler.Length - 1
                Dim kutu As New RectangleF(xx, y, genislikler(i), yukseklik)
                g.DrawRectangle(Pens.Black, kutu.X, kutu.Y, kutu.Width, kutu.Height)
                If i < satir.Length Then g.DrawString(satir(i), yazi, Brushes.Black, kutu, bicim)
                xx = xx + genislikler(i)
            Next
            y = y + yukseklik
        Next
        Return y
    End Function

    ''' <summary>Metni sol..sol+genislik aralığında ortalar.</summary>
    Protected Sub Ortala(g As Graphics, metin As String, yazi As Font, sol As Single, genislik As Single, y As Single)
        g.DrawString(metin, yazi, Brushes.Black, sol + (genislik - g.MeasureString(metin, yazi).Width) / 2, y)
    End Sub

    ''' <summary>
    ''' Haftalık tabloyu Excel ikizlerinin kurduğu gibi çizer: "Ders" ve saat numaraları, "SAAT" ve saatler (hi), sonra
    ''' Pazartesi..Cuma. Tablonun altının y'sini döner.
    ''' </summary>
    Protected Function HaftaCiz(g As Graphics, x As Single, y As Single, genislik As Single, hi As DataGridView, max_saat As Integer, h(,) As String) As Single
        Dim n = SaatSayisi(max_saat, {h})
        Dim w(n) As Single
        w(0) = Sutunlar(genislik, 9)(0)
        For i = 1 To n
            w(i) = Math.Min((genislik - w(0)) / n, 80)
        Next
        Dim ust(n), saat(n) As String
        ust(0) = "Ders" : saat(0) = "SAAT"
        For i = 1 To n
            ust(i) = i
            If i <= max_saat AndAlso i <= hi.Rows.Count Then saat(i) = hi.Rows(i - 1).Cells(0).Value & " " & hi.Rows(i - 1).Cells(1).Value
        Next
        y = TabloCiz(g, x, y, w, {ust, saat}, 26, Kucuk)
        Dim satirlar As New List(Of String())
        For gun = 0 To 4
            Dim satir(n) As String
            satir(0) = Gunler(gun)
            For i = 1 To n
                satir(i) = h(gun, i - 1)
            Next
            satirlar.Add(satir)
        Next
        Return TabloCiz(g, x, y, w, satirlar, 30, Kucuk)
    End Function

    ''' <summary>
    ''' Çarşaf liste: başlıkta beş gün ve saatleri, altında her öğretmen/sınıf için bir satır. Sayfaya sığmayan satırlar
    ''' sonraki sayfaya geçer ve başlık her sayfada yinelenir.
    ''' </summary>
    Protected Sub CarsafCiz(e As PrintPageEventArgs, adlar As List(Of String), haftalar As List(Of String(,)))
        Dim g = e.Graphics, m = e.MarginBounds
        Dim n = SaatSayisi(0, haftalar)
        Dim w(5 * n) As Single, gunw(5) As Single
        w(0) = 110 : gunw(0) = 110
        For i = 1 To 5 * n
            w(i) = (m.Width - w(0)) / (5 * n)
        Next
        Dim ust(5 * n) As String
        For gun = 0 To 4
            gunw(gun + 1) = w(1) * n
            For saat = 1 To n
                ust(gun * n + saat) = saat
            Next
        Next
        Ortala(g, Me.Text, Kalin, m.Left, m.Width, m.Top)
        Dim y As Single = m.Top + 25
        y = TabloCiz(g, m.Left, y, gunw, {({""}).Concat(Gunler).ToArray()}, 18, Kalin)
        y = TabloCiz(g, m.Left, y, w, {ust}, 16, Kucuk)
        Do While SiraTut < adlar.Count AndAlso y + 28 <= m.Bottom
            Dim satir(5 * n) As String
            satir(0) = adlar(SiraTut)
            For gun = 0 To 4
                For saat = 0 To n - 1
                    satir(gun * n + saat + 1) = haftalar(SiraTut)(gun, saat)
                Next
            Next
            y = TabloCiz(g, m.Left, y, w, {satir}, 28, Kucuk)
            SiraTut = SiraTut + 1
        Loop
        SonrakiSayfa(e, SiraTut < adlar.Count)
    End Sub

End Class
