<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form21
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Kayit_oturumlarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kayit_oturumlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VeritabaniDataSet = New OrtakSinav.veritabaniDataSet()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Kayit_sinavlarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kayit_sinavlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_salonlarDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kayit_salonlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_ogrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kayit_ogrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_oturumlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_oturumlarTableAdapter()
        Me.TableAdapterManager = New OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager()
        Me.Kayit_sinavlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_sinavlarTableAdapter()
        Me.Kayit_salonlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_salonlarTableAdapter()
        Me.Kayit_ogrencilerTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_ogrencilerTableAdapter()
        Me.OgretmenlerTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.GozetmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GozetmenlerTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.gozetmenlerTableAdapter()
        Me.GozetmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button11 = New System.Windows.Forms.Button()
        CType(Me.Kayit_oturumlarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_oturumlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeritabaniDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_sinavlarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_sinavlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_salonlarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_salonlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_ogrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_ogrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GozetmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GozetmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Kayit_oturumlarDataGridView
        '
        Me.Kayit_oturumlarDataGridView.AllowUserToAddRows = False
        Me.Kayit_oturumlarDataGridView.AllowUserToResizeColumns = False
        Me.Kayit_oturumlarDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Kayit_oturumlarDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Kayit_oturumlarDataGridView.AutoGenerateColumns = False
        Me.Kayit_oturumlarDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Kayit_oturumlarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kayit_oturumlarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.Kayit_oturumlarDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kayit_oturumlarDataGridView.DataSource = Me.Kayit_oturumlarBindingSource
        Me.Kayit_oturumlarDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.Kayit_oturumlarDataGridView.MultiSelect = False
        Me.Kayit_oturumlarDataGridView.Name = "Kayit_oturumlarDataGridView"
        Me.Kayit_oturumlarDataGridView.ReadOnly = True
        Me.Kayit_oturumlarDataGridView.RowHeadersVisible = False
        Me.Kayit_oturumlarDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Kayit_oturumlarDataGridView.Size = New System.Drawing.Size(520, 220)
        Me.Kayit_oturumlarDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "oturum_kodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "oturum_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "oturum_adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "OTURUM ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "yerlesen"
        Me.DataGridViewTextBoxColumn3.HeaderText = "YERLESEN"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "yerlesemeyen"
        Me.DataGridViewTextBoxColumn4.HeaderText = "YERLESMEYEN"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "tarihi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "TARİHİ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "saati"
        Me.DataGridViewTextBoxColumn6.HeaderText = "SAATİ"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "sinav_no"
        Me.DataGridViewTextBoxColumn7.HeaderText = "sinav_no"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "donem"
        Me.DataGridViewTextBoxColumn8.HeaderText = "donem"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "yili"
        Me.DataGridViewTextBoxColumn9.HeaderText = "yili"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'Kayit_oturumlarBindingSource
        '
        Me.Kayit_oturumlarBindingSource.DataMember = "kayit_oturumlar"
        Me.Kayit_oturumlarBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'VeritabaniDataSet
        '
        Me.VeritabaniDataSet.DataSetName = "veritabaniDataSet"
        Me.VeritabaniDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.dagitim
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(153, 238)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(237, 39)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "        OTURUM BILGILERINI GETIR"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(154, 114)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 445
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kayit_sinavlarDataGridView
        '
        Me.Kayit_sinavlarDataGridView.AllowUserToAddRows = False
        Me.Kayit_sinavlarDataGridView.AutoGenerateColumns = False
        Me.Kayit_sinavlarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kayit_sinavlarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.Kayit_sinavlarDataGridView.DataSource = Me.Kayit_sinavlarBindingSource
        Me.Kayit_sinavlarDataGridView.Location = New System.Drawing.Point(835, 12)
        Me.Kayit_sinavlarDataGridView.Name = "Kayit_sinavlarDataGridView"
        Me.Kayit_sinavlarDataGridView.Size = New System.Drawing.Size(24, 41)
        Me.Kayit_sinavlarDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "oturum_kodu"
        Me.DataGridViewTextBoxColumn10.HeaderText = "oturum_kodu"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "sinav_adi"
        Me.DataGridViewTextBoxColumn11.HeaderText = "sinav_adi"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "kisi_sayisi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "kisi_sayisi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "renk_no"
        Me.DataGridViewTextBoxColumn13.HeaderText = "renk_no"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'Kayit_sinavlarBindingSource
        '
        Me.Kayit_sinavlarBindingSource.DataMember = "kayit_sinavlar"
        Me.Kayit_sinavlarBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Kayit_salonlarDataGridView
        '
        Me.Kayit_salonlarDataGridView.AllowUserToAddRows = False
        Me.Kayit_salonlarDataGridView.AutoGenerateColumns = False
        Me.Kayit_salonlarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kayit_salonlarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33})
        Me.Kayit_salonlarDataGridView.DataSource = Me.Kayit_salonlarBindingSource
        Me.Kayit_salonlarDataGridView.Location = New System.Drawing.Point(865, 59)
        Me.Kayit_salonlarDataGridView.Name = "Kayit_salonlarDataGridView"
        Me.Kayit_salonlarDataGridView.Size = New System.Drawing.Size(19, 44)
        Me.Kayit_salonlarDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "oturum_kodu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "oturum_kodu"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "salon_id"
        Me.DataGridViewTextBoxColumn15.HeaderText = "salon_id"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "salon_adi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "salon_adi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "bina_adi"
        Me.DataGridViewTextBoxColumn17.HeaderText = "bina_adi"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "kat"
        Me.DataGridViewTextBoxColumn18.HeaderText = "kat"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "kapasite"
        Me.DataGridViewTextBoxColumn19.HeaderText = "kapasite"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "blok_adeti"
        Me.DataGridViewTextBoxColumn20.HeaderText = "blok_adeti"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "oturma"
        Me.DataGridViewTextBoxColumn21.HeaderText = "oturma"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ogretmen_masasi"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ogretmen_masasi"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "blok_1"
        Me.DataGridViewTextBoxColumn23.HeaderText = "blok_1"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "blok_2"
        Me.DataGridViewTextBoxColumn24.HeaderText = "blok_2"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "blok_3"
        Me.DataGridViewTextBoxColumn25.HeaderText = "blok_3"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "blok_4"
        Me.DataGridViewTextBoxColumn26.HeaderText = "blok_4"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "blok_5"
        Me.DataGridViewTextBoxColumn27.HeaderText = "blok_5"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "blok_6"
        Me.DataGridViewTextBoxColumn28.HeaderText = "blok_6"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "blok_7"
        Me.DataGridViewTextBoxColumn29.HeaderText = "blok_7"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "blok_8"
        Me.DataGridViewTextBoxColumn30.HeaderText = "blok_8"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "blok_9"
        Me.DataGridViewTextBoxColumn31.HeaderText = "blok_9"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "blok_10"
        Me.DataGridViewTextBoxColumn32.HeaderText = "blok_10"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "en_buyuk_blok"
        Me.DataGridViewTextBoxColumn33.HeaderText = "en_buyuk_blok"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'Kayit_salonlarBindingSource
        '
        Me.Kayit_salonlarBindingSource.DataMember = "kayit_salonlar"
        Me.Kayit_salonlarBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Kayit_ogrencilerDataGridView
        '
        Me.Kayit_ogrencilerDataGridView.AllowUserToAddRows = False
        Me.Kayit_ogrencilerDataGridView.AutoGenerateColumns = False
        Me.Kayit_ogrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kayit_ogrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41})
        Me.Kayit_ogrencilerDataGridView.DataSource = Me.Kayit_ogrencilerBindingSource
        Me.Kayit_ogrencilerDataGridView.Location = New System.Drawing.Point(865, 12)
        Me.Kayit_ogrencilerDataGridView.Name = "Kayit_ogrencilerDataGridView"
        Me.Kayit_ogrencilerDataGridView.Size = New System.Drawing.Size(25, 41)
        Me.Kayit_ogrencilerDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "oturum_kodu"
        Me.DataGridViewTextBoxColumn34.HeaderText = "oturum_kodu"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "sinav_adi"
        Me.DataGridViewTextBoxColumn35.HeaderText = "sinav_adi"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "numarasi"
        Me.DataGridViewTextBoxColumn36.HeaderText = "numarasi"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn37.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "sinifi"
        Me.DataGridViewTextBoxColumn38.HeaderText = "sinifi"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "cinsiyeti"
        Me.DataGridViewTextBoxColumn39.HeaderText = "cinsiyeti"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "salon_kodu"
        Me.DataGridViewTextBoxColumn40.HeaderText = "salon_kodu"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "sira_no"
        Me.DataGridViewTextBoxColumn41.HeaderText = "sira_no"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'Kayit_ogrencilerBindingSource
        '
        Me.Kayit_ogrencilerBindingSource.DataMember = "kayit_ogrenciler"
        Me.Kayit_ogrencilerBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn43})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(835, 59)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(23, 44)
        Me.OgretmenlerDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn43.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Kayit_oturumlarTableAdapter
        '
        Me.Kayit_oturumlarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.dagitim_1TableAdapter = Nothing
        Me.TableAdapterManager.dagitim_2TableAdapter = Nothing
        Me.TableAdapterManager.gozetmenlerTableAdapter = Nothing
        Me.TableAdapterManager.kayit_ogrencilerTableAdapter = Nothing
        Me.TableAdapterManager.kayit_oturumlarTableAdapter = Me.Kayit_oturumlarTableAdapter
        Me.TableAdapterManager.kayit_salonlarTableAdapter = Nothing
        Me.TableAdapterManager.kayit_sinavlarTableAdapter = Nothing
        Me.TableAdapterManager.kullanici_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.ogrencilerTableAdapter = Nothing
        Me.TableAdapterManager.ogretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.sinav_salonlariTableAdapter = Nothing
        Me.TableAdapterManager.siniflarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Kayit_sinavlarTableAdapter
        '
        Me.Kayit_sinavlarTableAdapter.ClearBeforeFill = True
        '
        'Kayit_salonlarTableAdapter
        '
        Me.Kayit_salonlarTableAdapter.ClearBeforeFill = True
        '
        'Kayit_ogrencilerTableAdapter
        '
        Me.Kayit_ogrencilerTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'GozetmenlerBindingSource
        '
        Me.GozetmenlerBindingSource.DataMember = "gozetmenler"
        Me.GozetmenlerBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'GozetmenlerTableAdapter
        '
        Me.GozetmenlerTableAdapter.ClearBeforeFill = True
        '
        'GozetmenlerDataGridView
        '
        Me.GozetmenlerDataGridView.AllowUserToAddRows = False
        Me.GozetmenlerDataGridView.AutoGenerateColumns = False
        Me.GozetmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GozetmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.GozetmenlerDataGridView.DataSource = Me.GozetmenlerBindingSource
        Me.GozetmenlerDataGridView.Location = New System.Drawing.Point(890, 60)
        Me.GozetmenlerDataGridView.Name = "GozetmenlerDataGridView"
        Me.GozetmenlerDataGridView.Size = New System.Drawing.Size(31, 43)
        Me.GozetmenlerDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "oturum_kodu"
        Me.DataGridViewTextBoxColumn42.HeaderText = "oturum_kodu"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "salon_kodu"
        Me.DataGridViewTextBoxColumn44.HeaderText = "salon_kodu"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn45.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button11.Image = My.Resources.Resources.sil
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(153, 283)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(237, 39)
        Me.Button11.TabIndex = 446
        Me.Button11.Text = "        SECILI OTURUMU SIL"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Form21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(544, 327)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.GozetmenlerDataGridView)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.Kayit_ogrencilerDataGridView)
        Me.Controls.Add(Me.Kayit_salonlarDataGridView)
        Me.Controls.Add(Me.Kayit_sinavlarDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Kayit_oturumlarDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form21"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KAYITLI OTURUMLAR"
        CType(Me.Kayit_oturumlarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_oturumlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeritabaniDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_sinavlarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_sinavlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_salonlarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_salonlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_ogrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_ogrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GozetmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GozetmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VeritabaniDataSet As OrtakSinav.veritabaniDataSet
    Friend WithEvents Kayit_oturumlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_oturumlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_oturumlarTableAdapter
    Friend WithEvents TableAdapterManager As OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Kayit_oturumlarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Kayit_sinavlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_sinavlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_sinavlarTableAdapter
    Friend WithEvents Kayit_sinavlarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kayit_salonlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_salonlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_salonlarTableAdapter
    Friend WithEvents Kayit_salonlarDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kayit_ogrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_ogrencilerTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_ogrencilerTableAdapter
    Friend WithEvents Kayit_ogrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GozetmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GozetmenlerTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.gozetmenlerTableAdapter
    Friend WithEvents GozetmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button11 As System.Windows.Forms.Button
End Class
