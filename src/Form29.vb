' Loads lesson, class and teacher records from fixed-size binary files under
' C:\alfabe\Progmatic\01 into three grids. Button1_Click checks that all four files open, then
' starts a chain in which each step calls the next: lesson names, lesson fields, class names,
' class ids, class assignments from common.prg, then teacher rows. Names are read with VB
' random-access FileGet into record structures. Ids and numeric fields are read with a
' BinaryReader as Int32 values at fixed byte offsets inside each record. The later passes write
' into grid rows by position, so they rely on the earlier passes having added one row per full
' record in file order.
Imports System.IO

Partial Public Class Form29
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Sends the string through TextBox1 and returns what the box then holds. It has no declared
    ''' return type, so callers get an Object and their Substring calls are late-bound.
    ''' </summary>
    Public Function temizle(ByVal gelen As String)
        TextBox1.Text = gelen
        Return (TextBox1.Text)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Dersler As Dersler
        Dim dersadi As String
        Dim kisaad As String
        ' All four grids are emptied first, because the chain started below fills DataGridView2
        ' and DataGridView3 by row index and would otherwise mix in rows from an earlier click.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        Try
            ' Each file is opened here only to prove it exists. On failure, the handles opened so
            ' far are closed and the handler stops before any grid is touched.
            FileOpen(1, "C:\alfabe\Progmatic\01\lesson.prg", OpenMode.Random, , , Len(Dersler))
        Catch ex As Exception
            MsgBox("          Progmatic Programı Bilgisayarınızda Bulunamadı veya 'lesson.prg' Dosyası Silinmiş. C:\alfabe\Progmatic\01\lesson.prg Dosyası Bilgisayarınızda Olmalıdır.", , "UYARI")
            FileClose(1)
            Exit Sub

        End Try

        Try
            FileOpen(2, "C:\alfabe\Progmatic\01\teacher.prg", OpenMode.Random, , , Len(Dersler))
        Catch ex As Exception
            MsgBox("          Progmatic Programı Bilgisayarınızda Bulunamadı veya 'teacher.prg' Dosyası Silinmiş. C:\alfabe\Progmatic\01\teacher.prg Dosyası Bilgisayarınızda Olmalıdır.", , "UYARI")
            FileClose(1)
            FileClose(2)
            Exit Sub

        End Try

        Try
            FileOpen(3, "C:\alfabe\Progmatic\01\common.prg", OpenMode.Random, , , Len(Dersler))
        Catch ex As Exception
            MsgBox("          Progmatic Programı Bilgisayarınızda Bulunamadı veya 'common.prg' Dosyası Silinmiş. C:\alfabe\Progmatic\01\common.prg Dosyası Bilgisayarınızda Olmalıdır.", , "UYARI")
            FileClose(1)
            FileClose(2)
            FileClose(3)
            Exit Sub

        End Try

        Try
            FileOpen(4, "C:\alfabe\Progmatic\01\clss.prg", OpenMode.Random, , , Len(Dersler))
        Catch ex As Exception
            MsgBox("          Progmatic Programı Bilgisayarınızda Bulunamadı veya 'clss.prg' Dosyası Silinmiş. C:\alfabe\Progmatic\01\clss.prg Dosyası Bilgisayarınızda Olmalıdır.", , "UYARI")
            FileClose(1)
            FileClose(2)
            FileClose(3)
            FileClose(4)
            Exit Sub

        End Try

        ' Numbers 2 to 4 were needed only for the existence checks; only number 1 is read below.
        FileClose(2)
        FileClose(3)
        FileClose(4)
        Dim boy As Long = LOF(1)
        ' The count assumes 292-byte lesson records, the same stride dersdagilimbul uses, and a
        ' trailing partial record is left out. For example, a 600-byte file gives Int(600/292) = 2
        ' rows.
        Dim max_dersdeger As Integer = Int(boy / 292)
        For i As Integer = 1 To max_dersdeger
            FileGet(1, Dersler, i)
            ' The stored text is cut to the length held as a character code in uzunluk_dersadi. If
            ' that code is larger than the text, Substring throws.
            dersadi = temizle(Dersler.dersadi).Substring(0, Asc(Dersler.uzunluk_dersadi))
            kisaad = temizle(Dersler.kisaad).Substring(0, Asc(Dersler.uzunluk_derskisaad))
            ' The first cell stays empty here and gets the lesson id later from dersdagilimbul,
            ' which matches rows to records only by position.
            DataGridView2.Rows.Add("", dersadi, kisaad)
        Next
        FileClose(1)
        dersdagilimbul()
    End Sub

    ''' <summary>
    ''' Walks lesson.prg four bytes at a time, with i as the byte offset of the Int32 just read, and
    ''' picks fields by their offset inside each 292-byte record. Offset 0 goes to column 0, offset
    ''' 76 to column 3, and the positive values at offsets 116 to 140 are joined with '+' into
    ''' column 4.
    ''' </summary>
    Public Function dersdagilimbul()

        Using file = New IO.BinaryReader(IO.File.Open("C:\alfabe\Progmatic\01\lesson.prg", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            Dim i, max As Integer
            Dim dersid As String = ""
            Dim stsid As String
            Dim plnid As String
            i = 0
            max = file.BaseStream.Length

            Dim id As Integer = 0
            Dim ders As Integer
            ' The file length has to be a multiple of four, or the last ReadInt32 runs past the
            ' end of the stream.
            Do While i < max

                ders = file.ReadInt32()


                ' stsid and plnid are replaced only by positive values and are never cleared
                ' between records, so a record holding zero there shows the previous record's
                ' value.
                If i Mod 292 = 0 Then
                    If ders > 0 Then
                        stsid = ders
                    End If
                End If

                If (i - 76) Mod 292 = 0 Then
                    If ders > 0 Then
                        plnid = ders
                    End If
                End If

                ' Seven slots, at offsets 116, 120 and so on up to 140, feed dersid, and zero or
                ' negative slots are skipped. Slots holding 5, 0 and 9 give '5+9'.
                If (i - 116) Mod 292 = 0 Then
                    If ders > 0 Then
                        If dersid = "" Then
                            dersid = ders
                        Else
                            dersid = dersid & "+" & ders
                        End If
                    End If
                End If

                If (i - 120) Mod 292 = 0 Then
                    If ders > 0 Then
                        If dersid = "" Then
                            dersid = ders
                        Else
                            dersid = dersid & "+" & ders
                        End If
                    End If
                End If

                If (i - 124) Mod 292 = 0 Then
                    If ders > 0 Then
                        If dersid = "" Then
                            dersid = ders
                        Else
                            dersid = dersid & "+" & ders
                        End If
                    End If
                End If

                If (i - 128) Mod 292 = 0 Then
                    If ders > 0 Then
                        If dersid = "" Then
                            dersid = ders
                        Else
                            dersid = dersid & "+" & ders
                        End If
                    End If
                End If

                If (i - 132) Mod 292 = 0 Then
                    If ders > 0 Then
                        If dersid = "" Then
                            dersid = ders
                        Else
                            dersid = dersid & "+" & ders
                        End If
                    End If
                End If

                If (i - 136) Mod 292 = 0 Then
                    If ders > 0 Then
                        If dersid = "" Then
                            dersid = ders
                        Else
                            dersid = dersid & "+" & ders
                        End If
                    End If
                End If

                If (i - 140) Mod 292 = 0 Then
                    If ders > 0 Then
                        If dersid = "" Then
                            dersid = ders
                        Else
                            dersid = dersid & "+" & ders
                        End If
                    End If
                End If

                i = i + 4

                ' After the increment, a multiple of 292 means the last Int32 of a record was just
                ' read. The collected values are written to row id, and dersid is cleared for the
                ' next record.
                If i > 0 Then
                    If i Mod 292 = 0 Then
                        DataGridView2.Rows(id).Cells(0).Value = stsid
                        DataGridView2.Rows(id).Cells(3).Value = plnid
                        DataGridView2.Rows(id).Cells(4).Value = dersid
                        id = id + 1
                        dersid = ""
                    End If
                End If
            Loop
        End Using
        FileClose(1)
        siniflarigetir()
        Return 1
    End Function

    ''' <summary>
    ''' Reads clss.prg as 1364-byte records into DataGridView3. Each full record adds one row with
    ''' an empty id cell and the class name cut to its stored length, and sinifidbul then fills in
    ''' the ids.
    ''' </summary>
    Function siniflarigetir()
        Dim Siniflar As Siniflar
        FileOpen(1, "C:\alfabe\Progmatic\01\clss.prg", OpenMode.Random, , , Len(Siniflar))
        Dim boy As Long = LOF(1)
        Dim max_degerleri As Integer = Int(boy / 1364)
        Dim i As Integer
        Dim sinifadi As String
        DataGridView3.Rows.Clear()
        For i = 1 To max_degerleri
            FileGet(1, Siniflar, i)
            sinifadi = temizle(Siniflar.sinifadi).Substring(0, Asc(Siniflar.uzunluk_sinifadi))
            DataGridView3.Rows.Add("", sinifadi)
        Next
        FileClose(1)
        sinifidbul()
        Return (1)
    End Function

    ''' <summary>
    ''' Reads the Int32 at the start of each 1364-byte record of clss.prg and writes positive
    ''' values, in order, to column 0 of DataGridView3. A record whose id is not positive is skipped
    ''' without advancing i, so later ids move up one row relative to the names that siniflarigetir
    ''' added.
    ''' </summary>
    Function sinifidbul()
        Dim i As Integer = 0

        Using file = New IO.BinaryReader(IO.File.Open("C:\alfabe\Progmatic\01\clss.prg", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            Dim max As Integer
            Dim sayac As Integer = 0
            max = file.BaseStream.Length


            Dim sinifid As Integer
            Do While sayac < max
                sinifid = file.ReadInt32()

                If sayac Mod 1364 = 0 Then
                    If sinifid > 0 Then
                        DataGridView3.Rows(i).Cells(0).Value = sinifid
                        i = i + 1
                    End If
                End If

                sayac = sayac + 4
            Loop

        End Using
        FileClose(1)
        sinifdagilimbul()
        Return 1
    End Function

    ''' <summary>
    ''' Scans common.prg in 2764-byte records. Offset 52 decides whether a record is applied, and
    ''' only a value of 1 is. Offset 56 holds the class id matched against column 0 of
    ''' DataGridView3, and offsets 872 to 888 and 900 to 916 give five value pairs that go to
    ''' columns 2 to 6.
    ''' </summary>
    Function sinifdagilimbul()
        Dim id As Integer = 1

        Using file = New IO.BinaryReader(IO.File.Open("C:\alfabe\Progmatic\01\common.prg", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))

            Dim sayac As Integer
            Dim stsid As Integer
            Dim max As Integer
            Dim sts, t1, t2, t3, t4 As String
            Dim idd As Integer
            Dim sts2 As Integer = 0
            sts = ""
            t1 = ""
            t2 = ""
            t3 = ""
            t4 = ""
            idd = 0
            sayac = 0
            max = file.BaseStream.Length
            Do While sayac < max
                stsid = file.ReadInt32()


                ' idd is taken as read, including zero or negative values, so each record sets its
                ' own flag.
                If (sayac - 52) Mod 2764 = 0 Then
                    idd = stsid

                End If

                ' sts2 keeps the previous record's class id when this record holds zero or less.
                If (sayac - 56) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        sts2 = stsid
                    End If
                End If

                'ilk ders

                If (sayac - 872) Mod 2764 = 0 Then
                    ' The left values at offsets 872 to 888 replace t1 to t4 and sts only when
                    ' positive. A zero leaves the string as it was.
                    If stsid > 0 Then
                        t1 = stsid
                    End If
                End If
                If (sayac - 876) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        t2 = stsid
                    End If
                End If
                If (sayac - 880) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        t3 = stsid
                    End If
                End If
                If (sayac - 884) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        t4 = stsid
                    End If
                End If
                If (sayac - 888) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        sts = stsid
                    End If
                End If

                'sag taraf
                If (sayac - 900) Mod 2764 = 0 Then
                    ' Right values at offsets 900 to 916 are appended after a '-'. With 3 at 872
                    ' and 7 at 900, t1 becomes '3-7'; if 872 holds zero and t1 was empty, t1
                    ' becomes '-7'.
                    If stsid > 0 Then
                        t1 = t1 & "-" & stsid
                    End If
                End If
                If (sayac - 904) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        t2 = t2 & "-" & stsid
                    End If
                End If
                If (sayac - 908) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        t3 = t3 & "-" & stsid
                    End If
                End If
                If (sayac - 912) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        t4 = t4 & "-" & stsid
                    End If
                End If
                If (sayac - 916) Mod 2764 = 0 Then
                    If stsid > 0 Then
                        sts = sts & "-" & stsid
                    End If
                End If

                sayac = sayac + 4

                ' At each record boundary, a record with idd = 1 writes its five strings to each
                ' row whose trimmed column 0 equals sts2. The strings are cleared only when a row
                ' matches, so values from a skipped or unmatched record carry into the next
                ' record's strings. Any further matching row gets the cleared, empty strings.
                If sayac > 0 Then
                    If sayac Mod 2764 = 0 Then
                        If idd = 1 Then
                            For j As Integer = 0 To DataGridView3.Rows.Count - 1
                                If Trim(DataGridView3.Rows(j).Cells(0).Value) = sts2 Then
                                    DataGridView3.Rows(j).Cells(2).Value = t1
                                    DataGridView3.Rows(j).Cells(3).Value = t2
                                    DataGridView3.Rows(j).Cells(4).Value = t3
                                    DataGridView3.Rows(j).Cells(5).Value = t4
                                    DataGridView3.Rows(j).Cells(6).Value = sts
                                    t1 = ""
                                    t2 = ""
                                    t3 = ""
                                    t4 = ""
                                    sts = ""

                                End If
                            Next


                        End If

                    End If
                End If
            Loop



        End Using
        ogretmenlerigetir()
        Return 1
    End Function

    ''' <summary>
    ''' Rebuilds DataGridView1 from teacher.prg as 7060-byte records. Name, short name and branch
    ''' are cut to their stored lengths, tc, mail and sosyal go through temizle without trimming,
    ''' and the last column starts as '0'. It then hands off to ogretmenidbul.
    ''' </summary>
    Function ogretmenlerigetir()
        Dim Ogretmenler As Ogretmenler
        FileOpen(1, "C:\alfabe\Progmatic\01\teacher.prg", OpenMode.Random, , , Len(Ogretmenler))
        Dim boy As Long = LOF(1)
        Dim max_degerleri As Integer = Int(boy / 7060)
        Dim i As Integer
        Dim adsoyad As String
        Dim brans As String
        Dim kisaad As String
        DataGridView1.Rows.Clear()


        For i = 1 To max_degerleri
            FileGet(1, Ogretmenler, i)
            adsoyad = temizle(Ogretmenler.adsoyad).Substring(0, Asc(Ogretmenler.uzunluk_ad))
            kisaad = temizle(Ogretmenler.kisaad).Substring(0, Asc(Ogretmenler.uzunluk_kisaad))
            brans = temizle(Ogretmenler.brans).Substring(0, Asc(Ogretmenler.uzunluk_brans))
            DataGridView1.Rows.Add("", adsoyad, kisaad, brans, temizle(Ogretmenler.tc), temizle(Ogretmenler.mail), temizle(Ogretmenler.sosyal), "0")


        Next

        FileClose(1)
        ogretmenidbul()
        Return 1
    End Function

End Class
