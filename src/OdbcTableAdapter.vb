''' <summary>
''' The part every TableAdapter of veritabaniDataSet and EskiVTDataSet shares: one ODBC
''' connection from a connection string of My.Settings, and the fill, execute and count calls
''' their queries run through. Values always go in as ? parameters.
''' </summary>
Public MustInherit Class OdbcTableAdapter
    Inherits Global.System.ComponentModel.Component

    Private _clearBeforeFill As Boolean = True

    Public Property ClearBeforeFill() As Boolean
        Get
            Return _clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            _clearBeforeFill = value
        End Set
    End Property

    ''' <summary>The connection string this adapter works on.</summary>
    Protected Overridable ReadOnly Property ConnectionString() As String
        Get
            Return My.Settings.veritabaniConnectionString
        End Get
    End Property

    Private Function Komut(ByVal baglanti As Global.System.Data.Odbc.OdbcConnection, ByVal sql As String, ByVal degerler() As Object) As Global.System.Data.Odbc.OdbcCommand
        Dim cmd As New Global.System.Data.Odbc.OdbcCommand(sql, baglanti)
        For Each deger As Object In degerler
            cmd.Parameters.AddWithValue("?", If(deger Is Nothing, CObj(Global.System.DBNull.Value), deger))
        Next
        Return cmd
    End Function

    ''' <summary>Fills the table with the rows of the query, clearing it first when ClearBeforeFill is set.</summary>
    Protected Function Doldur(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
        Using baglanti As New Global.System.Data.Odbc.OdbcConnection(ConnectionString)
            Using adapter As New Global.System.Data.Odbc.OdbcDataAdapter(Komut(baglanti, sql, degerler))
                If _clearBeforeFill Then dataTable.Clear()
                Return adapter.Fill(dataTable)
            End Using
        End Using
    End Function

    ''' <summary>Runs an insert, update or delete and returns the number of rows it touched.</summary>
    Protected Function Calistir(ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
        Using baglanti As New Global.System.Data.Odbc.OdbcConnection(ConnectionString)
            baglanti.Open()
            Return Komut(baglanti, sql, degerler).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>Runs a query that answers one value, such as a count.</summary>
    Protected Function Deger(ByVal sql As String, ByVal ParamArray degerler() As Object) As Object
        Using baglanti As New Global.System.Data.Odbc.OdbcConnection(ConnectionString)
            baglanti.Open()
            Return Komut(baglanti, sql, degerler).ExecuteScalar()
        End Using
    End Function
End Class
