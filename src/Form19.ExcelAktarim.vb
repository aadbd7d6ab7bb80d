' Builds an Excel workbook through late-bound COM automation that lists, for every class row in
' DataGridView2, its lessons, weekly hours, teacher names and total hours. Each class gets a block
' stacked down one worksheet, with a page break after it. For each class the code fills TABLO_SOD
' through the table adapter and reads the rows back from TABLO_SODDataGridView. It then calls
' ders_ad_hds_bul and reads bulunan_ders_adi and bulunan_ders_hds right after, so that call must
' set those fields first.
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When DataGridView2 has no rows the method returns before any Excel instance is started.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim satir, i, j, satir_basi, sutun As Integer
        Dim toplamders As Integer

        Dim gelen_kuv_xl As Object
        Dim gelen_kuv_bk As Object

        Dim ogretmenler As String
        Dim gelen_kuv_ay As Object

        Dim deneme As String


        ' satir_basi is the next sheet row to write; it only grows, so each class block follows
        ' the previous one.
        satir_basi = 1
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' CreateObject sits outside the Try, so a failure here propagates before the Catch and its
        ' Quit call.
        gelen_kuv_xl = CreateObject("Excel.Application")
        Try
        gelen_kuv_bk = gelen_kuv_xl.Workbooks.Add
        gelen_kuv_ay = gelen_kuv_bk.Worksheets(1)
        gelen_kuv_xl.Columns("A").columnwidth = 32 ' A sütununun genişliğini ayarladım
        gelen_kuv_xl.Columns("B").columnwidth = 5 ' B sütununun genişliğini ayarladım
        gelen_kuv_xl.Columns("C").columnwidth = 16 ' C sütununun genişliğini ayarladım


        For i = 0 To DataGridView2.Rows.Count - 1

            deneme = Trim(DataGridView2.Rows(i).Cells(0).Value)
            toplamders = 0
            DataGridView1.Rows.Clear()

            gelen_kuv_xl.Range(gelen_kuv_xl.Cells(satir_basi, 1), gelen_kuv_xl.Cells(satir_basi, 3)).Select()
            gelen_kuv_xl.Selection.Merge()
            gelen_kuv_xl.Selection.horizontalAlignment = 3
            gelen_kuv_xl.Cells(satir_basi, 1).Value = "SINIFLARIN ALDIĞI DERSLER"
            ' Block layout from start row r: title at r, class name at r+2, headers at r+4,
            ' lessons from r+6. For example, with r=1 the lessons begin at row 7.
            satir_basi = satir_basi + 2

            gelen_kuv_xl.Cells(satir_basi, 1).Value = "SINIF ADI : " & Trim(DataGridView2.Rows(i).Cells(1).Value)
            satir_basi = satir_basi + 2


            gelen_kuv_xl.Cells(satir_basi, 1).Value = "DERSLER"
            gelen_kuv_xl.Cells(satir_basi, 2).Value = "SAAT"
            gelen_kuv_xl.Cells(satir_basi, 3).Value = "ÖĞRETMEN"
            satir_basi = satir_basi + 1

            deneme = Trim(DataGridView2.Rows(i).Cells(0).Value)

            ' The same class id goes to all ten parameters; CInt throws on a non-numeric cell,
            ' which lands in the Catch.
            TABLO_SODTableAdapter.sinifa_gore_bul(Me.PeryodDataSet.TABLO_SOD, CInt(deneme), CInt(deneme), CInt(deneme), CInt(deneme), CInt(deneme), CInt(deneme), CInt(deneme), CInt(deneme), CInt(deneme), CInt(deneme))


            If TABLO_SODDataGridView.Rows.Count > 0 Then


                For satir = 0 To TABLO_SODDataGridView.Rows.Count - 1

                    ders_ad_hds_bul(TABLO_SODDataGridView.Rows(satir).Cells(9).Value)

                    ' Cell 1 decides the teacher lookup: 1 uses only cell 4; any other value joins
                    ' cells 4-8 and 17-21, skipping "-1" entries. For example, cells 4="12",
                    ' 5="-1", 17="30" give "name of 12, name of 30".
                    j = TABLO_SODDataGridView.Rows(satir).Cells(1).Value

                    If j = 1 Then
                        ogretmenler = ogretmenadi(TABLO_SODDataGridView.Rows(satir).Cells(4).Value)
                    Else
                        ogretmenler = ""
                        For sutun = 4 To 8
                            If TABLO_SODDataGridView.Rows(satir).Cells(sutun).Value <> "-1" Then
                                If ogretmenler = "" Then
                                    ogretmenler = ogretmenadi(TABLO_SODDataGridView.Rows(satir).Cells(sutun).Value)
                                Else
                                    ogretmenler = ogretmenler & ", " & ogretmenadi(TABLO_SODDataGridView.Rows(satir).Cells(sutun).Value)
                                End If
                            End If
                        Next

                        For sutun = 17 To 21
                            If TABLO_SODDataGridView.Rows(satir).Cells(sutun).Value <> "-1" Then
                                If ogretmenler = "" Then
                                    ogretmenler = ogretmenadi(TABLO_SODDataGridView.Rows(satir).Cells(sutun).Value)
                                Else
                                    ogretmenler = ogretmenler & ", " & ogretmenadi(TABLO_SODDataGridView.Rows(satir).Cells(sutun).Value)
                                End If
                            End If
                        Next
                    End If


                    ' Incrementing before writing leaves one blank row under the headers.
                    satir_basi = satir_basi + 1
                    gelen_kuv_xl.Cells(satir_basi, 1).Value = StrConv(bulunan_ders_adi, VbStrConv.ProperCase)
                    gelen_kuv_xl.Cells(satir_basi, 2).Value = bulunan_ders_hds
                    gelen_kuv_xl.Cells(satir_basi, 3).Value = ogretmenler
                    toplamders = toplamders + bulunan_ders_hds


                Next

            End If

            satir_basi = satir_basi + 1
            ' A zero total writes the label with no number.
            If toplamders > 0 Then


                gelen_kuv_xl.Cells(satir_basi, 1).Value = "Toplam Ders Saati : " & toplamders

            Else
                gelen_kuv_xl.Cells(satir_basi, 1).Value = "Toplam Ders Saati : "

            End If

            satir_basi = satir_basi + 1
            ' The break row is also the next block's start row, so each class title begins a new
            ' page.
            gelen_kuv_ay.Rows(satir_basi).PageBreak = -4135

        Next

        BeklePanel.Visible = False
        ' Excel is shown only when every class has been written; on error the Catch hides the
        ' panel, quits Excel without prompts and rethrows.
        gelen_kuv_xl.Visible = True
        gelen_kuv_xl.Range("A1:A1").Select()
        Catch
            BeklePanel.Visible = False
            gelen_kuv_xl.DisplayAlerts = False
            gelen_kuv_xl.Quit()
            Throw
        End Try
        GC.Collect()


    End Sub

End Class
