''' <summary>
''' Form6 lets the user mark each of 16 slots in each of 7 rows of the TABLO grid as open (white) or
''' closed (red), then apply that pattern to the courses checked in DataGridView1. Cell colors are
''' the only record of the pattern. Click handlers and the row and whole-table buttons change those
''' colors. tablo_acik_kapali_bul encodes them into a 136-character string of '1' and '0', and
''' tablo_boya paints such a string back. Load builds the rows and paints them all open. Button1
''' encodes the pattern once and passes it, with each checked row's hidden column-1 value, to
''' Form4's table adapter, then has Form4 relist its courses.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' The two selection colors mark a checked row in DataGridView1: the first for the checkbox
    ''' cell, the second for cells 1-4. Setting BackColor back to Nothing gives Color.Empty, so the
    ''' grid's default style shows again.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' kirmizi means closed and beyaz means open. TABLO keeps no other state, so the toggle and
    ''' read-back code works only by exact equality with these two values.
    ''' </summary>
    Dim kirmizi As Color = Color.FromArgb(235, 51, 36)
    Dim beyaz As Color = Color.FromArgb(255, 255, 255)


    ''' <summary>
    ''' Reads a 136-character string. Characters 0-16 are a header that is skipped. Row r uses the
    ''' 17 characters starting at 17+17r: the first is a separator and is skipped, and the next 16
    ''' go to cells 0-15. For example, row 2 reads indices 52-67, so index 52 paints cell 0 and
    ''' index 67 paints cell 15. '1' paints white and any other character paints red. A shorter
    ''' string throws IndexOutOfRangeException after the earlier rows are already painted. The
    ''' return value is always 1.
    ''' </summary>
    Function tablo_boya(ByVal dize As String)

        Dim boyanacak = dize.ToCharArray

        For index As Integer = 18 To 33
            If boyanacak(index) = "1" Then
                TABLO.Rows(0).Cells(index - 18).Style.BackColor = beyaz
            Else
                TABLO.Rows(0).Cells(index - 18).Style.BackColor = kirmizi
            End If
        Next
        For index As Integer = 35 To 50
            If boyanacak(index) = "1" Then
                TABLO.Rows(1).Cells(index - 35).Style.BackColor = beyaz
            Else
                TABLO.Rows(1).Cells(index - 35).Style.BackColor = kirmizi
            End If
        Next
        For index As Integer = 52 To 67

            If boyanacak(index) = "1" Then
                TABLO.Rows(2).Cells(index - 52).Style.BackColor = beyaz
            Else
                TABLO.Rows(2).Cells(index - 52).Style.BackColor = kirmizi
            End If
        Next
        For index As Integer = 69 To 84

            If boyanacak(index) = "1" Then
                TABLO.Rows(3).Cells(index - 69).Style.BackColor = beyaz
            Else
                TABLO.Rows(3).Cells(index - 69).Style.BackColor = kirmizi
            End If
        Next
        For index As Integer = 86 To 101

            If boyanacak(index) = "1" Then
                TABLO.Rows(4).Cells(index - 86).Style.BackColor = beyaz
            Else
                TABLO.Rows(4).Cells(index - 86).Style.BackColor = kirmizi
            End If
        Next
        For index As Integer = 103 To 118

            If boyanacak(index) = "1" Then
                TABLO.Rows(5).Cells(index - 103).Style.BackColor = beyaz
            Else
                TABLO.Rows(5).Cells(index - 103).Style.BackColor = kirmizi
            End If
        Next
        For index As Integer = 120 To 135

            If boyanacak(index) = "1" Then
                TABLO.Rows(6).Cells(index - 120).Style.BackColor = beyaz
            Else
                TABLO.Rows(6).Cells(index - 120).Style.BackColor = kirmizi
            End If
        Next

        Return 1
    End Function
    ''' <summary>
    ''' Builds the same layout tablo_boya reads: a 17-character header, then for each row a "0"
    ''' separator and 16 digits. Any cell not exactly beyaz, including an unset Color.Empty, is
    ''' written as '0'. All open gives 17 ones followed by seven blocks of "0" plus 16 ones. Closing
    ''' only row 0 cell 3 gives 17 zeros, then "0" and "1110111111111111", then six all-open blocks.
    ''' </summary>
    Function tablo_acik_kapali_bul()
        Dim ayarlanacaklar As String = ""
        Dim ayarlanacaklar_gecici As String
        Dim kapali_var As Boolean = False
        For indexrow As Integer = 0 To 6
            ayarlanacaklar_gecici = ""
            For indexcell As Integer = 0 To 15
                If TABLO.Rows(indexrow).Cells(indexcell).Style.BackColor = beyaz Then
                    ayarlanacaklar_gecici = ayarlanacaklar_gecici & "1"
                Else
                    ayarlanacaklar_gecici = ayarlanacaklar_gecici & "0"
                    kapali_var = True
                End If
            Next
            ayarlanacaklar = ayarlanacaklar & "0" & ayarlanacaklar_gecici
        Next

        ' The header summarizes the whole table: 17 zeros if at least one cell is closed, 17 ones
        ' if none are.
        If kapali_var Then
            ayarlanacaklar = "00000000000000000" & ayarlanacaklar
        Else
            ayarlanacaklar = "11111111111111111" & ayarlanacaklar
        End If
        Return ayarlanacaklar
    End Function
    ''' <summary>
    ''' Toggles the checked state and the highlight of the row through CurrentRow, which the mouse
    ''' press has already moved to the clicked row. Header clicks give RowIndex -1 and are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If Not DataGridView1.Rows.Count = 0 AndAlso e.RowIndex >= 0 Then
            ' In a late-bound comparison Nothing equals False, so a checkbox that was never set
            ' counts as unchecked and becomes checked.
            If DataGridView1.CurrentRow.Cells(0).Value = False Then
                DataGridView1.CurrentRow.Cells(0).Value = True
                DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
                DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
                DataGridView1.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
                DataGridView1.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
                DataGridView1.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            Else
                DataGridView1.CurrentRow.Cells(0).Value = False
                DataGridView1.CurrentRow.Cells(0).Style.BackColor = Nothing
                DataGridView1.CurrentRow.Cells(1).Style.BackColor = Nothing
                DataGridView1.CurrentRow.Cells(2).Style.BackColor = Nothing
                DataGridView1.CurrentRow.Cells(3).Style.BackColor = Nothing
                DataGridView1.CurrentRow.Cells(4).Style.BackColor = Nothing
            End If
            ' Drops the selection so its highlight does not cover the colors just set.
            DataGridView1.CurrentCell.Selected = False
        End If
    End Sub
    ''' <summary>
    ''' Clears each selection as soon as it happens, so the selection highlight never hides the
    ''' checked-row colors.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub
    ''' <summary>
    ''' Header clicks have a negative index and are ignored. Only a red cell turns white; a cell of
    ''' any other color, including an unset one, turns red.
    ''' </summary>
    Private Sub TABLO_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TABLO.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
            Return
        End If
        If TABLO.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = kirmizi Then
            TABLO.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = beyaz
        Else
            TABLO.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = kirmizi
        End If
    End Sub
    Private Sub TABLO_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TABLO.SelectionChanged
        TABLO.ClearSelection()
    End Sub

    ''' <summary>
    ''' K1 to K7 close every slot in rows 0 to 6 respectively. TABLO_Yenile also handles these
    ''' clicks.
    ''' </summary>
    Private Sub K1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1.Click
        For index As Integer = 0 To 15
            TABLO.Rows(0).Cells(index).Style.BackColor = kirmizi
        Next
    End Sub
    Private Sub K2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K2.Click
        For index As Integer = 0 To 15
            TABLO.Rows(1).Cells(index).Style.BackColor = kirmizi
        Next
    End Sub
    Private Sub K3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K3.Click
        For index As Integer = 0 To 15
            TABLO.Rows(2).Cells(index).Style.BackColor = kirmizi
        Next
    End Sub
    Private Sub K4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K4.Click
        For index As Integer = 0 To 15
            TABLO.Rows(3).Cells(index).Style.BackColor = kirmizi
        Next
    End Sub
    Private Sub K5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K5.Click
        For index As Integer = 0 To 15
            TABLO.Rows(4).Cells(index).Style.BackColor = kirmizi
        Next
    End Sub
    Private Sub K6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K6.Click
        For index As Integer = 0 To 15
            TABLO.Rows(5).Cells(index).Style.BackColor = kirmizi
        Next
    End Sub
    Private Sub K7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K7.Click
        For index As Integer = 0 To 15
            TABLO.Rows(6).Cells(index).Style.BackColor = kirmizi
        Next
    End Sub
    ''' <summary>
    ''' A1 to A7 open every slot in rows 0 to 6 respectively.
    ''' </summary>
    Private Sub A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1.Click
        For index As Integer = 0 To 15
            TABLO.Rows(0).Cells(index).Style.BackColor = beyaz
        Next
    End Sub
    Private Sub A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A2.Click
        For index As Integer = 0 To 15
            TABLO.Rows(1).Cells(index).Style.BackColor = beyaz
        Next
    End Sub
    Private Sub A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A3.Click
        For index As Integer = 0 To 15
            TABLO.Rows(2).Cells(index).Style.BackColor = beyaz
        Next
    End Sub
    Private Sub A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.Click
        For index As Integer = 0 To 15
            TABLO.Rows(3).Cells(index).Style.BackColor = beyaz
        Next
    End Sub
    Private Sub A5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.Click
        For index As Integer = 0 To 15
            TABLO.Rows(4).Cells(index).Style.BackColor = beyaz
        Next
    End Sub
    Private Sub A6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A6.Click
        For index As Integer = 0 To 15
            TABLO.Rows(5).Cells(index).Style.BackColor = beyaz
        Next
    End Sub
    Private Sub A7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.Click
        For index As Integer = 0 To 15
            TABLO.Rows(6).Cells(index).Style.BackColor = beyaz
        Next
    End Sub

    ''' <summary>
    ''' Opens all 7×16 cells at once.
    ''' </summary>
    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        For index As Integer = 0 To 15
            For index2 As Integer = 0 To 6
                TABLO.Rows(index2).Cells(index).Style.BackColor = beyaz
            Next
        Next
    End Sub
    ''' <summary>
    ''' Closes all 7×16 cells at once.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        For index As Integer = 0 To 15
            For index2 As Integer = 0 To 6
                TABLO.Rows(index2).Cells(index).Style.BackColor = kirmizi
            Next
        Next
    End Sub
    ''' <summary>
    ''' Mono's DataGridView does not repaint when only a cell's Style.BackColor changes: the grid is redrawn after the
    ''' day and whole-table clicks above.
    ''' </summary>
    Private Sub TABLO_Yenile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1.Click, K2.Click, K3.Click, K4.Click, K5.Click, K6.Click, K7.Click, A1.Click, A2.Click, A3.Click, A4.Click, A5.Click, A6.Click, A7.Click, Label21.Click, Label22.Click
        ' Invalidate only queues a repaint, so it works whether this handler runs before or after
        ' the color-changing handler of the same click.
        TABLO.Invalidate()
    End Sub
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Column 1 is hidden from view but still holds the value Button1 passes to the adapter for
        ' each checked row.
        DataGridView1.Columns.Item(1).Visible = False
        BeklePanel.Visible = False

        TABLO.Rows.Clear()   ' Load runs again on each ShowDialog of the same form
        ' Seven rows are added here. The column count comes from the designer, and every loop over
        ' TABLO assumes it has at least 16 columns.
        TABLO.Rows.Add(7)
        For index As Integer = 0 To 6
            TABLO.Rows(index).Height = 30
        Next

        ' The all-'1' string paints every cell open, so a freshly shown form encodes to a string
        ' with an all-'1' header.
        tablo_boya("1111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111")
        ' Orders the course list ascending by column 2 each time the form loads.
        DataGridView1.Sort(DataGridView1.Columns.Item(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    ''' <summary>
    ''' Checks every row and gives it the same colors a single click in CellContentClick would.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        If Not DataGridView1.Rows.Count = 0 Then
            For index As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(index).Cells(0).Value = True
                DataGridView1.Rows(index).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView1.Rows(index).Cells(1).Style.BackColor = SecAltRenk
                DataGridView1.Rows(index).Cells(2).Style.BackColor = SecAltRenk
                DataGridView1.Rows(index).Cells(3).Style.BackColor = SecAltRenk
                DataGridView1.Rows(index).Cells(4).Style.BackColor = SecAltRenk
            Next
        End If
    End Sub

    ''' <summary>
    ''' Unchecks every row and restores the default cell colors.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If Not DataGridView1.Rows.Count = 0 Then
            For index As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(index).Cells(0).Value = False
                DataGridView1.Rows(index).Cells(0).Style.BackColor = Nothing
                DataGridView1.Rows(index).Cells(1).Style.BackColor = Nothing
                DataGridView1.Rows(index).Cells(2).Style.BackColor = Nothing
                DataGridView1.Rows(index).Cells(3).Style.BackColor = Nothing
                DataGridView1.Rows(index).Cells(4).Style.BackColor = Nothing
            Next
        End If
    End Sub
    ''' <summary>
    ''' Stops with a warning if no row is checked. Otherwise it asks for confirmation, encodes
    ''' TABLO, sends the string for each checked row, and refreshes Form4.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim secilen_derslerden As Boolean = False
        For index As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Stops at the first checked row, because only the existence of a checked row matters
            ' here.
            If DataGridView1.Rows(index).Cells(0).Value = True Then
                secilen_derslerden = True
                Exit For
            End If
        Next
        If Not secilen_derslerden Then
            MsgBox("LİSTEDEN HİÇBİR DERS SEÇMEMİŞSİNİZ.", vbOKOnly, "UYARI")
        Else
            If Not DataGridView1.Rows.Count = 0 Then
                ' MsgBox returns a MsgBoxResult, and the No result compares equal to vbNo, so
                ' choosing No leaves without changing anything.
                Dim sonuc_ As Integer = MsgBox("AÇIK KAPALI SAATLER TABLONUZ SEÇTİĞİNİZ DERSLERE İŞLENECEKTİR. DEVAM EDİP İŞLEMİNİZİ TAMAMLAMAK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", vbYesNo, "ONAY ALMA")
                If sonuc_ = vbNo Then
                    Return
                End If
                BeklePanel.Visible = True
                ' The pattern is encoded once, before the loop, so every checked row receives the
                ' same string.
                Dim ayarlanacaklar As String = tablo_acik_kapali_bul()
                For index As Integer = 0 To DataGridView1.Rows.Count - 1
                    If DataGridView1.Rows(index).Cells(0).Value = True Then
                        ' Val reads the leading number of the cell value, so "42" becomes 42 and
                        ' text that does not start with a number becomes 0 before CInt converts
                        ' it.
                        Form4.TABLO_DERSTableAdapter.acik_kapali_guncelle(ayarlanacaklar, CInt(Val(DataGridView1.Rows(index).Cells(1).Value)))
                    End If
                Next
                ' Form4 relists its courses once, after all updates, rather than once per row.
                Form4.dersleri_listele()
                BeklePanel.Visible = False
                MsgBox("AÇIK KAPALI SAATLERİNİZ SEÇİLEN DERSLERE BAŞARIYLA İŞLENDİ", vbOKOnly, "İŞLEM BAŞARILI")
            End If
        End If
    End Sub
End Class
