' Stand-in for WMI's System.Management, which Mono does not implement: only the members AbLL32 calls.
' A query on Win32_PhysicalMedia answers this machine's disks' serial numbers where Linux shows
' them, else this machine's own id (/etc/machine-id), as the one SerialNumber.
Imports System.Collections.Generic
Imports System.IO

Public Class SelectQuery
    Public ReadOnly ClassName As String

    Public Sub New(ByVal className As String)
        Me.ClassName = className
    End Sub
End Class

Public Class ManagementObject
    Private ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' A name the object lacks gives Nothing in this stub, unlike System.Management, which throws a
    ''' ManagementException.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
        Get
            Dim Value As Object = Nothing
            Properties.TryGetValue(propertyName, Value)
            Return Value
        End Get
    End Property

    Friend Sub New(ByVal propertyName As String, ByVal value As Object)
        Properties(propertyName) = value
    End Sub
End Class

Public Class ManagementObjectSearcher
    Private ReadOnly Query As SelectQuery

    Public Sub New(ByVal query As SelectQuery)
        Me.Query = query
    End Sub

    Public Function [Get]() As List(Of ManagementObject)
        Dim Found As New List(Of ManagementObject)
        ' Any class but Win32_PhysicalMedia throws here, while the real searcher queries the named
        ' class.
        If Not String.Equals(Query.ClassName, "Win32_PhysicalMedia", StringComparison.OrdinalIgnoreCase) Then
            Throw New NotSupportedException(Query.ClassName)
        End If
        For Each Serial As String In DiskSerials()
            Found.Add(New ManagementObject("SerialNumber", Serial))
        Next
        If Found.Count = 0 AndAlso File.Exists("/etc/machine-id") Then
            Found.Add(New ManagementObject("SerialNumber", File.ReadAllText("/etc/machine-id").Trim()))
        End If
        Return Found
    End Function

    Private Shared Function DiskSerials() As List(Of String)
        Dim Serials As New List(Of String)
        If Not Directory.Exists("/sys/block") Then Return Serials
        For Each Disk As String In Directory.GetDirectories("/sys/block")
            Dim Path As String = System.IO.Path.Combine(Disk, "device/serial")
            If File.Exists(Path) Then
                Dim Serial As String = File.ReadAllText(Path).Trim()
                If Serial <> "" Then Serials.Add(Serial)
            End If
        Next
        Return Serials
    End Function
End Class
