' Records a purchase of spectacle frames from one supplier: the user picks or types frames, queues
' each one as a row in lvPurchasedItems, and saves the whole batch at once. The running batch
' total lives in LK_Grand_Total, and the amount due is recomputed from it whenever the paid or
' discount amounts change. Saving runs in this order: each queued row is inserted into
' t_framestock_entry, which then adds to that frame's stock quantity and adds a price category if
' the rate/MRP pair is new. After all rows, one t_purchase_register row sums up the batch. All
' database work shares one SqlCeConnection field, which each method opens only when it finds it
' closed.
Imports System
Imports System.Management
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Public Class frmFramePurchase
  ''' <summary>
  ''' Shared by every query and insert on the form; the insert methods close it after executing,
  ''' while Update_t_framestocks leaves it open for the price calls that follow.
  ''' </summary>
  Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())
#Region "lvPurchasedItems header Properties"
  ''' <summary>
  ''' Builds the nine columns whose sub-item indexes 0 to 8 are read by position everywhere else: 0
  ''' serial, 1 indent, 2 frame code, 3 name, 4 supplier id, 5 rate, 6 MRP, 7 quantity, 8 total.
  ''' </summary>
  Public Sub lvPurchasedItems_columns()
    With (lvPurchasedItems)
      .View = View.Details
      .GridLines = True
      .FullRowSelect = True
      .Columns.Add("Serial", 50)
      .Columns.Add("Indent No", 100)
      .Columns.Add("Frame Code", 100)
      .Columns.Add("Frame Name", 100)
      .Columns.Add("Supplier Id", 100)
      .Columns.Add("Rate", 100)
      .Columns.Add("Mrp", 100)
      .Columns.Add("Quantity", 100)
      .Columns.Add("Total", 100)
      .Items.Clear()
    End With
  End Sub
#End Region
#Region "Add Data into List View"
  ''' <summary>
  ''' Queues the entered frame as a new row, adds its total to the batch total, clears the item
  ''' fields and renumbers the serial column.
  ''' </summary>
  Public Sub Add_Item_To_List()
    ' The serial cell starts blank and is filled by the renumbering loop below; column 4 takes the
    ' Key of the selected supplier pair, so SelectedItem must hold a KeyValuePair(Of String,
    ' String) or DirectCast throws.
    Dim itemadded As New ListViewItem(New String() {"", txtIndentNo.Text, txtFrameCode.Text, txtFrameName.Text, _
                                                    DirectCast(cmbSupplierName.SelectedItem, KeyValuePair(Of String, String)).Key, txtRate.Text, txtMrp.Text, _
                                                    txtQuantity.Text, txtTotal.Text})
    lvPurchasedItems.Items.Add(itemadded)
    ' Val reads leading digits and yields 0 for empty text, so a blank grand total of "" plus a
    ' row total of 300 gives 300, and a later 200 gives 500.
    LK_Grand_Total.Text = Val(LK_Grand_Total.Text) + Val(txtTotal.Text)
    ' Clear runs after the total is added, because it empties txtTotal, which was read on the line
    ' above.
    Clear()
    ' Renumbers every row from 1 so serials stay contiguous; the numbers are saved as the serial
    ' of each t_framestock_entry row.
    For lonCount As Integer = 0 To lvPurchasedItems.Items.Count - 1
      lvPurchasedItems.Items(lonCount).SubItems(0).Text = lonCount + 1
    Next
  End Sub
  ''' <summary>
  ''' Empties only the per-frame fields; the indent number, supplier and date stay as they are so
  ''' further rows of the same batch can be added.
  ''' </summary>
  Public Sub Clear()
    txtFrameCode.Text = ""
    txtFrameName.Text = ""
    txtRate.Text = ""
    txtMrp.Text = ""
    txtQuantity.Text = ""
    txtTotal.Text = ""
  End Sub
#End Region
  Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
    ' A row is queued only when every required item field has text; otherwise the first empty
    ' field is flagged by Validate_Entry.
    If Validate_Entry() = True Then
      Add_Item_To_List()
    End If
  End Sub
  ''' <summary>
  ''' Copies the selected queued row back into the entry fields by sub-item index; the row stays in
  ''' the list, so pressing Add again queues a second copy.
  ''' </summary>
  Private Sub lvPurchasedItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPurchasedItems.SelectedIndexChanged
    If lvPurchasedItems.SelectedItems.Count <> 0 Then
      With lvPurchasedItems.SelectedItems.Item(0)
        txtIndentNo.Text = .SubItems(1).Text
        txtFrameCode.Text = .SubItems(2).Text
        txtFrameName.Text = .SubItems(3).Text
        ' Sets the combo by its displayed text, although column 4 holds the supplier Key rather
        ' than the name.
        cmbSupplierName.Text = .SubItems(4).Text
        txtRate.Text = .SubItems(5).Text
        txtMrp.Text = .SubItems(6).Text
        txtQuantity.Text = .SubItems(7).Text
        txtTotal.Text = .SubItems(8).Text
      End With
    End If
  End Sub
  Private Sub frmFramePurchase_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
    lvPurchasedItems_columns()
    ' The record id and the indent number both come from the next id of t_purchase_register;
    ' Format with "000" pads to three digits, so 7 becomes "I007".
    txtRecordID.Text = MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing)
    txtIndentNo.Text = "I" & Format(MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing), "000")
    '' Register
    clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpPurchaseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", lvPurchaseRegister, Connnayan_hospital)
    ' The four frame attribute combos are filled from the same m_frame_filter table, told apart
    ' only by the filter value.
    MCP_CE.Fill_Combo_Single_Item(cmbStyle, "filter_value", "m_frame_filter", " where filter = 'Style'", Connnayan_hospital)
    MCP_CE.Fill_Combo_Single_Item(cmbFrameType, "filter_value", "m_frame_filter", " where filter = 'Type'", Connnayan_hospital)
    MCP_CE.Fill_Combo_Single_Item(cmbMaterial, "filter_value", "m_frame_filter", " where filter = 'Material'", Connnayan_hospital)
    MCP_CE.Fill_Combo_Single_Item(cmbShape, "filter_value", "m_frame_filter", " where filter = 'Frame Shape'", Connnayan_hospital)
    MCP_CE.Fill_Combo(cmbSupplierName, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Supplier'", Connnayan_hospital)
    Show_Frame_Lists("")

  End Sub
  ''' <summary>
  ''' Fills lvSearchFrames with the frame stock query narrowed by Condition, then sets the widths of
  ''' the first nine columns, so the query must return at least nine columns or the indexing throws.
  ''' </summary>
  Public Sub Show_Frame_Lists(ByVal Condition As String)
    MCP_CE.Fill_ListView(STRSQL.t_framestocks(Condition), "Record ID", lvSearchFrames, Connnayan_hospital)
    With lvSearchFrames
      .Columns(0).Width = 60
      .Columns(1).Width = 100
      .Columns(2).Width = 100
      .Columns(3).Width = 100
      .Columns(4).Width = 100
      .Columns(5).Width = 100
      .Columns(6).Width = 100
      .Columns(7).Width = 100
      .Columns(8).Width = 100
    End With
  End Sub
  ''' <summary>
  ''' Runs on every quantity change: shows the stock after this purchase and recomputes the row
  ''' total as rate times quantity.
  ''' </summary>
  Public Sub Refresh_Stock_Bal()
    Try
      ' With 10 in stock and quantity 5, the new stock shows 15; Val of an empty quantity is 0, so
      ' the current stock is shown unchanged.
      Dim tot As Integer = Val(LK_A_Retail_Stock.Text) + Val(txtQuantity.Text)
      LK_New_Retail_Stock.Text = tot
      ' Rate 120 and quantity 5 give 600; a change to the rate alone does not run this, so the
      ' total follows the rate only once quantity is edited again.
      txtTotal.Text = Val(txtRate.Text) * Val(txtQuantity.Text)

    Catch ex As Exception

    End Try
  End Sub
  Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
    Save_Data()
  End Sub
  ''' <summary>
  ''' Saves only when a grand total and an amount paid are present; the item rows are written before
  ''' the register row.
  ''' </summary>
  Public Sub Save_Data()
    If Validate_GrandTotal() = True Then
      ' Each row's insert method catches its own errors and shows a message, so a failing row does
      ' not stop the remaining rows or the register insert.
      For i As Integer = 0 To lvPurchasedItems.Items.Count - 1
        Insert_into_t_framestock_entry(i)
      Next
      Insert_t_purchase_register()
      MsgBox("Record Save")
      ' After the save the queued rows are cleared, a fresh record id and indent number are drawn,
      ' and the register list is reloaded for the chosen date.
      MCP.ClearAll(Me)
      lvPurchasedItems.Items.Clear()
      txtRecordID.Text = MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing)
      txtIndentNo.Text = "I" & Format(MCP_CE.GetMaxIDPlus1("id", "t_purchase_register", Connnayan_hospital, Nothing), "000")
      '' Register
      clsLV.t_purchase_register(" where CONVERT(nvarchar(15), a.purchase_date, 106) = '" & dtpPurchaseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", lvPurchaseRegister, Connnayan_hospital)
    End If
  End Sub
  ''' <summary>
  ''' Writes the single summary row for the batch: supplier, indent number, row count as items
  ''' purchased, grand total, paid, discount and due.
  ''' </summary>
  Public Sub Insert_t_purchase_register()
    Try
      Dim cmd As New SqlCeCommand
      cmd.CommandText = "Insert into t_purchase_register(purchase_date, supplier_id, supplier_name, serial, indent_no, item_type, item_purchased, purchase_value, amount_paid, discount, due) Values (@purchase_date, @supplier_id, @supplier_name, @serial, @indent_no, @item_type, @item_purchased, @purchase_value, @amount_paid, @discount, @due)"
      cmd.Connection = Connnayan_hospital
      With cmd
        With .Parameters
          .AddWithValue("@purchase_date", dtpPurchaseDate.Value)
          .AddWithValue("@supplier_id", DirectCast(cmbSupplierName.SelectedItem, KeyValuePair(Of String, String)).Key)
          .AddWithValue("@supplier_name", DirectCast(cmbSupplierName.SelectedItem, KeyValuePair(Of String, String)).Value)
          ' The serial comes from MCP_CE.GetCountPlus1 over register rows with the same purchase
          ' date and supplier id, so it numbers purchases per supplier per day.
          .AddWithValue("@serial", MCP_CE.GetCountPlus1("t_purchase_register", " where CONVERT(nvarchar(15), purchase_date, 106) = '" & dtpPurchaseDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' And supplier_id = '" & DirectCast(cmbSupplierName.SelectedItem, KeyValuePair(Of String, String)).Key & "'", Connnayan_hospital))
          .AddWithValue("@indent_no", txtIndentNo.Text)
          .AddWithValue("@item_type", "Frame")
          .AddWithValue("@item_purchased", lvPurchasedItems.Items.Count)
          .AddWithValue("@purchase_value", LK_Grand_Total.Text)
          .AddWithValue("@amount_paid", txtAmountPaid.Text)
          ' Discount and due go through Val, so empty text is stored as 0, while the grand total
          ' and amount paid are passed as raw text.
          .AddWithValue("@discount", Val(txtDiscount.Text))
          .AddWithValue("@due", Val(txtDue.Text))
        End With
        If Connnayan_hospital.State = ConnectionState.Closed Then
          Connnayan_hospital.Open()
        End If
        .ExecuteNonQuery()
        Connnayan_hospital.Close()
      End With
    Catch ex As Exception
      MsgBox(ex.Message & ex.ToString)
    End Try
  End Sub

  ''' <summary>
  ''' Inserts queued row i as a stock entry, then updates that frame's stock and price records; if
  ''' the insert throws, the two updates are skipped for this row.
  ''' </summary>
  Public Sub Insert_into_t_framestock_entry(ByVal i As Integer)
    Try
      Dim cmd As New SqlCeCommand
      cmd.CommandText = "Insert into t_framestock_entry(indent_no, serial, purchase_date, frame_code, frame_name, supplier_id,supplier_name, rate, mrp, quantity, total) Values (@indent_no, @serial, @purchase_date, @frame_code, @frame_name, @supplier_id,@supplier_name, @rate, @mrp, @quantity, @total)"
      cmd.Connection = Connnayan_hospital
      With cmd
        With .Parameters
          .AddWithValue("@indent_no", lvPurchasedItems.Items(i).SubItems(1).Text)
          .AddWithValue("@serial", lvPurchasedItems.Items(i).SubItems(0).Text)
          .AddWithValue("@purchase_date", dtpPurchaseDate.Value)
          .AddWithValue("@frame_code", lvPurchasedItems.Items(i).SubItems(2).Text)
          .AddWithValue("@frame_name", lvPurchasedItems.Items(i).SubItems(3).Text)
          .AddWithValue("@supplier_id", lvPurchasedItems.Items(i).SubItems(4).Text)
          ' The supplier name comes from the combo's current selection rather than the row, while
          ' the supplier id comes from column 4 of the row.
          .AddWithValue("@supplier_name", DirectCast(cmbSupplierName.SelectedItem, KeyValuePair(Of String, String)).Value)
          .AddWithValue("@rate", lvPurchasedItems.Items(i).SubItems(5).Text)
          .AddWithValue("@mrp", lvPurchasedItems.Items(i).SubItems(6).Text)
          .AddWithValue("@quantity", lvPurchasedItems.Items(i).SubItems(7).Text)
          .AddWithValue("@total", lvPurchasedItems.Items(i).SubItems(8).Text)
        End With
        If Connnayan_hospital.State = ConnectionState.Closed Then
          Connnayan_hospital.Open()
        End If
        .ExecuteNonQuery()
        Connnayan_hospital.Close()
        ' These run after the connection is closed; each reopens it if needed.
        Update_t_framestocks(i)
        Update_t_frame_price(i)
      End With
    Catch ex As Exception
      MsgBox(ex.Message & ex.ToString)
    End Try
  End Sub
  ''' <summary>
  ''' Adds the purchased quantity of row i to available_quantity of the matching t_framestocks row;
  ''' a frame code with no stock row is left alone, so no stock record is created here.
  ''' </summary>
  Public Sub Update_t_framestocks(ByVal i As Integer)
    Try
      Dim FrameCode As String = lvPurchasedItems.Items(i).SubItems(2).Text
      Dim dt As New DataTable
      ' Single quotes are doubled so a code containing an apostrophe stays one string literal
      ' inside the where clause.
      dt = MCP_CE.GetDataTable(STRSQL.t_framestocks(" where frame_code = '" & FrameCode.Replace("'", "''") & "'"), Connnayan_hospital)
      Dim rowCount As Integer = dt.Rows.Count
      If rowCount > 0 Then
        ' Reads the first matching row only: 10 available plus a purchased quantity of 5 stores
        ' 15.
        Dim AvailableQty As Integer = Val(dt.Rows(0).Item("Available Quantity")) + Val(lvPurchasedItems.Items(i).SubItems(7).Text)
        Dim cmd As New SqlCeCommand("Update t_framestocks SET " & " available_quantity = @available_quantity  where frame_code = @frame_code", Connnayan_hospital)
        cmd.Parameters.AddWithValue("@available_quantity", AvailableQty)
        cmd.Parameters.AddWithValue("@frame_code", FrameCode)
        If Connnayan_hospital.State = ConnectionState.Closed Then
          Connnayan_hospital.Open()
        End If
        cmd.ExecuteNonQuery()
      End If
    Catch ex As Exception
      MsgBox(ex.Message & ex.ToString())
    End Try
  End Sub
  ''' <summary>
  ''' Keeps one t_frame_price row per distinct cost and MRP pair for a frame, numbering them as
  ''' price categories.
  ''' </summary>
  Public Sub Update_t_frame_price(ByVal i As Integer)
    Try
      Dim dt As New DataTable, Price_C As Integer, Price_Cat As Integer
      Dim FrameCode As String = lvPurchasedItems.Items(i).SubItems(2).Text
      dt = MCP_CE.GetDataTable(STRSQL.t_frame_price(" where frame_code = '" & FrameCode.Replace("'", "''") & "'"), Connnayan_hospital)
      Dim rowCount As Integer = dt.Rows.Count
      If rowCount > 0 Then
        ' Counts existing price rows whose cost and MRP both equal the row's rate and MRP; the
        ' text is converted with CDbl, so non-numeric rate or MRP text throws and lands in the
        ' catch.
        Price_C = dt.AsEnumerable.Where(Function(row) row.Field(Of Integer)("Cost Per Pcs") = CDbl(lvPurchasedItems.Items(i).SubItems(5).Text) And row.Field(Of Integer)("MRP Per Pcs") = CDbl(lvPurchasedItems.Items(i).SubItems(6).Text)).ToList.Count
        ' Exactly one match means the pair is already recorded; zero matches, and also two or
        ' more, fall to Case Else and add a new category.
        Select Case Price_C
          Case 1
            Exit Sub
          Case Else
            ' With categories 1 and 2 already stored for the frame, the new row gets category 3.
            Price_Cat = dt.Compute("MAX([Price Cat])", "")
            Insert_into_t_frame_price(i, Price_Cat + 1)
        End Select
      Else
        ' A frame with no price rows at all starts at category 1.
        Insert_into_t_frame_price(i, 1)
      End If
    Catch ex As Exception
      MsgBox(ex.Message & ex.ToString())
    End Try
  End Sub
  ''' <summary>
  ''' Inserts a price category row for row i, storing profit per piece as MRP minus rate, for
  ''' example 150 minus 120 gives 30.
  ''' </summary>
  Public Sub Insert_into_t_frame_price(ByVal i As Integer, ByVal Price_Cat As Integer)
    Try
      Dim cmd As New SqlCeCommand
      cmd.CommandText = "Insert into t_frame_price(frame_code, frame_name, price_cat, cost_per_pcs, mrp_per_pcs, profit_per_pcs) " & _
        "Values (@frame_code, @frame_name, @price_cat, @cost_per_pcs, @mrp_per_pcs, @profit_per_pcs)"
      cmd.Connection = Connnayan_hospital
      With cmd
        With .Parameters
          .AddWithValue("@frame_code", lvPurchasedItems.Items(i).SubItems(2).Text)
          .AddWithValue("@frame_name", lvPurchasedItems.Items(i).SubItems(3).Text)
          .AddWithValue("@price_cat", Price_Cat)
          .AddWithValue("@cost_per_pcs", lvPurchasedItems.Items(i).SubItems(5).Text)
          .AddWithValue("@mrp_per_pcs", lvPurchasedItems.Items(i).SubItems(6).Text)
          .AddWithValue("@profit_per_pcs", Val(lvPurchasedItems.Items(i).SubItems(6).Text) - Val(lvPurchasedItems.Items(i).SubItems(5).Text))
        End With
        If Connnayan_hospital.State = ConnectionState.Closed Then
          Connnayan_hospital.Open()
        End If
        .ExecuteNonQuery()
        Connnayan_hospital.Close()
      End With
    Catch ex As Exception
      MsgBox(ex.Message & ex.ToString)
    End Try
  End Sub
  ''' <summary>
  ''' Keeps the new-stock label and the row total in step with each keystroke in quantity.
  ''' </summary>
  Private Sub txtQuantity_TextChanged(sender As Object, e As EventArgs) Handles txtQuantity.TextChanged
    Refresh_Stock_Bal()
  End Sub
  ''' <summary>
  ''' The KeyPress handlers below move focus one field forward on Enter, giving a keyboard path from
  ''' the indent number through to the total.
  ''' </summary>
  Private Sub txtIndentNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIndentNo.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then dtpPurchaseDate.Focus()
  End Sub
  Private Sub dtpPurchaseDate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dtpPurchaseDate.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then txtFrameCode.Focus()
  End Sub
  Private Sub txtFrameCode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFrameCode.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then txtFrameName.Focus()
  End Sub
  Private Sub txtFrameName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFrameName.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then cmbFrameType.Focus()
  End Sub
  Private Sub cmbFrameType_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbFrameType.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then cmbShape.Focus()
  End Sub
  Private Sub cmbShape_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbShape.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then cmbMaterial.Focus()
  End Sub
  Private Sub cmbMaterial_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbMaterial.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then cmbStyle.Focus()
  End Sub
  Private Sub cmbStyle_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbStyle.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then cmbSupplierName.Focus()
  End Sub
  ''' <summary>
  ''' This handler and cmbSupplierName_KeyPress both handle the same combo's KeyPress; the first
  ''' keeps focus on it, the second then moves it to the rate field.
  ''' </summary>
  Private Sub cmbSupplierId_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbSupplierName.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then cmbSupplierName.Focus()
  End Sub
  Private Sub cmbSupplierName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbSupplierName.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then txtRate.Focus()
  End Sub
  Private Sub txtRate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRate.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then txtMrp.Focus()
  End Sub
  Private Sub txtMrp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMrp.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then txtQuantity.Focus()
    ' Only digits and control keys pass, so decimal points and minus signs cannot be typed; Enter
    ' is a control character and is not blocked.
    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
  End Sub
  Private Sub txtQuantity_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtQuantity.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then txtTotal.Focus()
    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
  End Sub
  Private Sub txtTotal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotal.KeyPress
    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
  End Sub
#Region "Validation of item  fields credential"
  ''' <summary>
  ''' Each check below shows or clears the err1 message on its control and returns whether the
  ''' control has any text; whitespace counts as text and the value is not checked for being a
  ''' number.
  ''' </summary>
  Public Function Check_txtIndentNo() As Boolean
    Dim Len1 As Integer = txtIndentNo.Text.Length : If Len1 > 0 Then err1.SetError(txtIndentNo, String.Empty) : Return True
    err1.SetError(txtIndentNo, "This field is required.")
    Return False
  End Function
  Public Function Check_txtFrameCode() As Boolean
    Dim Len1 As Integer = txtFrameCode.Text.Length : If Len1 > 0 Then err1.SetError(txtFrameCode, String.Empty) : Return True
    err1.SetError(txtFrameCode, "This field is required.")
    Return False
  End Function
  Public Function Check_txtFrameName() As Boolean
    Dim Len1 As Integer = txtFrameName.Text.Length : If Len1 > 0 Then err1.SetError(txtFrameName, String.Empty) : Return True
    err1.SetError(txtFrameName, "This field is required.")
    Return False
  End Function
  Public Function Check_cmbSupplierId() As Boolean
    Dim Len1 As Integer = cmbSupplierName.Text.Length : If Len1 > 0 Then err1.SetError(cmbSupplierName, String.Empty) : Return True
    err1.SetError(cmbSupplierName, "This field is required.")
    Return False
  End Function
  Public Function Check_txtRate() As Boolean
    Dim Len1 As Integer = txtRate.Text.Length : If Len1 > 0 Then err1.SetError(txtRate, String.Empty) : Return True
    err1.SetError(txtRate, "This field is required.")
    Return False
  End Function
  Public Function Check_txtMrp() As Boolean
    Dim Len1 As Integer = txtMrp.Text.Length : If Len1 > 0 Then err1.SetError(txtMrp, String.Empty) : Return True
    err1.SetError(txtMrp, "This field is required.")
    Return False
  End Function
  Public Function Check_txtQuantity() As Boolean
    Dim Len1 As Integer = txtQuantity.Text.Length : If Len1 > 0 Then err1.SetError(txtQuantity, String.Empty) : Return True
    err1.SetError(txtQuantity, "This field is required.")
    Return False
  End Function
  Public Function Check_txtTotal() As Boolean
    Dim Len1 As Integer = txtTotal.Text.Length : If Len1 > 0 Then err1.SetError(txtTotal, String.Empty) : Return True
    err1.SetError(txtTotal, "This field is required.")
    Return False
  End Function
  ''' <summary>
  ''' Checks fields in form order and stops at the first empty one, so only that field gets an error
  ''' message; when any check fails nothing is returned and the Boolean default of False applies.
  ''' </summary>
  Public Function Validate_Entry() As Boolean
    If Check_txtIndentNo() = True Then
      If Check_txtFrameCode() = True Then
        If Check_txtFrameName() = True Then
          If Check_cmbSupplierId() = True Then
            If Check_txtRate() = True Then
              If Check_txtMrp() = True Then
                If Check_txtQuantity() = True Then
                  If Check_txtTotal() = True Then
                    Return True
                  End If
                End If
              End If
            End If
          End If
        End If
      End If
    End If
  End Function
#End Region
#Region "Validation of Purchased Master Payment credential"
  Private Sub txtAmountPaid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAmountPaid.KeyPress
    ' As with the item fields, the payment fields accept only digits and control keys.
    If e.KeyChar = ChrW(Keys.Enter) Then btnSave.Focus()
    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
  End Sub
  Private Sub txtDiscount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDiscount.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then txtDue.Focus()
    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
  End Sub
  Private Sub txtDue_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDue.KeyPress
    If e.KeyChar = ChrW(Keys.Enter) Then btnSave.Focus()
    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
  End Sub
  Public Function Check_LK_Grand_Total() As Boolean
    Dim Len1 As Integer = LK_Grand_Total.Text.Length : If Len1 > 0 Then err1.SetError(LK_Grand_Total, String.Empty) : Return True
    err1.SetError(LK_Grand_Total, "This field is required.")
    Return False
  End Function
  Public Function Check_txtAmountPaid() As Boolean
    Dim Len1 As Integer = txtAmountPaid.Text.Length : If Len1 > 0 Then err1.SetError(txtAmountPaid, String.Empty) : Return True
    err1.SetError(txtAmountPaid, "This field is required.")
    Return False
  End Function
  ''' <summary>
  ''' Requires a non-empty grand total and amount paid; discount and due may stay empty and are then
  ''' saved as 0.
  ''' </summary>
  Public Function Validate_GrandTotal() As Boolean
    If Check_LK_Grand_Total() = True Then
      If Check_txtAmountPaid() = True Then
        Return True
      End If
    End If
  End Function
#End Region
  Private Sub txtAmountPaid_TextChanged(sender As Object, e As EventArgs) Handles txtAmountPaid.TextChanged
    ' Due is grand total minus paid and discount: 800 total, 500 paid and 50 discount leave 250;
    ' the discount handler below repeats the same formula so either edit updates it.
    txtDue.Text = Val(LK_Grand_Total.Text) - (Val(txtAmountPaid.Text) + Val(txtDiscount.Text))
  End Sub

  Private Sub txtDiscount_TextChanged(sender As Object, e As EventArgs) Handles txtDiscount.TextChanged
    txtDue.Text = Val(LK_Grand_Total.Text) - (Val(txtAmountPaid.Text) + Val(txtDiscount.Text))
  End Sub
  Private Sub txt_S_FrameCode_TextChanged(sender As Object, e As EventArgs) Handles txt_S_FrameCode.TextChanged
    ' Filters the frame search by exact code; clearing the box does not reload the list, so the
    ' last result stays shown.
    If txt_S_FrameCode.Text.Length > 0 Then Show_Frame_Lists(" where a.frame_code = '" & txt_S_FrameCode.Text.Replace("'", "''") & "'")
  End Sub
  Private Sub txt_S_FrameName_TextChanged(sender As Object, e As EventArgs) Handles txt_S_FrameName.TextChanged
    If txt_S_FrameName.Text.Length > 0 Then Show_Frame_Lists(" where a.frame_name = '" & txt_S_FrameName.Text.Replace("'", "''") & "'")
  End Sub

  '*** Search
  Private Sub lvSearchFrames_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSearchFrames.SelectedIndexChanged
    ' Loads the picked stock frame into the entry fields, including its current stock for
    ' Refresh_Stock_Bal, then lists its price categories.
    If lvSearchFrames.SelectedItems.Count <> 0 Then
      With lvSearchFrames.SelectedItems.Item(0)
        txtFrameCode.Text = .SubItems(1).Text
        txtFrameName.Text = .SubItems(2).Text
        cmbFrameType.Text = .SubItems(3).Text
        cmbShape.Text = .SubItems(4).Text
        cmbMaterial.Text = .SubItems(5).Text
        cmbStyle.Text = .SubItems(6).Text
        LK_A_Retail_Stock.Text = .SubItems(7).Text
        MCP_CE.Fill_Combo_Single_Item(cmbPriceCat, "price_cat", "t_frame_price", " where frame_code = '" & .SubItems(1).Text.Replace("'", "''") & "'", Connnayan_hospital)
        If cmbPriceCat.Items.Count > 0 Then
          ' Selecting the last category raises cmbPriceCat_SelectedIndexChanged, which fills the
          ' rate and MRP from that category.
          cmbPriceCat.SelectedIndex = cmbPriceCat.Items.Count - 1
        End If
      End With
    End If
  End Sub
  ''' <summary>
  ''' Clears rate and MRP first so a category with no matching row leaves them empty rather than
  ''' showing the previous frame's prices.
  ''' </summary>
  Private Sub cmbPriceCat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPriceCat.SelectedIndexChanged
    txtRate.Text = ""
    txtMrp.Text = ""
    Dim dt As New DataTable, rowCount As Integer
    ' The category text is placed unquoted in the query, so it must be a plain number; the frame
    ' code comes from txtFrameCode, set just before the category is chosen.
    dt = MCP_CE.GetDataTable("Select * from t_frame_price where frame_code = '" & txtFrameCode.Text.Replace("'", "''") & "' and price_cat = " & cmbPriceCat.Text & "", Connnayan_hospital)
    If dt.Rows.Count > 0 Then
      rowCount = 0

      txtRate.Text = dt.Rows(0).Item("cost_per_pcs")
      txtMrp.Text = dt.Rows(0).Item("mrp_per_pcs")
    End If
  End Sub
  Private Sub btn_Add_Click(sender As Object, e As EventArgs) Handles btn_Add.Click
    ' Does the same save as btnSave.
    Save_Data()
  End Sub
  Private Sub btn_Refresh_Click(sender As Object, e As EventArgs) Handles btn_Refresh.Click
    MCP.ClearAll(Me)
  End Sub
  Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
    MCP.ClearAll(Me)
  End Sub
  Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
    Me.Close()
  End Sub
End Class
