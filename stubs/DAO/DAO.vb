' Stand-in for DAO, the Access database engine's COM library, which Mono cannot load.
' Only the members the forms call: DBEngine.OpenDatabase, Database.OpenRecordset and Close,
' Recordset.Fields(name) (also rs!name), AddNew and Update, Field.Value. AddNew and Update add
' one row to the table of the database file, an SQLite file reached through the ODBC driver
' SQLite3, the same driver the TableAdapters use.
Imports System.Collections.Generic
Imports System.Data.Odbc

Public Class DBEngine
    ''' <summary>Opens the database file at the path. Backslashes become slashes, as the native
    ''' driver sees the path without Mono's IOMAP.</summary>
    Public Function OpenDatabase(ByVal path As String) As Database
        Return New Database(path.Replace("\", "/"))
    End Function
End Class

Public Class Database
    Private ReadOnly baglanti As OdbcConnection

    Friend Sub New(ByVal path As String)
        baglanti = New OdbcConnection("Driver=SQLite3;Database=" & path)
        baglanti.Open()
    End Sub

    ''' <summary>The table's recordset, its fields taken from the table's columns.</summary>
    Public Function OpenRecordset(ByVal table As String) As Recordset
        Return New Recordset(baglanti, table)
    End Function

    Public Sub Close()
        baglanti.Close()
    End Sub
End Class

Public Class Recordset
    Private ReadOnly baglanti As OdbcConnection
    Private ReadOnly tablo As String
    Private ReadOnly alanlar As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly sira As New List(Of Field)

    Friend Sub New(ByVal baglanti As OdbcConnection, ByVal tablo As String)
        Me.baglanti = baglanti
        Me.tablo = tablo
        Using cmd As New OdbcCommand("SELECT * FROM [" & tablo & "] WHERE 0", baglanti)
            Using okuyucu As OdbcDataReader = cmd.ExecuteReader()
                For i As Integer = 0 To okuyucu.FieldCount - 1
                    Dim alan As New Field(okuyucu.GetName(i))
                    alanlar.Add(alan.Name, alan)
                    sira.Add(alan)
                Next
            End Using
        End Using
    End Sub

    ''' <summary>The field of that name: rs.Fields("ad") and rs!ad. Assigning to rs!ad sets the
    ''' field's value.</summary>
    Default Public Property Fields(ByVal name As String) As Object
        Get
            Return alanlar(name)
        End Get
        Set(ByVal value As Object)
            alanlar(name).Value = value
        End Set
    End Property

    ''' <summary>Starts a new row: every field is empty until it is set.</summary>
    Public Sub AddNew()
        For Each alan As Field In sira
            alan.Temizle()
        Next
    End Sub

    ''' <summary>Adds the new row with the fields set since AddNew.</summary>
    Public Sub Update(Optional ByVal updateType As Integer = 1)
        Dim adlar As New List(Of String)
        Using cmd As New OdbcCommand("", baglanti)
            For Each alan As Field In sira
                If alan.Atandi Then
                    adlar.Add("[" & alan.Name & "]")
                    cmd.Parameters.AddWithValue("?", If(alan.Value Is Nothing, CObj(DBNull.Value), alan.Value))
                End If
            Next
            cmd.CommandText = "INSERT INTO [" & tablo & "] (" & String.Join(", ", adlar) & ") VALUES (" & String.Join(", ", adlar.ConvertAll(Function(a) "?")) & ")"
            cmd.ExecuteNonQuery()
        End Using
        AddNew()
    End Sub
End Class

Public Class Field
    Private _value As Object
    Friend Atandi As Boolean

    Friend Sub New(ByVal name As String)
        Me.Name = name
    End Sub

    Public ReadOnly Property Name As String

    Public Property Value As Object
        Get
            Return _value
        End Get
        Set(ByVal value As Object)
            _value = value
            Atandi = True
        End Set
    End Property

    Friend Sub Temizle()
        _value = Nothing
        Atandi = False
    End Sub
End Class
