' Prepares the class-assignment screen when the form opens: it fills the class, course and
' class-entry tables, empties and configures four grids, and copies every class row into two
' parallel lists with its numeric type codes turned into short labels. The load runs with islemyap
' held False, so the many SelectionChanged events raised by clearing, adding and sorting rows do
' not reach sinif_sec. Only when the lists and labels are ready does islemyap become True, which
' lets DataGridView3's selection handler react to the user.
#Region "Imports"

Imports System.Data.OleDb
Imports System.Drawing.Printing

#End Region

Partial Public Class Form11
    Inherits System.Windows.Forms.Form


#Region "LOAD"

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        kopya_sayisi = 0
        ' Must be set before any grid is touched. Otherwise Rows.Clear, Rows.Add and Sort below
        ' would fire DataGridView3_SelectionChanged and run sinif_sec on a half-built list.
        islemyap = False

        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF_GIRIS_CIKIS)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)

        ' The loop below reads TABLO_SINIFDataGridView, so these fills come before it.
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)

        Me.AllowDrop = True
        DataGridView1.AllowDrop = True
        DataGridView2.AllowDrop = True


        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()

        ' Hides the first four columns of DataGridView1, the first three of DataGridView2 and the
        ' first of DataGridView3. DataGridView4 keeps all of its columns visible.
        DataGridView1.Columns.Item(0).Visible = False
        DataGridView1.Columns.Item(1).Visible = False
        DataGridView1.Columns.Item(2).Visible = False
        DataGridView1.Columns.Item(3).Visible = False
        DataGridView2.Columns.Item(0).Visible = False
        DataGridView2.Columns.Item(1).Visible = False
        DataGridView2.Columns.Item(2).Visible = False
        DataGridView3.Columns.Item(0).Visible = False
        secilisinifkodu = ""

        TextBox1.Text = ""

        If TABLO_SINIFDataGridView.Rows.Count > 0 Then

            Dim sinif_kodu As String
            Dim sinif_adi As String
            Dim sinif_turu As Integer
            Dim yeterlilik As String
            Dim yazi As String
            Dim ard_sinif_tur As Integer


            ' Cell 2 of the source row feeds yeterlilik and cell 3 feeds yazi, so the source
            ' column order differs from the order of the labels added below.
            For i = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
                sinif_kodu = TABLO_SINIFDataGridView.Rows(i).Cells(0).Value
                sinif_adi = TABLO_SINIFDataGridView.Rows(i).Cells(1).Value
                ard_sinif_tur = TABLO_SINIFDataGridView.Rows(i).Cells(2).Value
                sinif_turu = TABLO_SINIFDataGridView.Rows(i).Cells(3).Value

                ' Codes 0 to 5 each get a label. yazi is declared outside the loop, so a code
                ' outside that range leaves the previous row's label in place. For example, a row
                ' with code 7 that follows a row with code 2 is shown as "SAY".
                If sinif_turu = 0 Then
                    yazi = "YOK"
                End If
                If sinif_turu = 1 Then
                    yazi = "EA"
                End If
                If sinif_turu = 2 Then
                    yazi = "SAY"
                End If
                If sinif_turu = 3 Then
                    yazi = "SÖZ"
                End If
                If sinif_turu = 4 Then
                    yazi = "DİL"
                End If
                If sinif_turu = 5 Then
                    yazi = "ML"
                End If

                ' Codes 0 to 10 map to labels here. As with yazi, an unmatched code keeps the
                ' label from the previous row.
                If ard_sinif_tur = 0 Then
                    yeterlilik = "YOK"
                End If
                If ard_sinif_tur = 1 Then
                    yeterlilik = "L1"
                End If
                If ard_sinif_tur = 2 Then
                    yeterlilik = "L2"
                End If
                If ard_sinif_tur = 3 Then
                    yeterlilik = "L3"
                End If
                If ard_sinif_tur = 4 Then
                    yeterlilik = "L4"
                End If
                If ard_sinif_tur = 5 Then
                    yeterlilik = "MZ"
                End If
                If ard_sinif_tur = 6 Then
                    yeterlilik = "SBS4"
                End If
                If ard_sinif_tur = 7 Then
                    yeterlilik = "SBS5"
                End If
                If ard_sinif_tur = 8 Then
                    yeterlilik = "SBS6"
                End If
                If ard_sinif_tur = 9 Then
                    yeterlilik = "SBS7"
                End If
                If ard_sinif_tur = 10 Then
                    yeterlilik = "SBS8"
                End If


                ' Each class goes into both lists with the same four values.
                DataGridView3.Rows.Add(sinif_kodu, sinif_adi, yazi, yeterlilik)
                DataGridView4.Rows.Add(sinif_kodu, sinif_adi, yazi, yeterlilik)


            Next

            ' Both lists are sorted by column 1, the class name. ClearSelection leaves
            ' DataGridView3 with no highlighted row, so nothing appears chosen until the user
            ' clicks.
            DataGridView3.Sort(DataGridView3.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView4.Sort(DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView3.ClearSelection()

            Label8.Text = "Sınıf Sayısı: " & DataGridView3.Rows.Count
        Else
            Label8.Text = "Sınıf Sayısı: 0"

        End If

        Label7.Text = "SEÇİLEN SINIF: "
        Label9.Text = "Ders Sayısı: 0"
        Label10.Text = "Ders Sayısı: 0"
        Label5.BackColor = notr
        Label5.Text = "../.."



        ' Enabling islemyap last means only user-made selections in DataGridView3 call sinif_sec.
        islemyap = True
        BeklePanel.Visible = False
    End Sub

#End Region

#Region "KOYULACAKSINIFLARGRİDSELECTED"

    ''' <summary>
    ''' This reacts only after Load has completed and when a row is current. Selection changes made
    ''' during loading, and those of a cleared or rebound list (no current row), are ignored.
    ''' </summary>
    Private Sub DataGridView3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged

        If islemyap = True AndAlso DataGridView3.CurrentRow IsNot Nothing Then
            sinif_sec()
        End If

    End Sub

#End Region

End Class
