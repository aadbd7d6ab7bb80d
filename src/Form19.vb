' Drives a print preview of PrintDocument1 and prints it. On load it fills the class, lesson and
' teacher tables from PeryodDataSet, copies each class into the unbound DataGridView2 with a
' digit-only key, and sorts that grid through a custom SortCompare handler. The teacher and lesson
' lookups scan the bound grids by id, and the lesson lookup hands back its result through two
' private fields. Each print pass starts in BeginPrint, which resets the public counters. Labels
' act as buttons for printing, print setup, page setup and closing, while the track bar and check
' box adjust the preview.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents TABLO_SODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SODTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter
    Friend WithEvents TABLO_SODDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INDEX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDS As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' PrintDocument1_BeginPrint sets SiraTut and SayfaNo to 0 and 1 before every preview or print
    ''' pass, so a new pass never inherits the values an earlier pass left.
    ''' </summary>
    Public SiraTut As Integer, SayfaNo As Integer, Toplam As Integer
    ''' <summary>
    ''' Output of ders_ad_hds_bul: the matched lesson row's column 1 and column 2 values, or empty
    ''' strings when no row matched.
    ''' </summary>
    Private bulunan_ders_adi As String
    Private bulunan_ders_hds As String

    ''' <summary>
    ''' These are Win32 message identifiers; WM_VSCROLL takes one of the SB_ codes as its wParam to
    ''' scroll a window by a line or a page, and SB_ENDSCROLL marks the end of a scroll.
    ''' </summary>
    Const WM_MOUSEWHEEL As Integer = &H20A
    Const WM_VSCROLL As Integer = &H115
    Const SB_LINEUP As Integer = 0
    Const SB_LINEDOWN As Integer = 1
    Const SB_PAGEUP As Integer = 2
    Const SB_PAGEDOWN As Integer = 3
    Const SB_ENDSCROLL As Integer = 8

    ''' <summary>
    ''' Declares user32 SendMessage, which delivers a message synchronously to the window procedure
    ''' of hWnd and returns that procedure's result.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' InitializeComponent creates the controls, adapters and dataset, so it must run before any
    ''' handler or lookup touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally lets the base Form release its own resources even if disposing the designer
        ' components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    ''' <summary>
    ''' Scans the teacher grid linearly, with column 0 as the id and column 1 as the name. The
    ''' comparison is late-bound, so an id of "7" matches a cell holding 7. It returns the first
    ''' match's name, or "" when the id is absent or the grid is empty; with no As clause, the
    ''' function is typed Object.
    ''' </summary>
    Public Function ogretmenadi(ByVal ogretmenid As String)
        Dim geridonecekadi As String = ""
        For IC As Integer = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
            If TABLO_OGRETMENDataGridView.Rows(IC).Cells(0).Value = ogretmenid Then
                geridonecekadi = TABLO_OGRETMENDataGridView.Rows(IC).Cells(1).Value
                ' Exit For keeps the first match when ids repeat.
                Exit For
            End If
        Next
        Return geridonecekadi
    End Function

    ''' <summary>
    ''' The results come back through bulunan_ders_adi and bulunan_ders_hds, not the return value,
    ''' which is always 1. Read the fields right after the call, before another lookup overwrites
    ''' them.
    ''' </summary>
    Public Function ders_ad_hds_bul(ByVal dersid As String)
        ' Both fields are cleared first, so a lookup that finds nothing leaves empty strings
        ' rather than the previous lesson's values.
        bulunan_ders_adi = ""
        bulunan_ders_hds = ""
        For IC As Integer = 0 To TABLO_DERSDataGridView.Rows.Count - 1
            If TABLO_DERSDataGridView.Rows(IC).Cells(0).Value = dersid Then
                bulunan_ders_adi = TABLO_DERSDataGridView.Rows(IC).Cells(1).Value
                bulunan_ders_hds = TABLO_DERSDataGridView.Rows(IC).Cells(2).Value
                Exit For
            End If
        Next
        Return 1
    End Function

    Private Sub Form19_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        ' Rows are added by hand, so the grid is unbound; clearing it first means it holds exactly
        ' the rows of the current class table.
        DataGridView2.Rows.Clear()
        For i = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
            ' Sınıf adının rakamları ("10-B" için "10") sıralama anahtarıdır.
            Dim num As String = ""
            ' A name with no digits gives an empty key, and digits are joined wherever they
            ' appear, so "1A2" gives "12".
            For Each chr As Char In Trim(TABLO_SINIFDataGridView.Rows(i).Cells(1).Value).ToCharArray()
                If Char.IsDigit(chr) Then num = num + chr
            Next
            ' The columns are the class id, the class name as stored, and the digit key.
            Me.DataGridView2.Rows.Add(TABLO_SINIFDataGridView.Rows(i).Cells(0).Value, TABLO_SINIFDataGridView.Rows(i).Cells(1).Value, num)
        Next
        ' Sorting an unbound grid by a column raises SortCompare for each pair, so the order comes
        ' from DataGridView2_SortCompare. Column 2 holds only digits, so the comparison reduces to
        ' the number: "11" sorts after "9", where plain text order would put it first. Classes
        ' that share a number compare as equal.
        Me.DataGridView2.Sort(Me.DataGridView2.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        ' The panel is hidden only once loading and sorting finish; if a fill throws, it stays
        ' visible.
        BeklePanel.Visible = False
    End Sub

    ' Sınıf adları önce sayısına, sayı eşitse kalan yazısına göre sıralanır: 9-A, 9-B, 10-A.
    Private Sub DataGridView2_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles DataGridView2.SortCompare
        ' Index 0 and 1 hold the two cells being compared. no() starts at 0, so a value without
        ' digits ranks below every numbered one.
        Dim no(1) As Integer, adi(1) As String
        Dim deger() As Object = {e.CellValue1, e.CellValue2}
        For k = 0 To 1
            Dim num As String = ""
            adi(k) = ""
            ' Digits build the number and every other character builds the text tie-breaker, so
            ' "12-C" gives 12 and "-C".
            For Each chr As Char In deger(k).ToString().ToCharArray()
                If Char.IsDigit(chr) Then num = num + chr Else adi(k) = adi(k) + chr
            Next
            ' A digit run beyond the Integer range makes CInt throw.
            If num <> "" Then no(k) = CInt(num)
        Next
        ' For example, "11-A" against "9-B" gives 11 > 9 and a result of 1, so 11-A follows. "8-A"
        ' against "8-C" ties on 8 and falls to String.Compare("-A", "-C"), which is negative.
        If no(0) = no(1) Then e.SortResult = System.String.Compare(adi(0), adi(1)) Else e.SortResult = If(no(0) > no(1), 1, -1)
        ' Without Handled, the grid would ignore SortResult and use its default comparison.
        e.Handled = True
    End Sub

    ' Her baskı (önizleme, yazdırma, sayfa ayarı sonrası) ilk sınıftan başlar.
    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' BeginPrint fires at the start of each preview render and each Print call, so both paths
        ' see fresh counters.
        SiraTut = 0
        SayfaNo = 1
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        ' Mono's PrintPreviewControl leaves its preview controller on the document: print through a printer's one.
        PrintDocument1.PrintController = New ResimYazici()
        ' Print raises BeginPrint first, so the counters reset even right after a preview pass.
        PrintDocument1.Print()
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        ' Printing goes through Label11_Click only on OK, so it uses the same controller; Cancel
        ' prints nothing.
        If PrintDialog1.ShowDialog() = DialogResult.OK Then Label11_Click(sender, e)
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        ' InvalidatePreview makes the control render the document again, which runs BeginPrint and
        ' redraws the pages with the new settings.
        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then PrintPreviewControl1.InvalidatePreview()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' VB's / yields a Double, so a track value of 125 gives a zoom of 1.25 instead of being
        ' truncated to 1.
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        ' The label then reads, for example, "Zoom : %125".
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Antialiasing smooths preview text and lines at the cost of slower rendering.
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
    End Sub

    Private Sub Label_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label7.MouseEnter, Label11.MouseEnter, Label12.MouseEnter, Label13.MouseEnter
        ' sender is Object, so BackColor is set late-bound; each handled label gets the hover
        ' colour, which Label_MouseLeave restores.
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Label7.MouseLeave, Label11.MouseLeave, Label12.MouseLeave, Label13.MouseLeave
        ' Sets the resting colour back when the pointer leaves any of the same five labels.
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
