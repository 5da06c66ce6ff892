' A stand-in for WMI (Windows Management Instrumentation), which Linux lacks: the few types of the
' framework's System.Management that SysInformation calls, with the same shapes. A query
' "SELECT ... FROM class" is answered with this machine's instances for Win32_Processor (from
' /proc/cpuinfo) and Win32_ComputerSystem (from /sys/class/dmi/id); any other class has none.
' A field or file that is absent gives Nothing for its property.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class ManagementObjectSearcher
    Private ReadOnly query As String

    Public Sub New(ByVal queryString As String)
        query = queryString
    End Sub

    Public Function [Get]() As ManagementObjectCollection
        ' Everything after the last " FROM " is taken as the class name, so a WHERE clause makes
        ' the query match nothing here, whereas WMI would filter the class's instances by it.
        Dim wmiClass As String = query.Substring(query.ToUpperInvariant().LastIndexOf(" FROM ") + 6).Trim()
        Dim instances As New List(Of ManagementBaseObject)
        Select Case wmiClass.ToLowerInvariant()
            Case "win32_processor"
                Dim cpu As Dictionary(Of String, String) = FirstProcessor()
                instances.Add(New ManagementObject(New Dictionary(Of String, Object) From {
                    {"Name", Field(cpu, "model name")}, {"Manufacturer", Field(cpu, "vendor_id")}}))
            Case "win32_computersystem"
                instances.Add(New ManagementObject(New Dictionary(Of String, Object) From {
                    {"Manufacturer", FileText("/sys/class/dmi/id/sys_vendor")},
                    {"Model", FileText("/sys/class/dmi/id/product_name")},
                    {"SystemType", RuntimeInformation.OSArchitecture.ToString().ToLowerInvariant() & "-based PC"}}))
        End Select
        Return New ManagementObjectCollection(instances)
    End Function

    'The "key : value" fields of the first processor that /proc/cpuinfo lists, up to its first blank line.
    Private Shared Function FirstProcessor() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        If Not File.Exists("/proc/cpuinfo") Then Return fields
        For Each line As String In File.ReadLines("/proc/cpuinfo")
            If line.Trim() = "" Then Exit For
            Dim colon As Integer = line.IndexOf(":"c)
            If colon > 0 Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
        Next
        Return fields
    End Function

    Private Shared Function Field(ByVal fields As Dictionary(Of String, String), ByVal name As String) As String
        Dim value As String = Nothing
        fields.TryGetValue(name, value)
        Return value
    End Function

    Private Shared Function FileText(ByVal path As String) As String
        If Not File.Exists(path) Then Return Nothing
        Return File.ReadAllText(path).Trim()
    End Function
End Class

Public Class ManagementObjectCollection
    Private ReadOnly instances As List(Of ManagementBaseObject)

    Friend Sub New(ByVal instances As List(Of ManagementBaseObject))
        Me.instances = instances
    End Sub

    Public Function GetEnumerator() As ManagementObjectEnumerator
        Return New ManagementObjectEnumerator(instances)
    End Function

    Public Class ManagementObjectEnumerator
        Implements IDisposable
        Private ReadOnly instances As List(Of ManagementBaseObject)
        Private position As Integer = -1

        Friend Sub New(ByVal instances As List(Of ManagementBaseObject))
            Me.instances = instances
        End Sub

        Public Function MoveNext() As Boolean
            position += 1
            Return position < instances.Count
        End Function

        Public ReadOnly Property Current() As ManagementBaseObject
            Get
                Return instances(position)
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Class

Public Class ManagementBaseObject
    Private ReadOnly properties As Dictionary(Of String, Object)

    Friend Sub New(ByVal properties As Dictionary(Of String, Object))
        Me.properties = properties
    End Sub

    Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
        Get
            ' An unknown property name throws KeyNotFoundException from the dictionary, whereas
            ' System.Management throws ManagementException.
            Return properties(propertyName)
        End Get
    End Property
End Class

Public Class ManagementObject
    Inherits ManagementBaseObject

    Friend Sub New(ByVal properties As Dictionary(Of String, Object))
        MyBase.New(properties)
    End Sub
End Class
