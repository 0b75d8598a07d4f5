<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form33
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
        Dim Sinav_koduLabel As System.Windows.Forms.Label
        Dim Sinav_adiLabel As System.Windows.Forms.Label
        Dim Sinav_tarihiLabel As System.Windows.Forms.Label
        Dim Sinav_noLabel As System.Windows.Forms.Label
        Dim Sinav_saatiLabel As System.Windows.Forms.Label
        Dim DonemiLabel As System.Windows.Forms.Label
        Dim YiliLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.VeritabaniDataSet = New OrtakSinav.veritabaniDataSet()
        Me.Sinav_kayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinav_kayitTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayitTableAdapter()
        Me.TableAdapterManager = New OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager()
        Me.Sinav_kayit_dagitim_1TableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_dagitim_1TableAdapter()
        Me.Sinav_kayit_dgv1TableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_dgv1TableAdapter()
        Me.Sinav_kayit_dgv2TableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_dgv2TableAdapter()
        Me.Sinav_kayit_dgv3TableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_dgv3TableAdapter()
        Me.Sinav_kayit_secili_salonlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_secili_salonlarTableAdapter()
        Me.Sinav_kayitDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Sinav_kayit_dagitim_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinav_kayit_dagitim_1DataGridView = New System.Windows.Forms.DataGridView()
        Me.Sinav_kayit_dgv1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinav_kayit_dgv1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sinav_kayit_dgv2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinav_kayit_dgv2DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sinav_kayit_dgv3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinav_kayit_dgv3DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sinav_kayit_secili_salonlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinav_kayit_secili_salonlarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sinav_koduTextBox = New System.Windows.Forms.TextBox()
        Me.Sinav_adiTextBox = New System.Windows.Forms.TextBox()
        Me.Sinav_tarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Sinav_noTextBox = New System.Windows.Forms.TextBox()
        Me.Sinav_saatiTextBox = New System.Windows.Forms.TextBox()
        Me.DonemiTextBox = New System.Windows.Forms.TextBox()
        Me.YiliTextBox = New System.Windows.Forms.TextBox()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Dagitim_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dagitim_1TableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.dagitim_1TableAdapter()
        Me.Dagitim_1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rastgele = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Sinav_koduLabel = New System.Windows.Forms.Label()
        Sinav_adiLabel = New System.Windows.Forms.Label()
        Sinav_tarihiLabel = New System.Windows.Forms.Label()
        Sinav_noLabel = New System.Windows.Forms.Label()
        Sinav_saatiLabel = New System.Windows.Forms.Label()
        DonemiLabel = New System.Windows.Forms.Label()
        YiliLabel = New System.Windows.Forms.Label()
        CType(Me.VeritabaniDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_dagitim_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_dagitim_1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_dgv1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_dgv1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_dgv2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_dgv2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_dgv3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_dgv3DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_secili_salonlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_kayit_secili_salonlarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dagitim_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dagitim_1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sinav_koduLabel
        '
        Sinav_koduLabel.AutoSize = True
        Sinav_koduLabel.Location = New System.Drawing.Point(355, 48)
        Sinav_koduLabel.Name = "Sinav_koduLabel"
        Sinav_koduLabel.Size = New System.Drawing.Size(62, 13)
        Sinav_koduLabel.TabIndex = 31
        Sinav_koduLabel.Text = "sinav kodu:"
        '
        'Sinav_adiLabel
        '
        Sinav_adiLabel.AutoSize = True
        Sinav_adiLabel.Location = New System.Drawing.Point(365, 74)
        Sinav_adiLabel.Name = "Sinav_adiLabel"
        Sinav_adiLabel.Size = New System.Drawing.Size(52, 13)
        Sinav_adiLabel.TabIndex = 32
        Sinav_adiLabel.Text = "sinav adi:"
        '
        'Sinav_tarihiLabel
        '
        Sinav_tarihiLabel.AutoSize = True
        Sinav_tarihiLabel.Location = New System.Drawing.Point(357, 101)
        Sinav_tarihiLabel.Name = "Sinav_tarihiLabel"
        Sinav_tarihiLabel.Size = New System.Drawing.Size(60, 13)
        Sinav_tarihiLabel.TabIndex = 33
        Sinav_tarihiLabel.Text = "sinav tarihi:"
        '
        'Sinav_noLabel
        '
        Sinav_noLabel.AutoSize = True
        Sinav_noLabel.Location = New System.Drawing.Point(367, 126)
        Sinav_noLabel.Name = "Sinav_noLabel"
        Sinav_noLabel.Size = New System.Drawing.Size(50, 13)
        Sinav_noLabel.TabIndex = 34
        Sinav_noLabel.Text = "sinav no:"
        '
        'Sinav_saatiLabel
        '
        Sinav_saatiLabel.AutoSize = True
        Sinav_saatiLabel.Location = New System.Drawing.Point(357, 152)
        Sinav_saatiLabel.Name = "Sinav_saatiLabel"
        Sinav_saatiLabel.Size = New System.Drawing.Size(60, 13)
        Sinav_saatiLabel.TabIndex = 35
        Sinav_saatiLabel.Text = "sinav saati:"
        '
        'DonemiLabel
        '
        DonemiLabel.AutoSize = True
        DonemiLabel.Location = New System.Drawing.Point(373, 178)
        DonemiLabel.Name = "DonemiLabel"
        DonemiLabel.Size = New System.Drawing.Size(44, 13)
        DonemiLabel.TabIndex = 36
        DonemiLabel.Text = "donemi:"
        '
        'YiliLabel
        '
        YiliLabel.AutoSize = True
        YiliLabel.Location = New System.Drawing.Point(396, 204)
        YiliLabel.Name = "YiliLabel"
        YiliLabel.Size = New System.Drawing.Size(21, 13)
        YiliLabel.TabIndex = 37
        YiliLabel.Text = "yili:"
        '
        'VeritabaniDataSet
        '
        Me.VeritabaniDataSet.DataSetName = "veritabaniDataSet"
        Me.VeritabaniDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sinav_kayitBindingSource
        '
        Me.Sinav_kayitBindingSource.DataMember = "sinav_kayit"
        Me.Sinav_kayitBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Sinav_kayitTableAdapter
        '
        Me.Sinav_kayitTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.dagitim_1TableAdapter = Nothing
        Me.TableAdapterManager.dagitim_2TableAdapter = Nothing
        Me.TableAdapterManager.gozetmenlerTableAdapter = Nothing
        Me.TableAdapterManager.kayit_ogrencilerTableAdapter = Nothing
        Me.TableAdapterManager.kayit_oturumlarTableAdapter = Nothing
        Me.TableAdapterManager.kayit_salonlarTableAdapter = Nothing
        Me.TableAdapterManager.kayit_sinavlarTableAdapter = Nothing
        Me.TableAdapterManager.kullanici_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.ogrencilerTableAdapter = Nothing
        Me.TableAdapterManager.ogretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.sinav_kayit_dagitim_1TableAdapter = Me.Sinav_kayit_dagitim_1TableAdapter
        Me.TableAdapterManager.sinav_kayit_dgv1TableAdapter = Me.Sinav_kayit_dgv1TableAdapter
        Me.TableAdapterManager.sinav_kayit_dgv2TableAdapter = Me.Sinav_kayit_dgv2TableAdapter
        Me.TableAdapterManager.sinav_kayit_dgv3TableAdapter = Me.Sinav_kayit_dgv3TableAdapter
        Me.TableAdapterManager.sinav_kayit_secili_salonlarTableAdapter = Me.Sinav_kayit_secili_salonlarTableAdapter
        Me.TableAdapterManager.sinav_kayitTableAdapter = Me.Sinav_kayitTableAdapter
        Me.TableAdapterManager.sinav_salon_kapatmaTableAdapter = Nothing
        Me.TableAdapterManager.sinav_salonlariTableAdapter = Nothing
        Me.TableAdapterManager.siniflarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Sinav_kayit_dagitim_1TableAdapter
        '
        Me.Sinav_kayit_dagitim_1TableAdapter.ClearBeforeFill = True
        '
        'Sinav_kayit_dgv1TableAdapter
        '
        Me.Sinav_kayit_dgv1TableAdapter.ClearBeforeFill = True
        '
        'Sinav_kayit_dgv2TableAdapter
        '
        Me.Sinav_kayit_dgv2TableAdapter.ClearBeforeFill = True
        '
        'Sinav_kayit_dgv3TableAdapter
        '
        Me.Sinav_kayit_dgv3TableAdapter.ClearBeforeFill = True
        '
        'Sinav_kayit_secili_salonlarTableAdapter
        '
        Me.Sinav_kayit_secili_salonlarTableAdapter.ClearBeforeFill = True
        '
        'Sinav_kayitDataGridView
        '
        Me.Sinav_kayitDataGridView.AllowUserToAddRows = False
        Me.Sinav_kayitDataGridView.AllowUserToResizeColumns = False
        Me.Sinav_kayitDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Sinav_kayitDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.Sinav_kayitDataGridView.AutoGenerateColumns = False
        Me.Sinav_kayitDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Sinav_kayitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sinav_kayitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Sinav_kayitDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sinav_kayitDataGridView.DataSource = Me.Sinav_kayitBindingSource
        Me.Sinav_kayitDataGridView.Location = New System.Drawing.Point(20, 12)
        Me.Sinav_kayitDataGridView.MultiSelect = False
        Me.Sinav_kayitDataGridView.Name = "Sinav_kayitDataGridView"
        Me.Sinav_kayitDataGridView.ReadOnly = True
        Me.Sinav_kayitDataGridView.RowHeadersVisible = False
        Me.Sinav_kayitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Sinav_kayitDataGridView.Size = New System.Drawing.Size(220, 221)
        Me.Sinav_kayitDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "sinav_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "sinav_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "sinav_adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SINAV ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "sinav_tarihi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "sinav_tarihi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "sinav_no"
        Me.DataGridViewTextBoxColumn4.HeaderText = "sinav_no"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "sinav_saati"
        Me.DataGridViewTextBoxColumn5.HeaderText = "sinav_saati"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "donemi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "donemi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "yili"
        Me.DataGridViewTextBoxColumn7.HeaderText = "yili"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button11.Image = Global.OrtakSinav.My.Resources.Resources.sil_kucuk
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(47, 281)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(166, 27)
        Me.Button11.TabIndex = 30
        Me.Button11.Text = "     SECILI SINAVI SIL"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = Global.OrtakSinav.My.Resources.Resources.ekle_kucuk
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(47, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(166, 27)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "     SECILI SINAVI GETIR"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Sinav_kayit_dagitim_1BindingSource
        '
        Me.Sinav_kayit_dagitim_1BindingSource.DataMember = "sinav_kayit_dagitim_1"
        Me.Sinav_kayit_dagitim_1BindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Sinav_kayit_dagitim_1DataGridView
        '
        Me.Sinav_kayit_dagitim_1DataGridView.AllowUserToAddRows = False
        Me.Sinav_kayit_dagitim_1DataGridView.AutoGenerateColumns = False
        Me.Sinav_kayit_dagitim_1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sinav_kayit_dagitim_1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.rastgele})
        Me.Sinav_kayit_dagitim_1DataGridView.DataSource = Me.Sinav_kayit_dagitim_1BindingSource
        Me.Sinav_kayit_dagitim_1DataGridView.Location = New System.Drawing.Point(496, 134)
        Me.Sinav_kayit_dagitim_1DataGridView.Name = "Sinav_kayit_dagitim_1DataGridView"
        Me.Sinav_kayit_dagitim_1DataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Sinav_kayit_dagitim_1DataGridView.TabIndex = 31
        '
        'Sinav_kayit_dgv1BindingSource
        '
        Me.Sinav_kayit_dgv1BindingSource.DataMember = "sinav_kayit_dgv1"
        Me.Sinav_kayit_dgv1BindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Sinav_kayit_dgv1DataGridView
        '
        Me.Sinav_kayit_dgv1DataGridView.AllowUserToAddRows = False
        Me.Sinav_kayit_dgv1DataGridView.AutoGenerateColumns = False
        Me.Sinav_kayit_dgv1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sinav_kayit_dgv1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.Sinav_kayit_dgv1DataGridView.DataSource = Me.Sinav_kayit_dgv1BindingSource
        Me.Sinav_kayit_dgv1DataGridView.Location = New System.Drawing.Point(639, 87)
        Me.Sinav_kayit_dgv1DataGridView.Name = "Sinav_kayit_dgv1DataGridView"
        Me.Sinav_kayit_dgv1DataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Sinav_kayit_dgv1DataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "sinav_kodu"
        Me.DataGridViewTextBoxColumn16.HeaderText = "sinav_kodu"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "sinav_adi"
        Me.DataGridViewTextBoxColumn17.HeaderText = "sinav_adi"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "mevcut"
        Me.DataGridViewTextBoxColumn18.HeaderText = "mevcut"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'Sinav_kayit_dgv2BindingSource
        '
        Me.Sinav_kayit_dgv2BindingSource.DataMember = "sinav_kayit_dgv2"
        Me.Sinav_kayit_dgv2BindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Sinav_kayit_dgv2DataGridView
        '
        Me.Sinav_kayit_dgv2DataGridView.AllowUserToAddRows = False
        Me.Sinav_kayit_dgv2DataGridView.AutoGenerateColumns = False
        Me.Sinav_kayit_dgv2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sinav_kayit_dgv2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.Sinav_kayit_dgv2DataGridView.DataSource = Me.Sinav_kayit_dgv2BindingSource
        Me.Sinav_kayit_dgv2DataGridView.Location = New System.Drawing.Point(718, 54)
        Me.Sinav_kayit_dgv2DataGridView.Name = "Sinav_kayit_dgv2DataGridView"
        Me.Sinav_kayit_dgv2DataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Sinav_kayit_dgv2DataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "sinav_kodu"
        Me.DataGridViewTextBoxColumn19.HeaderText = "sinav_kodu"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "sinif_adi"
        Me.DataGridViewTextBoxColumn20.HeaderText = "sinif_adi"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "mevcut"
        Me.DataGridViewTextBoxColumn21.HeaderText = "mevcut"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'Sinav_kayit_dgv3BindingSource
        '
        Me.Sinav_kayit_dgv3BindingSource.DataMember = "sinav_kayit_dgv3"
        Me.Sinav_kayit_dgv3BindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Sinav_kayit_dgv3DataGridView
        '
        Me.Sinav_kayit_dgv3DataGridView.AllowUserToAddRows = False
        Me.Sinav_kayit_dgv3DataGridView.AutoGenerateColumns = False
        Me.Sinav_kayit_dgv3DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sinav_kayit_dgv3DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.Sinav_kayit_dgv3DataGridView.DataSource = Me.Sinav_kayit_dgv3BindingSource
        Me.Sinav_kayit_dgv3DataGridView.Location = New System.Drawing.Point(825, 31)
        Me.Sinav_kayit_dgv3DataGridView.Name = "Sinav_kayit_dgv3DataGridView"
        Me.Sinav_kayit_dgv3DataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Sinav_kayit_dgv3DataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "sinav_kodu"
        Me.DataGridViewTextBoxColumn22.HeaderText = "sinav_kodu"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "sinif_adi"
        Me.DataGridViewTextBoxColumn23.HeaderText = "sinif_adi"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "mevcut"
        Me.DataGridViewTextBoxColumn24.HeaderText = "mevcut"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "girecegi"
        Me.DataGridViewTextBoxColumn25.HeaderText = "girecegi"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'Sinav_kayit_secili_salonlarBindingSource
        '
        Me.Sinav_kayit_secili_salonlarBindingSource.DataMember = "sinav_kayit_secili_salonlar"
        Me.Sinav_kayit_secili_salonlarBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Sinav_kayit_secili_salonlarDataGridView
        '
        Me.Sinav_kayit_secili_salonlarDataGridView.AllowUserToAddRows = False
        Me.Sinav_kayit_secili_salonlarDataGridView.AutoGenerateColumns = False
        Me.Sinav_kayit_secili_salonlarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sinav_kayit_secili_salonlarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.Sinav_kayit_secili_salonlarDataGridView.DataSource = Me.Sinav_kayit_secili_salonlarBindingSource
        Me.Sinav_kayit_secili_salonlarDataGridView.Location = New System.Drawing.Point(955, 17)
        Me.Sinav_kayit_secili_salonlarDataGridView.Name = "Sinav_kayit_secili_salonlarDataGridView"
        Me.Sinav_kayit_secili_salonlarDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Sinav_kayit_secili_salonlarDataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "sinav_kodu"
        Me.DataGridViewTextBoxColumn26.HeaderText = "sinav_kodu"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "salon_adi"
        Me.DataGridViewTextBoxColumn27.HeaderText = "salon_adi"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'Sinav_koduTextBox
        '
        Me.Sinav_koduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sinav_kayitBindingSource, "sinav_kodu", True))
        Me.Sinav_koduTextBox.Location = New System.Drawing.Point(423, 45)
        Me.Sinav_koduTextBox.Name = "Sinav_koduTextBox"
        Me.Sinav_koduTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sinav_koduTextBox.TabIndex = 32
        '
        'Sinav_adiTextBox
        '
        Me.Sinav_adiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sinav_kayitBindingSource, "sinav_adi", True))
        Me.Sinav_adiTextBox.Location = New System.Drawing.Point(423, 71)
        Me.Sinav_adiTextBox.Name = "Sinav_adiTextBox"
        Me.Sinav_adiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sinav_adiTextBox.TabIndex = 33
        '
        'Sinav_tarihiDateTimePicker
        '
        Me.Sinav_tarihiDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Sinav_kayitBindingSource, "sinav_tarihi", True))
        Me.Sinav_tarihiDateTimePicker.Location = New System.Drawing.Point(423, 97)
        Me.Sinav_tarihiDateTimePicker.Name = "Sinav_tarihiDateTimePicker"
        Me.Sinav_tarihiDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Sinav_tarihiDateTimePicker.TabIndex = 34
        '
        'Sinav_noTextBox
        '
        Me.Sinav_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sinav_kayitBindingSource, "sinav_no", True))
        Me.Sinav_noTextBox.Location = New System.Drawing.Point(423, 123)
        Me.Sinav_noTextBox.Name = "Sinav_noTextBox"
        Me.Sinav_noTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sinav_noTextBox.TabIndex = 35
        '
        'Sinav_saatiTextBox
        '
        Me.Sinav_saatiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sinav_kayitBindingSource, "sinav_saati", True))
        Me.Sinav_saatiTextBox.Location = New System.Drawing.Point(423, 149)
        Me.Sinav_saatiTextBox.Name = "Sinav_saatiTextBox"
        Me.Sinav_saatiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sinav_saatiTextBox.TabIndex = 36
        '
        'DonemiTextBox
        '
        Me.DonemiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sinav_kayitBindingSource, "donemi", True))
        Me.DonemiTextBox.Location = New System.Drawing.Point(423, 175)
        Me.DonemiTextBox.Name = "DonemiTextBox"
        Me.DonemiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DonemiTextBox.TabIndex = 37
        '
        'YiliTextBox
        '
        Me.YiliTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sinav_kayitBindingSource, "yili", True))
        Me.YiliTextBox.Location = New System.Drawing.Point(423, 201)
        Me.YiliTextBox.Name = "YiliTextBox"
        Me.YiliTextBox.Size = New System.Drawing.Size(100, 20)
        Me.YiliTextBox.TabIndex = 38
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(4, 94)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 446
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dagitim_1BindingSource
        '
        Me.Dagitim_1BindingSource.DataMember = "dagitim_1"
        Me.Dagitim_1BindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Dagitim_1TableAdapter
        '
        Me.Dagitim_1TableAdapter.ClearBeforeFill = True
        '
        'Dagitim_1DataGridView
        '
        Me.Dagitim_1DataGridView.AutoGenerateColumns = False
        Me.Dagitim_1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dagitim_1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.Dagitim_1DataGridView.DataSource = Me.Dagitim_1BindingSource
        Me.Dagitim_1DataGridView.Location = New System.Drawing.Point(440, 362)
        Me.Dagitim_1DataGridView.Name = "Dagitim_1DataGridView"
        Me.Dagitim_1DataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Dagitim_1DataGridView.TabIndex = 446
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "sinav_adi"
        Me.DataGridViewTextBoxColumn28.HeaderText = "sinav_adi"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "numarasi"
        Me.DataGridViewTextBoxColumn29.HeaderText = "numarasi"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn30.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "sinifi"
        Me.DataGridViewTextBoxColumn31.HeaderText = "sinifi"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "cinsiyeti"
        Me.DataGridViewTextBoxColumn32.HeaderText = "cinsiyeti"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "salon_kodu"
        Me.DataGridViewTextBoxColumn33.HeaderText = "salon_kodu"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "sira_no"
        Me.DataGridViewTextBoxColumn34.HeaderText = "sira_no"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "sinav_kodu"
        Me.DataGridViewTextBoxColumn8.HeaderText = "sinav_kodu"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "sinav_adi"
        Me.DataGridViewTextBoxColumn9.HeaderText = "sinav_adi"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "numarasi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "numarasi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn11.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "sinifi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "sinifi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "cinsiyeti"
        Me.DataGridViewTextBoxColumn13.HeaderText = "cinsiyeti"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "salon_kodu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "salon_kodu"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "sira_no"
        Me.DataGridViewTextBoxColumn15.HeaderText = "sira_no"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'rastgele
        '
        Me.rastgele.DataPropertyName = "rastgele"
        Me.rastgele.HeaderText = "rastgele"
        Me.rastgele.Name = "rastgele"
        '
        'Form33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(261, 326)
        Me.Controls.Add(Me.Dagitim_1DataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(YiliLabel)
        Me.Controls.Add(Me.YiliTextBox)
        Me.Controls.Add(DonemiLabel)
        Me.Controls.Add(Me.DonemiTextBox)
        Me.Controls.Add(Sinav_saatiLabel)
        Me.Controls.Add(Me.Sinav_saatiTextBox)
        Me.Controls.Add(Sinav_noLabel)
        Me.Controls.Add(Me.Sinav_noTextBox)
        Me.Controls.Add(Sinav_tarihiLabel)
        Me.Controls.Add(Me.Sinav_tarihiDateTimePicker)
        Me.Controls.Add(Sinav_adiLabel)
        Me.Controls.Add(Me.Sinav_adiTextBox)
        Me.Controls.Add(Sinav_koduLabel)
        Me.Controls.Add(Me.Sinav_koduTextBox)
        Me.Controls.Add(Me.Sinav_kayit_secili_salonlarDataGridView)
        Me.Controls.Add(Me.Sinav_kayit_dgv3DataGridView)
        Me.Controls.Add(Me.Sinav_kayit_dgv2DataGridView)
        Me.Controls.Add(Me.Sinav_kayit_dgv1DataGridView)
        Me.Controls.Add(Me.Sinav_kayit_dagitim_1DataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Sinav_kayitDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sinav Bul"
        CType(Me.VeritabaniDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_dagitim_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_dagitim_1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_dgv1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_dgv1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_dgv2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_dgv2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_dgv3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_dgv3DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_secili_salonlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_kayit_secili_salonlarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dagitim_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dagitim_1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VeritabaniDataSet As OrtakSinav.veritabaniDataSet
    Friend WithEvents Sinav_kayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinav_kayitTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayitTableAdapter
    Friend WithEvents TableAdapterManager As OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Sinav_kayitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Sinav_kayit_dagitim_1TableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_dagitim_1TableAdapter
    Friend WithEvents Sinav_kayit_dagitim_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinav_kayit_dgv1TableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_dgv1TableAdapter
    Friend WithEvents Sinav_kayit_dagitim_1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Sinav_kayit_dgv1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinav_kayit_dgv2TableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_dgv2TableAdapter
    Friend WithEvents Sinav_kayit_dgv1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sinav_kayit_dgv2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinav_kayit_dgv3TableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_dgv3TableAdapter
    Friend WithEvents Sinav_kayit_dgv2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sinav_kayit_dgv3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinav_kayit_secili_salonlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.sinav_kayit_secili_salonlarTableAdapter
    Friend WithEvents Sinav_kayit_dgv3DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sinav_kayit_secili_salonlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinav_kayit_secili_salonlarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sinav_koduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sinav_adiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sinav_tarihiDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Sinav_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sinav_saatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DonemiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YiliTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Dagitim_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dagitim_1TableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.dagitim_1TableAdapter
    Friend WithEvents Dagitim_1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rastgele As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
