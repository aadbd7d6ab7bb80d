''' <summary>
''' Lets the user pick a record in DataGridView3 to receive the class chosen in Form11. A
''' double-click loads that record through Form11's table adapter and writes Form11.secilisinifkodu
''' into its first free slot of ten. It then raises the record's count, saves it, refreshes Form11's
''' class view and closes. On load the list is sorted by its fourth column through the same
''' digits-then-letters comparer that Form11 uses.
''' </summary>
Public Class Form12

    Private Sub DataGridView3_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick
        Dim satir = e.RowIndex
        Dim sinif1, sinif2, sinif3, sinif4, sinif5, sinif6, sinif7, sinif8, sinif9, sinif10, sinifsayisi As String
        ' Column 0 holds the record's key and column 1 its current count. The count is raised in
        ' advance, so 3 becomes "4", and it is put back unchanged when no slot is free.
        sinifsayisi = DataGridView3.Rows(satir).Cells(1).Value + 1
        Form11.TABLO_SODTableAdapter.indexe_gore_bul(Form11.PeryodDataSet.TABLO_SOD, DataGridView3.Rows(satir).Cells(0).Value)
        ' Row 0 of Form11's grid is read as the record just looked up, so the lookup must leave
        ' that record first. The ten slots sit in columns 11 to 15 and 22 to 26.
        sinif1 = Form11.TABLO_SODDataGridView.Rows(0).Cells(11).Value
        sinif10 = Form11.TABLO_SODDataGridView.Rows(0).Cells(12).Value
        sinif9 = Form11.TABLO_SODDataGridView.Rows(0).Cells(13).Value
        sinif8 = Form11.TABLO_SODDataGridView.Rows(0).Cells(14).Value
        sinif7 = Form11.TABLO_SODDataGridView.Rows(0).Cells(15).Value
        sinif6 = Form11.TABLO_SODDataGridView.Rows(0).Cells(22).Value
        sinif5 = Form11.TABLO_SODDataGridView.Rows(0).Cells(23).Value
        sinif4 = Form11.TABLO_SODDataGridView.Rows(0).Cells(24).Value
        sinif3 = Form11.TABLO_SODDataGridView.Rows(0).Cells(25).Value
        sinif2 = Form11.TABLO_SODDataGridView.Rows(0).Cells(26).Value
        ' "-1" marks a free slot, and only the first in column order is filled. With none free,
        ' the slots and the count stay the same.
        If sinif1 = "-1" Then
            sinif1 = Form11.secilisinifkodu
        ElseIf sinif10 = "-1" Then
            sinif10 = Form11.secilisinifkodu
        ElseIf sinif9 = "-1" Then
            sinif9 = Form11.secilisinifkodu
        ElseIf sinif8 = "-1" Then
            sinif8 = Form11.secilisinifkodu
        ElseIf sinif7 = "-1" Then
            sinif7 = Form11.secilisinifkodu
        ElseIf sinif6 = "-1" Then
            sinif6 = Form11.secilisinifkodu
        ElseIf sinif5 = "-1" Then
            sinif5 = Form11.secilisinifkodu
        ElseIf sinif4 = "-1" Then
            sinif4 = Form11.secilisinifkodu
        ElseIf sinif3 = "-1" Then
            sinif3 = Form11.secilisinifkodu
        ElseIf sinif2 = "-1" Then
            sinif2 = Form11.secilisinifkodu
        Else
            sinifsayisi = DataGridView3.Rows(satir).Cells(1).Value
        End If
        ' Slots are passed in the order they were read, columns 11 to 15 then 22 to 26. Each slot
        ' and the count must hold integer text, or CInt throws.
        Form11.TABLO_SODTableAdapter.sinif_guncelle(CInt(sinif1), CInt(sinif10), CInt(sinif9), CInt(sinif8), CInt(sinif7), CInt(sinif6), CInt(sinif5), CInt(sinif4), CInt(sinif3), CInt(sinif2), CInt(sinifsayisi), DataGridView3.Rows(satir).Cells(0).Value)
        ' Form11 reloads its current class so the new assignment shows there before this form
        ' closes.
        Form11.sinif_sec()
        Close()
    End Sub

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sorting by column 3 goes through DataGridView3_SortCompare below, so the list opens
        ' ordered by the number inside each cell, then by its letters.
        DataGridView3.Sort(DataGridView3.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub DataGridView3_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare
        Dim ch1() As Char
        Dim ch2() As Char
        ' ToString is called on the cell value itself, so unlike Form11's comparer, a cell holding
        ' Nothing raises an exception here rather than counting as empty text.
        ch1 = e.CellValue1.ToString.ToCharArray
        ch2 = e.CellValue2.ToString.ToCharArray
        Dim ch3, ch4 As Char
        Dim sayi1, sayi2 As Integer
        Dim str1, str2 As String
        str1 = ""
        str2 = ""
        sayi1 = 0
        sayi2 = 0
        Dim str1_sayi, str1_sayisiz As String
        str1_sayi = ""
        str1_sayisiz = ""

        For Each ch3 In ch1
            If Char.IsDigit(ch3) Then
                str1_sayi = str1_sayi + ch3
            Else
                str1_sayisiz = str1_sayisiz + ch3
            End If
        Next
        str1 = str1_sayisiz

        If str1_sayi <> "" Then
            sayi1 = CInt(str1_sayi)
        End If

        str1_sayi = ""
        str1_sayisiz = ""

        For Each ch4 In ch2

            If Char.IsDigit(ch4) Then
                str1_sayi = str1_sayi + ch4
            Else
                str1_sayisiz = str1_sayisiz + ch4
            End If
        Next
        str2 = str1_sayisiz

        If str1_sayi <> "" Then
            sayi2 = CInt(str1_sayi)
        End If

        If sayi1 = sayi2 Then
            e.SortResult = String.Compare(str1, str2)
        End If

        If sayi1 > sayi2 Then
            e.SortResult = 1
        End If

        If sayi2 > sayi1 Then
            e.SortResult = -1
        End If

        e.Handled = True
    End Sub

End Class
