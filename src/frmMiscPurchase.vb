' Records a purchase of miscellaneous items from one supplier. Items are picked from a category's
' stock list or typed in, priced from their stored price categories, collected as rows of
' lvPurchasedItems, and saved together under one indent number. Each list row holds fifteen
' positional columns, and selection, saving, stock updates and price updates all read them back by
' index, so the column order must stay the same in all of them. Saving writes one item row per
' list row, and each item row triggers that item's stock and price updates; the register row with
' the totals is written after all item rows. All database work goes through the one form-level
' connection, which each step opens only if it is closed.
Imports System.Data.SqlServerCe

Public Class frmMiscPurchase
    ''' <summary>
    ''' Every lookup, query and insert below shares this connection. Callers open it only when its
    ''' state is Closed, and most inserts close it again afterwards, so the steps can run one after
    ''' another on the same object.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)

    ''' <summary>
    ''' Sets up the item grid, fills the lookup combos, proposes the next record id and indent
    ''' number, and lists the register entries for the selected purchase date.
    ''' </summary>
    Private Sub frmMiscPurchase_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        lvPurchasedItems_columns()

        ' Supplier entries come from the employee list, limited to the Supplier group. The key
        ' read back from each selected item is what gets stored as supplier_id.
        MCP_CE.Fill_Combo(cmbSupplierName, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Supplier'", Connnayan_hospital)
        MCP_CE.Fill_Combo(cmbUom, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)

        ' The same group list fills both the stock filter combo and the entry category combo.
        MCP_CE.Fill_Combo_Single_Item(cmbS_Category, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)

        MCP_CE.Fill_Combo_Single_Item(cmbItemCategory, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)

        txtRecordID.Text = MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing)
        txtIndentNo.Text = "I" + Format(MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing), "000")

        ' Register rows are matched to the picker's day by rendering the stored date with SQL
        ' style 106. That text is compared with the same day, month-name and year text built with
        ' the invariant culture, so the month abbreviation does not depend on the user's locale.
        clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" + dtpPurchaseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'", lvPurchaseRegister, Connnayan_hospital)
        ' Choosing index 1 rather than 0 raises cmbS_Category_SelectedIndexChanged, which fills
        ' lstGroupItems with that category's stock. With one entry or none, the list stays empty.
        If cmbS_Category.Items.Count > 1 Then cmbS_Category.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Declares the fifteen columns that every other method reads by position: 0 serial, 4 supplier
    ''' id, 7 retail quantity per unit, 9 and 10 unit rate and MRP, 11 and 12 piece rate and MRP, 13
    ''' units bought and 14 amount.
    ''' </summary>
    Sub lvPurchasedItems_columns()
        lvPurchasedItems.View = View.Details
        lvPurchasedItems.GridLines = True
        lvPurchasedItems.FullRowSelect = True
        lvPurchasedItems.Columns.Add("Serial", 50)
        lvPurchasedItems.Columns.Add("Category", 80)
        lvPurchasedItems.Columns.Add("Item Code", 80)
        lvPurchasedItems.Columns.Add("Item Name", 80)
        lvPurchasedItems.Columns.Add("Supplier ID", 80)
        lvPurchasedItems.Columns.Add("Supplier Name", 80)
        lvPurchasedItems.Columns.Add("UOM", 80)
        lvPurchasedItems.Columns.Add("Retail Quantity Per Unit", 80)
        lvPurchasedItems.Columns.Add("Price Category", 80)
        lvPurchasedItems.Columns.Add("Rate / Unit", 80)
        lvPurchasedItems.Columns.Add("MRP / Unit", 80)
        lvPurchasedItems.Columns.Add("Rate / Pcs", 80)
        lvPurchasedItems.Columns.Add("MRP / Pcs", 80)
        lvPurchasedItems.Columns.Add("Unit Purchased", 80)
        lvPurchasedItems.Columns.Add("Amount", 80)
        lvPurchasedItems.Items.Clear()
    End Sub
    ''' <summary>
    ''' Builds one row from the entry fields in the column order above, adds its amount to the
    ''' running grand total, clears the entry fields and renumbers the serial column. The supplier
    ''' and UOM combos must hold a selected KeyValuePair, because their key and value are read from
    ''' SelectedItem, not from the typed text.
    ''' </summary>
    Sub Add_Item_To_List()
        Dim f(14) As String
        ' The serial is left blank here and filled in by the renumbering loop at the end.
        f(0) = ""
        f(1) = cmbItemCategory.Text
        f(2) = txtItemCode.Text
        f(3) = txtItemName.Text
        f(4) = CType(cmbSupplierName.SelectedItem, System.Collections.Generic.KeyValuePair(Of String, String)).Key
        f(5) = CType(cmbSupplierName.SelectedItem, System.Collections.Generic.KeyValuePair(Of String, String)).Value
        f(6) = CType(cmbUom.SelectedItem, System.Collections.Generic.KeyValuePair(Of String, String)).Value
        ' Column 7 receives the quantity per unit of the UOM combo's Key (the unit's id). The save
        ' steps read this column back as uom_qty and as the retail multiplier for stock.
        f(7) = MCP_CE.Qty_Per_Unit(CType(cmbUom.SelectedItem, KeyValuePair(Of String, String)).Key, Connnayan_hospital)
        f(8) = cmbPriceCat.Text
        f(9) = txtRatePerUnit.Text
        f(10) = txtMRPPerUnit.Text
        f(11) = txtRatePerPcs.Text
        f(12) = txtMRPPerPcs.Text
        f(13) = txtQuantity.Text
        f(14) = txtAmount.Text
        Dim nvLitem As New ListViewItem(f)
        lvPurchasedItems.Items.Add(nvLitem)

        ' Val treats blank text as 0, so the first row starts from 0. For example, a total of 250
        ' plus an amount of 80 becomes 330.
        LK_Grand_Total.Text = Val(LK_Grand_Total.Text) + Val(txtAmount.Text)

        ' Clear leaves the supplier combo as it is, so the next rows default to the same supplier.
        Clear()

        ' Serials are rewritten for every row as 1 to n, so they always match row positions. The
        ' save step stores this text as each item's serial.
        Dim i As Integer
        For i = 0 To lvPurchasedItems.Items.Count - 1
            lvPurchasedItems.Items(i).SubItems(0).Text = CType(i + 1, String)
        Next
    End Sub
    ''' <summary>
    ''' Empties only the per-item entry fields. The supplier, totals, payment fields and indent
    ''' number are kept for the next row.
    ''' </summary>
    Sub Clear()
        cmbItemCategory.Text = ""
        txtItemCode.Text = ""
        txtItemName.Text = ""
        cmbUom.Text = ""
        cmbPriceCat.Text = ""
        txtRatePerUnit.Text = ""
        txtMRPPerUnit.Text = ""
        txtRatePerPcs.Text = ""
        txtMRPPerPcs.Text = ""
        txtQuantity.Text = ""
        txtAmount.Text = ""
    End Sub
    ''' <summary>
    ''' Copies the chosen row back into the entry fields. Columns 0, 4 and 7 are not copied: the
    ''' serial depends on position, and the supplier id and quantity per unit are read again from
    ''' the combos' selected items when a row is added.
    ''' </summary>
    Private Sub lvPurchasedItems_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvPurchasedItems.SelectedIndexChanged
        If lvPurchasedItems.SelectedItems.Count <> 0 Then
            Dim item As ListViewItem = lvPurchasedItems.SelectedItems(0)
            cmbItemCategory.Text = item.SubItems(1).Text
            txtItemCode.Text = item.SubItems(2).Text
            txtItemName.Text = item.SubItems(3).Text
            ' Supplier and UOM are restored by their display text, so each combo selects an entry
            ' only when that text matches one of its items.
            cmbSupplierName.Text = item.SubItems(5).Text
            cmbUom.Text = item.SubItems(6).Text
            cmbPriceCat.Text = item.SubItems(8).Text
            txtRatePerUnit.Text = item.SubItems(9).Text
            txtMRPPerUnit.Text = item.SubItems(10).Text
            txtRatePerPcs.Text = item.SubItems(11).Text
            txtMRPPerPcs.Text = item.SubItems(12).Text
            txtQuantity.Text = item.SubItems(13).Text
            txtAmount.Text = item.SubItems(14).Text
            item = Nothing
        End If
    End Sub
    Private Sub cmbS_Category_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbS_Category.SelectedIndexChanged
        ' Fills lstGroupItems with the chosen category's stock rows, ordered by serial. Single
        ' quotes in the category are doubled so they stay inside the SQL string literal.
        clsLV.t_miscellaneous_stock("where a.item_category = '" + Replace(cmbS_Category.Text, "'", "''") + "' order by a.serial", lstGroupItems, Connnayan_hospital)
    End Sub
    ''' <summary>
    ''' Loads a stock item into the entry fields and lists its price categories. Column positions in
    ''' the stock list are: 1 category, 3 code, 4 name, 5 UOM, 6 default retail quantity per unit, 7
    ''' unit stock and 8 retail stock.
    ''' </summary>
    Private Sub lstGroupItems_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstGroupItems.SelectedIndexChanged
        If lstGroupItems.SelectedItems.Count <> 0 Then
            Dim item As ListViewItem = lstGroupItems.SelectedItems(0)

            ' Rates are cleared first, so the previous item's values cannot remain when this item
            ' has no price rows.
            txtRatePerUnit.Text = ""
            txtMRPPerUnit.Text = ""
            txtRatePerPcs.Text = ""
            txtMRPPerPcs.Text = ""
            cmbItemCategory.Text = item.SubItems(1).Text
            txtItemCode.Text = item.SubItems(3).Text
            txtItemName.Text = item.SubItems(4).Text
            cmbUom.Text = item.SubItems(5).Text

            LK_A_Unit_Stock.Text = item.SubItems(7).Text
            LK_A_Retail_Stock.Text = item.SubItems(8).Text

            ' This default is the divisor Refresh_Stock_Bal uses to turn the new retail stock back
            ' into units.
            txtDefRetailQtyPerUnit.Text = item.SubItems(6).Text

            cmbPriceCat.Items.Clear()

            Dim dt As New DataTable
            Dim i As Integer
            ' Price rows are fetched by the item's category and code, with quotes doubled. Each
            ' row's "Price Category" value becomes one combo entry.
            dt = MCP_CE.GetDataTable(STRSQL.t_miscellaneous_price(" where a.item_category = '" + Replace(item.SubItems(1).Text, "'", "''") + "' and  a.item_code = '" + Replace(item.SubItems(3).Text, "'", "''") + "'"), Connnayan_hospital)
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    cmbPriceCat.Items.Add(dt.Rows(i)("Price Category"))
                Next
                ' Selecting the last category raises cmbPriceCat_SelectedIndexChanged, which loads
                ' that category's rates and recalculates stock and amount. If the item has no
                ' price rows, nothing is selected and the rate boxes stay blank.
                cmbPriceCat.SelectedIndex = cmbPriceCat.Items.Count - 1
            End If
            item = Nothing
        End If
    End Sub
    Private Sub cmbUom_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbUom.SelectedIndexChanged
        ' Index 0 is treated as no selection and blanks the details text. Any other entry shows
        ' its retail quantity per unit, for example Retail Quantity / Unit = 10.
        If cmbUom.SelectedIndex > 0 Then
            Dim QtyPerUnit As Integer = MCP_CE.Qty_Per_Unit(CType(cmbUom.SelectedItem, System.Collections.Generic.KeyValuePair(Of String, String)).Key, Connnayan_hospital)
            txtUOM_Details.Text = "Retail Quantity / Unit = " + CType(QtyPerUnit, String)
        Else
            txtUOM_Details.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Looks up the price row for the current category, item code and price category number, and
    ''' fills the four rate boxes from the first match before refreshing stock and amount. If
    ''' nothing matches, the boxes stay blank and Refresh_Stock_Bal does not run.
    ''' </summary>
    Private Sub cmbPriceCat_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPriceCat.SelectedIndexChanged
        txtRatePerUnit.Text = ""
        txtMRPPerUnit.Text = ""
        txtRatePerPcs.Text = ""
        txtMRPPerPcs.Text = ""

        Dim dt As New DataTable
        ' Val reads the leading number of the combo text. The invariant culture keeps any decimal
        ' separator as a period inside the SQL.
        dt = MCP_CE.GetDataTable("Select * from t_miscellaneous_price where item_category = '" + Replace(cmbItemCategory.Text, "'", "''") + "' and item_code = '" + Replace(txtItemCode.Text, "'", "''") + "' and price_cat = " + Val(cmbPriceCat.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) + "", Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            Dim i As Integer = 0
            txtRatePerUnit.Text = CType(dt.Rows(i)("cost_per_unit"), String)
            txtMRPPerUnit.Text = CType(dt.Rows(i)("mrp_per_unit"), String)
            txtRatePerPcs.Text = CType(dt.Rows(i)("cost_per_pcs"), String)
            txtMRPPerPcs.Text = CType(dt.Rows(i)("mrp_per_pcs"), String)

            Refresh_Stock_Bal()
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the projected stock labels and the line amount from the quantity box. Retail
    ''' stock grows by the quantity times the selected UOM's quantity per unit, and the unit figure
    ''' is that total divided by the item's default retail quantity per unit. For example, retail
    ''' stock 40, quantity 3 and 10 per unit give 70 retail and 7 units; at a rate of 25 the amount
    ''' is 75.
    ''' </summary>
    Sub Refresh_Stock_Bal()
        ' Any exception from the lookups or conversions is discarded, so typing a quantity never
        ' shows an error. Outputs not yet written keep their previous values.
        Try
            Dim qty_per_unit As Integer = MCP_CE.Qty_Per_Unit(CType(cmbUom.SelectedItem, System.Collections.Generic.KeyValuePair(Of String, String)).Key, Connnayan_hospital)

            Dim Curr_Retail_Qty As Integer = Val(txtDefRetailQtyPerUnit.Text)

            Dim New_Stock As Integer = Val(LK_A_Retail_Stock.Text) + Val(Val(txtQuantity.Text) * qty_per_unit)
            LK_New_Unit_Stock.Text = Math.Round(New_Stock / Curr_Retail_Qty, 2)
            LK_New_Retail_Stock.Text = New_Stock

            txtAmount.Text = Val(txtRatePerUnit.Text) * Val(txtQuantity.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds a row only when Validate_Entry passes every required-field check.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        If Validate_Entry() = True Then
            Add_Item_To_List()
        End If
    End Sub
    ''' <summary>
    ''' Every edit to the quantity recomputes the stock projections and the amount.
    ''' </summary>
    Private Sub txtQuantity_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtQuantity.TextChanged
        Refresh_Stock_Bal()
    End Sub
    ''' <summary>
    ''' Digits-only key filter. Enter moves focus onward and is not blocked, because it is a control
    ''' character. Any other key that is neither a digit nor a control key is swallowed, so a
    ''' decimal point or minus sign cannot be typed here.
    ''' </summary>
    Private Sub txtAmountPaid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmountPaid.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then btnSave.Focus()
        If ((Not (Char.IsDigit(e.KeyChar))) AndAlso (Not (Char.IsControl(e.KeyChar)))) Then e.Handled = True
    End Sub
    Private Sub txtDiscount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiscount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtDue.Focus()
        If ((Not (Char.IsDigit(e.KeyChar))) AndAlso (Not (Char.IsControl(e.KeyChar)))) Then e.Handled = True
    End Sub
    Private Sub txtDue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDue.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then btnSave.Focus()
        If ((Not (Char.IsDigit(e.KeyChar))) AndAlso (Not (Char.IsControl(e.KeyChar)))) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Passes when the grand total label has any text at all. Only the length is checked, so a
    ''' total of 0 still passes.
    ''' </summary>
    Function Check_LK_Grand_Total() As Boolean
        Dim RowCount As Integer = LK_Grand_Total.Text.Length
        If RowCount > 0 Then
            err1.SetError(LK_Grand_Total, String.Empty)
            Return True
        Else
            err1.SetError(LK_Grand_Total, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtAmountPaid() As Boolean
        Dim RowCount As Integer = txtAmountPaid.Text.Length
        If RowCount > 0 Then
            err1.SetError(txtAmountPaid, String.Empty)
            Return True
        Else
            err1.SetError(txtAmountPaid, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Checks the total first, then the amount paid. A failing total returns Nothing, which a
    ''' Boolean function returns as False, and the amount-paid error is not updated in that case.
    ''' </summary>
    Function Validate_GrandTotal() As Boolean
        If Check_LK_Grand_Total() = True Then
            If Check_txtAmountPaid() = True Then
                Return True
            Else : Return False
            End If
        Else
            Return Nothing
        End If
    End Function
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Save_Data()
    End Sub
    ''' <summary>
    ''' Writes every list row first, each followed by its stock and price updates, then the register
    ''' row that summarises them. After that it resets the form and proposes the next id and indent
    ''' number. The register insert reads the same indent number and list count that the item rows
    ''' used, so the list is cleared only after it.
    ''' </summary>
    Sub Save_Data()
        If Validate_GrandTotal() = True Then
            Dim i As Integer
            ' Each item insert catches and shows its own errors, so a failing row does not stop
            ' the remaining rows or the register insert.
            For i = 0 To lvPurchasedItems.Items.Count - 1
                Insert_into_t_purchase_miscellaneous_items(i)
            Next

            Insert_t_purchase_register()
            MsgBox("Record Save")
            MCP.ClearAll(Me)
            lvPurchasedItems.Items.Clear()
            ' A fresh max id is read after the save, so the next indent number follows the
            ' register row just written.
            txtRecordID.Text = MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing)
            txtIndentNo.Text = "I" + Format(MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing), "000")

            clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" + dtpPurchaseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'", lvPurchaseRegister, Connnayan_hospital)
        End If
    End Sub
    ''' <summary>
    ''' Writes the register row. The supplier comes from the combo's selected KeyValuePair, the item
    ''' count from the list and the purchase value from the grand total label. Discount and due pass
    ''' through Val, so blank boxes are stored as 0.
    ''' </summary>
    Sub Insert_t_purchase_register()
        Try
            Dim cmd As New SqlCeCommand
            cmd.CommandText = "Insert into t_purchase_register(purchase_date, supplier_id, supplier_name, serial, indent_no, item_type, item_purchased, purchase_value, amount_paid, discount, due) Values (@purchase_date, @supplier_id, @supplier_name, @serial, @indent_no, @item_type, @item_purchased, @purchase_value, @amount_paid, @discount, @due)"
            cmd.Connection = Connnayan_hospital
            With cmd.Parameters
                .AddWithValue("@purchase_date", dtpPurchaseDate.Value)
                .AddWithValue("@supplier_id", CType(cmbSupplierName.SelectedItem, System.Collections.Generic.KeyValuePair(Of String, String)).Key)
                .AddWithValue("@supplier_name", CType(cmbSupplierName.SelectedItem, System.Collections.Generic.KeyValuePair(Of String, String)).Value)
                ' The serial comes from MCP_CE.GetCountPlus1 over register rows with the same
                ' purchase day and supplier id.
                .AddWithValue("@serial", MCP_CE.GetCountPlus1("t_purchase_register", " where CONVERT(nvarchar(15), purchase_date, 106) = '" + dtpPurchaseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "' And supplier_id = '" + Replace(CType(cmbSupplierName.SelectedItem, System.Collections.Generic.KeyValuePair(Of String, String)).Key, "'", "''") + "'", Connnayan_hospital))
                .AddWithValue("@indent_no", txtIndentNo.Text)
                .AddWithValue("@item_type", "Miscellaneous")
                .AddWithValue("@item_purchased", lvPurchasedItems.Items.Count)
                .AddWithValue("@purchase_value", LK_Grand_Total.Text)
                .AddWithValue("@amount_paid", txtAmountPaid.Text)
                .AddWithValue("@discount", Val(txtDiscount.Text))
                .AddWithValue("@due", Val(txtDue.Text))
            End With
            ' The shared connection can still be open after a stock update, so it is opened only
            ' when closed, and closed once this insert completes.
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    Sub Insert_into_t_purchase_mdiscellaneous_items(ByVal i As Integer)
        Try
            Dim cmd As New SqlCeCommand
            cmd.CommandText = "Insert into t_purchase_miscellaneous_items(indent_no, item_category, item_code, item_name, supplier_name, uom, purchase_rate, mrp, quantity, amount) Values (@indent_no, @item_category, @item_code, @item_name, @supplier_name, @uom, @purchase_rate, @mrp, @quantity, @amount)"
            cmd.Connection = Connnayan_hospital
            With cmd.Parameters
                .AddWithValue("@indent_no", txtIndentNo.Text)
                .AddWithValue("@item_category", lvPurchasedItems.Items(i).SubItems(1).Text)
                .AddWithValue("@item_code", lvPurchasedItems.Items(i).SubItems(2).Text)
                .AddWithValue("@item_name", lvPurchasedItems.Items(i).SubItems(3).Text)
                .AddWithValue("@supplier_name", lvPurchasedItems.Items(i).SubItems(5).Text)
                .AddWithValue("@uom", lvPurchasedItems.Items(i).SubItems(6).Text)
                .AddWithValue("@purchase_rate", lvPurchasedItems.Items(i).SubItems(9).Text)
                .AddWithValue("@mrp", lvPurchasedItems.Items(i).SubItems(10).Text)
                .AddWithValue("@quantity", lvPurchasedItems.Items(i).SubItems(13).Text)
                .AddWithValue("@amount", lvPurchasedItems.Items(i).SubItems(14).Text)
            End With
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()

            Update_t_miscellaneous_stock(i)
            Update_t_miscellaneous_price(i)
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts the list row at position i, copying its positional columns into the item table
    ''' together with the form's indent number and purchase date. It then applies the same row to
    ''' stock and prices. Those two updates run only if ExecuteNonQuery did not throw, because they
    ''' sit after it in the same Try.
    ''' </summary>
    Sub Insert_into_t_purchase_miscellaneous_items(ByVal i As Integer)
        Try
            Dim cmd As New SqlCeCommand
            cmd.CommandText = "Insert into t_purchase_miscellaneous_items(indent_no, purchase_date, serial, item_category, item_code, item_name, supplier_id, supplier_name, uom, uom_qty, purchase_rate, mrp, quantity, amount) Values (@indent_no, @purchase_date, @serial, @item_category, @item_code, @item_name, @supplier_id, @supplier_name, @uom, @uom_qty, @purchase_rate, @mrp, @quantity, @amount)"
            cmd.Connection = Connnayan_hospital
            With cmd.Parameters
                .AddWithValue("@indent_no", txtIndentNo.Text)
                .AddWithValue("@purchase_date", dtpPurchaseDate.Value)
                .AddWithValue("@serial", lvPurchasedItems.Items(i).SubItems(0).Text)
                .AddWithValue("@item_category", lvPurchasedItems.Items(i).SubItems(1).Text)
                .AddWithValue("@item_code", lvPurchasedItems.Items(i).SubItems(2).Text)
                .AddWithValue("@item_name", lvPurchasedItems.Items(i).SubItems(3).Text)
                .AddWithValue("@supplier_id", lvPurchasedItems.Items(i).SubItems(4).Text)
                .AddWithValue("@supplier_name", lvPurchasedItems.Items(i).SubItems(5).Text)
                .AddWithValue("@uom", lvPurchasedItems.Items(i).SubItems(6).Text)
                .AddWithValue("@uom_qty", lvPurchasedItems.Items(i).SubItems(7).Text)
                .AddWithValue("@purchase_rate", lvPurchasedItems.Items(i).SubItems(9).Text)
                .AddWithValue("@mrp", lvPurchasedItems.Items(i).SubItems(10).Text)
                .AddWithValue("@quantity", lvPurchasedItems.Items(i).SubItems(13).Text)
                .AddWithValue("@amount", lvPurchasedItems.Items(i).SubItems(14).Text)
            End With
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()

            Update_t_miscellaneous_stock(i)
            Update_t_miscellaneous_price(i)
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Adds the purchased units to the item's stock row, matched by category and code. Unit stock
    ''' grows by the quantity and retail stock by the quantity times the row's quantity per unit.
    ''' For example, 5 units and 50 pieces plus 2 units at 12 per unit become 7 and 74. If the item
    ''' has no stock row, nothing is written.
    ''' </summary>
    Sub Update_t_miscellaneous_stock(ByVal i As Integer)
        Try
            Dim dt As New DataTable
            ' The same where clause is used to read the balances and to update them, so both act
            ' on the same rows.
            Dim criteria As String = " where item_category = '" + Replace(lvPurchasedItems.Items(i).SubItems(1).Text, "'", "''") + "' and item_code = '" + Replace(lvPurchasedItems.Items(i).SubItems(2).Text, "'", "''") + "'"
            dt = MCP_CE.GetDataTable(STRSQL.t_miscellaneous_stock(criteria), Connnayan_hospital)
            Dim noOfRows As Integer = dt.Rows.Count
            If noOfRows > 0 Then
                Dim unit_stock As Integer = Val(dt.Rows(0)("Unit Stock Balance")) + Val(lvPurchasedItems.Items(i).SubItems(13).Text)
                Dim retail_stock As Integer = Val(dt.Rows(0)("Retail Stock Balance")) + (Val(lvPurchasedItems.Items(i).SubItems(13).Text) * Val(lvPurchasedItems.Items(i).SubItems(7).Text))

                ' Balances are written into the SQL as whole numbers, because storing a Val result
                ' in an Integer rounds any fraction.
                Dim cmd As New SqlCeCommand("Update t_miscellaneous_stock SET " + " unit_stock_bal = " + CType(unit_stock, String) + ", retail_stock_bal = " + CType(retail_stock, String) + criteria, Connnayan_hospital)
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a new price category for the item unless its exact UOM, unit cost and unit MRP already
    ''' exist. With no price rows, the new category is 1. Otherwise it is one above the highest, so
    ''' categories 1 and 2 plus a new cost lead to category 3.
    ''' </summary>
    Sub Update_t_miscellaneous_price(ByVal i As Integer)
        Try
            Dim dt As New DataTable
            Dim criteria As String = " where a.item_category =  '" + Replace(lvPurchasedItems.Items(i).SubItems(1).Text, "'", "''") + "' and a.item_code = '" + Replace(lvPurchasedItems.Items(i).SubItems(2).Text, "'", "''") + "'"
            dt = MCP_CE.GetDataTable(STRSQL.t_miscellaneous_price(criteria), Connnayan_hospital)
            Dim noOfRows As Integer = dt.Rows.Count
            If noOfRows > 0 Then
                ' Counts price rows whose UOM, cost per unit and MRP per unit equal the list row's
                ' columns 6, 9 and 10. The list's text is converted for the two numeric
                ' comparisons.
                Dim row_count As Integer = (From row In dt.AsEnumerable() Where row.Field(Of String)("UOM") = lvPurchasedItems.Items(i).SubItems(6).Text And row.Field(Of Integer)("Cost Per Unit") = lvPurchasedItems.Items(i).SubItems(9).Text And row.Field(Of Integer)("MRP Per Unit") = lvPurchasedItems.Items(i).SubItems(10).Text).ToList().Count
                ' Only a count of exactly one skips the insert. A count of zero, or of more than
                ' one matching row, adds a new category.
                Select Case row_count
                    Case 1
                        Exit Sub
                    Case Else  'Data_count = 0 because no data matches filter criteria
                        Dim MaxPriceCat As Integer = dt.Compute("MAX([Price Category])", String.Empty)
                        Insert_into_t_miscellaneous_price(i, MaxPriceCat + 1)
                End Select
            Else
                Insert_into_t_miscellaneous_price(i, 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one price row from the list row's rates. Profit per unit is MRP minus cost, for
    ''' example 120 - 100 = 20, and profit per piece is computed the same way from columns 12 and
    ''' 11. Blank text counts as 0.
    ''' </summary>
    Sub Insert_into_t_miscellaneous_price(ByVal i As Integer, ByVal price_cat As Integer)
        Try
            Dim cmd As New SqlCeCommand
            cmd.CommandText = "Insert into t_miscellaneous_price(item_category, item_code, item_name, uom, uom_quantity, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@item_category, @item_code, @item_name, @uom, @uom_quantity, @price_cat, @cost_per_unit, @mrp_per_unit, @profit_per_unit, @cost_per_pcs, @mrp_per_pcs, @profit_per_pcs)"
            cmd.Connection = Connnayan_hospital
            With cmd.Parameters
                .AddWithValue("@item_category", lvPurchasedItems.Items(i).SubItems(1).Text)
                .AddWithValue("@item_code", lvPurchasedItems.Items(i).SubItems(2).Text)
                .AddWithValue("@item_name", lvPurchasedItems.Items(i).SubItems(3).Text)
                .AddWithValue("@uom", lvPurchasedItems.Items(i).SubItems(6).Text)
                .AddWithValue("@uom_quantity", lvPurchasedItems.Items(i).SubItems(7).Text)
                .AddWithValue("@price_cat", price_cat)
                .AddWithValue("@cost_per_unit", lvPurchasedItems.Items(i).SubItems(9).Text)
                .AddWithValue("@mrp_per_unit", lvPurchasedItems.Items(i).SubItems(10).Text)
                .AddWithValue("@profit_per_unit", Val(lvPurchasedItems.Items(i).SubItems(10).Text) - Val(lvPurchasedItems.Items(i).SubItems(9).Text))
                .AddWithValue("@cost_per_pcs", lvPurchasedItems.Items(i).SubItems(11).Text)
                .AddWithValue("@mrp_per_pcs", lvPurchasedItems.Items(i).SubItems(12).Text)
                .AddWithValue("@profit_per_pcs", Val(lvPurchasedItems.Items(i).SubItems(12).Text) - Val(lvPurchasedItems.Items(i).SubItems(11).Text))
            End With
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
        Catch ex As Exception
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the form and reloads the lookups and proposals the same way Load does. It skips the
    ''' column setup because the grid already has its columns, and adding them again would duplicate
    ''' them.
    ''' </summary>
    Private Sub btn_Refresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)

        MCP_CE.Fill_Combo(cmbSupplierName, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Supplier'", Connnayan_hospital)
        MCP_CE.Fill_Combo(cmbUom, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)
        MCP_CE.Fill_Combo_Single_Item(cmbS_Category, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)
        MCP_CE.Fill_Combo_Single_Item(cmbItemCategory, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)

        txtRecordID.Text = MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing)
        txtIndentNo.Text = "I" + Format(MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing), "000")

        clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" + dtpPurchaseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'", lvPurchaseRegister, Connnayan_hospital)

        If cmbS_Category.Items.Count > 1 Then cmbS_Category.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Enter moves through the fields in order: indent number, date, category, code, name,
    ''' supplier, then UOM. The rate boxes continue the chain to MRP, quantity and amount.
    ''' </summary>
    Private Sub txtIndentNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIndentNo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then dtpPurchaseDate.Focus()
    End Sub
    Private Sub cmbItemCategory_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbItemCategory.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtItemCode.Focus()
    End Sub
    Private Sub txtItemCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtItemName.Focus()
    End Sub
    Private Sub txtItemName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then cmbSupplierName.Focus()
    End Sub
    Private Sub cmbSupplierName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbSupplierName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then cmbUom.Focus()
    End Sub
    Private Sub txtRatePerUnit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRatePerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtMRPPerUnit.Focus()
        If ((Not (Char.IsDigit(e.KeyChar))) AndAlso (Not (Char.IsControl(e.KeyChar)))) Then e.Handled = True
    End Sub
    Private Sub txtMRPPerUnit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMRPPerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtQuantity.Focus()
        If ((Not (Char.IsDigit(e.KeyChar))) AndAlso (Not (Char.IsControl(e.KeyChar)))) Then e.Handled = True
    End Sub
    Private Sub txtQuantity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQuantity.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtAmount.Focus()
        If ((Not (Char.IsDigit(e.KeyChar))) AndAlso (Not (Char.IsControl(e.KeyChar)))) Then e.Handled = True
    End Sub
    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        If ((Not (Char.IsDigit(e.KeyChar))) AndAlso (Not (Char.IsControl(e.KeyChar)))) Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Each required-field check shows "This field is required." next to an empty control and
    ''' clears that error once the control has text. Whitespace counts as text.
    ''' </summary>
    Function Check_txtIndentNo() As Boolean
        Dim RowCount As Integer = txtIndentNo.Text.Length
        If RowCount > 0 Then
            err1.SetError(txtIndentNo, String.Empty)
            Return True
        Else
            err1.SetError(txtIndentNo, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbItemCategory() As Boolean
        Dim RowCount As Integer = cmbItemCategory.Text.Length
        If RowCount > 0 Then
            err1.SetError(cmbItemCategory, String.Empty)
            Return True
        Else
            err1.SetError(cmbItemCategory, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtItemCode() As Boolean
        Dim RowCount As Integer = txtItemCode.Text.Length
        If RowCount > 0 Then
            err1.SetError(txtItemCode, String.Empty)
            Return True
        Else
            err1.SetError(txtItemCode, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtItemName() As Boolean
        Dim RowCount As Integer = txtItemName.Text.Length
        If RowCount > 0 Then
            err1.SetError(txtItemName, String.Empty)
            Return True
        Else
            err1.SetError(txtItemName, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbSupplierName() As Boolean
        Dim RowCount As Integer = cmbSupplierName.Text.Length
        If RowCount > 0 Then
            err1.SetError(cmbSupplierName, String.Empty)
            Return True
        Else
            err1.SetError(cmbSupplierName, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbUom() As Boolean
        Dim RowCount As Integer = cmbUom.Text.Length
        If RowCount > 0 Then
            err1.SetError(cmbUom, String.Empty)
            Return True
        Else
            err1.SetError(cmbUom, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtPurchaseRate() As Boolean
        Dim RowCount As Integer = txtRatePerUnit.Text.Length
        If RowCount > 0 Then
            err1.SetError(txtRatePerUnit, String.Empty)
            Return True
        Else
            err1.SetError(txtRatePerUnit, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtMrp() As Boolean
        Dim RowCount As Integer = txtMRPPerUnit.Text.Length
        If RowCount > 0 Then
            err1.SetError(txtMRPPerUnit, String.Empty)
            Return True
        Else
            err1.SetError(txtMRPPerUnit, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtQuantity() As Boolean
        Dim RowCount As Integer = txtQuantity.Text.Length
        If RowCount > 0 Then
            err1.SetError(txtQuantity, String.Empty)
            Return True
        Else
            err1.SetError(txtQuantity, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtAmount() As Boolean
        Dim RowCount As Integer = txtAmount.Text.Length
        If RowCount > 0 Then
            err1.SetError(txtAmount, String.Empty)
            Return True
        Else
            err1.SetError(txtAmount, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Runs the checks in form order and stops at the first failure, so only that field's error
    ''' mark is updated. A failing indent number returns Nothing, which the Boolean function returns
    ''' as False.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtIndentNo() = True Then
            If Check_cmbItemCategory() = True Then
                If Check_txtItemCode() = True Then
                    If Check_txtItemName() = True Then
                        If Check_cmbSupplierName() = True Then
                            If Check_cmbUom() = True Then
                                If Check_txtPurchaseRate() = True Then
                                    If Check_txtMrp() = True Then
                                        If Check_txtQuantity() = True Then
                                            If Check_txtAmount() = True Then
                                                Return True
                                            Else : Return False
                                            End If
                                        Else : Return False
                                        End If
                                    Else : Return False
                                    End If
                                Else : Return False
                                End If
                            Else : Return False
                            End If
                        Else : Return False
                        End If
                    Else : Return False
                    End If
                Else : Return False
                End If
            Else : Return False
            End If
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Due is recomputed as grand total minus amount paid minus discount whenever the paid or
    ''' discount box changes. For example, 500 - (300 + 50) = 150.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtAmountPaid.TextChanged
        txtDue.Text = Val(LK_Grand_Total.Text) - (Val(txtAmountPaid.Text) + Val(txtDiscount.Text))
    End Sub
    Private Sub txtDiscount_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDiscount.TextChanged
        txtDue.Text = Val(LK_Grand_Total.Text) - (Val(txtAmountPaid.Text) + Val(txtDiscount.Text))
    End Sub
    ''' <summary>
    ''' This button runs Save_Data, exactly as btnSave does.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Add.Click
        Save_Data()
    End Sub
    ''' <summary>
    ''' Clears the form through MCP.ClearAll without reloading the lookups or proposing a new indent
    ''' number.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
    End Sub
    Private Sub btn_close_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub
End Class
