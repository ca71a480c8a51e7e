' Stands in for Microsoft's ReportViewer WinForms control: its ReportDataSource,
' ReportDataSourceCollection, ReportParameter and SubreportProcessingEventArgs types.
Imports System.Collections.ObjectModel

Public Class ReportDataSource
    Public Property Name As String
    ' A DataTable, a BindingSource or any list of rows.
    Public Property Value As Object

    Public Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal value As Object)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class ReportDataSourceCollection
    Inherits Collection(Of ReportDataSource)

    Friend Function Find(ByVal name As String) As ReportDataSource
        Return Me.FirstOrDefault(Function(s) s.Name = name)
    End Function
End Class

Public Class ReportParameter
    Friend ReadOnly Name As String
    Friend ReadOnly Value As String

    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class SubreportProcessingEventArgs
    Inherits EventArgs

    Public ReadOnly Property DataSources As New ReportDataSourceCollection

    Friend Sub New()
    End Sub
End Class
