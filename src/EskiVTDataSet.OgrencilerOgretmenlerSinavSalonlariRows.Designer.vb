Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ogrencilerRow
        Inherits Global.System.Data.DataRow
        
        Private tableogrenciler As ogrencilerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setadi_soyadiNull()
            Me(Me.tableogrenciler.adi_soyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issinif_koduNull() As Boolean
            Return Me.IsNull(Me.tableogrenciler.sinif_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsinif_koduNull()
            Me(Me.tableogrenciler.sinif_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issinif_adiNull() As Boolean
            Return Me.IsNull(Me.tableogrenciler.sinif_adiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsinif_adiNull()
            Me(Me.tableogrenciler.sinif_adiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issube_adiNull() As Boolean
            Return Me.IsNull(Me.tableogrenciler.sube_adiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsube_adiNull()
            Me(Me.tableogrenciler.sube_adiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istum_adiNull() As Boolean
            Return Me.IsNull(Me.tableogrenciler.tum_adiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settum_adiNull()
            Me(Me.tableogrenciler.tum_adiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscinsiyetiNull() As Boolean
            Return Me.IsNull(Me.tableogrenciler.cinsiyetiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcinsiyetiNull()
            Me(Me.tableogrenciler.cinsiyetiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ogretmenlerRow
        Inherits Global.System.Data.DataRow
        
        Private tableogretmenler As ogretmenlerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableogretmenler = CType(Me.Table,ogretmenlerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ogretmen_kodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.ogretmen_koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ogretmen_kodu' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.ogretmen_koduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adi_soyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.adi_soyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adi_soyadi' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.adi_soyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bransi() As String
            Get
                Try 
                    Return CType(Me(Me.tableogretmenler.bransiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bransi' in table 'ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableogretmenler.bransiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isogretmen_koduNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.ogretmen_koduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setogretmen_koduNull()
            Me(Me.tableogretmenler.ogretmen_koduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isadi_soyadiNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.adi_soyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setadi_soyadiNull()
            Me(Me.tableogretmenler.adi_soyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbransiNull() As Boolean
            Return Me.IsNull(Me.tableogretmenler.bransiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbransiNull()
            Me(Me.tableogretmenler.bransiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sinav_salonlariRow
        Inherits Global.System.Data.DataRow
        
        Private tablesinav_salonlari As sinav_salonlariDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesinav_salonlari = CType(Me.Table,sinav_salonlariDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property salon_id() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.salon_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salon_id' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.salon_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property salon_adi() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.salon_adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salon_adi' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.salon_adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bina_adi() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bina_adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bina_adi' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bina_adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kat() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.katColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kat' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.katColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kapasite() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.kapasiteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kapasite' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.kapasiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_adeti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_adetiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_adeti' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_adetiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oturma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.oturmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oturma' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.oturmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ogretmen_masasi() As String
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.ogretmen_masasiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ogretmen_masasi' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.ogretmen_masasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_1' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_2' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_3' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_4' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_5' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_6' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_7' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_8' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_9' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blok_10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.blok_10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blok_10' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.blok_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_1' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_2' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_3' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_4' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_5' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_6' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_7' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_8' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bb_9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesinav_salonlari.bb_9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bb_9' in table 'sinav_salonlari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesinav_salonlari.bb_9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
