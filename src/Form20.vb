' Loads the teacher, lesson, hour and weekly programme tables, restores saved settings into the
' date picker and text boxes, and lists every teacher as a checkable row in DataGridView3. It also
' reads the 64-row hour table as morning and evening grids (hi and hs), drops trailing empty hour
' rows from each, and keeps the larger remaining count in max_saat. Rows start checked and
' coloured; clicking the check cell toggles both the value and the colours, and selection is
' always cleared so only the back colours show which rows are checked. Two labels get a hover
' colour.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    '///////////////////////////////////*GLOBAL DEĞİŞKENLER*/////////////////////////////////////////////////////////
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170), SecAltRenk As Color = Color.FromArgb(140, 198, 236) 'renkler...
    ''' <summary>
    ''' Set only at the end of Form20_Load and public so other code can read it; it is 0 whenever
    ''' the hour table does not have exactly 64 rows.
    ''' </summary>
    Public max_saat As Integer 'ya başlangıç veya bitişteki en büyük saat...
    '+++++++++++++++++++++++++++++++++++++++++++++*FONKSİYONLAR*++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub Form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All four tables are filled before anything else because the rest of the load reads rows
        ' from the teacher and hour grids.
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI)
        Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        'tabloyu 1. kolona göre sırala...
        TABLO_OGRETMENDataGridView.Sort(TABLO_OGRETMENDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        ' These strings hold trimmed cell text; H_saat and HV_gun are reused for both the morning
        ' and evening scans.
        Dim ilk_form, gun, H_saat, K_saat, ders, sinif_sube, HV_gun, kod As String 'veri alınan grid doldurulurken kullanılacak...
        Dim DH, DI, H1, H2 As Integer
        '--------------------*REGISTRY DEG OKU*-----------------------------------------------------------------------------------------------------------------------------------
        'bazı ayarlar kaydedilmiş ise bunları getir
        ilk_form = GetSetting("win_bing", "Module", "Sis1", "")
        ' The picker is set only when a saved value exists, so with no saved value it keeps its
        ' current value, while the text boxes are always overwritten and become empty. Sis4 goes
        ' to TextBox4 but Sis5 goes to TextBox3, so code that saves these keys must use the same
        ' pairing.
        If ilk_form <> "" Then
            DateTimePicker1.Text = GetSetting("win_bing", "Module", "Sis1", "")
        End If
        TextBox1.Text = GetSetting("win_bing", "Module", "Sis2", "")
        TextBox2.Text = GetSetting("win_bing", "Module", "Sis3", "")
        TextBox4.Text = GetSetting("win_bing", "Module", "Sis4", "")
        TextBox3.Text = GetSetting("win_bing", "Module", "Sis5", "")
        'grid sil
        DataGridView3.Rows.Clear()
        If TABLO_OGRETMENDataGridView.Rows.Count > 0 Then
            For s = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                ' Each column follows the same rule: a DBNull cell becomes "-", and any other
                ' value is converted to text and trimmed, so " 9A " is stored as "9A".
                If IsDBNull(TABLO_OGRETMENDataGridView.Rows(s).Cells(1).Value) Then
                    kod = "-"
                Else
                    kod = (TABLO_OGRETMENDataGridView.Rows(s).Cells(1).Value)
                    kod = Trim(kod)
                End If

                If IsDBNull(TABLO_OGRETMENDataGridView.Rows(s).Cells(6).Value) Then
                    sinif_sube = "-"
                Else
                    sinif_sube = (TABLO_OGRETMENDataGridView.Rows(s).Cells(6).Value)
                    sinif_sube = Trim(sinif_sube)
                End If
                If IsDBNull(TABLO_OGRETMENDataGridView.Rows(s).Cells(5).Value) Then
                    ders = "-"
                Else
                    ders = (TABLO_OGRETMENDataGridView.Rows(s).Cells(5).Value)
                    ders = Trim(ders)
                End If
                If IsDBNull(TABLO_OGRETMENDataGridView.Rows(s).Cells(7).Value) Then
                    K_saat = "-"
                Else
                    K_saat = (TABLO_OGRETMENDataGridView.Rows(s).Cells(7).Value)
                    K_saat = Trim(K_saat)
                End If

                If IsDBNull(TABLO_OGRETMENDataGridView.Rows(s).Cells(8).Value) Then
                    gun = "-"
                Else
                    gun = (TABLO_OGRETMENDataGridView.Rows(s).Cells(8).Value)
                    gun = Trim(gun)
                End If

                ' Row layout of DataGridView3 is check, code, teacher cell 0, class/section,
                ' lesson, hours, days; every row starts with the check set to True.
                DataGridView3.Rows.Add(True, kod, Trim(TABLO_OGRETMENDataGridView.Rows(s).Cells(0).Value), sinif_sube, ders, K_saat, gun)
            Next s

            ' Because every row starts checked, every row gets the checked colours, the same pair
            ' the click handler applies when a row is ticked.
            For s = 0 To DataGridView3.Rows.Count - 1 ' Renk değerleri kolonlara veriliyor..
                DataGridView3.Rows(s).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView3.Rows(s).Cells(1).Style.BackColor = SecAltRenk
            Next
        End If
        ' Sorting happens after all rows are added, so the final order is by the code column, not
        ' the teacher grid's order.
        DataGridView3.Sort(DataGridView3.Columns(1), System.ComponentModel.ListSortDirection.Ascending) 'tabloyu 1. kolona göre sırala...
        'eski datasheetten gridlere veri alınıyor...
        hi.Rows.Clear() : hs.Rows.Clear()
        ' hi and hs are filled only when the hour table has exactly 64 rows. The table is read as
        ' four blocks of 16. Rows 0-15 are paired with rows 16-31 into hi, and rows 32-47 with
        ' rows 48-63 into hs, so row n of each grid holds row n of one block and row n of the
        ' next. When filled, the loops below read rows 15 down to 0 of both grids.
        If TABLO_SAATDataGridView.Rows.Count = 64 Then 'okutulan dersler...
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
        'saat...
        ' saat ve dakika "00:00" kalmışsa bunu azalt... bu saati okumuyoruz...
        If TABLO_SAATDataGridView.Rows.Count = 64 Then DH = 16 : DI = 16 Else DH = 0 : DI = 0
        'sabah saati...
        For H1 = DH - 1 To 0 Step -1
            ' Scans from the last morning row upward and lowers DH for each row whose two cells
            ' are both empty, stopping at the first row holding any time. For example, if rows 15
            ' and 14 are empty and row 13 has a time, DH goes 16, 15, 14 and the scan stops at row
            ' 13, leaving DH = 14. Empty rows above the first filled one are kept.
            HV_gun = Trim(hi.Rows(H1).Cells(0).Value)
            H_saat = Trim(hi.Rows(H1).Cells(1).Value)
            ' Both "00:00" and ":" count as empty, and a row is dropped only when both of its
            ' cells are empty; a row with one time keeps it.
            If (HV_gun = "00:00" Or HV_gun = ":") And (H_saat = "00:00" Or H_saat = ":") Then
                DH = DH - 1
            Else
                Exit For 'geçerli saat varsa çık...
            End If
        Next
        'akşam saati...
        For H2 = DI - 1 To 0 Step -1
            ' Same trailing scan for the evening grid hs, lowering DI.
            HV_gun = Trim(hs.Rows(H2).Cells(0).Value)
            H_saat = Trim(hs.Rows(H2).Cells(1).Value)
            If (HV_gun = "00:00" Or HV_gun = ":") And (H_saat = "00:00" Or H_saat = ":") Then
                DI = DI - 1
            Else
                Exit For
            End If
        Next
        'ya başlangıç veya bitişteki en büyük saat...
        If DH >= DI Then
            ' max_saat takes the larger of the two counts, e.g. DH = 14 and DI = 10 give 14;
            ' without a 64-row hour table both counts stay 0 and so does max_saat.
            max_saat = DH
        Else
            max_saat = DI
        End If
        ' Columns 2 to 6 still hold their data but are hidden, leaving only the check and code
        ' columns visible.
        DataGridView3.Columns(2).Visible = False : DataGridView3.Columns(3).Visible = False : DataGridView3.Columns(4).Visible = False : DataGridView3.Columns(5).Visible = False : DataGridView3.Columns(6).Visible = False
        ' The wait panel is hidden only after all loading and grid building have finished.
        BeklePanel.Visible = False 'Bekle Panelini görünmez yap
    End Sub

    'check boxlar seçildi first grid..
    Private Sub DataGridView3_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        ' Without rows there is no current row to toggle, and a header click toggles nothing.
        If DataGridView3.Rows.Count = 0 Or e.RowIndex < 0 Then
            Exit Sub
        End If
        ' The check value is compared with False, so this relies on column 0 holding a Boolean, as
        ' set by the load. Unchecking clears both colours to Color.Empty and checking restores the
        ' load's pair, so colour always matches the check value.
        If DataGridView3.CurrentRow.Cells(0).Value = False Then 'gridin cari satırının işaretli olduğu kolonun değeri false ise
            DataGridView3.CurrentRow.Cells(0).Value = True
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
        Else
            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        End If
        ' Deselecting the clicked cell keeps the selection highlight from covering the back
        ' colours that mark checked rows.
        DataGridView3.CurrentCell.Selected = False
    End Sub
    Private Sub DataGridView3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged
        ' Clearing on every selection change means the grid never shows a selected row, so the
        ' check colours are the only visual state.
        DataGridView3.ClearSelection() 'tıklandığında seçili satır varsa iptal eder.
    End Sub
    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        ' Hover colour for Label11; leaving sets a fixed light grey rather than restoring an
        ' earlier colour.
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        ' Same hover pair for Label12 as for Label11.
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
