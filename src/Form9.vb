''' <summary>
''' Lists the rows of TABLO_OGRETMEN in DataGridView1, opens Form10 to add a record or to edit a
''' double-clicked row, and deletes the current row along with its dependent TABLO_SOD and
''' TABLO_ATAMA records. Data flows from the table adapter into the bound
''' TABLO_OGRETMENDataGridView, then into DataGridView1. ogretmenleri_listele copies the cells
''' across and is the only refresh path, used by both load and delete. Editing passes values to
''' Form10 by writing straight into its controls and its public fields before showing it modally.
''' </summary>
Public Class Form9
    ''' <summary>
    ''' Holds the index of the last double-clicked row in DataGridView1, which is its position after
    ''' sorting.
    ''' </summary>
    Public guncellenen_satir As Integer

    ''' <summary>
    ''' Rebuilds DataGridView1 from scratch. Source cells 0,4,5,14,6,1,3,2,16 become target columns
    ''' 0 through 8, so target column 5 holds source cell 1, which is the sort key and the value for
    ''' TextBox1. The function always returns 1, and no caller uses that value.
    ''' </summary>
    Function ogretmenleri_listele()
        DataGridView1.Rows.Clear()
        TABLO_OGRETMENTableAdapter.Fill(PeryodDataSet.TABLO_OGRETMEN)
        ' When the refilled table is empty, the loop is skipped and Label36 shows 0.
        If TABLO_OGRETMENDataGridView.Rows.Count > 0 Then
            For x = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1

                DataGridView1.Rows.Add(TABLO_OGRETMENDataGridView.Rows(x).Cells(0).Value, TABLO_OGRETMENDataGridView.Rows(x).Cells(4).Value, TABLO_OGRETMENDataGridView.Rows(x).Cells(5).Value, TABLO_OGRETMENDataGridView.Rows(x).Cells(14).Value, TABLO_OGRETMENDataGridView.Rows(x).Cells(6).Value, TABLO_OGRETMENDataGridView.Rows(x).Cells(1).Value, TABLO_OGRETMENDataGridView.Rows(x).Cells(3).Value, TABLO_OGRETMENDataGridView.Rows(x).Cells(2).Value, TABLO_OGRETMENDataGridView.Rows(x).Cells(16).Value)

            Next
        End If
        Label36.Text = DataGridView1.Rows.Count
        ' Sorting happens after the fill, so row indices differ from the source grid's order. The
        ' double-click and delete handlers read from DataGridView1, so they stay consistent with
        ' what is shown.
        DataGridView1.Sort(DataGridView1.Columns(5), System.ComponentModel.ListSortDirection.Ascending)
        Return 1
    End Function

    ''' <summary>
    ''' Columns 0 to 4 hold the id and the codes that the double-click handler reads. They are
    ''' hidden here but still filled.
    ''' </summary>
    Private Sub Form9_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TABLO_ATAMATableAdapter.Fill(PeryodDataSet.TABLO_ATAMA)
        TABLO_SODTableAdapter.Fill(PeryodDataSet.TABLO_SOD)

        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(1).Visible = False
        DataGridView1.Columns(2).Visible = False
        DataGridView1.Columns(3).Visible = False
        DataGridView1.Columns(4).Visible = False
        ogretmenleri_listele()
        BeklePanel.Visible = False
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Form10's default instance is used, so values set here persist until the dialog reads
        ' them.
        Form10.islem = "yeni kayit"
        Form10.ShowDialog()

    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Dim secilen_satir As Integer
        secilen_satir = e.RowIndex
        ' RowIndex is -1 when the header is double-clicked, so this guard skips that case.
        If DataGridView1.Rows.Count > 0 And secilen_satir > -1 Then
            guncellenen_satir = secilen_satir
            Form10.guncellenecek_id = DataGridView1.Rows(secilen_satir).Cells(0).Value
            Form10.TextBox1.Text = Convert.ToString(DataGridView1.Rows(secilen_satir).Cells(5).Value)
            Form10.TextBox2.Text = Convert.ToString(DataGridView1.Rows(secilen_satir).Cells(6).Value)
            Form10.TextBox3.Text = Convert.ToString(DataGridView1.Rows(secilen_satir).Cells(7).Value)
            Form10.TextBox5.Text = Convert.ToString(DataGridView1.Rows(secilen_satir).Cells(8).Value)


            ' A DBNull in column 3 is shown as "-" instead of being assigned as text.
            If IsDBNull(DataGridView1.Rows(secilen_satir).Cells(3).Value) Then
                Form10.TextBox4.Text = "-"
            Else
                Form10.TextBox4.Text = DataGridView1.Rows(secilen_satir).Cells(3).Value

            End If
            ' If the cell value falls outside the NumericUpDown range, the assignment throws
            ' ArgumentOutOfRangeException.
            Form10.NumericUpDown1.Value = DataGridView1.Rows(secilen_satir).Cells(4).Value
            ' The codes do not map in order: 0→RadioButton1, 1→2, 2→5, 3→4, 4→3. Any other value
            ' leaves the radio buttons as Form10 last had them.
            Dim nobet_yeri_id As Integer = DataGridView1.Rows(secilen_satir).Cells(1).Value

            If nobet_yeri_id = 0 Then
                Form10.RadioButton1.Checked = True
            End If
            If nobet_yeri_id = 1 Then
                Form10.RadioButton2.Checked = True
            End If
            If nobet_yeri_id = 4 Then
                Form10.RadioButton3.Checked = True
            End If
            If nobet_yeri_id = 3 Then
                Form10.RadioButton4.Checked = True
            End If
            If nobet_yeri_id = 2 Then
                Form10.RadioButton5.Checked = True
            End If

            ' These codes map in order, so 0–7 become RadioButton6–13. For example, 2 checks
            ' RadioButton8.
            Dim nobet_gunu_id As Integer = DataGridView1.Rows(secilen_satir).Cells(2).Value

            If nobet_gunu_id = 0 Then
                Form10.RadioButton6.Checked = True
            End If
            If nobet_gunu_id = 1 Then
                Form10.RadioButton7.Checked = True
            End If
            If nobet_gunu_id = 2 Then
                Form10.RadioButton8.Checked = True
            End If
            If nobet_gunu_id = 3 Then
                Form10.RadioButton9.Checked = True
            End If
            If nobet_gunu_id = 4 Then
                Form10.RadioButton10.Checked = True
            End If
            If nobet_gunu_id = 5 Then
                Form10.RadioButton11.Checked = True
            End If
            If nobet_gunu_id = 6 Then
                Form10.RadioButton12.Checked = True
            End If
            If nobet_gunu_id = 7 Then
                Form10.RadioButton13.Checked = True
            End If

            Form10.islem = "guncelleme"
            Form10.ShowDialog()
        Else
            Exit Sub

        End If

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        If MsgBox("ÖĞRETMENİNİZ SİSTEMDEN KALICI OLARAK SİLİNECEKTIR, SİLME İŞLEMİNİ ONAYLIYOR MUSUNUZ?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Refresh paints the wait panel before the blocking deletes start.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' The id comes from the current row, which may differ from the last double-clicked row.
        Dim id As String = DataGridView1.CurrentRow.Cells(0).Value
        TABLO_OGRETMENTableAdapter.ogretmen_sil(id)

        ' The same id fills all ten query parameters, and the matching TABLO_SOD rows appear in
        ' TABLO_SODDataGridView.
        TABLO_SODTableAdapter.ogretmene_gore_bul(PeryodDataSet.TABLO_SOD, id, id, id, id, id, id, id, id, id, id)

        If TABLO_SODDataGridView.Rows.Count > 0 Then

            For x = 0 To TABLO_SODDataGridView.Rows.Count - 1

                ' TABLO_ATAMA rows keyed by each matching TABLO_SOD row's trimmed first cell are
                ' removed before those TABLO_SOD rows are deleted. DoEvents keeps the UI
                ' responsive during the loop.
                TABLO_ATAMATableAdapter.tablo_sod_gore_sil(Trim(TABLO_SODDataGridView.Rows(x).Cells(0).Value))

                Application.DoEvents()

            Next

            ' This step runs only when matches were found.
            TABLO_SODTableAdapter.ogretmene_gore_sil(id, id, id, id, id, id, id, id, id, id)
        End If


        ogretmenleri_listele()

        BeklePanel.Visible = False
        MsgBox("ÖĞRETMENİNİZ BAŞARIYLA SİLİNDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' The address is opened with the shell's default handler. Any exception is swallowed, so a
        ' failure is silent.
        Dim adres As String = "http://www.yardimvideo.example/videolar/ogretmenler.mp4"

        Try
            System.Diagnostics.Process.Start(adres)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label38_Click(sender As System.Object, e As System.EventArgs) Handles Label38.Click
        ' Same behaviour as clicking PictureBox1.
        Dim adres As String = "http://www.yardimvideo.example/videolar/ogretmenler.mp4"

        Try
            System.Diagnostics.Process.Start(adres)
        Catch ex As Exception
        End Try
    End Sub
End Class
