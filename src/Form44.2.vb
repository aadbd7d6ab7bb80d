Partial Public Class Form44
    Inherits System.Windows.Forms.Form

    Friend WithEvents BloklarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents derstut As System.Windows.Forms.DataGridView
    Friend WithEvents BranslarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents tabloatamatut As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Running row number for tabloatamatut. It is set in Form44_Load and keeps counting across
    ''' tablo_atama_isle calls.
    ''' </summary>
    Private atamaindex As Integer
    Public Function sinifin_derslerini_bul(ByVal bilsa_sinifid As String)
        Dim i, j As Integer
        Dim kasif_ders_adlari As String = ""
        kasif_ders_idleri = ""
        ' derstut only records which course codes have been seen for this class, so it is cleared
        ' on every call.
        derstut.Rows.Clear()
        Dim dersvarmi As Boolean
        Dim bilsadersid As String
        If BloklarDataGridView.Rows.Count > 0 Then
            For i = 0 To BloklarDataGridView.Rows.Count - 1
                If Trim(BloklarDataGridView.Rows(i).Cells(11).Value) = bilsa_sinifid Then
                    dersvarmi = False
                    bilsadersid = Trim(BloklarDataGridView.Rows(i).Cells(10).Value)
                    If derstut.Rows.Count > 0 Then
                        For j = 0 To derstut.Rows.Count - 1
                            If Trim(derstut.Rows(j).Cells(0).Value) = bilsadersid Then
                                dersvarmi = True
                                Exit For
                            End If
                        Next
                    End If
                    If dersvarmi = False Then
                        ' This fills dersadi and kasifdersid. An unmatched code leaves both empty.
                        kasif_derskodubul(bilsadersid)
                        If kasif_ders_adlari = "" Then
                            kasif_ders_adlari = dersadi
                            kasif_ders_idleri = kasifdersid
                        Else
                            kasif_ders_adlari = kasif_ders_adlari & "~" & dersadi
                            kasif_ders_idleri = kasif_ders_idleri & "~" & kasifdersid
                        End If
                        derstut.Rows.Add(bilsadersid)
                    End If
                End If
            Next
        End If
        Return kasif_ders_adlari
    End Function
    ''' <summary>
    ''' The first matching row wins. The return value is always 1 and carries nothing.
    ''' </summary>
    Public Function kasif_derskodubul(ByVal bilsakod As String)
        Dim i As Integer
        dersadi = ""
        kasifdersid = ""
        If DataGridView2.Rows.Count > 0 Then
            For i = 0 To DataGridView2.Rows.Count - 1
                If Trim(DataGridView2.Rows(i).Cells(0).Value) = bilsakod Then
                    dersadi = Trim(DataGridView2.Rows(i).Cells(1).Value)
                    kasifdersid = Trim(DataGridView2.Rows(i).Cells(5).Value)
                    Exit For
                End If
            Next
        End If
        Return 1
    End Function
    Public Function kasif_sinifkodubul(ByVal bilsakod As String)
        Dim i As Integer
        sinifadi = ""
        kasifsinifid = ""
        If DataGridView3.Rows.Count > 0 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                If Trim(DataGridView3.Rows(i).Cells(0).Value) = bilsakod Then
                    sinifadi = Trim(DataGridView3.Rows(i).Cells(1).Value)
                    kasifsinifid = Trim(DataGridView3.Rows(i).Cells(11).Value)
                    Exit For
                End If
            Next
        End If
        Return 1
    End Function
    Public Function kasif_ogretmenkodubul(ByVal bilsakod As String)
        Dim i As Integer
        ogretmenadi = ""
        kasifogretmenid = ""
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                If Trim(DataGridView1.Rows(i).Cells(0).Value) = bilsakod Then
                    ogretmenadi = Trim(DataGridView1.Rows(i).Cells(1).Value)
                    kasifogretmenid = Trim(DataGridView1.Rows(i).Cells(6).Value)
                    Exit For
                End If
            Next
        End If
        Return 1
    End Function
    Public Function brans_bul(ByVal bkod As String)
        Dim i As Integer
        ' An unknown subject-area code comes back unchanged rather than empty.
        Dim bransadi As String = bkod
        If BranslarDataGridView.Rows.Count > 0 Then
            For i = 0 To BranslarDataGridView.Rows.Count - 1
                If Trim(BranslarDataGridView.Rows(i).Cells(0).Value) = bkod Then
                    bransadi = Trim(BranslarDataGridView.Rows(i).Cells(1).Value)
                    Exit For
                End If
            Next
        End If
        Return bransadi
    End Function
    Public Function adim1_doldur(ByVal ogretmen As String, ByVal ders As String, ByVal sinif As String)
        Dim i As Integer
        Dim dbesitmi As Char
        Dim eklendimi As Boolean
        ' A course name containing "___" is marked "E", anything else "H".
        If ders.IndexOf("___") = -1 Then
            dbesitmi = "H"
        Else
            dbesitmi = "E"
        End If
        If ADIM1.Rows.Count = 0 Then
            ADIM1.Rows.Add(sinif, ders, ogretmen, dbesitmi)
        Else
            eklendimi = False
            For i = 0 To ADIM1.Rows.Count - 1
                ' The same class, course and teacher triple is added only once.
                If Trim(ADIM1.Rows(i).Cells(0).Value) = sinif And Trim(ADIM1.Rows(i).Cells(1).Value) = ders And Trim(ADIM1.Rows(i).Cells(2).Value) = ogretmen Then
                    eklendimi = True
                    Exit For
                End If
            Next
            If eklendimi = False Then
                ADIM1.Rows.Add(sinif, ders, ogretmen, dbesitmi)
            End If
        End If
        Return 1
    End Function
    Public Function adim2_doldur(ByVal ogretmen As String, ByVal ders As String, ByVal sinif As String, ByVal secmelimi As String)
        Dim i As Integer
        Dim ic_saat As Integer
        Dim dangel As String
        Dim eklendi As Boolean
        If ADIM2.Rows.Count = 0 Then
            ADIM2.Rows.Add(sinif, ders, ogretmen, secmelimi, "1")
        Else
            eklendi = False
            For i = 0 To ADIM2.Rows.Count - 1
                ' Rows are merged on class and course alone. There is no Exit For, so every
                ' matching row gets the new teacher.
                If Trim(ADIM2.Rows(i).Cells(0).Value) = sinif And Trim(ADIM2.Rows(i).Cells(1).Value) = ders Then
                    ' Cell 4 goes up only when a new teacher is appended. For example, teachers A
                    ' then B give "A~B" and 2, while a repeat of A changes nothing.
                    If icinde_varmi(Trim(ADIM2.Rows(i).Cells(2).Value), ogretmen) = False Then
                        dangel = Trim(ADIM2.Rows(i).Cells(2).Value) & "~" & ogretmen
                        ic_saat = CInt(Val(ADIM2.Rows(i).Cells(4).Value))
                        ic_saat = ic_saat + 1
                        ADIM2.Rows(i).Cells(2).Value = dangel
                        ADIM2.Rows(i).Cells(4).Value = ic_saat
                        eklendi = True
                    Else
                        eklendi = True
                    End If
                End If
            Next
            If eklendi = False Then
                ' secmelimi is taken from the first call for a class and course. Later calls do
                ' not change it.
                ADIM2.Rows.Add(sinif, ders, ogretmen, secmelimi, "1")
            End If
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Matches whole "~"-separated entries only. "A~B" contains "B" but not "AB".
    ''' </summary>
    Public Function icinde_varmi(ByVal samanlik As String, ByVal igne As String)
        Dim i As Integer
        Dim koccount As Integer = 0
        Dim abc(11) As String
        For Each c As Char In samanlik
            If c = "~" Then
                koccount = koccount + 1
            End If
        Next
        icinde_varmi = False
        If koccount = 0 Then
            If samanlik = igne Then
                icinde_varmi = True
            End If
        End If
        If koccount > 0 Then
            ' Split replaces the 12-slot array, so any number of entries is handled. koccount is
            ' the last index.
            abc = Split(samanlik, "~")
            For i = 0 To koccount
                If abc(i) = igne Then
                    icinde_varmi = True
                End If
            Next
        End If
        Return icinde_varmi
    End Function
    Public Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt += 1
        Next
        Return cnt
    End Function
    Public Function tablo_atama_isle(ByVal sodid As String, ByVal dersid As String)
        Dim i, j As Integer
        Dim sdersler(40) As String
        Dim sdersstring As String = ""
        If DataGridView2.Rows.Count > 0 Then
            For i = 0 To DataGridView2.Rows.Count - 1
                ' No Exit For here, so the last row with this id supplies the string.
                If Trim(DataGridView2.Rows(i).Cells(5).Value) = dersid Then
                    sdersstring = Trim(DataGridView2.Rows(i).Cells(9).Value)
                End If
            Next
        End If
        If Len(sdersstring) > 0 Then
            ' Each "+"-separated part gets its own row. For example, "x+y" with atamaindex 5 adds
            ' rows 5 and 6 and leaves the counter at 7.
            sdersler = Split(sdersstring, "+")
            j = CountCharacter(sdersstring, "+"c)
            For i = 0 To j
                tabloatamatut.Rows.Add(atamaindex, sodid, sdersler(i))
                atamaindex = atamaindex + 1
            Next
        End If
        Return 1
    End Function
    ''' <summary>
    ''' This is the only place the counter is set back to 1.
    ''' </summary>
    Private Sub Form44_Load(sender As System.Object, e As System.EventArgs)
        'DİKKAT DİKKAT BURADA PROGRAM İÇİN ZORUNLU OLARAK BELİRMLEME YAPILIYOR
        'BURADAKİ ESKİ ATAMALARIN ÇALIŞMAYACAĞI
        atamaindex = 1
    End Sub

    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        My.Forms.Form45.ShowDialog()
    End Sub

End Class
