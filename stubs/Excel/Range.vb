' Stands in for Excel's Range, Font and Borders (see Application.vb): a block of cells on a sheet. Value sets the
' cells; Select, Copy, Clear and Merge act as in Excel; the formatting set on it is kept without effect on the
' text file.
Namespace Global.Excel

    Public Class Range

        Friend Const SonSatir As Integer = 1048576, SonSutun As Integer = 16384
        Friend ReadOnly Sayfa As Worksheet
        Friend ReadOnly Satir1, Sutun1, Satir2, Sutun2 As Integer

        Friend Sub New(sayfa As Worksheet, satir1 As Integer, sutun1 As Integer, satir2 As Integer, sutun2 As Integer)
            Me.Sayfa = sayfa
            Me.Satir1 = satir1 : Me.Sutun1 = sutun1 : Me.Satir2 = satir2 : Me.Sutun2 = sutun2
        End Sub

        ' "AY" -> 51
        Friend Shared Function SutunNo(harf As String) As Integer
            Dim no = 0
            For Each h In UCase(harf)
                no = no * 26 + AscW(h) - 64
            Next
            Return no
        End Function

        ' "BX10" -> {10, 76}
        Friend Shared Function Adres(hucre As String) As Integer()
            Dim i = 0
            Do While Char.IsLetter(hucre(i))
                i += 1
            Loop
            Return {CInt(hucre.Substring(i)), SutunNo(hucre.Substring(0, i))}
        End Function

        Public Property Value As Object
            Get
                Return Sayfa.Deger(Satir1, Sutun1)
            End Get
            Set(value As Object)
                For r = Satir1 To Satir2
                    For c = Sutun1 To Sutun2
                        Sayfa.Ata(r, c, value)
                    Next
                Next
            End Set
        End Property

        Public Sub [Select]()
            Sayfa.Secim = Me
        End Sub

        Public Sub Copy()
            Sayfa.Kopya = Me
        End Sub

        ' Clears values and formats; formats are not kept on the sheet, so only the values go.
        Public Sub Clear()
            For Each sira In Sayfa.Hucreler
                If sira.Key >= Satir1 AndAlso sira.Key <= Satir2 Then
                    sira.Value.Keys.Where(Function(c) c >= Sutun1 AndAlso c <= Sutun2).ToList().ForEach(Sub(c) sira.Value.Remove(c))
                End If
            Next
        End Sub

        Public Sub Merge()
            MergeCells = True
        End Sub

        Public Property MergeCells As Boolean
        Public Property HorizontalAlignment As Object
        Public Property ColumnWidth As Object
        Public Property RowHeight As Object
        Public Property WrapText As Object
        Public Property PageBreak As Object
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property Borders As New Borders

    End Class

    Public Class Font
        Public Property Size As Object
    End Class

    Public Class Borders
        Public Property Color As Object
    End Class

End Namespace
