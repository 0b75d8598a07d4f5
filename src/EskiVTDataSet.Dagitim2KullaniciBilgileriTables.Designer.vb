Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dagitim_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of dagitim_2Row)
        
        Private columnsalon_id As Global.System.Data.DataColumn
        
        Private columnsalon_adi As Global.System.Data.DataColumn
        
        Private columnblok_adeti As Global.System.Data.DataColumn
        
        Private columnoturma As Global.System.Data.DataColumn
        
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
        
        Private columnsira_no As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddagitim_2Row(ByVal row As dagitim_2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddagitim_2Row( _
                    ByVal salon_id As String,  _
                    ByVal salon_adi As String,  _
                    ByVal blok_adeti As Integer,  _
                    ByVal oturma As Integer,  _
                    ByVal blok_1 As Integer,  _
                    ByVal blok_2 As Integer,  _
                    ByVal blok_3 As Integer,  _
                    ByVal blok_4 As Integer,  _
                    ByVal blok_5 As Integer,  _
                    ByVal blok_6 As Integer,  _
                    ByVal blok_7 As Integer,  _
                    ByVal blok_8 As Integer,  _
                    ByVal blok_9 As Integer,  _
                    ByVal blok_10 As Integer,  _
                    ByVal sira_no As Integer,  _
                    ByVal bb_1 As Integer,  _
                    ByVal bb_2 As Integer,  _
                    ByVal bb_3 As Integer,  _
                    ByVal bb_4 As Integer,  _
                    ByVal bb_5 As Integer,  _
                    ByVal bb_6 As Integer,  _
                    ByVal bb_7 As Integer,  _
                    ByVal bb_8 As Integer,  _
                    ByVal bb_9 As Integer,  _
                    ByVal bb_10 As Integer,  _
                    ByVal bs_1 As Integer,  _
                    ByVal bs_2 As Integer,  _
                    ByVal bs_3 As Integer,  _
                    ByVal bs_4 As Integer,  _
                    ByVal bs_5 As Integer,  _
                    ByVal bs_6 As Integer,  _
                    ByVal bs_7 As Integer,  _
                    ByVal bs_8 As Integer,  _
                    ByVal bs_9 As Integer,  _
                    ByVal bs_10 As Integer) As dagitim_2Row
            Dim rowdagitim_2Row As dagitim_2Row = CType(Me.NewRow,dagitim_2Row)
            Dim columnValuesArray() As Object = New Object() {salon_id, salon_adi, blok_adeti, oturma, blok_1, blok_2, blok_3, blok_4, blok_5, blok_6, blok_7, blok_8, blok_9, blok_10, sira_no, bb_1, bb_2, bb_3, bb_4, bb_5, bb_6, bb_7, bb_8, bb_9, bb_10, bs_1, bs_2, bs_3, bs_4, bs_5, bs_6, bs_7, bs_8, bs_9, bs_10}
            rowdagitim_2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdagitim_2Row)
            Return rowdagitim_2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dagitim_2DataTable = CType(MyBase.Clone,dagitim_2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dagitim_2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsalon_id = MyBase.Columns("salon_id")
            Me.columnsalon_adi = MyBase.Columns("salon_adi")
            Me.columnblok_adeti = MyBase.Columns("blok_adeti")
            Me.columnoturma = MyBase.Columns("oturma")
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
            Me.columnsira_no = MyBase.Columns("sira_no")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsalon_id = New Global.System.Data.DataColumn("salon_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalon_id)
            Me.columnsalon_adi = New Global.System.Data.DataColumn("salon_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalon_adi)
            Me.columnblok_adeti = New Global.System.Data.DataColumn("blok_adeti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblok_adeti)
            Me.columnoturma = New Global.System.Data.DataColumn("oturma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoturma)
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
            Me.columnsira_no = New Global.System.Data.DataColumn("sira_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsira_no)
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
            Me.columnsalon_id.MaxLength = 50
            Me.columnsalon_adi.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdagitim_2Row() As dagitim_2Row
            Return CType(Me.NewRow,dagitim_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dagitim_2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dagitim_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dagitim_2RowChangedEvent) Is Nothing) Then
                RaiseEvent dagitim_2RowChanged(Me, New dagitim_2RowChangeEvent(CType(e.Row,dagitim_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dagitim_2RowChangingEvent) Is Nothing) Then
                RaiseEvent dagitim_2RowChanging(Me, New dagitim_2RowChangeEvent(CType(e.Row,dagitim_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dagitim_2RowDeletedEvent) Is Nothing) Then
                RaiseEvent dagitim_2RowDeleted(Me, New dagitim_2RowChangeEvent(CType(e.Row,dagitim_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dagitim_2RowDeletingEvent) Is Nothing) Then
                RaiseEvent dagitim_2RowDeleting(Me, New dagitim_2RowChangeEvent(CType(e.Row,dagitim_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedagitim_2Row(ByVal row As dagitim_2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EskiVTDataSet = New EskiVTDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dagitim_2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class kullanici_bilgileriDataTable
        Inherits Global.System.Data.TypedTableBase(Of kullanici_bilgileriRow)
        
        Private columnokul_adi As Global.System.Data.DataColumn
        
        Private columnmudur As Global.System.Data.DataColumn
        
        Private columne_okul_kullanici As Global.System.Data.DataColumn
        
        Private columne_okul_sifre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kullanici_bilgileri"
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
        Public ReadOnly Property okul_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnokul_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mudurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmudur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_okul_kullaniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_okul_kullanici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_okul_sifreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_okul_sifre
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As kullanici_bilgileriRow
            Get
                Return CType(Me.Rows(index),kullanici_bilgileriRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kullanici_bilgileriRowChanging As kullanici_bilgileriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kullanici_bilgileriRowChanged As kullanici_bilgileriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kullanici_bilgileriRowDeleting As kullanici_bilgileriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kullanici_bilgileriRowDeleted As kullanici_bilgileriRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addkullanici_bilgileriRow(ByVal row As kullanici_bilgileriRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addkullanici_bilgileriRow(ByVal okul_adi As String, ByVal mudur As String, ByVal e_okul_kullanici As String, ByVal e_okul_sifre As String) As kullanici_bilgileriRow
            Dim rowkullanici_bilgileriRow As kullanici_bilgileriRow = CType(Me.NewRow,kullanici_bilgileriRow)
            Dim columnValuesArray() As Object = New Object() {okul_adi, mudur, e_okul_kullanici, e_okul_sifre}
            rowkullanici_bilgileriRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowkullanici_bilgileriRow)
            Return rowkullanici_bilgileriRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kullanici_bilgileriDataTable = CType(MyBase.Clone,kullanici_bilgileriDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kullanici_bilgileriDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnokul_adi = MyBase.Columns("okul_adi")
            Me.columnmudur = MyBase.Columns("mudur")
            Me.columne_okul_kullanici = MyBase.Columns("e_okul_kullanici")
            Me.columne_okul_sifre = MyBase.Columns("e_okul_sifre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnokul_adi = New Global.System.Data.DataColumn("okul_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnokul_adi)
            Me.columnmudur = New Global.System.Data.DataColumn("mudur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmudur)
            Me.columne_okul_kullanici = New Global.System.Data.DataColumn("e_okul_kullanici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_okul_kullanici)
            Me.columne_okul_sifre = New Global.System.Data.DataColumn("e_okul_sifre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_okul_sifre)
            Me.columnokul_adi.MaxLength = 100
            Me.columnmudur.MaxLength = 50
            Me.columne_okul_kullanici.MaxLength = 50
            Me.columne_okul_sifre.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newkullanici_bilgileriRow() As kullanici_bilgileriRow
            Return CType(Me.NewRow,kullanici_bilgileriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kullanici_bilgileriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kullanici_bilgileriRow)
        End Function
        
    End Class
    
End Class
