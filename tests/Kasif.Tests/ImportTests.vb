' Import from other programs (issue 12): Form28 opens Form44 (BILSA's HDP02.mdb) and Form29 (Progmatic's .prg files).
Imports System.IO
Imports Mono.Data.Sqlite

Public Class ImportTests

    ' A record of n bytes; Int puts a 4-byte integer, Yazi a length byte and the text (Form29.4.vb's structures).
    Private Class Kayit
        Public B() As Byte
        Sub New(n As Integer)
            ReDim B(n - 1)
        End Sub
        Function Int(ofs As Integer, v As Integer) As Kayit
            BitConverter.GetBytes(v).CopyTo(B, ofs)
            Return Me
        End Function
        Function Yazi(ofs As Integer, s As String) As Kayit
            B(ofs) = s.Length
            Text.Encoding.ASCII.GetBytes(s).CopyTo(B, ofs + 1)
            Return Me
        End Function
    End Class

    Private Sub Yaz(klasor As String, ad As String, ParamArray kayitlar As Kayit())
        File.WriteAllBytes(Path.Combine(klasor, ad), kayitlar.SelectMany(Function(k) k.B).ToArray())
    End Sub

    ' Progmatic's folder C:\alfabe\Progmatic\01\ as MONO_IOMAP=all finds it: under the working folder.
    Private Function Progmatic(dir As String) As String
        Dim klasor = Path.Combine(dir, "C:", "alfabe", "Progmatic", "01")
        Directory.CreateDirectory(klasor)
        Yaz(klasor, "lesson.prg", New Kayit(292).Int(0, 11).Yazi(29, "MATEMATIK").Yazi(60, "MAT").Int(76, 4).Int(116, 2).Int(120, 2),
                                  New Kayit(292).Int(0, 12).Yazi(29, "FIZIK").Yazi(60, "FIZ").Int(76, 2).Int(116, 1).Int(120, 1))
        Yaz(klasor, "clss.prg", New Kayit(1364).Int(0, 21).Yazi(29, "9-A"), New Kayit(1364).Int(0, 22).Yazi(29, "9-B"))
        Dim ogretmen = Function(id As Integer, ad As String, kisa As String, brans As String)
                           Dim k = New Kayit(7060).Int(0, id).Yazi(29, ad).Yazi(60, kisa).Yazi(73, brans)
                           For g = 0 To 4
                               For s = 0 To 15
                                   k.B(336 + 18 * g + s) = If(id = 31 And g = 0 And s < 2, 0, 1)
                               Next
                           Next
                           Return k
                       End Function
        Yaz(klasor, "teacher.prg", ogretmen(31, "ALI AK", "AA", "MATEMATIK"), ogretmen(32, "ZEHRA CELIK", "ZC", "FIZIK"))
        Dim ortak = Function(ders As Integer, saat As Integer, siniflar As Integer(), ogretmenler As Integer(), son As Integer)
                        Dim k = New Kayit(2764).Int(8, ders).Int(12, saat).Int(52, siniflar.Length).Int(256, ogretmenler.Length)
                        For i = 0 To siniflar.Length - 1
                            k.Int(56 + 4 * i, siniflar(i))
                        Next
                        For i = 0 To ogretmenler.Length - 1
                            k.Int(260 + 4 * i, ogretmenler(i))
                        Next
                        For g = 0 To 4
                            k.Int(872 + 4 * g, 1).Int(900 + 4 * g, son)
                        Next
                        Return k
                    End Function
        Yaz(klasor, "common.prg", ortak(11, 4, {21}, {31}, 6), ortak(12, 2, {21, 22}, {32}, 0), ortak(11, 4, {22}, {31, 32}, 7))
        Return Path.Combine(dir, "C:")
    End Function

    Private Function Satirlar(grid As DataGridView) As String
        Return String.Join(" / ", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))))
    End Function

    <Fact>
    Public Sub Progmatic_okunur()
        Dim dir = FreshDatabase()
        Dim c = Progmatic(dir)
        Try
            AnswerDialogs()
            Dim f = Forms.Form29
            f.Show()
            f.Button1.PerformClick()
            File.WriteAllText("/tmp/imp/out.txt", String.Join(vbLf, Texts) & vbLf & Satirlar(f.DataGridView1) & vbLf & Satirlar(f.DataGridView2) & vbLf & Satirlar(f.DataGridView3) & vbLf & Satirlar(f.DataGridView4))
        Finally
            Directory.Delete(c, True)
        End Try
    End Sub
End Class
