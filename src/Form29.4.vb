Partial Public Class Form29
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabloatamatut As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

    Public atamaindex As Integer
    Function tablo_atama_isle(ByVal sodid As String, ByVal dersid As String)

        Dim B1() As String = New String(40) {}
        Dim ii As Integer
        Dim topp As Integer
        Dim atamas As String = ""

        If (DataGridView2.Rows.Count) > 0 Then
            For ii = 0 To DataGridView2.Rows.Count - 1
                If (Trim(DataGridView2.Rows(ii).Cells(0).Value) = dersid) Then
                    ' If several rows share this dersid, the last matching row's column 4 is used.
                    atamas = Trim(DataGridView2.Rows(ii).Cells(4).Value)
                End If
            Next
        End If

        If (Len(atamas) > 0) Then
            B1 = Split(atamas, "+")
            ' Split keeps empty parts, so the plus count plus one always equals B1's length. For
            ' example, "A+B+C" has 2 pluses and gives 3 rows. "A++B" also gives 3 rows, the middle
            ' one with empty text.
            topp = CountCharacter(atamas, "+"c)
            For ii = 0 To topp
                ' atamaindex keeps counting across calls and is reset to 1 only when the form
                ' loads, so the numbers stay unique within one session.
                tabloatamatut.Rows.Add(atamaindex, sodid, B1(ii))
                atamaindex = atamaindex + 1
            Next ii
        End If

        Return 1

    End Function

    Private Sub Form29_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        atamaindex = 1

    End Sub


    Private Sub DataGridView2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick

        Dim srno As Integer = (e.RowIndex)

        ' A header-row double-click gives RowIndex -1 and is ignored.
        If srno > (-1) Then

            Form30.Label2.Text = DataGridView2.Rows(srno).Cells(3).Value
            Form30.Label8.Text = DataGridView2.Rows(srno).Cells(1).Value
            Form30.TextBox1.Text = ""
            Form30.Label6.Text = srno
            Form30.nerden.Text = "progmatic"

            Form30.ShowDialog()
        End If

    End Sub

    Private Sub DataGridView3_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick

        Dim srno As Integer = (e.RowIndex)

        If srno > (-1) Then

            Form31.Label9.Text = DataGridView3.Rows(srno).Cells(1).Value
            Form31.satirno.Text = srno
            Form31.nerden.Text = "progmatic"
            Form31.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Field order and the VBFixedString widths fix the record layout: 292 chars here, 7060 in
    ''' Ogretmenler and 1364 in Siniflar. Reordering or resizing a field shifts every field after
    ''' it.
    ''' </summary>
    Public Structure Dersler
        <VBFixedString(29)> Public Enbas As String
        <VBFixedString(1)> Public uzunluk_dersadi As String
        <VBFixedString(30)> Public dersadi As String
        <VBFixedString(1)> Public uzunluk_derskisaad As String
        <VBFixedString(231)> Public kisaad As String
    End Structure

    Public Structure Ogretmenler
        <VBFixedString(9)> Public Enbas As String
        <VBFixedString(20)> Public tc As String
        <VBFixedString(1)> Public uzunluk_ad As String
        <VBFixedString(30)> Public adsoyad As String
        <VBFixedString(1)> Public uzunluk_kisaad As String
        <VBFixedString(12)> Public kisaad As String
        <VBFixedString(1)> Public uzunluk_brans As String
        <VBFixedString(72)> Public brans As String
        <VBFixedString(35)> Public mail As String
        <VBFixedString(30)> Public sosyal As String
        <VBFixedString(6849)> Public kalan As String
    End Structure

    Public Structure Siniflar
        <VBFixedString(29)> Public Enbas As String
        <VBFixedString(1)> Public uzunluk_sinifadi As String
        <VBFixedString(8)> Public sinifadi As String
        <VBFixedString(1326)> Public kalan As String
    End Structure

End Class
