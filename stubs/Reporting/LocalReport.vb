' Stands in for Microsoft's ReportViewer WinForms control (Microsoft.Reporting.WinForms.LocalReport).
' It reads the .rdlc (RDL XML) named by ReportEmbeddedResource from the embedded resources of the
' loaded assemblies and lists, as text, the report's title (the textbox named "Title"), its declared
' parameters with their values and the rows of its data sets under the .rdlc's field names.
' Subreports are read from the same resource namespace, after SubreportProcessing has run.
' No expression is evaluated and no layout is drawn.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Text
Imports System.Xml.Linq

Public Class LocalReport

    Private resourceName As String
    Private ReadOnly values As New Dictionary(Of String, String)

    Public ReadOnly Property DataSources As New ReportDataSourceCollection
    Public Event SubreportProcessing(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)

    ' A new report definition forgets the parameter values set for the previous one.
    Public Property ReportEmbeddedResource As String
        Get
            Return resourceName
        End Get
        Set(ByVal value As String)
            resourceName = value
            values.Clear()
        End Set
    End Property

    ' Like the real control, a parameter the .rdlc does not declare is refused.
    Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
        Dim declared = Declared_Parameters(Load_Definition(resourceName))
        For Each p In parameters
            If Not declared.ContainsKey(p.Name) Then
                Throw New ArgumentException("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report.")
            End If
            values(p.Name) = p.Value
        Next
    End Sub

    ' Returns the text the viewer shows; a processing error is shown instead of the rest, as the real
    ' viewer shows it in place of the report.
    Friend Function Render() As String
        Dim sb As New StringBuilder
        Try
            Write_Report(sb, Load_Definition(resourceName), resourceName, DataSources, values)
        Catch ex As Exception
            sb.AppendLine(ex.Message)
        End Try
        Return sb.ToString()
    End Function

    Private Sub Write_Report(ByVal sb As StringBuilder, ByVal rdl As XElement, ByVal name As String, _
                             ByVal sources As ReportDataSourceCollection, ByVal setValues As Dictionary(Of String, String))
        Dim ns = rdl.Name.Namespace
        Dim title = rdl.Descendants(ns + "Textbox").FirstOrDefault(Function(t) CStr(t.Attribute("Name")) = "Title")
        If title IsNot Nothing Then
            sb.AppendLine(String.Concat(title.Descendants(ns + "Value").Select(Function(v) v.Value)))
            sb.AppendLine()
        End If

        For Each subreport In rdl.Descendants(ns + "Subreport")
            Dim subName = Subreport_Resource(name, subreport.Element(ns + "ReportName").Value)
            Dim subRdl = Load_Definition(subName)
            Dim e As New SubreportProcessingEventArgs
            RaiseEvent SubreportProcessing(Me, e)
            Write_Report(sb, subRdl, subName, e.DataSources, New Dictionary(Of String, String))
        Next

        Dim declared = Declared_Parameters(rdl)
        If declared.Count > 0 Then
            sb.AppendLine("Parameters")
            For Each p In declared
                Dim value As String = Nothing
                If Not setValues.TryGetValue(p.Key, value) Then value = p.Value
                sb.AppendLine("  " & p.Key & ": " & value)
            Next
            sb.AppendLine()
        End If

        For Each ds In rdl.Descendants(ns + "DataSet")
            Dim dsName = CStr(ds.Attribute("Name"))
            Dim source = sources.Find(dsName)
            If source Is Nothing Then
                sb.AppendLine("A data source instance has not been supplied for the data source '" & dsName & "'.")
                sb.AppendLine()
                Continue For
            End If
            Dim fields = ds.Descendants(ns + "Field").Select(Function(f) New With { _
                .Name = CStr(f.Attribute("Name")), .DataField = CStr(f.Element(ns + "DataField"))}).ToList()
            Dim rows = Source_Rows(source.Value)
            sb.AppendLine(dsName & ": " & rows.Count & " row(s)")
            For Each row In rows
                Dim props = TypeDescriptor.GetProperties(row)
                For Each f In fields
                    Dim prop = If(f.DataField Is Nothing, Nothing, props.Find(f.DataField, True))
                    Dim value = If(prop Is Nothing, Nothing, prop.GetValue(row))
                    sb.AppendLine("  " & f.Name & ": " & If(TypeOf value Is DBNull, "", Convert.ToString(value)))
                Next
                sb.AppendLine()
            Next
        Next
    End Sub

    ' A DataTable gives its rows; a BindingSource or other list gives its items.
    Private Shared Function Source_Rows(ByVal value As Object) As List(Of Object)
        If TypeOf value Is DataTable Then value = DirectCast(value, DataTable).DefaultView
        If TypeOf value Is IListSource Then value = DirectCast(value, IListSource).GetList()
        If TypeOf value Is IEnumerable Then Return DirectCast(value, IEnumerable).Cast(Of Object)().ToList()
        Return New List(Of Object)
    End Function

    ' Name and default value (empty unless a plain literal) of each parameter the .rdlc declares.
    Private Shared Function Declared_Parameters(ByVal rdl As XElement) As Dictionary(Of String, String)
        Dim ns = rdl.Name.Namespace
        Dim result As New Dictionary(Of String, String)
        For Each p In rdl.Descendants(ns + "ReportParameter")
            Dim d = p.Element(ns + "DefaultValue")?.Descendants(ns + "Value").FirstOrDefault()?.Value
            result(CStr(p.Attribute("Name"))) = If(d Is Nothing OrElse d.StartsWith("="), "", d)
        Next
        Return result
    End Function

    ' A subreport of "Eye_Hospital.rpt_X.rdlc" named rpt_Header is "Eye_Hospital.rpt_Header.rdlc".
    Private Shared Function Subreport_Resource(ByVal parent As String, ByVal reportName As String) As String
        Dim withoutExtension = parent.Substring(0, parent.LastIndexOf("."c))
        Return withoutExtension.Substring(0, withoutExtension.LastIndexOf("."c) + 1) & reportName & ".rdlc"
    End Function

    ' The program's own assembly holds the .rdlc files; when it is run from a test runner it is not
    ' the entry assembly, so every loaded assembly is searched.
    Private Shared Function Load_Definition(ByVal name As String) As XElement
        If Not String.IsNullOrEmpty(name) Then
            Dim assemblies = New Assembly() {Assembly.GetEntryAssembly()}.Concat(AppDomain.CurrentDomain.GetAssemblies())
            For Each asm In assemblies
                If asm Is Nothing OrElse asm.IsDynamic Then Continue For
                If asm.GetManifestResourceNames().Contains(name) Then
                    Using stream = asm.GetManifestResourceStream(name)
                        Return XElement.Load(stream)
                    End Using
                End If
            Next
        End If
        Throw New InvalidOperationException("The report definition for report '" & name & "' has not been specified.")
    End Function
End Class
