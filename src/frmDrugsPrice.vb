' Maintains per-batch drug prices in a SQL Server Compact database, with unit figures and retail
' per-piece figures side by side. The search list holds drug batches, filtered by code, name,
' "Price Not Set" or package. Picking a batch there fills the form in Add mode and shows that
' batch's existing price rows in the price list. Picking a price row switches lbl_Mode to "Edit /
' Delete", and lbl_Mode_TextChanged then enables Edit and Delete. Add, Edit, Delete and Cancel all
' clear the form and call Refresh_LV, and every query goes through the one connection field.
Imports System.Data.SqlServerCe
Public Class frmDrugsPrice
    ''' <summary>
    ''' Shared by every query in the form and built from MCP.cn when the form is created. VB names
    ''' are case-insensitive, so connnayan_hospital elsewhere is this same field.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)
    ''' <summary>
    ''' Puts the form back in Add mode and reloads both lists. The search list shows only batches
    ''' whose price_updated is NULL, and the price list gets an empty filter. It runs on Load and
    ''' after each save, edit, delete and cancel.
    ''' </summary>
    Public Sub Refresh_LV()
        ' Setting this text raises lbl_Mode_TextChanged, which disables Edit and Delete.
        lbl_Mode.Text = "Add"
        ' Shows a proposed id for display only. The "000" format pads to three digits, so 7 shows
        ' as "007" and 1234 stays "1234". The insert in btn_Add_Click does not send an id column.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_drugs_price", Connnayan_hospital, Nothing), "000")
        clsLV.Drugs_List(" where a.price_updated is NULL", lvSearchDrugsList, connnayan_hospital)
        clsLV.t_drugs_price("", lvDrugsList, connnayan_hospital)
    End Sub
    ''' <summary>
    ''' Each change first clears and disables the package combo. Only "Drugs Used with Package"
    ''' loads packages and enables it again. Any other text leaves the search list as it was. An
    ''' exception here is caught and nothing is shown.
    ''' </summary>
    Private Sub cmbAlphabet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlphabet.SelectedIndexChanged
        Try
            cmbPackages.Text = ""
            cmbPackages.Enabled = False
            Select Case cmbAlphabet.Text
                Case "Price Not Set"
                    clsLV.Drugs_List(" where a.price_updated is NULL", lvSearchDrugsList, connnayan_hospital)
                Case "Drugs Used with Package"
                    ' cmbPackages_SelectedIndexChanged later reads the Key of the chosen item as
                    ' the package code.
                    MCP_CE.Fill_Combo(cmbPackages, "package_code", "package_name", "m_package_list", "", connnayan_hospital)
                    cmbPackages.Enabled = True
            End Select
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Both lists are filtered by exact drug code on every keystroke. Single quotes are doubled, so
    ''' a code O'1 becomes 'O''1' inside the SQL literal. An empty box gives the filter drug_code =
    ''' ''.
    ''' </summary>
    Private Sub txtSearchDrugCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchDrugCode.TextChanged

        clsLV.Drugs_List(" where a.drug_code  = '" & txtSearchDrugCode.Text.Replace("'", "''") & "'", lvSearchDrugsList, connnayan_hospital)
        clsLV.t_drugs_price(" where a.drug_code  = '" & txtSearchDrugCode.Text.Replace("'", "''") & "'", lvDrugsList, connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Does a substring match with LIKE '%text%' and filters only the search list; the price list
    ''' keeps its current contents.
    ''' </summary>
    Private Sub txtSearchDrugName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchDrugName.TextChanged

        clsLV.Drugs_List(" where a.drug_name Like '%" & txtSearchDrugName.Text.Replace("'", "''") & "%'", lvSearchDrugsList, connnayan_hospital)
    End Sub
    ''' <summary>
    ''' Prepares a new price for the chosen batch. It clears the six price boxes and lists only that
    ''' batch's existing prices. The subitem positions 0 to 8 depend on the column order of
    ''' clsLV.Drugs_List, and position 6 is not read.
    ''' </summary>
    Private Sub lvSearchDrugsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSearchDrugsList.SelectedIndexChanged

        ' The event also fires when the selection is cleared; the count is then 0 and nothing
        ' changes.
        If lvSearchDrugsList.SelectedItems.Count <> 0 Then

            Dim lvi As ListViewItem = lvSearchDrugsList.SelectedItems(0)
            ' Forces Add mode even if a price row was being edited, so Edit and Delete are
            ' disabled again.
            lbl_Mode.Text = "Add"

            ' These boxes are cleared before new entry. Clearing the MRP boxes leaves the profit
            ' boxes alone, because the TextChanged handlers only recompute on non-empty text.
            txtCostPerUnit.Text = ""
            txtMRP_per_Unit.Text = ""
            txt_Profit_Per_Unit.Text = ""
            txtRetail_Cost.Text = ""
            txtRetail_MRP.Text = ""
            txtRetail_Profit.Text = ""
            clsLV.t_drugs_price(" where a.drug_code = '" & lvi.SubItems(1).Text.Replace("'", "''") & "' and  a.batch_no = '" & lvi.SubItems(3).Text.Replace("'", "''") & "'", lvDrugsList, connnayan_hospital)


            ' Replaces the proposed id from Refresh_LV with the batch row's first column. The
            ' insert never uses this value.
            txtRecordID.Text = lvi.SubItems(0).Text

            txtDrugCode.Text = lvi.SubItems(1).Text
            txtDrugName.Text = lvi.SubItems(2).Text
            txtBatchNo.Text = lvi.SubItems(3).Text

            cmbManufacturer.Text = lvi.SubItems(4).Text
            ' Add and Edit read cmbUOM.SelectedItem as a key/value pair, not its text, so this
            ' unit text must match an item in the list.
            cmbUOM.Text = lvi.SubItems(5).Text
            txtUnitStockBal.Text = lvi.SubItems(7).Text
            txt_Retail_Stock_Bal.Text = lvi.SubItems(8).Text
            ' Proposes the next price category for this code and batch from GetCountPlus1 over
            ' t_drugs_price. The "0" format adds no padding, so a returned 3 shows as "3".
            txtPrice_cat.Text = Format(MCP_CE.GetCountPlus1("t_drugs_price", " where drug_code = '" & lvi.SubItems(1).Text.Replace("'", "''") & "' and  batch_no = '" & lvi.SubItems(3).Text.Replace("'", "''") & "'", connnayan_hospital), "0")

            ' Moves the cursor to the first price box, where the Enter chain through the price
            ' fields starts.
            txtCostPerUnit.Focus()
            lvi = Nothing
        End If
    End Sub


    Private Sub cmbUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUOM.SelectedIndexChanged
        If cmbUOM.SelectedIndex > 0 Then
            ' The Key is the unit's id, per the Fill_Combo call on Load. Index 0 counts as no
            ' selection and clears the details.
            txtUOM_Details.Text = "Retail Quantity / Unit = " & MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), connnayan_hospital)
        Else
            txtUOM_Details.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Reloads the lists and mode but does not clear the entry boxes.
    ''' </summary>
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        Refresh_LV()
    End Sub
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Refresh_LV runs after clearAll so the mode text and proposed id are set again on the
        ' cleared form.
        clearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This is the only place Edit and Delete are switched; any mode text other than exactly "Edit
    ''' / Delete" disables both.
    ''' </summary>
    Private Sub lbl_Mode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Mode.TextChanged
        Select Case lbl_Mode.Text
            Case "Edit / Delete"

                btn_Edit.Enabled = True
                btn_Delete.Enabled = True
            Case Else

                btn_Edit.Enabled = False
                btn_Delete.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Saves a new price row only when Validate_Entry finds all twelve required fields non-empty.
    ''' Price values go in as text parameters, and conversion is left to the database.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try



            If Validate_Entry() = True Then
                Dim cmd = New SqlCeCommand()
                ' id is not among the inserted columns, so the number shown in txtRecordID is not
                ' written.
                cmd.CommandText = "Insert into t_drugs_price(drug_code, drug_name, batch_no, manufacturer, uom, uom_qty, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@drug_code, @drug_name, @batch_no, @manufacturer, @uom, @uom_qty, @price_cat, @cost_per_unit, @mrp_per_unit, @profit_per_unit, @cost_per_pcs, @mrp_per_pcs, @profit_per_pcs)"
                cmd.Connection = connnayan_hospital

                With cmd.Parameters
                    .AddWithValue("@drug_code", txtDrugCode.Text)
                    .AddWithValue("@drug_name", txtDrugName.Text)
                    .AddWithValue("@batch_no", txtBatchNo.Text)
                    .AddWithValue("@manufacturer", cmbManufacturer.Text)
                    ' The Value is unit_name and the Key is the unit's id, whose quantity per unit
                    ' is looked up. This follows the field order passed to Fill_Combo on Load.
                    .AddWithValue("@uom", CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Value)
                    ' The quantity per unit is looked up at save time and stored in the row. A
                    ' later change to the unit's quantity does not change rows already saved.
                    .AddWithValue("@uom_qty", MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), connnayan_hospital))
                    .AddWithValue("@price_cat", txtPrice_cat.Text)
                    .AddWithValue("@cost_per_unit", txtCostPerUnit.Text)
                    .AddWithValue("@mrp_per_unit", txtMRP_per_Unit.Text)
                    .AddWithValue("@profit_per_unit", txt_Profit_Per_Unit.Text)
                    .AddWithValue("@cost_per_pcs", txtRetail_Cost.Text)
                    .AddWithValue("@mrp_per_pcs", txtRetail_MRP.Text)
                    .AddWithValue("@profit_per_pcs", txtRetail_Profit.Text)
                End With


                ' Opens the connection only when it is closed, so both the insert and the flag
                ' update run on one open connection.
                If connnayan_hospital.State = ConnectionState.Closed Then connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                ' Setting price_updated takes the batch out of the "Price Not Set" filter used by
                ' Refresh_LV. If the insert throws, control jumps to Catch and this update does
                ' not run.
                Dim cmd2 = New SqlCeCommand("Update t_drugs SET  price_updated = '1' where  drug_code = @drug_code and batch_no = @batch_no", connnayan_hospital)
                cmd2.Parameters.AddWithValue("@drug_code", txtDrugCode.Text)
                cmd2.Parameters.AddWithValue("@batch_no", txtBatchNo.Text)
                cmd2.ExecuteNonQuery()

                ' Skipped when a command throws; the State check at the start of the next save
                ' then finds the connection already open and reuses it.
                connnayan_hospital.Close()
                MsgBox("Record Save")
                clearAll(Me)
                Call Refresh_LV()
            End If
        Catch ex As Exception
            ' Shows the message followed by the full exception text, including the stack trace.
            MsgBox(ex.Message & ex.ToString)

        End Try
    End Sub
    ''' <summary>
    ''' Overwrites every column of the row whose id is in txtRecordID, which
    ''' lvDrugsList_SelectedIndexChanged sets. Unlike Add, it does not call Validate_Entry and does
    ''' not touch t_drugs.price_updated.
    ''' </summary>
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            Dim command = New SqlCeCommand()
            ' The id is appended as literal SQL text, so txtRecordID must hold a number for the
            ' statement to parse. All other values are parameters.
            command.CommandText = "UPDATE t_drugs_price  SET  drug_code=  @drug_code,drug_name=  @drug_name,batch_no=  @batch_no,manufacturer=  @manufacturer,uom=  @uom,uom_qty=  @uom_qty,price_cat=  @price_cat,cost_per_unit=  @cost_per_unit,mrp_per_unit=  @mrp_per_unit,profit_per_unit=  @profit_per_unit,cost_per_pcs=  @cost_per_pcs,mrp_per_pcs=  @mrp_per_pcs,profit_per_pcs=  @profit_per_pcs where id = " & txtRecordID.Text & ""
            command.Connection = connnayan_hospital

            With command.Parameters
                .AddWithValue("@drug_code", txtDrugCode.Text)
                .AddWithValue("@drug_name", txtDrugName.Text)
                .AddWithValue("@batch_no", txtBatchNo.Text)
                .AddWithValue("@manufacturer", cmbManufacturer.Text)
                .AddWithValue("@uom", CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Value)
                ' Uses the same unit id lookup as Add, so cmbUOM needs a selected item from its
                ' Fill_Combo list.
                .AddWithValue("@uom_qty", MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), connnayan_hospital))
                .AddWithValue("@price_cat", txtPrice_cat.Text)
                .AddWithValue("@cost_per_unit", txtCostPerUnit.Text)
                .AddWithValue("@mrp_per_unit", txtMRP_per_Unit.Text)
                .AddWithValue("@profit_per_unit", txt_Profit_Per_Unit.Text)
                .AddWithValue("@cost_per_pcs", txtRetail_Cost.Text)
                .AddWithValue("@mrp_per_pcs", txtRetail_MRP.Text)
                .AddWithValue("@profit_per_pcs", txtRetail_Profit.Text)
            End With


            If connnayan_hospital.State = ConnectionState.Closed Then
                connnayan_hospital.Open()
            End If

            command.ExecuteNonQuery()

            connnayan_hospital.Close()
            MsgBox("Record updated successfully.")
            clearAll(Me)
            Call Refresh_LV()
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes by the id in txtRecordID. The mode check repeats the button's enabled state.
    ''' t_drugs.price_updated is left as it is, so the batch does not return to the "Price Not Set"
    ''' filter.
    ''' </summary>
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then

            MCP_CE.ExcuteQuery("delete from t_drugs_price where id = " & txtRecordID.Text & "", connnayan_hospital)
            clearAll(Me)
            Call Refresh_LV()
        End If
    End Sub


    ''' <summary>
    ''' Loads an existing price row for editing. Subitem positions 0 to 13 depend on the column
    ''' order of clsLV.t_drugs_price, and position 6 is not read. The stock balances come from a
    ''' separate t_drugs query by code and batch.
    ''' </summary>
    Private Sub lvDrugsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvDrugsList.SelectedIndexChanged

        If lvDrugsList.SelectedItems.Count <> 0 Then

            Dim lvi As ListViewItem = lvDrugsList.SelectedItems(0)
            ' Switching the mode first enables Edit and Delete through lbl_Mode_TextChanged.
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = lvi.SubItems(0).Text
            txtDrugCode.Text = lvi.SubItems(1).Text
            txtDrugName.Text = lvi.SubItems(2).Text
            txtBatchNo.Text = lvi.SubItems(3).Text

            cmbManufacturer.Text = lvi.SubItems(4).Text
            cmbUOM.Text = lvi.SubItems(5).Text
            txtPrice_cat.Text = lvi.SubItems(7).Text
            txtCostPerUnit.Text = lvi.SubItems(8).Text
            txtMRP_per_Unit.Text = lvi.SubItems(9).Text
            ' This runs after the MRP box is set, whose TextChanged recomputes profit as MRP minus
            ' cost. The stored profit then replaces that result, and the retail pair below works
            ' the same way.
            txt_Profit_Per_Unit.Text = lvi.SubItems(10).Text
            txtRetail_Cost.Text = lvi.SubItems(11).Text
            txtRetail_MRP.Text = lvi.SubItems(12).Text
            txtRetail_Profit.Text = lvi.SubItems(13).Text
            Dim dtDrugsStockprice As New DataTable
            dtDrugsStockprice = MCP_CE.GetDataTable(STRSQL.t_drugs(" where a.drug_code = '" & lvi.SubItems(1).Text.Replace("'", "''") & "' and a.batch_no = '" & lvi.SubItems(3).Text.Replace("'", "''") & "'"), connnayan_hospital)

            ' If no batch row matches, the stock boxes keep whatever they showed before.
            If dtDrugsStockprice.Rows.Count > 0 Then
                ' The column names with spaces must match the aliases in the query that
                ' STRSQL.t_drugs builds.
                txtUnitStockBal.Text = dtDrugsStockprice.Rows(0).Item("Unit Stock Balance")
                txt_Retail_Stock_Bal.Text = dtDrugsStockprice.Rows(0).Item("Retail Stock Balance")
            End If
            lvi = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The lists load before the combos. The manufacturer is saved by its text, so its company_code
    ''' key is not used in this form.
    ''' </summary>
    Private Sub frmDrugsPrice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Refresh_LV()
        MCP_CE.Fill_Combo(cmbManufacturer, "company_code", "company_name", "m_manufacturer_company", "", connnayan_hospital)
        MCP_CE.Fill_Combo(cmbUOM, "id", "unit_name", "m_medicine_unit", "", connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Lists the drugs that belong to the chosen package. A Key of "-1" does nothing. Any other key
    ''' reads the package's drug codes and turns them into an IN filter for the search list.
    ''' </summary>
    Private Sub cmbPackages_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPackages.SelectedIndexChanged
        If cmbPackages.Text.Length > 0 Then
            Dim DT As New DataTable
            Dim packcode As String = CType(cmbPackages.SelectedItem, KeyValuePair(Of String, String)).Key
            Select Case packcode
                Case "-1"

                Case Else
                    DT = MCP_CE.GetDataTable(STRSQL.t_drugs_with_packages(" where package_code = '" & packcode.Replace("'", "''") & "'"), connnayan_hospital)
                    Dim str As New System.Text.StringBuilder
                    ' Quotes each code, doubles embedded quotes and separates items with commas,
                    ' with no comma after the last. For example, codes A1 and B'2 give
                    ' 'A1','B''2'.
                    For r As Integer = 0 To DT.Rows.Count - 1
                        Select Case r
                            Case DT.Rows.Count - 1
                                str.Append("'" & Convert.ToString(DT.Rows(r).Item("Drug Code")).Replace("'", "''") & "'")

                            Case Else
                                str.Append("'" & Convert.ToString(DT.Rows(r).Item("Drug Code")).Replace("'", "''") & "'" & ",")
                        End Select

                    Next
                    ' The text must be longer than 5 characters. No rows gives length 0 and is
                    ' skipped. A single code D001 gives 'D001', which is 6 characters and runs. A
                    ' single code of three characters or fewer is also skipped.
                    If str.ToString.Length > 5 Then
                        clsLV.Drugs_List(" where a.drug_code  IN (" & str.ToString & ")", lvSearchDrugsList, connnayan_hospital)
                    End If

            End Select
        End If

    End Sub
#Region "Key press Events"
    ''' <summary>
    ''' Pressing Enter moves focus in form order: code, name, batch, manufacturer, unit, price
    ''' category, cost, MRP, profit, retail cost, retail MRP and retail profit.
    ''' </summary>
    Private Sub txtDrugCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDrugCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtDrugName.Focus()
        End If
    End Sub

    Private Sub txtDrugName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDrugName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtBatchNo.Focus()
        End If
    End Sub

    Private Sub txtBatchNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchNo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbManufacturer.Focus()
        End If
    End Sub

    Private Sub cmbManufacturer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbManufacturer.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbUOM.Focus()
        End If
    End Sub

    Private Sub cmbUOM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbUOM.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPrice_cat.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Digits and control characters such as Backspace and Enter pass through. Every other key,
    ''' including '.' and '-', is dropped by setting Handled, so typed values are whole numbers.
    ''' </summary>
    Private Sub txtPrice_cat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice_cat.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCostPerUnit.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Uses the same digit-only filter as the price category, so a decimal point cannot be typed
    ''' here.
    ''' </summary>
    Private Sub txtCostPerUnit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCostPerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMRP_per_Unit.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.Handled = True

        End If
    End Sub

    Private Sub txtMRP_per_Unit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMRP_per_Unit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txt_Profit_Per_Unit.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.Handled = True

        End If
    End Sub
    Private Sub txt_Profit_Per_Unit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Profit_Per_Unit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRetail_Cost.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtRetail_Cost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRetail_Cost.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRetail_MRP.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtRetail_MRP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRetail_MRP.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRetail_Profit.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.Handled = True

        End If
    End Sub
    ''' <summary>
    ''' This is the last field in the Enter chain, so Enter moves focus nowhere. Only the digit
    ''' filter applies.
    ''' </summary>
    Private Sub txtRetail_Profit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRetail_Profit.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.Handled = True

        End If
    End Sub
#End Region
#Region "Validation of fields"
    ''' <summary>
    ''' Each Check_ function sets or clears the err1 message on its control and returns whether the
    ''' text is non-empty. The returned 1 and 0 become True and False. Text made only of spaces
    ''' counts as filled.
    ''' </summary>
    Public Function Check_txtDrugCode() As Boolean

        If txtDrugCode.Text.Length > 0 Then
            err1.SetError(txtDrugCode, String.Empty)
            Return 1
        Else
            err1.SetError(txtDrugCode, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txtDrugName() As Boolean

        If txtDrugName.Text.Length > 0 Then
            err1.SetError(txtDrugName, String.Empty)
            Return 1
        Else
            err1.SetError(txtDrugName, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txtBatchNo() As Boolean

        If txtBatchNo.Text.Length > 0 Then
            err1.SetError(txtBatchNo, String.Empty)
            Return 1
        Else
            err1.SetError(txtBatchNo, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_cmbManufacturer() As Boolean

        If cmbManufacturer.Text.Length > 0 Then
            err1.SetError(cmbManufacturer, String.Empty)
            Return 1
        Else
            err1.SetError(cmbManufacturer, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_cmbUOM() As Boolean

        If cmbUOM.Text.Length > 0 Then
            err1.SetError(cmbUOM, String.Empty)
            Return 1
        Else
            err1.SetError(cmbUOM, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txtPrice_cat() As Boolean

        If txtPrice_cat.Text.Length > 0 Then
            err1.SetError(txtPrice_cat, String.Empty)
            Return 1
        Else
            err1.SetError(txtPrice_cat, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txtCostPerUnit() As Boolean

        If txtCostPerUnit.Text.Length > 0 Then
            err1.SetError(txtCostPerUnit, String.Empty)
            Return 1
        Else
            err1.SetError(txtCostPerUnit, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txtMRP_per_Unit() As Boolean

        If txtMRP_per_Unit.Text.Length > 0 Then
            err1.SetError(txtMRP_per_Unit, String.Empty)
            Return 1
        Else
            err1.SetError(txtMRP_per_Unit, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txt_Profit_Per_Unit() As Boolean

        If txt_Profit_Per_Unit.Text.Length > 0 Then
            err1.SetError(txt_Profit_Per_Unit, String.Empty)
            Return 1
        Else
            err1.SetError(txt_Profit_Per_Unit, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txtRetail_Cost() As Boolean

        If txtRetail_Cost.Text.Length > 0 Then
            err1.SetError(txtRetail_Cost, String.Empty)
            Return 1
        Else
            err1.SetError(txtRetail_Cost, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txtRetail_MRP() As Boolean

        If txtRetail_MRP.Text.Length > 0 Then
            err1.SetError(txtRetail_MRP, String.Empty)
            Return 1
        Else
            err1.SetError(txtRetail_MRP, "This field is required.")
            Return 0
        End If
    End Function
    Public Function Check_txtRetail_Profit() As Boolean

        If txtRetail_Profit.Text.Length > 0 Then
            err1.SetError(txtRetail_Profit, String.Empty)
            Return 1
        Else
            err1.SetError(txtRetail_Profit, "This field is required.")
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Checks run in form order and stop at the first empty field, so only that field gets a new
    ''' error message. Later fields keep whatever message they had from earlier calls.
    ''' </summary>
    Public Function Validate_Entry() As Boolean
        If Check_txtDrugCode() Then
            If Check_txtDrugName() Then
                If Check_txtBatchNo() Then
                    If Check_cmbManufacturer() Then
                        If Check_cmbUOM() Then
                            If Check_txtPrice_cat() Then
                                If Check_txtCostPerUnit() Then
                                    If Check_txtMRP_per_Unit() Then
                                        If Check_txt_Profit_Per_Unit() Then
                                            If Check_txtRetail_Cost() Then
                                                If Check_txtRetail_MRP() Then
                                                    If Check_txtRetail_Profit() Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                Else
                                                    Return False
                                                End If
                                            Else
                                                Return False
                                            End If
                                        Else
                                            Return False
                                        End If
                                    Else
                                        Return False
                                    End If
                                Else
                                    Return False
                                End If
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
#End Region

    ''' <summary>
    ''' Recomputes profit per unit whenever the MRP text is non-empty. Val reads the leading number,
    ''' and empty text counts as 0. For example, MRP 120 and cost 95 give 25. Changing the cost
    ''' afterwards does not recompute the profit.
    ''' </summary>
    Private Sub txtMRP_per_Unit_TextChanged(sender As Object, e As EventArgs) Handles txtMRP_per_Unit.TextChanged
        If txtMRP_per_Unit.Text.Length > 0 Then
            txt_Profit_Per_Unit.Text = Val(txtMRP_per_Unit.Text) - Val(txtCostPerUnit.Text)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rule for the retail figures. For example, a retail MRP of 15 and a retail cost
    ''' of 11 give 4. Clearing the retail MRP leaves the last profit in place.
    ''' </summary>
    Private Sub txtRetail_MRP_TextChanged(sender As Object, e As EventArgs) Handles txtRetail_MRP.TextChanged
        If txtRetail_MRP.Text.Length > 0 Then
            txtRetail_Profit.Text = Val(txtRetail_MRP.Text) - Val(txtRetail_Cost.Text)
        End If
    End Sub
End Class
