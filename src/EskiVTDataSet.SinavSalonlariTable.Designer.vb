Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sinav_salonlariDataTable
        Inherits Global.System.Data.TypedTableBase(Of sinav_salonlariRow)
        
        Private columnsalon_id As Global.System.Data.DataColumn
        
        Private columnsalon_adi As Global.System.Data.DataColumn
        
        Private columnbina_adi As Global.System.Data.DataColumn
        
        Private columnkat As Global.System.Data.DataColumn
        
        Private columnkapasite As Global.System.Data.DataColumn
        
        Private columnblok_adeti As Global.System.Data.DataColumn
        
        Private columnoturma As Global.System.Data.DataColumn
        
        Private columnogretmen_masasi As Global.System.Data.DataColumn
        
        Private columnblok_1 As Global.System.Data.DataColumn
        
        Private columnblok_2 As Global.System.Data.DataColumn
        
        Private columnblok_3 As Global.System.Data.DataColumn
        
        Private columnblok_4 As Global.System.Data.DataColumn
        
        Private columnblok_5 As Global.System.Data.DataColumn
        
        Private columnblok_6 As Global.System.Data.DataColumn
        
        Private columnblok_7 As Global.System.Data.DataColumn
        
        Private columnblok_8 As Global.System.Data.DataColumn
        
        Private columnblok_9 As Global.System.Data.DataColumn
        
        Private columnblok_10 As Global.System.Data.DataColumn
        
        Private columnbb_1 As Global.System.Data.DataColumn
        
        Private columnbb_2 As Global.System.Data.DataColumn
        
        Private columnbb_3 As Global.System.Data.DataColumn
        
        Private columnbb_4 As Global.System.Data.DataColumn
        
        Private columnbb_5 As Global.System.Data.DataColumn
        
        Private columnbb_6 As Global.System.Data.DataColumn
        
        Private columnbb_7 As Global.System.Data.DataColumn
        
        Private columnbb_8 As Global.System.Data.DataColumn
        
        Private columnbb_9 As Global.System.Data.DataColumn
        
        Private columnbb_10 As Global.System.Data.DataColumn
        
        Private columnbs_1 As Global.System.Data.DataColumn
        
        Private columnbs_2 As Global.System.Data.DataColumn
        
        Private columnbs_3 As Global.System.Data.DataColumn
        
        Private columnbs_4 As Global.System.Data.DataColumn
        
        Private columnbs_5 As Global.System.Data.DataColumn
        
        Private columnbs_6 As Global.System.Data.DataColumn
        
        Private columnbs_7 As Global.System.Data.DataColumn
        
        Private columnbs_8 As Global.System.Data.DataColumn
        
        Private columnbs_9 As Global.System.Data.DataColumn
        
        Private columnbs_10 As Global.System.Data.DataColumn
        
        Private columnen_buyuk_blok As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sinav_salonlari"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property salon_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalon_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property salon_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalon_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bina_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbina_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property katColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kapasiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkapasite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_adetiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_adeti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property oturmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoturma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ogretmen_masasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnogretmen_masasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blok_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblok_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bb_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbb_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property en_buyuk_blokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnen_buyuk_blok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sinav_salonlariRow
            Get
                Return CType(Me.Rows(index),sinav_salonlariRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sinav_salonlariRowChanging As sinav_salonlariRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sinav_salonlariRowChanged As sinav_salonlariRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sinav_salonlariRowDeleting As sinav_salonlariRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event sinav_salonlariRowDeleted As sinav_salonlariRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addsinav_salonlariRow(ByVal row As sinav_salonlariRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addsinav_salonlariRow(ByVal salon_id As String, ByVal salon_adi As String, ByVal bina_adi As String, ByVal kat As String, ByVal kapasite As Integer, ByVal blok_adeti As Integer, ByVal oturma As Integer, ByVal ogretmen_masasi As String, ByVal blok_1 As Integer, ByVal blok_2 As Integer, ByVal blok_3 As Integer, ByVal blok_4 As Integer, ByVal blok_5 As Integer, ByVal blok_6 As Integer, ByVal blok_7 As Integer, ByVal blok_8 As Integer, ByVal blok_9 As Integer, ByVal blok_10 As Integer, ByVal bb_1 As Integer, ByVal bb_2 As Integer, ByVal bb_3 As Integer, ByVal bb_4 As Integer, ByVal bb_5 As Integer, ByVal bb_6 As Integer, ByVal bb_7 As Integer, ByVal bb_8 As Integer, ByVal bb_9 As Integer, ByVal bb_10 As Integer, ByVal bs_1 As Integer, ByVal bs_2 As Integer, ByVal bs_3 As Integer, ByVal bs_4 As Integer, ByVal bs_5 As Integer, ByVal bs_6 As Integer, ByVal bs_7 As Integer, ByVal bs_8 As Integer, ByVal bs_9 As Integer, ByVal bs_10 As Integer, ByVal en_buyuk_blok As Integer) As sinav_salonlariRow
            Dim rowsinav_salonlariRow As sinav_salonlariRow = CType(Me.NewRow,sinav_salonlariRow)
            Dim columnValuesArray() As Object = New Object() {salon_id, salon_adi, bina_adi, kat, kapasite, blok_adeti, oturma, ogretmen_masasi, blok_1, blok_2, blok_3, blok_4, blok_5, blok_6, blok_7, blok_8, blok_9, blok_10, bb_1, bb_2, bb_3, bb_4, bb_5, bb_6, bb_7, bb_8, bb_9, bb_10, bs_1, bs_2, bs_3, bs_4, bs_5, bs_6, bs_7, bs_8, bs_9, bs_10, en_buyuk_blok}
            rowsinav_salonlariRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsinav_salonlariRow)
            Return rowsinav_salonlariRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sinav_salonlariDataTable = CType(MyBase.Clone,sinav_salonlariDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sinav_salonlariDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsalon_id = MyBase.Columns("salon_id")
            Me.columnsalon_adi = MyBase.Columns("salon_adi")
            Me.columnbina_adi = MyBase.Columns("bina_adi")
            Me.columnkat = MyBase.Columns("kat")
            Me.columnkapasite = MyBase.Columns("kapasite")
            Me.columnblok_adeti = MyBase.Columns("blok_adeti")
            Me.columnoturma = MyBase.Columns("oturma")
            Me.columnogretmen_masasi = MyBase.Columns("ogretmen_masasi")
            Me.columnblok_1 = MyBase.Columns("blok_1")
            Me.columnblok_2 = MyBase.Columns("blok_2")
            Me.columnblok_3 = MyBase.Columns("blok_3")
            Me.columnblok_4 = MyBase.Columns("blok_4")
            Me.columnblok_5 = MyBase.Columns("blok_5")
            Me.columnblok_6 = MyBase.Columns("blok_6")
            Me.columnblok_7 = MyBase.Columns("blok_7")
            Me.columnblok_8 = MyBase.Columns("blok_8")
            Me.columnblok_9 = MyBase.Columns("blok_9")
            Me.columnblok_10 = MyBase.Columns("blok_10")
            Me.columnbb_1 = MyBase.Columns("bb_1")
            Me.columnbb_2 = MyBase.Columns("bb_2")
            Me.columnbb_3 = MyBase.Columns("bb_3")
            Me.columnbb_4 = MyBase.Columns("bb_4")
            Me.columnbb_5 = MyBase.Columns("bb_5")
            Me.columnbb_6 = MyBase.Columns("bb_6")
            Me.columnbb_7 = MyBase.Columns("bb_7")
            Me.columnbb_8 = MyBase.Columns("bb_8")
            Me.columnbb_9 = MyBase.Columns("bb_9")
            Me.columnbb_10 = MyBase.Columns("bb_10")
            Me.columnbs_1 = MyBase.Columns("bs_1")
            Me.columnbs_2 = MyBase.Columns("bs_2")
            Me.columnbs_3 = MyBase.Columns("bs_3")
            Me.columnbs_4 = MyBase.Columns("bs_4")
            Me.columnbs_5 = MyBase.Columns("bs_5")
            Me.columnbs_6 = MyBase.Columns("bs_6")
            Me.columnbs_7 = MyBase.Columns("bs_7")
            Me.columnbs_8 = MyBase.Columns("bs_8")
            Me.columnbs_9 = MyBase.Columns("bs_9")
            Me.columnbs_10 = MyBase.Columns("bs_10")
            Me.columnen_buyuk_blok = MyBase.Columns("en_buyuk_blok")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsalon_id = New Global.System.Data.DataColumn("salon_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalon_id)
            Me.columnsalon_adi = New Global.System.Data.DataColumn("salon_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalon_adi)
            Me.columnbina_adi = New Global.System.Data.DataColumn("bina_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbina_adi)
            Me.columnkat = New Global.System.Data.DataColumn("kat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkat)
            Me.columnkapasite = New Global.System.Data.DataColumn("kapasite", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkapasite)
            Me.columnblok_adeti = New Global.System.Data.DataColumn("blok_adeti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_adeti)
            Me.columnoturma = New Global.System.Data.DataColumn("oturma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoturma)
            Me.columnogretmen_masasi = New Global.System.Data.DataColumn("ogretmen_masasi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_masasi)
            Me.columnblok_1 = New Global.System.Data.DataColumn("blok_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_1)
            Me.columnblok_2 = New Global.System.Data.DataColumn("blok_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_2)
            Me.columnblok_3 = New Global.System.Data.DataColumn("blok_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_3)
            Me.columnblok_4 = New Global.System.Data.DataColumn("blok_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_4)
            Me.columnblok_5 = New Global.System.Data.DataColumn("blok_5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_5)
            Me.columnblok_6 = New Global.System.Data.DataColumn("blok_6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_6)
            Me.columnblok_7 = New Global.System.Data.DataColumn("blok_7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_7)
            Me.columnblok_8 = New Global.System.Data.DataColumn("blok_8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_8)
            Me.columnblok_9 = New Global.System.Data.DataColumn("blok_9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_9)
            Me.columnblok_10 = New Global.System.Data.DataColumn("blok_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_10)
            Me.columnbb_1 = New Global.System.Data.DataColumn("bb_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_1)
            Me.columnbb_2 = New Global.System.Data.DataColumn("bb_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_2)
            Me.columnbb_3 = New Global.System.Data.DataColumn("bb_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_3)
            Me.columnbb_4 = New Global.System.Data.DataColumn("bb_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_4)
            Me.columnbb_5 = New Global.System.Data.DataColumn("bb_5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_5)
            Me.columnbb_6 = New Global.System.Data.DataColumn("bb_6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_6)
            Me.columnbb_7 = New Global.System.Data.DataColumn("bb_7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_7)
            Me.columnbb_8 = New Global.System.Data.DataColumn("bb_8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_8)
            Me.columnbb_9 = New Global.System.Data.DataColumn("bb_9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_9)
            Me.columnbb_10 = New Global.System.Data.DataColumn("bb_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbb_10)
            Me.columnbs_1 = New Global.System.Data.DataColumn("bs_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_1)
            Me.columnbs_2 = New Global.System.Data.DataColumn("bs_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_2)
            Me.columnbs_3 = New Global.System.Data.DataColumn("bs_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_3)
            Me.columnbs_4 = New Global.System.Data.DataColumn("bs_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_4)
            Me.columnbs_5 = New Global.System.Data.DataColumn("bs_5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_5)
            Me.columnbs_6 = New Global.System.Data.DataColumn("bs_6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_6)
            Me.columnbs_7 = New Global.System.Data.DataColumn("bs_7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_7)
            Me.columnbs_8 = New Global.System.Data.DataColumn("bs_8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_8)
            Me.columnbs_9 = New Global.System.Data.DataColumn("bs_9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_9)
            Me.columnbs_10 = New Global.System.Data.DataColumn("bs_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_10)
            Me.columnen_buyuk_blok = New Global.System.Data.DataColumn("en_buyuk_blok", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnen_buyuk_blok)
            Me.columnsalon_id.MaxLength = 50
            Me.columnsalon_adi.MaxLength = 40
            Me.columnbina_adi.MaxLength = 40
            Me.columnkat.MaxLength = 10
            Me.columnogretmen_masasi.MaxLength = 5
        End Sub
        
    End Class
    
End Class
