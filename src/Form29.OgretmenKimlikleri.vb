' Reads a binary file made of fixed 7060-byte records in two passes and copies values from each
' record into existing rows of DataGridView1. The first pass reads the file as little-endian
' 32-bit integers and writes the first integer of each record into column 0 when it is positive.
' The second pass reads byte by byte and turns five 16-byte fields at offsets 336, 354, 372, 390
' and 408 of each record into digit strings for columns 8 to 12. Only after both passes does the
' function call ogretmendersbul.
Imports System.IO

Partial Public Class Form29
    Inherits System.Windows.Forms.Form

#Region "ogretmen"

    ''' <summary>
    ''' Declared without an As clause, so it returns Object. Any IO or grid-index exception from
    ''' either pass propagates to the caller and the return is never reached.
    ''' </summary>
    Public Function ogretmenidbul()

        ' File.Open asks for read access only and lets other programs keep the file open. It
        ' fails if the file is missing.
        Using birr As BinaryReader = New BinaryReader(File.Open("C:\alfabe\Progmatic\01\teacher.prg", FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            ' i is the next grid row for an id. It advances only when an id is accepted, so
            ' accepted ids fill rows 0, 1, 2 and so on with no gaps.
            Dim i As Integer = 0
            Dim index As Integer = 0
            ' Length is a Long, and assigning it to Integer relies on implicit narrowing, which
            ' throws OverflowException for files longer than Integer.MaxValue bytes.
            Dim len As Integer = birr.BaseStream.Length
            Dim a As Integer = 0


            ' Each ReadInt32 consumes four bytes and index advances by four, so index always
            ' equals the stream position. If the length is not a multiple of four, the final read
            ' throws EndOfStreamException.
            While (index < len)

                Dim b As Integer = birr.ReadInt32

                ' Because 7060 = 4 × 1765, the stepped index lands exactly on every record start
                ' (0, 7060, 14120 and so on). Only the first four bytes of each record are tested,
                ' and zero or negative values are skipped.
                If (index Mod 7060 = 0 AndAlso b > 0) Then
                    ' Rows(i) must already exist; writing past the last row throws
                    ' ArgumentOutOfRangeException.
                    DataGridView1.Rows(i).Cells(0).Value = b
                    i = i + 1
                End If
                index = index + 4
            End While

        End Using

        ' FileClose belongs to the legacy Visual Basic file-number API and does not affect the
        ' BinaryReader, whose stream the Using block has already disposed.
        FileClose(1)

        Dim sayac As Integer = 0

        ' The file is opened again so the byte-by-byte pass starts at offset 0.
        Using birr As BinaryReader = New BinaryReader(File.Open("C:\alfabe\Progmatic\01\teacher.prg", FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Dim indexx As Integer = 0
            Dim lenn As Integer = birr.BaseStream.Length
            Dim a As String = ""
            Dim a2 As String = ""
            Dim a3 As String = ""
            Dim a4 As String = ""
            Dim a5 As String = ""


            While (indexx < lenn)

                ' ReadByte yields 0 to 255, widened to Integer. Reading one byte per iteration
                ' keeps indexx equal to the byte's offset in the file.
                Dim b As Integer = birr.ReadByte

                ' A byte belongs to a field when its offset minus the field offset is a multiple
                ' of 7060: offset 336 matches in the first record and 7396 in the second. Below
                ' 336 the difference is negative, and VB Mod keeps the dividend's sign, so -336
                ' Mod 7060 is -336 and nothing matches.
                If (indexx - 336) Mod 7060 = 0 Then
                    ' Concatenating an Integer appends its decimal text without padding, so bytes
                    ' 7, 0 and 200 give "70200". A 16-byte field therefore becomes 16 to 48
                    ' characters, and bytes 1,23 and 12,3 both give "123".
                    a = a & b
                End If
                If (indexx - 337) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 338) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 339) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 340) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 341) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 342) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 343) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 344) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 345) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 346) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 347) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 348) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 349) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 350) Mod 7060 = 0 Then
                    a = a & b
                End If
                If (indexx - 351) Mod 7060 = 0 Then
                    a = a & b
                End If
                ' Okul no 2
                If (indexx - 354) Mod 7060 = 0 Then
                    ' This field covers offsets 354 to 369. The two bytes at 352 and 353 between
                    ' the fields are read but not kept.
                    a2 = a2 & b
                End If
                If (indexx - 355) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 356) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 357) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 358) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 359) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 360) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 361) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 362) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 363) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 364) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 365) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 366) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 367) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 368) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                If (indexx - 369) Mod 7060 = 0 Then
                    a2 = a2 & b
                End If
                ' Okul no 3
                If (indexx - 372) Mod 7060 = 0 Then
                    ' Offsets 372 to 387, again after a two-byte gap at 370 and 371.
                    a3 = a3 & b
                End If
                If (indexx - 373) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 374) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 375) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 376) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 377) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 378) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 379) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 380) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 381) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 382) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 383) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 384) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 385) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 386) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                If (indexx - 387) Mod 7060 = 0 Then
                    a3 = a3 & b
                End If
                ' Okul no 4
                If (indexx - 390) Mod 7060 = 0 Then
                    ' Offsets 390 to 405, after the gap at 388 and 389.
                    a4 = a4 & b
                End If
                If (indexx - 391) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 392) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 393) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 394) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 395) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 396) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 397) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 398) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 399) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 400) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 401) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 402) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 403) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 404) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                If (indexx - 405) Mod 7060 = 0 Then
                    a4 = a4 & b
                End If
                ' Okul no 5
                If (indexx - 408) Mod 7060 = 0 Then
                    ' Offsets 408 to 423. Bytes 424 to 7059 of each record are not used by this
                    ' pass.
                    a5 = a5 & b
                End If
                If (indexx - 409) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 410) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 411) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 412) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 413) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 414) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 415) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 416) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 417) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 418) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 419) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 420) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 421) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 422) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If
                If (indexx - 423) Mod 7060 = 0 Then
                    a5 = a5 & b
                End If


                ' indexx is advanced before the end-of-record test, so the test fires right after
                ' offset 7059 of a record has been consumed, when indexx reaches 7060, 14120 and
                ' so on.
                indexx = indexx + 1

                ' A trailing partial record never brings indexx to a multiple of 7060, so its
                ' collected bytes are discarded and no row is written for it.
                If (indexx Mod 7060 = 0) Then
                    If (Len(a) < 16) Then
                        a = "1111111111111111"
                    End If
                    If (Len(a2) < 16) Then
                        a2 = "1111111111111111"
                    End If
                    If (Len(a3) < 16) Then
                        a3 = "1111111111111111"
                    End If
                    If (Len(a4) < 16) Then
                        a4 = "1111111111111111"
                    End If
                    If (Len(a5) < 16) Then
                        a5 = "1111111111111111"
                    End If
                    DataGridView1.Rows(sayac).Cells(8).Value = a
                    DataGridView1.Rows(sayac).Cells(9).Value = a2
                    DataGridView1.Rows(sayac).Cells(10).Value = a3
                    DataGridView1.Rows(sayac).Cells(11).Value = a4
                    DataGridView1.Rows(sayac).Cells(12).Value = a5
                    ' Resetting keeps the fields separate per record; without it, the next
                    ' record's digits would be appended to this record's text.
                    a = ""
                    a2 = ""
                    a3 = ""
                    a4 = ""
                    a5 = ""
                    ' sayac advances for every complete record, including those whose first
                    ' integer was zero or negative and so got no id in column 0 during the first
                    ' pass.
                    sayac = sayac + 1
                End If

            End While


        End Using

        FileClose(1)
        ' Runs only after both passes, so it sees column 0 and columns 8 to 12 already filled for
        ' the rows read here.
        ogretmendersbul()
        ' Every call that gets this far returns 1; failures surface as exceptions rather than as a
        ' different value.
        Return 1
    End Function

#End Region
End Class
