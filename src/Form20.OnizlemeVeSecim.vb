' Copies the rows checked in DataGridView3 into DataGridView1 and then opens one of three forms as
' a modal dialog, one form per button. Each of those three buttons clears DataGridView1 first, so
' it holds only the current selection when the dialog opens. Five entry fields are written to the
' per-user settings store under fixed keys. Two labels check or uncheck every row and set or clear
' the row highlight colors to match.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each checked row is added with its trimmed values in the order cell 2, cell 1, then cells 3
    ''' to 6. j counts the added rows so that an empty selection can be caught after the loop.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        DataGridView1.Rows.Clear()
        Dim j As Integer = 0
        For i = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(1).Value), Trim(DataGridView3.Rows(i).Cells(3).Value), Trim(DataGridView3.Rows(i).Cells(4).Value), Trim(DataGridView3.Rows(i).Cells(5).Value), Trim(DataGridView3.Rows(i).Cells(6).Value))
                j += 1
            End If
        Next
        ' With nothing checked, DataGridView1 is left empty, because it was already cleared, and
        ' Form21 does not open.
        If j = 0 Then MsgBox("Hiçbir Öğretmen Seçmemişsiniz.", , "UYARI") : Exit Sub
        Form21.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same selection copy as Button5_Click, but it ends by opening Form22.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        DataGridView1.Rows.Clear()
        Dim j As Integer = 0
        For i = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(1).Value), Trim(DataGridView3.Rows(i).Cells(3).Value), Trim(DataGridView3.Rows(i).Cells(4).Value), Trim(DataGridView3.Rows(i).Cells(5).Value), Trim(DataGridView3.Rows(i).Cells(6).Value))
                j += 1
            End If
        Next
        If j = 0 Then MsgBox("Hiçbir Öğretmen Seçmemişsiniz.", , "UYARI") : Exit Sub
        Form22.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same selection copy again, ending with Form23.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        DataGridView1.Rows.Clear()
        Dim j As Integer = 0
        For i = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(1).Value), Trim(DataGridView3.Rows(i).Cells(3).Value), Trim(DataGridView3.Rows(i).Cells(4).Value), Trim(DataGridView3.Rows(i).Cells(5).Value), Trim(DataGridView3.Rows(i).Cells(6).Value))
                j += 1
            End If
        Next
        If j = 0 Then MsgBox("Hiçbir Öğretmen Seçmemişsiniz.", , "UYARI") : Exit Sub
        Form23.ShowDialog()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The picker text is converted implicitly to Date, so text that cannot be parsed as a date
        ' throws here, before anything is saved.
        Dim S1 As Date = DateTimePicker1.Text
        Dim S2 As String = TextBox1.Text
        Dim S3 As String = TextBox2.Text
        ' TextBox4 is stored as Sis4 and TextBox3 as Sis5, so the key order does not follow the
        ' control numbers.
        Dim S4 As String = TextBox4.Text
        Dim S5 As String = TextBox3.Text
        ' SaveSetting writes to the Visual Basic per-user settings area under application
        ' "win_bing" and section "Module", replacing any earlier values.
        SaveSetting("win_bing", "Module", "Sis1", S1)
        SaveSetting("win_bing", "Module", "Sis2", S2)
        SaveSetting("win_bing", "Module", "Sis3", S3)
        SaveSetting("win_bing", "Module", "Sis4", S4)
        SaveSetting("win_bing", "Module", "Sis5", S5)
        MsgBox("Bilgileriniz Başarıyla Kaydedildi", , "İşlem Başarılı")
    End Sub

    ''' <summary>
    ''' Checks every row and colors cells 0 and 1 with SecAnaRenk and SecAltRenk. Label12_Click
    ''' undoes this.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        If DataGridView3.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(i).Cells(0).Value = True
                DataGridView3.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView3.Rows(i).Cells(1).Style.BackColor = SecAltRenk
            Next
        End If
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        If DataGridView3.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(i).Cells(0).Value = False
                ' Color.Empty clears the cell's own color, so the cell falls back to its inherited
                ' style.
                DataGridView3.Rows(i).Cells(0).Style.BackColor = Color.Empty
                DataGridView3.Rows(i).Cells(1).Style.BackColor = Color.Empty
            Next
        End If
    End Sub
End Class
