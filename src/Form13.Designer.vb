Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TABLO_OGRETMENDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.TABLO_OGRETMENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeryodDataSet = New Kasif.peryodDataSet()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.TABLO_SODDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OGRETMEN_ID_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OGRETMEN_ID_7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OGRETMEN_ID_8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OGRETMEN_ID_9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OGRETMEN_ID_10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINIF_ID_6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINIF_ID_7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINIF_ID_8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINIF_ID_9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINIF_ID_10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIFDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_DERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TABLO_OGRETMENTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter()
        Me.TableAdapterManager = New Kasif.peryodDataSetTableAdapters.TableAdapterManager()
        Me.TABLO_SODTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter()
        Me.TABLO_SINIFTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter()
        Me.TABLO_DERSTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TABLO_ATAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_ATAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.FİLTRE = New System.Windows.Forms.Label()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 347)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, 23)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Öğretmen Sayısı: 0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 23)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "SİSTEME KAYITLI ÖĞRETMENLER"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.Column2})
        Me.DataGridView3.Location = New System.Drawing.Point(12, 67)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(220, 277)
        Me.DataGridView3.TabIndex = 15
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "ogretmenid"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "ADI SOYADI"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 120
        '
        'Column2
        '
        Me.Column2.HeaderText = "BRANŞI"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 80
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(238, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1076, 49)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "SEÇİLEN ÖĞRETMEN :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(922, 561)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(260, 23)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Ders Sayısı: 0"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(401, 561)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(260, 23)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Ders Sayısı: 0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(401, 583)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(260, 61)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "1/1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(789, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(525, 23)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "DERS HAVUZU"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(238, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(545, 23)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "SEÇİLEN ÖĞRETMENE ATANAN DERSLER"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column7, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column1, Me.Column3, Me.Column10, Me.Column11, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21})
        Me.DataGridView1.Location = New System.Drawing.Point(238, 89)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(545, 469)
        Me.DataGridView1.TabIndex = 19
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Column4, Me.Column5, Me.Column6, Me.Column8, Me.Column12, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column26})
        Me.DataGridView2.Location = New System.Drawing.Point(789, 116)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(525, 441)
        Me.DataGridView2.TabIndex = 26
        '
        'TABLO_OGRETMENDataGridView
        '
        Me.TABLO_OGRETMENDataGridView.AllowUserToAddRows = False
        Me.TABLO_OGRETMENDataGridView.AutoGenerateColumns = False
        Me.TABLO_OGRETMENDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_OGRETMENDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.TABLO_OGRETMENDataGridView.DataSource = Me.TABLO_OGRETMENBindingSource
        Me.TABLO_OGRETMENDataGridView.Location = New System.Drawing.Point(1622, 12)
        Me.TABLO_OGRETMENDataGridView.Name = "TABLO_OGRETMENDataGridView"
        Me.TABLO_OGRETMENDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.TABLO_OGRETMENDataGridView.TabIndex = 27
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn7.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ADI"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ADI"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "KODU"
        Me.DataGridViewTextBoxColumn9.HeaderText = "KODU"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "BRANSI"
        Me.DataGridViewTextBoxColumn10.HeaderText = "BRANSI"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn13.HeaderText = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn14.HeaderText = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn15.HeaderText = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn17.HeaderText = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn18.HeaderText = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn19.HeaderText = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn20.HeaderText = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn21.HeaderText = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn22.HeaderText = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn23.HeaderText = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "SAGP"
        Me.DataGridViewTextBoxColumn24.HeaderText = "SAGP"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'TABLO_OGRETMENBindingSource
        '
        Me.TABLO_OGRETMENBindingSource.DataMember = "TABLO_OGRETMEN"
        Me.TABLO_OGRETMENBindingSource.DataSource = Me.PeryodDataSet
        '
        'PeryodDataSet
        '
        Me.PeryodDataSet.DataSetName = "peryodDataSet"
        Me.PeryodDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(685, 246)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 266
        '
        'BekleResmi
        '
        Me.BekleResmi.Image = Global.Kasif.My.Resources.Resources.Bekle
        Me.BekleResmi.Location = New System.Drawing.Point(0, 0)
        Me.BekleResmi.Name = "BekleResmi"
        Me.BekleResmi.Size = New System.Drawing.Size(162, 162)
        Me.BekleResmi.TabIndex = 203
        Me.BekleResmi.TabStop = False
        '
        'TABLO_SODDataGridView
        '
        Me.TABLO_SODDataGridView.AllowUserToAddRows = False
        Me.TABLO_SODDataGridView.AutoGenerateColumns = False
        Me.TABLO_SODDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.OGRETMEN_ID_6, Me.OGRETMEN_ID_7, Me.OGRETMEN_ID_8, Me.OGRETMEN_ID_9, Me.OGRETMEN_ID_10, Me.SINIF_ID_6, Me.SINIF_ID_7, Me.SINIF_ID_8, Me.SINIF_ID_9, Me.SINIF_ID_10})
        Me.TABLO_SODDataGridView.DataSource = Me.TABLO_SODBindingSource
        Me.TABLO_SODDataGridView.Location = New System.Drawing.Point(1622, 63)
        Me.TABLO_SODDataGridView.Name = "TABLO_SODDataGridView"
        Me.TABLO_SODDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.TABLO_SODDataGridView.TabIndex = 266
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn25.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn26.HeaderText = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn27.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn28.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn29.HeaderText = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn30.HeaderText = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn31.HeaderText = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn32.HeaderText = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn33.HeaderText = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn34.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn35.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn36.HeaderText = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn37.HeaderText = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn38.HeaderText = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn39.HeaderText = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn40.HeaderText = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn41.HeaderText = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'OGRETMEN_ID_6
        '
        Me.OGRETMEN_ID_6.DataPropertyName = "OGRETMEN_ID_6"
        Me.OGRETMEN_ID_6.HeaderText = "OGRETMEN_ID_6"
        Me.OGRETMEN_ID_6.Name = "OGRETMEN_ID_6"
        '
        'OGRETMEN_ID_7
        '
        Me.OGRETMEN_ID_7.DataPropertyName = "OGRETMEN_ID_7"
        Me.OGRETMEN_ID_7.HeaderText = "OGRETMEN_ID_7"
        Me.OGRETMEN_ID_7.Name = "OGRETMEN_ID_7"
        '
        'OGRETMEN_ID_8
        '
        Me.OGRETMEN_ID_8.DataPropertyName = "OGRETMEN_ID_8"
        Me.OGRETMEN_ID_8.HeaderText = "OGRETMEN_ID_8"
        Me.OGRETMEN_ID_8.Name = "OGRETMEN_ID_8"
        '
        'OGRETMEN_ID_9
        '
        Me.OGRETMEN_ID_9.DataPropertyName = "OGRETMEN_ID_9"
        Me.OGRETMEN_ID_9.HeaderText = "OGRETMEN_ID_9"
        Me.OGRETMEN_ID_9.Name = "OGRETMEN_ID_9"
        '
        'OGRETMEN_ID_10
        '
        Me.OGRETMEN_ID_10.DataPropertyName = "OGRETMEN_ID_10"
        Me.OGRETMEN_ID_10.HeaderText = "OGRETMEN_ID_10"
        Me.OGRETMEN_ID_10.Name = "OGRETMEN_ID_10"
        '
        'SINIF_ID_6
        '
        Me.SINIF_ID_6.DataPropertyName = "SINIF_ID_6"
        Me.SINIF_ID_6.HeaderText = "SINIF_ID_6"
        Me.SINIF_ID_6.Name = "SINIF_ID_6"
        '
        'SINIF_ID_7
        '
        Me.SINIF_ID_7.DataPropertyName = "SINIF_ID_7"
        Me.SINIF_ID_7.HeaderText = "SINIF_ID_7"
        Me.SINIF_ID_7.Name = "SINIF_ID_7"
        '
        'SINIF_ID_8
        '
        Me.SINIF_ID_8.DataPropertyName = "SINIF_ID_8"
        Me.SINIF_ID_8.HeaderText = "SINIF_ID_8"
        Me.SINIF_ID_8.Name = "SINIF_ID_8"
        '
        'SINIF_ID_9
        '
        Me.SINIF_ID_9.DataPropertyName = "SINIF_ID_9"
        Me.SINIF_ID_9.HeaderText = "SINIF_ID_9"
        Me.SINIF_ID_9.Name = "SINIF_ID_9"
        '
        'SINIF_ID_10
        '
        Me.SINIF_ID_10.DataPropertyName = "SINIF_ID_10"
        Me.SINIF_ID_10.HeaderText = "SINIF_ID_10"
        Me.SINIF_ID_10.Name = "SINIF_ID_10"
        '
        'TABLO_SODBindingSource
        '
        Me.TABLO_SODBindingSource.DataMember = "TABLO_SOD"
        Me.TABLO_SODBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SINIFDataGridView
        '
        Me.TABLO_SINIFDataGridView.AllowUserToAddRows = False
        Me.TABLO_SINIFDataGridView.AutoGenerateColumns = False
        Me.TABLO_SINIFDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SINIFDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn48})
        Me.TABLO_SINIFDataGridView.DataSource = Me.TABLO_SINIFBindingSource
        Me.TABLO_SINIFDataGridView.Location = New System.Drawing.Point(1622, 167)
        Me.TABLO_SINIFDataGridView.Name = "TABLO_SINIFDataGridView"
        Me.TABLO_SINIFDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.TABLO_SINIFDataGridView.TabIndex = 266
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn42.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn43.HeaderText = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "SUBE_ID"
        Me.DataGridViewTextBoxColumn44.HeaderText = "SUBE_ID"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "ALAN_ID"
        Me.DataGridViewTextBoxColumn45.HeaderText = "ALAN_ID"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn46.HeaderText = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn47.HeaderText = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn48.HeaderText = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'TABLO_SINIFBindingSource
        '
        Me.TABLO_SINIFBindingSource.DataMember = "TABLO_SINIF"
        Me.TABLO_SINIFBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_DERSDataGridView
        '
        Me.TABLO_DERSDataGridView.AllowUserToAddRows = False
        Me.TABLO_DERSDataGridView.AutoGenerateColumns = False
        Me.TABLO_DERSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61})
        Me.TABLO_DERSDataGridView.DataSource = Me.TABLO_DERSBindingSource
        Me.TABLO_DERSDataGridView.Location = New System.Drawing.Point(1622, 238)
        Me.TABLO_DERSDataGridView.Name = "TABLO_DERSDataGridView"
        Me.TABLO_DERSDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.TABLO_DERSDataGridView.TabIndex = 266
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn49.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "DERS_ADI"
        Me.DataGridViewTextBoxColumn50.HeaderText = "DERS_ADI"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn51.HeaderText = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "HDS"
        Me.DataGridViewTextBoxColumn52.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn53.HeaderText = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn54.HeaderText = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn55.HeaderText = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn56.HeaderText = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn57.HeaderText = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn58.HeaderText = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn59.HeaderText = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "RENK"
        Me.DataGridViewTextBoxColumn60.HeaderText = "RENK"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn61.HeaderText = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'TABLO_DERSBindingSource
        '
        Me.TABLO_DERSBindingSource.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource.DataSource = Me.PeryodDataSet
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(922, 584)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(260, 61)
        Me.Label4.TabIndex = 267
        Me.Label4.Text = "1/1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label38.Location = New System.Drawing.Point(1207, 631)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 13)
        Me.Label38.TabIndex = 269
        Me.Label38.Text = "Yardım Videosu"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = Global.Kasif.My.Resources.Resources.vid2
        Me.PictureBox1.Location = New System.Drawing.Point(1288, 626)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 268
        Me.PictureBox1.TabStop = False
        '
        'TABLO_OGRETMENTableAdapter
        '
        Me.TABLO_OGRETMENTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TABLO_DERSTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_GUNTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMEN_UNVANTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMENTableAdapter = Me.TABLO_OGRETMENTableAdapter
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
        'TABLO_SINIFTableAdapter
        '
        Me.TABLO_SINIFTableAdapter.ClearBeforeFill = True
        '
        'TABLO_DERSTableAdapter
        '
        Me.TABLO_DERSTableAdapter.ClearBeforeFill = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 448)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(220, 196)
        Me.Label6.TabIndex = 271
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 376)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 68)
        Me.Label11.TabIndex = 270
        Me.Label11.Text = "          Ders Ataması Yapabilmek İçin Öncelikle Listeden Ders Ataması Yapmak İ" & _
    "stediğiniz Öğretmeni Seçin"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = Global.Kasif.My.Resources.Resources.delete
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(1226, 561)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 42)
        Me.Button3.TabIndex = 272
        Me.Button3.Text = "           ÇIKIŞ"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TABLO_ATAMABindingSource
        '
        Me.TABLO_ATAMABindingSource.DataMember = "TABLO_ATAMA"
        Me.TABLO_ATAMABindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_ATAMATableAdapter
        '
        Me.TABLO_ATAMATableAdapter.ClearBeforeFill = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeColumns = False
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75})
        Me.DataGridView4.Location = New System.Drawing.Point(1547, 592)
        Me.DataGridView4.MultiSelect = False
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(55, 53)
        Me.DataGridView4.TabIndex = 273
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "sod_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.HeaderText = "ogretmen_id_1"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Visible = False
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.HeaderText = "ogretmen_id_2"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.HeaderText = "ogretmen_id_3"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Visible = False
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.HeaderText = "ogretmen_id_4"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Visible = False
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.HeaderText = "ogretmen_id_5"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Visible = False
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.HeaderText = "DERSİ ALAN SINIFLAR"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Width = 220
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.HeaderText = "DERSİN ADI"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Width = 70
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.HeaderText = "DERSİ VEREN ÖĞRETMENLER"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Width = 220
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.HeaderText = "ogretmen_id_6"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.HeaderText = "ogretmen_id_7"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Visible = False
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.HeaderText = "ogretmen_id_8"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Visible = False
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.HeaderText = "ogretmen_id_9"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Visible = False
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.HeaderText = "ogretmen_id_10"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(855, 89)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(459, 26)
        Me.TextBox1.TabIndex = 275
        '
        'FİLTRE
        '
        Me.FİLTRE.AutoSize = True
        Me.FİLTRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FİLTRE.Location = New System.Drawing.Point(789, 95)
        Me.FİLTRE.Name = "FİLTRE"
        Me.FİLTRE.Size = New System.Drawing.Size(60, 16)
        Me.FİLTRE.TabIndex = 277
        Me.FİLTRE.Text = "FİLTRE"
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AllowUserToResizeColumns = False
        Me.DataGridView5.AllowUserToResizeRows = False
        Me.DataGridView5.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78})
        Me.DataGridView5.Location = New System.Drawing.Point(1549, 232)
        Me.DataGridView5.MultiSelect = False
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(220, 309)
        Me.DataGridView5.TabIndex = 278
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.HeaderText = "ogretmenid"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Visible = False
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.HeaderText = "ADI SOYADI"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        Me.DataGridViewTextBoxColumn77.Width = 120
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.HeaderText = "BRANŞI"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Width = 80
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 16)
        Me.Label12.TabIndex = 282
        Me.Label12.Text = "FİLTRE"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(75, 37)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(157, 26)
        Me.TextBox2.TabIndex = 281
        '
        'Column9
        '
        Me.Column9.HeaderText = "sod_id"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Visible = False
        '
        'Column7
        '
        Me.Column7.HeaderText = "ogretmen_id_1"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Visible = False
        '
        'Column13
        '
        Me.Column13.HeaderText = "ogretmen_id_2"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Visible = False
        '
        'Column14
        '
        Me.Column14.HeaderText = "ogretmen_id_3"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Visible = False
        '
        'Column15
        '
        Me.Column15.HeaderText = "ogretmen_id_4"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Visible = False
        '
        'Column16
        '
        Me.Column16.HeaderText = "ogretmen_id_5"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "DERSİ ALAN SINIFLAR"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 145
        '
        'Column3
        '
        Me.Column3.HeaderText = "DERSİN ADI"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 140
        '
        'Column10
        '
        Me.Column10.HeaderText = "HDS"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 40
        '
        'Column11
        '
        Me.Column11.HeaderText = "DERSİN DİĞER ÖĞRETMENLERİ"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 200
        '
        'Column17
        '
        Me.Column17.HeaderText = "ogretmen_id_6"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.Visible = False
        '
        'Column18
        '
        Me.Column18.HeaderText = "ogretmen_id_7"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.Visible = False
        '
        'Column19
        '
        Me.Column19.HeaderText = "ogretmen_id_8"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Visible = False
        '
        'Column20
        '
        Me.Column20.HeaderText = "ogretmen_id_9"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.Visible = False
        '
        'Column21
        '
        Me.Column21.HeaderText = "ogretmen_id_10"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.Column21.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "sod_id"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'Column4
        '
        Me.Column4.HeaderText = "ogretmen_id_1"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Visible = False
        '
        'Column5
        '
        Me.Column5.HeaderText = "ogretmen_id_2"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Visible = False
        '
        'Column6
        '
        Me.Column6.HeaderText = "ogretmen_id_3"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Visible = False
        '
        'Column8
        '
        Me.Column8.HeaderText = "ogretmen_id_4"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Visible = False
        '
        'Column12
        '
        Me.Column12.HeaderText = "ogretmen_id_5"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "DERSİ ALAN SINIFLAR"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 145
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "DERSİN ADI"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 140
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "DERSİN ÖĞRETMENLERİ"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 180
        '
        'Column22
        '
        Me.Column22.HeaderText = "ogretmen_id_6"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        Me.Column22.Visible = False
        '
        'Column23
        '
        Me.Column23.HeaderText = "ogretmen_id_7"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.Column23.Visible = False
        '
        'Column24
        '
        Me.Column24.HeaderText = "ogretmen_id_8"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column24.Visible = False
        '
        'Column25
        '
        Me.Column25.HeaderText = "ogretmen_id_9"
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.Visible = False
        '
        'Column26
        '
        Me.Column26.HeaderText = "ogretmen_id_10"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        Me.Column26.Visible = False
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(1322, 661)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.DataGridView5)
        Me.Controls.Add(Me.FİLTRE)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TABLO_DERSDataGridView)
        Me.Controls.Add(Me.TABLO_SINIFDataGridView)
        Me.Controls.Add(Me.TABLO_SODDataGridView)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.TABLO_OGRETMENDataGridView)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ÖĞRETMENİN VERECEĞİ DERSLER"
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
