' Drives a local-mode ReportViewer and writes to the SQL Server Compact database behind Mod_DB.cn.
' A header report can be shown with no data bound. The registration report is fed with t_patient
' rows chosen by values in lvParm, every t_billing_items row and a payment_mode parameter, while
' SetSubDataSource answers the viewer's subreport requests. Other buttons apply Bar_Code_Font to
' TextBox1 or insert a fixed list of area names into m_area.
Imports System.data
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe

Public Class frmtest

    Private Sub frmtest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReportViewer1.ProcessingMode = ProcessingMode.Local

        ' The value is the manifest name of the embedded .rdlc, so it must match the project's
        ' resource naming exactly.
        ReportViewer1.LocalReport.ReportEmbeddedResource = "Eye_Hospital.rpt_Header.rdlc"

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ReportViewer1.LocalReport.ReportEmbeddedResource = "Eye_Hospital.rpt_Registration.rdlc"

            Dim tb As New DataTable
            Dim ds As New DataSet
            ' The MRD number and enquiry date come from the third column of lvParm items 1 and 2.
            ' Doubling each quote keeps a value such as O'Neil inside the literal as O''Neil. The
            ' date text must equal what CONVERT style 106 produces (day, abbreviated month, year),
            ' or no rows match.
            tb = GetDataTable("Select * from t_patient where mrd_no = '" & Replace(lvParm.Items(1).SubItems(2).Text, "'", "''") & "' and CONVERT(nvarchar(15), enquiry_date, 106) = '" & Replace(lvParm.Items(2).SubItems(2).Text, "'", "''") & "'", Mod_DB.cn)
            tb.TableName = "t_patient"
            ds.Tables.Add(tb)

            Dim rds As New ReportDataSource
            ' These names must match the dataset names declared in the report definition, or the
            ' report cannot bind them.
            rds.Name = "t_patient"
            rds.Value = tb

            Dim btb As New DataTable
            btb = GetDataTable("Select * from t_billing_items", Mod_DB.cn)

            Dim bItem As New ReportDataSource
            bItem.Name = "t_billing_items"
            bItem.Value = btb


            ' Clearing first stops sources left by an earlier click from staying alongside the new
            ' pair.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds)
            ReportViewer1.LocalReport.DataSources.Add(bItem)

            Dim parm(0) As ReportParameter
            ' lvParm needs at least eleven items here; with fewer this throws, and the Catch shows
            ' the whole exception.
            parm(0) = New ReportParameter("payment_mode", lvParm.Items(10).SubItems(2).Text)

            ReportViewer1.LocalReport.SetParameters(parm)

            ' During RefreshReport the viewer raises SubreportProcessing once per subreport
            ' instance it renders.
            AddHandler ReportViewer1.LocalReport.SubreportProcessing, AddressOf SetSubDataSource

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Each call re-reads every t_report_header row and supplies it whatever subreport is asking,
    ''' so each subreport must expect a dataset named t_report_header.
    ''' </summary>
    Public Sub SetSubDataSource(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)
        Dim theData As New DataTable
        theData = GetDataTable("Select * from t_report_header", Mod_DB.cn)

        e.DataSources.Add(New ReportDataSource("t_report_header", theData))
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Bar_Code_Font(TextBox1, 18)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' One command is reused for every insert, and only CommandText changes between executions.
        Dim cmd As New SqlCeCommand
        Try
            cmd.Connection = Mod_DB.cn
            ' If the connection is already open, Open throws and the Catch below closes it.
            Mod_DB.cn.Open()
            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Asansol City')"
            ' Each insert commits on its own with no transaction, so a failure part-way leaves the
            ' earlier rows. Another click inserts the whole list again unless m_area rejects
            ' duplicates.
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Burnpur')"
            cmd.ExecuteNonQuery()


            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Kulti')"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Gopalpur')"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Niyamatpur')"
            cmd.ExecuteNonQuery()


            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Barakar')"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                  "VALUES ( 'Sarwari')"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Andal')"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                  "VALUES ( 'Raniganj')"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Durgapur')"
            cmd.ExecuteNonQuery()


            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'Puruliya')"
            cmd.ExecuteNonQuery()


            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'ISMILE')"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO m_area ( area_name) " & _
                   "VALUES ( 'RASDANGA')"
            cmd.ExecuteNonQuery()


            cmd.Dispose()

            Mod_DB.cn.Close()
            MsgBox("DOnw")

        Catch ex As Exception
            ' The cleanup is repeated here because an exception skips the Dispose and Close on the
            ' success path.
            cmd.Dispose()
            Mod_DB.cn.Close()
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
