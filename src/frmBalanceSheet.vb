' A Windows form that records payments and refunds against an invoice in the t_balance table, and
' lists a patient's invoices with their payment status. Typing an invoice number reloads that
' invoice's balance rows and billing items, then fills the amount boxes from the latest balance
' row. Typing five or more characters of an MRD number lists one row per invoice of that patient,
' marked Paid, Advance or Due by the sign of its latest balance. Entering a credit amount
' recomputes the balance, and Add splits the credit into debit, advance and due before inserting.
' Selecting a balance row switches the form to Edit / Delete mode, which the Edit and Delete
' buttons require.
Imports MySql.Data
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlServerCe


Public Class frmBalanceSheet

    ''' <summary>
    ''' Single connection shared by every query on this form, including those run through the MCP_CE
    ''' helpers. The insert and update open it only when it is closed and close it in Finally, so it
    ''' is left closed after each command.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)

    Private Sub frmBalanceSheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the rows for whatever invoice number the box holds when the form opens, before the
        ' payment-mode list and the due-list columns are set up.
        Refresh_LV(txtInvoiceNo.Text)
        MCP_CE.Fill_Combo_Single_Item(cmbPaymentMode, "payment_mode", "m_payment_mode", "", Connnayan_hospital)
        ' Columns are added here once; Add_Item_To_List fills rows in the same five-column order.
        lv_DueLists_columns()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then

                ' These are Integer locals, so the Val results are rounded to whole amounts before
                ' the split below.
                Dim credit, debit, advance, due As Integer
                due = Val(txtDue.Text)
                advance = Val(txtAdvance.Text)
                credit = Val(txtCreditAmount.Text)
                ' Receive pays the due first. With due 500 and credit 700, debit is 500, advance
                ' 200 and due 0. With credit 300 instead, debit is 300, advance 0 and due 200. Any
                ' other mode text leaves debit 0, and advance and due stay as read from the boxes.
                Select Case cmbMode.Text
                    Case "Receive"
                        If credit > due Then
                            debit = due
                            advance = credit - due
                            due = 0
                        Else
                            debit = credit
                            advance = 0
                            due = due - credit
                        End If
                    ' Return refunds from the advance and is stored as a negative credit. With
                    ' advance 200 and credit 500, due becomes 300 and advance 0. With advance 500
                    ' and credit 200, credit is -200 and advance is 500 + (-200) = 300.
                    Case "Return"
                        If credit > advance Then
                            debit = 0
                            due = credit - advance
                            credit = -credit
                            advance = 0
                        Else
                            debit = 0
                            credit = -credit
                            ' Adds the already negated credit, so this subtracts the refund from
                            ' the advance.
                            advance = advance + credit
                            due = 0
                        End If
                End Select

                Dim scmd As New SqlCeCommand
                scmd.CommandText = "Insert into t_balance(payment_date, mrd_no, invoice_no, payment_mode, narration, bill_amount,discount, credit_amount, debit_amount, advance, due, balance, remarks) Values (@payment_date, @mrd_no, @invoice_no, @payment_mode, @narration, @bill_amount, @discount, @credit_amount, @debit_amount, @advance, @due, @balance, @remarks)"
                scmd.Connection = Connnayan_hospital
                With scmd.Parameters
                    .AddWithValue("@payment_date", dtpPaymentDate.Value)
                    .AddWithValue("@mrd_no", txtMrdNo.Text)
                    .AddWithValue("@invoice_no", txtInvoiceNo.Text)
                    .AddWithValue("@payment_mode", cmbPaymentMode.Text)
                    .AddWithValue("@narration", txtNarration.Text)
                    ' Bill amount and balance are passed as the textbox strings, not as computed
                    ' numbers; the balance is the one txtCreditAmount_TextChanged wrote.
                    .AddWithValue("@bill_amount", txtBillAmount.Text)
                    .AddWithValue("@discount", 0)
                    .AddWithValue("@credit_amount", credit)
                    .AddWithValue("@debit_amount", debit)
                    .AddWithValue("@advance", advance)
                    .AddWithValue("@due", due)
                    .AddWithValue("@balance", txtBalance.Text)
                    .AddWithValue("@remarks", txtRemarks.Text)
                End With
                Try
                    ' Opens the connection only if it is closed, so an already open shared
                    ' connection is reused. Finally closes it and disposes the command even when
                    ' the insert throws, and the outer Catch then shows the error.
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    scmd.ExecuteNonQuery()
                Finally
                    Connnayan_hospital.Close()
                    scmd.Dispose()
                End Try
                ' Yes opens the receipt preview and closes this form, so only No reaches the
                ' clear-and-refresh below.
                Select Case MsgBox("Record Saved. Do you want to print it ?", MsgBoxStyle.YesNo, "")
                    Case MsgBoxResult.Yes
                        Fill_Param()
                        Exit Sub
                    Case MsgBoxResult.No
                    Case Else
                        Exit Sub
                End Select

                MCP.ClearAll(Me)
                ' Called with no invoice number, so the lists are filtered on an empty invoice_no
                ' and a new record ID is drawn.
                Refresh_LV()
            End If

        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the preview form's parameter list, puts five report parameters into it at positions
    ''' 0 to 4, then shows the preview and closes this form.
    ''' </summary>
    Sub Fill_Param()
        frmPreview.lvParm.Items.Clear()
        clsCRPT.Fill_Param(0, "Report Name", "Due Collection")
        clsCRPT.Fill_Param(1, "MRD No", txtMrdNo.Text)
        ' Invariant culture keeps the month abbreviation in English whatever the machine's
        ' regional settings are.
        clsCRPT.Fill_Param(2, "Date", dtpPaymentDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
        clsCRPT.Fill_Param(3, "Patient Name", txtPatientName.Text)
        clsCRPT.Fill_Param(4, "Invoice No", txtInvoiceNo.Text)
        frmPreview.Show()
        Me.Close()
    End Sub

    Sub lv_DueLists_columns()
        With lv_DueLists
            .View = View.Details
            .GridLines = True
            .FullRowSelect = True
            .Columns.Add("Date", 155)
            ' Width 10 leaves the MRD column almost hidden, since the list is built for one MRD
            ' number at a time.
            .Columns.Add("MRD No", 10)
            .Columns.Add("Invoice No", 90)
            .Columns.Add("Amount", 70)
            .Columns.Add("Status", 70)
            .Items.Clear()
        End With
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Only a row picked in lv_t_balance sets this mode; in Add mode the button does
            ' nothing.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then

                    Dim scmd As New SqlCeCommand
                    ' The record ID goes in through Val, so only its leading number reaches the
                    ' SQL, e.g. "007" becomes 7.
                    scmd.CommandText = "UPDATE t_balance " & _
                                        " SET " & _
                                        " payment_date= @payment_date," & _
                                        " mrd_no= @mrd_no," & _
                                        " invoice_no= @invoice_no," & _
                                        " payment_mode= @payment_mode," & _
                                        " narration= @narration," & _
                                        " bill_amount= @bill_amount," & _
                                        " credit_amount= @credit_amount," & _
                                        " debit_amount= @debit_amount," & _
                                        " advance= @advance," & _
                                        " due= @due," & _
                                        " balance= @balance," & _
                                        " remarks= @remarks" & _
                                        " where  id = " & Val(txtRecordID.Text) & ""
                    scmd.Connection = Connnayan_hospital
                    With scmd.Parameters
                        .AddWithValue("@payment_date", dtpPaymentDate.Value)
                        .AddWithValue("@mrd_no", txtMrdNo.Text)
                        .AddWithValue("@invoice_no", txtInvoiceNo.Text)
                        .AddWithValue("@payment_mode", cmbPaymentMode.Text)
                        .AddWithValue("@narration", txtNarration.Text)
                        .AddWithValue("@bill_amount", txtBillAmount.Text)
                        ' Unlike Add, Edit does not rerun the Receive/Return split; credit,
                        ' advance, due and balance are saved as the boxes show them.
                        .AddWithValue("@credit_amount", txtCreditAmount.Text)
                        ' As on Add: balance 200 and credit 700 store a debit of 500, balance -200
                        ' and credit 300 store 300, and a Return (negative credit) stores 0.
                        .AddWithValue("@debit_amount", If(Val(txtCreditAmount.Text) < 0, 0, Val(txtCreditAmount.Text) - Math.Max(Val(txtBalance.Text), 0)))
                        .AddWithValue("@advance", txtAdvance.Text)
                        .AddWithValue("@due", txtDue.Text)
                        .AddWithValue("@balance", txtBalance.Text)
                        .AddWithValue("@remarks", txtRemarks.Text)
                    End With
                    Try
                        If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                        scmd.ExecuteNonQuery()
                    Finally
                        Connnayan_hospital.Close()
                        scmd.Dispose()
                    End Try
                    MsgBox("Record updated successfully.")

                    MCP.ClearAll(Me)
                    Refresh_LV()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            If Validate_Entry() = True Then
                ' Validation only requires the form's fields to be filled; the row removed is
                ' chosen solely by the record ID.
                MCP_CE.ExcuteQuery("delete from t_balance where id = " & Val(txtRecordID.Text) & "", Connnayan_hospital)
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the form to Add mode, proposes the next record ID and reloads both lists for the
    ''' given invoice. If the invoice has balance rows, it copies the patient and the latest amounts
    ''' into the boxes.
    ''' </summary>
    Sub Refresh_LV(Optional ByVal invoice_no As String = "")
        lbl_Mode.Text = "Add"
        ' Formatted to at least three digits, e.g. 7 becomes "007" while 1234 stays "1234".
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_balance", Connnayan_hospital, Nothing), "000")

        ' Single quotes are doubled so that an invoice number containing one stays inside the SQL
        ' string literal.
        MCP_CE.Fill_ListView(STRSQL.t_balance(" where a.invoice_no = '" & Replace(invoice_no, "'", "''") & "'"), "Record ID", lv_t_balance, Connnayan_hospital)
        With lv_t_balance
            ' Widths are set by index, so the query must return at least 13 columns here and 14
            ' for the billing items, or Columns(i) throws.
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
            .Columns(12).Width = 100
        End With

        MCP_CE.Fill_ListView(STRSQL.t_billing_items(" where a.invoice_no = '" & Replace(invoice_no, "'", "''") & "'"), "Record ID", lv_t_billing_items, Connnayan_hospital)
        With lv_t_billing_items
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
            .Columns(12).Width = 100
            .Columns(13).Width = 100
        End With


        ' MRD comes from the first row and the amounts from the last row listed. Setting txtMrdNo
        ' also fires txtMrdNo_TextChanged, which rebuilds the due list.
        If lv_t_balance.Items.Count > 0 Then
            Dim itm_last As Integer = lv_t_balance.Items.Count - 1
            txtMrdNo.Text = lv_t_balance.Items(0).SubItems(2).Text
            txtBillAmount.Text = lv_t_balance.Items(itm_last).SubItems(6).Text
            txtAdvance.Text = lv_t_balance.Items(itm_last).SubItems(10).Text
            txtDue.Text = lv_t_balance.Items(itm_last).SubItems(11).Text
            txtBalance.Text = lv_t_balance.Items(itm_last).SubItems(12).Text
            ' Assumes the billing-items list has a row whenever the balance list does; an empty
            ' one throws here.
            txtPatientName.Text = lv_t_billing_items.Items(0).SubItems(4).Text

            ' The stored balance sign picks the next action. Positive (advance held) preselects
            ' Return, negative (amount owed) preselects Receive, and 0 leaves cmbMode unchanged.
            Dim bal As Double = Val(txtBalance.Text)
            If bal > 0 Then
                cmbMode.Text = "Return"
            ElseIf bal < 0 Then
                cmbMode.Text = "Receive"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected row into the form by column position: 0 ID, 1 date, 2 MRD, 3 invoice, 4
    ''' payment mode, 5 narration, 6 bill, 8 credit, 10 advance, 11 due, 12 balance, 13 remarks.
    ''' </summary>
    Private Sub lv_t_balance_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_balance.SelectedIndexChanged
        If lv_t_balance.SelectedItems.Count <> 0 Then
            With lv_t_balance.SelectedItems(0)
                ' Set before the boxes so that Edit and Delete act on this row. The invoice text
                ' assigned below is normally the one already shown, and a TextBox raises
                ' TextChanged only when its text changes, so the reload that would reset the mode
                ' to Add does not run.
                lbl_Mode.Text = "Edit / Delete"
                txtRecordID.Text = .SubItems(0).Text
                ' Convert.ToDateTime parses the displayed date text with the current culture.
                dtpPaymentDate.Value = Convert.ToDateTime(.SubItems(1).Text)
                txtMrdNo.Text = .SubItems(2).Text
                txtInvoiceNo.Text = .SubItems(3).Text
                cmbPaymentMode.Text = .SubItems(4).Text
                txtNarration.Text = .SubItems(5).Text
                txtBillAmount.Text = .SubItems(6).Text
                txtCreditAmount.Text = .SubItems(8).Text
                txtAdvance.Text = .SubItems(10).Text
                txtDue.Text = .SubItems(11).Text
                txtBalance.Text = .SubItems(12).Text
                txtRemarks.Text = .SubItems(13).Text
            End With
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        Refresh_LV(txtInvoiceNo.Text)
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV(txtInvoiceNo.Text)
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub dtpPaymentDate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpPaymentDate.KeyPress
        ' Enter moves focus along the entry order: date, MRD, invoice, payment mode, narration,
        ' bill amount, credit amount.
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMrdNo.Focus()
        End If
    End Sub

    Private Sub txtMrdNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMrdNo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtInvoiceNo.Focus()
        End If
    End Sub

    Private Sub txtInvoiceNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInvoiceNo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbPaymentMode.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Also handles cmbMode, so Enter on either combo box jumps to the narration.
    ''' </summary>
    Private Sub cmbPaymentMode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPaymentMode.KeyPress, cmbMode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtNarration.Focus()
        End If
    End Sub

    Private Sub txtNarration_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNarration.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtBillAmount.Focus()
        End If
    End Sub

    Private Sub txtBillAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBillAmount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCreditAmount.Focus()
        End If
    End Sub

    Private Sub txtCreditAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCreditAmount.KeyPress

    End Sub

    ''' <summary>
    ''' Advance, due and balance form a second Enter chain that ends at the remarks box.
    ''' </summary>
    Private Sub txtAdvance_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAdvance.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtDue.Focus()
        End If
    End Sub

    Private Sub txtDue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDue.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtBalance.Focus()
        End If
    End Sub

    Private Sub txtBalance_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBalance.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRemarks.Focus()
        End If
    End Sub

    Private Sub txtRemarks_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRemarks.KeyPress

    End Sub

#Region "Validate"
    ''' <summary>
    ''' err1 shows or clears the required-field message on the box. Only emptiness is checked, so
    ''' any text passes, numeric or not.
    ''' </summary>
    Function Check_txtMrdNo() As Boolean
        Dim val As Integer
        val = txtMrdNo.Text.Length
        If val > 0 Then
            err1.SetError(txtMrdNo, String.Empty)
            Return True
        Else
            err1.SetError(txtMrdNo, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtInvoiceNo() As Boolean
        Dim val As Integer
        val = txtInvoiceNo.Text.Length
        If val > 0 Then
            err1.SetError(txtInvoiceNo, String.Empty)
            Return True
        Else
            err1.SetError(txtInvoiceNo, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbPaymentMode() As Boolean
        Dim val As Integer
        val = cmbPaymentMode.Text.Length
        If val > 0 Then
            err1.SetError(cmbPaymentMode, String.Empty)
            Return True
        Else
            err1.SetError(cmbPaymentMode, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtCreditAmount() As Boolean
        Dim val As Integer
        val = txtCreditAmount.Text.Length
        If val > 0 Then
            err1.SetError(txtCreditAmount, String.Empty)
            Return True
        Else
            err1.SetError(txtCreditAmount, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks stop at the first empty field, so later fields keep their previous error marks. Any
    ''' failure returns False, either through Return 0 or by reaching the end with no Return.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtMrdNo() = True Then
            If Check_txtInvoiceNo() = True Then
                If Check_cmbPaymentMode() = True Then
                    If Check_txtCreditAmount() = True Then
                        Return True
                    End If
                End If
            End If
        Else
            Return 0
        End If
    End Function
#End Region



    ''' <summary>
    ''' Runs on every change of the invoice box, including each keystroke and the assignment from
    ''' lv_DueLists, and reloads the lists for the new text.
    ''' </summary>
    Private Sub txtInvoiceNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInvoiceNo.TextChanged
        Clear()
        Refresh_LV(txtInvoiceNo.Text)
    End Sub

    ''' <summary>
    ''' Empties the entry boxes except txtInvoiceNo, which must keep the text that triggered the
    ''' reload.
    ''' </summary>
    Sub Clear()
        txtMrdNo.Text = ""
        cmbPaymentMode.Text = ""
        txtNarration.Text = ""
        txtBillAmount.Text = ""
        txtCreditAmount.Text = ""
        txtAdvance.SelectedText = ""
        txtDue.Text = ""
        txtBalance.Text = ""
        txtRemarks.Text = ""
        txtPatientName.Text = ""
        txtAdvance.Text = ""
        cmbMode.Text = ""

    End Sub

    ''' <summary>
    ''' Recomputes the balance as the credit is typed, using the mode Refresh_LV preselected.
    ''' Receive gives credit - due: with due 500, credit 700 gives 200 and credit 300 gives -200.
    ''' Return gives advance - credit: advance 500 with credit 200 gives 300. With no mode chosen,
    ''' the balance is left as it was.
    ''' </summary>
    Private Sub txtCreditAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCreditAmount.TextChanged
        Dim due, advance, credit As Integer
        due = Val(txtDue.Text)
        advance = Val(txtAdvance.Text)
        credit = Val(txtCreditAmount.Text)
        Select Case cmbMode.Text
            Case "Receive"
                txtBalance.Text = credit - due
            Case "Return"
                txtBalance.Text = advance - credit
        End Select
    End Sub


    Private Sub txtMrdNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMrdNo.TextChanged
        lv_DueLists.Items.Clear()
        Dim txtlength As Integer
        txtlength = txtMrdNo.Text.Length
        ' Queries only once at least five characters are typed. The list is emptied above on every
        ' change, so shorter input shows nothing.
        If txtlength > 4 Then
            Dim dt As New DataTable
            Dim dt_distinct_invoice As DataTable
            dt = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" & Replace(txtMrdNo.Text, "'", "''") & "'"), Connnayan_hospital)
            ' One row per distinct invoice, read from the column the STRSQL query names "Invoice
            ' No".
            dt_distinct_invoice = dt.DefaultView.ToTable(True, "Invoice No")
            For i As Integer = 0 To dt_distinct_invoice.Rows.Count - 1
                Dim dt_last_entry As New DataTable
                ' The highest id is taken as the invoice's latest entry, and its balance decides
                ' the status, e.g. -150 marks the invoice Due and 200 marks it Advance.
                dt_last_entry = MCP_CE.GetDataTable("Select top 1 * from t_balance where invoice_no = '" & Replace(dt_distinct_invoice.Rows(i).Item(0).ToString, "'", "''") & "' order by id desc", Connnayan_hospital)
                If dt_last_entry.Rows.Count > 0 Then
                    Dim balance As Double = Val(dt_last_entry.Rows(0).Item("balance"))
                    If balance = 0 Then
                        Add_Item_To_List(dt_last_entry, "Paid")
                    ElseIf balance > 0 Then
                        Add_Item_To_List(dt_last_entry, "Advance")
                    ElseIf balance < 0 Then
                        Add_Item_To_List(dt_last_entry, "Due")
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds a due-list row from the first row of dt, in the order of the columns set in
    ''' lv_DueLists_columns.
    ''' </summary>
    Sub Add_Item_To_List(ByVal dt As DataTable, ByVal Status As String)
        Dim arr(4) As String
        ' The date is turned back into text in the current culture's default format.
        arr(0) = Convert.ToDateTime(dt.Rows(0).Item("payment_date"))
        arr(1) = dt.Rows(0).Item("mrd_no")
        arr(2) = dt.Rows(0).Item("invoice_no")
        arr(3) = dt.Rows(0).Item("bill_amount")
        arr(4) = Status
        Dim itm As New ListViewItem(arr)
        lv_DueLists.Items.Add(itm)
    End Sub

    ''' <summary>
    ''' Picking an invoice sets the invoice box, whose TextChanged handler then loads that invoice
    ''' into the form.
    ''' </summary>
    Private Sub lv_DueLists_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_DueLists.SelectedIndexChanged
        If lv_DueLists.SelectedItems.Count <> 0 Then
            With lv_DueLists.SelectedItems(0)
                txtInvoiceNo.Text = .SubItems(2).Text
            End With
        End If
    End Sub
End Class
