' Builds a printable report for one patient record and shows it in ReportViewer1 when the form
' loads. Show_Report reads its inputs from lvParm, where column 2 of row 0 names the report kind
' and later rows hold the MRD number, date text, patient name, invoice number and amounts. Each
' branch queries one table through MCP_CE.GetDataTable, names the result, adds it to a DataSet and
' passes it with an .rdlc file name and a parameter array to clsRPT.Bind_Report. The Billing and
' Due Collection branches also read balance rows and work out the payment and remainder figures.
' Every query shares the connection field, and the dt field holds the last item table.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe
Public Class frmPreview
    ''' <summary>
    ''' Single connection passed to every query and balance lookup in this form.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)
    ''' <summary>
    ''' Kept as a field and overwritten by whichever branch runs; the billing branches later sum its
    ''' amount column.
    ''' </summary>
    Dim dt As New DataTable
    Private Sub frmPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Show_Report reads lvParm straight away, so lvParm must already hold its rows when the
        ' form loads; RefreshReport afterwards renders whatever was bound.
        Show_Report("")
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the text stays inside one quoted SQL literal, e.g. it's becomes
    ''' it''s; Nothing is passed back unchanged.
    ''' </summary>
    Private Function SqlEscape(ByVal text As String) As String
        If text Is Nothing Then Return text
        Return text.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Picks a branch by the exact text in row 0, column 2; text that matches no branch binds
    ''' nothing. Every query compares the date column, converted with style 106 (day, abbreviated
    ''' month name, four-digit year), to the row 2 text as a string, so that text must already be in
    ''' that form.
    ''' </summary>
    Sub Show_Report(ByVal Export_Option As String)
        Dim ds As New DataSet

        'Patient Registration
        If lvParm.Items(0).SubItems(2).Text = "Patient Entry" Then
            ' Matches on the MRD number from row 1 and on the enquiry date text from row 2, and
            ' loads every column of the matching patient rows.
            dt = MCP_CE.GetDataTable("Select * from t_patient where mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and CONVERT(nvarchar(15)," & "enquiry_date" & ", 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "'", Connnayan_hospital)
            dt.TableName = "t_patient"
            ds.Tables.Add(dt)
            ' Upper bound 10 gives eleven slots, and each of indexes 0 to 10 is filled below
            ' before the array is bound.
            Dim param1(10) As Microsoft.Reporting.WinForms.ReportParameter
            param1(0) = New ReportParameter("enquiry_date", lvParm.Items(2).SubItems(2).Text)
            param1(1) = New ReportParameter("invoice_no", lvParm.Items(4).SubItems(2).Text)
            param1(2) = New ReportParameter("particular", lvParm.Items(5).SubItems(2).Text)
            param1(3) = New ReportParameter("Rate", lvParm.Items(6).SubItems(2).Text)
            ' Quantity is fixed at 1, so Amount and Total both reuse the rate from row 6.
            param1(4) = New ReportParameter("Quantity", 1)
            param1(5) = New ReportParameter("Amount", lvParm.Items(6).SubItems(2).Text)
            param1(6) = New ReportParameter("Total", lvParm.Items(6).SubItems(2).Text)
            param1(7) = New ReportParameter("Discount", lvParm.Items(7).SubItems(2).Text)
            param1(8) = New ReportParameter("Advance", lvParm.Items(8).SubItems(2).Text)
            param1(9) = New ReportParameter("Due", lvParm.Items(9).SubItems(2).Text)
            param1(10) = New ReportParameter("payment_mode", lvParm.Items(10).SubItems(2).Text)
            clsRPT.Bind_Report(Me.ReportViewer1, "rpt_Registration.rdlc", ds, param1)
            'Optometris
        ElseIf lvParm.Items(0).SubItems(2).Text = "Optomiest Report" Then
            dt = MCP_CE.GetDataTable("Select * from t_optom_1 where mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and CONVERT(nvarchar(15)," & "optom_date" & ", 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "'", Connnayan_hospital)
            dt.TableName = "t_optom_1"
            ds.Tables.Add(dt)
            ' An empty array binds the report with its data table alone and no parameters; the
            ' next four branches do the same.
            Dim param2() As ReportParameter = {}
            clsRPT.Bind_Report(Me.ReportViewer1, "rpt_Optometrist.rdlc", ds, param2)
            'Doctor CHamber
        ElseIf lvParm.Items(0).SubItems(2).Text = "Doctor Chember" Then
            dt = MCP_CE.GetDataTable("Select * from t_dchamber where mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and CONVERT(nvarchar(15)," & "exm_date" & ", 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "'", Connnayan_hospital)
            dt.TableName = "t_dchamber"
            ds.Tables.Add(dt)
            Dim param3() As ReportParameter = {}
            clsRPT.Bind_Report(Me.ReportViewer1, "rpt_DoctorChember.rdlc", ds, param3)
            'OT Counselling
        ElseIf lvParm.Items(0).SubItems(2).Text = "OT Counselling" Then
            dt = MCP_CE.GetDataTable("Select * from t_otcounselling where mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and CONVERT(nvarchar(15)," & "counselling_date" & ", 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "'", Connnayan_hospital)
            dt.TableName = "t_otcounselling"
            ds.Tables.Add(dt)
            Dim param4() As ReportParameter = {}
            clsRPT.Bind_Report(Me.ReportViewer1, "rpt_OTCounselling.rdlc", ds, param4)
            'Optical
        ElseIf lvParm.Items(0).SubItems(2).Text = "Optical" Then
            dt = MCP_CE.GetDataTable("Select * from t_optical where mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and CONVERT(nvarchar(15)," & "opt_date" & ", 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "'", Connnayan_hospital)
            dt.TableName = "t_optical"
            ds.Tables.Add(dt)
            Dim param5() As ReportParameter = {}
            clsRPT.Bind_Report(Me.ReportViewer1, "rpt_Optical.rdlc", ds, param5)
            'OT
        ElseIf lvParm.Items(0).SubItems(2).Text = "OT" Then
            dt = MCP_CE.GetDataTable("Select * from t_ot where mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and CONVERT(nvarchar(15)," & "ot_date" & ", 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "'", Connnayan_hospital)
            dt.TableName = "t_ot"
            ds.Tables.Add(dt)
            Dim param6() As ReportParameter = {}
            clsRPT.Bind_Report(Me.ReportViewer1, "rpt_OTDischarge.rdlc", ds, param6)
        ElseIf lvParm.Items(0).SubItems(2).Text = "Billing" Then
            Dim SB As New System.Text.StringBuilder
            ' Unlike the other tables, billing items are also filtered by the invoice number from
            ' row 4, so only that invoice's lines on that date are listed.
            dt = MCP_CE.GetDataTable("Select * from t_billing_items where mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and CONVERT(nvarchar(15)," & "bill_date" & ", 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "' and invoice_no = '" & SqlEscape(lvParm.Items(4).SubItems(2).Text) & "'", Connnayan_hospital)
            dt.TableName = "t_billing_items"
            ds.Tables.Add(dt)

            Dim param7(11) As Microsoft.Reporting.WinForms.ReportParameter
            Dim dtInstant As New DataTable
            ' STRSQL.t_balance gets a where and order suffix that uses alias a. Sorting by id
            ' descending puts the highest-id payment row first, and Rows(0) below reads it, so at
            ' least one matching row must exist or Rows(0) throws.
            dtInstant = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and a.invoice_no = '" & SqlEscape(lvParm.Items(4).SubItems(2).Text) & "' and CONVERT(nvarchar(15), a.payment_date, 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "' order by a.id desc "), Connnayan_hospital)
            ' Val returns a Double and storing it in an Integer rounds to the nearest whole
            ' number, ties to even, e.g. 1499.5 becomes 1500.
            Dim billAmount, CreditAmount, Record_ID As Integer
            billAmount = Val(dtInstant.Rows(0).Item("Bill Amount"))
            CreditAmount = Val(dtInstant.Rows(0).Item("Credit Amount"))

            Record_ID = dtInstant.Rows(0).Item("Record ID")
            ' The previous due only chooses the prior-balance label below.
            Dim PreviousBalanceinstant As Integer = clsInventory.Find_Previous_Due(Record_ID, lvParm, Connnayan_hospital)
            Dim lblPrevBalance As String = "Previous Balance"
            Dim lblRemBal As String = "Remaining Balance"
            ' A negative previous balance means money is owed, so the label switches to the due
            ' wording. The remaining label follows the shown invoice remainder, owed when above 0.
            If PreviousBalanceinstant < 0 Then
                lblPrevBalance = "Previous Due"
            End If
            If billAmount - Val(dtInstant.Rows(0).Item("Discount")) - CreditAmount > 0 Then
                lblRemBal = "R. Balance (Due)"
            End If

            param7(0) = New ReportParameter("txtBillDate", lvParm.Items(2).SubItems(2).Text)
            param7(1) = New ReportParameter("txtDiscount", Val(dtInstant.Rows(0).Item("Discount")))
            param7(2) = New ReportParameter("lblPayment", "Advance")
            param7(3) = New ReportParameter("txtPayment", CreditAmount)
            param7(4) = New ReportParameter("txtPaymentMode", dtInstant.Rows(0).Item("Payment Mode").ToString)
            param7(5) = New ReportParameter("txtNarration", dtInstant.Rows(0).Item("Narration").ToString)
            ' This is the invoice-level remainder of the latest payment row, e.g. bill 1500 minus
            ' discount 100 and credit 1000 gives 400.
            param7(6) = New ReportParameter("txtRemBal", billAmount - Val(dtInstant.Rows(0).Item("Discount")) - CreditAmount)
            ' Sums the amount column over the invoice items; Field(Of Int32) requires that column
            ' to be a non-null Int32, and no rows gives 0.
            param7(7) = New ReportParameter("txttotalAmount", dt.AsEnumerable().Sum(Function(row) row.Field(Of Int32)("amount")))
            param7(8) = New ReportParameter("txtMRDNo", lvParm.Items(1).SubItems(2).Text)
            param7(9) = New ReportParameter("txtPatientName", lvParm.Items(3).SubItems(2).Text)
            param7(10) = New ReportParameter("txtInvoiceNo", lvParm.Items(4).SubItems(2).Text)
            param7(11) = New ReportParameter("lblRemBal", lblRemBal)
            clsRPT.Bind_Report(Me.ReportViewer1, "rpt_Billing.rdlc", ds, param7)

            'DUE COLLECTION
        ElseIf lvParm.Items(0).SubItems(2).Text = "Due Collection" Then
            Dim SB As New System.Text.StringBuilder
            ' No date filter here, so every item on the invoice is listed, while the balance rows
            ' below are still limited to the row 2 date.
            dt = MCP_CE.GetDataTable("Select * from t_billing_items where mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and invoice_no = '" & SqlEscape(lvParm.Items(4).SubItems(2).Text) & "'", Connnayan_hospital)
            dt.TableName = "t_billing_items"
            ds.Tables.Add(dt)

            Dim param7(11) As Microsoft.Reporting.WinForms.ReportParameter
            Dim dtInstant As New DataTable
            ' Same balance query as the Billing branch; Rows(0) again needs at least one row for
            ' this MRD number, invoice and payment date.
            dtInstant = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and a.invoice_no = '" & SqlEscape(lvParm.Items(4).SubItems(2).Text) & "' and CONVERT(nvarchar(15), a.payment_date, 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "' order by a.id desc "), Connnayan_hospital)
            Dim billAmount, CreditAmount, Record_ID As Integer
            billAmount = Val(dtInstant.Rows(0).Item("Bill Amount"))
            CreditAmount = Val(dtInstant.Rows(0).Item("Credit Amount"))
            Record_ID = dtInstant.Rows(0).Item("Record ID")
            Dim PreviousBalanceinstant As Integer = clsInventory.Find_Previous_Due(Record_ID, lvParm, Connnayan_hospital)
            ' Here the remainder comes from Find_Remaining_Balance_Current_Invoice, and a negative
            ' value means money is still owed, the opposite sign to the Billing branch's own
            ' subtraction.
            Dim RemBal As Integer = clsInventory.Find_Remaining_Balance_Current_Invoice(lvParm.Items(4).SubItems(2).Text, Connnayan_hospital)
            Dim lblPrevBalance As String = "Previous Balance"
            Dim lblRemBal As String = "Remaining Balance"
            If PreviousBalanceinstant < 0 Then
                lblPrevBalance = "Previous Due"
            End If
            ' Only a negative remainder switches to the due label; zero keeps "Remaining Balance".
            If RemBal < 0 Then

                lblRemBal = "R. Balance (Due)"
            End If

            Dim dtt As New DataTable
            ' Runs the same query as dtInstant again so its credit column can be summed over every
            ' payment row on that date.
            dtt = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" & SqlEscape(lvParm.Items(1).SubItems(2).Text) & "' and a.invoice_no = '" & SqlEscape(lvParm.Items(4).SubItems(2).Text) & "' and CONVERT(nvarchar(15), a.payment_date, 106) = '" & SqlEscape(lvParm.Items(2).SubItems(2).Text) & "' order by a.id desc "), Connnayan_hospital)
            Dim dueA As Integer = 0

            CreditAmount = Val(dtt.Rows(0).Item("Credit Amount"))
            ' Adds the credit amount of each payment row, e.g. payments of 300 and 200 give dueA
            ' 500.
            For ii As Integer = 0 To dtt.Rows.Count - 1 Step 1
                dueA += Val(dtt.Rows(ii).Item("Credit Amount"))
            Next
            param7(0) = New ReportParameter("txtBillDate", lvParm.Items(2).SubItems(2).Text)
            param7(1) = New ReportParameter("txtDiscount", Val(dtInstant.Rows(0).Item("Discount")))
            param7(2) = New ReportParameter("lblPayment", "Advance")
            ' The payment shown is the date's summed credits, not only the latest row's credit as
            ' in Billing.
            param7(3) = New ReportParameter("txtPayment", dueA)
            param7(4) = New ReportParameter("txtPaymentMode", dtInstant.Rows(0).Item("Payment Mode").ToString)
            param7(5) = New ReportParameter("txtNarration", dtInstant.Rows(0).Item("Narration").ToString)
            ' Negated for display, so a remainder of -400 prints as 400 beside the due label.
            param7(6) = New ReportParameter("txtRemBal", RemBal * -1)
            ' Total covers every item on the invoice, since the item query here has no date
            ' filter.
            param7(7) = New ReportParameter("txttotalAmount", dt.AsEnumerable().Sum(Function(row) row.Field(Of Int32)("amount")))
            param7(8) = New ReportParameter("txtMRDNo", lvParm.Items(1).SubItems(2).Text)
            param7(9) = New ReportParameter("txtPatientName", lvParm.Items(3).SubItems(2).Text)
            param7(10) = New ReportParameter("txtInvoiceNo", lvParm.Items(4).SubItems(2).Text)
            param7(11) = New ReportParameter("lblRemBal", lblRemBal)
            ' Uses the same report file and the same twelve parameter names as Billing, so both
            ' branches feed one layout.
            clsRPT.Bind_Report(Me.ReportViewer1, "rpt_Billing.rdlc", ds, param7)
        End If
    End Sub
End Class
