' Lets a user list patients by visit date, MRD-number prefix or mobile-number prefix, pick one,
' and view one of several RDLC reports for that visit. Picking a patient fills lvParm, a
' three-column list that serves as the form's parameter store, and loads the visit's invoice
' numbers. The invoice and date pickers then edit rows of lvParm, and Show_Report reads those rows
' by position to query the matching table and bind the report through clsRPT.Bind_Report. Every
' query runs over the one shared Connnayan_hospital connection and matches dates as day-month-year
' text. Show_Report needs a patient to have been picked first, because only the pick creates the
' lvParm rows it indexes.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe
Imports System.Text


Public Class frmSeeReport
    ''' <summary>
    ''' One connection is shared by every query on this form, including the list refreshes and each
    ''' report case.
    ''' </summary>
    Dim Connnayan_hospital As SqlCeConnection = New SqlCeConnection(MCP.cn)
    ''' <summary>
    ''' Holds the main table of the last report shown; each Show_Report case replaces it and hands
    ''' it to the report's data set.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Holds the invoice rows loaded for the current pick or date. The Billing and Due Collection
    ''' cases declare their own local dt1, which hides this field inside those cases.
    ''' </summary>
    Dim dt1 As New DataTable
    ''' <summary>
    ''' Changing the search date reloads the patient list for that day with no extra filter. Copying
    ''' the date into dtpDate raises dtpDate_ValueChanged whenever the value differs, which then
    ''' refreshes the invoice list.
    ''' </summary>
    Private Sub dtpSearchDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSearchDate.ValueChanged
        ' The date is formatted with the invariant culture so the month is always an English
        ' three-letter abbreviation. That matches the day-month-year text the queries build with
        ' CONVERT style 106; a culture-specific month name would match no rows.
        clsLV.Patient_Records(dtpSearchDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lv_t_patient, Connnayan_hospital)
        dtpDate.Value = dtpSearchDate.Value
    End Sub
    ''' <summary>
    ''' Filters the day's list to MRD numbers that start with the typed text. Each apostrophe is
    ''' doubled so it stays a literal inside the quoted SQL value. An empty box gives a bare "%",
    ''' which matches every row.
    ''' </summary>
    Private Sub txtS_MRD_No_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS_MRD_No.TextChanged
        clsLV.Patient_Records(dtpSearchDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and a.mrd_no like '" + txtS_MRD_No.Text.Replace("'", "''") + "%'", lv_t_patient, Connnayan_hospital)
    End Sub
    ''' <summary>
    ''' Same prefix filter as the MRD box, but on contact_no. Each box filters on its own, so typing
    ''' in one ignores whatever the other holds.
    ''' </summary>
    Private Sub txtS_MobileNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS_MobileNo.TextChanged
        clsLV.Patient_Records(dtpSearchDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and a.contact_no like '" + txtS_MobileNo.Text.Replace("'", "''") + "%'", lv_t_patient, Connnayan_hospital)
    End Sub
    Private Sub lv_t_patient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_patient.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, so the count check skips
        ' that case and keeps the previous pick's parameters.
        If lv_t_patient.SelectedItems.Count <> 0 Then
            ' lvParm is rebuilt on every pick. The rest of the form reads it by position: 0 report
            ' name, 1 MRD no, 2 date, 3 patient name, 4 invoice no, then for the registration slip
            ' 5 particular, 6 rate, 7 discount, 8 advance, 9 due, 10 payment mode (from the
            ' visit's package columns; a registration stores no discount, so the due is rate minus
            ' advance, as frmPatientEntry shows a reloaded visit). Adding or reordering rows shifts
            ' every reader.
            lvParm.Items.Clear()
            Dim SI As Integer
            With lv_t_patient.SelectedItems(0)
                ' The subitem positions (6, 7, 24 to 27) depend on the column order
                ' clsLV.Patient_Records gives the list view; changing that layout changes what
                ' lands here.
                txtMrdNo.Text = .SubItems(6).Text
                txtPatientName.Text = .SubItems(7).Text
                Fill_lvParm(0, "Report Name", "Patient Entry")
                Fill_lvParm(1, "MRD No", .SubItems(6).Text)
                Fill_lvParm(2, "Date", dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
                Fill_lvParm(3, "Patient Name", .SubItems(7).Text)
                Fill_lvParm(4, "Invoice No", "")
                Fill_lvParm(5, "Particular", .SubItems(24).Text)
                ' Val turns a blank or non-numeric cell into 0, so a visit with no package rate
                ' still gives a numeric Rate and Due. For example, rate 500 and advance 200 give a
                ' due of 300.
                Fill_lvParm(6, "Rate", Val(.SubItems(25).Text))
                Fill_lvParm(7, "Discount", 0)
                Fill_lvParm(8, "Advance", Val(.SubItems(26).Text))
                Fill_lvParm(9, "Due", Val(.SubItems(25).Text) - Val(.SubItems(26).Text))
                Fill_lvParm(10, "Payment Mode", .SubItems(27).Text)

                ' Reads the MRD number and date back from lvParm rows 1 and 2 just written, so the
                ' invoice list always matches the parameters a report will use.
                dt1 = MCP_CE.GetDataTable("Select * from t_billing_items where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), bill_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                cmbInvoiceNo.Items.Clear()
                For SI = 0 To dt1.Rows.Count - 1
                    ' A bill can have several item rows sharing one invoice number, so each number
                    ' is added only once.
                    If cmbInvoiceNo.Items.Contains(dt1.Rows(SI).Item("invoice_no")) = False Then
                        cmbInvoiceNo.Items.Add(dt1.Rows(SI).Item("invoice_no"))
                    End If
                Next

            End With
            ' Panel3 becomes usable only after a patient has been picked.
            Panel3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Adds one row of three columns: serial, field label and value. Readers take the value from
    ''' SubItems(2). Serial and any number passed as Value are converted to text, so Rate, Advance
    ''' and Due are stored as strings.
    ''' </summary>
    Sub Fill_lvParm(ByVal Serial As Integer, ByVal Field As String, ByVal Value As String)
        Dim lvParmData As String() = New String() {Serial, Field, Value}
        Dim itm As ListViewItem
        itm = New ListViewItem(lvParmData)
        lvParm.Items.Add(itm)
    End Sub
    ''' <summary>
    ''' Row 0 starts as "Patient Entry" at each pick; this overwrites it with the chosen report
    ''' name, and that name picks the Select Case branch. The print and PDF buttons do not touch row
    ''' 0, so they use whatever name is already there.
    ''' </summary>
    Private Sub btnSeeReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeeReport.Click
        lvParm.Items(0).SubItems(2).Text = cmbReport.Text
        Show_Report("")
    End Sub
    ''' <summary>
    ''' Builds the data set and parameters for the report named in lvParm row 0, then binds them to
    ''' ReportViewer1. A name with no matching case binds nothing and leaves the viewer as it was.
    ''' </summary>
    Sub Show_Report(ByVal Export_Option As String)

        Dim ds = New DataSet()
        ' A bound of -1 declares a zero-length array, so these reports are bound with no
        ' parameters at all.
        Dim parameters(-1) As ReportParameter
        Dim parameters1(-1) As ReportParameter
        Dim parameters2(-1) As ReportParameter
        Dim parameters3(-1) As ReportParameter
        Dim parameters4(-1) As ReportParameter

        Select Case lvParm.Items(0).SubItems(2).Text
            Case "Patient Entry"
                dt = MCP_CE.GetDataTable("Select * from t_patient where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), enquiry_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                dt.TableName = "t_patient"
                ds.Tables.Add(dt)
                ' Eleven parameters with indexes 0 to 10. Quantity is fixed at 1, so Amount and
                ' Total both repeat the rate from row 6.
                Dim Counselling_Info(10) As ReportParameter
                Counselling_Info(0) = New ReportParameter("enquiry_date", lvParm.Items.Item(2).SubItems(2).Text)
                Counselling_Info(1) = New ReportParameter("invoice_no", lvParm.Items.Item(4).SubItems(2).Text)
                Counselling_Info(2) = New ReportParameter("particular", lvParm.Items.Item(5).SubItems(2).Text)
                Counselling_Info(3) = New ReportParameter("Rate", lvParm.Items.Item(6).SubItems(2).Text)
                Counselling_Info(4) = New ReportParameter("Quantity", 1)
                Counselling_Info(5) = New ReportParameter("Amount", lvParm.Items.Item(6).SubItems(2).Text)
                Counselling_Info(6) = New ReportParameter("Total", lvParm.Items.Item(6).SubItems(2).Text)
                Counselling_Info(7) = New ReportParameter("Discount", lvParm.Items.Item(7).SubItems(2).Text)
                Counselling_Info(8) = New ReportParameter("Advance", lvParm.Items.Item(8).SubItems(2).Text)
                Counselling_Info(9) = New ReportParameter("Due", lvParm.Items.Item(9).SubItems(2).Text)
                Counselling_Info(10) = New ReportParameter("payment_mode", lvParm.Items.Item(10).SubItems(2).Text)

                clsRPT.Bind_Report(ReportViewer1, "rpt_Registration.rdlc", ds, Counselling_Info)
            Case "Optomiest Report"
                ' The other single-table reports share one pattern: rows of one table for this MRD
                ' number whose own date column, formatted as day-month-year text, equals the date
                ' in row 2. The table name is set to match the data set name the report expects.
                dt = MCP_CE.GetDataTable("Select * from t_optom_1 where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), optom_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                dt.TableName = "t_optom_1"
                ds.Tables.Add(dt)
                clsRPT.Bind_Report(ReportViewer1, "rpt_Optometrist.rdlc", ds, parameters2)
            Case "Doctor Chember"
                dt = MCP_CE.GetDataTable("Select * from t_dchamber where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), exm_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                dt.TableName = "t_dchamber"
                ds.Tables.Add(dt)
                clsRPT.Bind_Report(ReportViewer1, "rpt_DoctorChember.rdlc", ds, parameters4)
            Case "OT Counselling"
                dt = MCP_CE.GetDataTable("Select * from t_otcounselling where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), counselling_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                dt.TableName = "t_otcounselling"
                ds.Tables.Add(dt)
                clsRPT.Bind_Report(ReportViewer1, "rpt_OTCounselling.rdlc", ds, parameters1)
            Case "Optical"
                dt = MCP_CE.GetDataTable("Select * from t_optical where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), opt_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                dt.TableName = "t_optical"
                ds.Tables.Add(dt)
                clsRPT.Bind_Report(ReportViewer1, "rpt_Optical.rdlc", ds, parameters)
            Case "OT"
                dt = MCP_CE.GetDataTable("Select * from t_ot where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), ot_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                dt.TableName = "t_ot"
                ds.Tables.Add(dt)
                clsRPT.Bind_Report(ReportViewer1, "rpt_OTDischarge.rdlc", ds, parameters3)
            Case "Billing"
                Dim sb As New StringBuilder
                Dim Due As Integer
                Dim Record_ID As Integer
                Dim Remaining_Balance As Integer
                Dim PrevHeader As String
                Dim Remaining_Balancedue As String
                ' Item rows are limited to the invoice chosen in cmbInvoiceNo, which is stored in
                ' row 4. If no invoice has been chosen, row 4 is empty and no items match.
                dt = MCP_CE.GetDataTable("Select * from t_billing_items where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), bill_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "' and invoice_no = '" + lvParm.Items.Item(4).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                dt.TableName = "t_billing_items"
                ds.Tables.Add(dt)
                Dim parameters5(11) As ReportParameter
                Dim dt1 As New DataTable
                ' The payment rows come back newest first (id descending), so row 0 is the latest
                ' payment recorded for this invoice on this date.
                dt1 = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and a.invoice_no = '" + lvParm.Items.Item(4).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), a.payment_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "' order by a.id desc "), Connnayan_hospital)
                ' If no payment row exists, nothing is bound and the viewer keeps showing its
                ' previous report.
                If dt1.Rows.Count = 0 Then Exit Sub
                ' Val reads the column's text as a number, and assigning it to Integer rounds away
                ' any fraction.
                Dim Bill_Amount As Integer = Val(dt1.Rows(0)("Bill Amount"))
                Dim Payment As Integer = Val(dt1.Rows(0)("Credit Amount"))
                Record_ID = dt1.Rows(0)("Record ID")
                Due = clsInventory.Find_Previous_Due(Record_ID, lvParm, Connnayan_hospital)
                Remaining_Balance = clsInventory.Find_Remaining_Balance(lvParm.Items.Item(1).SubItems(2).Text, Connnayan_hospital)
                PrevHeader = "Previous Balance"
                Remaining_Balancedue = "Remaining Balance"
                If Due < 0 Then
                    PrevHeader = "Previous Due"
                End If
                ' A negative remaining balance switches the report label to the due wording; the
                ' amount itself comes from txtRemBal.
                If Remaining_Balance < 0 Then
                    Remaining_Balancedue = "R. Balance (Due)"
                End If
                parameters5(0) = New ReportParameter("txtBillDate", lvParm.Items.Item(2).SubItems(2).Text)
                parameters5(1) = New ReportParameter("txtDiscount", Val(dt1.Rows(0)("Discount")))
                parameters5(2) = New ReportParameter("lblPayment", "Advance")
                parameters5(3) = New ReportParameter("txtPayment", Payment)
                parameters5(4) = New ReportParameter("txtPaymentMode", dt1.Rows(0)("Payment Mode").ToString)
                parameters5(5) = New ReportParameter("txtNarration", dt1.Rows(0)("Narration").ToString)
                ' The remaining balance is the bill minus its discount and this payment:
                ' 1500 - 100 - 1000 = 400.
                parameters5(6) = New ReportParameter("txtRemBal", Bill_Amount - Val(dt1.Rows(0)("Discount")) - Payment)
                ' Sums the invoice's item amounts. Each amount must be a non-null Int32 for
                ' Field(Of Int32) to read it. An invoice with no items sums to 0.
                parameters5(7) = New ReportParameter("txttotalAmount", dt.AsEnumerable().Sum(Function(row) row.Field(Of Int32)("amount")))
                parameters5(8) = New ReportParameter("txtMRDNo", lvParm.Items.Item(1).SubItems(2).Text)
                parameters5(9) = New ReportParameter("txtPatientName", lvParm.Items.Item(3).SubItems(2).Text)
                parameters5(10) = New ReportParameter("txtInvoiceNo", lvParm.Items.Item(4).SubItems(2).Text)
                parameters5(11) = New ReportParameter("lblRemBal", Remaining_Balancedue)

                clsRPT.Bind_Report(ReportViewer1, "rpt_Billing.rdlc", ds, parameters5)

            Case "Due Collection"
                Dim sb As New StringBuilder
                Dim Due As Integer
                Dim Record_ID As Integer
                Dim Remaining_Balance As Integer
                Dim PrevHeader As String
                Dim Remaining_Balancedue As String
                dt = MCP_CE.GetDataTable("Select * from t_billing_items where mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), bill_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "' and invoice_no = '" + lvParm.Items.Item(4).SubItems(2).Text.Replace("'", "''") + "'", Connnayan_hospital)
                dt.TableName = "t_billing_items"
                ds.Tables.Add(dt)
                Dim parameters5(11) As ReportParameter
                Dim dt1 As New DataTable
                dt1 = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and a.invoice_no = '" + lvParm.Items.Item(4).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), a.payment_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "' order by a.id desc "), Connnayan_hospital)
                If dt1.Rows.Count = 0 Then Exit Sub
                Dim Bill_Amount As Integer = Val(dt1.Rows(0)("Bill Amount"))
                Dim Payment As Integer = Val(dt1.Rows(0)("Credit Amount"))
                Record_ID = dt1.Rows(0)("Record ID")
                Due = clsInventory.Find_Previous_Due(Record_ID, lvParm, Connnayan_hospital)
                ' Unlike Billing, the remaining balance here is taken from the current invoice
                ' alone instead of the patient's whole balance.
                Remaining_Balance = clsInventory.Find_Remaining_Balance_Current_Invoice(lvParm.Items.Item(4).SubItems(2).Text, Connnayan_hospital)
                PrevHeader = "Previous Balance"
                Remaining_Balancedue = "Remaining Balance"
                If Due < 0 Then
                    PrevHeader = "Previous Due"
                End If
                If Remaining_Balance < 0 Then
                    Remaining_Balancedue = "R. Balance (Due)"
                End If
                Dim dt12 As New DataTable
                ' This query repeats the one that filled dt1, so the loop below walks the same
                ' newest-first payment rows.
                dt12 = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" + lvParm.Items.Item(1).SubItems(2).Text.Replace("'", "''") + "' and a.invoice_no = '" + lvParm.Items.Item(4).SubItems(2).Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), a.payment_date, 106) = '" + lvParm.Items.Item(2).SubItems(2).Text.Replace("'", "''") + "' order by a.id desc "), Connnayan_hospital)
                Payment = Val(dt12.Rows(0)("Credit Amount"))

                ' Adds up every payment made on this invoice on this date. For example, payments
                ' of 300 and 200 give 500, which is shown as txtPayment.
                Dim sum As Integer = 0
                Dim count As Integer
                For count = 0 To dt12.Rows.Count - 1
                    sum = sum + Val(dt12.Rows(count)("Credit Amount"))
                Next

                parameters5(0) = New ReportParameter("txtBillDate", lvParm.Items.Item(2).SubItems(2).Text)
                parameters5(1) = New ReportParameter("txtDiscount", Val(dt1.Rows(0)("Discount")))
                parameters5(2) = New ReportParameter("lblPayment", "Advance")
                parameters5(3) = New ReportParameter("txtPayment", sum)
                parameters5(4) = New ReportParameter("txtPaymentMode", dt1.Rows(0)("Payment Mode").ToString)
                parameters5(5) = New ReportParameter("txtNarration", dt1.Rows(0)("Narration").ToString)
                ' The sign is flipped for display: a remaining balance of -400 (a due) prints as
                ' 400, with the label chosen above.
                parameters5(6) = New ReportParameter("txtRemBal", Remaining_Balance * -1)
                parameters5(7) = New ReportParameter("txttotalAmount", dt.AsEnumerable().Sum(Function(row) row.Field(Of Int32)("amount")))
                parameters5(8) = New ReportParameter("txtMRDNo", lvParm.Items.Item(1).SubItems(2).Text)
                parameters5(9) = New ReportParameter("txtPatientName", lvParm.Items.Item(3).SubItems(2).Text)
                parameters5(10) = New ReportParameter("txtInvoiceNo", lvParm.Items.Item(4).SubItems(2).Text)
                parameters5(11) = New ReportParameter("lblRemBal", Remaining_Balancedue)

                clsRPT.Bind_Report(ReportViewer1, "rpt_Billing.rdlc", ds, parameters5)

        End Select
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Show_Report("Print")
    End Sub
    Private Sub btnExport2PDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport2PDF.Click
        Show_Report("PDF")
    End Sub
    Private Sub btnExport2Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport2Excel.Click
        ' The dashboard address opens in the shell's default handler for it (xdg-open under
        ' Mono on Linux, whose shell opens no address).
        If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", PC.Dashboard_URL()) Else Process.Start(PC.Dashboard_URL())
    End Sub
    ''' <summary>
    ''' Loads the patient list for the picker's starting date when the form opens.
    ''' </summary>
    Private Sub frmSeeReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clsLV.Patient_Records(dtpSearchDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), "", lv_t_patient, Connnayan_hospital)
    End Sub
    ''' <summary>
    ''' Stores the chosen invoice in row 4, which the Billing and Due Collection queries filter on.
    ''' </summary>
    Private Sub cmbInvoiceNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInvoiceNo.SelectedIndexChanged
        lvParm.Items.Item(4).SubItems(2).Text = cmbInvoiceNo.Text
    End Sub
    Private Sub dtpDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDate.ValueChanged
        ' Runs only once a patient has been picked, since only a pick fills txtMrdNo and creates
        ' the lvParm rows written below.
        If txtMrdNo.Text.Length > 0 Then
            Dim SI As Integer
            ' Takes invoice numbers from t_billing rather than the item table, and adds them
            ' without a duplicate check. Then row 2 is set to the new date so later reports query
            ' that day.
            dt1 = MCP_CE.GetDataTable("Select * from t_billing where mrd_no = '" + txtMrdNo.Text.Replace("'", "''") + "' and CONVERT(nvarchar(15), bill_date, 106) = '" + dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'", Connnayan_hospital)
            cmbInvoiceNo.Items.Clear()
            For SI = 0 To dt1.Rows.Count - 1
                cmbInvoiceNo.Items.Add(dt1.Rows(SI).Item("invoice_no"))
            Next
            lvParm.Items.Item(2).SubItems(2).Text = dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub
End Class
