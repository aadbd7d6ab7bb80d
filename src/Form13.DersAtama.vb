' Moves lesson rows between two grids on this form as the selected teacher (seciliogretmenkodu) is
' added to or taken off a lesson, saving each change through the table adapters. Each row holds
' the lesson key in cell 0, ten teacher slots in cells 1–5 and 10–14 with "-1" marking an empty
' slot, and further values in cells 6–9, of which cell 8 is summed into the labels. Drags and
' double-clicks on DataGridView2 call dersi_ogretmene_ata, which moves a row into DataGridView1,
' and those on DataGridView1 call dersi_ogretmenden_kaldir, which moves it back. A drop acts only
' when MouseDown has tagged kaynak with the other grid and DragOver has set surukleme.
' DataGridView4 and DataGridView5 hold the full lists that the two text boxes filter into
' DataGridView2 and DataGridView3, so both moves also update DataGridView4.
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set True only by the DragOver handlers, and cleared by MouseDown, by MouseUp and after each
    ''' drop. A drop does nothing unless it is True.
    ''' </summary>
    Dim surukleme As Boolean
    ''' <summary>
    ''' Holds "sol" while a drag from DataGridView1 is running, "sag" for one from DataGridView2,
    ''' and "-" after a drop. Each drop handler acts only on the other grid's tag, so a row dropped
    ''' back onto its own grid is ignored.
    ''' </summary>
    Public kaynak As String
    ''' <summary>
    ''' satirno is a row index into DataGridView2. The teacher codes are saved first, then the row
    ''' moves from DataGridView2 and DataGridView4 into DataGridView1, and finally the totals and
    ''' counts are refreshed.
    ''' </summary>
    Public Function dersi_ogretmene_ata(ByVal satirno As Integer)
        Dim hds As Integer = 0
        Dim sira_son, dersi, veri1, veri2, veri3, ogretmen1, ogretmen2, ogretmen3, ogretmen4, ogretmen5, ogretmen6, ogretmen7, ogretmen8, ogretmen9, ogretmen10 As String

        dersi = DataGridView2.Rows(satirno).Cells(0).Value
        sira_son = DataGridView2.Rows(satirno).Cells(6).Value
        veri1 = DataGridView2.Rows(satirno).Cells(7).Value
        veri2 = DataGridView2.Rows(satirno).Cells(8).Value
        veri3 = DataGridView2.Rows(satirno).Cells(9).Value
        ogretmen1 = DataGridView2.Rows(satirno).Cells(1).Value
        ogretmen2 = DataGridView2.Rows(satirno).Cells(2).Value
        ogretmen3 = DataGridView2.Rows(satirno).Cells(3).Value
        ogretmen4 = DataGridView2.Rows(satirno).Cells(4).Value
        ogretmen5 = DataGridView2.Rows(satirno).Cells(5).Value
        ' Slots 6 to 10 sit in cells 10 to 14 because cells 6 to 9 are taken by sira_son and veri1
        ' to veri3. For example, slot 7 is cell 11.
        ogretmen6 = DataGridView2.Rows(satirno).Cells(10).Value
        ogretmen7 = DataGridView2.Rows(satirno).Cells(11).Value
        ogretmen8 = DataGridView2.Rows(satirno).Cells(12).Value
        ogretmen9 = DataGridView2.Rows(satirno).Cells(13).Value
        ogretmen10 = DataGridView2.Rows(satirno).Cells(14).Value


        ' "-1" marks an empty slot. Only the first empty slot takes the teacher. If all ten are
        ' filled, nothing is saved and the row stays in the unassigned list.
        If ogretmen1 = "-1" Then ogretmen1 = seciliogretmenkodu : GoTo Devam
        If ogretmen2 = "-1" Then ogretmen2 = seciliogretmenkodu : GoTo Devam
        If ogretmen3 = "-1" Then ogretmen3 = seciliogretmenkodu : GoTo Devam
        If ogretmen4 = "-1" Then ogretmen4 = seciliogretmenkodu : GoTo Devam
        If ogretmen5 = "-1" Then ogretmen5 = seciliogretmenkodu : GoTo Devam
        If ogretmen6 = "-1" Then ogretmen6 = seciliogretmenkodu : GoTo Devam
        If ogretmen7 = "-1" Then ogretmen7 = seciliogretmenkodu : GoTo Devam
        If ogretmen8 = "-1" Then ogretmen8 = seciliogretmenkodu : GoTo Devam
        If ogretmen9 = "-1" Then ogretmen9 = seciliogretmenkodu : GoTo Devam
        If ogretmen10 = "-1" Then ogretmen10 = seciliogretmenkodu : GoTo Devam
        Return 1
Devam:
        ' CInt needs every slot to hold integer text, and "-1" is saved as -1. The lesson key is
        ' passed last. If this call throws, none of the grids has been changed yet.
        Me.TABLO_SODTableAdapter.ogretmen_atama_guncelle(CInt(ogretmen1), CInt(ogretmen2), CInt(ogretmen3), CInt(ogretmen4), CInt(ogretmen5), CInt(ogretmen6), CInt(ogretmen7), CInt(ogretmen8), CInt(ogretmen9), CInt(ogretmen10), dersi)

        ' The same lesson must also be taken out of DataGridView4. Otherwise the next TextBox1
        ' filter would copy it back into DataGridView2.
        DataGridView2.Rows.RemoveAt(satirno)

        Dim i, ii, iii As Integer

        If DataGridView4.Rows.Count > 0 Then
            For i = 0 To DataGridView4.Rows.Count - 1
                ' Only the first row whose cell 0 equals the lesson key is removed.
                If DataGridView4.Rows(i).Cells(0).Value = dersi Then
                    DataGridView4.CurrentCell = Nothing   ' Mono scrolls the hidden grid to a new current row, at -1
                    DataGridView4.Rows.RemoveAt(i)
                    Exit For
                End If
            Next
        End If
        ' The arguments follow the same cell order in which they were read, so each value returns
        ' to its column.
        DataGridView1.Rows.Add(dersi, ogretmen1, ogretmen2, ogretmen3, ogretmen4, ogretmen5, sira_son, veri1, veri2, veri3, ogretmen6, ogretmen7, ogretmen8, ogretmen9, ogretmen10)
        ' Sorting by column 7 moves the new row, so its index is found again by key before the
        ' grid scrolls to it and selects cell 6.
        DataGridView1.Sort(DataGridView1.Columns(7), System.ComponentModel.ListSortDirection.Ascending)
        For ii = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(ii).Cells(0).Value = dersi Then
                DataGridView1.FirstDisplayedScrollingRowIndex = ii
                DataGridView1.Rows(ii).Cells(6).Selected = True
                DataGridView1.CurrentCell = DataGridView1.Rows(ii).Cells(6)
                Exit For
            End If
        Next

        ' Val takes the number at the start of cell 8 and returns 0 for text with no leading
        ' number. For example, with veri2 "4", hds_top goes from 20 to 24 and hds_top2 from 10 to
        ' 6.
        hds_top = hds_top + Val(veri2)
        hds_top2 = hds_top2 - Val(veri2)
        ' TOPLAM HDS is summed again from the rows DataGridView2 now shows, which may be a
        ' filtered subset. TANIMLANAN HDS uses the running hds_top instead.
        If DataGridView2.Rows.Count > 0 Then
            For iii = 0 To DataGridView2.Rows.Count - 1
                hds = hds + Val(DataGridView2.Rows(iii).Cells(8).Value)
            Next
        End If
        Label5.Text = "TANIMLANAN HDS = " & hds_top
        Label4.Text = "TOPLAM HDS = " & hds
        Label9.Text = "Ders Sayısı: " & CStr(DataGridView1.Rows.Count)
        Label10.Text = "Ders Sayısı: " & CStr(DataGridView2.Rows.Count)
        Return 1
    End Function
    ''' <summary>
    ''' satirno is a row index into DataGridView1. It removes the selected teacher's code from the
    ''' slots, saves the change, and moves the row into both DataGridView2 and DataGridView4.
    ''' </summary>
    Public Function dersi_ogretmenden_kaldir(ByVal satirno As Integer)

        Dim hds As Integer = 0
        Dim sira_son, dersi, veri1, veri2, veri3, ogretmen1, ogretmen2, ogretmen3, ogretmen4, ogretmen5, ogretmen6, ogretmen7, ogretmen8, ogretmen9, ogretmen10 As String

        dersi = DataGridView1.Rows(satirno).Cells(0).Value
        sira_son = DataGridView1.Rows(satirno).Cells(6).Value
        veri1 = DataGridView1.Rows(satirno).Cells(7).Value
        veri2 = DataGridView1.Rows(satirno).Cells(8).Value
        veri3 = DataGridView1.Rows(satirno).Cells(9).Value
        ogretmen1 = DataGridView1.Rows(satirno).Cells(1).Value
        ogretmen2 = DataGridView1.Rows(satirno).Cells(2).Value
        ogretmen3 = DataGridView1.Rows(satirno).Cells(3).Value
        ogretmen4 = DataGridView1.Rows(satirno).Cells(4).Value
        ogretmen5 = DataGridView1.Rows(satirno).Cells(5).Value
        ogretmen6 = DataGridView1.Rows(satirno).Cells(10).Value
        ogretmen7 = DataGridView1.Rows(satirno).Cells(11).Value
        ogretmen8 = DataGridView1.Rows(satirno).Cells(12).Value
        ogretmen9 = DataGridView1.Rows(satirno).Cells(13).Value
        ogretmen10 = DataGridView1.Rows(satirno).Cells(14).Value

        ' Each test below compares a slot's current value after any shift already made, then pulls
        ' the later slots one place to the left and sets slot 10 to "-1". For example, with slots
        ' 7, 3, 9, -1… and teacher 3, the test on slot 2 matches and the slots become 7, 9, -1,
        ' -1…. If the code is in no slot, the slots are saved unchanged and the row still moves.
        If seciliogretmenkodu = ogretmen1 Then ogretmen1 = ogretmen2 : ogretmen2 = ogretmen3 : ogretmen3 = ogretmen4 : ogretmen4 = ogretmen5 : ogretmen5 = ogretmen6 : ogretmen6 = ogretmen7 : ogretmen7 = ogretmen8 : ogretmen8 = ogretmen9 : ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen2 Then ogretmen2 = ogretmen3 : ogretmen3 = ogretmen4 : ogretmen4 = ogretmen5 : ogretmen5 = ogretmen6 : ogretmen6 = ogretmen7 : ogretmen7 = ogretmen8 : ogretmen8 = ogretmen9 : ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen3 Then ogretmen3 = ogretmen4 : ogretmen4 = ogretmen5 : ogretmen5 = ogretmen6 : ogretmen6 = ogretmen7 : ogretmen7 = ogretmen8 : ogretmen8 = ogretmen9 : ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen4 Then ogretmen4 = ogretmen5 : ogretmen5 = ogretmen6 : ogretmen6 = ogretmen7 : ogretmen7 = ogretmen8 : ogretmen8 = ogretmen9 : ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen5 Then ogretmen5 = ogretmen6 : ogretmen6 = ogretmen7 : ogretmen7 = ogretmen8 : ogretmen8 = ogretmen9 : ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen6 Then ogretmen6 = ogretmen7 : ogretmen7 = ogretmen8 : ogretmen8 = ogretmen9 : ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen7 Then ogretmen7 = ogretmen8 : ogretmen8 = ogretmen9 : ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen8 Then ogretmen8 = ogretmen9 : ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen9 Then ogretmen9 = ogretmen10 : ogretmen10 = "-1"
        If seciliogretmenkodu = ogretmen10 Then ogretmen10 = "-1"

        ' The slots go to the same update as in dersi_ogretmene_ata, keyed by the lesson in the
        ' last argument.
        Me.TABLO_SODTableAdapter.ogretmen_atama_guncelle(CInt(ogretmen1), CInt(ogretmen2), CInt(ogretmen3), CInt(ogretmen4), CInt(ogretmen5), CInt(ogretmen6), CInt(ogretmen7), CInt(ogretmen8), CInt(ogretmen9), CInt(ogretmen10), dersi)

        ' The lesson key must hold integer text for this CInt to succeed.
        Me.TABLO_ATAMATableAdapter.atamakaldir(False, False, CInt(dersi))

        DataGridView1.Rows.RemoveAt(satirno)
        ' The row is added to DataGridView2 whatever the current TextBox1 filter is, so it stays
        ' visible until the filter text changes again.
        DataGridView2.Rows.Add(dersi, ogretmen1, ogretmen2, ogretmen3, ogretmen4, ogretmen5, sira_son, veri1, veri2, veri3, ogretmen6, ogretmen7, ogretmen8, ogretmen9, ogretmen10)
        DataGridView4.Rows.Add(dersi, ogretmen1, ogretmen2, ogretmen3, ogretmen4, ogretmen5, sira_son, veri1, veri2, veri3, ogretmen6, ogretmen7, ogretmen8, ogretmen9, ogretmen10)
        ' Both grids are sorted by column 7 so that they keep the same order, and the moved row is
        ' then found again by key.
        DataGridView2.Sort(DataGridView2.Columns(7), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView4.Sort(DataGridView4.Columns(7), System.ComponentModel.ListSortDirection.Ascending)

        Dim i, ii As Integer

        For i = 0 To DataGridView2.Rows.Count - 1
            If DataGridView2.Rows(i).Cells(0).Value = dersi Then
                DataGridView2.FirstDisplayedScrollingRowIndex = i
                DataGridView2.Rows(i).Cells(6).Selected = True
                DataGridView2.CurrentCell = DataGridView2.Rows(i).Cells(6)
                Exit For
            End If
        Next
        ' This reverses the change made in dersi_ogretmene_ata, using the same cell 8 value.
        hds_top = hds_top - Val(veri2)
        hds_top2 = hds_top2 + Val(veri2)
        If DataGridView2.Rows.Count > 0 Then
            For ii = 0 To DataGridView2.Rows.Count - 1
                hds = hds + Val(DataGridView2.Rows(ii).Cells(8).Value)
            Next
        End If
        Label5.Text = "TANIMLANAN HDS = " & hds_top
        Label4.Text = "TOPLAM HDS = " & hds
        Label9.Text = "Ders Sayısı: " & CStr(DataGridView1.Rows.Count)
        Label10.Text = "Ders Sayısı: " & CStr(DataGridView2.Rows.Count)
        Return 1
    End Function

    ''' <summary>
    ''' On a left press over a row, starts a drag whose data is the row index. The second press of a double-click
    ''' starts none, so the grid's double-click still arrives.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks = 1 Then
            Dim satir As Integer = DataGridView1.HitTest(e.X, e.Y).RowIndex
            ' DoDragDrop blocks until the drag ends. Clearing the flag here means only DragOver
            ' during this drag can set it.
            surukleme = False
            If satir > -1 Then
                kaynak = "sol"
                DataGridView1.Rows(satir).Selected = True
                ' Refresh paints the selection before the blocking drag starts.
                DataGridView1.CurrentCell = DataGridView1.Rows(satir).Cells(6)
                DataGridView1.Refresh()
                ' The drag data is the plain Integer row index in this grid, which the drop
                ' handler reads back. The grid must not change while the drag is running.
                DataGridView1.DoDragDrop(satir, DragDropEffects.Copy)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like DataGridView1_MouseDown, but tags the drag as "sag".
    ''' </summary>
    Private Sub DataGridView2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks = 1 Then
            Dim satir As Integer = DataGridView2.HitTest(e.X, e.Y).RowIndex
            surukleme = False
            If satir > -1 Then
                kaynak = "sag"
                DataGridView2.Rows(satir).Selected = True
                DataGridView2.CurrentCell = DataGridView2.Rows(satir).Cells(6)
                DataGridView2.Refresh()
                DataGridView2.DoDragDrop(satir, DragDropEffects.Copy)
            End If
        End If
    End Sub

    ''' <summary>
    ''' If the button is released without a drag, the next drop cannot act on old state.
    ''' </summary>
    Private Sub DataGridView1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseUp
        surukleme = False
    End Sub

    Private Sub DataGridView2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseUp
        surukleme = False
    End Sub

    ''' <summary>
    ''' The Copy effect lets the drop happen here. The flag shows that the pointer actually passed
    ''' over a grid during the drag.
    ''' </summary>
    Private Sub DataGridView1_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragOver
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub

    Private Sub DataGridView2_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView2.DragOver
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub

    Private Sub DataGridView1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragDrop
        ' With no teacher selected, the drag state is reset and nothing is changed.
        If seciliogretmenkodu = "" Then MsgBox("HİÇBİR ÖĞRETMEN SEÇMEMİŞSİNİZ. LÜTFEN ÖNCE DERS ATAMASI YAPACAĞINIZ BİR ÖĞRETMEN SEÇİNİZ.", MsgBoxStyle.OkOnly, "UYARI") : surukleme = False : kaynak = "-" : Exit Sub
        ' Only a row dragged from DataGridView2 is assigned here.
        If kaynak = "sag" And surukleme = True Then
            ' The index refers to DataGridView2, the grid the drag started from.
            Dim kacinci As Integer = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
            dersi_ogretmene_ata(kacinci)
            kacinci = -1 : surukleme = False
        End If
        kaynak = "-"
    End Sub

    ''' <summary>
    ''' Row index -1 is the header row, which is ignored.
    ''' </summary>
    Private Sub DataGridView2_CellMouseDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseDoubleClick
        If e.RowIndex > -1 Then
            If seciliogretmenkodu = "" Then MsgBox("HİÇBİR ÖĞRETMEN SEÇMEMİŞSİNİZ. LÜTFEN ÖNCE DERS ATAMASI YAPACAĞINIZ BİR ÖĞRETMEN SEÇİNİZ.", MsgBoxStyle.OkOnly, "UYARI") : Exit Sub
            dersi_ogretmene_ata(e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors DataGridView1_DragDrop. A row dragged from DataGridView1 is taken off the selected
    ''' teacher.
    ''' </summary>
    Private Sub DataGridView2_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView2.DragDrop
        If seciliogretmenkodu = "" Then MsgBox("HİÇBİR ÖĞRETMEN SEÇMEMİŞSİNİZ. LÜTFEN ÖNCE DERS ATAMASI YAPACAĞINIZ BİR ÖĞRETMEN SEÇİNİZ.", MsgBoxStyle.OkOnly, "UYARI") : surukleme = False : kaynak = "-" : Exit Sub
        If kaynak = "sol" And surukleme = True Then
            Dim kacinci As Integer = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
            dersi_ogretmenden_kaldir(kacinci)
            kacinci = -1 : surukleme = False
        End If
        kaynak = "-"
    End Sub

    ''' <summary>
    ''' Double-clicking a data row takes the lesson off the selected teacher at once. Clicks on the
    ''' header row (index -1) are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex > -1 Then
            dersi_ogretmenden_kaldir(e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Opens the path through the shell's default handler. Any failure to start it is silently
    ''' ignored, as it is in Label38_Click.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Dim path As String = "http://www.vendor.example/wp-content/uploads/2016/07/ogretmenders.mp4"

        Try
            System.Diagnostics.Process.Start(path)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label38_Click(sender As System.Object, e As System.EventArgs) Handles Label38.Click
        Dim path As String = "http://www.vendor.example/wp-content/uploads/2016/07/ogretmenders.mp4"

        Try
            System.Diagnostics.Process.Start(path)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Closing ends the dialog (a disposed dialog leaves the main menu disabled under Mono).
        Me.Close()
    End Sub


    ''' <summary>
    ''' Rebuilds DataGridView2 from the full list in DataGridView4 and sums cell 8 over the rows
    ''' that match. If DataGridView4 is empty, DataGridView2 is left untouched and the total shows
    ''' 0.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Dim hds As Integer = 0
        If DataGridView4.Rows.Count > 0 Then
            DataGridView2.Rows.Clear()
            For i = 0 To DataGridView4.Rows.Count - 1

                ' InStr returns 0 only when the trimmed lower-case text is missing from cell 7.
                ' For example, "b" matches "abc". An empty or all-blank filter makes InStr return
                ' 1, so every row matches.
                If InStr(1, Trim(LCase(DataGridView4.Rows(i).Cells(7).Value)), Trim(LCase(TextBox1.Text))) <> 0 Then
                    DataGridView2.Rows.Add(DataGridView4.Rows(i).Cells(0).Value, DataGridView4.Rows(i).Cells(1).Value, DataGridView4.Rows(i).Cells(2).Value, DataGridView4.Rows(i).Cells(3).Value, DataGridView4.Rows(i).Cells(4).Value, DataGridView4.Rows(i).Cells(5).Value, DataGridView4.Rows(i).Cells(6).Value, DataGridView4.Rows(i).Cells(7).Value, DataGridView4.Rows(i).Cells(8).Value, DataGridView4.Rows(i).Cells(9).Value, DataGridView4.Rows(i).Cells(10).Value, DataGridView4.Rows(i).Cells(11).Value, DataGridView4.Rows(i).Cells(12).Value, DataGridView4.Rows(i).Cells(13).Value, DataGridView4.Rows(i).Cells(14).Value)
                    hds = hds + Val(DataGridView4.Rows(i).Cells(8).Value)
                End If
            Next
        End If
        ' The total comes only from the rows that passed the filter.
        Label4.Text = "TOPLAM HDS = " & hds
        Label10.Text = "Ders Sayısı: " & CStr(DataGridView2.Rows.Count)

    End Sub

    ''' <summary>
    ''' Refills DataGridView3 with the rows of DataGridView5 whose cell 1 contains the filter text,
    ''' using the same test as TextBox1. If DataGridView5 is empty, nothing is refilled.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged
        If DataGridView5.Rows.Count > 0 Then
            ' As in Form11's class filter: no selection change while refilling, then the current row's teacher.
            islemyap = False
            DataGridView3.Rows.Clear()
            For i = 0 To DataGridView5.Rows.Count - 1

                If InStr(1, Trim(LCase(DataGridView5.Rows(i).Cells(1).Value)), Trim(LCase(TextBox2.Text))) <> 0 Then
                    DataGridView3.Rows.Add(DataGridView5.Rows(i).Cells(0).Value, DataGridView5.Rows(i).Cells(1).Value, DataGridView5.Rows(i).Cells(2).Value)
                End If
            Next
            islemyap = True
            If DataGridView3.CurrentRow IsNot Nothing Then ogretmen_sec()
        End If
        ' Counts the teacher rows left after filtering.
        Label8.Text = "Öğretmen Sayısı: " & CStr(DataGridView3.Rows.Count)
    End Sub
End Class
