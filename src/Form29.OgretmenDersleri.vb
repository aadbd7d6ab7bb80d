' Builds a per-record summary grid from a fixed-layout binary file and, as it goes, writes the
' same links into three lookup grids. ogretmendersbul walks the file four bytes at a time and
' treats every 2764 bytes as one record. Id values at fixed offsets are resolved to names through
' ogretmenadibul, dersadibul and sinifadibul. sinifadersver and ogretmenhdsisle update rows in
' DataGridView3 and DataGridView1 while the record is read. DataGridView1, DataGridView2 and
' DataGridView3 must already hold their rows before the import, because every lookup and update
' searches them by the id in cell 0.
Imports System.Data.OleDb
Imports System.IO
Imports System.IO.Compression
Partial Public Class Form29
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every Int32 of the file, chooses what to do with it from its offset inside the current
    ''' 2764-byte record, and adds one DataGridView4 row per complete record. The per-record strings
    ''' are then cleared. It sorts the grid, shows a message box and returns 1.
    ''' </summary>
    Function ogretmendersbul()
        Dim toplamogretmen As Integer = 1
        ' File.Open asks for read access only and lets other programs keep the file open. It
        ' fails if the file is missing.
        Dim MySourceStream As BinaryReader = New BinaryReader(File.Open("C:\alfabe\Progmatic\01\common.prg", FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
        Dim dosyaboyu As Integer
        Dim veri As Integer
        ' teorikdersleri and teorikderslerisinifleri are parallel "~"-joined lists, holding class
        ' ids and the class names found for them, so the n-th items belong together.
        Dim teorikders, teorikdersid, teorikdersleri, teorikderslerisinifleri As String

        Dim ogretmendersleri, ogretmendersidleri As String
        Dim dersid As Integer
        Dim ogretmenid2 As Integer
        Dim dersid2 As Integer
        Using MySourceStream
            Dim j As Integer
            j = 0
            ' j is a byte offset into the file, not a record counter, so every offset test below
            ' is made against bytes.
            dosyaboyu = MySourceStream.BaseStream.Length
            teorikdersid = ""
            teorikders = ""
            teorikderslerisinifleri = ""
            teorikdersleri = ""
            ogretmendersleri = ""
            ogretmendersidleri = ""
            dersid = 0
            ogretmenid2 = 0
            dersid2 = 0
            ' Each pass reads exactly four bytes and j grows by four to match, so j is always the
            ' offset of the value just read when the tests run.
            Do While j < dosyaboyu
                veri = MySourceStream.ReadInt32
                ''''TEORİK STR TANITILMALARI'''''
                If (j - 8) Mod 2764 = 0 Then
                    ' Zero or negative values are skipped, so the field keeps the value it was
                    ' reset to at the last record boundary.
                    If veri > 0 Then
                        teorikdersid = CStr(veri)
                        ' dersadibul returns "" when DataGridView2 has no row with this id.
                        teorikders = dersadibul(veri)
                    End If
                End If
                ' The value at offset 12 is kept as a number and later added to a teacher's total.
                ' It must come before offsets 260-296 in the record, which it does because offsets
                ' are visited in ascending order.
                If (j - 12) Mod 2764 = 0 Then
                    If veri > 0 Then
                        dersid = veri
                    End If
                End If
                ' Offset 52 goes straight into the first column of the output row.
                If (j - 52) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenid2 = veri
                    End If
                End If
                ' Offsets 56 to 92 form ten class slots, each handled the same way. sinifadersver
                ' uses teorikdersid and teorikders from offset 8, which has already been read for
                ' this record.
                If (j - 56) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        ' The first class found starts the lists without a leading "~". Later ones
                        ' are appended, e.g. ids 3 then 7 give "3~7".
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                ' Second class slot; the remaining slots up to offset 92 repeat this block.
                If (j - 60) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                If (j - 64) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                If (j - 68) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                ' Sixth class slot (offset 72). A class id repeated in two slots is added twice,
                ' both to the lists and to the class row.
                If (j - 72) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                If (j - 76) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                If (j - 80) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                If (j - 84) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                If (j - 88) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                If (j - 92) Mod 2764 = 0 Then
                    If veri > 0 Then
                        sinifadersver(CStr(veri), teorikdersid, teorikders)
                        If teorikdersleri = "" Then
                            teorikdersleri = CStr(veri)
                            teorikderslerisinifleri = CStr(sinifadibul(veri))
                        Else
                            teorikdersleri = teorikdersleri & "~" & veri
                            teorikderslerisinifleri = teorikderslerisinifleri & "~" & sinifadibul(veri)
                        End If
                    End If
                End If
                ''''''OGRETMEN STR'''''''''''''
                If (j - 256) Mod 2764 = 0 Then
                    ' Offset 256 is kept separately from the offset-12 value and is only written
                    ' to the output row.
                    If veri > 0 Then
                        dersid2 = veri
                    End If
                End If
                ' Offsets 260 to 296 form ten teacher slots. Each adds the offset-12 value to that
                ' teacher's total and appends the teacher's id and name to parallel "~" lists.
                If (j - 260) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ' A teacher listed in two slots of the same record gets the offset-12
                        ' value added twice.
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ' ogretmenadibul gives "" for an unknown id, so the name list can hold
                            ' empty items while the id list stays complete.
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                If (j - 264) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                If (j - 268) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If


                If (j - 272) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                If (j - 276) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                If (j - 280) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                If (j - 284) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                If (j - 288) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                If (j - 292) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                If (j - 296) Mod 2764 = 0 Then
                    If veri > 0 Then
                        ogretmenhdsisle(veri, dersid)
                        If ogretmendersidleri = "" Then
                            ogretmendersidleri = CStr(veri)
                            ogretmendersleri = ogretmenadibul(veri)
                        Else
                            ogretmendersidleri = ogretmendersidleri & "~" & veri
                            ogretmendersleri = ogretmendersleri & "~" & ogretmenadibul(veri)
                        End If
                    End If
                End If
                ' j is advanced before the boundary test, so the test fires right after the last
                ' four bytes of a record: reading bytes 2760-2763 makes j = 2764, and 2764 Mod
                ' 2764 = 0.
                j = j + 4
                ' Values from a trailing partial record are read but never reach the grid, because
                ' j never reaches the next multiple of 2764.
                If j Mod 2764 = 0 Then
                    ' The row is built from what this record gathered. Fields whose slots were all
                    ' zero or negative are still "" or 0.
                    DataGridView4.Rows.Add(ogretmenid2, teorikderslerisinifleri, teorikders, dersid2, ogretmendersleri, teorikdersleri, teorikdersid, ogretmendersidleri)
                    ' Resetting here keeps one record's values from leaking into the next record's
                    ' row.
                    teorikders = ""
                    teorikdersid = ""
                    teorikderslerisinifleri = ""
                    teorikdersleri = ""
                    ogretmendersleri = ""
                    ogretmendersidleri = ""
                    dersid = 0
                    dersid2 = 0
                    ogretmenid2 = 0

                End If
            Loop
        End Using
        FileClose(1)
        ' Column 1 holds the "~"-joined class names, so rows are ordered by that text and not by
        ' any id.
        Me.DataGridView4.Sort(Me.DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        MsgBox("          VERİLERİNİZ PROGMATIC PROGRAMINDAN BAŞARIYLA ALINDI. LÜTFEN LİSTELERİ KONTROL EDİN VE 'BİLGİLERİ KAŞİFE AKTAR' BUTONUNA BASARAK TÜM VERİLERİ KAŞİF PROGRAMINIZA AKTARIN.", vbOKOnly, "İŞLEM BAŞARILI")
        Return 1
    End Function
    ''' <summary>
    ''' Appends a course id and name to every DataGridView3 row whose cell 0 equals sinifid. Cell 8
    ''' holds the ids and cell 7 the names, as parallel "~" lists. It returns 1.
    ''' </summary>
    Function sinifadersver(ByVal sinifid As String, ByVal dersid As String, ByVal dersadi As String)
        For a = 0 To DataGridView3.Rows.Count - 1
            ' Unlike sinifadibul, cell 0 is compared without Trim. The loop does not stop at the
            ' first match, so duplicate class rows are all updated.
            If sinifid = DataGridView3.Rows(a).Cells(0).Value Then
                Dim haspicerik, haspdiziadi As String
                haspdiziadi = DataGridView3.Rows(a).Cells(8).Value
                ' An empty or unset cell 8 has length 0, so the first course is stored on its own
                ' without a separator.
                If Len(haspdiziadi) = 0 Then
                    DataGridView3.Rows(a).Cells(8).Value = dersid
                    DataGridView3.Rows(a).Cells(7).Value = dersadi
                Else
                    haspicerik = DataGridView3.Rows(a).Cells(7).Value
                    ' Both cells are extended together so the n-th id in cell 8 lines up with the
                    ' n-th name in cell 7, e.g. "12" and "Math" becoming "12~15" and "Math~Art".
                    haspdiziadi = haspdiziadi & "~" & dersid
                    haspicerik = haspicerik & "~" & dersadi
                    DataGridView3.Rows(a).Cells(8).Value = haspdiziadi
                    DataGridView3.Rows(a).Cells(7).Value = haspicerik
                End If
            End If
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Returns the trimmed cell 1 of the first DataGridView1 row whose trimmed cell 0 matches
    ''' ogretmenid, or "" if no row matches.
    ''' </summary>
    Function ogretmenadibul(ByVal ogretmenid)
        Dim ogretmenadi = ""
        For i = 0 To DataGridView1.Rows.Count - 1
            ' ogretmenid is untyped, so how it is compared with the trimmed string is decided at
            ' run time.
            If Trim(DataGridView1.Rows(i).Cells(0).Value) = ogretmenid Then
                ogretmenadi = Trim(DataGridView1.Rows(i).Cells(1).Value)
                Exit For
            End If
        Next
        Return ogretmenadi
    End Function
    ''' <summary>
    ''' Same lookup as ogretmenadibul, but against DataGridView2. It returns "" when the id is not
    ''' found.
    ''' </summary>
    Function dersadibul(ByVal dersid)
        Dim dersadi = ""
        For i = 0 To DataGridView2.Rows.Count - 1
            If Trim(DataGridView2.Rows(i).Cells(0).Value) = dersid Then
                dersadi = Trim(DataGridView2.Rows(i).Cells(1).Value)
                Exit For
            End If
        Next
        Return dersadi
    End Function
    ''' <summary>
    ''' Same lookup against DataGridView3, which is also the grid sinifadersver writes course lists
    ''' into.
    ''' </summary>
    Function sinifadibul(ByVal sinifid)
        Dim sinifadi = ""
        For i = 0 To DataGridView3.Rows.Count - 1
            If Trim(DataGridView3.Rows(i).Cells(0).Value) = sinifid Then
                sinifadi = Trim(DataGridView3.Rows(i).Cells(1).Value)
                Exit For
            End If
        Next
        Return sinifadi
    End Function
    ''' <summary>
    ''' Adds hds to the number in cell 7 of the first DataGridView1 row whose trimmed cell 0 equals
    ''' ogretmenid. Unknown ids change nothing, and the function returns 1.
    ''' </summary>
    Function ogretmenhdsisle(ByVal ogretmenid, ByVal hds)
        For j = 0 To DataGridView1.Rows.Count - 1
            If Trim(DataGridView1.Rows(j).Cells(0).Value) = ogretmenid Then
                Dim ogrhds As Integer
                ' An unset cell converts to 0 here, so a teacher's first addition starts from
                ' zero.
                ogrhds = DataGridView1.Rows(j).Cells(7).Value
                ' E.g. a cell holding 4 with hds = 2 becomes 6. The total only grows, so running
                ' the import twice over the same grid doubles it.
                ogrhds = ogrhds + hds
                DataGridView1.Rows(j).Cells(7).Value = ogrhds
                Exit For
            End If
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Counts how often ch occurs in value. For a "~"-joined list such as "3~7~9" with '~' it gives
    ''' 2, one fewer than the number of items.
    ''' </summary>
    Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt += 1
        Next
        Return cnt
    End Function
End Class
