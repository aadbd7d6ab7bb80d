' Orders and filters Form11's class lists. Sorting of DataGridView4 uses a comparer that ranks
' cells first by the number formed from all their digits, then by their other characters. Typing
' in TextBox1 rebuilds DataGridView3 from the DataGridView4 rows whose second column contains the
' text. It then reloads the current class and shows the row count.
Imports Microsoft.VisualBasic.Strings

Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView4_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView4.SortCompare
        Dim ch1() As Char
        Dim ch2() As Char
        ch1 = Convert.ToString(e.CellValue1).ToCharArray
        ch2 = Convert.ToString(e.CellValue2).ToCharArray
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

        ' All digits anywhere in the text are joined into one number, and the other characters
        ' into one string, so "A1B2" gives 12 and "AB". A text with no digits counts as 0, and a
        ' digit run beyond Integer range makes CInt throw.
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

        ' The number decides first: "10A" against "9B" gives 1, so "9B" sorts first. Only equal
        ' numbers, as with "A5" and "B5", fall back to comparing the remaining characters.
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

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim i, j As Integer
        If DataGridView4.Rows.Count > 0 Then
            ' SelectionChanged is held off while the list is refilled (a cleared list has no current row, an added row
            ' may not hold its cells yet); then the class of the current row is loaded.
            islemyap = False
            DataGridView3.Rows.Clear()
            i = 0
            While i <= DataGridView4.Rows.Count - 1
                j = 1
                ' InStr returns 0 when the text is absent. Both sides are trimmed and lowercased,
                ' so the match ignores case and outer spaces. An empty filter matches every row.
                If InStr(j, Trim(LCase(DataGridView4.Rows(i).Cells(1).Value)), Trim(LCase(TextBox1.Text))) <> 0 Then
                    DataGridView3.Rows.Add(DataGridView4.Rows(i).Cells(0).Value, DataGridView4.Rows(i).Cells(1).Value, DataGridView4.Rows(i).Cells(2).Value, DataGridView4.Rows(i).Cells(3).Value)
                End If
                i = i + 1
            End While
            islemyap = True
            If DataGridView3.CurrentRow IsNot Nothing Then sinif_sec()
        End If
        Label8.Text = "Sınıf Sayısı: " & DataGridView3.Rows.Count
    End Sub
End Class
