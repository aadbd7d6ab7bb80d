' Loads the teacher, class and lesson tables into the typed dataset and uses their bound grids as
' in-memory lookup tables. It copies every teacher into DataGridView3, the pick list, and
' DataGridView5, which ogretmen_adi_bul searches. Picking a teacher runs ogretmen_sec, which makes
' two queries on the TABLO_SOD table. It fills DataGridView1 with the first result set, and fills
' DataGridView2 and DataGridView4 with the rows of the second set whose filled teacher slots
' number fewer than cell 1. Class, teacher and lesson cells are turned into names through the
' three lookup functions, and the lesson hours are summed into hds_top and hds_top2.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Code of the teacher whose row is current in DataGridView3; set by ogretmen_sec and passed to
    ''' both TABLO_SOD queries. It is compared as a string against the teacher cells so the selected
    ''' teacher can be left out of the co-teacher text.
    ''' </summary>
    Public seciliogretmenkodu As String
    ''' <summary>
    ''' Stays False while Form13_Load fills and sorts DataGridView3, so SelectionChanged events
    ''' raised by that work do not run ogretmen_sec early.
    ''' </summary>
    Private islemyap As Boolean
    ''' <summary>
    ''' Sum of lesson hours for the rows put into DataGridView1; reset to 0 on every teacher
    ''' selection and shown in Label5.
    ''' </summary>
    Private hds_top As Integer
    ''' <summary>
    ''' Sum of lesson hours for the rows put into DataGridView2; reset with hds_top and shown in
    ''' Label4.
    ''' </summary>
    Private hds_top2 As Integer
    ''' <summary>
    ''' Output of ders_ad_hds_bul: the lesson name found for the last looked-up code, or "" when no
    ''' lesson matched.
    ''' </summary>
    Private bulunan_ders_adi As String
    ''' <summary>
    ''' Hours text from cell 3 of the matching lesson row, also "" when nothing matched; callers
    ''' read both fields right after calling ders_ad_hds_bul.
    ''' </summary>
    Private bulunan_ders_hds As String

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents PeryodDataSet As Kasif.peryodDataSet
    Friend WithEvents TABLO_OGRETMENTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter
    ''' <summary>
    ''' Bound to the filled teacher table; Form13_Load reads cells 0, 1 and 3 of each row from it.
    ''' </summary>
    Friend WithEvents TABLO_OGRETMENDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents TABLO_SODTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter
    ''' <summary>
    ''' Shows whichever TABLO_SOD result set was filled last, and ogretmen_sec reads its cells by
    ''' position. Cell 0 is the record code, cell 1 a count, 4-8 and 17-21 teacher codes, 9 the
    ''' lesson code, 11-15 and 22-26 class codes, and 16 a flag; "-1" marks an empty slot.
    ''' </summary>
    Friend WithEvents TABLO_SODDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_SINIFTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter
    ''' <summary>
    ''' Lookup source for sinif_adi_bul: cell 0 holds the class code and cell 1 the name.
    ''' </summary>
    Friend WithEvents TABLO_SINIFDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_DERSTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
    ''' <summary>
    ''' Lookup source for ders_ad_hds_bul: cell 0 holds the lesson code, cell 1 the name and cell 3
    ''' the hours.
    ''' </summary>
    Friend WithEvents TABLO_DERSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared first so any SelectionChanged raised while DataGridView3 is filled below is
        ' ignored.
        islemyap = False
        ' TABLO_SOD is not filled here; it is queried per teacher inside ogretmen_sec.
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.AllowDrop = True
        DataGridView1.AllowDrop = True
        DataGridView2.AllowDrop = True
        ' These grids hold added rows, not bound ones, so they are emptied before refilling.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        ' The result grids carry 15 columns in the Rows.Add order used by ogretmen_sec. Hiding 0-5
        ' and then 10-14 leaves only columns 6 to 9 visible: classes, lesson name, hours and
        ' co-teachers.
        For I As Integer = 0 To 5
            DataGridView1.Columns(I).Visible = False
            DataGridView2.Columns(I).Visible = False
        Next
        For I As Integer = 10 To 14
            DataGridView1.Columns(I).Visible = False
            DataGridView2.Columns(I).Visible = False
        Next
        ' Column 0 holds the teacher code that ogretmen_sec reads; it is kept but not shown.
        DataGridView3.Columns(0).Visible = False
        seciliogretmenkodu = ""

        TextBox1.Text = ""
        TextBox2.Text = ""
        ' Every teacher goes into both grids with the same three values: code, name and cell 3.
        ' DataGridView3 is the list the user picks from, and DataGridView5 is searched by
        ' ogretmen_adi_bul.
        If TABLO_OGRETMENDataGridView.Rows.Count > 0 Then
            For I As Integer = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                DataGridView3.Rows.Add(TABLO_OGRETMENDataGridView.Rows(I).Cells(0).Value, TABLO_OGRETMENDataGridView.Rows(I).Cells(1).Value, TABLO_OGRETMENDataGridView.Rows(I).Cells(3).Value)
                DataGridView5.Rows.Add(TABLO_OGRETMENDataGridView.Rows(I).Cells(0).Value, TABLO_OGRETMENDataGridView.Rows(I).Cells(1).Value, TABLO_OGRETMENDataGridView.Rows(I).Cells(3).Value)
            Next
            ' Both copies are sorted by name, column 1, so the first row selected below is the
            ' first teacher alphabetically.
            DataGridView3.Sort(DataGridView3.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView5.Sort(DataGridView5.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView3.ClearSelection()
            Label8.Text = "Öğretmen Sayısı: " & DataGridView3.Rows.Count
        Else
            Label8.Text = "Öğretmen Sayısı: 0"
        End If
        Me.Label7.Text = "SEÇİLEN ÖĞRETMEN: "
        Me.Label9.Text = "Ders Sayısı: 0"
        Me.Label10.Text = "Ders Sayısı: 0"
        Me.Label5.Text = "TANIMLANAN HDS = 0"
        Me.Label4.Text = "TOPLAM HDS = 0"
        ' Selection handling is switched on only after the list is complete and sorted.
        islemyap = True
        ' The first teacher is selected, and ogretmen_sec is called directly instead of waiting
        ' for the SelectionChanged event. With no teachers, the labels keep the zero texts set
        ' above.
        If DataGridView3.Rows.Count > 0 Then
            DataGridView3.Rows(0).Selected = True
            ogretmen_sec()
        End If
        ' The panel is hidden only after the whole load, including the first teacher's queries,
        ' has finished.
        BeklePanel.Visible = False
    End Sub

    Private Sub DataGridView3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged
        ' The islemyap check blocks calls during loading, and the CurrentRow check skips the
        ' moments when the grid has no current row, because ogretmen_sec reads CurrentRow without
        ' testing it.
        If islemyap AndAlso DataGridView3.CurrentRow IsNot Nothing Then
            ogretmen_sec()
        End If
    End Sub

    ''' <summary>
    ''' Fills both result grids and the four labels for the current teacher. It always returns 1;
    ''' callers ignore the value.
    ''' </summary>
    Public Function ogretmen_sec()
        ' Cell 0 is the hidden teacher code and cell 1 the name shown in Label7.
        seciliogretmenkodu = DataGridView3.CurrentRow.Cells(0).Value
        Label7.Text = "SEÇİLEN ÖĞRETMEN : " & DataGridView3.CurrentRow.Cells(1).Value

        'SEÇİLEN ÖĞRETMENE ATANMIŞ DERSLERİ BUL
        DataGridView1.Rows.Clear()
        ' DataGridView4 is cleared together with DataGridView2 because the second loop adds each
        ' row to both.
        DataGridView2.Rows.Clear()
        DataGridView4.Rows.Clear()
        ' Both sums start again from zero, so they hold only the selected teacher's figures.
        hds_top = 0
        hds_top2 = 0
        ' The same code is passed for all ten query parameters; the query text decides which
        ' columns they match.
        Me.TABLO_SODTableAdapter.ogretmene_gore_bul(Me.PeryodDataSet.TABLO_SOD, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu)
        If TABLO_SODDataGridView.Rows.Count > 0 Then
            For I As Integer = 0 To TABLO_SODDataGridView.Rows.Count - 1
                Dim ders_id As String
                ' The cells are read by position, so these indexes must match the column order of
                ' TABLO_SOD.
                ders_id = TABLO_SODDataGridView.Rows(I).Cells(9).Value
                Dim sod_kodu As String = TABLO_SODDataGridView.Rows(I).Cells(0).Value
                Dim siradiyabirlesiktir As Integer = TABLO_SODDataGridView.Rows(I).Cells(1).Value


                Dim ogretmen1 As String = TABLO_SODDataGridView.Rows(I).Cells(4).Value
                Dim ogretmen2 As String = TABLO_SODDataGridView.Rows(I).Cells(5).Value
                Dim ogretmen3 As String = TABLO_SODDataGridView.Rows(I).Cells(6).Value
                Dim ogretmen4 As String = TABLO_SODDataGridView.Rows(I).Cells(7).Value
                Dim ogretmen5 As String = TABLO_SODDataGridView.Rows(I).Cells(8).Value

                ' These five cells are also scanned as teacher codes in the loop at 172, so they
                ' go into the hidden columns 10-14 unchanged.
                Dim caligunsayisi1 As String = TABLO_SODDataGridView.Rows(I).Cells(17).Value
                Dim caligunsayisi2 As String = TABLO_SODDataGridView.Rows(I).Cells(18).Value
                Dim caligunsayisi3 As String = TABLO_SODDataGridView.Rows(I).Cells(19).Value
                Dim caligunsayisi4 As String = TABLO_SODDataGridView.Rows(I).Cells(20).Value
                Dim caligunsayisi5 As String = TABLO_SODDataGridView.Rows(I).Cells(21).Value

                Dim herbirdersveyablok As Integer
                herbirdersveyablok = TABLO_SODDataGridView.Rows(I).Cells(16).Value
                ' When cell 16 equals 1, only the class in cell 11 is used. Otherwise every non
                ' "-1" code in cells 11-15 and then 22-26 is looked up and joined with ", ". For
                ' example, codes in cells 11 and 12 with "-1" elsewhere give two class names
                ' separated by a comma.
                Dim sinif_bilgisi As String

                'SINIF BİLGİSİ OLUSTUR
                If herbirdersveyablok = 1 Then
                    sinif_bilgisi = sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(11).Value)
                Else
                    sinif_bilgisi = ""
                    ' Codes with no match in TABLO_SINIF give "", which still adds a ", "
                    ' separator.
                    For K As Integer = 11 To 15
                        If TABLO_SODDataGridView.Rows(I).Cells(K).Value <> "-1" Then
                            If sinif_bilgisi = "" Then
                                sinif_bilgisi = sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(K).Value)
                            Else
                                sinif_bilgisi = sinif_bilgisi & ", " & sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(K).Value)
                            End If
                        End If
                    Next
                    For K As Integer = 22 To 26
                        If TABLO_SODDataGridView.Rows(I).Cells(K).Value <> "-1" Then
                            If sinif_bilgisi = "" Then
                                sinif_bilgisi = sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(K).Value)
                            Else
                                sinif_bilgisi = sinif_bilgisi & ", " & sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(K).Value)
                            End If
                        End If
                    Next
                End If

                'ÖĞRETMEN BİLGİSİ OLUSTUR
                Dim yanogr As String
                ' When cell 1 equals 1, only cell 4 is checked, and "-" appears if it is empty or
                ' belongs to the selected teacher. Otherwise the names of all other teachers in
                ' cells 4-8 and 17-21 are joined with ", ", and the result stays "" if there are
                ' none.
                If siradiyabirlesiktir = 1 Then
                    If TABLO_SODDataGridView.Rows(I).Cells(4).Value <> "-1" And TABLO_SODDataGridView.Rows(I).Cells(4).Value <> seciliogretmenkodu Then
                        yanogr = ogretmen_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(4).Value)
                    Else
                        yanogr = "-"
                    End If
                Else
                    yanogr = ""
                    ' VB's And evaluates both comparisons; the selected teacher is skipped so only
                    ' co-teachers are listed.
                    For J As Integer = 4 To 8
                        Dim ogr As String = TABLO_SODDataGridView.Rows(I).Cells(J).Value
                        If ogr <> "-1" And ogr <> seciliogretmenkodu Then
                            If yanogr = "" Then
                                yanogr = ogretmen_adi_bul(ogr)
                            Else
                                yanogr = yanogr & ", " & ogretmen_adi_bul(ogr)
                            End If
                        End If
                    Next

                    For J As Integer = 17 To 21
                        Dim ogr As String = TABLO_SODDataGridView.Rows(I).Cells(J).Value
                        If ogr <> "-1" And ogr <> seciliogretmenkodu Then
                            If yanogr = "" Then
                                yanogr = ogretmen_adi_bul(ogr)
                            Else
                                yanogr = yanogr & ", " & ogretmen_adi_bul(ogr)
                            End If
                        End If
                    Next
                End If

                ' Sets bulunan_ders_adi and bulunan_ders_hds, which the next two lines read; they
                ' must not be read before this call.
                ders_ad_hds_bul(ders_id)
                ' The order of the values fixes the column meaning that the hiding in Form13_Load
                ' and the sort below depend on.
                DataGridView1.Rows.Add(sod_kodu, ogretmen1, ogretmen2, ogretmen3, ogretmen4, ogretmen5, sinif_bilgisi, bulunan_ders_adi, bulunan_ders_hds, yanogr, caligunsayisi1, caligunsayisi2, caligunsayisi3, caligunsayisi4, caligunsayisi5)
                ' The HDS text is converted to a number here. An unknown ders_id leaves it empty,
                ' which counts as 0.
                hds_top = hds_top + Val(bulunan_ders_hds)
            Next
            ' Sorted by lesson name, column 7, after all rows have been added.
            DataGridView1.Sort(DataGridView1.Columns(7), System.ComponentModel.ListSortDirection.Ascending)

        End If

        'AYNI ÖĞRETMENE ATANMIŞ AMA ÖĞRETMEN İSMİNDE FARKLI SIRADA LİSTELENENLERİ BUL
        Me.TABLO_SODTableAdapter.ogretmene_ait_olmayan_kayitlari_bul(Me.PeryodDataSet.TABLO_SOD, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu, seciliogretmenkodu)
        ' The second query refills the same TABLO_SOD table and grid. This is why the first loop
        ' has to finish reading them before this point.
        If TABLO_SODDataGridView.Rows.Count > 0 Then
            Dim zz As Integer
            For I As Integer = 0 To TABLO_SODDataGridView.Rows.Count - 1
                Dim siradiyabirlesiktir As Integer = TABLO_SODDataGridView.Rows(I).Cells(1).Value
                Dim ogretmen1 As String = TABLO_SODDataGridView.Rows(I).Cells(4).Value
                Dim ogretmen2 As String = TABLO_SODDataGridView.Rows(I).Cells(5).Value
                Dim ogretmen3 As String = TABLO_SODDataGridView.Rows(I).Cells(6).Value
                Dim ogretmen4 As String = TABLO_SODDataGridView.Rows(I).Cells(7).Value
                Dim ogretmen5 As String = TABLO_SODDataGridView.Rows(I).Cells(8).Value

                Dim caligunsayisi1 As String = TABLO_SODDataGridView.Rows(I).Cells(17).Value
                Dim caligunsayisi2 As String = TABLO_SODDataGridView.Rows(I).Cells(18).Value
                Dim caligunsayisi3 As String = TABLO_SODDataGridView.Rows(I).Cells(19).Value
                Dim caligunsayisi4 As String = TABLO_SODDataGridView.Rows(I).Cells(20).Value
                Dim caligunsayisi5 As String = TABLO_SODDataGridView.Rows(I).Cells(21).Value

                ' zz counts the filled teacher slots, ten at most, in cells 4-8 and 17-21.
                zz = 0
                For J As Integer = 4 To 8
                    If TABLO_SODDataGridView.Rows(I).Cells(J).Value <> "-1" Then zz = zz + 1
                Next
                For J As Integer = 17 To 21
                    If TABLO_SODDataGridView.Rows(I).Cells(J).Value <> "-1" Then zz = zz + 1
                Next

                ' A row is kept only when it has fewer filled slots than cell 1 states. For
                ' example, with cell 1 = 3 and two filled slots, zz = 2 and the row is kept; with
                ' three filled slots it is skipped. Because zz < 10, a row with all ten slots
                ' filled is never kept.
                If zz < siradiyabirlesiktir And zz < 10 Then

                    Dim ders_id As String = TABLO_SODDataGridView.Rows(I).Cells(9).Value
                    Dim sod_kodu As String = TABLO_SODDataGridView.Rows(I).Cells(0).Value
                    siradiyabirlesiktir = TABLO_SODDataGridView.Rows(I).Cells(1).Value
                    Dim herbirdersveyablok As Integer
                    herbirdersveyablok = TABLO_SODDataGridView.Rows(I).Cells(16).Value
                    Dim sinif_bilgisi As String

                    'SINIF BİLGİSİ OLUSTUR
                    If herbirdersveyablok = 1 Then
                        sinif_bilgisi = sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(11).Value)
                    Else
                        sinif_bilgisi = ""
                        For K As Integer = 11 To 15
                            If TABLO_SODDataGridView.Rows(I).Cells(K).Value <> "-1" Then
                                If sinif_bilgisi = "" Then
                                    sinif_bilgisi = sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(K).Value)
                                Else
                                    sinif_bilgisi = sinif_bilgisi & ", " & sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(K).Value)
                                End If
                            End If
                        Next
                        For K As Integer = 22 To 26
                            If TABLO_SODDataGridView.Rows(I).Cells(K).Value <> "-1" Then
                                If sinif_bilgisi = "" Then
                                    sinif_bilgisi = sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(K).Value)
                                Else
                                    sinif_bilgisi = sinif_bilgisi & ", " & sinif_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(K).Value)
                                End If
                            End If
                        Next
                    End If

                    'ÖĞRETMEN BİLGİSİ OLUSTUR
                    Dim yanogr As String
                    ' Unlike the first loop, the selected teacher is not excluded here. When cell
                    ' 1 is 1, a row qualifies only with zz = 0, so cell 4 holds "-1" and the
                    ' lookup gets that code.
                    If siradiyabirlesiktir = 1 Then
                        yanogr = ogretmen_adi_bul(TABLO_SODDataGridView.Rows(I).Cells(4).Value)
                    Else
                        yanogr = ""
                        For J As Integer = 4 To 8
                            Dim ogr As String = TABLO_SODDataGridView.Rows(I).Cells(J).Value
                            If ogr <> "-1" Then
                                If yanogr = "" Then
                                    yanogr = ogretmen_adi_bul(ogr)
                                Else
                                    yanogr = yanogr & ", " & ogretmen_adi_bul(ogr)
                                End If
                            End If
                        Next
                        For J As Integer = 17 To 21
                            Dim ogr As String = TABLO_SODDataGridView.Rows(I).Cells(J).Value
                            If ogr <> "-1" Then
                                If yanogr = "" Then
                                    yanogr = ogretmen_adi_bul(ogr)
                                Else
                                    yanogr = yanogr & ", " & ogretmen_adi_bul(ogr)
                                End If
                            End If
                        Next
                    End If

                    ders_ad_hds_bul(ders_id)
                    ' The same row goes into both grids, so DataGridView2 and DataGridView4 always
                    ' hold identical rows.
                    DataGridView2.Rows.Add(sod_kodu, ogretmen1, ogretmen2, ogretmen3, ogretmen4, ogretmen5, sinif_bilgisi, bulunan_ders_adi, bulunan_ders_hds, yanogr, caligunsayisi1, caligunsayisi2, caligunsayisi3, caligunsayisi4, caligunsayisi5)
                    DataGridView4.Rows.Add(sod_kodu, ogretmen1, ogretmen2, ogretmen3, ogretmen4, ogretmen5, sinif_bilgisi, bulunan_ders_adi, bulunan_ders_hds, yanogr, caligunsayisi1, caligunsayisi2, caligunsayisi3, caligunsayisi4, caligunsayisi5)
                    ' Converted with Val in the same way as hds_top, so an unknown lesson adds 0.
                    hds_top2 = hds_top2 + Val(bulunan_ders_hds)
                End If
            Next
            ' Both copies are sorted by lesson name so they stay in the same order.
            DataGridView2.Sort(DataGridView2.Columns(7), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView4.Sort(DataGridView4.Columns(7), System.ComponentModel.ListSortDirection.Ascending)

        End If

        ' Row counts are taken after both loops, so Label9 and Label10 match the grids' contents.
        Me.Label5.Text = "TANIMLANAN HDS = " & hds_top
        Me.Label4.Text = "TOPLAM HDS = " & hds_top2
        Me.Label9.Text = "Ders Sayısı: " & DataGridView1.Rows.Count
        Me.Label10.Text = "Ders Sayısı: " & DataGridView2.Rows.Count
        Return 1
    End Function

    ''' <summary>
    ''' Linear search of DataGridView5 by teacher code in column 0. It returns the name from column
    ''' 1 of the first match, or "" when none matches or the grid is empty.
    ''' </summary>
    Public Function ogretmen_adi_bul(ByVal ogretmenid As String)
        Dim geridonecekadi As String = ""
        If DataGridView5.Rows.Count > 0 Then
            For IC As Integer = 0 To DataGridView5.Rows.Count - 1
                If DataGridView5.Rows(IC).Cells(0).Value = ogretmenid Then
                    geridonecekadi = DataGridView5.Rows(IC).Cells(1).Value
                    Exit For
                End If
            Next
        End If

        Return geridonecekadi
    End Function

    ''' <summary>
    ''' The same first-match search over the class grid: code in cell 0, name in cell 1, with ""
    ''' when not found.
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
    ''' Returns nothing useful (always 1). It writes its result into bulunan_ders_adi and
    ''' bulunan_ders_hds, clearing both first so that a failed lookup does not leave the previous
    ''' lesson's values behind.
    ''' </summary>
    Public Function ders_ad_hds_bul(ByVal dersid As String)
        bulunan_ders_adi = ""
        bulunan_ders_hds = ""
        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            For IC As Integer = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                If TABLO_DERSDataGridView.Rows(IC).Cells(0).Value = dersid Then
                    bulunan_ders_adi = TABLO_DERSDataGridView.Rows(IC).Cells(1).Value
                    ' The hours are kept as text; callers sum them with Val.
                    bulunan_ders_hds = TABLO_DERSDataGridView.Rows(IC).Cells(3).Value
                    Exit For
                End If
            Next
        End If

        Return 1
    End Function


End Class
