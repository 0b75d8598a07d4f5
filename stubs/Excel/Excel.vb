' Stand-in for Excel.Application, the spreadsheet program that Form25 drives late-bound through
' CreateObject. Only the members Form25 calls. It keeps the values given to the cells of its one
' sheet; the layout it is given (widths, merges, fonts, borders, alignment, page setup, page
' breaks) is taken and kept, but has no effect on the output. Visible = True writes the sheet as a
' CSV file in the current directory and prints the file's path.
Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

<ComVisible(True), ProgId("Excel.Application")>
Public Class Application
    Private ReadOnly sayfa As New Worksheet
    Private _visible As Boolean

    Public ReadOnly Property Workbooks As New Workbooks With {.Sayfa = sayfa}
    Public ReadOnly Property Selection As Range
        Get
            Return sayfa.Secili
        End Get
    End Property

    Public Function Cells(ByVal row As Integer, ByVal column As Integer) As Range
        Return sayfa.Cells(row, column)
    End Function

    ''' <summary>Range("A1:F1"), Range("A1") or Range(Cells(1, 1), Cells(1, 6)).</summary>
    Public Function Range(ByVal cell1 As Object, Optional ByVal cell2 As Object = Nothing) As Range
        Return sayfa.Range(cell1, cell2)
    End Function

    Public Function Columns(ByVal column As String) As Range
        Dim sutun As Integer = Range(column & "1").Column1
        Return New Range(sayfa, 1, sutun, Worksheet.SonSatir, sutun)
    End Function

    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(ByVal value As Boolean)
            _visible = value
            If value Then Console.WriteLine(sayfa.CsvYaz())
        End Set
    End Property
End Class

Public Class Workbooks
    Friend Sayfa As Worksheet

    Public Function Add() As Workbook
        Return New Workbook With {.Sayfa = Sayfa}
    End Function
End Class

Public Class Workbook
    Friend Sayfa As Worksheet

    Public Function Worksheets(ByVal index As Integer) As Worksheet
        Return Sayfa
    End Function
End Class

Public Class Worksheet
    Friend Const SonSatir As Integer = 1048576
    Friend ReadOnly Degerler As New Dictionary(Of String, Object)
    Friend Secili As Range

    Public ReadOnly Property PageSetup As New PageSetup

    Public Function Cells(ByVal row As Integer, ByVal column As Integer) As Range
        Return New Range(Me, row, column, row, column)
    End Function

    Public Function Rows(ByVal row As Integer) As Range
        Return New Range(Me, row, 1, row, 16384)
    End Function

    Public Function Range(ByVal cell1 As Object, Optional ByVal cell2 As Object = Nothing) As Range
        Dim ilk As Range = Adres(cell1)
        Dim son As Range = If(cell2 Is Nothing, ilk, Adres(cell2))
        Return New Range(Me, Math.Min(ilk.Row1, son.Row1), Math.Min(ilk.Column1, son.Column1),
                         Math.Max(ilk.Row2, son.Row2), Math.Max(ilk.Column2, son.Column2))
    End Function

    ''' <summary>A Range as it is, or an address such as "B7" or "A1:F1".</summary>
    Private Function Adres(ByVal cell As Object) As Range
        If TypeOf cell Is Range Then Return DirectCast(cell, Range)
        Dim parcalar() As String = CStr(cell).ToUpperInvariant().Split(":"c)
        Dim ilk As Range = Hucre(parcalar(0))
        Return Range(ilk, If(parcalar.Length > 1, Hucre(parcalar(1)), ilk))
    End Function

    Private Function Hucre(ByVal adres As String) As Range
        Dim sutun, i As Integer
        While i < adres.Length AndAlso Char.IsLetter(adres(i))
            sutun = sutun * 26 + AscW(adres(i)) - AscW("A"c) + 1
            i += 1
        End While
        Dim satir As Integer = Integer.Parse(adres.Substring(i))
        Return Cells(satir, sutun)
    End Function

    ''' <summary>Writes the cells that hold values as a CSV file in the current directory and
    ''' returns its path.</summary>
    Friend Function CsvYaz() As String
        Dim satirlar, sutunlar As Integer
        For Each anahtar As String In Degerler.Keys
            Dim rc() As String = anahtar.Split(","c)
            satirlar = Math.Max(satirlar, CInt(rc(0)))
            sutunlar = Math.Max(sutunlar, CInt(rc(1)))
        Next
        Dim metin As New StringBuilder
        For r As Integer = 1 To satirlar
            Dim satir As New List(Of String)
            For c As Integer = 1 To sutunlar
                Dim deger As Object = Nothing
                Degerler.TryGetValue(r & "," & c, deger)
                satir.Add("""" & Convert.ToString(deger).Replace("""", """""") & """")
            Next
            metin.AppendLine(String.Join(",", satir))
        Next
        Dim yol As String = Path.Combine(Directory.GetCurrentDirectory(), "Excel_" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".csv")
        File.WriteAllText(yol, metin.ToString(), New UTF8Encoding(True))
        Return yol
    End Function
End Class

Public Class Range
    Private ReadOnly sayfa As Worksheet
    Friend ReadOnly Row1, Column1, Row2, Column2 As Integer

    Friend Sub New(ByVal sayfa As Worksheet, ByVal row1 As Integer, ByVal column1 As Integer, ByVal row2 As Integer, ByVal column2 As Integer)
        Me.sayfa = sayfa
        Me.Row1 = row1
        Me.Column1 = column1
        Me.Row2 = row2
        Me.Column2 = column2
    End Sub

    ''' <summary>The value of the first cell; setting it sets every cell of the range.</summary>
    Public Property Value As Object
        Get
            Dim deger As Object = Nothing
            sayfa.Degerler.TryGetValue(Row1 & "," & Column1, deger)
            Return deger
        End Get
        Set(ByVal value As Object)
            For r As Integer = Row1 To Row2
                For c As Integer = Column1 To Column2
                    sayfa.Degerler(r & "," & c) = value
                Next
            Next
        End Set
    End Property

    Public Property ColumnWidth As Object
    Public Property HorizontalAlignment As Object
    Public Property PageBreak As Object
    Public ReadOnly Property Font As New Font
    Public ReadOnly Property Borders As New Borders

    Public Sub [Select]()
        sayfa.Secili = Me
    End Sub

    Public Sub Merge()
    End Sub
End Class

Public Class Font
    Public Property Bold As Object
End Class

Public Class Borders
    Public Property Color As Object
End Class

Public Class PageSetup
    Public Property TopMargin As Object
    Public Property BottomMargin As Object
    Public Property Zoom As Object
    Public Property FitToPagesWide As Object
    Public Property FitToPagesTall As Object
End Class
