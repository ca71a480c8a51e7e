' Maintains lens price rows in t_lens_price against diopter stock rows in t_lens_dioptor_stock.
' Picking a stock row from lvSearchLensList copies its lens, diopter, unit and balances into the
' entry fields and proposes a price category number. Saving inserts a price row and sets that
' stock row's price_updated to '1', which removes it from the default "Price Not Set" search list.
' Picking a row in lvLensPriceList switches lbl_Mode to "Edit / Delete", and that label text is
' what lets the edit and delete buttons act; Refresh_LV puts it back to "Add". Every query shares
' the one form-level connection.
Imports System.Data.SqlServerCe
Imports System.Windows.Forms
Public Class frmLensPrice
    ''' <summary>
    ''' Shared by every query on this form and passed to every helper call. The add and edit
    ''' handlers open it only when it is closed.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)

    ''' <summary>
    ''' Runs in this order: the tab order is set, the form enters Add mode with the price list
    ''' loaded, both combos are filled, and then the search list shows only stock rows that have no
    ''' price yet.
    ''' </summary>
    Private Sub frmLensPrice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Reset_Tab_Index()
        Refresh_LV()
        ' Items come from the id and unit_name columns. The add, edit and unit-selection handlers
        ' cast SelectedItem to KeyValuePair(Of String, String), so they depend on the items having
        ' that shape.
        MCP_CE.Fill_Combo(cmbUOM, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)
        ' The diopter is later saved, matched and searched as this combo's text, never as an id.
        MCP_CE.Fill_Combo_Single_Item(cmbDiopter, "dioptor", "m_lens_diopter", "", Connnayan_hospital)

        ' Uses the same filter as the "Price Not Set" choice in cmbAlphabet.
        clsLV.t_lens_dioptor_stock(" where a.price_updated is NULL", lvSearchLensList, Connnayan_hospital)

    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try

            ' Nothing is written unless all eleven required fields contain some text.
            If Validate_Entry() = True Then


                Dim sql_Add As New SqlCeCommand
                ' id is not in the column list, so the number shown in txtRecordID is not written
                ' by this insert.
                sql_Add.CommandText = "Insert into t_lens_price(lens_code, lens_name, diopter, uom, uom_qty, price_cat, cost_per_unit, mrp_per_unit, profit_per_unit, cost_per_pcs, mrp_per_pcs, profit_per_pcs) Values (@lens_code, @lens_name, @diopter, @uom, @uom_qty, @price_cat, @cost_per_unit, @mrp_per_unit, @profit_per_unit, @cost_per_pcs, @mrp_per_pcs, @profit_per_pcs)"

                sql_Add.Connection = Connnayan_hospital

                With sql_Add.Parameters

                    .AddWithValue("@lens_code", txtLensCode.Text)
                    .AddWithValue("@lens_name", txtLensName.Text)
                    .AddWithValue("@diopter", cmbDiopter.Text)
                    ' cmbUOM holds unit id (Key) and name (Value) pairs. Value goes to uom and the
                    ' id's quantity per unit to uom_qty. Validate_Entry checks only the combo text.
                    .AddWithValue("@uom", CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Value)
                    ' The unit id in Key goes through CInt before the quantity-per-unit lookup, so
                    ' Key must hold digits.
                    .AddWithValue("@uom_qty", MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital))
                    .AddWithValue("@price_cat", txtPrice_cat.Text)
                    ' Each price is passed as the raw box text. The KeyPress handlers let only
                    ' digits and control keys through, so typed values are whole numbers.
                    .AddWithValue("@cost_per_unit", txtCostPerUnit.Text)
                    .AddWithValue("@mrp_per_unit", txtMRP_per_Unit.Text)
                    .AddWithValue("@profit_per_unit", txt_Profit_Per_Unit.Text)
                    .AddWithValue("@cost_per_pcs", txtRetail_Cost.Text)
                    .AddWithValue("@mrp_per_pcs", txtRetail_MRP.Text)
                    .AddWithValue("@profit_per_pcs", txtRetail_Profit.Text)

                End With

                ' Checking the state first avoids opening a connection that is already open.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                sql_Add.ExecuteNonQuery()

                ' Runs only after the insert has succeeded on the same open connection. If the
                ' insert throws, the Catch skips this step and the stock row is not flagged. The
                ' match is on lens code plus diopter text, so every stock row with that pair is
                ' flagged.
                Dim SqlCmd As New SqlCeCommand("Update t_lens_dioptor_stock SET  price_updated = '1' where  lens_code = @lens_code and dioptor = @dioptor", Connnayan_hospital)
                SqlCmd.Parameters.AddWithValue("@lens_code", txtLensCode.Text)
                SqlCmd.Parameters.AddWithValue("@dioptor", cmbDiopter.Text)
                SqlCmd.ExecuteNonQuery()

                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' Clearing first and then calling Refresh_LV leaves the form empty, back in Add
                ' mode, with a fresh number in txtRecordID.
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' Shows the short message followed by the full exception text, including the stack
            ' trace.
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click


        Try
            ' In Add mode this click does nothing. The mode changes to "Edit / Delete" only when a
            ' row is picked in lvLensPriceList.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then

                    Dim sql_Add As New SqlCeCommand
                    ' Rewrites every column of the row whose id matches. The stock row's
                    ' price_updated flag is left unchanged.
                    sql_Add.CommandText = "UPDATE t_lens_price  SET  lens_code= @lens_code, lens_name= @lens_name, diopter= @diopter, uom= @uom, uom_qty= @uom_qty, price_cat= @price_cat, cost_per_unit= @cost_per_unit, mrp_per_unit= @mrp_per_unit, profit_per_unit= @profit_per_unit, cost_per_pcs= @cost_per_pcs, mrp_per_pcs= @mrp_per_pcs, profit_per_pcs= @profit_per_pcs where  id = @id"

                    sql_Add.Connection = Connnayan_hospital

                    With sql_Add.Parameters

                        .AddWithValue("@lens_code", txtLensCode.Text)
                        .AddWithValue("@lens_name", txtLensName.Text)
                        .AddWithValue("@diopter", cmbDiopter.Text)
                        .AddWithValue("@uom", CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Value)
                        .AddWithValue("@uom_qty", MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital))

                        .AddWithValue("@price_cat", txtPrice_cat.Text)
                        .AddWithValue("@cost_per_unit", txtCostPerUnit.Text)
                        .AddWithValue("@mrp_per_unit", txtMRP_per_Unit.Text)
                        .AddWithValue("@profit_per_unit", txt_Profit_Per_Unit.Text)
                        .AddWithValue("@cost_per_pcs", txtRetail_Cost.Text)
                        .AddWithValue("@mrp_per_pcs", txtRetail_MRP.Text)
                        .AddWithValue("@profit_per_pcs", txtRetail_Profit.Text)
                        ' txtRecordID was filled from the first column of the picked price row.
                        .AddWithValue("@id", txtRecordID.Text)

                    End With

                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    sql_Add.ExecuteNonQuery()

                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    MCP.ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' Delete uses the same mode gate. It also runs the full validation, so every field must be
        ' filled before a row can be deleted.
        If lbl_Mode.Text = "Edit / Delete" Then
            If Validate_Entry() = True Then
                ' Removes only the price row. A stock row already flagged with price_updated = '1'
                ' stays flagged, so it does not come back to the "Price Not Set" list.
                MCP_CE.ExcuteQuery("delete from t_lens_price where id = " & txtRecordID.Text & "", Connnayan_hospital)
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Puts the form back in Add mode and reloads the whole price list with no filter. Format with
    ''' "000" pads to at least three digits: 42 shows as "042", and 1234 keeps all four digits.
    ''' </summary>
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_lens_price", Connnayan_hospital, Nothing), "000")
        clsLV.t_lens_price("", lvLensPriceList, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Loads the picked price row into the entry fields for editing or deleting. The subitem
    ''' indexes must match the column order built by clsLV.t_lens_price: 0 is the id, 1–4 are code,
    ''' name, diopter and unit, 5 is skipped, and 6–12 are the category and the six prices.
    ''' </summary>
    Private Sub lvLensPriceList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvLensPriceList.SelectedIndexChanged

        ' SelectedIndexChanged also fires when a selection is cleared, and then there is no item
        ' to read.
        If lvLensPriceList.SelectedItems.Count = 0 Then Exit Sub
        ' Clears leftovers from the previous entry, such as the stock balances, before the new
        ' values are filled in.
        MCP.ClearAll(Me)
        Dim LvItem As ListViewItem
        LvItem = lvLensPriceList.SelectedItems(0)

        lbl_Mode.Text = "Edit / Delete"
        txtRecordID.Text = LvItem.SubItems(0).Text
        txtLensCode.Text = LvItem.SubItems(1).Text
        txtLensName.Text = LvItem.SubItems(2).Text
        cmbDiopter.Text = LvItem.SubItems(3).Text
        ' The edit path reads cmbUOM.SelectedItem, not this text, so the stored unit name needs to
        ' match an item in the list.
        cmbUOM.Text = LvItem.SubItems(4).Text
        txtPrice_cat.Text = LvItem.SubItems(6).Text
        txtCostPerUnit.Text = LvItem.SubItems(7).Text
        txtMRP_per_Unit.Text = LvItem.SubItems(8).Text
        txt_Profit_Per_Unit.Text = LvItem.SubItems(9).Text
        txtRetail_Cost.Text = LvItem.SubItems(10).Text
        txtRetail_MRP.Text = LvItem.SubItems(11).Text
        txtRetail_Profit.Text = LvItem.SubItems(12).Text

        LvItem = Nothing
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    ''' <summary>
    ''' Does the same as Refresh: any unsaved entry is dropped and the form returns to Add mode.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Re-queries on every keystroke with an exact match on the code. Single quotes are doubled so
    ''' a quote typed in the box stays literal, e.g. O'X becomes 'O''X'. An empty box searches for
    ''' an empty code rather than listing all rows.
    ''' </summary>
    Private Sub txtSearchLensCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchLensCode.TextChanged
        clsLV.t_lens_dioptor_stock(" where a.lens_code  = '" & Replace(txtSearchLensCode.Text, "'", "''") & "'", lvSearchLensList, Connnayan_hospital)
    End Sub

    Private Sub txtSearchLensName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchLensName.TextChanged
        ' A contains-match: typing "ab" gives Like '%ab%', and an empty box gives '%%', which
        ' matches any non-null name.
        clsLV.t_lens_dioptor_stock(" where a.lens_name  Like '%" & Replace(txtSearchLensName.Text, "'", "''") & "%'", lvSearchLensList, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Pressing Enter moves focus along the same field order that Reset_Tab_Index sets.
    ''' </summary>
    Private Sub txtLensCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLensCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLensName.Focus()

        End If
    End Sub

    Private Sub txtLensName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLensName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbDiopter.Focus()

        End If
    End Sub

    Private Sub cmbDiopter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbDiopter.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            cmbUOM.Focus()

        End If
    End Sub

    Private Sub cmbUOM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbUOM.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPrice_cat.Focus()

        End If
    End Sub

    Private Sub txtPrice_cat_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice_cat.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCostPerUnit.Focus()

        End If
    End Sub

    ''' <summary>
    ''' The Enter check runs before the digit filter. Enter is a control character, so it passes the
    ''' filter, as do Backspace and the clipboard shortcuts. A decimal point or minus sign is
    ''' dropped, so costs and prices are whole numbers.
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

    Private Sub txtRetail_Cost_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRetail_Cost.KeyPress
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
    ''' This is the last field in the chain, so it has no Enter move, only the digit filter.
    ''' </summary>
    Private Sub txtRetail_Profit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRetail_Profit.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

#Region "Validation"

    ''' <summary>
    ''' Sets the Tab order to match the Enter chain in the KeyPress handlers, starting at the lens
    ''' code.
    ''' </summary>
    Sub Reset_Tab_Index()
        txtLensCode.TabIndex = 0
        txtLensName.TabIndex = 1
        cmbDiopter.TabIndex = 2
        cmbUOM.TabIndex = 3
        cmbUOM.TabIndex = 4
        txtPrice_cat.TabIndex = 5
        txtCostPerUnit.TabIndex = 6
        txtMRP_per_Unit.TabIndex = 7
        txt_Profit_Per_Unit.TabIndex = 8
        txtRetail_Cost.TabIndex = 9
        txtRetail_MRP.TabIndex = 10
        txtRetail_Profit.TabIndex = 11

    End Sub

    ''' <summary>
    ''' Any text, even spaces, counts as filled. On success the field's err1 message is cleared;
    ''' otherwise the required message is set. The ten checks that follow use the same pattern for
    ''' their own controls.
    ''' </summary>
    Function Check_txtLensCode() As Boolean
        Dim len As Integer = txtLensCode.Text.Length
        If len > 0 Then
            err1.SetError(txtLensCode, String.Empty)
            Return True
        Else
            err1.SetError(txtLensCode, "This field is required.")
            Return False
        End If

    End Function

    Function Check_txtLensName() As Boolean
        Dim len As Integer = txtLensName.Text.Length
        If len > 0 Then
            err1.SetError(txtLensName, String.Empty)
            Return True
        Else
            err1.SetError(txtLensName, "This field is required.")
            Return False
        End If

    End Function

    Function Check_cmbDiopter() As Boolean
        Dim len As Integer = cmbDiopter.Text.Length
        If len > 0 Then
            err1.SetError(cmbDiopter, String.Empty)
            Return True
        Else
            err1.SetError(cmbDiopter, "This field is required.")
            Return False
        End If

    End Function

    Function Check_cmbUOM() As Boolean
        Dim len As Integer = cmbUOM.Text.Length
        If len > 0 Then
            err1.SetError(cmbUOM, String.Empty)
            Return True
        Else
            err1.SetError(cmbUOM, "This field is required.")
            Return False
        End If

    End Function

    Function Check_txtPrice_cat() As Boolean
        Dim len As Integer = txtPrice_cat.Text.Length
        If len > 0 Then
            err1.SetError(txtPrice_cat, String.Empty)
            Return True
        Else
            err1.SetError(txtPrice_cat, "This field is required.")
            Return False
        End If

    End Function

    Function Check_txtCostPerUnit() As Boolean
        Dim len As Integer = txtCostPerUnit.Text.Length
        If len > 0 Then
            err1.SetError(txtCostPerUnit, String.Empty)
            Return True
        Else
            err1.SetError(txtCostPerUnit, "This field is required.")
            Return False
        End If

    End Function

    Function Check_txtMRP_per_Unit() As Boolean
        Dim len As Integer = txtMRP_per_Unit.Text.Length
        If len > 0 Then
            err1.SetError(txtMRP_per_Unit, String.Empty)
            Return True
        Else
            err1.SetError(txtMRP_per_Unit, "This field is required.")
            Return False
        End If

    End Function

    Function Check_txt_Profit_Per_Unit() As Boolean
        Dim len As Integer = txt_Profit_Per_Unit.Text.Length
        If len > 0 Then
            err1.SetError(txt_Profit_Per_Unit, String.Empty)
            Return True
        Else
            err1.SetError(txt_Profit_Per_Unit, "This field is required.")
            Return False
        End If

    End Function

    Function Check_txtRetail_Cost() As Boolean
        Dim len As Integer = txtRetail_Cost.Text.Length
        If len > 0 Then
            err1.SetError(txtRetail_Cost, String.Empty)
            Return True
        Else
            err1.SetError(txtRetail_Cost, "This field is required.")
            Return False
        End If

    End Function

    Function Check_txtRetail_MRP() As Boolean
        Dim len As Integer = txtRetail_MRP.Text.Length
        If len > 0 Then
            err1.SetError(txtRetail_MRP, String.Empty)
            Return True
        Else
            err1.SetError(txtRetail_MRP, "This field is required.")
            Return False
        End If

    End Function

    Function Check_txtRetail_Profit() As Boolean
        Dim len As Integer = txtRetail_Profit.Text.Length
        If len > 0 Then
            err1.SetError(txtRetail_Profit, String.Empty)
            Return True
        Else
            err1.SetError(txtRetail_Profit, "This field is required.")
            Return False
        End If

    End Function

    ''' <summary>
    ''' Stops at the first empty field, so only that field gets a fresh error. For example, with the
    ''' code filled and the name empty, the name check sets its message and returns False, and the
    ''' diopter and later fields are not checked at all.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtLensCode() = True Then
            If Check_txtLensName() = True Then
                If Check_cmbDiopter() = True Then
                    If Check_cmbUOM() = True Then
                        If Check_txtPrice_cat() = True Then
                            If Check_txtCostPerUnit() = True Then
                                If Check_txtMRP_per_Unit() = True Then
                                    If Check_txt_Profit_Per_Unit() = True Then
                                        If Check_txtRetail_Cost() = True Then
                                            If Check_txtRetail_MRP() = True Then
                                                If Check_txtRetail_Profit() = True Then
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

    End Function
#End Region

    ''' <summary>
    ''' Starts a new price from a stock row. The subitem indexes 1–4, 6 and 7 must match the column
    ''' order built by clsLV.t_lens_dioptor_stock. lbl_Mode and txtRecordID are not changed here.
    ''' </summary>
    Private Sub lvSearchLensList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSearchLensList.SelectedIndexChanged

        If lvSearchLensList.SelectedItems.Count = 0 Then Exit Sub
        Dim LvItem As ListViewItem
        LvItem = lvSearchLensList.SelectedItems(0)

        txtLensCode.Text = LvItem.SubItems(1).Text
        txtLensName.Text = LvItem.SubItems(2).Text
        cmbDiopter.Text = LvItem.SubItems(3).Text
        cmbUOM.Text = LvItem.SubItems(4).Text
        txtUnitStockBal.Text = LvItem.SubItems(6).Text
        txt_Retail_Stock_Bal.Text = LvItem.SubItems(7).Text

        ' Proposes the category number returned by GetCountPlus1 for price rows with this lens
        ' code and diopter. Both values have their quotes doubled before going into the where
        ' text. The "0" format gives a plain integer, so a returned 3 shows as "3".
        txtPrice_cat.Text = Format(MCP_CE.GetCountPlus1("t_lens_price", " where lens_code = '" & Replace(LvItem.SubItems(1).Text, "'", "''") & "' and  diopter = '" & Replace(LvItem.SubItems(3).Text, "'", "''") & "'", Connnayan_hospital), "0")


        '' EXPLLICITISED CONTROL TO HELP IF USER TYPES
        txtCostPerUnit.Focus()

        LvItem = Nothing
    End Sub

    ''' <summary>
    ''' Profit is MRP minus cost via Val, which reads an empty box as 0. For example, cost 80 and
    ''' MRP 120 give 40. It is recomputed only when the MRP text changes, so the Enter order of cost
    ''' before MRP matters. Emptying the MRP box leaves the last profit in place.
    ''' </summary>
    Private Sub txtMRP_per_Unit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMRP_per_Unit.TextChanged
        If txtMRP_per_Unit.Text.Length > 0 Then
            txt_Profit_Per_Unit.Text = (Val(txtMRP_per_Unit.Text) - Val(txtCostPerUnit.Text))
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the retail fields: retail cost 9 and retail MRP 12 give a retail profit of 3.
    ''' </summary>
    Private Sub txtRetail_MRP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRetail_MRP.TextChanged
        If txtRetail_MRP.Text.Length > 0 Then
            txtRetail_Profit.Text = (Val(txtRetail_MRP.Text) - Val(txtRetail_Cost.Text))
        End If
    End Sub

    Private Sub cmbUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUOM.SelectedIndexChanged
        ' Both index 0 and no selection (-1) clear the details text instead of looking up a
        ' quantity.
        If cmbUOM.SelectedIndex > 0 Then '' EXCLUDE INDEX 0

            ' The quantity per unit of Key (the unit's id) is shown. For example, a unit of 10
            ' gives "Retail Quantity / Unit = 10".
            txtUOM_Details.Text = "Retail Quantity / Unit = " & MCP_CE.Qty_Per_Unit(CInt(CType(cmbUOM.SelectedItem, KeyValuePair(Of String, String)).Key), Connnayan_hospital)

        Else
            txtUOM_Details.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Only these two texts reload the search list; any other choice leaves it as it is. "Show All
    ''' Lens Stocks" passes an empty filter.
    ''' </summary>
    Private Sub cmbAlphabet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlphabet.SelectedIndexChanged
        Select Case cmbAlphabet.Text
            Case "Show All Lens Stocks"
                clsLV.t_lens_dioptor_stock("", lvSearchLensList, Connnayan_hospital)
            Case "Price Not Set"
                clsLV.t_lens_dioptor_stock(" where a.price_updated is NULL", lvSearchLensList, Connnayan_hospital)

        End Select
    End Sub

End Class
