Imports System.Data.SqlServerCe
''' <summary>
''' Maintains stock rows of miscellaneous items. An item is picked from a group's list and a unit
''' from m_medicine_unit, and the retail stock is derived from the unit stock times the unit's
''' quantity per unit.
''' </summary>
Public Class frmMiscelleniousStock
    ''' <summary>
    ''' The stock row of each miscellaneous item (t_miscellaneous_stock). The price, purchase and
    ''' sale screens find an item's stock by its category and code and only update rows entered here.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmMiscelleniousStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keyed by the unit's id; its quantity per unit is read with Qty_Per_Unit, as frmDrugsBatch does.
        MCP_CE.Fill_Combo(cmbUOM, "id", "unit_name", "m_medicine_unit", "", Connnayan_hospital)
        ' The category combo holds group names only. Choosing one fills lstGroupItems with that
        ' group's items.
        MCP_CE.Fill_Combo_Single_Item(cmbS_Category, "group_name", "m_miscellaneous_group", "", Connnayan_hospital)
        ' The combos are filled before the list loads, so the unit items exist by the time a
        ' listed row sets the unit combo's text.
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' The item code, a unit, both stock figures and the alert value are required before
            ' anything is written.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' The id is left to the table. quantity_per_unit is not typed on the form;
                ' Add_Parameters looks it up from the chosen unit.
                cmd.CommandText = "Insert into t_miscellaneous_stock(item_category, serial, item_code, item_name, uom, quantity_per_unit, unit_stock_bal, retail_stock_bal, alert_value) Values (@item_category, @serial, @item_code, @item_name, @uom, @quantity_per_unit, @unit_stock_bal, @retail_stock_bal, @alert_value)"
                cmd.Connection = Connnayan_hospital
                ' The same nine parameters serve the insert and the update, so any column change
                ' must be made in Add_Parameters and in both SQL texts.
                Add_Parameters(cmd)
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' A failure shows the message and full exception text, and the form keeps its values.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' The update runs only after a listed row was picked.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE t_miscellaneous_stock  SET  item_category= @item_category, serial= @serial, item_code= @item_code, item_name= @item_name, uom= @uom, quantity_per_unit= @quantity_per_unit, unit_stock_bal= @unit_stock_bal, retail_stock_bal= @retail_stock_bal, alert_value= @alert_value where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    Add_Parameters(cmd)
                    ' @id is added after the nine shared parameters. Its value comes from the
                    ' record id through Val, so "004" gives 4.
                    cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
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

    Sub Add_Parameters(ByVal cmd As SqlCeCommand)
        ' The selected unit item is read as a pair whose Key is the unit's id as text and whose
        ' Value is its name. Validate_Entry has already required a selection beyond index 0.
        Dim KVP As KeyValuePair(Of String, String) = cmbUOM.SelectedItem
        With cmd.Parameters
            .AddWithValue("@item_category", txtCategory.Text)
            ' Val then CInt stores the serial as a whole number: an empty box gives 0 and "12abc"
            ' gives 12.
            .AddWithValue("@serial", CInt(Val(txtSerial.Text)))
            .AddWithValue("@item_code", txtItemCode.Text)
            .AddWithValue("@item_name", txtItemName.Text)
            ' The unit's name is stored, with the unit's quantity per unit beside it.
            .AddWithValue("@uom", KVP.Value)
            ' The quantity is looked up at save time from the unit's id, so the stored value
            ' follows the unit's current quantity rather than the text in txtUOM_Details.
            .AddWithValue("@quantity_per_unit", MCP_CE.Qty_Per_Unit(CInt(KVP.Key), Connnayan_hospital))
            ' The stock and alert boxes go through Val and CInt. A number beyond Integer's range
            ' raises an overflow, which the callers' Catch shows.
            .AddWithValue("@unit_stock_bal", CInt(Val(txtStockBalUOM.Text)))
            .AddWithValue("@retail_stock_bal", CInt(Val(txtStockBalRetail.Text)))
            .AddWithValue("@alert_value", CInt(Val(txtAlertValue.Text)))
        End With
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' The stock row is deleted at once, with no confirmation and no Try around the call.
            Dim cmd As New SqlCeCommand("delete from t_miscellaneous_stock where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The next id is padded to three digits, so 15 shows as 015.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_miscellaneous_stock", Connnayan_hospital, Nothing), "000")
        ' clsLV.t_miscellaneous_stock fills this list and its columns, in the order described for
        ' the selection handler.
        clsLV.t_miscellaneous_stock("", lv_t_miscellaneous_stock, Connnayan_hospital)
    End Sub

    ''' <summary>
    ''' Columns as clsLV.t_miscellaneous_stock lists them: 0 id, 1 category, 2 serial, 3 code,
    ''' 4 name, 5 unit, 6 quantity per unit, 7 unit stock, 8 retail stock, 9 alert value.
    ''' </summary>
    Private Sub lv_t_miscellaneous_stock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_t_miscellaneous_stock.SelectedIndexChanged
        ' Deselection also raises this event, so the count check guards SelectedItems(0).
        If lv_t_miscellaneous_stock.SelectedItems.Count <> 0 Then
            With lv_t_miscellaneous_stock.SelectedItems(0)
                lbl_Mode.Text = "Edit / Delete"
                txtRecordID.Text = .SubItems(0).Text
                txtCategory.Text = .SubItems(1).Text
                txtSerial.Text = .SubItems(2).Text
                txtItemCode.Text = .SubItems(3).Text
                txtItemName.Text = .SubItems(4).Text
                ' Setting Text on the combo selects an item whose text equals the unit name, if
                ' one exists. The unit stock set next reads that selection to recompute the retail
                ' stock.
                cmbUOM.Text = .SubItems(5).Text
                ' Column 6, the quantity per unit, is skipped because Add_Parameters looks it up
                ' again from the unit on save.
                txtStockBalUOM.Text = .SubItems(7).Text
                ' After the unit stock, whose change recomputes the retail stock.
                txtStockBalRetail.Text = .SubItems(8).Text
                ' The alert value is copied last and takes no part in the retail calculation.
                txtAlertValue.Text = .SubItems(9).Text
            End With
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        ' Clearing before the reload leaves "Add" mode with a fresh proposed id.
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        ' Cancel drops a picked row and returns to "Add" mode.
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub cmbS_Category_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbS_Category.SelectedIndexChanged
        ' Apostrophes in the group name are doubled so the name stays one SQL string literal, for
        ' example Men's becomes Men''s. Items come back ordered by serial.
        MCP_CE.Fill_ListView(STRSQL.m_miscellaneous_items(" where a.group_name = '" & Replace(cmbS_Category.Text, "'", "''") & "' order by a.serial"), "Record ID", lstGroupItems, Connnayan_hospital)
        With lstGroupItems
            ' Columns 0 and 1 are hidden by zero width but still hold data. Column 1 is the group
            ' that becomes the stock's category.
            .Columns(0).Width = 0
            .Columns(1).Width = 0
            .Columns(2).Width = 50
            .Columns(3).Width = 100
            .Columns(4).Width = 200
        End With
    End Sub

    ''' <summary>
    ''' The item's group becomes the stock's category, as the price and purchase screens read it.
    ''' </summary>
    Private Sub lstGroupItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGroupItems.SelectedIndexChanged
        If lstGroupItems.SelectedItems.Count <> 0 Then
            With lstGroupItems.SelectedItems(0)
                ' Picking an item does not change the mode, so in "Edit / Delete" mode it replaces
                ' the four item fields of the row being edited.
                txtCategory.Text = .SubItems(1).Text
                txtSerial.Text = .SubItems(2).Text
                txtItemCode.Text = .SubItems(3).Text
                txtItemName.Text = .SubItems(4).Text
            End With
        End If
    End Sub

    Private Sub cmbUOM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUOM.SelectedIndexChanged
        ' Index 0 counts as no unit, the same rule Check_cmbUOM uses, and the detail text is then
        ' cleared.
        If cmbUOM.SelectedIndex > 0 Then
            Dim KVP As KeyValuePair(Of String, String) = cmbUOM.SelectedItem
            ' A unit whose quantity per unit is 12 shows "Retail Quantity / Unit = 12".
            txtUOM_Details.Text = "Retail Quantity / Unit = " & MCP_CE.Qty_Per_Unit(CInt(KVP.Key), Connnayan_hospital)
        Else
            txtUOM_Details.Text = ""
        End If
    End Sub

    Private Sub txtStockBalUOM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStockBalUOM.TextChanged
        ' The retail stock is the units times the unit's quantity, for example 5 dozen give 60.
        If txtStockBalUOM.Text.Length > 0 Then
            Dim KVP As KeyValuePair(Of String, String) = cmbUOM.SelectedItem
            ' The factor comes from the unit currently selected in the combo, so the unit should
            ' be chosen before the unit stock is typed.
            txtStockBalRetail.Text = Val(txtStockBalUOM.Text) * MCP_CE.Qty_Per_Unit(CInt(KVP.Key), Connnayan_hospital)
        End If
    End Sub

    Private Sub cmbUOM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbUOM.KeyPress
        ' Enter in the unit combo moves the caret to the unit stock box, the next figure in the
        ' entry order.
        If e.KeyChar = ChrW(Keys.Enter) Then txtStockBalUOM.Focus()
    End Sub

    Private Sub txtStockBalUOM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStockBalUOM.KeyPress
        ' Focus moves before the filter runs. Enter is a control character, so the filter lets it
        ' through, while letters and punctuation are dropped.
        If e.KeyChar = ChrW(Keys.Enter) Then txtStockBalRetail.Focus()
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub txtStockBalRetail_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStockBalRetail.KeyPress
        ' Enter moves on to the alert value, and only digits and control keys are kept in the
        ' retail box.
        If e.KeyChar = ChrW(Keys.Enter) Then txtAlertValue.Focus()
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub txtAlertValue_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlertValue.KeyPress
        ' The alert value is the last field in the Enter chain, so this handler only filters keys.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

#Region " Validate_Entry"
    Function Check_txtItemCode() As Boolean
        If txtItemCode.Text.Length > 0 Then
            err1.SetError(txtItemCode, String.Empty)
            Return True
        Else
            err1.SetError(txtItemCode, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbUOM() As Boolean
        ' Index 0 fails just as no selection does, so the first item in the combo cannot be saved
        ' as a unit.
        If cmbUOM.SelectedIndex > 0 Then
            err1.SetError(cmbUOM, String.Empty)
            Return True
        Else
            err1.SetError(cmbUOM, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtStockBalUOM() As Boolean
        If txtStockBalUOM.Text.Length > 0 Then
            err1.SetError(txtStockBalUOM, String.Empty)
            Return True
        Else
            err1.SetError(txtStockBalUOM, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtStockBalRetail() As Boolean
        ' The retail stock is required even though it is derived. It fills itself once the unit
        ' stock has text and a unit is chosen.
        If txtStockBalRetail.Text.Length > 0 Then
            err1.SetError(txtStockBalRetail, String.Empty)
            Return True
        Else
            err1.SetError(txtStockBalRetail, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtAlertValue() As Boolean
        If txtAlertValue.Text.Length > 0 Then
            err1.SetError(txtAlertValue, String.Empty)
            Return True
        Else
            err1.SetError(txtAlertValue, "This field is required.")
            Return False
        End If
    End Function
    Function Validate_Entry() As Boolean
        ' The chain stops at the first failing check, in the order code, unit, unit stock, retail
        ' stock and alert. Category, serial and item name are not checked, and an empty serial is
        ' saved as 0.
        Return Check_txtItemCode() AndAlso Check_cmbUOM() AndAlso Check_txtStockBalUOM() AndAlso Check_txtStockBalRetail() AndAlso Check_txtAlertValue()
    End Function
#End Region
End Class
