' Keeps stock counts and per-mrd_no payment balances in a SQL Server Compact database in step with
' purchases, sales and payments, and builds a one-day purchase report. The four stock methods
' share one pattern: read the item's current row through MCP_CE.GetDataTable with a filter handed
' to an STRSQL builder, compute the new figures in memory, then write them back with a separate
' string-built UPDATE on the caller's connection. The balance functions treat the t_balance row
' with the highest id for an invoice as carrying that invoice's current balance, and add those
' latest balances across distinct invoices. Insert_into_t_balance appends such rows, and
' Inventory_Report gathers three result sets into a DataSet for ExcelExport.
Imports System.Data.SqlServerCe

''' <summary>
''' Every member is Shared and works on the SqlCeConnection the caller passes in; no state is kept
''' between calls.
''' </summary>
Public Class clsInventory

    ''' <summary>
    ''' Adjusts one drug batch's unit and retail balances. Mode must be exactly "Purchase" or
    ''' "Sale"; the unit balance moves by Quantity_Purchases_or_Sale and the retail balance by that
    ''' quantity times Retail_Quantity_Per_Unit. Example: balances 5 and 40, a purchase of 3 with 10
    ''' per unit gives 8 and 70, and a sale of 3 gives 2 and 10.
    ''' </summary>
    Public Shared Sub Update_Drug_Stock(ByVal Mode As String, ByVal Drug_Code As String, ByVal Batch_No As String, ByVal Quantity_Purchases_or_Sale As Integer, ByVal Retail_Quantity_Per_Unit As Integer, ByVal Connnayan_hospital As SqlCeConnection)
        Try
            Dim Querry As String
            Dim dtTable1 As New DataTable
            ' The lookup filter qualifies columns with alias a and doubles each single quote, so a
            ' code containing an apostrophe still forms one SQL string literal.
            Querry = " where a.drug_code = '" & Replace(Drug_Code, "'", "''") & "' " &
                                        " and a.batch_no = '" & Replace(Batch_No, "'", "''") & "'"
            dtTable1 = MCP_CE.GetDataTable(STRSQL.t_drugs(Querry), Connnayan_hospital)
            ' When no row matches the code and batch pair, nothing is written and no error is
            ' raised.
            If dtTable1.Rows.Count > 0 Then
                Dim New_Unit_Stock_Bal As Integer
                Dim New_Retail_Stock_Bal As Integer
                Select Case Mode
                    Case "Purchase"
                        ' Columns are read by their display names with spaces. Val reads the
                        ' value's leading number as a Double, and assigning it to the Integer
                        ' rounds it.
                        New_Unit_Stock_Bal = Val(dtTable1.Rows(0).Item("Unit Stock Balance")) + Quantity_Purchases_or_Sale
                        New_Retail_Stock_Bal = Val(dtTable1.Rows(0).Item("Retail Stock Balance")) + (Quantity_Purchases_or_Sale * Retail_Quantity_Per_Unit)
                    Case "Sale"
                        New_Unit_Stock_Bal = Val(dtTable1.Rows(0).Item("Unit Stock Balance")) - Quantity_Purchases_or_Sale
                        New_Retail_Stock_Bal = Val(dtTable1.Rows(0).Item("Retail Stock Balance")) - (Quantity_Purchases_or_Sale * Retail_Quantity_Per_Unit)
                End Select
                ' The UPDATE names t_drugs without an alias, so the filter is rebuilt with bare
                ' column names.
                Querry = " where drug_code = '" & Replace(Drug_Code, "'", "''") & "' " &
                            " and batch_no = '" & Replace(Batch_No, "'", "''") & "'"
                Dim Update_Stock_Query As New SqlCeCommand("Update t_drugs SET  unit_stock_balance = " & New_Unit_Stock_Bal & ", retail_stock_balance = " & New_Retail_Stock_Bal & Querry, Connnayan_hospital)
                ' The connection is opened only if it was closed, and this method does not close
                ' it afterwards, so it stays open for the caller.
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                Update_Stock_Query.ExecuteNonQuery()
            End If
        Catch ex As Exception
            ' Errors are shown in a message box and swallowed, so the caller cannot tell whether
            ' the update ran.
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same read, compute and write steps as Update_Drug_Stock, but the row is chosen by the pair
    ''' of lens code and dioptor and written to t_lens_dioptor_stock.
    ''' </summary>
    Public Shared Sub Update_Lens_Stock(ByVal Mode As String, ByVal Lens_Code As String, ByVal Dioptor As String, ByVal Quantity_Purchases_or_Sale As Integer, ByVal Retail_Quantity_Per_Unit As Integer, ByVal Connnayan_hospital As SqlCeConnection)
        Try
            Dim Querry As String
            Dim dtTable2 As New DataTable
            Querry = " where a.lens_code = '" & Replace(Lens_Code, "'", "''") & "' " _
                & " and a.dioptor = '" & Replace(Dioptor, "'", "''") & "'"
            dtTable2 = MCP_CE.GetDataTable(STRSQL.t_lens_dioptor_stock(Querry), Connnayan_hospital)
            If dtTable2.Rows.Count > 0 Then
                Dim New_Unit_Stock_Bal As Integer
                Dim New_Retail_Stock_Bal As Integer
                Select Case Mode
                    Case "Purchase"
                        New_Unit_Stock_Bal = Val(dtTable2.Rows(0).Item("Unit Stock Balance")) + Quantity_Purchases_or_Sale
                        New_Retail_Stock_Bal = Val(dtTable2.Rows(0).Item("Retail Stock Balance")) + (Quantity_Purchases_or_Sale * Retail_Quantity_Per_Unit)
                    Case "Sale"
                        New_Unit_Stock_Bal = Val(dtTable2.Rows(0).Item("Unit Stock Balance")) - Quantity_Purchases_or_Sale
                        New_Retail_Stock_Bal = Val(dtTable2.Rows(0).Item("Retail Stock Balance")) - (Quantity_Purchases_or_Sale * Retail_Quantity_Per_Unit)
                End Select
                Querry = " where lens_code = '" & Replace(Lens_Code, "'", "''") & "' " _
                & " and dioptor = '" & Replace(Dioptor, "'", "''") & "'"

                Dim Update_Stock_Query As New SqlCeCommand("Update t_lens_dioptor_stock SET  unit_stock_balance = " & New_Unit_Stock_Bal & ", retail_stock_balance = " & New_Retail_Stock_Bal & Querry, Connnayan_hospital)
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                Update_Stock_Query.ExecuteNonQuery()

            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Frames keep a single available quantity. Both modes scale the quantity by
    ''' Retail_Quantity_Per_Unit, so a purchase of 2 with 6 per unit adds 12 to the stored figure.
    ''' </summary>
    Public Shared Sub Update_Frame_Stock(ByVal Mode As String, ByVal Frame_Code As String, ByVal Quantity_Purchases_or_Sale As Integer, ByVal Retail_Quantity_Per_Unit As Integer, ByVal Connnayan_hospital As SqlCeConnection)
        Try
            Dim Querry As String
            Dim dtTable3 As New DataTable
            Querry = " where a.frame_code = '" & Replace(Frame_Code, "'", "''") & "'"
            dtTable3 = MCP_CE.GetDataTable(STRSQL.t_framestocks(Querry), Connnayan_hospital)
            If dtTable3.Rows.Count > 0 Then
                Dim New_Available_Quantity As Integer
                Select Case Mode
                    Case "Purchase"
                        New_Available_Quantity = Val(dtTable3.Rows(0).Item("Available Quantity")) + (Quantity_Purchases_or_Sale * Retail_Quantity_Per_Unit)
                    Case "Sale"
                        New_Available_Quantity = Val(dtTable3.Rows(0).Item("Available Quantity")) - (Quantity_Purchases_or_Sale * Retail_Quantity_Per_Unit)

                End Select
                Querry = " where frame_code = '" & Replace(Frame_Code, "'", "''") & "'"
                Dim Update_Stock_Query As New SqlCeCommand("Update t_framestocks SET  available_quantity = " & New_Available_Quantity & Querry, Connnayan_hospital)
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                Update_Stock_Query.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the drug method, keyed by item code alone; the written columns here are
    ''' unit_stock_bal and retail_stock_bal rather than the longer names used for drugs and lenses.
    ''' </summary>
    Public Shared Sub Update_Miscellaneous_Stock(ByVal Mode As String, ByVal Item_Code As String, ByVal Quantity_Purchases_or_Sale As Integer, ByVal Retail_Quantity_Per_Unit As Integer, ByVal Connnayan_hospital As SqlCeConnection)
        Try
            Dim Querry As String
            Dim dtTable4 As New DataTable
            Querry = " where a.item_code = '" & Replace(Item_Code, "'", "''") & "'"
            dtTable4 = MCP_CE.GetDataTable(STRSQL.t_miscellaneous_stock(Querry), Connnayan_hospital)
            If dtTable4.Rows.Count > 0 Then
                Dim New_Unit_Stock_Bal As Integer
                Dim New_Retail_Stock_Bal As Integer
                Select Case Mode
                    Case "Purchase"
                        New_Unit_Stock_Bal = Val(dtTable4.Rows(0).Item("Unit Stock Balance")) + Quantity_Purchases_or_Sale
                        New_Retail_Stock_Bal = Val(dtTable4.Rows(0).Item("Retail Stock Balance")) + (Quantity_Purchases_or_Sale * Retail_Quantity_Per_Unit)
                    Case "Sale"
                        New_Unit_Stock_Bal = Val(dtTable4.Rows(0).Item("Unit Stock Balance")) - Quantity_Purchases_or_Sale
                        New_Retail_Stock_Bal = Val(dtTable4.Rows(0).Item("Retail Stock Balance")) - (Quantity_Purchases_or_Sale * Retail_Quantity_Per_Unit)
                End Select
                Querry = " where item_code = '" & Replace(Item_Code, "'", "''") & "'"
                Dim Update_Stock_Query As New SqlCeCommand("Update t_miscellaneous_stock SET  unit_stock_bal = " & New_Unit_Stock_Bal & ", retail_stock_bal = " & New_Retail_Stock_Bal & Querry, Connnayan_hospital)
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                Update_Stock_Query.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Builds an Excel workbook of frame, lens and purchase-register rows for the picked purchase
    ''' date, optionally limited to one supplier, and returns its path. It has no declared return
    ''' type, so it returns Object, which is a path string or Nothing.
    ''' </summary>
    Public Shared Function Inventory_Report( _
        ByVal dtpPurchasedDate As DateTimePicker, _
        ByVal cmbPurchasedFrom As ComboBox, _
        ByVal Connnayan_hospital As SqlCeConnection)

        Dim dsSet As New DataSet
        Dim dtTable As New DataTable
        Dim Querry As String = Nothing
        ' Index -1 (nothing picked) or 0 means all suppliers, sorted by supplier and serial. Any
        ' other index filters on the Key of the selected KeyValuePair, and that branch adds no
        ' ORDER BY.
        Select Case cmbPurchasedFrom.SelectedIndex
            Case -1, 0
                ' The stored date is rendered with CONVERT style 106 and compared as text with the
                ' picker date formatted "dd MMM yyyy" in the invariant culture, so only the
                ' calendar day matters and time of day is ignored.
                Querry = STRSQL.t_framestock_entry(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpPurchasedDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' order by  a.supplier_id,a.serial")
            Case Else
                Querry = STRSQL.t_framestock_entry(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpPurchasedDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' and a.supplier_id = '" & Replace(CType(cmbPurchasedFrom.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "'")
        End Select

        dtTable = MCP_CE.GetDataTable(Querry, Connnayan_hospital)
        dtTable.TableName = "Frame"
        ' Only tables that have rows are added, so the DataSet may hold zero to three tables and
        ' their order shifts with whichever are empty.
        If dtTable.Rows.Count > 0 Then dsSet.Tables.Add(dtTable)
        dtTable.Dispose()

        Select Case cmbPurchasedFrom.SelectedIndex
            Case -1, 0
                Querry = STRSQL.t_lensstock_entry(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpPurchasedDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' order by a.supplier_id,a.serial")
            Case Else
                Querry = STRSQL.t_lensstock_entry(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpPurchasedDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' and a.supplier_id = '" & Replace(CType(cmbPurchasedFrom.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "'")
        End Select

        dtTable = MCP_CE.GetDataTable(Querry, Connnayan_hospital)
        dtTable.TableName = "Lens"
        If dtTable.Rows.Count > 0 Then dsSet.Tables.Add(dtTable)
        dtTable.Dispose()

        Select Case cmbPurchasedFrom.SelectedIndex
            Case -1, 0
                Querry = STRSQL.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpPurchasedDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' order by a.supplier_id,a.serial")
            Case Else
                Querry = STRSQL.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpPurchasedDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' and a.supplier_id = '" & Replace(CType(cmbPurchasedFrom.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "'")
        End Select

        dtTable = MCP_CE.GetDataTable(Querry, Connnayan_hospital)
        dtTable.TableName = "Purchase Register"
        If dtTable.Rows.Count > 0 Then dsSet.Tables.Add(dtTable)
        dtTable.Dispose()

        ' Tables(0) is the first non-empty table, whether that is Frame, Lens or Purchase
        ' Register.
        If dsSet.Tables.Count > 0 Then
            If dsSet.Tables(0).Rows.Count > 0 Then

                ' Report_Directory is followed by a month folder named with the current culture,
                ' unlike the invariant culture used in the queries.
                Dim directory As String = Report_Directory + dtpPurchasedDate.Value.ToString("MMM_yyyy") + "\Purchase_Register\"
                Dim FName As String = ""
                Select Case cmbPurchasedFrom.SelectedIndex
                    Case -1, 0
                        FName = "purchase_register_" & dtpPurchasedDate.Value.ToString("dd_MMM_yyyy")
                    Case Else
                        ' With a supplier chosen, its key is appended to the file name, so each
                        ' supplier's report for a day gets its own file.
                        FName = "purchase_register_" & dtpPurchasedDate.Value.ToString("dd_MMM_yyyy") & "_" & CType(cmbPurchasedFrom.SelectedItem, KeyValuePair(Of String, String)).Key
                End Select

                ExcelExport.DataSetToExcel(dsSet, directory, FName)
                ' The returned path is built from the same directory and name passed to
                ' DataSetToExcel, with .xlsx appended.
                Return directory & FName & ".xlsx"
            Else
                Return ""
            End If
        End If
        ' Reached when all three queries came back empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Appends one ledger row to t_balance. Unlike the stock methods, every value is bound as a
    ''' command parameter rather than concatenated into the SQL text.
    ''' </summary>
    Public Shared Sub Insert_into_t_balance( _
    ByVal payment_date As DateTime, _
    ByVal mrd_no As String, _
    ByVal invoice_no As String, _
    ByVal payment_mode As String, _
    ByVal narration As String, _
    ByVal bill_amount As Integer, _
    ByVal discount As Integer, _
    ByVal credit_amount As Integer, _
    ByVal debit_amount As Integer, _
    ByVal advance As Integer, _
    ByVal due As Integer, _
    ByVal balance As Integer, _
    ByVal remarks As String, _
    ByVal Connnayan_hospital As SqlCeConnection)
        Try
            Dim Insert_t_balance_Querry As New SqlCeCommand
            Insert_t_balance_Querry.CommandText = "Insert into t_balance(payment_date, mrd_no, invoice_no, payment_mode, narration, bill_amount,discount, credit_amount, debit_amount, advance, due, balance, remarks) Values (@payment_date, @mrd_no, @invoice_no, @payment_mode, @narration, @bill_amount, @discount, @credit_amount, @debit_amount, @advance, @due, @balance, @remarks)"
            Insert_t_balance_Querry.Connection = Connnayan_hospital
            With Insert_t_balance_Querry.Parameters
                .AddWithValue("@payment_date", payment_date)
                .AddWithValue("@mrd_no", mrd_no)
                .AddWithValue("@invoice_no", invoice_no)
                .AddWithValue("@payment_mode", payment_mode)
                .AddWithValue("@narration", narration)
                .AddWithValue("@bill_amount", bill_amount)
                .AddWithValue("@discount", discount)
                .AddWithValue("@credit_amount", credit_amount)
                .AddWithValue("@debit_amount", debit_amount)
                .AddWithValue("@advance", advance)
                .AddWithValue("@due", due)
                .AddWithValue("@balance", balance)
                .AddWithValue("@remarks", remarks)
            End With
            If Connnayan_hospital.State = ConnectionState.Closed Then
                Connnayan_hospital.Open()
            End If
            Insert_t_balance_Querry.ExecuteNonQuery()
            ' The connection is closed after the insert even if the caller had it open beforehand,
            ' so a caller that keeps working on it may find it reopened by the next method above.
            Connnayan_hospital.Close()
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds up the latest balance of every distinct invoice for the mrd_no found in the ListView,
    ''' skipping the row whose id equals Record_ID. Example: invoice A's newest rows have balances
    ''' 200 and 150 with 150 at Record_ID, and invoice B's newest is 0, so the result is 200. Errors
    ''' here are not caught.
    ''' </summary>
    Public Shared Function Find_Previous_Due(ByVal Record_ID As Integer, _
                                            ByVal lvParm As ListView, _
                                            ByVal Connnayan_hospital As SqlCeConnection) As Integer
        Dim dtTable2 As New DataTable
        ' The mrd_no is read from the second item's third subitem, so the ListView must hold at
        ' least two items and that item at least three subitems.
        dtTable2 = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" & Replace(lvParm.Items(1).SubItems(2).Text, "'", "''") & "'"), Connnayan_hospital)
        Dim v As DataView = dtTable2.DefaultView
        ' ToTable(True, ...) keeps one row per distinct invoice number, so each invoice is counted
        ' once however many payments it has.
        Dim dt As DataTable = v.ToTable(True, "Invoice No")
        Dim dt2 As DataTable
        Dim Prev_Due_Amount As Integer = 0
        Dim Prev_Due As Integer

        For i As Integer = 0 To dt.Rows.Count - 1
            dt2 = New DataTable
            ' Newest row by id, ignoring Record_ID, so the row being edited does not count toward
            ' its own invoice's previous due.
            dt2 = MCP_CE.GetDataTable("Select Top 1 * from t_balance where invoice_no = '" & Replace(dt.Rows(i).Item(0).ToString(), "'", "''") & "' and id <> " & Record_ID & "  order by id desc", Connnayan_hospital)
            If dt2.Rows.Count > 0 Then
                Prev_Due = Val(dt2.Rows(0).Item("balance"))
                ' Zero balances are skipped; adding them would not change the total.
                Select Case Prev_Due
                    Case Is <> 0
                        Prev_Due_Amount += Prev_Due
                End Select
            End If
        Next
        Return Prev_Due_Amount
    End Function
    ''' <summary>
    ''' Same sum as Find_Remaining_Balance but with Invoice_No removed from the distinct invoice
    ''' list first, giving the due carried by the other invoices.
    ''' </summary>
    Public Shared Function Find_Due_Except_this_Invoice(ByVal MRD_No As String, _
                                            ByVal Invoice_No As String, _
                                            ByVal Connnayan_hospital As SqlCeConnection) As Integer
        Dim dtTable As New DataTable
        dtTable = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" & Replace(MRD_No, "'", "''") & "'"), Connnayan_hospital)
        Dim v As DataView = dtTable.DefaultView
        Dim dt As DataTable = v.ToTable(True, "Invoice No")
        ' Walking backward means a row removed at once cannot shift an index still to be visited.
        For i As Integer = dt.Rows.Count - 1 To 0 Step -1
            If dt.Rows(i).Item(0) = Invoice_No = True Then
                dt.Rows(i).Delete()
            End If
        Next
        ' Commits the deletions so Rows.Count and the loop below see only the remaining invoices.
        dt.AcceptChanges()
        Dim dt2 As DataTable
        Dim Prev_Due_Amount As Integer = 0
        Dim Prev_Due As Integer
        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                dt2 = New DataTable
                dt2 = MCP_CE.GetDataTable("Select Top 1 * from t_balance where invoice_no = '" & Replace(dt.Rows(i).Item(0).ToString(), "'", "''") & "'  order by id desc", Connnayan_hospital)
                If dt2.Rows.Count > 0 Then
                    Prev_Due = Val(dt2.Rows(0).Item("balance"))
                    Select Case Prev_Due
                        Case Is <> 0
                            Prev_Due_Amount += Prev_Due
                    End Select
                End If
            Next
        End If
        Return Prev_Due_Amount
    End Function
    ''' <summary>
    ''' Total outstanding for an mrd_no: the newest balance of each of its distinct invoices, added
    ''' together. Example: latest balances 300, 0 and 120 give 420.
    ''' </summary>
    Public Shared Function Find_Remaining_Balance(ByVal MRD_No As String, _
                                   ByVal Connnayan_hospital As SqlCeConnection) As Integer
        Dim dtTable As New DataTable
        dtTable = MCP_CE.GetDataTable(STRSQL.t_balance(" where a.mrd_no = '" & Replace(MRD_No, "'", "''") & "'"), Connnayan_hospital)
        Dim v As DataView = dtTable.DefaultView
        Dim dt As DataTable = v.ToTable(True, "Invoice No")
        Dim dt2 As DataTable
        Dim Prev_Due_Amount As Integer = 0
        Dim Prev_Due As Integer
        For i As Integer = 0 To dt.Rows.Count - 1
            dt2 = New DataTable
            dt2 = MCP_CE.GetDataTable("Select Top 1 * from t_balance where invoice_no = '" & Replace(dt.Rows(i).Item(0).ToString(), "'", "''") & "' order by id desc", Connnayan_hospital)
            If dt2.Rows.Count > 0 Then
                Prev_Due = Val(dt2.Rows(0).Item("balance"))
                Select Case Prev_Due
                    Case Is <> 0
                        Prev_Due_Amount += Prev_Due
                End Select
            End If
        Next
        Return Prev_Due_Amount
    End Function
    ''' <summary>
    ''' Returns the balance on the newest t_balance row for one invoice, or 0 when the invoice has
    ''' no rows.
    ''' </summary>
    Public Shared Function Find_Remaining_Balance_Current_Invoice(ByVal invoice_no As String, _
                                    ByVal Connnayan_hospital As SqlCeConnection) As Integer
        Dim dt2 As DataTable
        Dim Prev_Due_Amount As Integer = 0
        Dim Prev_Due As Integer
        dt2 = New DataTable
        dt2 = MCP_CE.GetDataTable("Select Top 1 * from t_balance where invoice_no = '" & Replace(invoice_no, "'", "''") & "' order by id desc", Connnayan_hospital)
        If dt2.Rows.Count > 0 Then
            Prev_Due = Val(dt2.Rows(0).Item("balance"))
            Select Case Prev_Due
                Case Is <> 0
                    Prev_Due_Amount += Prev_Due
            End Select
        End If
        Return Prev_Due_Amount
    End Function
    ''' <summary>
    ''' Adds credit_amount over every t_balance row for the mrd_no and invoice pair, unlike the
    ''' functions above, which read only the newest row. Example: credits 100 and 250 give 350. Each
    ''' Val result is rounded into the Integer total at every step.
    ''' </summary>
    Public Shared Function Total_Amount_Paid(ByVal MRD_No As String, _
                                             ByVal Invoice_No As String, _
                                            ByVal Connnayan_hospital As SqlCeConnection) As Integer
        Dim Paid_Total As Integer = 0
        Dim dt As New DataTable
        dt = MCP_CE.GetDataTable("Select * from t_balance where mrd_no = '" & Replace(MRD_No, "'", "''") & "' and invoice_no = '" & Replace(Invoice_No, "'", "''") & "'", Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                Paid_Total = Paid_Total + Val(dt.Rows(i).Item("credit_amount"))
            Next
        End If
        Return Paid_Total
    End Function

End Class
