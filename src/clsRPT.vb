Imports Microsoft.Reporting.WinForms
Imports Eye_Hospital.MCP_CE

Public Class clsRPT
    ''' <summary>
    ''' Points the viewer's local report at the embedded resource "Eye_Hospital." plus
    ''' Report_Page_Name; for example, "Bill.rdlc" becomes "Eye_Hospital.Bill.rdlc". It then
    ''' registers every table of ds under its TableName, so the table names must match the report's
    ''' dataset names.
    ''' </summary>
    Public Shared Sub Bind_Report(ByVal ReportViewer1 As ReportViewer, ByVal Report_Page_Name As String, _
                                  ByVal ds As DataSet, ByVal parms() As ReportParameter)
        With ReportViewer1.LocalReport
            .ReportEmbeddedResource = "Eye_Hospital." & Report_Page_Name
            .DataSources.Clear()
            Dim i As Integer
            For i = 0 To ds.Tables.Count - 1
                Dim rptDataSource As New ReportDataSource()
                rptDataSource.Name = ds.Tables(i).TableName
                rptDataSource.Value = ds.Tables(i)
                ReportViewer1.LocalReport.DataSources.Add(rptDataSource)
            Next i
            'pass parameters to rpt
            ReportViewer1.LocalReport.SetParameters(parms)
            'Set the subreport function
            AddHandler ReportViewer1.LocalReport.SubreportProcessing, AddressOf SetSubDataSource
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
        End With
    End Sub

    ''' <summary>
    ''' Every subreport receives the full t_report_header table, read through Mod_DB.cn, whichever
    ''' subreport is asking.
    ''' </summary>
    Public Shared Sub SetSubDataSource(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)
        Dim dt_Report_Header As New DataTable
        dt_Report_Header = GetDataTable("Select * from t_report_header", Mod_DB.cn)
        e.DataSources.Add(New ReportDataSource("t_report_header", dt_Report_Header))
    End Sub

End Class
