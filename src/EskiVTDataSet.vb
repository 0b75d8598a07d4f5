Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handlers of this shape receive the sending object and a dagitim_1RowChangeEvent. That
    ''' argument carries the affected dagitim_1Row and its DataRowAction, so a subscriber works with
    ''' the typed row instead of casting a plain DataRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dagitim_1RowChangeEventHandler(ByVal sender As Object, ByVal e As dagitim_1RowChangeEvent)
    
    ''' <summary>
    ''' The four dagitim_2 events in dagitim_2DataTable are declared with this delegate. Changing
    ''' its parameter list means changing every handler attached to those events as well.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dagitim_2RowChangeEventHandler(ByVal sender As Object, ByVal e As dagitim_2RowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for kullanici_bilgileri row notifications; the argument object pairs a
    ''' kullanici_bilgileriRow with the action that triggered the notification.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kullanici_bilgileriRowChangeEventHandler(ByVal sender As Object, ByVal e As kullanici_bilgileriRowChangeEvent)
    
    ''' <summary>
    ''' The three ogrenciler events in ogrencilerDataTable use this delegate, so their handlers see
    ''' the sender and an ogrencilerRowChangeEvent holding the ogrencilerRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ogrencilerRowChangeEventHandler(ByVal sender As Object, ByVal e As ogrencilerRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for ogretmenler rows; the matching argument class stores an ogretmenlerRow
    ''' together with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ogretmenlerRowChangeEventHandler(ByVal sender As Object, ByVal e As ogretmenlerRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for sinav_salonlari rows, paired with sinav_salonlariRowChangeEvent, whose
    ''' constructor takes the typed row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub sinav_salonlariRowChangeEventHandler(ByVal sender As Object, ByVal e As sinav_salonlariRowChangeEvent)
    
    ''' <summary>
    ''' Both sinav_salon_kapatma events, the changing one and the changed one, are typed with this
    ''' delegate.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub sinav_salon_kapatmaRowChangeEventHandler(ByVal sender As Object, ByVal e As sinav_salon_kapatmaRowChangeEvent)
    
    Partial Public Class dagitim_1DataTable
        
        ''' <summary>
        ''' Binds each cached column field to a column already in the base Columns collection,
        ''' looking it up by name. A missing name makes the lookup return Nothing rather than throw.
        ''' So a schema without, for example, "salon_kodu" leaves columnsalon_kodu as Nothing, and
        ''' the failure only shows when that field is used. The names here must match exactly the
        ''' names InitClass gives its DataColumn objects, or the two paths describe different
        ''' schemas.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsinav_adi = MyBase.Columns("sinav_adi")
            Me.columnnumarasi = MyBase.Columns("numarasi")
            Me.columnadi_soyadi = MyBase.Columns("adi_soyadi")
            Me.columnsinifi = MyBase.Columns("sinifi")
            Me.columncinsiyeti = MyBase.Columns("cinsiyeti")
            Me.columnsalon_kodu = MyBase.Columns("salon_kodu")
            ' The lookup checks names only, not types. A sira_no column of the wrong type would
            ' still be bound here, although InitClass creates it as Integer.
            Me.columnsira_no = MyBase.Columns("sira_no")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch. Each column is constructed and then added at once, so
        ''' its ordinal is its position in this sequence: sinav_adi at 0 through sira_no at 6. Code
        ''' that reads row values by index depends on this order. Adding a column whose name is
        ''' already in the collection throws DuplicateNameException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes the column as a child XML element of its row when the
            ' table is serialized as XML. The Nothing argument means no expression, so the value
            ' is stored rather than computed.
            Me.columnsinav_adi = New Global.System.Data.DataColumn("sinav_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsinav_adi)
            Me.columnnumarasi = New Global.System.Data.DataColumn("numarasi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumarasi)
            Me.columnadi_soyadi = New Global.System.Data.DataColumn("adi_soyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadi_soyadi)
            Me.columnsinifi = New Global.System.Data.DataColumn("sinifi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsinifi)
            Me.columncinsiyeti = New Global.System.Data.DataColumn("cinsiyeti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncinsiyeti)
            Me.columnsalon_kodu = New Global.System.Data.DataColumn("salon_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalon_kodu)
            ' sira_no is the only Integer column here; the other six hold String. Assigning text
            ' that cannot convert to Integer fails when the value is set, not when the row is
            ' later saved.
            Me.columnsira_no = New Global.System.Data.DataColumn("sira_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsira_no)
        End Sub
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new row, for example from NewRow or
        ''' while loading data. The builder has to be passed straight to the row constructor.
        ''' Returning a plain DataRow here would make every cast to dagitim_1Row fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dagitim_1Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it creates arrays of rows. It must name
        ''' the same class that NewRowFromBuilder instantiates, or those arrays and the created rows
        ''' disagree in type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dagitim_1Row)
        End Function
        
    End Class
    
    Partial Public Class dagitim_2DataTable
        
        ''' <summary>
        ''' Declared for notification before a dagitim_2 row change is committed. The handler gets a
        ''' dagitim_2RowChangeEvent wrapping the row and its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dagitim_2RowChanging As dagitim_2RowChangeEventHandler
        
        ''' <summary>
        ''' Counterpart to the changing event, meant for after the change, when the row already
        ''' holds its new values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dagitim_2RowChanged As dagitim_2RowChangeEventHandler
        
        ''' <summary>
        ''' Deletion counterpart of the changing event, meant for before a dagitim_2 row is marked
        ''' deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dagitim_2RowDeleting As dagitim_2RowChangeEventHandler
        
        ''' <summary>
        ''' Meant for after deletion. By then the row's current values may no longer be readable
        ''' through the normal accessors.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dagitim_2RowDeleted As dagitim_2RowChangeEventHandler
        
        ''' <summary>
        ''' Public constructor for a standalone table. The name is set first. The columns are then
        ''' created between BeginInit and EndInit, so the table treats the whole schema build as one
        ''' initialization rather than reacting to each column addition separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Any DataSet lookup or adapter table mapping that finds this table by name depends on
            ' the literal "dagitim_2".
            Me.TableName = "dagitim_2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes its settings from an existing table and adds no columns itself. It reads
        ''' table.DataSet, so a source table that belongs to no DataSet throws a
        ''' NullReferenceException at the first comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is set only when the source table overrides its DataSet's value. When
            ' the two agree, the new table keeps its default and follows whichever DataSet it
            ' joins. Assigning it every time would pin the value and stop it tracking the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. A table on "tr-TR" inside a DataSet on
            ' "en-US" gives unequal strings, so the table's own Locale is copied. Equal names
            ' leave the inherited Locale in place.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same rule for the XML namespace: only a namespace that differs from the DataSet's is
            ' copied onto the new table.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison. MinimumCapacity only
            ' presizes row storage and does not cap how many rows the table can hold.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached salon_id column, so callers can use it in row indexers without
        ''' repeating the string name. It is Nothing until the field has been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property salon_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalon_id
            End Get
        End Property
        
        ''' <summary>
        ''' Same accessor pattern for salon_adi. Indexing a row with a Nothing column throws, so
        ''' this is only usable after the field is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property salon_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalon_adi
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the blok_adeti column, returning the field as it stands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_adetiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_adeti
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the oturma column; like the others it does no lookup of its own and simply
        ''' returns the cached field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property oturmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoturma
            End Get
        End Property
        
        ''' <summary>
        ''' blok_1 opens a series of ten accessors, blok_1 to blok_10, each backed by its own field.
        ''' Adding an eleventh means adding a field, a property and a column together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_1
            End Get
        End Property
        
        ''' <summary>
        ''' Second of the blok series, backed by columnblok_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_2
            End Get
        End Property
        
        ''' <summary>
        ''' Third of the blok series, backed by columnblok_3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_3
            End Get
        End Property
        
        ''' <summary>
        ''' Fourth of the blok series, backed by columnblok_4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_4
            End Get
        End Property
        
        ''' <summary>
        ''' Fifth of the blok series, backed by columnblok_5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_5
            End Get
        End Property
        
        ''' <summary>
        ''' Sixth of the blok series, backed by columnblok_6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_6
            End Get
        End Property
        
        ''' <summary>
        ''' Seventh of the blok series, backed by columnblok_7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_7
            End Get
        End Property
        
        ''' <summary>
        ''' Eighth of the blok series, backed by columnblok_8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_8
            End Get
        End Property
        
        ''' <summary>
        ''' Ninth of the blok series, backed by columnblok_9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_9
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the ten blok accessors. The numbering runs 1 to 10 with no gaps, which matters
        ''' to any caller that builds these names in a loop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_10
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for sira_no in dagitim_2, separate from the sira_no column that
        ''' dagitim_1DataTable creates. Each table owns its own DataColumn instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sira_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsira_no
            End Get
        End Property
        
        ''' <summary>
        ''' bb_1 opens a second series of ten accessors, bb_1 to bb_10, following the same
        ''' one-field-per-property pattern as the blok series.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_1
            End Get
        End Property
        
        ''' <summary>
        ''' Second of the bb series, backed by columnbb_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_2
            End Get
        End Property
        
        ''' <summary>
        ''' Third of the bb series, backed by columnbb_3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_3
            End Get
        End Property
        
        ''' <summary>
        ''' Fourth of the bb series, backed by columnbb_4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_4
            End Get
        End Property
        
        ''' <summary>
        ''' Fifth of the bb series, backed by columnbb_5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_5
            End Get
        End Property
        
        ''' <summary>
        ''' Sixth of the bb series, backed by columnbb_6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_6
            End Get
        End Property
        
        ''' <summary>
        ''' Seventh of the bb series, backed by columnbb_7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_7
            End Get
        End Property
        
        ''' <summary>
        ''' Eighth of the bb series, backed by columnbb_8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_8
            End Get
        End Property
        
        ''' <summary>
        ''' Ninth of the bb series, backed by columnbb_9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_9
            End Get
        End Property
        
        ''' <summary>
        ''' Tenth and last bb accessor; the series, like blok, stops at 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_10
            End Get
        End Property
        
        ''' <summary>
        ''' bs_1 opens the third series of ten, bs_1 to bs_10. Together with blok and bb, that makes
        ''' thirty numbered accessors in three matching sets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_1
            End Get
        End Property
        
        ''' <summary>
        ''' Second of the bs series, backed by columnbs_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_2
            End Get
        End Property
        
        ''' <summary>
        ''' Third of the bs series, backed by columnbs_3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_3
            End Get
        End Property
        
        ''' <summary>
        ''' Fourth of the bs series, backed by columnbs_4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_4
            End Get
        End Property
        
        ''' <summary>
        ''' Fifth of the bs series, backed by columnbs_5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_5
            End Get
        End Property
        
        ''' <summary>
        ''' Sixth of the bs series, backed by columnbs_6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_6
            End Get
        End Property
        
        ''' <summary>
        ''' Seventh of the bs series, backed by columnbs_7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_7
            End Get
        End Property
        
        ''' <summary>
        ''' Eighth of the bs series, backed by columnbs_8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_8
            End Get
        End Property
        
        ''' <summary>
        ''' Ninth of the bs series, backed by columnbs_9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_9
            End Get
        End Property
        
        ''' <summary>
        ''' Final bs accessor. Renaming any of the three series means changing the field, the
        ''' property and the column name together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_10
            End Get
        End Property
        
    End Class
    
    Partial Public Class ogrencilerDataTable
        
        ''' <summary>
        ''' Typed notification for ogrenciler rows before a change is committed. The handler
        ''' receives an ogrencilerRowChangeEvent instead of the untyped base arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ogrencilerRowChanging As ogrencilerRowChangeEventHandler
        
        ''' <summary>
        ''' Counterpart to ogrencilerRowChanging, meant for after the change is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ogrencilerRowChanged As ogrencilerRowChangeEventHandler
        
        ''' <summary>
        ''' Meant for before an ogrenciler row is deleted, while its values can still be read
        ''' normally.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ogrencilerRowDeleting As ogrencilerRowChangeEventHandler
        
        ''' <summary>
        ''' Same construction order as the other tables: name first, then the columns built between
        ''' BeginInit and EndInit so the table handles the schema as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ogrenciler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table and adds no columns. The source table must belong
        ''' to a DataSet, because each comparison reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its DataSet, so an
            ' inherited setting keeps following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Comparing the culture names, such as "tr-TR" against "tr-TR", keeps an inherited
            ' Locale from being pinned onto the new table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is taken only when it differs from the DataSet's own.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Accessor for adi_soyadi in ogrenciler. dagitim_1 also has a column of that name, but the
        ''' two are distinct column objects in distinct tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adi_soyadiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadi_soyadi
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for sinif_kodu. siniflarDataTable limits its own sinif_kodu to 50 characters;
        ''' that limit belongs to that table's column object and does not carry over here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sinif_koduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsinif_kodu
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for sinif_adi, which also exists in siniflar with a 20-character limit set on
        ''' that table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sinif_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsinif_adi
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for sube_adi; the siniflar column of the same name is limited to 20 characters
        ''' on that table only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sube_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsube_adi
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for tum_adi; in siniflar the same name is capped at 40 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tum_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntum_adi
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for cinsiyeti; dagitim_1 builds a String column of the same name, separate from
        ''' this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cinsiyetiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncinsiyeti
            End Get
        End Property
        
    End Class
    
    Partial Public Class sinav_salonlariDataTable
        
        ''' <summary>
        ''' Gives the base table a sinav_salonlari row whenever it creates one, so the rows it
        ''' returns can be cast to sinav_salonlariRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sinav_salonlariRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same class as NewRowFromBuilder above, so row arrays and created rows
        ''' agree in type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sinav_salonlariRow)
        End Function
        
    End Class
    
    Partial Public Class sinav_salon_kapatmaDataTable
        
        ''' <summary>
        ''' Typed notification before a sinav_salon_kapatma row changes. Only the changing and
        ''' changed pair is declared for this table, with no delete events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sinav_salon_kapatmaRowChanging As sinav_salon_kapatmaRowChangeEventHandler
        
        ''' <summary>
        ''' After-change counterpart, sharing the sinav_salon_kapatmaRowChangeEventHandler
        ''' signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sinav_salon_kapatmaRowChanged As sinav_salon_kapatmaRowChangeEventHandler
        
        ''' <summary>
        ''' Name set first, then the columns built inside BeginInit and EndInit, matching the other
        ''' typed tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sinav_salon_kapatma"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name and settings from another table without creating columns. It throws if that
        ''' table has no DataSet, because every comparison dereferences table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only an overriding CaseSensitive is carried over; an equal value stays inherited
            ' from the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same differ-then-copy rule.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
    Partial Public Class ogrencilerRow
        
        ''' <summary>
        ''' Runs when ogrencilerDataTable creates a row through the builder. The typed table
        ''' reference is cached once here, so later column access avoids repeated casts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to any other table type.
            ' Only the ogrenciler table's row factory can construct this row successfully.
            Me.tableogrenciler = CType(Me.Table,ogrencilerDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class kurulum_bilgiDataTable
        Inherits Global.System.Data.TypedTableBase(Of kurulum_bilgiRow)
        
        ''' <summary>
        ''' Cached reference to the kod column, assigned by InitClass when the schema is built and
        ''' by InitVars when an existing schema is bound.
        ''' </summary>
        Private columnkod As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached reference to bilgi, the text column limited to 50 characters in InitClass.
        ''' </summary>
        Private columnbilgi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty kurulum_bilgi table with its two columns. BeginInit and EndInit bracket
        ''' the column creation as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kurulum_bilgi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table without adding columns. The source must belong to
        ''' a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its DataSet, leaving
            ' inherited values inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The Locale is copied only when the culture names differ, for example "en-US" against
            ' "tr-TR".
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when it differs from the DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base table calls this when cloning or copying, so the result is a
        ''' kurulum_bilgiDataTable with its typed columns rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kurulum_bilgiDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the two cached fields to existing columns by name. If "kod" or "bilgi" is absent,
        ''' the field becomes Nothing instead of raising an error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkod = MyBase.Columns("kod")
            Me.columnbilgi = MyBase.Columns("bilgi")
        End Sub
        
        ''' <summary>
        ''' Creates kod at ordinal 0 and bilgi at ordinal 1, then applies the length limit once
        ''' bilgi is in the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' kod stores Integer, so text assigned to it has to convert to a number when set.
            Me.columnkod = New Global.System.Data.DataColumn("kod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkod)
            Me.columnbilgi = New Global.System.Data.DataColumn("bilgi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbilgi)
            ' Caps bilgi at 50 characters. A 50-character value is accepted, while a 51-character
            ' value throws ArgumentException when assigned to the row.
            Me.columnbilgi.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Supplies kurulum_bilgiRow instances to the base table. That row's constructor casts its
        ''' table to kurulum_bilgiDataTable, so the two types must stay paired.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kurulum_bilgiRow(builder)
        End Function
        
        ''' <summary>
        ''' Must report the same class NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kurulum_bilgiRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class siniflarDataTable
        Inherits Global.System.Data.TypedTableBase(Of siniflarRow)
        
        ''' <summary>
        ''' Cached sinif_kodu column, limited to 50 characters.
        ''' </summary>
        Private columnsinif_kodu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached sinif_adi column, limited to 20 characters.
        ''' </summary>
        Private columnsinif_adi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached sube_adi column, limited to 20 characters.
        ''' </summary>
        Private columnsube_adi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached tum_adi column, limited to 40 characters, twice the limit of each of sinif_adi
        ''' and sube_adi.
        ''' </summary>
        Private columntum_adi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the four siniflar columns inside BeginInit and EndInit after naming the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "siniflar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name and settings from a table that must belong to a DataSet. No columns are
        ''' created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only an overriding CaseSensitive is copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when it differs.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used by Clone and Copy, so the copy is a siniflarDataTable carrying the same typed
        ''' members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New siniflarDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the four fields by column name. A name missing from the collection leaves its
        ''' field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsinif_kodu = MyBase.Columns("sinif_kodu")
            Me.columnsinif_adi = MyBase.Columns("sinif_adi")
            Me.columnsube_adi = MyBase.Columns("sube_adi")
            Me.columntum_adi = MyBase.Columns("tum_adi")
        End Sub
        
        ''' <summary>
        ''' Creates the four String columns in order, sinif_kodu at ordinal 0 through tum_adi at
        ''' ordinal 3. The length limits are applied only after all four have been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsinif_kodu = New Global.System.Data.DataColumn("sinif_kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsinif_kodu)
            Me.columnsinif_adi = New Global.System.Data.DataColumn("sinif_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsinif_adi)
            Me.columnsube_adi = New Global.System.Data.DataColumn("sube_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsube_adi)
            Me.columntum_adi = New Global.System.Data.DataColumn("tum_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntum_adi)
            ' A value longer than its column's MaxLength is rejected when assigned. Here a
            ' 21-character sinif_adi throws ArgumentException, while 20 characters are accepted.
            Me.columnsinif_kodu.MaxLength = 50
            Me.columnsinif_adi.MaxLength = 20
            Me.columnsube_adi.MaxLength = 20
            ' tum_adi allows 40 characters. That is exactly the combined limit of sinif_adi and
            ' sube_adi, 20 each, but nothing here derives one value from the others.
            Me.columntum_adi.MaxLength = 40
        End Sub
        
        ''' <summary>
        ''' Produces siniflarRow instances; that row's constructor casts its table back to
        ''' siniflarDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New siniflarRow(builder)
        End Function
        
        ''' <summary>
        ''' Must report the same class NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(siniflarRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class kullanici_bilgileriRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor and used in place of
        ''' the base Table property.
        ''' </summary>
        Private tablekullanici_bilgileri As kullanici_bilgileriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException unless the row is being built for a
            ' kullanici_bilgileriDataTable.
            Me.tablekullanici_bilgileri = CType(Me.Table,kullanici_bilgileriDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class kurulum_bilgiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning kurulum_bilgi table, set once when the row is built.
        ''' </summary>
        Private tablekurulum_bilgi As kurulum_bilgiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Succeeds only for rows created by kurulum_bilgiDataTable.NewRowFromBuilder; any
            ' other table type makes the cast throw.
            Me.tablekurulum_bilgi = CType(Me.Table,kurulum_bilgiDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class siniflarRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning siniflar table.
        ''' </summary>
        Private tablesiniflar As siniflarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to siniflarDataTable; building it from any other table
            ' throws.
            Me.tablesiniflar = CType(Me.Table,siniflarDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sinav_salon_kapatmaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning sinav_salon_kapatma table.
        ''' </summary>
        Private tablesinav_salon_kapatma As sinav_salon_kapatmaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException unless the owning table is a
            ' sinav_salon_kapatmaDataTable.
            Me.tablesinav_salon_kapatma = CType(Me.Table,sinav_salon_kapatmaDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class dagitim_1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The dagitim_1 row the notification concerns, stored as passed; Nothing is not rejected.
        ''' </summary>
        Private eventRow As dagitim_1Row
        
        ''' <summary>
        ''' The kind of change reported, such as Add, Change or Delete from DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action unchanged. The object keeps a reference to the live row, not a
        ''' snapshot of its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As dagitim_1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class dagitim_2RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The dagitim_2 row the notification concerns.
        ''' </summary>
        Private eventRow As dagitim_2Row
        
        ''' <summary>
        ''' The DataRowAction describing what happened to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps references to the row and action exactly as given, without validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As dagitim_2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kullanici_bilgileriRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The kullanici_bilgileri row the notification concerns.
        ''' </summary>
        Private eventRow As kullanici_bilgileriRow
        
        ''' <summary>
        ''' The DataRowAction for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as passed; a Nothing row is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kullanici_bilgileriRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ogrencilerRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ogrenciler row the notification concerns.
        ''' </summary>
        Private eventRow As ogrencilerRow
        
        ''' <summary>
        ''' The DataRowAction describing the change to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Holds a reference to the live ogrencilerRow, so values read later reflect any changes
        ''' made after the event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ogrencilerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ogretmenlerRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ogretmenler row the notification concerns.
        ''' </summary>
        Private eventRow As ogretmenlerRow
        
        ''' <summary>
        ''' The DataRowAction for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action without checking either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ogretmenlerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class sinav_salonlariRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sinav_salonlari row the notification concerns.
        ''' </summary>
        Private eventRow As sinav_salonlariRow
        
        ''' <summary>
        ''' The DataRowAction describing that row's change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the given row reference and action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As sinav_salonlariRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class sinav_salon_kapatmaRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The sinav_salon_kapatma row the notification concerns.
        ''' </summary>
        Private eventRow As sinav_salon_kapatmaRow
        
        ''' <summary>
        ''' The DataRowAction for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as passed, keeping a reference to the live row rather than a
        ''' copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As sinav_salon_kapatmaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
