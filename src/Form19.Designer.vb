<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form19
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
        Me.VeritabaniDataSet = New OrtakSinav.veritabaniDataSet()
        Me.Kayit_ogrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_ogrencilerTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_ogrencilerTableAdapter()
        Me.TableAdapterManager = New OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager()
        Me.Kayit_oturumlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_oturumlarTableAdapter()
        Me.Kayit_salonlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_salonlarTableAdapter()
        Me.Kayit_sinavlarTableAdapter = New OrtakSinav.veritabaniDataSetTableAdapters.kayit_sinavlarTableAdapter()
        Me.Kayit_oturumlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_salonlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_sinavlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        CType(Me.VeritabaniDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_ogrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_oturumlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_salonlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_sinavlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VeritabaniDataSet
        '
        Me.VeritabaniDataSet.DataSetName = "veritabaniDataSet"
        Me.VeritabaniDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kayit_ogrencilerBindingSource
        '
        Me.Kayit_ogrencilerBindingSource.DataMember = "kayit_ogrenciler"
        Me.Kayit_ogrencilerBindingSource.DataSource = Me.VeritabaniDataSet
        '
        'Kayit_ogrencilerTableAdapter
        '
        Me.Kayit_ogrencilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.dagitim_1TableAdapter = Nothing
        Me.TableAdapterManager.dagitim_2TableAdapter = Nothing
        Me.TableAdapterManager.kayit_ogrencilerTableAdapter = Me.Kayit_ogrencilerTableAdapter
        Me.TableAdapterManager.kayit_oturumlarTableAdapter = Me.Kayit_oturumlarTableAdapter
        Me.TableAdapterManager.kayit_salonlarTableAdapter = Me.Kayit_salonlarTableAdapter
        Me.TableAdapterManager.kayit_sinavlarTableAdapter = Me.Kayit_sinavlarTableAdapter
        Me.TableAdapterManager.kullanici_bilgileriTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.ogrencilerTableAdapter = Nothing
        Me.TableAdapterManager.ogretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.sinav_salonlariTableAdapter = Nothing
        Me.TableAdapterManager.siniflarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(166, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "OTURUMA BIR ISIM VERIN"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(59, 83)
        Me.TextBox1.MaxLength = 40
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(268, 20)
        Me.TextBox1.TabIndex = 4
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Image = My.Resources.Resources.kaydet
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(101, 125)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(180, 46)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "       OTURUMU KAYDET"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(65, 81)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 445
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(382, 238)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form19"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oturumu Kaydet"
        CType(Me.VeritabaniDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_ogrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_oturumlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_salonlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_sinavlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VeritabaniDataSet As OrtakSinav.veritabaniDataSet
    Friend WithEvents Kayit_ogrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_ogrencilerTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_ogrencilerTableAdapter
    Friend WithEvents TableAdapterManager As OrtakSinav.veritabaniDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Kayit_oturumlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_oturumlarTableAdapter
    Friend WithEvents Kayit_oturumlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_salonlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_salonlarTableAdapter
    Friend WithEvents Kayit_salonlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_sinavlarTableAdapter As OrtakSinav.veritabaniDataSetTableAdapters.kayit_sinavlarTableAdapter
    Friend WithEvents Kayit_sinavlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
End Class
