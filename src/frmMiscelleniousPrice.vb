' A Windows form that maintains rows of t_miscellaneous_price, where each row holds an item's unit
' of measure and its cost, MRP and profit per unit and per piece. Load fills the unit and category
' combos and calls Refresh_LV, which puts the form in "Add" mode, proposes the next record number
' and lists the price rows. Picking a row in lv_t_miscellaneous_price switches lbl_Mode to "Edit /
' Delete", and only in that mode do Edit and Delete act. Picking a category in cmbS_ItemCategory
' lists stock items in lstGroupItems; picking one of those prefills the entry fields and filters
' the price list to that item. Every handler shares one connection field, which the write paths
' open only when it is closed and close afterwards.
Imports System.Data.SqlServerCe

Public Class frmMiscelleniousPrice

    ''' <summary>
    ''' Shared by every query on the form. Add and Edit open it only when State is Closed, so a
    ''' connection left open by an earlier failed command is reused rather than reopened.
    ''' </summary>
    Dim Connnayan_hospital As SqlCeConnection = New SqlCeConnection(MCP.cn())


    Private Sub frmMiscelleniousPrice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Add, Edit and cmbUom_SelectedIndexChanged cast cmbUom.SelectedItem to KeyValuePair(Of
        ' String, String) and parse its Key with CInt, so the items loaded here must have that
        ' shape with a numeric Key.
        Fill_Combo(cmbUom, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)
        ' Both category combos read the same group table. cmbS_ItemCategory only drives the
        ' stock-item search, while cmbItemCategory's text is the value that gets saved.
        Fill_Combo_Single_Item(cmbS_ItemCategory, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)
        Fill_Combo_Single_Item(cmbItemCategory, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)

        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try


            ' The id column is not in the insert list, so the number shown in txtRecordID is for
            ' display only and is never sent by this command.
            If Validate_Entry() = True Then

                Dim cmd1 As SqlCeCommand
                Dim QtyPerUnit As Integer
                Dim SelectedUOM As KeyValuePair(Of String, String)

                ' Validation checks only that cmbUom has text, not that an item is selected, so
                ' typed text with no matching item reaches this cast.
                SelectedUOM = CType(cmbUom.SelectedItem, KeyValuePair(Of String, String))
                ' uom_quantity comes from the selected unit's numeric Key, while @uom below stores
                ' the pair's Value rather than that id.
                QtyPerUnit = Qty_Per_Unit(CInt(SelectedUOM.Key), Connnayan_hospital)


                cmd1 = New SqlCeCommand
                With cmd1
                    .CommandText = "Insert into t_miscellaneous_price(item_category, item_code, item_name, uom, uom_quantity, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@item_category, @item_code, @item_name, @uom, @uom_quantity, @price_cat, @cost_per_unit, @mrp_per_unit, @profit_per_unit, @cost_per_pcs, @mrp_per_pcs, @profit_per_pcs)"
                    .Connection = Connnayan_hospital

                    With .Parameters
                        .AddWithValue("@item_category", cmbItemCategory.Text)
                        .AddWithValue("@item_code", txtItemCode.Text)
                        .AddWithValue("@item_name", txtItemName.Text)
                        .AddWithValue("@uom", CType(cmbUom.SelectedItem, KeyValuePair(Of String, String)).Value)
                        .AddWithValue("@uom_quantity", QtyPerUnit)
                        .AddWithValue("@price_cat", txtPriceCat.Text)

                        ' AddWithValue types each parameter from its .NET value, so every price is
                        ' sent as the raw text string and converted by the provider.
                        .AddWithValue("@cost_per_unit", txtCostPerUnit.Text)
                        .AddWithValue("@mrp_per_unit", txtMrpPerUnit.Text)
                        .AddWithValue("@profit_per_unit", txtProfitPerUnit.Text)

                        .AddWithValue("@cost_per_pcs", txtCostPerPcs.Text)
                        .AddWithValue("@mrp_per_pcs", txtMrpPerPcs.Text)
                        .AddWithValue("@profit_per_pcs", txtProfitPerPcs.Text)

                    End With
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If

                ' If this throws, the Close below is skipped and the Catch runs, which leaves the
                ' connection open for the next call.
                cmd1.ExecuteNonQuery()
                Connnayan_hospital.Close()

                MsgBox("Record Save")
                ' Clearing first and then calling Refresh_LV returns the form to Add mode with a
                ' freshly computed next record number.
                ClearAll(Me)
                Refresh_LV()

            End If

        Catch ex As Exception
            ' Any failure here, including the UOM cast, opening the connection or the insert, is
            ' shown to the user and goes no further.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' This mode text is set only by selecting a row in lv_t_miscellaneous_price, so Edit
            ' does nothing until a saved row has been picked.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then

                    Dim cmd1 As SqlCeCommand
                    Dim QtyPerUnit As Integer
                    Dim SelectedUOM As KeyValuePair(Of String, String)

                    SelectedUOM = CType(cmbUom.SelectedItem, KeyValuePair(Of String, String))
                    QtyPerUnit = Qty_Per_Unit(CInt(SelectedUOM.Key), Connnayan_hospital)

                    cmd1 = New SqlCeCommand
                    With cmd1
                        .CommandText = "UPDATE t_miscellaneous_price " & _
                        " SET  item_category= @item_category, item_code= @item_code, item_name= @item_name, uom= @uom, uom_quantity= @uom_quantity, price_cat= @price_cat, cost_per_unit= @cost_per_unit, mrp_per_unit= @mrp_per_unit, profit_per_unit= @profit_per_unit, cost_per_pcs= @cost_per_pcs, mrp_per_pcs= @mrp_per_pcs, profit_per_pcs= @profit_per_pcs where  id = @id"

                        .Connection = Connnayan_hospital

                        With .Parameters
                            .AddWithValue("@item_category", cmbItemCategory.Text)
                            .AddWithValue("@item_code", txtItemCode.Text)
                            .AddWithValue("@item_name", txtItemName.Text)
                            .AddWithValue("@uom", CType(cmbUom.SelectedItem, KeyValuePair(Of String, String)).Value)
                            .AddWithValue("@uom_quantity", QtyPerUnit)
                            .AddWithValue("@price_cat", txtPriceCat.Text)

                            .AddWithValue("@cost_per_unit", txtCostPerUnit.Text)
                            .AddWithValue("@mrp_per_unit", txtMrpPerUnit.Text)
                            .AddWithValue("@profit_per_unit", txtProfitPerUnit.Text)

                            .AddWithValue("@cost_per_pcs", txtCostPerPcs.Text)
                            .AddWithValue("@mrp_per_pcs", txtMrpPerPcs.Text)
                            .AddWithValue("@profit_per_pcs", txtProfitPerPcs.Text)
                            ' Val and CInt turn the zero-padded display text into the key. For
                            ' example, "007" becomes 7 and matches the row with id 7.
                            .AddWithValue("@id", CInt(Val(txtRecordID.Text)))

                        End With
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then
                        Connnayan_hospital.Open()
                    End If
                    cmd1.ExecuteNonQuery()
                    Connnayan_hospital.Close()

                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_LV()

                End If

            End If
        Catch ex As Exception

            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click

        ' The same mode gate as Edit applies. All fields must also pass Validate_Entry, even
        ' though only the record ID is used. Unlike Add and Edit, this handler has no Try block
        ' and no confirmation prompt.
        If lbl_Mode.Text = "Edit / Delete" Then
            If Validate_Entry() = True Then
                ' Val returns a number, which is concatenated into the SQL. For example, "012"
                ' gives "where id = 12".
                ExcuteQuery("delete from t_miscellaneous_price where id = " & Val(txtRecordID.Text) & "", Connnayan_hospital)
                ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Condition is a raw SQL where fragment handed to STRSQL.t_miscellaneous_price and defaults to
    ''' an empty string. Every call resets lbl_Mode to "Add", so any refresh leaves edit mode.
    ''' </summary>
    Sub Refresh_LV(Optional ByVal Condition As String = "")
        lbl_Mode.Text = "Add"

        ' The "000" format pads to at least three digits without truncating. For example, 12 shows
        ' as "012" and 1234 stays "1234".
        txtRecordID.Text = Format(GetMaxIDPlus1("id", "t_miscellaneous_price", Connnayan_hospital, Nothing), "000")
        Fill_ListView(STRSQL.t_miscellaneous_price(Condition), "Record ID", lv_t_miscellaneous_price, Connnayan_hospital)

        ' Widths are set for columns 0 to 12, so the listed query must produce at least 13 columns
        ' or Columns(n) throws.
        With lv_t_miscellaneous_price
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
    End Sub


    Private Sub lv_t_miscellaneous_price_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_miscellaneous_price.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, which leaves
        ' SelectedItems empty. This guard skips that case.
        If lv_t_miscellaneous_price.SelectedItems.Count <> 0 Then
            With lv_t_miscellaneous_price.SelectedItems(0)
                lbl_Mode.Text = "Edit / Delete"

                txtRecordID.Text = .SubItems(0).Text
                cmbItemCategory.Text = .SubItems(1).Text
                txtItemCode.Text = .SubItems(2).Text
                txtItemName.Text = .SubItems(3).Text
                ' Edit later reads cmbUom.SelectedItem, so this text must match a loaded unit name
                ' for a selection to exist. Sub-item 5 is not copied into any field.
                cmbUom.Text = .SubItems(4).Text

                txtPriceCat.Text = .SubItems(6).Text
                txtCostPerUnit.Text = .SubItems(7).Text
                ' Setting the MRP text fires txtMrpPerUnit_TextChanged, which recomputes profit.
                ' The next line then overwrites that profit with the stored value, so the saved
                ' profit is what shows.
                txtMrpPerUnit.Text = .SubItems(8).Text
                txtProfitPerUnit.Text = .SubItems(9).Text

                txtCostPerPcs.Text = .SubItems(10).Text
                txtMrpPerPcs.Text = .SubItems(11).Text
                txtProfitPerPcs.Text = .SubItems(12).Text

            End With
        End If
    End Sub


    ''' <summary>
    ''' Refresh and Cancel both do the same thing: they clear the fields and reload the list in Add
    ''' mode.
    ''' </summary>
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus along a fixed chain of code, then name, then UOM. The price fields chain
    ''' the same way from PriceCat through to ProfitPerPcs.
    ''' </summary>
    Private Sub txtItemCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtItemName.Focus()
        End If
    End Sub

    Private Sub txtItemName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbUom.Focus()
        End If
    End Sub

    Private Sub txtPriceCat_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPriceCat.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCostPerUnit.Focus()
        End If
        ' Only digits and control characters such as Backspace and Enter get through, so a decimal
        ' point or minus sign cannot be typed. Values set by code, such as a negative computed
        ' profit, are not filtered.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtCostPerUnit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCostPerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMrpPerUnit.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMrpPerUnit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMrpPerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtProfitPerUnit.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub


    Private Sub txtProfitPerUnit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProfitPerUnit.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCostPerPcs.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtCostPerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCostPerPcs.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtMrpPerPcs.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMrpPerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMrpPerPcs.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtProfitPerPcs.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This is the end of the Enter chain, so only the digit filter applies here.
    ''' </summary>
    Private Sub txtProfitPerPcs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProfitPerPcs.KeyPress



        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Each Check_ function sets or clears the err1 error icon on its own control. Any non-empty
    ''' text passes, including a single space.
    ''' </summary>
    Function Check_cmbItemCategory() As Boolean
        Dim L As Integer = cmbItemCategory.Text.Length
        If L > 0 Then
            err1.SetError(cmbItemCategory, String.Empty)
            Return True
        Else
            err1.SetError(cmbItemCategory, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtItemName() As Boolean
        Dim L As Integer = txtItemName.Text.Length
        If L > 0 Then
            err1.SetError(txtItemName, String.Empty)
            Return True
        Else
            err1.SetError(txtItemName, "This field is required.")
            Return False

        End If
    End Function

    Function Check_cmbUom() As Boolean
        Dim L As Integer = cmbUom.Text.Length
        If L > 0 Then
            err1.SetError(cmbUom, String.Empty)
            Return True
        Else
            err1.SetError(cmbUom, "This field is required.")
            Return False

        End If
    End Function

    Function Check_txtPriceCat() As Boolean
        Dim L As Integer = txtPriceCat.Text.Length
        If L > 0 Then
            err1.SetError(txtPriceCat, String.Empty)
            Return True
        Else
            err1.SetError(txtPriceCat, "This field is required.")
            Return False

        End If
    End Function

    Function Check_txtCostPerUnit() As Boolean
        Dim L As Integer = txtCostPerUnit.Text.Length
        If L > 0 Then
            err1.SetError(txtCostPerUnit, String.Empty)
            Return True
        Else
            err1.SetError(txtCostPerUnit, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtMrpPerUnit() As Boolean
        Dim L As Integer = txtMrpPerUnit.Text.Length
        If L > 0 Then
            err1.SetError(txtMrpPerUnit, String.Empty)
            Return True
        Else
            err1.SetError(txtMrpPerUnit, "This field is required.")
            Return False

        End If
    End Function

    Function Check_txtProfitPerUnit() As Boolean
        Dim L As Integer = txtProfitPerUnit.Text.Length
        If L > 0 Then
            err1.SetError(txtProfitPerUnit, String.Empty)
            Return True
        Else
            err1.SetError(txtProfitPerUnit, "This field is required.")
            Return False

        End If
    End Function

    Function Check_txtCostPerPcs() As Boolean
        Dim L As Integer = txtCostPerPcs.Text.Length
        If L > 0 Then
            err1.SetError(txtCostPerPcs, String.Empty)
            Return True
        Else
            err1.SetError(txtCostPerPcs, "This field is required.")
            Return False

        End If
    End Function

    Function Check_txtMrpPerPcs() As Boolean
        Dim L As Integer = txtMrpPerPcs.Text.Length
        If L > 0 Then
            err1.SetError(txtMrpPerPcs, String.Empty)
            Return True
        Else
            err1.SetError(txtMrpPerPcs, "This field is required.")
            Return False

        End If
    End Function


    Function Check_txtProfitPerPcs() As Boolean
        Dim L As Integer = txtProfitPerPcs.Text.Length
        If L > 0 Then
            err1.SetError(txtProfitPerPcs, String.Empty)
            Return True
        Else
            err1.SetError(txtProfitPerPcs, "This field is required.")
            Return False

        End If
    End Function


    ''' <summary>
    ''' The checks are nested, so evaluation stops at the first empty field and only that field gets
    ''' an error. Later fields keep whatever error icon an earlier call left them. When any check
    ''' fails, control reaches End Function, which returns the Boolean default of False.
    ''' </summary>
    Function Validate_Entry() As Boolean

        If Check_cmbItemCategory() = True Then
            If Check_txtItemName() = True Then
                If Check_cmbUom() = True Then
                    If Check_txtPriceCat() = True Then
                        If Check_txtCostPerUnit() = True Then
                            If Check_txtMrpPerUnit() = True Then
                                If Check_txtProfitPerUnit() = True Then
                                    If Check_txtCostPerPcs() = True Then
                                        If Check_txtMrpPerPcs() = True Then
                                            If Check_txtProfitPerPcs() = True Then
                                                Return True
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Function


    Private Sub cmbS_ItemCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbS_ItemCategory.SelectedIndexChanged

        ' Single quotes in the category are doubled before being embedded in the SQL literal. For
        ' example, a'b becomes 'a''b'. This list is sized for 11 columns, numbered 0 to 10.
        Fill_ListView(STRSQL.t_miscellaneous_stock(" where a.item_category = '" & Replace(cmbS_ItemCategory.Text, "'", "''") & "'"), "Record ID", lstGroupItems, Connnayan_hospital)

        With lstGroupItems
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

        End With
    End Sub

    Private Sub lstGroupItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGroupItems.SelectedIndexChanged

        If lstGroupItems.SelectedItems.Count <> 0 Then
            With lstGroupItems.SelectedItems(0)

                ' Stock-list sub-items are read by position: 1 is the category, 3 the code, 4 the
                ' name, 5 the unit, and 7 and 8 the stock balances. Sub-items 2 and 6 are not
                ' used.
                cmbItemCategory.Text = .SubItems(1).Text

                txtItemCode.Text = .SubItems(3).Text
                txtItemName.Text = .SubItems(4).Text
                cmbUom.Text = .SubItems(5).Text

                txtUnitStockBal.Text = .SubItems(7).Text
                txt_Retail_Stock_Bal.Text = .SubItems(8).Text


                ' The price category number is one more than the count of existing price rows for
                ' this category and code. For example, two existing rows give "3".
                txtPriceCat.Text = Format(GetCountPlus1("t_miscellaneous_price", " where item_category = '" & Replace(.SubItems(1).Text, "'", "''") & "' and  item_code = '" & Replace(.SubItems(3).Text, "'", "''") & "'", Connnayan_hospital), "0")
                txtCostPerUnit.Focus()
                ' This call runs last because Refresh_LV resets the mode to Add and recomputes
                ' txtRecordID. As a result, picking a stock item always leads to an insert rather
                ' than an edit.
                Me.Refresh_LV(" where item_category = '" & Replace(.SubItems(1).Text, "'", "''") & "' and  item_code = '" & Replace(.SubItems(3).Text, "'", "''") & "'")

            End With

        End If
    End Sub


    Private Sub txtMrpPerUnit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMrpPerUnit.TextChanged
        ' Profit is recomputed only when the MRP text changes, not when the cost changes, and Val
        ' treats empty text as 0. For example, cost 80 and MRP 100 give 20. Editing the cost
        ' afterwards leaves the profit stale until the MRP is touched again.
        txtProfitPerUnit.Text = Val(txtMrpPerUnit.Text) - Val(txtCostPerUnit.Text)
    End Sub

    Private Sub txtMrpPerPcs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMrpPerPcs.TextChanged
        ' This is the per-piece counterpart of the line above and follows the same rule: it runs
        ' only when the MRP per piece changes.
        txtProfitPerPcs.Text = Val(txtMrpPerPcs.Text) - Val(txtCostPerPcs.Text)
    End Sub


    Private Sub cmbUom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUom.SelectedIndexChanged
        Dim iQtyPerUnit As Integer
        Dim SelectedUOM As KeyValuePair(Of String, String)
        ' Index 0 is treated the same as no selection, so choosing the first item blanks the
        ' details line instead of showing a quantity.
        If cmbUom.SelectedIndex > 0 Then
            SelectedUOM = CType(cmbUom.SelectedItem, KeyValuePair(Of String, String))
            iQtyPerUnit = Qty_Per_Unit(CInt(SelectedUOM.Key), Connnayan_hospital)
            txtUOM_Details.Text = "Retail Quantity / Unit = " & iQtyPerUnit
        Else
            txtUOM_Details.Text = ""
        End If

    End Sub
End Class
