''' <summary>
''' Manages course-pair restrictions. On load it reads the course table and the restriction table,
''' then sorts restrictions by type code: type 1 goes to DataGridView1 and type 3 goes to
''' DataGridView3. Each row shows the two course names, looked up from the course grid. Buttons 3
''' and 5 set up the shared Form15 dialog with a prompt, a mode tag and course lists, then show it
''' modally. kisit_ekle inserts a restriction and redraws the grid for its type, and the two delete
''' buttons remove the selected restriction by id and redraw their grid. Button1 sets every
''' teacher's maximum lesson hours to one value.
''' </summary>
Public Class Form14
    Private Sub Form14_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The course table must be filled first, because ders_ad_bul reads names from its bound
        ' grid while the restriction rows below are turned into names.
        TABLO_DERSTableAdapter.Fill(PeryodDataSet.TABLO_DERS)
        ' Restores the saved value, or "8" when nothing is stored; the string is converted
        ' implicitly to the control's Decimal value.
        NumericUpDown1.Value = GetSetting("zoom_pr", "Module", "Siss", "8")

        ' Column 0 holds the restriction id; it is hidden but kept so the delete buttons can read
        ' it from the current row.
        DataGridView1.Columns(0).Visible = False
        DataGridView3.Columns(0).Visible = False

        TABLO_DERS_VS_DERS_KISITLAMATableAdapter.Fill(PeryodDataSet.TABLO_DERS_VS_DERS_KISITLAMA)

        ' Clearing first keeps rows from doubling if the form is loaded again.
        DataGridView3.Rows.Clear()
        DataGridView1.Rows.Clear()

        If TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows.Count - 1
                ' Cell 3 is the restriction type and cells 1 and 2 are course ids; rows with a
                ' type other than 1 or 3 appear in neither grid.
                If TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(3).Value = 1 Then
                    Dim ders1 As String = ders_ad_bul(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(1).Value)
                    Dim ders2 As String = ders_ad_bul(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(2).Value)
                    DataGridView1.Rows.Add(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(0).Value, ders1, ders2)
                End If
                If TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(3).Value = 3 Then
                    Dim ders1 As String = ders_ad_bul(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(1).Value)
                    Dim ders2 As String = ders_ad_bul(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(2).Value)
                    DataGridView3.Rows.Add(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(0).Value, ders1, ders2)
                End If
            Next
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A single adapter query applies the chosen value to all teachers in one call.
        TABLO_OGRETMENTableAdapter.maxguncelle_toplu(NumericUpDown1.Value)
        MsgBox("Öğretmenlerinizin Maksimum Ders Saatleri, Toplu Olarak Güncellenmiştir.")
    End Sub

    ''' <summary>
    ''' Searches the course grid in order, comparing cell 0 (id) and taking cell 1 (name) from the
    ''' first match. It returns an empty string when the grid is empty or no id matches.
    ''' </summary>
    Public Function ders_ad_bul(ByVal dersid As Integer)
        Dim adi As String = ""

        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                If TABLO_DERSDataGridView.Rows(i).Cells(0).Value = dersid Then
                    adi = TABLO_DERSDataGridView.Rows(i).Cells(1).Value
                    Exit For
                End If
            Next
        End If

        Return (adi)
    End Function

    ''' <summary>
    ''' The new id is one more than the last id, for example 41 gives 42, or 1 when the query
    ''' returns Nothing for an empty table. A type other than 1 or 3 is still inserted but refreshes
    ''' no grid. The function always returns 1.
    ''' </summary>
    Public Function kisit_ekle(ByVal id1 As String, ByVal id2 As String, ByVal tur As Integer)

        Dim sonID As Integer
        Dim sayimiz As Integer = 1
        Dim son_id As Integer
        If TABLO_DERS_VS_DERS_KISITLAMATableAdapter.son_id_bul() Is Nothing Then
            sonID = 1
        Else
            son_id = 1
            sonID = Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter.son_id_bul + sayimiz
        End If

        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter.Insert(sonID, id1, id2, tur)


        If tur = 1 Then
            gun_kisitlama_doldur()
        End If

        If tur = 3 Then
            arka_arkaya_kisitlama_doldur()
        End If

        Return (1)
    End Function

    Public Function gun_kisitlama_doldur()

        ' Re-reading from the database makes the grid reflect the latest insert or delete before
        ' it is rebuilt.
        TABLO_DERS_VS_DERS_KISITLAMATableAdapter.Fill(PeryodDataSet.TABLO_DERS_VS_DERS_KISITLAMA)

        DataGridView1.Rows.Clear()

        If TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows.Count - 1

                If TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(3).Value = 1 Then

                    DataGridView1.Rows.Add(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(0).Value, ders_ad_bul(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(1).Value), ders_ad_bul(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(2).Value))
                End If

            Next
        End If

        Return (1)
    End Function

    Public Function arka_arkaya_kisitlama_doldur()

        TABLO_DERS_VS_DERS_KISITLAMATableAdapter.Fill(PeryodDataSet.TABLO_DERS_VS_DERS_KISITLAMA)

        DataGridView3.Rows.Clear()
        If TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows.Count - 1
                If TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(3).Value = 3 Then
                    DataGridView3.Rows.Add(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(0).Value, ders_ad_bul(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(1).Value), ders_ad_bul(TABLO_DERS_VS_DERS_KISITLAMADataGridView.Rows(i).Cells(2).Value))
                End If
            Next
        End If


        Return (1)
    End Function

    ''' <summary>
    ''' The first two lists get course names and the third gets ids in the same order, so a selected
    ''' index in ComboBox1 or ComboBox2 points to the matching id in ComboBox3. When there are no
    ''' courses, the lists are left as they were.
    ''' </summary>
    Public Function kisit_dersleri_doldur()

        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            Form15.ComboBox1.Items.Clear()
            Form15.ComboBox2.Items.Clear()
            Form15.ComboBox3.Items.Clear()

            For i As Integer = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                Form15.ComboBox1.Items.Add(TABLO_DERSDataGridView.Rows(i).Cells(1).Value)
                Form15.ComboBox2.Items.Add(TABLO_DERSDataGridView.Rows(i).Cells(1).Value)
                Form15.ComboBox3.Items.Add(TABLO_DERSDataGridView.Rows(i).Cells(0).Value)
            Next
            Form15.ComboBox1.SelectedIndex = 0
            Form15.ComboBox2.SelectedIndex = 0
        End If


        Return (1)
    End Function




    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' With no rows there is no current row to read an id from.
        If DataGridView3.Rows.Count = 0 Then
            Exit Sub
        End If
        If MsgBox("SEÇİLİ OLAN KISITLAMANIZ SİLİNECEKTİR. SİLME İŞLEMİNİ ONAYLIYOR MUSUNUZ?", MsgBoxStyle.YesNo, "SİLME ONAYI") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Deletes by the hidden id of the selected row, then reloads only the type-3 grid.
        TABLO_DERS_VS_DERS_KISITLAMATableAdapter.sil(DataGridView3.CurrentRow.Cells(0).Value)

        arka_arkaya_kisitlama_doldur()

        MsgBox("KISITLAMANIZ BAŞARIYLA SİLİNMİŞTİR", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        If MsgBox("SEÇİLİ OLAN KISITLAMANIZ SİLİNECEKTİR. SİLME İŞLEMİNİ ONAYLIYOR MUSUNUZ?", MsgBoxStyle.YesNo, "SİLME ONAYI") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Same flow as Button2, but for the type-1 grid.
        TABLO_DERS_VS_DERS_KISITLAMATableAdapter.sil(DataGridView1.CurrentRow.Cells(0).Value)

        gun_kisitlama_doldur()

        MsgBox("KISITLAMANIZ BAŞARIYLA SİLİNMİŞTİR", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form15.Label1.Text = "ARKA ARKAYA GELMESİNİ İSTEMEDİĞİNİZ DERSLERİ SEÇİNİZ"
        ' The tag in Label4 tells the dialog which of the two buttons opened it; the lists are
        ' refilled each time before it is shown.
        Form15.Label4.Text = "AA"
        kisit_dersleri_doldur()
        Form15.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form15.Label1.Text = "AYNI GÜNE GELMESİNİ İSTEMEDİĞİNİZ DERSLERİ SEÇİNİZ"
        Form15.Label4.Text = "AG"
        kisit_dersleri_doldur()
        Form15.ShowDialog()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens the tutorial video with the system's default handler; any exception from
        ' Process.Start is caught and ignored, so the form stays open.
        Dim webAddress As String = "http://www.vendor.example/wp-content/uploads/2016/07/kısıtlamalar.mp4"
        Try
            Process.Start(webAddress)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label38_Click(sender As Object, e As EventArgs) Handles Label38.Click
        ' Opens the same video from the label, so clicking either control works.
        Dim webAddress As String = "http://www.vendor.example/wp-content/uploads/2016/07/kısıtlamalar.mp4"
        Try
            Process.Start(webAddress)
        Catch ex As Exception

        End Try
    End Sub
End Class
