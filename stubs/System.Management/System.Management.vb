' Stand-in for System.Management (WMI), which throws NotImplementedException everywhere in Mono.
' Only what the forms call: ManagementObjectSearcher(query), Get() and ManagementObject("name").
' The one query they make, SELECT * FROM Win32_PhysicalMedia, answers one object per disk of
' this machine from /sys/block (loop and RAM devices left out), with the serial number Linux
' shows for it, or Nothing.
Imports System.Collections.Generic
Imports System.IO

Public Class ManagementObjectSearcher
    Private ReadOnly sorgu As String

    Public Sub New(ByVal queryString As String)
        sorgu = queryString
    End Sub

    Public Function [Get]() As List(Of ManagementObject)
        If sorgu.IndexOf("Win32_PhysicalMedia", StringComparison.OrdinalIgnoreCase) < 0 Then
            Throw New NotSupportedException("Only Win32_PhysicalMedia is answered here: " & sorgu)
        End If
        Dim diskler As New List(Of ManagementObject)
        Dim adlar As New List(Of String)(Directory.GetDirectories("/sys/block"))
        adlar.Sort(StringComparer.Ordinal)
        For Each yol As String In adlar
            Dim ad As String = Path.GetFileName(yol)
            If ad.StartsWith("loop") OrElse ad.StartsWith("ram") OrElse ad.StartsWith("zram") Then Continue For
            Dim disk As New ManagementObject
            disk.Ozellikler("SerialNumber") = SeriNo(yol)
            diskler.Add(disk)
        Next
        Return diskler
    End Function

    ''' <summary>The first of the files Linux keeps a disk's serial number or world-wide id in.</summary>
    Private Shared Function SeriNo(ByVal yol As String) As String
        For Each dosya As String In {"device/serial", "serial", "device/wwid", "wwid"}
            Dim tam As String = Path.Combine(yol, dosya)
            If File.Exists(tam) Then
                Dim deger As String = File.ReadAllText(tam).Trim()
                If deger.Length > 0 Then Return deger
            End If
        Next
        Return Nothing
    End Function
End Class

Public Class ManagementObject
    Friend ReadOnly Ozellikler As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
        Get
            Return Ozellikler(propertyName)
        End Get
    End Property
End Class
