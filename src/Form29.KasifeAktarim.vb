' Transfers lists read from Progmatic into the Kaşif database: the lessons, classes and teachers
' grids (DataGridView2, 3 and 1) and the records grid DataGridView4. Button2_Click empties the
' Kaşif tables through their table adapters. It then opens peryod.mdb with DAO and appends rows in
' grid order, each row's position plus 1 becoming its INDEX. kasif_idbul turns a Progmatic id back
' into that position-based id, so records can point at the lessons, classes and teachers just
' written. tablo_atama_isle fills tabloatamatut with a lesson's distribution blocks, numbered by
' the shared counter atamaindex, and that grid goes to Form44.atama_yaz once every record is
' written.
Partial Public Class Form29
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabloatamatut As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Running number of the next tabloatamatut row. Load sets it to 1 and tablo_atama_isle
    ''' advances it. Button2_Click clears the grid without resetting it, so a second transfer in the
    ''' same session continues from where the first stopped.
    ''' </summary>
    Public atamaindex As Integer
    ''' <summary>
    ''' Finds the lesson by its Progmatic id in DataGridView2 column 0, keeping the last matching
    ''' row, and splits its column-4 distribution on '+'. Each piece becomes a tabloatamatut row of
    ''' counter, record id and piece. '2+2+1' with atamaindex 5 adds rows 5, 6 and 7 and leaves the
    ''' counter at 8. An unknown lesson or an empty distribution adds nothing, and the result is
    ''' always 1.
    ''' </summary>
    Function tablo_atama_isle(ByVal sodid As String, ByVal dersid As String)

        Dim B1() As String = New String(40) {}
        Dim ii As Integer
        Dim topp As Integer
        Dim atamas As String = ""

        If (DataGridView2.Rows.Count) > 0 Then
            For ii = 0 To DataGridView2.Rows.Count - 1
                If (Trim(DataGridView2.Rows(ii).Cells(0).Value) = dersid) Then
                    atamas = Trim(DataGridView2.Rows(ii).Cells(4).Value)
                End If
            Next
        End If

        If (Len(atamas) > 0) Then
            B1 = Split(atamas, "+")
            topp = CountCharacter(atamas, "+"c)
            For ii = 0 To topp
                tabloatamatut.Rows.Add(atamaindex, sodid, B1(ii))
                atamaindex = atamaindex + 1
            Next ii
        End If

        Return 1

    End Function

    Private Sub Form29_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        atamaindex = 1

    End Sub

    ''' <summary>
    ''' The Kaşif id the transfer gives a Progmatic id: its row in the grid plus 1, or -1 when it is not listed.
    ''' </summary>
    Function kasif_idbul(ByVal grid As DataGridView, ByVal progmaticid As String) As Integer
        ' Rows are scanned from the top, so with duplicate ids the first row wins, and a blank id
        ' yields -1 even where a row's cell is blank. Button2_Click writes row a of each grid as
        ' INDEX a+1, so the result equals the id that row received.
        For i = 0 To grid.Rows.Count - 1
            If Trim(progmaticid) <> "" And Trim(grid.Rows(i).Cells(0).Value) = Trim(progmaticid) Then Return i + 1
        Next
        Return -1
    End Function

    ''' <summary>
    ''' BİLGİLERİ KAŞİFE AKTAR: as Form44 does for BILSA, Kaşif's lessons, classes, teachers and everything built on
    ''' them are cleared as the bulk delete (FORM35) clears them, then the four grids are written, each row taking
    ''' its position plus 1 as its Kaşif id; each DataGridView4 row becomes a TABLO_SOD row with its TABLO_ATAMA
    ''' blocks from tablo_atama_isle.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Only the lessons grid is checked; an empty classes or teachers grid simply writes no
        ' rows.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("          Aktarılacak Bilgi Bulunamadı. Lütfen Önce 'BILGILERI GETIR' Butonuna Basarak Progmatic Programınızdaki Bilgileri Alınız.", , "UYARI")
            Exit Sub
        End If
        If MsgBox("Kaşif Programınızdaki Tüm Ders, Sınıf, Öğretmen ve Ders Atama Bilgileriniz Silinecek, Yerlerine Listelerdeki Bilgiler Yazılacaktır. Onaylıyor Musunuz?", MsgBoxStyle.YesNo, "ONAY") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The rows that refer to lessons, classes and teachers (ATAMA, SOD) are cleared first,
        ' then the lists themselves, then the tables derived from them. All of this happens before
        ' the DAO connection below is opened.
        TABLO_ATAMATableAdapter.tumunusil()
        TABLO_SODTableAdapter.tumunusil()
        TABLO_DERSTableAdapter.tumunusil()
        TABLO_SINIFTableAdapter.tumunusil()
        TABLO_SINIF_GIRIS_CIKISTableAdapter.tumunusil()
        TABLO_OGRETMENTableAdapter.tumunusil()
        TABLO_DERS_SAATI_KISITLAMATableAdapter.tumunusil()
        TABLO_DERS_VS_DERS_KISITLAMATableAdapter.tumunusil()
        TABLO_SINIF_KADROTableAdapter.tumunusil()
        RSODTableAdapter.tumunusil()
        GUN_OGRETMENTableAdapter.tumunusil()
        GUN_SINIFTableAdapter.tumunusil()
        OGRETMEN_CARSAFTableAdapter.tumunusil()
        OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()
        SINIF_CARSAFTableAdapter.tumunusil()
        SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.tumunusil()

        Dim ENG As New DAO.DBEngine
        ' Opens the Access file in the data folder of the current directory, non-exclusive and
        ' writable. The Finally closes it whether or not the writing throws, and the success
        ' message is reached only when nothing threw.
        Dim DB As DAO.Database = ENG.OpenDatabase(My.Computer.FileSystem.CurrentDirectory & "\data\peryod.mdb", False, False, "MS Access;PWD=YOUR_DB_PASSWORD")
        Try
        Dim RS As DAO.Recordset
        Dim a, c As Integer
        Dim dizi() As String
        ' Day prefixes of the TABLO_SINIF_GIRIS_CIKIS column names, Monday first, indexed by c
        ' below.
        Dim gunler() As String = {"PAZARTESI", "SALI", "CARSAMBA", "PERSEMBE", "CUMA", "CUMARTESI", "PAZAR"}

        ' Progmatic gives no flags or closed hours for a lesson: it is written as a new lesson of Form5 is.
        RS = DB.OpenRecordset("TABLO_DERS")
        For a = 0 To DataGridView2.Rows.Count - 1
            RS.AddNew()
            RS.Fields("INDEX").Value = a + 1
            RS.Fields("DERS_ADI").Value = Trim(DataGridView2.Rows(a).Cells(1).Value)
            RS.Fields("DERS_KISA_ADI").Value = Trim(DataGridView2.Rows(a).Cells(2).Value)
            RS.Fields("HDS").Value = Val(DataGridView2.Rows(a).Cells(3).Value)
            ' '2+2+1' fills DAGILIM_1 to 3 with 2, 2 and 1 and DAGILIM_4 to 7 with 0; pieces past
            ' the seventh are dropped.
            dizi = Split(DataGridView2.Rows(a).Cells(4).Value, "+")
            For c = 0 To 6
                RS.Fields("DAGILIM_" & (c + 1)).Value = If(c <= UBound(dizi), Val(dizi(c)), 0)
            Next
            RS.Fields("BOLUNEBILIR").Value = False
            RS.Fields("BIRLESEBILIR").Value = False
            RS.Fields("RENK").Value = Color.White.ToArgb()
            RS.Fields("DERS_SAAT_TABLOSU").Value = StrDup(136, "1")
            RS.Update(1, False)
        Next

        RS = DB.OpenRecordset("TABLO_SINIF")
        For a = 0 To DataGridView3.Rows.Count - 1
            RS.AddNew()
            RS.Fields("INDEX").Value = a + 1
            RS.Fields("SINIF_ADI").Value = Trim(DataGridView3.Rows(a).Cells(1).Value)
            RS.Fields("SUBE_ID").Value = 0
            RS.Fields("ALAN_ID").Value = 0
            RS.Update(1, False)
        Next

        ' Monday to Friday's "first-last" period (columns 2 to 6) into the class's HAFTA_NO 0 row; no weekend.
        RS = DB.OpenRecordset("TABLO_SINIF_GIRIS_CIKIS")
        For a = 0 To DataGridView3.Rows.Count - 1
            RS.AddNew()
            RS.Fields("INDEX").Value = a + 1
            ' SINIF_ID repeats the TABLO_SINIF INDEX written for the same grid row, tying each
            ' hours row to its class.
            RS.Fields("SINIF_ID").Value = a + 1
            RS.Fields("HAFTA_NO").Value = 0
            For c = 0 To 6
                ' The appended '-' makes dizi(1) always exist. '1-8' gives entry 1 and exit 8, '5'
                ' gives 5 and 0, and the empty weekend days give 0 and 0.
                dizi = Split(If(c < 5, DataGridView3.Rows(a).Cells(c + 2).Value, "") & "-", "-")
                RS.Fields(gunler(c) & "_GIRIS").Value = Val(dizi(0))
                RS.Fields(gunler(c) & "_CIKIS").Value = Val(dizi(1))
            Next
            RS.Update(1, False)
        Next

        ' The five days' open ("1") and closed ("0") periods (columns 8 to 12) and an open weekend make the same
        ' 112-character table Form44 writes. Progmatic gives no daily maximum: 16, as Form44 gives when BILSA has none.
        RS = DB.OpenRecordset("TABLO_OGRETMEN")
        For a = 0 To DataGridView1.Rows.Count - 1
            RS.AddNew()
            RS.Fields("INDEX").Value = a + 1
            RS.Fields("ADI").Value = Trim(DataGridView1.Rows(a).Cells(1).Value)
            RS.Fields("KODU").Value = Trim(DataGridView1.Rows(a).Cells(2).Value)
            RS.Fields("BRANSI").Value = Trim(DataGridView1.Rows(a).Cells(3).Value)
            RS.Fields("UNVAN_ID").Value = 1
            RS.Fields("NOBET_GUN_ID").Value = 0
            RS.Fields("MAX_SAAT_ADEDI").Value = 16
            ' With 32 characters for the weekend, each of the five day cells must hold 16
            ' characters for the total to reach 112.
            RS.Fields("KAPALI_SAAT_TABLOSU_1").Value = DataGridView1.Rows(a).Cells(8).Value & DataGridView1.Rows(a).Cells(9).Value & DataGridView1.Rows(a).Cells(10).Value & DataGridView1.Rows(a).Cells(11).Value & DataGridView1.Rows(a).Cells(12).Value & StrDup(32, "1")
            RS.Fields("NOBET_YERI").Value = ""
            RS.Fields("TELEFONU").Value = ""
            RS.Update(1, False)
        Next

        ' A record whose lesson or first class is not in the lists is not written.
        Dim sodid As Integer = 0
        Dim siniflar, ogretmenler As String
        ' Cleared so that blocks from an earlier transfer are not handed to atama_yaz again.
        tabloatamatut.Rows.Clear()
        RS = DB.OpenRecordset("TABLO_SOD")
        For a = 0 To DataGridView4.Rows.Count - 1
            siniflar = ""
            ' Each '~'-separated Progmatic class id becomes its Kaşif id, or -1, behind a leading
            ' '~' that Mid(…, 2) strips later. '12~15' with 12 at row 3 and 15 unknown gives
            ' '3~-1'.
            For Each s As String In Split(DataGridView4.Rows(a).Cells(5).Value, "~")
                siniflar = siniflar & "~" & kasif_idbul(DataGridView3, s)
            Next
            ogretmenler = ""
            For Each o As String In Split(DataGridView4.Rows(a).Cells(7).Value, "~")
                ogretmenler = ogretmenler & "~" & kasif_idbul(DataGridView1, o)
            Next
            ' Val reads only the leading number, so '3~-1' counts as class 3 while '-1~3' gives
            ' -1. Unknown later classes and teachers stay in the strings as -1.
            If kasif_idbul(DataGridView2, DataGridView4.Rows(a).Cells(6).Value) > 0 And Val(Mid(siniflar, 2)) > 0 Then
                ' sodid grows only for written records, so TABLO_SOD ids run without gaps, and
                ' tablo_atama_isle tags that record's blocks with the same id.
                sodid = sodid + 1
                Form44.sod_yaz(RS, sodid, kasif_idbul(DataGridView2, DataGridView4.Rows(a).Cells(6).Value), Mid(siniflar, 2), Mid(ogretmenler, 2))
                tablo_atama_isle(sodid, Trim(DataGridView4.Rows(a).Cells(6).Value))
            End If
        Next
        ' Called once after the loop, when tabloatamatut holds the blocks of every written record.
        Form44.atama_yaz(DB, tabloatamatut)
        Finally
            DB.Close()
        End Try
        MsgBox("          BİLGİLERİNİZ KAŞİF PROGRAMINIZA BAŞARIYLA AKTARILDI.", vbOKOnly, "İŞLEM BAŞARILI")
    End Sub

    Private Sub DataGridView2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick

        Dim srno As Integer = (e.RowIndex)

        ' RowIndex is -1 when the column header is double-clicked, so nothing opens then.
        If srno > (-1) Then

            ' Form30 receives the lesson's HDS and name, and Label6 carries the grid row index as
            ' text. ShowDialog is modal, so this handler waits until the dialog closes.
            Form30.Label2.Text = DataGridView2.Rows(srno).Cells(3).Value
            Form30.Label8.Text = DataGridView2.Rows(srno).Cells(1).Value
            Form30.TextBox1.Text = ""
            Form30.Label6.Text = srno
            Form30.nerden.Text = "progmatic"

            Form30.ShowDialog()
        End If

    End Sub

    Private Sub DataGridView3_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick

        Dim srno As Integer = (e.RowIndex)

        If srno > (-1) Then

            ' Form31 receives the class name and the grid row index as text and is shown modally.
            Form31.Label9.Text = DataGridView3.Rows(srno).Cells(1).Value
            Form31.satirno.Text = srno
            Form31.nerden.Text = "progmatic"
            Form31.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' VBFixedString pads or cuts each field to its width, so one record always spans 292
    ''' characters. The fields therefore stay at fixed offsets, with dersadi starting at character
    ''' 30.
    ''' </summary>
    Public Structure Dersler
        <VBFixedString(29)> Public Enbas As String
        <VBFixedString(1)> Public uzunluk_dersadi As String
        <VBFixedString(30)> Public dersadi As String
        <VBFixedString(1)> Public uzunluk_derskisaad As String
        <VBFixedString(231)> Public kisaad As String
    End Structure

    ''' <summary>
    ''' Same fixed-width scheme, 7060 characters in all. Unlike adsoyad, kisaad and brans, tc has no
    ''' one-character field before it.
    ''' </summary>
    Public Structure Ogretmenler
        <VBFixedString(9)> Public Enbas As String
        <VBFixedString(20)> Public tc As String
        <VBFixedString(1)> Public uzunluk_ad As String
        <VBFixedString(30)> Public adsoyad As String
        <VBFixedString(1)> Public uzunluk_kisaad As String
        <VBFixedString(12)> Public kisaad As String
        <VBFixedString(1)> Public uzunluk_brans As String
        <VBFixedString(72)> Public brans As String
        <VBFixedString(35)> Public mail As String
        <VBFixedString(30)> Public sosyal As String
        <VBFixedString(6849)> Public kalan As String
    End Structure

    ''' <summary>
    ''' 1364 characters in all, with sinifadi starting at character 30 and 8 characters wide.
    ''' </summary>
    Public Structure Siniflar
        <VBFixedString(29)> Public Enbas As String
        <VBFixedString(1)> Public uzunluk_sinifadi As String
        <VBFixedString(8)> Public sinifadi As String
        <VBFixedString(1326)> Public kalan As String
    End Structure

End Class
