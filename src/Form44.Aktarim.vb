' Moves course, class, teacher and assignment lists held in grids into an .mdb database through
' DAO, after emptying sixteen tables through the typed table adapters. Lookup helpers scan grids
' by code and leave their results in shared fields such as dersadi and kasifdersid, which callers
' must read before the next lookup overwrites them. adim1_doldur and adim2_doldur merge class,
' course and teacher triples into ADIM1 and ADIM2 as "~"-joined lists, which icinde_varmi tests.
' Button2_Click writes five tables in turn, gathers each lesson's blocks in tabloatamatut through
' tablo_atama_isle, and hands them to atama_yaz last.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form44
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MyBase.Dispose sits in Finally, so the base form is released even if disposing the
        ' component container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, and only when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents fields below stay Nothing until InitializeComponent has run in this
    ''' constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Column40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' File picker that Button8_Click configures and shows.
    ''' </summary>
    Friend WithEvents OpenFD2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager As Kasif.HDP02DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SiniflarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SinifOgleTatiliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BloklarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn17 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn18 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranslarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ogr_BloklarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PeryodDataSet As Kasif.peryodDataSet
    Friend WithEvents GUN_OGRETMENBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each TableAdapter in this group has its tumunusil called by Button2_Click, which empties its
    ''' table before the new rows are written.
    ''' </summary>
    Friend WithEvents GUN_OGRETMENTableAdapter As Kasif.peryodDataSetTableAdapters.GUN_OGRETMENTableAdapter
    Friend WithEvents TableAdapterManager1 As Kasif.peryodDataSetTableAdapters.TableAdapterManager
    Friend WithEvents GUN_SINIFTableAdapter As Kasif.peryodDataSetTableAdapters.GUN_SINIFTableAdapter
    Friend WithEvents OGRETMEN_CARSAFTableAdapter As Kasif.peryodDataSetTableAdapters.OGRETMEN_CARSAFTableAdapter
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter As Kasif.peryodDataSetTableAdapters.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
    Friend WithEvents RSODTableAdapter As Kasif.peryodDataSetTableAdapters.RSODTableAdapter
    Friend WithEvents SINIF_CARSAFTableAdapter As Kasif.peryodDataSetTableAdapters.SINIF_CARSAFTableAdapter
    Friend WithEvents SINIF_HAFTALIK_DERS_PROGRAMITableAdapter As Kasif.peryodDataSetTableAdapters.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
    Friend WithEvents TABLO_ATAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter
    Friend WithEvents TABLO_DERS_SAATI_KISITLAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERS_SAATI_KISITLAMATableAdapter
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter
    Friend WithEvents TABLO_DERSTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
    Friend WithEvents TABLO_OGRETMENTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter
    Friend WithEvents TABLO_SINIF_GIRIS_CIKISTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter
    Friend WithEvents TABLO_SINIF_KADROTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SINIF_KADROTableAdapter
    Friend WithEvents TABLO_SINIFTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter
    Friend WithEvents TABLO_SODTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter
    Friend WithEvents GUN_SINIFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OGRETMEN_CARSAFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RSODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SINIF_CARSAFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SINIF_HAFTALIK_DERS_PROGRAMIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_ATAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERS_SAATI_KISITLAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_OGRETMENBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SINIFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SINIF_GIRIS_CIKISBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SINIF_KADROBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Block rows with a course code in cell 10 and a class code in cell 11, read by
    ''' sinifin_derslerini_bul.
    ''' </summary>
    Friend WithEvents BloklarDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Used as a set of course codes. Only cell 0 is ever written or read.
    ''' </summary>
    Friend WithEvents derstut As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Subject-area rows with the code in cell 0 and the name in cell 1, read by brans_bul.
    ''' </summary>
    Friend WithEvents BranslarDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Rows of block INDEX, SOD id and duration, built by tablo_atama_isle and written to
    ''' TABLO_ATAMA by atama_yaz.
    ''' </summary>
    Friend WithEvents tabloatamatut As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Running row number for tabloatamatut. It is set in Form44_Load and keeps counting across
    ''' tablo_atama_isle calls.
    ''' </summary>
    Private atamaindex As Integer
    ''' <summary>
    ''' Returns the "~"-joined names of the distinct courses a class has in BloklarDataGridView, in
    ''' first-seen order, and leaves the matching ids in the shared kasif_ders_idleri in the same
    ''' order. Each new course code is looked up with kasif_derskodubul. For example, codes C1, C2,
    ''' C1 whose names are N1 and N2 give "N1~N2". With no matching rows, both results are empty.
    ''' </summary>
    Public Function sinifin_derslerini_bul(ByVal bilsa_sinifid As String)
        Dim i, j As Integer
        Dim kasif_ders_adlari As String = ""
        ' kasif_ders_idleri is a shared field, emptied here so that ids from the previous class
        ' never carry over. It grows in step with kasif_ders_adlari.
        kasif_ders_idleri = ""
        ' derstut only records which course codes have been seen for this class, so it is cleared
        ' on every call.
        derstut.Rows.Clear()
        Dim dersvarmi As Boolean
        Dim bilsadersid As String
        If BloklarDataGridView.Rows.Count > 0 Then
            For i = 0 To BloklarDataGridView.Rows.Count - 1
                ' Cells are trimmed but bilsa_sinifid is not, so a padded argument never matches.
                If Trim(BloklarDataGridView.Rows(i).Cells(11).Value) = bilsa_sinifid Then
                    dersvarmi = False
                    bilsadersid = Trim(BloklarDataGridView.Rows(i).Cells(10).Value)
                    If derstut.Rows.Count > 0 Then
                        For j = 0 To derstut.Rows.Count - 1
                            ' Linear scan of derstut, so each code is compared with every distinct
                            ' code seen before it.
                            If Trim(derstut.Rows(j).Cells(0).Value) = bilsadersid Then
                                dersvarmi = True
                                Exit For
                            End If
                        Next
                    End If
                    If dersvarmi = False Then
                        ' This fills dersadi and kasifdersid. An unmatched code leaves both empty.
                        kasif_derskodubul(bilsadersid)
                        ' An empty list means the next entry goes in without a separator. So a
                        ' code with no match is dropped when it comes first but leaves an empty
                        ' entry later: unmatched then C1 gives "N1", while C1 then unmatched gives
                        ' "N1~".
                        If kasif_ders_adlari = "" Then
                            kasif_ders_adlari = dersadi
                            kasif_ders_idleri = kasifdersid
                        Else
                            kasif_ders_adlari = kasif_ders_adlari & "~" & dersadi
                            kasif_ders_idleri = kasif_ders_idleri & "~" & kasifdersid
                        End If
                        ' Stored even when the lookup found nothing, so each distinct code is
                        ' looked up once per call.
                        derstut.Rows.Add(bilsadersid)
                    End If
                End If
            Next
        End If
        Return kasif_ders_adlari
    End Function
    ''' <summary>
    ''' The first matching row wins. The return value is always 1 and carries nothing.
    ''' </summary>
    Public Function kasif_derskodubul(ByVal bilsakod As String)
        Dim i As Integer
        ' Cleared before the search, so on a miss the caller reads empty strings rather than the
        ' previous lookup's values. The match is on cell 0 of DataGridView2, giving the name from
        ' cell 1 and the id from cell 5, the cell Button2_Click writes as TABLO_DERS INDEX.
        dersadi = ""
        kasifdersid = ""
        If DataGridView2.Rows.Count > 0 Then
            For i = 0 To DataGridView2.Rows.Count - 1
                ' Cells are trimmed but bilsakod is not, so a padded code finds nothing.
                If Trim(DataGridView2.Rows(i).Cells(0).Value) = bilsakod Then
                    dersadi = Trim(DataGridView2.Rows(i).Cells(1).Value)
                    kasifdersid = Trim(DataGridView2.Rows(i).Cells(5).Value)
                    Exit For
                End If
            Next
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Looks a class code up in DataGridView3 by cell 0 and leaves the name from cell 1 and the id
    ''' from cell 11 (written as TABLO_SINIF INDEX by Button2_Click) in the shared sinifadi and
    ''' kasifsinifid. Both are emptied first, so a miss leaves them empty. The first match wins and
    ''' the return value is always 1.
    ''' </summary>
    Public Function kasif_sinifkodubul(ByVal bilsakod As String)
        Dim i As Integer
        sinifadi = ""
        kasifsinifid = ""
        If DataGridView3.Rows.Count > 0 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                If Trim(DataGridView3.Rows(i).Cells(0).Value) = bilsakod Then
                    sinifadi = Trim(DataGridView3.Rows(i).Cells(1).Value)
                    kasifsinifid = Trim(DataGridView3.Rows(i).Cells(11).Value)
                    Exit For
                End If
            Next
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Teacher counterpart of the class lookup: it matches cell 0 of DataGridView1 and sets
    ''' ogretmenadi from cell 1 and kasifogretmenid from cell 6, the cell Button2_Click writes as
    ''' TABLO_OGRETMEN INDEX. Both fields are emptied first, the first match wins and the return
    ''' value is always 1.
    ''' </summary>
    Public Function kasif_ogretmenkodubul(ByVal bilsakod As String)
        Dim i As Integer
        ogretmenadi = ""
        kasifogretmenid = ""
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                If Trim(DataGridView1.Rows(i).Cells(0).Value) = bilsakod Then
                    ogretmenadi = Trim(DataGridView1.Rows(i).Cells(1).Value)
                    kasifogretmenid = Trim(DataGridView1.Rows(i).Cells(6).Value)
                    Exit For
                End If
            Next
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Maps a subject-area code to its name from BranslarDataGridView by matching cell 0 and
    ''' reading cell 1. The search stops at the first match.
    ''' </summary>
    Public Function brans_bul(ByVal bkod As String)
        Dim i As Integer
        ' An unknown subject-area code comes back unchanged rather than empty.
        Dim bransadi As String = bkod
        If BranslarDataGridView.Rows.Count > 0 Then
            For i = 0 To BranslarDataGridView.Rows.Count - 1
                If Trim(BranslarDataGridView.Rows(i).Cells(0).Value) = bkod Then
                    bransadi = Trim(BranslarDataGridView.Rows(i).Cells(1).Value)
                    Exit For
                End If
            Next
        End If
        Return bransadi
    End Function
    ''' <summary>
    ''' Records a class, course and teacher triple in ADIM1 with a flag in cell 3. Comparisons trim
    ''' the stored cells but not the arguments. The return value is always 1.
    ''' </summary>
    Public Function adim1_doldur(ByVal ogretmen As String, ByVal ders As String, ByVal sinif As String)
        Dim i As Integer
        Dim dbesitmi As Char
        Dim eklendimi As Boolean
        ' A course name containing "___" is marked "E", anything else "H".
        If ders.IndexOf("___") = -1 Then
            dbesitmi = "H"
        Else
            dbesitmi = "E"
        End If
        ' With no rows the loop below would add the row as well, so this branch gives the same
        ' result.
        If ADIM1.Rows.Count = 0 Then
            ADIM1.Rows.Add(sinif, ders, ogretmen, dbesitmi)
        Else
            eklendimi = False
            For i = 0 To ADIM1.Rows.Count - 1
                ' The same class, course and teacher triple is added only once.
                If Trim(ADIM1.Rows(i).Cells(0).Value) = sinif And Trim(ADIM1.Rows(i).Cells(1).Value) = ders And Trim(ADIM1.Rows(i).Cells(2).Value) = ogretmen Then
                    eklendimi = True
                    Exit For
                End If
            Next
            If eklendimi = False Then
                ADIM1.Rows.Add(sinif, ders, ogretmen, dbesitmi)
            End If
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Keeps one ADIM2 row per class and course. Cell 2 holds the "~"-joined teachers, cell 3 holds
    ''' secmelimi and cell 4 holds the teacher count, which starts as the text "1". Membership is
    ''' checked with icinde_varmi, so only whole entries count as present. The return value is
    ''' always 1.
    ''' </summary>
    Public Function adim2_doldur(ByVal ogretmen As String, ByVal ders As String, ByVal sinif As String, ByVal secmelimi As String)
        Dim i As Integer
        Dim ic_saat As Integer
        Dim dangel As String
        Dim eklendi As Boolean
        If ADIM2.Rows.Count = 0 Then
            ADIM2.Rows.Add(sinif, ders, ogretmen, secmelimi, "1")
        Else
            eklendi = False
            For i = 0 To ADIM2.Rows.Count - 1
                ' Rows are merged on class and course alone. There is no Exit For, so every
                ' matching row gets the new teacher.
                If Trim(ADIM2.Rows(i).Cells(0).Value) = sinif And Trim(ADIM2.Rows(i).Cells(1).Value) = ders Then
                    ' Cell 4 goes up only when a new teacher is appended. For example, teachers A
                    ' then B give "A~B" and 2, while a repeat of A changes nothing.
                    If icinde_varmi(Trim(ADIM2.Rows(i).Cells(2).Value), ogretmen) = False Then
                        dangel = Trim(ADIM2.Rows(i).Cells(2).Value) & "~" & ogretmen
                        ' Val reads a blank or non-numeric count as 0, so such a row moves to 1.
                        ' The count is written back as an Integer, while new rows store the text
                        ' "1".
                        ic_saat = CInt(Val(ADIM2.Rows(i).Cells(4).Value))
                        ic_saat = ic_saat + 1
                        ADIM2.Rows(i).Cells(2).Value = dangel
                        ADIM2.Rows(i).Cells(4).Value = ic_saat
                        eklendi = True
                    Else
                        ' A teacher already listed still marks the pair as found, so no second row
                        ' is added.
                        eklendi = True
                    End If
                End If
            Next
            If eklendi = False Then
                ' secmelimi is taken from the first call for a class and course. Later calls do
                ' not change it.
                ADIM2.Rows.Add(sinif, ders, ogretmen, secmelimi, "1")
            End If
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Matches whole "~"-separated entries only. "A~B" contains "B" but not "AB".
    ''' </summary>
    Public Function icinde_varmi(ByVal samanlik As String, ByVal igne As String)
        Dim i As Integer
        ' Counts the "~" separators. With none, the whole haystack is compared as a single entry,
        ' so "" matches only "" and "AB" does not hold "A".
        Dim koccount As Integer = 0
        Dim abc(11) As String
        For Each c As Char In samanlik
            If c = "~" Then
                koccount = koccount + 1
            End If
        Next
        ' Assigning the function name sets the result. It starts False, and only a match sets it,
        ' always to True.
        icinde_varmi = False
        If koccount = 0 Then
            If samanlik = igne Then
                icinde_varmi = True
            End If
        End If
        If koccount > 0 Then
            ' Split replaces the 12-slot array, so any number of entries is handled. koccount is
            ' the last index.
            abc = Split(samanlik, "~")
            For i = 0 To koccount
                ' Entries are compared without trimming: "A ~B" holds "A " and "B" but not "A".
                If abc(i) = igne Then
                    icinde_varmi = True
                End If
            Next
        End If
        Return icinde_varmi
    End Function
    ''' <summary>
    ''' Counts occurrences of ch in value, giving 0 for an empty string. tablo_atama_isle uses the
    ''' count as the last index of its Split result.
    ''' </summary>
    Public Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt += 1
        Next
        Return cnt
    End Function
    ''' <summary>
    ''' Turns a lesson's block string into tabloatamatut rows of atamaindex, sodid and part,
    ''' numbering each row with the running counter. The string comes from cell 9 of the
    ''' DataGridView2 row whose cell 5 equals dersid. An unknown id or an empty string adds nothing.
    ''' The return value is always 1.
    ''' </summary>
    Public Function tablo_atama_isle(ByVal sodid As String, ByVal dersid As String)
        Dim i, j As Integer
        ' Split replaces this array, so strings with more than 41 parts still work.
        Dim sdersler(40) As String
        Dim sdersstring As String = ""
        If DataGridView2.Rows.Count > 0 Then
            For i = 0 To DataGridView2.Rows.Count - 1
                ' No Exit For here, so the last row with this id supplies the string.
                If Trim(DataGridView2.Rows(i).Cells(5).Value) = dersid Then
                    sdersstring = Trim(DataGridView2.Rows(i).Cells(9).Value)
                End If
            Next
        End If
        If Len(sdersstring) > 0 Then
            ' Each "+"-separated part gets its own row. For example, "x+y" with atamaindex 5 adds
            ' rows 5 and 6 and leaves the counter at 7.
            sdersler = Split(sdersstring, "+")
            ' The "+" count equals the last index of sdersler, so every part is visited, empty
            ' ones included. For example, "2++1" adds three rows, and the middle one has an empty
            ' duration that atama_yaz stores as 0.
            j = CountCharacter(sdersstring, "+"c)
            For i = 0 To j
                tabloatamatut.Rows.Add(atamaindex, sodid, sdersler(i))
                atamaindex = atamaindex + 1
            Next
        End If
        Return 1
    End Function
    ''' <summary>
    ''' This is the only place the counter is set back to 1.
    ''' </summary>
    Private Sub Form44_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'DİKKAT DİKKAT BURADA PROGRAM İÇİN ZORUNLU OLARAK BELİRMLEME YAPILIYOR
        'BURADAKİ ESKİ ATAMALARIN ÇALIŞMAYACAĞI
        atamaindex = 1
    End Sub

    ''' <summary>
    ''' Opens Form45 modally, and this handler waits until it closes.
    ''' </summary>
    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        My.Forms.Form45.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows a file picker limited to .mdb files, with the file name set here as the default, and
    ''' puts the chosen path in TextBox8. Cancelling leaves TextBox8 as it was.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        OpenFD2.FileName = "HDP02.mdb"
        OpenFD2.Filter = "BİLSA Veritabanı (*.mdb)|*.mdb"
        If OpenFD2.ShowDialog() = DialogResult.OK Then
            TextBox8.Text = OpenFD2.FileName
        End If
    End Sub

    ''' <summary>
    ''' BILGILERI KAŞİFE AKTAR: Kaşif's lessons, classes, teachers and everything built on them are cleared as the
    ''' bulk delete (FORM35) clears them, then the rows read into DataGridView2, 3, 1 and 4 are written with the
    ''' Kaşif ids they were given: one TABLO_SOD row per class and lesson, and its TABLO_ATAMA blocks from
    ''' tablo_atama_isle.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Only the course list is checked. With courses present, empty class, teacher or
        ' assignment lists just write no rows to their tables.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("          Aktarılacak Bilgi Bulunamadı. Lütfen Önce 'BILGILERI GETIR' Butonuna Basarak Bilsa Programınızdaki Bilgileri Alınız.", , "UYARI")
            Exit Sub
        End If
        If MsgBox("Kaşif Programınızdaki Tüm Ders, Sınıf, Öğretmen ve Ders Atama Bilgileriniz Silinecek, Yerlerine Listelerdeki Bilgiler Yazılacaktır. Onaylıyor Musunuz?", MsgBoxStyle.YesNo, "ONAY") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The sixteen deletes go through the table adapters, apart from the DAO writes below and
        ' before the Try. An error after this point leaves the tables already emptied, with
        ' nothing restored.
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

        ' New rows are written through DAO recordsets on a database opened here, neither exclusive
        ' nor read-only, with its own connect string. Every AddNew is paired with an Update that
        ' commits the row.
        Dim ENG As New DAO.DBEngine
        Dim DB As DAO.Database = ENG.OpenDatabase(My.Computer.FileSystem.CurrentDirectory & "\data\peryod.mdb", False, False, "MS Access;PWD=YOUR_DB_PASSWORD")
        ' The Try covers all writes, so DB.Close runs even when one of them fails. An exception
        ' still leaves the Sub, so the success message appears only when every row was written.
        Try
        Dim RS As DAO.Recordset
        Dim a, c As Integer
        Dim dizi() As String
        ' Day prefixes in week order. Index c pairs with the c-th day cell of the class grid to
        ' pick the _GIRIS and _CIKIS columns.
        Dim gunler() As String = {"PAZARTESI", "SALI", "CARSAMBA", "PERSEMBE", "CUMA", "CUMARTESI", "PAZAR"}

        ' One TABLO_DERS row per DataGridView2 row. INDEX is the id in cell 5, the same id
        ' kasif_derskodubul returns and TABLO_SOD uses as DERS_ID.
        RS = DB.OpenRecordset("TABLO_DERS")
        For a = 0 To DataGridView2.Rows.Count - 1
            RS.AddNew()
            ' Val turns blank or non-numeric text into 0 instead of failing.
            RS.Fields("INDEX").Value = Val(DataGridView2.Rows(a).Cells(5).Value)
            RS.Fields("DERS_ADI").Value = Trim(DataGridView2.Rows(a).Cells(1).Value)
            RS.Fields("DERS_KISA_ADI").Value = Trim(DataGridView2.Rows(a).Cells(2).Value)
            RS.Fields("HDS").Value = Val(DataGridView2.Rows(a).Cells(3).Value)
            ' "4+2+1" gives DAGILIM_1..3 = 4, 2, 1 and 0 for the rest.
            dizi = Split(DataGridView2.Rows(a).Cells(4).Value, "+")
            For c = 0 To 6
                ' UBound keeps short lists in range, so missing slots get 0. Parts past the
                ' seventh are ignored, so eight "+"-separated numbers write only the first seven.
                RS.Fields("DAGILIM_" & (c + 1)).Value = If(c <= UBound(dizi), Val(dizi(c)), 0)
            Next
            ' Only the exact text "E" counts as True. A blank, a lowercase letter or any other
            ' value is stored as False.
            RS.Fields("BOLUNEBILIR").Value = (DataGridView2.Rows(a).Cells(7).Value = "E")
            RS.Fields("BIRLESEBILIR").Value = (DataGridView2.Rows(a).Cells(8).Value = "E")
            ' Every course starts white, and Form38 can later give the courses distinct colors.
            RS.Fields("RENK").Value = Color.White.ToArgb()
            ' The hour table text from cell 6 is copied as it is, with no Trim or conversion.
            RS.Fields("DERS_SAAT_TABLOSU").Value = DataGridView2.Rows(a).Cells(6).Value
            RS.Update(1, False)
        Next

        ' One TABLO_SINIF row per DataGridView3 row, with INDEX from cell 11. The same id is used
        ' as SINIF_ID in the entry and exit rows and in TABLO_SOD.
        RS = DB.OpenRecordset("TABLO_SINIF")
        For a = 0 To DataGridView3.Rows.Count - 1
            RS.AddNew()
            RS.Fields("INDEX").Value = Val(DataGridView3.Rows(a).Cells(11).Value)
            RS.Fields("SINIF_ADI").Value = Trim(DataGridView3.Rows(a).Cells(1).Value)
            ' Columns with no source in the grid get fixed values, 0 here and for SINIF_TIP_ID.
            RS.Fields("SUBE_ID").Value = 0
            RS.Fields("ALAN_ID").Value = 0
            RS.Fields("KAPALI_SAAT_TABLOSU").Value = DataGridView3.Rows(a).Cells(14).Value
            RS.Fields("SINIF_TIP_ID").Value = 0
            ' Same "E" rule as above. YEMEK_SAATI gets Val of cell 13, which is 0 when blank.
            RS.Fields("YEMEK_UYGULANIYOR").Value = (DataGridView3.Rows(a).Cells(12).Value = "E")
            RS.Fields("YEMEK_SAATI").Value = Val(DataGridView3.Rows(a).Cells(13).Value)
            RS.Update(1, False)
        Next

        ' Each day's "first-last" period (PT..PZ) into the class's HAFTA_NO 0 row, the one Form11 counts.
        RS = DB.OpenRecordset("TABLO_SINIF_GIRIS_CIKIS")
        For a = 0 To DataGridView3.Rows.Count - 1
            RS.AddNew()
            ' INDEX is the row position plus 1, so it restarts at 1 on every transfer. The link to
            ' the class is SINIF_ID.
            RS.Fields("INDEX").Value = a + 1
            RS.Fields("SINIF_ID").Value = Val(DataGridView3.Rows(a).Cells(11).Value)
            RS.Fields("HAFTA_NO").Value = 0
            For c = 0 To 6
                ' Appending "-" makes sure dizi has a second element for every cell: "3-8" gives 3
                ' and 8, "5" gives 5 and 0, and a blank cell gives 0 and 0. The seven day cells
                ' are cells 2 to 8.
                dizi = Split(DataGridView3.Rows(a).Cells(c + 2).Value & "-", "-")
                RS.Fields(gunler(c) & "_GIRIS").Value = Val(dizi(0))
                RS.Fields(gunler(c) & "_CIKIS").Value = Val(dizi(1))
            Next
            RS.Update(1, False)
        Next

        ' One TABLO_OGRETMEN row per DataGridView1 row, with INDEX from cell 6, the id
        ' kasif_ogretmenkodubul returns.
        RS = DB.OpenRecordset("TABLO_OGRETMEN")
        For a = 0 To DataGridView1.Rows.Count - 1
            RS.AddNew()
            RS.Fields("INDEX").Value = Val(DataGridView1.Rows(a).Cells(6).Value)
            RS.Fields("ADI").Value = Trim(DataGridView1.Rows(a).Cells(1).Value)
            RS.Fields("KODU").Value = Trim(DataGridView1.Rows(a).Cells(2).Value)
            RS.Fields("BRANSI").Value = Trim(DataGridView1.Rows(a).Cells(3).Value)
            ' UNVAN_ID, NOBET_GUN_ID and the blank duty-place and phone fields are fixed values,
            ' since the grid carries none for them.
            RS.Fields("UNVAN_ID").Value = 1
            RS.Fields("NOBET_GUN_ID").Value = 0
            RS.Fields("MAX_SAAT_ADEDI").Value = Val(DataGridView1.Rows(a).Cells(4).Value)
            ' The closed-period table text from cell 5 is copied as stored, with no Trim or
            ' conversion.
            RS.Fields("KAPALI_SAAT_TABLOSU_1").Value = DataGridView1.Rows(a).Cells(5).Value
            RS.Fields("NOBET_YERI").Value = ""
            RS.Fields("TELEFONU").Value = ""
            RS.Update(1, False)
        Next

        ' A row whose class or lesson was not found in the lists (empty Kaşif id) is not written.
        Dim sodid As Integer = 0
        ' Emptied so that only blocks for this transfer's TABLO_SOD rows reach atama_yaz.
        ' atamaindex is not reset here, so block INDEX values go on from where an earlier transfer
        ' in the same form left them.
        tabloatamatut.Rows.Clear()
        RS = DB.OpenRecordset("TABLO_SOD")
        ' DataGridView4 rows carry the "~"-joined class ids in cell 5, the lesson id in cell 6 and
        ' the "~"-joined teacher ids in cell 7.
        For a = 0 To DataGridView4.Rows.Count - 1
            ' Val reads only a leading number, so "12~15" passes as 12, while "~15" or a blank
            ' cell reads as 0 and the row is skipped. Both sides of And are always evaluated.
            If Val(DataGridView4.Rows(a).Cells(5).Value) > 0 And Val(DataGridView4.Rows(a).Cells(6).Value) > 0 Then
                ' sodid counts only the rows written, so TABLO_SOD INDEX values run 1, 2, 3
                ' without gaps. tablo_atama_isle gets the same number as the blocks' SOD_ID.
                sodid = sodid + 1
                sod_yaz(RS, sodid, DataGridView4.Rows(a).Cells(6).Value, DataGridView4.Rows(a).Cells(5).Value, DataGridView4.Rows(a).Cells(7).Value)
                ' Blocks are found by the lesson id, matched against DataGridView2 cell 5, the
                ' same value written as this row's DERS_ID.
                tablo_atama_isle(sodid, Trim(DataGridView4.Rows(a).Cells(6).Value))
            End If
        Next
        ' Blocks go in after all TABLO_SOD rows, in one pass over the grid just filled.
        atama_yaz(DB, tabloatamatut)
        Finally
            ' Runs on success and failure alike, closing the database opened above.
            DB.Close()
        End Try
        ' Reached only when the Try finished without an exception.
        MsgBox("          BİLGİLERİNİZ KAŞİF PROGRAMINIZA BAŞARIYLA AKTARILDI.", vbOKOnly, "İŞLEM BAŞARILI")
    End Sub

    ''' <summary>
    ''' One TABLO_SOD row as Form11 writes one: the "~"-joined class ids go to SINIF_ID_1..10 and the teacher ids to
    ''' OGRETMEN_ID_1..10, -1 marking an empty slot.
    ''' </summary>
    Shared Function sod_yaz(ByVal RS As DAO.Recordset, ByVal sodid As Integer, ByVal dersid As String, ByVal siniflar As String, ByVal ogretmenler As String)
        ' Split of an empty string returns one empty entry, whose Val is 0, so an empty list
        ' leaves every slot at -1.
        Dim s() As String = Split(siniflar, "~")
        Dim o() As String = Split(ogretmenler, "~")
        Dim c, adet As Integer
        RS.AddNew()
        RS.Fields("INDEX").Value = sodid
        ' The single SINIF_ID and OGRETMEN_ID columns are set to 0, and the numbered columns below
        ' carry the lists. HAFTA_NO 0 matches the entry and exit rows and the blocks.
        RS.Fields("SINIF_ID").Value = 0
        RS.Fields("OGRETMEN_ID").Value = 0
        RS.Fields("DERS_ID").Value = Val(dersid)
        RS.Fields("HAFTA_NO").Value = 0
        adet = 0
        For c = 1 To 10
            ' AndAlso keeps o(c - 1) from being read past the end. Entries that are missing, zero,
            ' negative or non-numeric become -1, and ids after the tenth are dropped. For example,
            ' "4~9" gives 4 and 9, then -1 in slots 3 to 10.
            RS.Fields("OGRETMEN_ID_" & c).Value = If(c <= o.Length AndAlso Val(o(c - 1)) > 0, Val(o(c - 1)), -1)
            ' The count reads back the value just stored, so it counts only the slots holding a
            ' positive id.
            If RS.Fields("OGRETMEN_ID_" & c).Value > 0 Then adet = adet + 1
        Next
        ' At least 1 is stored even when no teacher id was valid, while SINIF_SAYISI below can be
        ' 0.
        RS.Fields("OGRETMEN_SAYISI").Value = Math.Max(adet, 1)
        adet = 0
        ' Class slots follow the same rules as the teacher slots, and SINIF_SAYISI keeps the true
        ' count.
        For c = 1 To 10
            RS.Fields("SINIF_ID_" & c).Value = If(c <= s.Length AndAlso Val(s(c - 1)) > 0, Val(s(c - 1)), -1)
            If RS.Fields("SINIF_ID_" & c).Value > 0 Then adet = adet + 1
        Next
        RS.Fields("SINIF_SAYISI").Value = adet
        RS.Update(1, False)
        ' The return value is always 1 and carries nothing.
        Return 1
    End Function

    ''' <summary>
    ''' The blocks tablo_atama_isle gathered in tabloatamatut (INDEX, SOD_ID, SURE) into TABLO_ATAMA, not yet placed,
    ''' as Form11 writes them.
    ''' </summary>
    Shared Function atama_yaz(ByVal DB As DAO.Database, ByVal tabloatamatut As DataGridView)
        ' Opens its own recordset on the database the caller passed. The caller owns DB and closes
        ' it.
        Dim RS As DAO.Recordset = DB.OpenRecordset("TABLO_ATAMA")
        For i = 0 To tabloatamatut.Rows.Count - 1
            RS.AddNew()
            ' INDEX and SOD_ID are the counter and the sodid stored in the grid. SURE is the split
            ' part, so an empty part stores 0.
            RS.Fields("INDEX").Value = Val(tabloatamatut.Rows(i).Cells(0).Value)
            RS.Fields("SOD_ID").Value = Val(tabloatamatut.Rows(i).Cells(1).Value)
            RS.Fields("HAFTA_NO").Value = 0
            RS.Fields("SURE").Value = Val(tabloatamatut.Rows(i).Cells(2).Value)
            ' GUN_ID and SAAT_ID of -1, with YERLESTIMI and CAKILDIMI False, is the state every
            ' block is written in. HAFTA_NO 0 matches the TABLO_SOD rows.
            RS.Fields("GUN_ID").Value = -1
            RS.Fields("SAAT_ID").Value = -1
            RS.Fields("YERLESTIMI").Value = False
            RS.Fields("CAKILDIMI").Value = False
            RS.Update(1, False)
        Next
        Return 1
    End Function

End Class
