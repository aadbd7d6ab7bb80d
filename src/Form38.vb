''' <summary>
''' Shows each course from Form4's list beside a swatch of its stored color and can recolor every
''' course at once. Button1_Click gives row i the color renk_bul(i) and writes it through Form4's
''' table adapter, keyed by the course id in cell 0. It then reloads Form4's list before this one,
''' because dersleri_listele copies rows from Form4's grid.
''' </summary>
Public Class Form38

    ''' <summary>
    ''' Dersler Form4'teki listeden (ada gore sirali) renkleriyle aktarilir.
    ''' </summary>
    Function dersleri_listele()
        ' Clearing first keeps row i here aligned with row i of Form4's grid, which the color line
        ' below relies on. The return value is always 1.
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To Form4.DataGridView1.Rows.Count - 1
            DataGridView1.Rows.Add(Form4.DataGridView1.Rows(i).Cells(0).Value, Form4.DataGridView1.Rows(i).Cells(3).Value, "")
            ' Cell 1 of Form4's grid holds the color as an ARGB integer, the form Button1_Click
            ' stores it in.
            DataGridView1.Rows(i).Cells(2).Style.BackColor = Color.FromArgb(Form4.DataGridView1.Rows(i).Cells(1).Value)
        Next
        Return 1
    End Function

    ''' <summary>
    ''' sira. ders icin acik bir renk: tonlar altin aci (137.5 derece) ile dagitilir, boylece
    ''' listede yan yana gelen dersler birbirinden uzak renkler alir.
    ''' </summary>
    Function renk_bul(ByVal sira As Integer) As Color
        Dim ton As Double = (sira * 137.508) Mod 360
        ' HSV to RGB with value 0.95 and saturation 0.45: c is the chroma, x the middle component
        ' and m the offset added to all three. For example, sira 1 gives hue 137.5, which is
        ' sector 2, and so RGB (133, 242, 165).
        Dim c As Double = 0.95 * 0.45
        Dim x As Double = c * (1 - Math.Abs((ton / 60) Mod 2 - 1))
        Dim m As Double = 0.95 - c
        Dim r, g, b As Double
        Select Case Int(ton / 60)
            Case 0 : r = c : g = x
            Case 1 : r = x : g = c
            Case 2 : g = c : b = x
            Case 3 : g = x : b = c
            Case 4 : r = x : b = c
            Case Else : r = c : b = x
        End Select
        Return Color.FromArgb(CInt((r + m) * 255), CInt((g + m) * 255), CInt((b + m) * 255))
    End Function

    Private Sub Form38_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dersleri_listele()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("KAYITLI HİÇBİR DERSİNİZ BULUNMAMAKTADIR.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        If MsgBox("TÜM DERSLERİNİZİN RENKLERİ DEĞİŞECEKTİR. DEVAM ETMEK İSTEDİĞİNİZDEN EMİN MİSİNİZ?", vbYesNo, "ONAY ALMA") = vbNo Then Exit Sub
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Form4.TABLO_DERSTableAdapter.renk_guncelle(renk_bul(i).ToArgb(), CInt(DataGridView1.Rows(i).Cells(0).Value))
        Next
        Form4.dersleri_listele()
        dersleri_listele()
        MsgBox("DERSLERİNİZ BAŞARIYLA RENKLENDİRİLDİ", vbOKOnly, "İŞLEM BAŞARILI")
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Secim vurgusu renkleri ortmesin
        DataGridView1.ClearSelection()
    End Sub
End Class
