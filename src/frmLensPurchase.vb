' Records a lens purchase. The user picks a lens from a search list, chooses a unit and a price
' category, and adds each line to a pending item list that keeps a running grand total. On save,
' every pending row is written as a stock entry; that write also raises the lens's stock balances
' and, when the rates are new, adds a price category. One purchase register row then closes the
' indent. The steps share three things: the pending list's fixed column positions, the on-screen
' stock labels, and one database connection.
Imports System.Data.SqlServerCe

Public Class frmLensPurchase

    ''' <summary>
    ''' Single connection shared by every query and command on the form. Each writer opens it only
    ''' if it is closed, because a step run before it may have left it open.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)

    ''' <summary>
    ''' Builds the pending-item grid with 13 columns, indexes 0 to 12. Every later SubItems lookup
    ''' depends on this order.
    ''' </summary>
    Sub lvPurchasedItems_columns()
        lvPurchasedItems.View = View.Details
        lvPurchasedItems.GridLines = True
        lvPurchasedItems.FullRowSelect = True
        lvPurchasedItems.Columns.Add("Serial", 50)
        lvPurchasedItems.Columns.Add("Lens Code", 100)
        lvPurchasedItems.Columns.Add("lens Name", 100)
        lvPurchasedItems.Columns.Add("Diopter", 60)
        lvPurchasedItems.Columns.Add("UOM", 60)
        lvPurchasedItems.Columns.Add("Quantity/Unit", 60)
        lvPurchasedItems.Columns.Add("Price Category", 60)
        lvPurchasedItems.Columns.Add("Rate / Unit", 60)
        lvPurchasedItems.Columns.Add("MRP / Unit", 60)
        lvPurchasedItems.Columns.Add("Rate / Pcs", 60)
        lvPurchasedItems.Columns.Add("MRP / Pcs", 60)
        lvPurchasedItems.Columns.Add("Unit Purchased", 60)
        lvPurchasedItems.Columns.Add("Amount", 60)

        ' Starts the grid empty, so loading the form never shows rows left from an earlier
        ' purchase.
        lvPurchasedItems.Items.Clear()

    End Sub

    Sub Add_Item_To_List()
        ' Column order is a contract. Later code reads SubItems by index: 1 code, 2 name, 3
        ' diopter, 4 UOM name, 5 retail quantity per unit (of the UOM item's Key), 7 rate per unit, 8
        ' MRP per unit, 9 rate per piece, 10 MRP per piece, 11 units purchased, 12 amount. The
        ' serial is left blank here and filled by the loop below.
        Dim lvItem As New ListViewItem(New String() {"", txtLensCode.Text, txtLensName.Text, _
                                                     cmbDiopter.Text, cmbUOM.Text, MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital), _
                                                     cmbPriceCat.Text, _
                                                     txtRatePerUnit.Text, txtMRPPerUnit.Text, _
                                                     txtRatePerPcs.Text, txtMRPPerPcs.Text, _
                                                     txtUnitPurchased.Text, txtAmount.Text})
        lvPurchasedItems.Items.Add(lvItem)
        ' Val treats empty or non-numeric text as 0, so the running total only ever grows by the
        ' numeric part of the amount. For example, a total of 500 plus an amount of 360 gives 860.
        LK_Grand_Total.Text = Val(LK_Grand_Total.Text) + Val(txtAmount.Text)

        ' Runs after the row is built, because the row reads the entry fields and the UOM
        ' selection that Clear wipes.
        Clear()

        ' Renumbers every row from 1 on each add. With three rows already listed, the new fourth
        ' row gets serial 4, and this serial is what the stock entry insert stores.
        For i = 0 To lvPurchasedItems.Items.Count - 1
            lvPurchasedItems.Items(i).SubItems(0).Text = i + 1
        Next

    End Sub

    ''' <summary>
    ''' Empties the single-item entry fields but leaves the supplier, indent number, grand total and
    ''' pending list untouched.
    ''' </summary>
    Sub Clear()
        txtLensCode.Text = ""
        txtLensName.Text = ""
        cmbDiopter.Text = ""
        cmbUOM.Text = ""
        cmbUOM.Text = ""
        cmbPriceCat.Text = ""
        txtRatePerUnit.Text = ""
        txtMRPPerUnit.Text = ""
        txtRatePerPcs.Text = ""
        txtMRPPerPcs.Text = ""
        txtUnitPurchased.Text = ""
        ' Clearing txtUnitPurchased fires its TextChanged, which recomputes txtAmount. Clearing
        ' txtAmount last makes sure that recomputed value does not survive.
        txtAmount.Text = ""
    End Sub

    ''' <summary>
    ''' Adds the entered item to the pending list only when every required field has text. Nothing
    ''' is written to the database here.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Validate_Entry() = True Then
            Add_Item_To_List()
        End If

    End Sub

    ''' <summary>
    ''' Copies the clicked pending row back into the entry fields for viewing. Column 5, the retail
    ''' quantity per unit, has no field and is not copied.
    ''' </summary>
    Private Sub lvPurchasedItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPurchasedItems.SelectedIndexChanged
        If lvPurchasedItems.SelectedItems.Count = 0 Then
        Else

            Dim selItem As ListViewItem = lvPurchasedItems.SelectedItems(0)
            txtLensCode.Text = selItem.SubItems(1).Text
            txtLensName.Text = selItem.SubItems(2).Text
            cmbDiopter.Text = selItem.SubItems(3).Text
            cmbUOM.Text = selItem.SubItems(4).Text
            cmbPriceCat.Text = selItem.SubItems(6).Text
            txtRatePerUnit.Text = selItem.SubItems(7).Text
            txtMRPPerUnit.Text = selItem.SubItems(8).Text
            txtRatePerPcs.Text = selItem.SubItems(9).Text
            txtMRPPerPcs.Text = selItem.SubItems(10).Text
            txtUnitPurchased.Text = selItem.SubItems(11).Text
            ' Set last on purpose. Assigning txtUnitPurchased above fires Refresh_Stock_Bal, which
            ' overwrites txtAmount, so this line restores the amount stored in the row.
            txtAmount.Text = selItem.SubItems(12).Text

        End If
    End Sub

    ''' <summary>
    ''' Prepares the form in order: the grid columns first, then the supplier and unit lists, the
    ''' next record id and indent number, the day's register, the diopter list and the full lens
    ''' stock list.
    ''' </summary>
    Private Sub frmLensPurchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lvPurchasedItems_columns()

        Fill_Combo(cmbSupplier, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Supplier'", Connnayan_hospital)
        ' The code reads each UOM item's Key as the unit's id, whose retail quantity per unit is
        ' looked up, and its display text as the unit name.
        Fill_Combo(cmbUOM, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)

        ' Next id is one past the table's current maximum, per GetMaxIDPlus1.
        txtRecordID.Text = GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing)
        ' Format with "000" pads to at least three digits. An id of 7 gives indent "I007"; an id
        ' of 1234 gives "I1234".
        txtIndent_No.Text = "I" + Format(GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing), "000")

        ' SQL style 106 renders a date as "dd mon yyyy". The picker date is formatted the same way
        ' with the invariant culture, so the month abbreviation matches whatever the regional
        ' settings are.
        clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpIndentDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", lvPurchaseRegister, Connnayan_hospital)

        Fill_Combo_Single_Item(cmbDiopter, "dioptor", "m_lens_diopter", "", Connnayan_hospital)
        clsLV.t_lens_dioptor_stock("", lvSearchLens, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Loads the stored rates for the chosen category of the current lens and diopter, then
    ''' recomputes the preview and the amount.
    ''' </summary>
    Private Sub cmbPriceCat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPriceCat.SelectedIndexChanged
        ' Blanked first, so a category with no stored row leaves empty rate fields instead of the
        ' previous category's rates.
        txtRatePerUnit.Text = ""
        txtMRPPerUnit.Text = ""
        txtRatePerPcs.Text = ""
        txtMRPPerPcs.Text = ""
        Dim dt As New DataTable
        ' The category is matched as a number: Val of empty text gives 0. Quotes in the code and
        ' diopter are doubled before they go into the SQL text.
        dt = GetDataTable("Select * from t_lens_price where lens_code = '" & txtLensCode.Text.Replace("'", "''") & "' and diopter = '" & cmbDiopter.Text.Replace("'", "''") & "' and price_cat = " & Val(cmbPriceCat.Text) & "", Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            With dt
                Dim i = 0
                ' Only the first returned row is used if several match.
                txtRatePerUnit.Text = .Rows(i)("cost_per_unit")
                txtMRPPerUnit.Text = .Rows(i)("mrp_per_unit")
                txtRatePerPcs.Text = .Rows(i)("cost_per_pcs")
                txtMRPPerPcs.Text = .Rows(i)("mrp_per_pcs")
            End With
        End If

        ' Called last so the amount uses the rate per unit just loaded.
        Refresh_Stock_Bal()

    End Sub

    ''' <summary>
    ''' Previews the stock after this purchase. Example: retail stock 20, 3 units bought of a UOM
    ''' holding 10 pieces, default pieces per unit 10. The new retail stock is 20 + 3 × 10 = 50 and
    ''' the new unit stock is 50 / 10 = 5. At a rate of 120 per unit the amount becomes 3 × 120 =
    ''' 360.
    ''' </summary>
    Sub Refresh_Stock_Bal()
        ' Any exception, such as a non-numeric unit key, is swallowed. The labels and amount then
        ' keep their old values for every line after the one that failed.
        Try
            Dim selItem1 As KeyValuePair(Of String, String) = CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String))
            ' Pieces per unit come from the selected UOM, while the divisor below comes from the
            ' lens's default quantity. The two can differ.
            Dim uom As Integer = MCP_CE.Qty_Per_Unit(CInt(selItem1.Key), Connnayan_hospital)
            Dim rtl_qty_per_unit As Integer = Val(txtDefRetailQtyPerUnit.Text)
            Dim new_retail_stock As Integer = Val(LK_A_Retail_Stock.Text) + Val(txtUnitPurchased.Text) * uom
            ' "/" gives a floating result, which is rounded to 2 places for display. Example: 45 /
            ' 10 shows 4.5.
            LK_New_Unit_Stock.Text = Math.Round(new_retail_stock / rtl_qty_per_unit, 2)
            LK_New_Retail_Stock.Text = new_retail_stock
            ' The amount is per unit, not per piece: rate per unit times units purchased.
            txtAmount.Text = Val(txtRatePerUnit.Text) * Val(txtUnitPurchased.Text)


        Catch ex As Exception

        End Try
       
    End Sub
    ''' <summary>
    ''' Enter moves to Save. The filter below passes only digits and control keys, so a decimal
    ''' point or minus sign cannot be typed here.
    ''' </summary>
    Private Sub txtAmountPaid_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmountPaid.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnSave.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to the due field. Only whole-number discounts can be typed.
    ''' </summary>
    Private Sub txtDiscount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiscount.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtDue.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtDue_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDue.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnSave.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks only that the label text is non-empty; its value is not inspected.
    ''' </summary>
    Function Check_LK_Grand_Total() As Boolean

        Dim k As Integer = LK_Grand_Total.Text.Length
        If (k > 0) Then
            err1.SetError(LK_Grand_Total, String.Empty)
            Return True
        Else
            err1.SetError(LK_Grand_Total, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtAmountPaid() As Boolean

        Dim k As Integer = txtAmountPaid.Text.Length
        If (k > 0) Then
            err1.SetError(txtAmountPaid, String.Empty)
            Return True
        Else
            err1.SetError(txtAmountPaid, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' When the grand total check fails, no Return runs and the function falls to its end, giving
    ''' the default False.
    ''' </summary>
    Public Function Validate_GrandTotal() As Boolean
        If (Check_LK_Grand_Total() = True) Then
            If (Check_txtAmountPaid() = True) Then
                Return True
            Else
                Return False
            End If
        Else
        End If
    End Function

    ''' <summary>
    ''' Saves the whole purchase; each pending row was only held on screen until now.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save_Data()
    End Sub

    ''' <summary>
    ''' Writes the pending rows first and the register row last. Each row's insert handles its own
    ''' errors, so one failed row shows a message and the loop moves on to the next.
    ''' </summary>
    Sub Save_Data()
        If Validate_GrandTotal() = True Then
            ' Rows are written in list order, so their serials go to the database as 1 to n.
            For i = 0 To lvPurchasedItems.Items.Count - 1
                Insert_t_lensstock_entry(i)
            Next
            ' Runs even when the list is empty; item_purchased is then 0.
            Insert_t_purchase_register()
            err1.SetError(txtLensCode, String.Empty)

            MsgBox("Record Save")
            ' The confirmation shows whenever validation passed, because the insert methods report
            ' their failures themselves and do not rethrow.
            ClearAll(Me)
            lvPurchasedItems.Items.Clear()

            ' Re-reads the next id only after the register insert, so the new indent number
            ' follows the one just saved.
            txtRecordID.Text = GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing)
            txtIndent_No.Text = "I" + Format(GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing), "000")

            clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpIndentDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", lvPurchaseRegister, Connnayan_hospital)

        End If

    End Sub

    ''' <summary>
    ''' Inserts the register row for this indent. It holds the supplier, item count, total, payment,
    ''' discount and due.
    ''' </summary>
    Sub Insert_t_purchase_register()
        Try
            Dim Comm1 As New SqlCeCommand
            With Comm1
                .CommandText = "Insert into t_purchase_register(purchase_date, " _
                                & "supplier_id, supplier_name, serial, indent_no, item_type, item_purchased, " _
                                & "purchase_value, amount_paid, discount, due) " _
                                & "Values (@purchase_date, @supplier_id, @supplier_name, @serial, " _
                                & "@indent_no, @item_type, @item_purchased, @purchase_value, " _
                                & "@amount_paid, @discount, @due)"
                .Connection = Connnayan_hospital
            End With
            Dim param As SqlCeParameterCollection = Comm1.Parameters
            With param
                .AddWithValue("@purchase_date", dtpIndentDate.Value)
                .AddWithValue("@supplier_id", CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Key)
                .AddWithValue("@supplier_name", CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Value)
                ' The per-day, per-supplier serial is taken from a count of existing register rows
                ' with the same purchase date and supplier, compared through the same style-106
                ' date text.
                .AddWithValue("@serial", GetCountPlus1("t_purchase_register", " where CONVERT(nvarchar(15), purchase_date, 106) = '" & dtpIndentDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' And supplier_id = '" & Replace(CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "'", Connnayan_hospital))
                .AddWithValue("@indent_no", txtIndent_No.Text)
                .AddWithValue("@item_type", "Lens")
                .AddWithValue("@item_purchased", lvPurchasedItems.Items.Count)
                ' Purchase value and amount paid are passed as raw text, while discount and due go
                ' through Val, where empty text becomes 0.
                .AddWithValue("@purchase_value", LK_Grand_Total.Text)
                .AddWithValue("@amount_paid", txtAmountPaid.Text)
                .AddWithValue("@discount", Val(txtDiscount.Text))
                .AddWithValue("@due", Val(txtDue.Text))
            End With

            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            Dim rowaff = Comm1.ExecuteNonQuery()

            Connnayan_hospital.Close()
        Catch ex As Exception
            ' Shows the message and the full exception text, then returns normally to Save_Data.
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Writes pending row i as a stock entry. Only if that insert succeeds does it raise the stock
    ''' balance and check the price table for the same row.
    ''' </summary>
    Sub Insert_t_lensstock_entry(ByVal i As Integer)
        Try
            Dim Comm1 As New SqlCeCommand
            With Comm1
                .CommandText = "Insert into t_lensstock_entry(indent_no, serial, purchase_date, lens_code, lens_name, supplier_id, supplier_name, dioptor, p_rate, mrp, uom, quantity_purchased, amount) Values (@indent_no, @serial, @purchase_date, @lens_code, @lens_name, @supplier_id, @supplier_name, @dioptor, @p_rate, @mrp, @uom, @quantity_purchased, @amount)"
                .Connection = Connnayan_hospital
            End With
            Dim param As SqlCeParameterCollection = Comm1.Parameters
            With param
                .AddWithValue("@indent_no", txtIndent_No.Text)
                ' The serial is the list number assigned in Add_Item_To_List.
                .AddWithValue("@serial", lvPurchasedItems.Items(i).SubItems(0).Text)
                .AddWithValue("@purchase_date", dtpIndentDate.Value)
                .AddWithValue("@lens_code", lvPurchasedItems.Items(i).SubItems(1).Text)
                .AddWithValue("@lens_name", lvPurchasedItems.Items(i).SubItems(2).Text)
                .AddWithValue("@supplier_id", CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Key)
                .AddWithValue("@supplier_name", CType(cmbSupplier.SelectedItem, KeyValuePair(Of String, String)).Value)
                .AddWithValue("@dioptor", lvPurchasedItems.Items(i).SubItems(3).Text)
                ' The stock entry keeps the per-unit rate and MRP (columns 7 and 8). The per-piece
                ' values are stored only through the price table.
                .AddWithValue("@p_rate", lvPurchasedItems.Items(i).SubItems(7).Text)
                .AddWithValue("@mrp", lvPurchasedItems.Items(i).SubItems(8).Text)
                .AddWithValue("@uom", lvPurchasedItems.Items(i).SubItems(4).Text)
                .AddWithValue("@quantity_purchased", lvPurchasedItems.Items(i).SubItems(11).Text)
                .AddWithValue("@amount", lvPurchasedItems.Items(i).SubItems(12).Text)
               
            End With

            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            Dim rowaff = Comm1.ExecuteNonQuery()

            Connnayan_hospital.Close()

            ' The connection was closed just above, and each of these calls reopens it as needed.
            ' Any exception in the insert skips both calls.
            Update_Lens_Stock(i)
            Update_Lens_Price(i)

        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds pending row i to the stored balances for its lens code and diopter. Example: a balance
    ''' of 4 units and 40 pieces, plus 2 units at 10 pieces each, becomes 6 and 60. When no stock
    ''' row exists for that pair, nothing changes.
    ''' </summary>
    Sub Update_Lens_Stock(ByVal i As Integer)
        Try

            Dim dt As New DataTable
            ' The query comes from STRSQL.t_lens_dioptor_stock, and its result is read below by
            ' the display column names "Unit Stock Balance" and "Retail Stock Balance".
            dt = GetDataTable(STRSQL.t_lens_dioptor_stock(" where a.lens_code = '" & lvPurchasedItems.Items(i).SubItems(1).Text.Replace("'", "''") & "' " _
                                                      & " and a.dioptor = '" & lvPurchasedItems.Items(i).SubItems(3).Text.Replace("'", "''") & "'"), Connnayan_hospital)

            Dim n As Integer = dt.Rows.Count

            If n > 0 Then
                Dim unit_stock As Integer = Val(dt.Rows(0)("Unit Stock Balance")) + Val(lvPurchasedItems.Items(i).SubItems(11).Text)
                ' Pieces added are units bought times the quantity per unit stored in column 5
                ' when the row was added, not the lens's default quantity.
                Dim retail_stock As Integer = Val(dt.Rows(0)("Retail Stock Balance")) + (Val(lvPurchasedItems.Items(i).SubItems(11).Text) * Val(lvPurchasedItems.Items(i).SubItems(5).Text))


                Dim comm As New SqlCeCommand("Update t_lens_dioptor_stock SET  unit_stock_balance = @unit_stock_balance" _
                                             & ", retail_stock_balance = @retail_stock_balance" _
                                             & "  where lens_code = @lens_code" _
                                             & "  and dioptor = @dioptor", Connnayan_hospital)
                comm.Parameters.AddWithValue("@unit_stock_balance", unit_stock)
                comm.Parameters.AddWithValue("@retail_stock_balance", retail_stock)
                comm.Parameters.AddWithValue("@lens_code", lvPurchasedItems.Items(i).SubItems(1).Text)
                comm.Parameters.AddWithValue("@dioptor", lvPurchasedItems.Items(i).SubItems(3).Text)

                ' The connection is left as it is after this update, which is why later writers
                ' test State before opening.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                Dim rowaff = comm.ExecuteNonQuery()

            End If
        Catch ex As Exception

            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps one price category per distinct set of UOM, cost per unit and MRP per unit for a lens
    ''' and diopter. A purchase at rates already on file adds nothing; new rates get the next
    ''' category number.
    ''' </summary>
    Sub Update_Lens_Price(ByVal i As Integer)
        Try

            Dim dt As New DataTable
            ' Existing rows are read through STRSQL.t_lens_price, using its display column names.
            dt = GetDataTable(STRSQL.t_lens_price(" where a.lens_code = '" & lvPurchasedItems.Items(i).SubItems(1).Text.Replace("'", "''") & "' " _
                                                  & " and a.diopter = '" & lvPurchasedItems.Items(i).SubItems(3).Text.Replace("'", "''") & "'"), Connnayan_hospital)
            Dim n As Integer = dt.Rows.Count

            If n > 0 Then
                ' Counts the stored rows whose UOM name, cost per unit and MRP per unit all equal
                ' this pending row's. The text values are converted to numbers for the comparison.
                Dim y As Integer = (From row In dt Where row.Field(Of String)("UOM") = lvPurchasedItems.Items(i).SubItems(4).Text And _
                                     row.Field(Of Integer)("Cost / Unit") = lvPurchasedItems.Items(i).SubItems(7).Text And _
                                     row.Field(Of Integer)("MRP / Unit") = lvPurchasedItems.Items(i).SubItems(8).Text).ToList.Count

                ' Example: categories 1 and 2 exist. If row 2 matches, y is 1 and nothing is
                ' inserted. If the cost differs, y is 0 and category 3 is added. Any count other
                ' than exactly one, including zero, takes the insert path.
                Select Case y
                    Case 1
                        Exit Sub
                    Case Else
                        ' The highest existing category plus one becomes the new category.
                        Dim Price_Cat As Integer = dt.Compute("MAX([Price Category])", "")
                        Insert_into_t_lens_price(i, Price_Cat + 1)
                End Select

            Else
                ' The first price for this lens and diopter pair gets category 1.
                Insert_into_t_lens_price(i, 1)

            End If

        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a price row from pending row i under the given category. The UOM quantity is taken
    ''' from column 5.
    ''' </summary>
    Sub Insert_into_t_lens_price(ByVal i As Integer, ByVal Price_Cat As Integer)
        Try
            Dim Comm1 As New SqlCeCommand
            With Comm1
                .CommandText = "Insert into t_lens_price(lens_code, lens_name, diopter, uom, " _
                                & "uom_qty, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, " _
                                & "cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@lens_code, " _
                                & "@lens_name, @diopter, @uom, @uom_qty, @price_cat, " _
                                & "@cost_per_unit, @mrp_per_unit, @profit_per_unit, @cost_per_pcs, " _
                                & "@mrp_per_pcs, @profit_per_pcs)"
                .Connection = Connnayan_hospital
            End With
            Dim param As SqlCeParameterCollection = Comm1.Parameters
            With param
                .AddWithValue("@lens_code", lvPurchasedItems.Items(i).SubItems(1).Text)
                .AddWithValue("@lens_name", lvPurchasedItems.Items(i).SubItems(2).Text)
                .AddWithValue("@diopter", lvPurchasedItems.Items(i).SubItems(3).Text)
                .AddWithValue("@uom", lvPurchasedItems.Items(i).SubItems(4).Text)
                .AddWithValue("@uom_qty", lvPurchasedItems.Items(i).SubItems(5).Text)
                .AddWithValue("@price_cat", Price_Cat)
                .AddWithValue("@cost_per_unit", lvPurchasedItems.Items(i).SubItems(7).Text)
                .AddWithValue("@mrp_per_unit", lvPurchasedItems.Items(i).SubItems(8).Text)
                ' Profit is MRP minus cost, per unit and per piece. A cost of 100 and an MRP of
                ' 150 store 50.
                .AddWithValue("@profit_per_unit", Val(lvPurchasedItems.Items(i).SubItems(8).Text) - Val(lvPurchasedItems.Items(i).SubItems(7).Text))
                .AddWithValue("@cost_per_pcs", lvPurchasedItems.Items(i).SubItems(9).Text)
                .AddWithValue("@mrp_per_pcs", lvPurchasedItems.Items(i).SubItems(10).Text)
                .AddWithValue("@profit_per_pcs", Val(lvPurchasedItems.Items(i).SubItems(10).Text) - Val(lvPurchasedItems.Items(i).SubItems(9).Text))
            End With


            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            Dim rowaff = Comm1.ExecuteNonQuery()

            Connnayan_hospital.Close()
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Every edit of the units recomputes the stock preview and the amount.
    ''' </summary>
    Private Sub txtUnitPurchased_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUnitPurchased.TextChanged
        Refresh_Stock_Bal()
    End Sub

    ''' <summary>
    ''' ClearAll resets the form's controls as that helper defines. The pending list is not cleared
    ''' explicitly here.
    ''' </summary>
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ClearAll(Me)
    End Sub

    Private Sub txtSearchLensbyCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchLensbyCode.TextChanged
        ' Exact match on the whole code, not a prefix; an empty box lists every lens again.
        Dim str As String = " where a.lens_code  = '" & txtSearchLensbyCode.Text.Replace("'", "''") & "'"
        If txtSearchLensbyCode.Text.Length = 0 Then str = ""
        clsLV.t_lens_dioptor_stock(str, lvSearchLens, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Like the code search, this matches the whole name exactly, and empty text lists every lens.
    ''' </summary>
    Private Sub txtSearchLensByName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchLensByName.TextChanged
        Dim str As String = " where a.lens_name  = '" & txtSearchLensByName.Text.Replace("'", "''") & "'"
        If txtSearchLensByName.Text.Length = 0 Then str = ""
        clsLV.t_lens_dioptor_stock(str, lvSearchLens, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Shows how many retail pieces one unit of the chosen UOM holds.
    ''' </summary>
    Private Sub cmbUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUOM.SelectedIndexChanged
        ' Index 0 gets no detail line, so only entries after the first show a quantity.
        If cmbUOM.SelectedIndex > 0 Then
            txtUOM_Details.Text = "Retail Quantity / Unit = " & MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital)
        Else
            txtUOM_Details.Text = ""
        End If
        
    End Sub

    ''' <summary>
    ''' Loads the clicked lens into the entry fields, with its current stock and its known price
    ''' categories.
    ''' </summary>
    Private Sub lvSearchLens_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSearchLens.SelectedIndexChanged
        If lvSearchLens.SelectedItems.Count = 0 Then
        Else
            ' Cleared first, so rates and units from the previous lens are not carried over.
            Clear()
            Dim selItem As ListViewItem = lvSearchLens.SelectedItems(0)
            txtLensCode.Text = selItem.SubItems(1).Text
            txtLensName.Text = selItem.SubItems(2).Text
            cmbDiopter.Text = selItem.SubItems(3).Text

            ' The stock labels are filled before the price categories are loaded, because
            ' selecting a category triggers Refresh_Stock_Bal, which reads these values.
            txtDefRetailQtyPerUnit.Text = selItem.SubItems(5).Text
            LK_A_Unit_Stock.Text = selItem.SubItems(6).Text
            LK_A_Retail_Stock.Text = selItem.SubItems(7).Text
            cmbUOM.Text = selItem.SubItems(4).Text

            ' The category list is rebuilt for each lens, since categories belong to a lens and
            ' diopter pair.
            cmbPriceCat.Items.Clear()
            Dim dt As New DataTable
            dt = GetDataTable(STRSQL.t_lens_price(" where lens_code = '" & selItem.SubItems(1).Text.Replace("'", "''") & "' and  diopter = '" & selItem.SubItems(3).Text.Replace("'", "''") & "'"), Connnayan_hospital)
            If dt.Rows.Count > 0 Then
                With dt
                    For i = 0 To .Rows.Count - 1
                    cmbPriceCat.Items.Add(.Rows(i)("Price Category"))
                    Next
                ' Selecting the last listed category fires cmbPriceCat_SelectedIndexChanged, which
                ' fills the rates. With no price rows the list stays empty and the rates stay
                ' blank.
                cmbPriceCat.SelectedIndex = cmbPriceCat.Items.Count - 1
                End With
            End If

        End If
    End Sub

    ''' <summary>
    ''' Due is the total minus payment and discount. A total of 1000 with 600 paid and 50 discount
    ''' gives 350; overpaying makes it negative.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        txtDue.Text = Val(LK_Grand_Total.Text) - (Val(txtAmountPaid.Text) + Val(txtDiscount.Text))
    End Sub

    ''' <summary>
    ''' Same formula as for the amount paid, so editing either field keeps the due current.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        txtDue.Text = Val(LK_Grand_Total.Text) - (Val(txtAmountPaid.Text) + Val(txtDiscount.Text))
    End Sub

    ''' <summary>
    ''' Enter walks the entry fields in order: indent number, lens code, lens name, supplier,
    ''' diopter, UOM, rate per unit, MRP per unit, rate per piece, MRP per piece, units purchased,
    ''' then amount.
    ''' </summary>
    Private Sub txtIndent_No_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIndent_No.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLensCode.Focus()
        End If
    End Sub

    Private Sub txtLensCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLensCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLensName.Focus()
        End If
    End Sub

    Private Sub txtLensName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLensName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbSupplier.Focus()
        End If
    End Sub

    Private Sub cmbSupplier_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbSupplier.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbDiopter.Focus()
        End If
    End Sub

    Private Sub cmbDiopter_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbDiopter.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbUOM.Focus()

        End If
    End Sub

    Private Sub cmbUOM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbUOM.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRatePerUnit.Focus()
        End If
    End Sub

    Private Sub txtRatePerUnit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRatePerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMRPPerUnit.Focus()
        End If
    End Sub

    Private Sub txtMRPPerUnit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMRPPerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRatePerPcs.Focus()
        End If
    End Sub

    Private Sub txtRatePerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRatePerPcs.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMRPPerPcs.Focus()
        End If
    End Sub

    Private Sub txtMRPPerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMRPPerPcs.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtUnitPurchased.Focus()
        End If
        ' Only this last price field blocks non-digit keys; the other three rate fields accept any
        ' text.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtUnitPurchased_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUnitPurchased.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtAmount.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Digits and control keys only. The amount is normally filled by Refresh_Stock_Bal rather than
    ''' typed.
    ''' </summary>
    Private Sub txtAmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress

        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Each Check_ function requires only non-empty text, so a single space passes. Each sets or
    ''' clears the error icon on its own control.
    ''' </summary>
    Function Check_txtIndent_No() As Boolean

        Dim k As Integer = txtIndent_No.Text.Length
        If (k > 0) Then
            err1.SetError(txtIndent_No, String.Empty)
            Return True
        Else
            err1.SetError(txtIndent_No, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtLensCode() As Boolean

        Dim k As Integer = txtLensCode.Text.Length
        If (k > 0) Then
            err1.SetError(txtLensCode, String.Empty)
            Return True
        Else
            err1.SetError(txtLensCode, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtLensName() As Boolean

        Dim k As Integer = txtLensName.Text.Length
        If (k > 0) Then
            err1.SetError(txtLensName, String.Empty)
            Return True
        Else
            err1.SetError(txtLensName, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbSupplier() As Boolean

        Dim k As Integer = cmbSupplier.Text.Length
        If (k > 0) Then
            err1.SetError(cmbSupplier, String.Empty)
            Return True
        Else
            err1.SetError(cmbSupplier, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbDiopter() As Boolean

        Dim k As Integer = cmbDiopter.Text.Length
        If (k > 0) Then
            err1.SetError(cmbDiopter, String.Empty)
            Return True
        Else
            err1.SetError(cmbDiopter, "This field is required.")
            Return False
        End If
    End Function

    Function Check_cmbUOM() As Boolean

        Dim k As Integer = cmbUOM.Text.Length
        If (k > 0) Then
            err1.SetError(cmbUOM, String.Empty)
            Return True
        Else
            err1.SetError(cmbUOM, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtRatePerUnit() As Boolean

        Dim k As Integer = txtRatePerUnit.Text.Length
        If (k > 0) Then
            err1.SetError(txtRatePerUnit, String.Empty)
            Return True
        Else
            err1.SetError(txtRatePerUnit, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtMRPPerUnit() As Boolean

        Dim k As Integer = txtMRPPerUnit.Text.Length
        If (k > 0) Then
            err1.SetError(txtMRPPerUnit, String.Empty)
            Return True
        Else
            err1.SetError(txtMRPPerUnit, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtRatePerPcs() As Boolean

        Dim k As Integer = txtRatePerPcs.Text.Length
        If (k > 0) Then
            err1.SetError(txtRatePerPcs, String.Empty)
            Return True
        Else
            err1.SetError(txtRatePerPcs, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtMRPPerPcs() As Boolean

        Dim k As Integer = txtMRPPerPcs.Text.Length
        If (k > 0) Then
            err1.SetError(txtMRPPerPcs, String.Empty)
            Return True
        Else
            err1.SetError(txtMRPPerPcs, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtUnitPurchased() As Boolean

        Dim k As Integer = txtUnitPurchased.Text.Length
        If (k > 0) Then
            err1.SetError(txtUnitPurchased, String.Empty)
            Return True
        Else
            err1.SetError(txtUnitPurchased, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtAmount() As Boolean

        Dim k As Integer = txtAmount.Text.Length
        If (k > 0) Then
            err1.SetError(txtAmount, String.Empty)
            Return True
        Else
            err1.SetError(txtAmount, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks the fields in order and stops at the first empty one, which gets the error icon. That
    ''' path reaches End Function without a Return, so it yields the default False.
    ''' </summary>
    Public Function Validate_Entry() As Boolean
        If (Check_txtIndent_No() = True) Then
            If (Check_txtLensCode() = True) Then
                If (Check_txtLensName() = True) Then
                    If (Check_cmbSupplier() = True) Then
                        If (Check_cmbDiopter() = True) Then
                            If (Check_cmbUOM() = True) Then
                                If (Check_txtRatePerUnit() = True) Then
                                    If (Check_txtMRPPerUnit() = True) Then
                                        If (Check_txtRatePerPcs() = True) Then
                                            If (Check_txtMRPPerPcs() = True) Then
                                                If (Check_txtUnitPurchased() = True) Then
                                                    If (Check_txtAmount() = True) Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                Else
                                                End If
                                            Else
                                            End If
                                        Else
                                        End If
                                    Else
                                    End If
                                Else
                                End If
                            Else
                            End If
                        Else
                        End If
                    Else
                    End If
                Else
                End If
            Else
            End If
        Else
        End If
    End Function

    ''' <summary>
    ''' Resets the form through ClearAll; nothing is written.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)

    End Sub

    ''' <summary>
    ''' Closes the form; pending rows not yet saved are discarded with it.
    ''' </summary>
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the whole purchase, just like btnSave. Adding a single row to the list is done by
    ''' btnAdd.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Save_Data()
    End Sub
End Class
