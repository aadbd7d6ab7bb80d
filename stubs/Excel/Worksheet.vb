' Stands in for Excel's Worksheet and PageSetup (see Application.vb): the sheet keeps the cell values, the
' selection and the block last copied; Paste puts that block's values at the selection; Yaz writes the export.
' Page setup is kept without effect on the text file.
Namespace Global.Excel

    Public Class Worksheet

        ' Row -> (column -> value) for the cells that hold a value.
        Friend ReadOnly Hucreler As New Dictionary(Of Integer, Dictionary(Of Integer, Object))
        Friend Secim As Range
        Friend Kopya As Range

        Public ReadOnly Property PageSetup As New PageSetup

        Public Function Rows(satir As Integer) As Range
            Return New Range(Me, satir, 1, satir, Range.SonSutun)
        End Function

        ' The copied block, empty cells included, lands with its top-left corner on the selection's.
        Public Sub Paste()
            Dim k = Kopya, s = Secim
            Dim degerler(k.Satir2 - k.Satir1, k.Sutun2 - k.Sutun1) As Object
            For r = 0 To k.Satir2 - k.Satir1
                For c = 0 To k.Sutun2 - k.Sutun1
                    degerler(r, c) = Deger(k.Satir1 + r, k.Sutun1 + c)
                Next
            Next
            For r = 0 To k.Satir2 - k.Satir1
                For c = 0 To k.Sutun2 - k.Sutun1
                    Ata(s.Satir1 + r, s.Sutun1 + c, degerler(r, c))
                Next
            Next
        End Sub

        Friend Function Deger(satir As Integer, sutun As Integer) As Object
            Dim sira As Dictionary(Of Integer, Object) = Nothing
            Deger = Nothing
            If Hucreler.TryGetValue(satir, sira) Then sira.TryGetValue(sutun, Deger)
        End Function

        Friend Sub Ata(satir As Integer, sutun As Integer, deger As Object)
            If Not Hucreler.ContainsKey(satir) Then Hucreler(satir) = New Dictionary(Of Integer, Object)
            If deger Is Nothing Then Hucreler(satir).Remove(sutun) Else Hucreler(satir)(sutun) = deger
        End Sub

        ' One line per row down to the last row used, cells separated by tabs; line breaks and tabs inside a
        ' cell become spaces.
        Friend Sub Yaz(dosya As String)
            Dim satirlar As New List(Of String)
            Dim sonSatir = Hucreler.Where(Function(h) h.Value.Count > 0).Select(Function(h) h.Key).DefaultIfEmpty(0).Max()
            For r = 1 To sonSatir
                Dim sira As Dictionary(Of Integer, Object) = Nothing
                Dim hucre As New List(Of String)
                If Hucreler.TryGetValue(r, sira) AndAlso sira.Count > 0 Then
                    For c = 1 To sira.Keys.Max()
                        hucre.Add(RTrim(CStr(If(Deger(r, c), "")).Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")))
                    Next
                End If
                satirlar.Add(String.Join(vbTab, hucre))
            Next
            IO.File.WriteAllLines(dosya, satirlar)
        End Sub

    End Class

    Public Class PageSetup
        Public Property TopMargin As Object
        Public Property BottomMargin As Object
        Public Property Orientation As Object
        Public Property Zoom As Object
        Public Property FitToPagesWide As Object
        Public Property FitToPagesTall As Object
    End Class

End Namespace
