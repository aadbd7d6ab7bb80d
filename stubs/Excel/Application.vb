' Stands in for Microsoft Excel's automation server, the "Excel.Application" object that the reports make with
' CreateObject (there is no COM here: Microsoft.VisualBasic's CreateObject makes the class whose ProgId, or full
' name, is the one asked for). One workbook with one sheet that keeps the cells; when the program sets
' Visible = True, the active sheet is written to KitapN.txt (tab-separated, N = the first number not yet used) in
' the working folder, so a person can read the export.
Namespace Global.Excel

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application

        Public ReadOnly Property Workbooks As New Workbooks
        Private Gorunur As Boolean

        ' Cells, Columns, Range and Selection act on the active sheet: the first sheet of the last workbook added.
        Private ReadOnly Property EtkinSayfa As Worksheet
            Get
                Return Workbooks.Son.Worksheets(1)
            End Get
        End Property

        Public Function Cells(satir As Integer, sutun As Integer) As Range
            Return New Range(EtkinSayfa, satir, sutun, satir, sutun)
        End Function

        Public Function Columns(harf As String) As Range
            Dim sutun = Global.Excel.Range.SutunNo(harf)
            Return New Range(EtkinSayfa, 1, sutun, Global.Excel.Range.SonSatir, sutun)
        End Function

        ' Range("A1:B2"), or Range(Cells(..), Cells(..)): the block from the first cell to the second.
        Public Function Range(hucre1 As Object, Optional hucre2 As Object = Nothing) As Range
            If TypeOf hucre1 Is String Then
                Dim uclar = CStr(hucre1).Split(":"c)
                Dim bas = Global.Excel.Range.Adres(uclar(0)), son = Global.Excel.Range.Adres(uclar(uclar.Length - 1))
                Return New Range(EtkinSayfa, bas(0), bas(1), son(0), son(1))
            End If
            Dim a As Range = hucre1, b As Range = If(hucre2, hucre1)
            Return New Range(EtkinSayfa, Math.Min(a.Satir1, b.Satir1), Math.Min(a.Sutun1, b.Sutun1), Math.Max(a.Satir2, b.Satir2), Math.Max(a.Sutun2, b.Sutun2))
        End Function

        Public ReadOnly Property Selection As Range
            Get
                Return EtkinSayfa.Secim
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return Gorunur
            End Get
            Set(value As Boolean)
                If value AndAlso Not Gorunur Then
                    Dim n = 1
                    Do While IO.File.Exists(IO.Path.Combine(CurDir(), "Kitap" & n & ".txt"))
                        n += 1
                    Loop
                    EtkinSayfa.Yaz(IO.Path.Combine(CurDir(), "Kitap" & n & ".txt"))
                End If
                Gorunur = value
            End Set
        End Property

        ' An unsaved workbook is dropped without asking, so Quit only discards it.
        Public Property DisplayAlerts As Boolean = True

        Public Sub Quit()
        End Sub

    End Class

    Public Class Workbooks

        Private ReadOnly Kitaplar As New List(Of Workbook)

        Friend ReadOnly Property Son As Workbook
            Get
                Return Kitaplar(Kitaplar.Count - 1)
            End Get
        End Property

        Public Function Add() As Workbook
            Kitaplar.Add(New Workbook)
            Return Son
        End Function

    End Class

    ' A new workbook holds one sheet.
    Public Class Workbook

        Private ReadOnly Sayfalar As Worksheet() = {New Worksheet}

        Public Function Worksheets(index As Integer) As Worksheet
            Return Sayfalar(index - 1)
        End Function

    End Class

End Namespace
