' Loads the timetable tables, then lists every class in a grid where each row starts ticked. Both
' class grids are ordered by the number found in each class name, then by the rest of the name.
' Load also pairs rows of the hour table into hi and hs, and counts trailing empty hour slots to
' set max_saat. Row clicks and the Label1/Label12 clicks tick or untick classes. Button1 copies
' the ticked classes into DataGridView1 and opens one of two dialogs. Button7 saves three text
' boxes under the same setting keys that Load reads back.
Imports System.IO.Ports
Imports System.Drawing.Printing
Partial Public Class Form24
    Inherits System.Windows.Forms.Form

    Private Sub Form24_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The tables are filled before anything else runs, because the loops below read rows of
        ' the grids named after them.
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
        ' Starting checked means Button1 opens Form25 unless the user clears this box.
        CheckBox1.Checked = True
        DataGridView2.Rows.Clear()
        Dim q As Integer = 0
        For i = q To TABLO_SINIFDataGridView.Rows.Count - 1
            Dim buzTxt As String = Trim(TABLO_SINIFDataGridView.Rows(i).Cells(1).Value)
            Dim kelimeDizisi As Char() = buzTxt.ToCharArray()
            Dim num As String = ""
            ' Keeps only the digits of the trimmed class name, wherever they occur. For example,
            ' "10-A" gives "10", and a name with no digits gives an empty string.
            For Each chr As Char In kelimeDizisi
                If Char.IsDigit(chr) Then
                    num = num + chr
                End If
            Next
            ' DataGridView2 gets three columns: the class table's first cell, the raw name, and
            ' the digit string used as its sort key.
            Me.DataGridView2.Rows.Add(TABLO_SINIFDataGridView.Rows(i).Cells(0).Value, TABLO_SINIFDataGridView.Rows(i).Cells(1).Value, num)
        Next
        ' Sorting this unbound grid by column 2 raises DataGridView2_SortCompare, which compares
        ' the digits as numbers. So "9" comes before "10", though a plain text sort would put "10"
        ' first.
        Me.DataGridView2.Sort(Me.DataGridView2.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        Me.TABLO_OGRETMENDataGridView.Sort(Me.TABLO_OGRETMENDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        ' These are the three values Button7_Click stores under the keys Sis3, Sis4 and Sis5. Note
        ' that Sis5 goes into TextBox3 and Sis4 into TextBox4.
        TextBox2.Text = GetSetting("win_bing", "Module", "Sis3")
        TextBox4.Text = GetSetting("win_bing", "Module", "Sis4")
        TextBox3.Text = GetSetting("win_bing", "Module", "Sis5")
        DataGridView3.Rows.Clear()
        If DataGridView2.Rows.Count > 0 Then
            For i = 0 To DataGridView2.Rows.Count - 1
                ' DataGridView3 columns: tick (True), trimmed name, and trimmed id from
                ' DataGridView2 column 0. Column 2 is hidden at the end of Load, and Button1 reads
                ' it.
                DataGridView3.Rows.Add(True, Trim(DataGridView2.Rows(i).Cells(1).Value), Trim(DataGridView2.Rows(i).Cells(0).Value))
            Next
            For i = 0 To DataGridView3.Rows.Count - 1
                ' Ticked rows are coloured this way here and in every handler that ticks a row.
                ' Unticked rows go back to Color.Empty.
                DataGridView3.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView3.Rows(i).Cells(1).Style.BackColor = SecAltRenk
            Next
        End If
        ' DataGridView3_SortCompare does this ordering. "9-B" comes before "10-A" on the numbers 9
        ' and 10. "9-A" and "9-B" tie on 9 and fall back to comparing "-A" with "-B".
        Me.DataGridView3.Sort(Me.DataGridView3.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        hi.Rows.Clear()
        hs.Rows.Clear()
        ' Only a 64-row hour table is split: four blocks of 16 rows. hi pairs row k with row k+16
        ' and hs pairs row k+32 with row k+48. With any other count both grids stay empty, and the
        ' loops below read only the rows that exist.
        If TABLO_SAATDataGridView.Rows.Count = 64 Then
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(0).Cells(1).Value, TABLO_SAATDataGridView.Rows(16).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(1).Cells(1).Value, TABLO_SAATDataGridView.Rows(17).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(2).Cells(1).Value, TABLO_SAATDataGridView.Rows(18).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(3).Cells(1).Value, TABLO_SAATDataGridView.Rows(19).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(4).Cells(1).Value, TABLO_SAATDataGridView.Rows(20).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(5).Cells(1).Value, TABLO_SAATDataGridView.Rows(21).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(6).Cells(1).Value, TABLO_SAATDataGridView.Rows(22).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(7).Cells(1).Value, TABLO_SAATDataGridView.Rows(23).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(8).Cells(1).Value, TABLO_SAATDataGridView.Rows(24).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(9).Cells(1).Value, TABLO_SAATDataGridView.Rows(25).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(10).Cells(1).Value, TABLO_SAATDataGridView.Rows(26).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(11).Cells(1).Value, TABLO_SAATDataGridView.Rows(27).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(12).Cells(1).Value, TABLO_SAATDataGridView.Rows(28).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(13).Cells(1).Value, TABLO_SAATDataGridView.Rows(29).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(14).Cells(1).Value, TABLO_SAATDataGridView.Rows(30).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(15).Cells(1).Value, TABLO_SAATDataGridView.Rows(31).Cells(1).Value)

            hs.Rows.Add(TABLO_SAATDataGridView.Rows(32).Cells(1).Value, TABLO_SAATDataGridView.Rows(48).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(33).Cells(1).Value, TABLO_SAATDataGridView.Rows(49).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(34).Cells(1).Value, TABLO_SAATDataGridView.Rows(50).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(35).Cells(1).Value, TABLO_SAATDataGridView.Rows(51).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(36).Cells(1).Value, TABLO_SAATDataGridView.Rows(52).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(37).Cells(1).Value, TABLO_SAATDataGridView.Rows(53).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(38).Cells(1).Value, TABLO_SAATDataGridView.Rows(54).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(39).Cells(1).Value, TABLO_SAATDataGridView.Rows(55).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(40).Cells(1).Value, TABLO_SAATDataGridView.Rows(56).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(41).Cells(1).Value, TABLO_SAATDataGridView.Rows(57).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(42).Cells(1).Value, TABLO_SAATDataGridView.Rows(58).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(43).Cells(1).Value, TABLO_SAATDataGridView.Rows(59).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(44).Cells(1).Value, TABLO_SAATDataGridView.Rows(60).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(45).Cells(1).Value, TABLO_SAATDataGridView.Rows(61).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(46).Cells(1).Value, TABLO_SAATDataGridView.Rows(62).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(47).Cells(1).Value, TABLO_SAATDataGridView.Rows(63).Cells(1).Value)
        End If
        ' si and ss start at 16, a full block. Each trailing row whose two cells are both "00:00"
        ' or ":" takes one off. If hi rows 12 to 15 are empty and row 11 holds a time, si ends at
        ' 12.
        Dim si As Integer = 16
        Dim ss As Integer = 16
        Dim t As String
        Dim td As String
        ' When hi is empty the range runs from -1 to 0 with Step -1, so the loop body never runs
        ' and si stays 16. That is the case whenever the hour table is not 64 rows.
        For i = Math.Min(15, hi.Rows.Count - 1) To 0 Step -1
            t = Trim(hi.Rows(i).Cells(0).Value)
            td = Trim(hi.Rows(i).Cells(1).Value)
            If (t = "00:00" Or t = ":") And (td = "00:00" Or td = ":") Then
                si = si - 1
            Else
                ' Only the run of empty rows at the end counts. An empty row before a filled one
                ' does not lower the count.
                Exit For
            End If
        Next
        For i = Math.Min(15, hs.Rows.Count - 1) To 0 Step -1
            t = Trim(hs.Rows(i).Cells(0).Value)
            td = Trim(hs.Rows(i).Cells(1).Value)
            If (t = "00:00" Or t = ":") And (td = "00:00" Or td = ":") Then
                ss = ss - 1
            Else
                Exit For
            End If
        Next
        ' max_saat takes the larger count, so the block with more used slots decides it. For
        ' example, si = 12 and ss = 14 give 14.
        If si >= ss Then
            max_saat = si
        Else
            max_saat = ss
        End If
        DataGridView3.Columns(2).Visible = False
        ' The panel is hidden only after all the loading and sorting above has finished.
        BeklePanel.Visible = False
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        ' Header clicks arrive with RowIndex -1 and are ignored.
        If DataGridView3.Rows.Count = 0 Or e.RowIndex < 0 Then Exit Sub
        ' Flips the tick of the current row and recolours its first two cells to match the new
        ' state.
        If DataGridView3.CurrentRow.Cells(0).Value = False Then
            DataGridView3.CurrentRow.Cells(0).Value = True
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk

        Else
            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        End If
        ' Together with the SelectionChanged handler, this keeps the selection highlight from
        ' covering the back colours, which are the only visible sign of a tick.
        DataGridView3.CurrentCell.Selected = False
    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView3.SelectionChanged
        ' Clearing on every selection change means no row ever stays highlighted.
        DataGridView3.ClearSelection()
    End Sub

    ''' <summary>
    ''' Hover feedback for Label1 and Label12. Their Click handlers tick or untick every class.
    ''' </summary>
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(sender As Object, e As EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label12_MouseLeave(sender As Object, e As EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        ' DataGridView1 is rebuilt on each press from the ticked rows, in DataGridView3's current
        ' order. Each row holds the hidden id first and then the name.
        DataGridView1.Rows.Clear()
        Dim sayac As Integer = 0
        For i = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(1).Value))
                sayac = sayac + 1
            End If
        Next
        ' With nothing ticked the user is warned and neither dialog opens. DataGridView1 is left
        ' empty in that case.
        If sayac = 0 Then
            MsgBox("Hiçbir Sınıf Seçmemişsiniz.", , "UYARI")
            Exit Sub
        End If
        ' The dialogs open modally, so this handler returns only after the chosen one is closed.
        If (CheckBox1.Checked = True) Then
            Form25.ShowDialog()
        Else
            Form36.ShowDialog()
        End If


    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim s3 As String = TextBox2.Text
        Dim s5 As String
        Dim s4 As String = TextBox4.Text
        s5 = TextBox3.Text
        ' These writes use the same application name, section and keys that Load reads back.
        SaveSetting("win_bing", "Module", "Sis3", s3)
        SaveSetting("win_bing", "Module", "Sis4", s4)
        SaveSetting("win_bing", "Module", "Sis5", s5)
        MsgBox("Bilgileriniz Başarıyla Kaydedildi", , "İşlem Başarılı")
    End Sub

    ''' <summary>
    ''' Ticks every row and applies the ticked colours, like a click on each unticked row.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If DataGridView3.Rows.Count > 0 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(i).Cells(0).Value = True
                DataGridView3.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView3.Rows(i).Cells(1).Style.BackColor = SecAltRenk
            Next
        End If
    End Sub
    ''' <summary>
    ''' Unticks every row and clears both colours back to Color.Empty.
    ''' </summary>
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        If DataGridView3.Rows.Count > 0 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(i).Cells(0).Value = False
                DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Empty
                DataGridView3.Rows(i).Cells(1).Style.BackColor = Color.Empty
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each value is split into its digits, joined together, and its other characters. For example,
    ''' "A1B2" gives the number 12 and the text "AB". A value with no digits counts as 0, so it
    ''' sorts before numbered ones. A digit string larger than Integer can hold makes CInt throw.
    ''' </summary>
    Private Sub DataGridView2_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles DataGridView2.SortCompare
        Dim kelimeDizisi1 As Char() = e.CellValue1.ToString().ToCharArray()
        Dim kelimeDizisi2 As Char() = e.CellValue2.ToString().ToCharArray()
        Dim adi1, adi2 As String
        adi1 = ""
        adi2 = ""
        Dim no1, no2 As Integer
        no1 = 0
        no2 = 0

        Dim num As String = ""
        Dim adi As String = ""
        For Each chr As Char In kelimeDizisi1
            If Char.IsDigit(chr) Then
                num = num + chr
            Else
                adi = adi + chr
            End If
        Next
        adi1 = adi
        If num <> "" Then
            no1 = CInt(num)
        End If
        num = ""
        adi = ""
        For Each chr As Char In kelimeDizisi2
            If Char.IsDigit(chr) Then
                num = num + chr
            Else
                adi = adi + chr
            End If
        Next
        adi2 = adi
        If num <> "" Then
            no2 = CInt(num)
        End If

        ' The three tests are mutually exclusive. The text part decides only when the numbers are
        ' equal, and it uses String.Compare, which follows the current culture.
        If no1 = no2 Then
            e.SortResult = System.String.Compare(adi1, adi2)
        End If
        If no1 > no2 Then
            e.SortResult = 1
        End If
        If no2 > no1 Then
            e.SortResult = -1
        End If
        ' Marking the event handled makes the grid use SortResult instead of its own value
        ' comparison.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Same split-and-compare rule as DataGridView2_SortCompare, applied to the class names in
    ''' DataGridView3 column 1. Names that tie on number, such as "11-A" and "11-C", are ordered by
    ''' their letters.
    ''' </summary>
    Private Sub DataGridView3_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare
        Dim kelimeDizisi1 As Char() = e.CellValue1.ToString().ToCharArray()
        Dim kelimeDizisi2 As Char() = e.CellValue2.ToString().ToCharArray()
        Dim adi1, adi2 As String
        adi1 = ""
        adi2 = ""
        Dim no1, no2 As Integer
        no1 = 0
        no2 = 0

        Dim num As String = ""
        Dim adi As String = ""
        For Each chr As Char In kelimeDizisi1
            If Char.IsDigit(chr) Then
                num = num + chr
            Else
                adi = adi + chr
            End If
        Next
        adi1 = adi
        If num <> "" Then
            no1 = CInt(num)
        End If
        num = ""
        adi = ""
        For Each chr As Char In kelimeDizisi2
            If Char.IsDigit(chr) Then
                num = num + chr
            Else
                adi = adi + chr
            End If
        Next
        adi2 = adi
        If num <> "" Then
            no2 = CInt(num)
        End If

        If no1 = no2 Then
            e.SortResult = System.String.Compare(adi1, adi2)
        End If
        If no1 > no2 Then
            e.SortResult = 1
        End If
        If no2 > no1 Then
            e.SortResult = -1
        End If
        e.Handled = True
    End Sub
End Class
