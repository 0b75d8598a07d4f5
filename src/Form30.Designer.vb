<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form30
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form30))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.VeritabaniDataSet = New OrtakSinav.veritabaniDataSet()
        Me.Dagitim_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dagitim_1TableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.dagitim_1TableAdapter()
        Me.TableAdapterManager = New OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager()
        Me.Dagitim_2TableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.dagitim_2TableAdapter()
        Me.GozetmenlerTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.gozetmenlerTableAdapter()
        Me.Kayit_ogrencilerTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_ogrencilerTableAdapter()
        Me.Kayit_oturumlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_oturumlarTableAdapter()
        Me.Kayit_salonlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_salonlarTableAdapter()
        Me.Kayit_sinavlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_sinavlarTableAdapter()
        Me.OgrencilerTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.ogrencilerTableAdapter()
        Me.OgretmenlerTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.ogretmenlerTableAdapter()
        Me.Sinav_salonlariTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.sinav_salonlariTableAdapter()
        Me.SiniflarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.siniflarTableAdapter()
        Me.Dagitim_2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GozetmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_ogrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_oturumlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_salonlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_sinavlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinav_salonlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SiniflarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExcelBekle = New System.Windows.Forms.Label()
        CType(Me.VeritabaniDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dagitim_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dagitim_2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GozetmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_ogrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_oturumlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_salonlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_sinavlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinav_salonlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(640, 215)
        Me.Label2.TabIndex = 436
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button12.Image = My.Resources.Resources.sil
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(197, 239)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(266, 42)
        Me.Button12.TabIndex = 437
        Me.Button12.Text = "    Tum Veritabanini Temizle"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'VeritabaniDataSet
        '
        Me.VeritabaniDataSet.DataSetName = "veritabaniDataSet"
        Me.VeritabaniDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.dagitim_1TableAdapter = Me.Dagitim_1TableAdapter
        Me.TableAdapterManager.dagitim_2TableAdapter = Me.Dagitim_2TableAdapter
        Me.TableAdapterManager.gozetmenlerTableAdapter = Me.GozetmenlerTableAdapter
        Me.TableAdapterManager.kayit_ogrencilerTableAdapter = Me.Kayit_ogrencilerTableAdapter
        Me.TableAdapterManager.kayit_oturumlarTableAdapter = Me.Kayit_oturumlarTableAdapter
        Me.TableAdapterManager.kayit_salonlarTableAdapter = Me.Kayit_salonlarTableAdapter
        Me.TableAdapterManager.kayit_sinavlarTableAdapter = Me.Kayit_sinavlarTableAdapter
        Me.TableAdapterManager.kullanici_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.ogrencilerTableAdapter = Me.OgrencilerTableAdapter
        Me.TableAdapterManager.ogretmenlerTableAdapter = Me.OgretmenlerTableAdapter
        Me.TableAdapterManager.sinav_salonlariTableAdapter = Me.Sinav_salonlariTableAdapter
        Me.TableAdapterManager.siniflarTableAdapter = Me.SiniflarTableAdapter
        Me.TableAdapterManager.UpdateOrder = OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Dagitim_2TableAdapter
        '
        Me.Dagitim_2TableAdapter.ClearBeforeFill = True
        '
        'GozetmenlerTableAdapter
        '
        Me.GozetmenlerTableAdapter.ClearBeforeFill = True
        '
        'Kayit_ogrencilerTableAdapter
        '
        Me.Kayit_ogrencilerTableAdapter.ClearBeforeFill = True
        '
        'Kayit_oturumlarTableAdapter
        '
        Me.Kayit_oturumlarTableAdapter.ClearBeforeFill = True
        '
        'Kayit_salonlarTableAdapter
        '
        Me.Kayit_salonlarTableAdapter.ClearBeforeFill = True
        '
        'Kayit_sinavlarTableAdapter
        '
        Me.Kayit_sinavlarTableAdapter.ClearBeforeFill = True
        '
        'OgrencilerTableAdapter
        '
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'Sinav_salonlariTableAdapter
        '
        Me.Sinav_salonlariTableAdapter.ClearBeforeFill = True
        '
        'SiniflarTableAdapter
        '
        Me.SiniflarTableAdapter.ClearBeforeFill = True
        '
        'Dagitim_2BindingSource
        '
        Me.Dagitim_2BindingSource.DataMember = "dagitim_2"
        Me.Dagitim_2BindingSource.DataSource = Me.VeritabaniDataSet
        '
        'GozetmenlerBindingSource
        '
        Me.GozetmenlerBindingSource.DataMember = "gozetmenler"
        Me.GozetmenlerBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Kayit_ogrencilerBindingSource
        '
        Me.Kayit_ogrencilerBindingSource.DataMember = "kayit_ogrenciler"
        Me.Kayit_ogrencilerBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Kayit_oturumlarBindingSource
        '
        Me.Kayit_oturumlarBindingSource.DataMember = "kayit_oturumlar"
        Me.Kayit_oturumlarBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Kayit_salonlarBindingSource
        '
        Me.Kayit_salonlarBindingSource.DataMember = "kayit_salonlar"
        Me.Kayit_salonlarBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Kayit_sinavlarBindingSource
        '
        Me.Kayit_sinavlarBindingSource.DataMember = "kayit_sinavlar"
        Me.Kayit_sinavlarBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Sinav_salonlariBindingSource
        '
        Me.Sinav_salonlariBindingSource.DataMember = "sinav_salonlari"
        Me.Sinav_salonlariBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'SiniflarBindingSource
        '
        Me.SiniflarBindingSource.DataMember = "siniflar"
        Me.SiniflarBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(204, 114)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 438
        Me.ExcelBekle.Text = "Lutfen Bekleyiniz..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form30
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(661, 304)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form30"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tum Veritabanini Temizle"
        CType(Me.VeritabaniDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dagitim_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dagitim_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GozetmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_ogrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_oturumlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_salonlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_sinavlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinav_salonlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents VeritabaniDataSet As OrtakSinav.veritabaniDataSet
    Friend WithEvents Dagitim_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dagitim_1TableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.dagitim_1TableAdapter
    Friend WithEvents TableAdapterManager As OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Dagitim_2TableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.dagitim_2TableAdapter
    Friend WithEvents Dagitim_2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GozetmenlerTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.gozetmenlerTableAdapter
    Friend WithEvents GozetmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_ogrencilerTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_ogrencilerTableAdapter
    Friend WithEvents Kayit_ogrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_oturumlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_oturumlarTableAdapter
    Friend WithEvents Kayit_oturumlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_salonlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_salonlarTableAdapter
    Friend WithEvents Kayit_salonlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_sinavlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_sinavlarTableAdapter
    Friend WithEvents Kayit_sinavlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrencilerTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.ogrencilerTableAdapter
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinav_salonlariTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.sinav_salonlariTableAdapter
    Friend WithEvents Sinav_salonlariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SiniflarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.siniflarTableAdapter
    Friend WithEvents SiniflarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
End Class
