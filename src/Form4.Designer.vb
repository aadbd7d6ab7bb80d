<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TABLO_DERSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_DERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeryodDataSet = New Kasif.peryodDataSet()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TABLO_SODDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_ATAMADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TABLO_ATAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.TABLO_DERSTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter()
        Me.TableAdapterManager = New Kasif.peryodDataSetTableAdapters.TableAdapterManager()
        Me.TABLO_SODTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter()
        Me.TABLO_ATAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TABLO_DERS_SAATI_KISITLAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERS_SAATI_KISITLAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERS_SAATI_KISITLAMATableAdapter()
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_SAATI_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TABLO_DERSDataGridView
        '
        Me.TABLO_DERSDataGridView.AllowUserToAddRows = False
        Me.TABLO_DERSDataGridView.AutoGenerateColumns = False
        Me.TABLO_DERSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.TABLO_DERSDataGridView.DataSource = Me.TABLO_DERSBindingSource
        Me.TABLO_DERSDataGridView.Location = New System.Drawing.Point(1421, 48)
        Me.TABLO_DERSDataGridView.Name = "TABLO_DERSDataGridView"
        Me.TABLO_DERSDataGridView.Size = New System.Drawing.Size(48, 52)
        Me.TABLO_DERSDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn1.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DERS_ADI"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DERS_ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "HDS"
        Me.DataGridViewTextBoxColumn4.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn6.HeaderText = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn8.HeaderText = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn9.HeaderText = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn11.HeaderText = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "RENK"
        Me.DataGridViewTextBoxColumn12.HeaderText = "RENK"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn13.HeaderText = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'TABLO_DERSBindingSource
        '
        Me.TABLO_DERSBindingSource.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource.DataSource = Me.PeryodDataSet
        '
        'PeryodDataSet
        '
        Me.PeryodDataSet.DataSetName = "peryodDataSet"
        Me.PeryodDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8, Me.Column9, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DataGridView1.Location = New System.Drawing.Point(34, 48)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(670, 309)
        Me.DataGridView1.TabIndex = 2
        '
        'Column7
        '
        Me.Column7.HeaderText = "dersid"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Visible = False
        '
        'Column8
        '
        Me.Column8.HeaderText = "renk"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Visible = False
        '
        'Column9
        '
        Me.Column9.HeaderText = "acikkapali"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "DERSİN ADI"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 200
        '
        'Column2
        '
        Me.Column2.HeaderText = "KISA ADI"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "HDS"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 70
        '
        'Column4
        '
        Me.Column4.HeaderText = "DAĞILIM"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "BÖLÜNEBİLİR"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "BİRLEŞEBİLİR"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 367)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "KAYITLI DERS SAYISI:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(161, 367)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(467, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(237, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Güncellemek istediğiniz dersin üzerine çift tıklayın"
        '
        'TABLO_SODDataGridView
        '
        Me.TABLO_SODDataGridView.AllowUserToAddRows = False
        Me.TABLO_SODDataGridView.AutoGenerateColumns = False
        Me.TABLO_SODDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.TABLO_SODDataGridView.DataSource = Me.TABLO_SODBindingSource
        Me.TABLO_SODDataGridView.Location = New System.Drawing.Point(960, 31)
        Me.TABLO_SODDataGridView.Name = "TABLO_SODDataGridView"
        Me.TABLO_SODDataGridView.Size = New System.Drawing.Size(95, 91)
        Me.TABLO_SODDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn14.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn15.HeaderText = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn17.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn19.HeaderText = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn20.HeaderText = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn21.HeaderText = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn22.HeaderText = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn23.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn24.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn25.HeaderText = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn26.HeaderText = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn27.HeaderText = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn28.HeaderText = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn29.HeaderText = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn30.HeaderText = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'TABLO_SODBindingSource
        '
        Me.TABLO_SODBindingSource.DataMember = "TABLO_SOD"
        Me.TABLO_SODBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_ATAMADataGridView
        '
        Me.TABLO_ATAMADataGridView.AllowUserToAddRows = False
        Me.TABLO_ATAMADataGridView.AutoGenerateColumns = False
        Me.TABLO_ATAMADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_ATAMADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4})
        Me.TABLO_ATAMADataGridView.DataSource = Me.TABLO_ATAMABindingSource
        Me.TABLO_ATAMADataGridView.Location = New System.Drawing.Point(1061, 31)
        Me.TABLO_ATAMADataGridView.Name = "TABLO_ATAMADataGridView"
        Me.TABLO_ATAMADataGridView.Size = New System.Drawing.Size(89, 91)
        Me.TABLO_ATAMADataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn31.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "SOD_ID"
        Me.DataGridViewTextBoxColumn32.HeaderText = "SOD_ID"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn33.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "SURE"
        Me.DataGridViewTextBoxColumn34.HeaderText = "SURE"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "GUN_ID"
        Me.DataGridViewTextBoxColumn35.HeaderText = "GUN_ID"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "SAAT_ID"
        Me.DataGridViewTextBoxColumn36.HeaderText = "SAAT_ID"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'TABLO_ATAMABindingSource
        '
        Me.TABLO_ATAMABindingSource.DataMember = "TABLO_ATAMA"
        Me.TABLO_ATAMABindingSource.DataSource = Me.PeryodDataSet
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(288, 194)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 249
        '
        'BekleResmi
        '
        Me.BekleResmi.Image = My.Resources.Resources.Bekle
        Me.BekleResmi.Location = New System.Drawing.Point(0, 0)
        Me.BekleResmi.Name = "BekleResmi"
        Me.BekleResmi.Size = New System.Drawing.Size(162, 162)
        Me.BekleResmi.TabIndex = 203
        Me.BekleResmi.TabStop = False
        '
        'TABLO_DERSTableAdapter
        '
        Me.TABLO_DERSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CARSAF_SAATTableAdapter = Nothing
        Me.TableAdapterManager.GUN_OGRETMENTableAdapter = Nothing
        Me.TableAdapterManager.GUN_SINIFTableAdapter = Nothing
        Me.TableAdapterManager.OGRETMEN_CARSAFTableAdapter = Nothing
        Me.TableAdapterManager.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = Nothing
        Me.TableAdapterManager.RSODTableAdapter = Nothing
        Me.TableAdapterManager.SINIF_CARSAFTableAdapter = Nothing
        Me.TableAdapterManager.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter = Nothing
        Me.TableAdapterManager.TABLO_ATAMATableAdapter = Nothing
        Me.TableAdapterManager.TABLO_DERS_SAATI_KISITLAMATableAdapter = Nothing
        Me.TableAdapterManager.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = Nothing
        Me.TableAdapterManager.TABLO_DERSTableAdapter = Me.TABLO_DERSTableAdapter
        Me.TableAdapterManager.TABLO_GUNTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMEN_UNVANTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMENTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SAATTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIF_GIRIS_CIKISTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIF_KADROTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIFTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SODTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Kasif.peryodDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TABLO_SODTableAdapter
        '
        Me.TABLO_SODTableAdapter.ClearBeforeFill = True
        '
        'TABLO_ATAMATableAdapter
        '
        Me.TABLO_ATAMATableAdapter.ClearBeforeFill = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label35.Location = New System.Drawing.Point(622, 519)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 13)
        Me.Label35.TabIndex = 252
        Me.Label35.Text = "Yardım Videosu"
        '
        'Button4
        '
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = My.Resources.Resources.renk
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(520, 455)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(184, 51)
        Me.Button4.TabIndex = 253
        Me.Button4.Text = "      OTOMATİK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      RENKLENDİRME"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.vid2
        Me.PictureBox1.Location = New System.Drawing.Point(703, 514)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 251
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = My.Resources.Resources.tablo2
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(520, 398)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(184, 51)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "     SAAT TABLOSU"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = My.Resources.Resources.sil
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(224, 398)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(184, 51)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "     SEÇİLİ DERSİ SİL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = My.Resources.Resources.ekle
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(34, 398)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 51)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "     YENİ DERS EKLE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TABLO_DERS_SAATI_KISITLAMABindingSource
        '
        Me.TABLO_DERS_SAATI_KISITLAMABindingSource.DataMember = "TABLO_DERS_SAATI_KISITLAMA"
        Me.TABLO_DERS_SAATI_KISITLAMABindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_DERS_SAATI_KISITLAMATableAdapter
        '
        Me.TABLO_DERS_SAATI_KISITLAMATableAdapter.ClearBeforeFill = True
        '
        'TABLO_DERS_VS_DERS_KISITLAMABindingSource
        '
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource.DataMember = "TABLO_DERS_VS_DERS_KISITLAMA"
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        '
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter.ClearBeforeFill = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(736, 558)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.TABLO_ATAMADataGridView)
        Me.Controls.Add(Me.TABLO_SODDataGridView)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TABLO_DERSDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DERSLER"
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_SAATI_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PeryodDataSet As Kasif.peryodDataSet
    Friend WithEvents TABLO_DERSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERSTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
    Friend WithEvents TableAdapterManager As Kasif.peryodDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TABLO_DERSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_SODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SODTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter
    Friend WithEvents TABLO_SODDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_ATAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_ATAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter
    Friend WithEvents TABLO_ATAMADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TABLO_DERS_SAATI_KISITLAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERS_SAATI_KISITLAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERS_SAATI_KISITLAMATableAdapter
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter
End Class
