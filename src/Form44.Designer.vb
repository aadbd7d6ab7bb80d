Partial Public Class Form44
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Column40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.OpenFD2 = New System.Windows.Forms.OpenFileDialog()
        Me.HDP02DataSet = New Kasif.HDP02DataSet()
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DerslerTableAdapter = New Kasif.HDP02DataSetTableAdapters.DerslerTableAdapter()
        Me.TableAdapterManager = New Kasif.HDP02DataSetTableAdapters.TableAdapterManager()
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SiniflarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SiniflarTableAdapter = New Kasif.HDP02DataSetTableAdapters.SiniflarTableAdapter()
        Me.SiniflarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SinifOgleTatiliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SinifOgleTatiliTableAdapter = New Kasif.HDP02DataSetTableAdapters.SinifOgleTatiliTableAdapter()
        Me.SinifOgleTatiliDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BloklarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BloklarTableAdapter = New Kasif.HDP02DataSetTableAdapters.BloklarTableAdapter()
        Me.BloklarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.derstut = New System.Windows.Forms.DataGridView()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerTableAdapter = New Kasif.HDP02DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranslarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranslarTableAdapter = New Kasif.HDP02DataSetTableAdapters.BranslarTableAdapter()
        Me.BranslarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ogr_BloklarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ogr_BloklarTableAdapter = New Kasif.HDP02DataSetTableAdapters.Ogr_BloklarTableAdapter()
        Me.Ogr_BloklarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADIM1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADIM2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PeryodDataSet = New Kasif.peryodDataSet()
        Me.GUN_OGRETMENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GUN_OGRETMENTableAdapter = New Kasif.peryodDataSetTableAdapters.GUN_OGRETMENTableAdapter()
        Me.TableAdapterManager1 = New Kasif.peryodDataSetTableAdapters.TableAdapterManager()
        Me.GUN_SINIFTableAdapter = New Kasif.peryodDataSetTableAdapters.GUN_SINIFTableAdapter()
        Me.OGRETMEN_CARSAFTableAdapter = New Kasif.peryodDataSetTableAdapters.OGRETMEN_CARSAFTableAdapter()
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = New Kasif.peryodDataSetTableAdapters.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter()
        Me.RSODTableAdapter = New Kasif.peryodDataSetTableAdapters.RSODTableAdapter()
        Me.SINIF_CARSAFTableAdapter = New Kasif.peryodDataSetTableAdapters.SINIF_CARSAFTableAdapter()
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter = New Kasif.peryodDataSetTableAdapters.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter()
        Me.TABLO_ATAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter()
        Me.TABLO_DERS_SAATI_KISITLAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERS_SAATI_KISITLAMATableAdapter()
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter()
        Me.TABLO_DERSTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter()
        Me.TABLO_OGRETMENTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter()
        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter()
        Me.TABLO_SINIF_KADROTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SINIF_KADROTableAdapter()
        Me.TABLO_SINIFTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter()
        Me.TABLO_SODTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter()
        Me.GUN_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OGRETMEN_CARSAFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RSODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SINIF_CARSAFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_ATAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERS_SAATI_KISITLAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_OGRETMENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIF_KADROBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabloatamatut = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel6.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.HDP02DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiniflarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinifOgleTatiliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinifOgleTatiliDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BloklarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BloklarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.derstut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranslarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogr_BloklarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogr_BloklarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADIM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADIM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GUN_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GUN_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OGRETMEN_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SINIF_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_SAATI_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIF_KADROBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabloatamatut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 459)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1164, 20)
        Me.Label4.TabIndex = 515
        Me.Label4.Text = "SINIF - DERS - OGRETMEN"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.DataGridView4)
        Me.Panel6.Location = New System.Drawing.Point(12, 482)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1164, 168)
        Me.Panel6.TabIndex = 514
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToResizeColumns = False
        Me.DataGridView4.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView4.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column40, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.Column3, Me.Column4, Me.Column5})
        Me.DataGridView4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView4.Location = New System.Drawing.Point(26, 6)
        Me.DataGridView4.MultiSelect = False
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(1110, 155)
        Me.DataGridView4.TabIndex = 14
        '
        'Column40
        '
        Me.Column40.HeaderText = "SNF SAY"
        Me.Column40.Name = "Column40"
        Me.Column40.ReadOnly = True
        Me.Column40.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "SINIFLAR"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 380
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "DERS"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 150
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "OGRETMEN SAY"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "OGRETMENLER"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 380
        '
        'Column3
        '
        Me.Column3.HeaderText = "sinifidler_kasif"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Visible = False
        '
        'Column4
        '
        Me.Column4.HeaderText = "dersid_kasif"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Visible = False
        '
        'Column5
        '
        Me.Column5.HeaderText = "ogretmenidler_kasif"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Location = New System.Drawing.Point(12, 654)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1164, 52)
        Me.Panel5.TabIndex = 513
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.kaydet
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(488, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(187, 40)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "          BILGILERI KAŞİFE AKTAR"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.DataGridView2)
        Me.Panel4.Location = New System.Drawing.Point(559, 88)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(617, 180)
        Me.Panel4.TabIndex = 512
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column7, Me.Column8, Me.Column32, Me.Column6, Me.Column16, Me.Column18, Me.Column19})
        Me.DataGridView2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView2.Location = New System.Drawing.Point(77, 12)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(460, 155)
        Me.DataGridView2.TabIndex = 13
        '
        'Column15
        '
        Me.Column15.HeaderText = "ID"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 30
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "DERS ADI"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "KISA ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.HeaderText = "HDS"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 60
        '
        'Column8
        '
        Me.Column8.HeaderText = "DAGILIM"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column32
        '
        Me.Column32.HeaderText = "id_kasif"
        Me.Column32.Name = "Column32"
        Me.Column32.ReadOnly = True
        Me.Column32.Visible = False
        '
        'Column6
        '
        Me.Column6.HeaderText = "acik_kapali"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Visible = False
        '
        'Column16
        '
        Me.Column16.HeaderText = "bolunebilir"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Visible = False
        '
        'Column18
        '
        Me.Column18.HeaderText = "birlesebilir"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.Visible = False
        '
        'Column19
        '
        Me.Column19.HeaderText = "TABLO_ATAMA_dagilimi"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(559, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(617, 20)
        Me.Label2.TabIndex = 511
        Me.Label2.Text = "DERSLER"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 271)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1164, 20)
        Me.Label3.TabIndex = 510
        Me.Label3.Text = "SINIFLAR"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DataGridView3)
        Me.Panel2.Location = New System.Drawing.Point(12, 294)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1164, 162)
        Me.Panel2.TabIndex = 509
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.DataGridViewTextBoxColumn3, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column36, Me.Column37, Me.Column17, Me.Column1, Me.Column33, Me.Column26, Me.Column27, Me.Column34})
        Me.DataGridView3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView3.Location = New System.Drawing.Point(206, 3)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(750, 155)
        Me.DataGridView3.TabIndex = 14
        '
        'Column14
        '
        Me.Column14.HeaderText = "ID"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Width = 30
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "SINIF ADI"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'Column9
        '
        Me.Column9.HeaderText = "PT"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 50
        '
        'Column10
        '
        Me.Column10.HeaderText = "SL"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 50
        '
        'Column11
        '
        Me.Column11.HeaderText = "CR"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 50
        '
        'Column12
        '
        Me.Column12.HeaderText = "PR"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 50
        '
        'Column13
        '
        Me.Column13.HeaderText = "CM"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 50
        '
        'Column36
        '
        Me.Column36.HeaderText = "CT"
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        Me.Column36.Width = 50
        '
        'Column37
        '
        Me.Column37.HeaderText = "PZ"
        Me.Column37.Name = "Column37"
        Me.Column37.ReadOnly = True
        Me.Column37.Width = 50
        '
        'Column17
        '
        Me.Column17.HeaderText = "DERSLERI"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.Width = 200
        '
        'Column1
        '
        Me.Column1.HeaderText = "kasif_dersidler"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'Column33
        '
        Me.Column33.HeaderText = "kasif_sinifid"
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        Me.Column33.Visible = False
        '
        'Column26
        '
        Me.Column26.HeaderText = "yemek_uygulaniyormu"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        Me.Column26.Visible = False
        '
        'Column27
        '
        Me.Column27.HeaderText = "yemek_saati"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        Me.Column27.Visible = False
        '
        'Column34
        '
        Me.Column34.HeaderText = "acik_kapali_tablosu"
        Me.Column34.Name = "Column34"
        Me.Column34.ReadOnly = True
        Me.Column34.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(541, 20)
        Me.Label5.TabIndex = 508
        Me.Label5.Text = "ÖĞRETMENLER"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.DataGridView1)
        Me.Panel3.Location = New System.Drawing.Point(12, 88)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(541, 180)
        Me.Panel3.TabIndex = 507
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column2, Me.Column31, Me.Column25})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(19, 12)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(500, 155)
        Me.DataGridView1.TabIndex = 448
        '
        'Column21
        '
        Me.Column21.HeaderText = "ID"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.Column21.Width = 30
        '
        'Column22
        '
        Me.Column22.HeaderText = "ADI SOYADI"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        Me.Column22.Width = 150
        '
        'Column23
        '
        Me.Column23.HeaderText = "KISA ADI"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        '
        'Column24
        '
        Me.Column24.HeaderText = "BRANSI"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "TOPLAM HDS"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column31
        '
        Me.Column31.HeaderText = "acik_kapali"
        Me.Column31.Name = "Column31"
        Me.Column31.ReadOnly = True
        Me.Column31.Visible = False
        '
        'Column25
        '
        Me.Column25.HeaderText = "kasif_ogretmenid"
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1164, 50)
        Me.Panel1.TabIndex = 506
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(1093, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 16)
        Me.Label6.TabIndex = 455
        Me.Label6.Text = "YARDIM"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources._get
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(745, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 40)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "          BILGILERI GETIR"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(283, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 13)
        Me.Label1.TabIndex = 454
        Me.Label1.Text = "BİLSA VERİTABANINIZI BULUNUZ"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox8.Location = New System.Drawing.Point(286, 21)
        Me.TextBox8.MaxLength = 255
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(372, 20)
        Me.TextBox8.TabIndex = 219
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.bul
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(664, 19)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 24)
        Me.Button8.TabIndex = 218
        Me.Button8.Text = "       Gozat"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = True
        '
        'OpenFD2
        '
        Me.OpenFD2.FileName = "OpenFileDialog1"
        '
        'HDP02DataSet
        '
        Me.HDP02DataSet.DataSetName = "HDP02DataSet"
        Me.HDP02DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DerslerBindingSource
        '
        Me.DerslerBindingSource.DataMember = "Dersler"
        Me.DerslerBindingSource.DataSource = Me.HDP02DataSet
        '
        'DerslerTableAdapter
        '
        Me.DerslerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AlanDallarTableAdapter = Nothing
        Me.TableAdapterManager.AyniGunBilgilerTableAdapter = Nothing
        Me.TableAdapterManager.AyniGunDerslerTableAdapter = Nothing
        Me.TableAdapterManager.AyniGunSiniflarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BagliBilgilerTableAdapter = Nothing
        Me.TableAdapterManager.BagliBloklarTableAdapter = Nothing
        Me.TableAdapterManager.BaskaGorevTableAdapter = Nothing
        Me.TableAdapterManager.BaskaOkulGorevSayiTableAdapter = Nothing
        Me.TableAdapterManager.BaskaOkulTableAdapter = Nothing
        Me.TableAdapterManager.BloklarTableAdapter = Nothing
        Me.TableAdapterManager.BranslarTableAdapter = Nothing
        Me.TableAdapterManager.DerslerTableAdapter = Me.DerslerTableAdapter
        Me.TableAdapterManager.KomisyonVeKurullarTableAdapter = Nothing
        Me.TableAdapterManager.Mekanlar_BloklarTableAdapter = Nothing
        Me.TableAdapterManager.MekanlarTableAdapter = Nothing
        Me.TableAdapterManager.Nobet_YerleriTableAdapter = Nothing
        Me.TableAdapterManager.OgleDersSinifTableAdapter = Nothing
        Me.TableAdapterManager.OgleTatiliTableAdapter = Nothing
        Me.TableAdapterManager.Ogr_BloklarTableAdapter = Nothing
        Me.TableAdapterManager.Ogr_DonerNobetTableAdapter = Nothing
        Me.TableAdapterManager.Ogr_NobetlerTableAdapter = Nothing
        Me.TableAdapterManager.OgrencilerTableAdapter = Nothing
        Me.TableAdapterManager.OgrenciSecmeliDersleriTableAdapter = Nothing
        Me.TableAdapterManager.OgrenciSecmeliDersleriYedekTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.OkulDersleriTableAdapter = Nothing
        Me.TableAdapterManager.OkulTableAdapter = Nothing
        Me.TableAdapterManager.okulTurleriTableAdapter = Nothing
        Me.TableAdapterManager.SeviyelerTableAdapter = Nothing
        Me.TableAdapterManager.SiniflarTableAdapter = Nothing
        Me.TableAdapterManager.SinifOgleTatiliTableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO101TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO102TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO103TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO11121314TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO151TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO152TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO161TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO162TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO81TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO82TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO91TableAdapter = Nothing
        Me.TableAdapterManager.TBLARKATABLO92TableAdapter = Nothing
        Me.TableAdapterManager.TBLDDCIZELGEDERSSIRATableAdapter = Nothing
        Me.TableAdapterManager.TBLHAFTALIKPROGRAMTableAdapter = Nothing
        Me.TableAdapterManager.TBLONYUZBASLIKTableAdapter = Nothing
        Me.TableAdapterManager.TBLONYUZDERSSAATTableAdapter = Nothing
        Me.TableAdapterManager.TBLONYUZDERSTableAdapter = Nothing
        Me.TableAdapterManager.TBLONYUZDIGEROKULTableAdapter = Nothing
        Me.TableAdapterManager.TBLONYUZOGRETMENTableAdapter = Nothing
        Me.TableAdapterManager.TBLONYUZSATIRSONUTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Kasif.HDP02DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VeliGorusmeleriTableAdapter = Nothing
        Me.TableAdapterManager.VersionTableAdapter = Nothing
        Me.TableAdapterManager.ZamanlarTableAdapter = Nothing
        Me.TableAdapterManager.ZitGruplarTableAdapter = Nothing
        Me.TableAdapterManager.ZitGunBilgilerTableAdapter = Nothing
        Me.TableAdapterManager.ZitGunDerslerTableAdapter = Nothing
        Me.TableAdapterManager.ZitGunSiniflarTableAdapter = Nothing
        Me.TableAdapterManager.ZitOgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.ZumreBranslariTableAdapter = Nothing
        Me.TableAdapterManager.ZumrelerTableAdapter = Nothing
        '
        'DerslerDataGridView
        '
        Me.DerslerDataGridView.AllowUserToAddRows = False
        Me.DerslerDataGridView.AutoGenerateColumns = False
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewTextBoxColumn25})
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.Location = New System.Drawing.Point(1228, 18)
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.Size = New System.Drawing.Size(66, 73)
        Me.DerslerDataGridView.TabIndex = 516
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Ders_Kod"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Ders_Kod"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ders_Adi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ders_Adi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ders_Onem_Derecesi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ders_Onem_Derecesi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Ders_Divideability"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Ders_Divideability"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Ders_Toplam_Saati"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ders_Toplam_Saati"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Ders_Bloklari"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Ders_Bloklari"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Brans_Kod"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Brans_Kod"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Ders_Agirlik"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Ders_Agirlik"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Ders_Zaman_Tablosu"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Ders_Zaman_Tablosu"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Ders_Zorluk"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Ders_Zorluk"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Ders_TumSinifAraBolmesin"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Ders_TumSinifAraBolmesin"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "isSecmeliDers"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "isSecmeliDers"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SecmeliDersGroupAdi"
        Me.DataGridViewTextBoxColumn18.HeaderText = "SecmeliDersGroupAdi"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "AnaSecmeliDersKodu"
        Me.DataGridViewTextBoxColumn19.HeaderText = "AnaSecmeliDersKodu"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "GrupNo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "GrupNo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "BlokNo"
        Me.DataGridViewTextBoxColumn21.HeaderText = "BlokNo"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "OgrenciKacDefaAlabilir"
        Me.DataGridViewTextBoxColumn22.HeaderText = "OgrenciKacDefaAlabilir"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "DersTuru"
        Me.DataGridViewTextBoxColumn23.HeaderText = "DersTuru"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "RayNo"
        Me.DataGridViewTextBoxColumn24.HeaderText = "RayNo"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "isRehbelikDersi"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "isRehbelikDersi"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "isBlokBolme"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "isBlokBolme"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "isBlokBirlestirme"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "isBlokBirlestirme"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "isIsletme"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "isIsletme"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "isFaaliyet"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "isFaaliyet"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "SeviyeKodu"
        Me.DataGridViewTextBoxColumn25.HeaderText = "SeviyeKodu"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'SiniflarBindingSource
        '
        Me.SiniflarBindingSource.DataMember = "Siniflar"
        Me.SiniflarBindingSource.DataSource = Me.HDP02DataSet
        '
        'SiniflarTableAdapter
        '
        Me.SiniflarTableAdapter.ClearBeforeFill = True
        '
        'SiniflarDataGridView
        '
        Me.SiniflarDataGridView.AllowUserToAddRows = False
        Me.SiniflarDataGridView.AutoGenerateColumns = False
        Me.SiniflarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SiniflarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewTextBoxColumn34})
        Me.SiniflarDataGridView.DataSource = Me.SiniflarBindingSource
        Me.SiniflarDataGridView.Location = New System.Drawing.Point(1300, 12)
        Me.SiniflarDataGridView.Name = "SiniflarDataGridView"
        Me.SiniflarDataGridView.Size = New System.Drawing.Size(52, 88)
        Me.SiniflarDataGridView.TabIndex = 516
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Sinif_Kod"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Sinif_Kod"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Sinif_Zaman_Tablosu"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Sinif_Zaman_Tablosu"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Sinif_Tedrisati"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Sinif_Tedrisati"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Sinif_Sabah_Toplam"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Sinif_Sabah_Toplam"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Sinif_Ogle_Toplam"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Sinif_Ogle_Toplam"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "Sinif_OgleAraYok"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "Sinif_OgleAraYok"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "SinifAlanDal"
        Me.DataGridViewTextBoxColumn31.HeaderText = "SinifAlanDal"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "SinifOrtakSinifKodu"
        Me.DataGridViewTextBoxColumn32.HeaderText = "SinifOrtakSinifKodu"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SeviyeKodu"
        Me.DataGridViewTextBoxColumn33.HeaderText = "SeviyeKodu"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "isSinifAlanDalAyriYerlesim"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "isSinifAlanDalAyriYerlesim"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Sira"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Sira"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'SinifOgleTatiliBindingSource
        '
        Me.SinifOgleTatiliBindingSource.DataMember = "SinifOgleTatili"
        Me.SinifOgleTatiliBindingSource.DataSource = Me.HDP02DataSet
        '
        'SinifOgleTatiliTableAdapter
        '
        Me.SinifOgleTatiliTableAdapter.ClearBeforeFill = True
        '
        'SinifOgleTatiliDataGridView
        '
        Me.SinifOgleTatiliDataGridView.AllowUserToAddRows = False
        Me.SinifOgleTatiliDataGridView.AutoGenerateColumns = False
        Me.SinifOgleTatiliDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SinifOgleTatiliDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38})
        Me.SinifOgleTatiliDataGridView.DataSource = Me.SinifOgleTatiliBindingSource
        Me.SinifOgleTatiliDataGridView.Location = New System.Drawing.Point(1358, 12)
        Me.SinifOgleTatiliDataGridView.Name = "SinifOgleTatiliDataGridView"
        Me.SinifOgleTatiliDataGridView.Size = New System.Drawing.Size(65, 88)
        Me.SinifOgleTatiliDataGridView.TabIndex = 516
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Sinif_Kod"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Sinif_Kod"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Gun"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Gun"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Sira"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Sira"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Baslama"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Baslama"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'BloklarBindingSource
        '
        Me.BloklarBindingSource.DataMember = "Bloklar"
        Me.BloklarBindingSource.DataSource = Me.HDP02DataSet
        '
        'BloklarTableAdapter
        '
        Me.BloklarTableAdapter.ClearBeforeFill = True
        '
        'BloklarDataGridView
        '
        Me.BloklarDataGridView.AllowUserToAddRows = False
        Me.BloklarDataGridView.AutoGenerateColumns = False
        Me.BloklarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BloklarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewTextBoxColumn44, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewTextBoxColumn45, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49})
        Me.BloklarDataGridView.DataSource = Me.BloklarBindingSource
        Me.BloklarDataGridView.Location = New System.Drawing.Point(1215, 118)
        Me.BloklarDataGridView.Name = "BloklarDataGridView"
        Me.BloklarDataGridView.Size = New System.Drawing.Size(79, 59)
        Me.BloklarDataGridView.TabIndex = 516
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Blok_Kardes_Sira_No"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Blok_Kardes_Sira_No"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Blok_Gun"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Blok_Gun"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Blok_Ders_Sirasi"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Blok_Ders_Sirasi"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Blok_Suresi"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Blok_Suresi"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Blok_Toplam_Kardes"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Blok_Toplam_Kardes"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "Blok_Distributed"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "Blok_Distributed"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Blok_UnDist_Kardes_Sayisi"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Blok_UnDist_Kardes_Sayisi"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "Blok_Cakilmis"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "Blok_Cakilmis"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Blok_Onem_Derecesi"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Blok_Onem_Derecesi"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "Blok_Divideability"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "Blok_Divideability"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Ders_Kod"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Ders_Kod"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Sinif_Kod"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Sinif_Kod"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Blok_Uygun_Gunler"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Blok_Uygun_Gunler"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "isHidden"
        Me.DataGridViewTextBoxColumn49.HeaderText = "isHidden"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'derstut
        '
        Me.derstut.AllowUserToAddRows = False
        Me.derstut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.derstut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column35})
        Me.derstut.Location = New System.Drawing.Point(1196, 505)
        Me.derstut.Name = "derstut"
        Me.derstut.Size = New System.Drawing.Size(113, 52)
        Me.derstut.TabIndex = 517
        '
        'Column35
        '
        Me.Column35.HeaderText = "ders"
        Me.Column35.Name = "Column35"
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "Ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.HDP02DataSet
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(1300, 118)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(94, 73)
        Me.OgretmenlerDataGridView.TabIndex = 517
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Ogr_Kod"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Ogr_Kod"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Ogr_Adi"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Ogr_Adi"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Ogr_Soyadi"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Ogr_Soyadi"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Ogr_Tedrisati"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Ogr_Tedrisati"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Ogr_Z_Ucretli"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Ogr_Z_Ucretli"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Ogr_Ucretli"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Ogr_Ucretli"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Ogr_Zaman_Tablosu"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Ogr_Zaman_Tablosu"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "XOgr_Oncelik_Sira_No"
        Me.DataGridViewTextBoxColumn57.HeaderText = "XOgr_Oncelik_Sira_No"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Brans_Kod"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Brans_Kod"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Ogr_Sabah_Toplam"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Ogr_Sabah_Toplam"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Ogr_Ogle_Toplam"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Ogr_Ogle_Toplam"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "Ogr_Yon"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "Ogr_Yon"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Ogr_EgitselKol"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Ogr_EgitselKol"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Ogr_SinifOgr"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Ogr_SinifOgr"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Ogr_EnFazlaSaat"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Ogr_EnFazlaSaat"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "BosSaatOlmasin"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "BosSaatOlmasin"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "KacAdetBos"
        Me.DataGridViewTextBoxColumn64.HeaderText = "KacAdetBos"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "EnUzunBos"
        Me.DataGridViewTextBoxColumn65.HeaderText = "EnUzunBos"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "AyniGuneGelmesin"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "AyniGuneGelmesin"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "OgrMaxPencere"
        Me.DataGridViewTextBoxColumn66.HeaderText = "OgrMaxPencere"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "OgrSira"
        Me.DataGridViewTextBoxColumn67.HeaderText = "OgrSira"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "OgrEgzersiz"
        Me.DataGridViewTextBoxColumn68.HeaderText = "OgrEgzersiz"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "OgrKilit"
        Me.DataGridViewTextBoxColumn69.HeaderText = "OgrKilit"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "OgrMaas"
        Me.DataGridViewTextBoxColumn70.HeaderText = "OgrMaas"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Ogr_BosSaat"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Ogr_BosSaat"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Ogr_Oncelik_Sira_No"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Ogr_Oncelik_Sira_No"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Fotograf"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Fotograf"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "Unvan"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Unvan"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "Ogr_KisaKodu"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Ogr_KisaKodu"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "idareci"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "idareci"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "atolyeSefi"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "atolyeSefi"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "alanSefi"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "alanSefi"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "koordinator"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "koordinator"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "OgretmenTipi"
        Me.DataGridViewTextBoxColumn77.HeaderText = "OgretmenTipi"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "TCKimlikNo"
        Me.DataGridViewTextBoxColumn78.HeaderText = "TCKimlikNo"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "Derecesi"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Derecesi"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "MezunOlduguOkul"
        Me.DataGridViewTextBoxColumn80.HeaderText = "MezunOlduguOkul"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "Aciklama"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Aciklama"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'BranslarBindingSource
        '
        Me.BranslarBindingSource.DataMember = "Branslar"
        Me.BranslarBindingSource.DataSource = Me.HDP02DataSet
        '
        'BranslarTableAdapter
        '
        Me.BranslarTableAdapter.ClearBeforeFill = True
        '
        'BranslarDataGridView
        '
        Me.BranslarDataGridView.AllowUserToAddRows = False
        Me.BranslarDataGridView.AutoGenerateColumns = False
        Me.BranslarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BranslarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84})
        Me.BranslarDataGridView.DataSource = Me.BranslarBindingSource
        Me.BranslarDataGridView.Location = New System.Drawing.Point(1214, 197)
        Me.BranslarDataGridView.Name = "BranslarDataGridView"
        Me.BranslarDataGridView.Size = New System.Drawing.Size(125, 71)
        Me.BranslarDataGridView.TabIndex = 517
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "Brans_Kod"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Brans_Kod"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "Brans_Adi"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Brans_Adi"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "SecmeliDersOgretmenSayisi"
        Me.DataGridViewTextBoxColumn84.HeaderText = "SecmeliDersOgretmenSayisi"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'Ogr_BloklarBindingSource
        '
        Me.Ogr_BloklarBindingSource.DataMember = "Ogr_Bloklar"
        Me.Ogr_BloklarBindingSource.DataSource = Me.HDP02DataSet
        '
        'Ogr_BloklarTableAdapter
        '
        Me.Ogr_BloklarTableAdapter.ClearBeforeFill = True
        '
        'Ogr_BloklarDataGridView
        '
        Me.Ogr_BloklarDataGridView.AllowUserToAddRows = False
        Me.Ogr_BloklarDataGridView.AutoGenerateColumns = False
        Me.Ogr_BloklarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ogr_BloklarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88})
        Me.Ogr_BloklarDataGridView.DataSource = Me.Ogr_BloklarBindingSource
        Me.Ogr_BloklarDataGridView.Location = New System.Drawing.Point(1345, 197)
        Me.Ogr_BloklarDataGridView.Name = "Ogr_BloklarDataGridView"
        Me.Ogr_BloklarDataGridView.Size = New System.Drawing.Size(87, 90)
        Me.Ogr_BloklarDataGridView.TabIndex = 517
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "Ogr_Kod"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Ogr_Kod"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "Ders_Kod"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Ders_Kod"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "Sinif_Kod"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Sinif_Kod"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "Blok_Kardes_Sira_No"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Blok_Kardes_Sira_No"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'ADIM1
        '
        Me.ADIM1.AllowUserToAddRows = False
        Me.ADIM1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADIM1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn89, Me.Column20, Me.Column28, Me.Column29})
        Me.ADIM1.Location = New System.Drawing.Point(1196, 438)
        Me.ADIM1.Name = "ADIM1"
        Me.ADIM1.Size = New System.Drawing.Size(119, 61)
        Me.ADIM1.TabIndex = 518
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.HeaderText = "sinif_kod_bilsa"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'Column20
        '
        Me.Column20.HeaderText = "ders_kod_bilsa"
        Me.Column20.Name = "Column20"
        '
        'Column28
        '
        Me.Column28.HeaderText = "ogretmen_kod_bilsa"
        Me.Column28.Name = "Column28"
        '
        'Column29
        '
        Me.Column29.HeaderText = "secmelimi"
        Me.Column29.Name = "Column29"
        '
        'ADIM2
        '
        Me.ADIM2.AllowUserToAddRows = False
        Me.ADIM2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADIM2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.Column30})
        Me.ADIM2.Location = New System.Drawing.Point(1321, 438)
        Me.ADIM2.Name = "ADIM2"
        Me.ADIM2.Size = New System.Drawing.Size(65, 78)
        Me.ADIM2.TabIndex = 519
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.HeaderText = "sinif_kod_bilsa"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.HeaderText = "ders_kod_bilsa"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.HeaderText = "ogretmen_kodlar_bilsa"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.HeaderText = "secmelimi"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'Column30
        '
        Me.Column30.HeaderText = "ogretmen_sayisi"
        Me.Column30.Name = "Column30"
        '
        'PeryodDataSet
        '
        Me.PeryodDataSet.DataSetName = "peryodDataSet"
        Me.PeryodDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GUN_OGRETMENBindingSource
        '
        Me.GUN_OGRETMENBindingSource.DataMember = "GUN_OGRETMEN"
        Me.GUN_OGRETMENBindingSource.DataSource = Me.PeryodDataSet
        '
        'GUN_OGRETMENTableAdapter
        '
        Me.GUN_OGRETMENTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CARSAF_SAATTableAdapter = Nothing
        Me.TableAdapterManager1.GUN_OGRETMENTableAdapter = Me.GUN_OGRETMENTableAdapter
        Me.TableAdapterManager1.GUN_SINIFTableAdapter = Me.GUN_SINIFTableAdapter
        Me.TableAdapterManager1.OGRETMEN_CARSAFTableAdapter = Me.OGRETMEN_CARSAFTableAdapter
        Me.TableAdapterManager1.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Me.TableAdapterManager1.RSODTableAdapter = Me.RSODTableAdapter
        Me.TableAdapterManager1.SINIF_CARSAFTableAdapter = Me.SINIF_CARSAFTableAdapter
        Me.TableAdapterManager1.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter = Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        Me.TableAdapterManager1.TABLO_ATAMATableAdapter = Me.TABLO_ATAMATableAdapter
        Me.TableAdapterManager1.TABLO_DERS_SAATI_KISITLAMATableAdapter = Me.TABLO_DERS_SAATI_KISITLAMATableAdapter
        Me.TableAdapterManager1.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        Me.TableAdapterManager1.TABLO_DERSTableAdapter = Me.TABLO_DERSTableAdapter
        Me.TableAdapterManager1.TABLO_GUNTableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_OGRETMEN_UNVANTableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_OGRETMENTableAdapter = Me.TABLO_OGRETMENTableAdapter
        Me.TableAdapterManager1.TABLO_SAATTableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_SINIF_GIRIS_CIKISTableAdapter = Me.TABLO_SINIF_GIRIS_CIKISTableAdapter
        Me.TableAdapterManager1.TABLO_SINIF_KADROTableAdapter = Me.TABLO_SINIF_KADROTableAdapter
        Me.TableAdapterManager1.TABLO_SINIFTableAdapter = Me.TABLO_SINIFTableAdapter
        Me.TableAdapterManager1.TABLO_SODTableAdapter = Me.TABLO_SODTableAdapter
        Me.TableAdapterManager1.UpdateOrder = Kasif.peryodDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GUN_SINIFTableAdapter
        '
        Me.GUN_SINIFTableAdapter.ClearBeforeFill = True
        '
        'OGRETMEN_CARSAFTableAdapter
        '
        Me.OGRETMEN_CARSAFTableAdapter.ClearBeforeFill = True
        '
        'OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        '
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.ClearBeforeFill = True
        '
        'RSODTableAdapter
        '
        Me.RSODTableAdapter.ClearBeforeFill = True
        '
        'SINIF_CARSAFTableAdapter
        '
        Me.SINIF_CARSAFTableAdapter.ClearBeforeFill = True
        '
        'SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        '
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.ClearBeforeFill = True
        '
        'TABLO_ATAMATableAdapter
        '
        Me.TABLO_ATAMATableAdapter.ClearBeforeFill = True
        '
        'TABLO_DERS_SAATI_KISITLAMATableAdapter
        '
        Me.TABLO_DERS_SAATI_KISITLAMATableAdapter.ClearBeforeFill = True
        '
        'TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        '
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter.ClearBeforeFill = True
        '
        'TABLO_DERSTableAdapter
        '
        Me.TABLO_DERSTableAdapter.ClearBeforeFill = True
        '
        'TABLO_OGRETMENTableAdapter
        '
        Me.TABLO_OGRETMENTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SINIF_GIRIS_CIKISTableAdapter
        '
        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SINIF_KADROTableAdapter
        '
        Me.TABLO_SINIF_KADROTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SINIFTableAdapter
        '
        Me.TABLO_SINIFTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SODTableAdapter
        '
        Me.TABLO_SODTableAdapter.ClearBeforeFill = True
        '
        'GUN_SINIFBindingSource
        '
        Me.GUN_SINIFBindingSource.DataMember = "GUN_SINIF"
        Me.GUN_SINIFBindingSource.DataSource = Me.PeryodDataSet
        '
        'OGRETMEN_CARSAFBindingSource
        '
        Me.OGRETMEN_CARSAFBindingSource.DataMember = "OGRETMEN_CARSAF"
        Me.OGRETMEN_CARSAFBindingSource.DataSource = Me.PeryodDataSet
        '
        'OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource
        '
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource.DataMember = "OGRETMEN_HAFTALIK_DERS_PROGRAMI"
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource.DataSource = Me.PeryodDataSet
        '
        'RSODBindingSource
        '
        Me.RSODBindingSource.DataMember = "RSOD"
        Me.RSODBindingSource.DataSource = Me.PeryodDataSet
        '
        'SINIF_CARSAFBindingSource
        '
        Me.SINIF_CARSAFBindingSource.DataMember = "SINIF_CARSAF"
        Me.SINIF_CARSAFBindingSource.DataSource = Me.PeryodDataSet
        '
        'SINIF_HAFTALIK_DERS_PROGRAMIBindingSource
        '
        Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource.DataMember = "SINIF_HAFTALIK_DERS_PROGRAMI"
        Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_ATAMABindingSource
        '
        Me.TABLO_ATAMABindingSource.DataMember = "TABLO_ATAMA"
        Me.TABLO_ATAMABindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_DERSBindingSource
        '
        Me.TABLO_DERSBindingSource.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_DERS_SAATI_KISITLAMABindingSource
        '
        Me.TABLO_DERS_SAATI_KISITLAMABindingSource.DataMember = "TABLO_DERS_SAATI_KISITLAMA"
        Me.TABLO_DERS_SAATI_KISITLAMABindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_DERS_VS_DERS_KISITLAMABindingSource
        '
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource.DataMember = "TABLO_DERS_VS_DERS_KISITLAMA"
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_OGRETMENBindingSource
        '
        Me.TABLO_OGRETMENBindingSource.DataMember = "TABLO_OGRETMEN"
        Me.TABLO_OGRETMENBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SINIFBindingSource
        '
        Me.TABLO_SINIFBindingSource.DataMember = "TABLO_SINIF"
        Me.TABLO_SINIFBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SINIF_GIRIS_CIKISBindingSource
        '
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource.DataMember = "TABLO_SINIF_GIRIS_CIKIS"
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SINIF_KADROBindingSource
        '
        Me.TABLO_SINIF_KADROBindingSource.DataMember = "TABLO_SINIF_KADRO"
        Me.TABLO_SINIF_KADROBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SODBindingSource
        '
        Me.TABLO_SODBindingSource.DataMember = "TABLO_SOD"
        Me.TABLO_SODBindingSource.DataSource = Me.PeryodDataSet
        '
        'tabloatamatut
        '
        Me.tabloatamatut.AllowUserToAddRows = False
        Me.tabloatamatut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tabloatamatut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96})
        Me.tabloatamatut.Location = New System.Drawing.Point(1196, 563)
        Me.tabloatamatut.Name = "tabloatamatut"
        Me.tabloatamatut.Size = New System.Drawing.Size(352, 56)
        Me.tabloatamatut.TabIndex = 520
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.HeaderText = "SOD_ID"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.HeaderText = "SURE"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'Form44
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(1184, 719)
        Me.Controls.Add(Me.tabloatamatut)
        Me.Controls.Add(Me.ADIM2)
        Me.Controls.Add(Me.ADIM1)
        Me.Controls.Add(Me.Ogr_BloklarDataGridView)
        Me.Controls.Add(Me.BranslarDataGridView)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.derstut)
        Me.Controls.Add(Me.BloklarDataGridView)
        Me.Controls.Add(Me.SinifOgleTatiliDataGridView)
        Me.Controls.Add(Me.SiniflarDataGridView)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form44"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BILSA PROGRAMINDAN VERI CEKME"
        Me.Panel6.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.HDP02DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiniflarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinifOgleTatiliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinifOgleTatiliDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BloklarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BloklarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.derstut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogr_BloklarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogr_BloklarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADIM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADIM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GUN_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GUN_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OGRETMEN_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SINIF_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_SAATI_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIF_KADROBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabloatamatut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
