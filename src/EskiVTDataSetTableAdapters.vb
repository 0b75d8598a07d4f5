Option Strict Off
Option Explicit On

Namespace EskiVTDataSetTableAdapters
    
    '''<summary>
    '''The base of the TableAdapters below: they read the old version's database (the EskiVT connection string).
    '''</summary>
    Public MustInherit Class EskiVTTableAdapter
        Inherits Global.OrtakSinav.OdbcTableAdapter
        
        ''' <summary>
        ''' Every TableAdapter in this namespace inherits this single override, so all of them read
        ''' from the same database. Pointing them at another old database means changing only the
        ''' EskiVTConnectionString setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides ReadOnly Property ConnectionString() As String
            Get
                ' No copy is kept in the adapter; each read of the property goes back to
                ' My.Settings for the value.
                Return Global.OrtakSinav.My.Settings.EskiVTConnectionString
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Reads kullanici_bilgileri from the old version's database.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class kullanici_bilgileriTableAdapter
        Inherits EskiVTTableAdapter
        
        ''' <summary>
        ''' Fill hands the typed table and a fixed query to the inherited Doldur and returns
        ''' Doldur's Integer unchanged. The DataObjectMethod attribute marks it as the default Fill
        ''' that data-binding designers offer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.OrtakSinav.EskiVTDataSet.kullanici_bilgileriDataTable) As Integer
            ' The query has no WHERE clause, so every row of kullanici_bilgileri is requested.
            ' Only these four columns are named, and a column missing from the old database makes
            ' the SELECT fail.
            Return Me.Doldur(dataTable, "SELECT okul_adi, mudur, e_okul_kullanici, e_okul_sifre FROM kullanici_bilgileri")
        End Function
    End Class
    
    '''<summary>
    '''Reads ogrenciler from the old version's database.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class ogrencilerTableAdapter
        Inherits EskiVTTableAdapter
        
        ''' <summary>
        ''' This takes the student table of EskiVTDataSet, and each call runs the query below again
        ''' through Doldur. Like every Fill in this file, it holds no state between calls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.OrtakSinav.EskiVTDataSet.ogrencilerDataTable) As Integer
            ' Seven columns are read. The class columns sinif_kodu, sinif_adi, sube_adi and
            ' tum_adi are selected with each student, the same four that siniflarTableAdapter
            ' reads from siniflar.
            Return Me.Doldur(dataTable, "SELECT ogrenci_no, adi_soyadi, sinif_kodu, sinif_adi, sube_adi, tum_adi, cinsiyeti FROM ogrenciler")
        End Function
    End Class
    
    '''<summary>
    '''Reads ogretmenler from the old version's database.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class ogretmenlerTableAdapter
        Inherits EskiVTTableAdapter
        
        ''' <summary>
        ''' This reads the teacher list through the same inherited Doldur call, and the return value
        ''' is whatever Doldur reports.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.OrtakSinav.EskiVTDataSet.ogretmenlerDataTable) As Integer
            ' Only three columns are selected, from the whole table and with no ORDER BY, so rows
            ' arrive in whatever order the old database returns them.
            Return Me.Doldur(dataTable, "SELECT ogretmen_kodu, adi_soyadi, bransi FROM ogretmenler")
        End Function
    End Class
    
    '''<summary>
    '''Reads siniflar from the old version's database.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class siniflarTableAdapter
        Inherits EskiVTTableAdapter
        
        ''' <summary>
        ''' This fills the class table and shares its pattern with the other adapters: one fixed
        ''' query and no parameters beyond the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.OrtakSinav.EskiVTDataSet.siniflarDataTable) As Integer
            ' sinif_kodu is the column shared with ogrenciler above, which selects the other three
            ' name columns alongside it.
            Return Me.Doldur(dataTable, "SELECT sinif_kodu, sinif_adi, sube_adi, tum_adi FROM siniflar")
        End Function
    End Class
    
    '''<summary>
    '''Reads dagitim_2 from the old version's database.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class dagitim_2TableAdapter
        Inherits EskiVTTableAdapter
        
        ''' <summary>
        ''' This fills the dagitim_2 table in one pass; the query has no WHERE, so every saved row
        ''' is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.OrtakSinav.EskiVTDataSet.dagitim_2DataTable) As Integer
            ' The 35 columns are four hall fields, ten blok_ columns, sira_no, then ten bb_ and
            ' ten bs_ columns: 4 + 10 + 1 + 10 + 10 = 35. The numbered groups stop at 10, so an
            ' eleventh block would need new columns in this query.
            Return Me.Doldur(dataTable, "SELECT salon_id, salon_adi, blok_adeti, oturma, blok_1, blok_2, blok_3, blok_4, blok_5, blok_6, blok_7, blok_8, blok_9, blok_10, sira_no, bb_1, bb_2, bb_3, bb_4, bb_5, bb_6, bb_7, bb_8, bb_9, bb_10, bs_1, bs_2, bs_3, bs_4, bs_5, bs_6, bs_7, bs_8, bs_9, bs_10 FROM dagitim_2")
        End Function
    End Class
    
    '''<summary>
    '''Reads sinav_salonlari from the old version's database.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class sinav_salonlariTableAdapter
        Inherits EskiVTTableAdapter
        
        ''' <summary>
        ''' This fills the hall table. Like every Fill here it does no filtering, so the whole hall
        ''' list is read at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.OrtakSinav.EskiVTDataSet.sinav_salonlariDataTable) As Integer
            ' The query reads 39 columns: salon_id, salon_adi, bina_adi, kat, kapasite,
            ' blok_adeti, oturma and ogretmen_masasi (8), the blok_, bb_ and bs_ groups of ten
            ' (30), and en_buyuk_blok (1). Compared with dagitim_2, it adds bina_adi, kat,
            ' kapasite, ogretmen_masasi and en_buyuk_blok and has no sira_no.
            Return Me.Doldur(dataTable, "SELECT salon_id, salon_adi, bina_adi, kat, kapasite, blok_adeti, oturma, ogretmen_masasi, blok_1, blok_2, blok_3, blok_4, blok_5, blok_6, blok_7, blok_8, blok_9, blok_10, bb_1, bb_2, bb_3, bb_4, bb_5, bb_6, bb_7, bb_8, bb_9, bb_10, bs_1, bs_2, bs_3, bs_4, bs_5, bs_6, bs_7, bs_8, bs_9, bs_10, en_buyuk_blok FROM sinav_salonlari")
        End Function
    End Class
    
    '''<summary>
    '''Reads sinav_salon_kapatma from the old version's database.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class sinav_salon_kapatmaTableAdapter
        Inherits EskiVTTableAdapter
        
        ''' <summary>
        ''' This reads the sinav_salon_kapatma table through the same Doldur call as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.OrtakSinav.EskiVTDataSet.sinav_salon_kapatmaDataTable) As Integer
            ' salon_id is the only column this table shares with the two hall tables above. The
            ' query joins nothing, so matching these rows to halls is left to the caller.
            Return Me.Doldur(dataTable, "SELECT salon_id, sira_no, pbox_no, tur FROM sinav_salon_kapatma")
        End Function
    End Class
    
    '''<summary>
    '''Holds the TableAdapters of EskiVTDataSet and the update settings, as the form designer sets them.
    '''No adapter reads dagitim_1 or kurulum_bilgi from the old database, so those two stay of the base type.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' This is auto-implemented with no logic behind it; a Boolean that is never set is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        ''' <summary>
        ''' The property is typed as the MustInherit base, so any EskiVTTableAdapter subclass can be
        ''' assigned. Through this property, only the base type's public members are reachable
        ''' without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dagitim_1TableAdapter() As EskiVTTableAdapter
        
        ''' <summary>
        ''' Like every adapter property below, this is auto-implemented: it keeps whatever adapter
        ''' is assigned and does no checking of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dagitim_2TableAdapter() As dagitim_2TableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kullanici_bilgileriTableAdapter() As kullanici_bilgileriTableAdapter
        
        ''' <summary>
        ''' This is the second base-typed slot, so it cannot offer a typed Fill the way the
        ''' properties around it do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kurulum_bilgiTableAdapter() As EskiVTTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ogrencilerTableAdapter() As ogrencilerTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ogretmenlerTableAdapter() As ogretmenlerTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sinav_salon_kapatmaTableAdapter() As sinav_salon_kapatmaTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sinav_salonlariTableAdapter() As sinav_salonlariTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property siniflarTableAdapter() As siniflarTableAdapter
        
        ''' <summary>
        ''' This is an Enum property with no initializer here. Its zero value, InsertUpdateDelete,
        ''' is what it holds until it is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            ''' <summary>
            ''' Inserts run first, then updates, then deletes, as the name spells out.
            ''' </summary>
            InsertUpdateDelete = 0
            
            ''' <summary>
            ''' Updates run before inserts; deletes stay last in both options.
            ''' </summary>
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
