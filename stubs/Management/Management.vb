' Stands in for WMI's System.Management: only what P.Get_ID (Mod_u.vb) calls. The query
' "Win32_processor" answers one ManagementObject whose "processorId" is derived from this
' machine's id (/etc/machine-id), so each machine gets its own stable id.
Imports System.IO

Namespace System.Management

    Public Class SelectQuery
        Public Sub New(className As String)
            Me.ClassName = className
        End Sub

        Public Property ClassName As String
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly _query As SelectQuery

        Public Sub New(query As SelectQuery)
            _query = query
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim found As New List(Of ManagementObject)
            If String.Equals(_query.ClassName, "Win32_Processor", StringComparison.OrdinalIgnoreCase) Then
                Dim obj As New ManagementObject
                obj.Properties("ProcessorId") = ProcessorId()
                found.Add(obj)
            End If
            Return New ManagementObjectCollection(found)
        End Function

        ' 16 upper-case hex digits, the shape of a real ProcessorId, taken from the machine id.
        Private Shared Function ProcessorId() As String
            For Each idFile In {"/etc/machine-id", "/var/lib/dbus/machine-id"}
                If File.Exists(idFile) Then
                    Dim id As String = File.ReadAllText(idFile).Trim()
                    If id.Length >= 16 Then Return id.Substring(0, 16).ToUpperInvariant()
                End If
            Next
            Return Nothing
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly _items As List(Of ManagementObject)

        Friend Sub New(items As List(Of ManagementObject))
            _items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ' WMI property names ignore case: the program asks for "processorId".
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return Properties(propertyName)
            End Get
        End Property
    End Class

End Namespace
