<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form35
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
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PeryodDataSet = New Kasif.peryodDataSet()
        Me.TABLO_ATAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_ATAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter()
        Me.TableAdapterManager = New Kasif.peryodDataSetTableAdapters.TableAdapterManager()
        Me.TABLO_DERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERSTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter()
        Me.TABLO_SODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SODTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter()
        Me.RSODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RSODTableAdapter = New Kasif.peryodDataSetTableAdapters.RSODTableAdapter()
        Me.OGRETMEN_CARSAFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OGRETMEN_CARSAFTableAdapter = New Kasif.peryodDataSetTableAdapters.OGRETMEN_CARSAFTableAdapter()
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = New Kasif.peryodDataSetTableAdapters.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter()
        Me.SINIF_CARSAFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SINIF_CARSAFTableAdapter = New Kasif.peryodDataSetTableAdapters.SINIF_CARSAFTableAdapter()
        Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter = New Kasif.peryodDataSetTableAdapters.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter()
        Me.TABLO_DERS_SAATI_KISITLAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERS_SAATI_KISITLAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERS_SAATI_KISITLAMATableAdapter()
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter()
        Me.TABLO_SINIF_KADROBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIF_KADROTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SINIF_KADROTableAdapter()
        Me.TABLO_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIFTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter()
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter()
        Me.GUN_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GUN_SINIFTableAdapter = New Kasif.peryodDataSetTableAdapters.GUN_SINIFTableAdapter()
        Me.TABLO_OGRETMENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_OGRETMENTableAdapter = New Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter()
        Me.GUN_OGRETMENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GUN_OGRETMENTableAdapter = New Kasif.peryodDataSetTableAdapters.GUN_OGRETMENTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OGRETMEN_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SINIF_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_SAATI_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIF_KADROBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GUN_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GUN_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(32, 28)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "DERSLER"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(32, 54)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(86, 20)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "SINIFLAR"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(32, 80)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(131, 20)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "ÖĞRETMENLER"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(32, 106)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(235, 20)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "DERS İÇİN SAAT SINIRLAMALARI"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(32, 132)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(436, 20)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "ARKA ARKAYA VE AYNI GÜNE GELMESİ İSTENMEYEN DERSLER"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.delete
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(32, 176)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(201, 40)
        Me.Button2.TabIndex = 438
        Me.Button2.Text = "          SECILEN BİLGİLERİ SIL"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label38.Location = New System.Drawing.Point(385, 230)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 13)
        Me.Label38.TabIndex = 440
        Me.Label38.Text = "Yardım Videosu"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.vid2
        Me.PictureBox1.Location = New System.Drawing.Point(466, 225)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 439
        Me.PictureBox1.TabStop = False
        '
        'PeryodDataSet
        '
        Me.PeryodDataSet.DataSetName = "peryodDataSet"
        Me.PeryodDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CARSAF_SAATTableAdapter = Nothing
        Me.TableAdapterManager.GUN_OGRETMENTableAdapter = Me.GUN_OGRETMENTableAdapter
        Me.TableAdapterManager.GUN_SINIFTableAdapter = Me.GUN_SINIFTableAdapter
        Me.TableAdapterManager.OGRETMEN_CARSAFTableAdapter = Me.OGRETMEN_CARSAFTableAdapter
        Me.TableAdapterManager.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Me.TableAdapterManager.RSODTableAdapter = Me.RSODTableAdapter
        Me.TableAdapterManager.SINIF_CARSAFTableAdapter = Me.SINIF_CARSAFTableAdapter
        Me.TableAdapterManager.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter = Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        Me.TableAdapterManager.TABLO_ATAMATableAdapter = Me.TABLO_ATAMATableAdapter
        Me.TableAdapterManager.TABLO_DERS_SAATI_KISITLAMATableAdapter = Me.TABLO_DERS_SAATI_KISITLAMATableAdapter
        Me.TableAdapterManager.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        Me.TableAdapterManager.TABLO_DERSTableAdapter = Me.TABLO_DERSTableAdapter
        Me.TableAdapterManager.TABLO_GUNTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMEN_UNVANTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMENTableAdapter = Me.TABLO_OGRETMENTableAdapter
        Me.TableAdapterManager.TABLO_SAATTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIF_GIRIS_CIKISTableAdapter = Me.TABLO_SINIF_GIRIS_CIKISTableAdapter
        Me.TableAdapterManager.TABLO_SINIF_KADROTableAdapter = Me.TABLO_SINIF_KADROTableAdapter
        Me.TableAdapterManager.TABLO_SINIFTableAdapter = Me.TABLO_SINIFTableAdapter
        Me.TableAdapterManager.TABLO_SODTableAdapter = Me.TABLO_SODTableAdapter
        Me.TableAdapterManager.UpdateOrder = Kasif.peryodDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TABLO_DERSBindingSource
        '
        Me.TABLO_DERSBindingSource.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_DERSTableAdapter
        '
        Me.TABLO_DERSTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SODBindingSource
        '
        Me.TABLO_SODBindingSource.DataMember = "TABLO_SOD"
        Me.TABLO_SODBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SODTableAdapter
        '
        Me.TABLO_SODTableAdapter.ClearBeforeFill = True
        '
        'RSODBindingSource
        '
        Me.RSODBindingSource.DataMember = "RSOD"
        Me.RSODBindingSource.DataSource = Me.PeryodDataSet
        '
        'RSODTableAdapter
        '
        Me.RSODTableAdapter.ClearBeforeFill = True
        '
        'OGRETMEN_CARSAFBindingSource
        '
        Me.OGRETMEN_CARSAFBindingSource.DataMember = "OGRETMEN_CARSAF"
        Me.OGRETMEN_CARSAFBindingSource.DataSource = Me.PeryodDataSet
        '
        'OGRETMEN_CARSAFTableAdapter
        '
        Me.OGRETMEN_CARSAFTableAdapter.ClearBeforeFill = True
        '
        'OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource
        '
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource.DataMember = "OGRETMEN_HAFTALIK_DERS_PROGRAMI"
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource.DataSource = Me.PeryodDataSet
        '
        'OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        '
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.ClearBeforeFill = True
        '
        'SINIF_CARSAFBindingSource
        '
        Me.SINIF_CARSAFBindingSource.DataMember = "SINIF_CARSAF"
        Me.SINIF_CARSAFBindingSource.DataSource = Me.PeryodDataSet
        '
        'SINIF_CARSAFTableAdapter
        '
        Me.SINIF_CARSAFTableAdapter.ClearBeforeFill = True
        '
        'SINIF_HAFTALIK_DERS_PROGRAMIBindingSource
        '
        Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource.DataMember = "SINIF_HAFTALIK_DERS_PROGRAMI"
        Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource.DataSource = Me.PeryodDataSet
        '
        'SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        '
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.ClearBeforeFill = True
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
        'TABLO_SINIF_KADROBindingSource
        '
        Me.TABLO_SINIF_KADROBindingSource.DataMember = "TABLO_SINIF_KADRO"
        Me.TABLO_SINIF_KADROBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SINIF_KADROTableAdapter
        '
        Me.TABLO_SINIF_KADROTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SINIFBindingSource
        '
        Me.TABLO_SINIFBindingSource.DataMember = "TABLO_SINIF"
        Me.TABLO_SINIFBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SINIFTableAdapter
        '
        Me.TABLO_SINIFTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SINIF_GIRIS_CIKISBindingSource
        '
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource.DataMember = "TABLO_SINIF_GIRIS_CIKIS"
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SINIF_GIRIS_CIKISTableAdapter
        '
        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter.ClearBeforeFill = True
        '
        'GUN_SINIFBindingSource
        '
        Me.GUN_SINIFBindingSource.DataMember = "GUN_SINIF"
        Me.GUN_SINIFBindingSource.DataSource = Me.PeryodDataSet
        '
        'GUN_SINIFTableAdapter
        '
        Me.GUN_SINIFTableAdapter.ClearBeforeFill = True
        '
        'TABLO_OGRETMENBindingSource
        '
        Me.TABLO_OGRETMENBindingSource.DataMember = "TABLO_OGRETMEN"
        Me.TABLO_OGRETMENBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_OGRETMENTableAdapter
        '
        Me.TABLO_OGRETMENTableAdapter.ClearBeforeFill = True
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
        'Form35
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(505, 269)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form35"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KAYIT SİLME"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OGRETMEN_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SINIF_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SINIF_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_SAATI_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIF_KADROBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GUN_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GUN_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PeryodDataSet As Kasif.peryodDataSet
    Friend WithEvents TABLO_ATAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_ATAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter
    Friend WithEvents TableAdapterManager As Kasif.peryodDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TABLO_DERSTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
    Friend WithEvents TABLO_DERSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SODTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SODTableAdapter
    Friend WithEvents TABLO_SODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RSODTableAdapter As Kasif.peryodDataSetTableAdapters.RSODTableAdapter
    Friend WithEvents RSODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OGRETMEN_CARSAFTableAdapter As Kasif.peryodDataSetTableAdapters.OGRETMEN_CARSAFTableAdapter
    Friend WithEvents OGRETMEN_CARSAFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter As Kasif.peryodDataSetTableAdapters.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SINIF_CARSAFTableAdapter As Kasif.peryodDataSetTableAdapters.SINIF_CARSAFTableAdapter
    Friend WithEvents SINIF_CARSAFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SINIF_HAFTALIK_DERS_PROGRAMITableAdapter As Kasif.peryodDataSetTableAdapters.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
    Friend WithEvents SINIF_HAFTALIK_DERS_PROGRAMIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERS_SAATI_KISITLAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERS_SAATI_KISITLAMATableAdapter
    Friend WithEvents TABLO_DERS_SAATI_KISITLAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMATableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SINIF_KADROTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SINIF_KADROTableAdapter
    Friend WithEvents TABLO_SINIF_KADROBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SINIFTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter
    Friend WithEvents TABLO_SINIFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SINIF_GIRIS_CIKISTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter
    Friend WithEvents TABLO_SINIF_GIRIS_CIKISBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GUN_SINIFTableAdapter As Kasif.peryodDataSetTableAdapters.GUN_SINIFTableAdapter
    Friend WithEvents GUN_SINIFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_OGRETMENTableAdapter As Kasif.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter
    Friend WithEvents TABLO_OGRETMENBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GUN_OGRETMENTableAdapter As Kasif.peryodDataSetTableAdapters.GUN_OGRETMENTableAdapter
    Friend WithEvents GUN_OGRETMENBindingSource As System.Windows.Forms.BindingSource
End Class
